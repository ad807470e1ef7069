' Runs the six-dice form's menus and its scoring buttons for the numbered categories, one pair,
' two pairs and three of a kind. Menu handlers set shared fields: the player count, the cash cap
' C, each player's cash C1–C6, the Sound flag and the Store flag. ExitMenu_Click and Go read these
' back to decide whether to save and which menu items to check. A score goes to the row whose
' lblPlayerN label is enabled, and ActivatePlayer chooses that label. Each scoring button works
' out a value from Dice1–Dice6 and writes it to that row, then calls ButtonsOff, then TotalScore,
' and then, unless LastTurn is nonzero, ResetTurn and IncrementPlayer.
Partial Public Class Yatky_6DiceForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sixth die image; AnalyzeCheckBoxes enables it along with the other five when every keep box
    ''' is checked but the dice differ, so that one die can be clicked.
    ''' </summary>
    Friend WithEvents imgDice6 As System.Windows.Forms.PictureBox
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn

#Region "Method"

    '-----------------
    '|  The Go Sub   |
    '-----------------
    ' Re-opens a saved game
    Public Sub Go()
        '========================================
        ClearPlayerCheckmarks()
        '========================================
        If PlayerNumber = 1 Then
            ' Each PlayerNumber from 1 to 6 makes the same SetPlayerNumber call and sets the same
            ' check mark as the matching menu click, so the restored game and the menu agree; a
            ' value outside 1–6 leaves SetPlayerNumber uncalled and no player-count item checked.
            Call SetPlayerNumber(1)
            OneMenu.Checked = True
        End If
        If PlayerNumber = 2 Then
            Call SetPlayerNumber(2)
            TwoMenu.Checked = True
        End If
        If PlayerNumber = 3 Then
            Call SetPlayerNumber(3)
            ThreeMenu.Checked = True
        End If
        If PlayerNumber = 4 Then
            Call SetPlayerNumber(4)
            FourMenu.Checked = True
        End If
        If PlayerNumber = 5 Then
            Call SetPlayerNumber(5)
            FiveMenu.Checked = True
        End If
        If PlayerNumber = 6 Then
            Call SetPlayerNumber(6)
            SixMenu.Checked = True
        End If
        '========================================
        If C = 1000 Then
            ' Only the two caps that the Thousand and Hundred menus can set are recognised; any
            ' other value of C leaves both check marks as they were.
            ThousandMenu.Checked = True
            HundredMenu.Checked = False
        End If
        If C = 100 Then
            ThousandMenu.Checked = False
            HundredMenu.Checked = True
        End If
        '========================================
        lblCash1.Text = My.Settings.Y6Cash1
        ' The cash labels are filled straight from the stored settings, and C1–C6 are not assigned
        ' here, so the screen shows the saved amounts.
        lblCash2.Text = My.Settings.Y6Cash2
        lblCash3.Text = My.Settings.Y6Cash3
        lblCash4.Text = My.Settings.Y6Cash4
        lblCash5.Text = My.Settings.Y6Cash5
        lblCash6.Text = My.Settings.Y6Cash6
        '========================================
        If txtName1.Text = "" Then
            ' An empty first name box gets the focus, so the player can type a name before play
            ' starts.
            txtName1.Focus()
        End If
        Call EnterHiScore()
        '========================================
    End Sub ' Go

#End Region

#Region "Form Menu"

    '--------------------------
    '||  Menu_Click() Subs   ||
    '--------------------------

    ' If NewGame is selected reset
    Private Sub NewGameMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewGameMenu.Click
        Call NewGame()

    End Sub

    ' Confirm Reset selection then reset
    Private Sub ResetMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetMenu.Click
        ' Dialog1 is shared by the reset and exit prompts, so its caption and label are rewritten
        ' before each modal ShowDialog, and its DialogResult is read after the dialog closes.
        With Dialog1
            .Text = "Nastav znovu?"
            .Label1.Text = "Opravdu chceš vše nastavit znovu?"
            .ShowDialog()
            '========================================
            If .DialogResult = DialogResult.OK Then
                ' Clearing Store means the next exit asks whether to save instead of saving
                ' without asking.
                Store = 0
                ResetGame()
                My.Settings.Save()
                Call ResetGame()
            End If
            '========================================
        End With
    End Sub ' ResetMenu_Click
    '========================================
    ' Save the game and settings
    Private Sub SaveMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveMenu.Click
        ' Store = 1 makes ExitMenu_Click save on exit without showing the prompt.
        Store = 1
        SaveGame()
        My.Settings.Save()
    End Sub ' SaveMenu_Click
    '========================================
    ' Confirm exit. Save game if selected.
    Private Sub ExitMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitMenu.Click
        ' Store decides the exit path: 1 saves without a prompt and 0 asks the player; any other
        ' value skips both branches and the form just closes.
        If Store = 1 Then
            SaveGame()
            My.Settings.Save()
        End If
        '========================================
        If Store = 0 Then
            With Dialog1
                .Text = "Uložit hru?"
                .Label1.Text = "Chceš si uložit hru před zavřením?"
                .ShowDialog()
                ' Cancel means discard: the game is reset and My.Settings.Reset puts the settings
                ' back to their defaults, so nothing from this session is kept; a result other
                ' than OK or Cancel does neither.
                If .DialogResult = DialogResult.Cancel Then
                    ResetGame()
                    My.Settings.Reset()
                ElseIf .DialogResult = DialogResult.OK Then
                    SaveGame()
                    My.Settings.Save()
                End If
            End With
        End If
        '========================================
        If Sound = 1 Then My.Computer.Audio.Play(My.Resources.goodbye, AudioPlayMode.Background)
        ' The goodbye sound plays in background mode, so Close runs at once instead of waiting for
        ' playback to end.
        Me.Close()
    End Sub ' ExitMenu_Click   
    '========================================
    ' If Player is selected. Set as 1.
    Private Sub OneMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OneMenu.Click
        ' Same order as in Go: ClearPlayerCheckmarks, then SetPlayerNumber with the count, then
        ' the check mark on the clicked item; TwoMenu through SixMenu repeat it with 2 to 6.
        ClearPlayerCheckmarks()
        Call SetPlayerNumber(1)
        '========================================
        OneMenu.Checked = True
    End Sub ' OneMenu_Click
    '========================================
    ' If Player is selected. Set as 2.
    Private Sub TwoMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TwoMenu.Click
        ClearPlayerCheckmarks()
        Call SetPlayerNumber(2)
        '========================================
        TwoMenu.Checked = True
    End Sub ' TwoMenu_Click 
    '========================================
    ' If Player is selected. Set as 3.
    Private Sub ThreeMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThreeMenu.Click
        ClearPlayerCheckmarks()
        Call SetPlayerNumber(3)
        '========================================
        ThreeMenu.Checked = True
    End Sub ' ThreeMenu_Click
    '========================================
    ' If Player is selected. Set as 4.
    Private Sub FourMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FourMenu.Click
        ClearPlayerCheckmarks()
        Call SetPlayerNumber(4)
        '========================================
        FourMenu.Checked = True
    End Sub ' FourMenu_Click 
    '========================================
    ' If Player is selected. Set as 5.
    Private Sub FiveMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FiveMenu.Click
        ClearPlayerCheckmarks()
        Call SetPlayerNumber(5)
        '========================================
        FiveMenu.Checked = True
    End Sub ' FiveMenu_Click
    '========================================
    ' If Player is selected. Set as 6.
    Private Sub SixMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SixMenu.Click
        ClearPlayerCheckmarks()
        ' Six is the highest count that the menus and Go handle, matching the six player rows
        ' lblPlayer1–lblPlayer6.
        Call SetPlayerNumber(6)
        '========================================
        SixMenu.Checked = True
    End Sub ' SixMenu_Click
    '========================================
    ' If turning the sounds ON
    Private Sub OnMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnMenu.Click
        ' The two sound items are kept exclusive by hand; Sound is 1 or 0, and ExitMenu_Click
        ' plays its sound only when it is 1.
        OnMenu.Checked = True
        OffMenu.Checked = False
        '========================================
        Sound = 1
    End Sub ' OnMenu_Click
    '========================================
    ' If turning the sounds OFF
    Private Sub OffMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OffMenu.Click
        OnMenu.Checked = False
        OffMenu.Checked = True
        '========================================
        Sound = 0
    End Sub ' OffMenu_Click
    '========================================
    ' If max money is Thousand
    Private Sub ThousandMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThousandMenu.Click
        ' Changing the cap restarts every player's cash at that amount, even in the middle of a
        ' game: choosing Thousand sets C1–C6 to 1000 and shows 1000 in all six cash labels,
        ' whatever they held before.
        ThousandMenu.Checked = True
        HundredMenu.Checked = False
        ' The Integer cash value is assigned to Text directly, relying on Visual Basic's implicit
        ' conversion to a string.
        C1 = 1000 : lblCash1.Text = C1
        C2 = 1000 : lblCash2.Text = C2
        C3 = 1000 : lblCash3.Text = C3
        C4 = 1000 : lblCash4.Text = C4
        C5 = 1000 : lblCash5.Text = C5
        C6 = 1000 : lblCash6.Text = C6
        ' C keeps the chosen cap, so Go can restore the matching check mark when a saved game is
        ' reopened.
        C = 1000
    End Sub ' ThousandMenu_Click
    '========================================
    ' If max money is Hundred
    Private Sub HundredMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HundredMenu.Click
        ' Works like ThousandMenu_Click with 100: all six cash values and labels drop to 100, and
        ' C becomes 100.
        ThousandMenu.Checked = False
        HundredMenu.Checked = True
        C1 = 100 : lblCash1.Text = C1
        C2 = 100 : lblCash2.Text = C2
        C3 = 100 : lblCash3.Text = C3
        C4 = 100 : lblCash4.Text = C4
        C5 = 100 : lblCash5.Text = C5
        C6 = 100 : lblCash6.Text = C6
        C = 100
    End Sub ' HundredMenu_Click
    '========================================
    ' Display help file
    Private Sub ContentsMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContentsMenu.Click
        ' Opens the help file whose path is held in the HelpNamespace of DG2Help.
        Help.ShowHelp(Me, DG2Help.HelpNamespace)
    End Sub ' ContentsMenu_Click
    '========================================
    ' Display the about box
    Private Sub AboutMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutMenu.Click
        ' Show is modeless, so the game window stays usable while the about box is open.
        About.Show()
    End Sub ' AboutMenu_Click

#End Region

#Region "Functional"

    '----------------------------------
    '||  Special Boot Activate Name  ||
    '----------------------------------
    ' Special activation for the running of the game.
    ' This special starter is used when a game is opened from a saved game.
    Public Sub ActivatePlayer(ByVal count As Integer)
        ' Every player label is disabled first, so only the chosen one is left enabled; the
        ' scoring buttons write into whichever rows have an enabled label, so this step picks the
        ' row that a score lands in.
        lblPlayer1.Enabled = False
        lblPlayer2.Enabled = False
        lblPlayer3.Enabled = False
        lblPlayer4.Enabled = False
        lblPlayer5.Enabled = False
        lblPlayer6.Enabled = False
        '========================================
        Select Case count
            ' A count outside 1–6 matches no case, which leaves every label disabled and the turn
            ' text unchanged.
            Case 1
                lblPlayer1.Enabled = True
                ' The turn prompt is built from the label's own text, so it shows whatever name
                ' that label holds at this moment.
                lblPlayersTurn.Text = "Hraje " & lblPlayer1.Text & " - Vrhni kostky."
            Case 2
                lblPlayer2.Enabled = True
                lblPlayersTurn.Text = "Hraje " & lblPlayer2.Text & " - Vrhni kostky."
            Case 3
                lblPlayer3.Enabled = True
                lblPlayersTurn.Text = "Hraje " & lblPlayer3.Text & " - Vrhni kostky."
            Case 4
                lblPlayer4.Enabled = True
                lblPlayersTurn.Text = "Hraje " & lblPlayer4.Text & " - Vrhni kostky."
            Case 5
                lblPlayer5.Enabled = True
                lblPlayersTurn.Text = "Hraje " & lblPlayer5.Text & " - Vrhni kostky."
            Case 6
                lblPlayer6.Enabled = True
                lblPlayersTurn.Text = "Hraje " & lblPlayer6.Text & " - Vrhni kostky."
        End Select
    End Sub

    '----------------------------------
    '||  The Analyze Boxes Function  ||
    '----------------------------------
    ' Analyzes the checkboxes when one is checked/unchecked
    Private Sub AnalyzeCheckBoxes()
        ' Nothing happens until all six keep boxes are checked; if even one is unchecked the
        ' method returns without changing any state.
        If chkKeep1.Checked = True And chkKeep2.Checked = True And chkKeep3.Checked = True And _
           chkKeep4.Checked = True And chkKeep5.Checked = True And chkKeep6.Checked = True Then
            ' Rolling stops here: both flags are set to 1, Roll goes to 0 and the roll button is
            ' disabled.
            ClickFlag = 1
            KeepFlag = 1
            Roll = 0
            btnRoll.Enabled = False
            'If all the dice are equal deactivate the roll options and
            'analyze the hand with the CheckHand function.
            If Dice1 = Dice2 And Dice1 = Dice3 And Dice1 = Dice4 And Dice1 = Dice5 And Dice1 = Dice6 Then
                lblPlayersTurn.Text = "Zapiš své body."
                lblWinner.Text = "Klikni na tlačítko (1-6) nebo (1-9)."
                CheckHand()
            Else
                ' Otherwise the player must set one die aside, so all six die images are enabled
                ' to take a click; a hand such as 2,2,2,2,2,5 ends up here.
                lblPlayersTurn.Text = "Odlož jednu kostku."
                lblWinner.Text = "Klikni na kostku."
                imgDice1.Enabled = True
                imgDice2.Enabled = True
                imgDice3.Enabled = True
                imgDice4.Enabled = True
                imgDice5.Enabled = True
                imgDice6.Enabled = True
            End If
        End If
    End Sub ' AnalyzeCheckBoxes

#End Region

#Region "Buttons"

    '-------------------------
    '||  All Buttons Method ||
    '-------------------------
    '----------------------------
    '||  The Number 1's Method ||
    '----------------------------
    Public Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        ' Check to see how many ones are on the dice
        Dim ones As Integer = 0
        ' Each die showing 1 adds one to the count; with 1,4,1,1,6,2 the count is 3, and because a
        ' one is worth 1 the category score equals the count.
        If Dice1 = 1 Then ones = ones + 1
        If Dice2 = 1 Then ones = ones + 1
        If Dice3 = 1 Then ones = ones + 1
        If Dice4 = 1 Then ones = ones + 1
        If Dice5 = 1 Then ones = ones + 1
        If Dice6 = 1 Then ones = ones + 1
        '========================================
        DiceScore = ones
        ' L1 holds the ones score that is displayed; DiceScore is only a scratch value and goes
        ' back to 0 once the label is written.
        L1 = DiceScore
        '========================================
        ' Displays the score next to the name
        If lblPlayer1.Enabled = True Then lbl1_1.Text = L1
        ' Only rows whose player label is enabled receive the score; after ActivatePlayer that is
        ' the current player alone.
        If lblPlayer2.Enabled = True Then lbl2_1.Text = L1
        If lblPlayer3.Enabled = True Then lbl3_1.Text = L1
        If lblPlayer4.Enabled = True Then lbl4_1.Text = L1
        If lblPlayer5.Enabled = True Then lbl5_1.Text = L1
        If lblPlayer6.Enabled = True Then lbl6_1.Text = L1
        DiceScore = 0
        Call ButtonsOff()
        Call TotalScore()
        ' When LastTurn is nonzero the turn is not reset and the player is not advanced, so the
        ' current player stays active after scoring.
        If LastTurn = 0 Then
            Call ResetTurn()
            Call IncrementPlayer()
        End If
    End Sub ' btn1_Click
    '========================================
    '----------------------------
    '||  The Number 2's Method ||
    '----------------------------
    Public Sub btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.Click
        ' Check to see how many twos are on the dice
        Dim twos As Integer = 0
        ' Twos score their face value: 2,2,5,2,1,6 has three twos, so DiceScore = 3 × 2 = 6.
        If Dice1 = 2 Then twos = twos + 1
        If Dice2 = 2 Then twos = twos + 1
        If Dice3 = 2 Then twos = twos + 1
        If Dice4 = 2 Then twos = twos + 1
        If Dice5 = 2 Then twos = twos + 1
        If Dice6 = 2 Then twos = twos + 1
        '========================================
        DiceScore = twos * 2
        L2 = DiceScore
        '========================================
        ' Displays the score next to the name
        If lblPlayer1.Enabled = True Then lbl1_2.Text = L2
        If lblPlayer2.Enabled = True Then lbl2_2.Text = L2
        If lblPlayer3.Enabled = True Then lbl3_2.Text = L2
        If lblPlayer4.Enabled = True Then lbl4_2.Text = L2
        If lblPlayer5.Enabled = True Then lbl5_2.Text = L2
        If lblPlayer6.Enabled = True Then lbl6_2.Text = L2
        DiceScore = 0
        Call ButtonsOff()
        Call TotalScore()
        If LastTurn = 0 Then
            Call ResetTurn()
            Call IncrementPlayer()
        End If

    End Sub ' btn2_Click
    '========================================
    '------------------------------
    '||  The Number 3's Methods  ||
    '------------------------------
    Public Sub btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3.Click
        ' Check to see how many threes are on the dice
        Dim threes As Integer = 0
        ' For example, 3,3,3,3,1,2 scores 4 × 3 = 12; a hand with no threes scores 0, and that 0
        ' is still written to the row.
        If Dice1 = 3 Then threes = threes + 1
        If Dice2 = 3 Then threes = threes + 1
        If Dice3 = 3 Then threes = threes + 1
        If Dice4 = 3 Then threes = threes + 1
        If Dice5 = 3 Then threes = threes + 1
        If Dice6 = 3 Then threes = threes + 1
        '========================================
        DiceScore = threes * 3
        L3 = DiceScore
        '========================================
        ' Displays the score next to the name
        If lblPlayer1.Enabled = True Then lbl1_3.Text = L3
        If lblPlayer2.Enabled = True Then lbl2_3.Text = L3
        If lblPlayer3.Enabled = True Then lbl3_3.Text = L3
        If lblPlayer4.Enabled = True Then lbl4_3.Text = L3
        If lblPlayer5.Enabled = True Then lbl5_3.Text = L3
        If lblPlayer6.Enabled = True Then lbl6_3.Text = L3
        DiceScore = 0
        Call ButtonsOff()
        Call TotalScore()
        If LastTurn = 0 Then
            Call ResetTurn()
            Call IncrementPlayer()
        End If
    End Sub ' btn3_Click
    '========================================
    '-----------------------------
    '||  The Number 4's Method  ||
    '-----------------------------
    Public Sub btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.Click
        ' Check to see how many fours are on the dice
        Dim fours As Integer = 0
        ' Same count-times-face rule as the lower numbers; six fours, the most possible, score 24.
        If Dice1 = 4 Then fours = fours + 1
        If Dice2 = 4 Then fours = fours + 1
        If Dice3 = 4 Then fours = fours + 1
        If Dice4 = 4 Then fours = fours + 1
        If Dice5 = 4 Then fours = fours + 1
        If Dice6 = 4 Then fours = fours + 1
        '========================================
        DiceScore = fours * 4
        L4 = DiceScore
        '========================================
        ' Displays the score next to the name
        If lblPlayer1.Enabled = True Then lbl1_4.Text = L4
        If lblPlayer2.Enabled = True Then lbl2_4.Text = L4
        If lblPlayer3.Enabled = True Then lbl3_4.Text = L4
        If lblPlayer4.Enabled = True Then lbl4_4.Text = L4
        If lblPlayer5.Enabled = True Then lbl5_4.Text = L4
        If lblPlayer6.Enabled = True Then lbl6_4.Text = L4
        DiceScore = 0
        Call ButtonsOff()
        Call TotalScore()
        If LastTurn = 0 Then
            Call ResetTurn()
            Call IncrementPlayer()
        End If
    End Sub ' btn4_Click
    '========================================
    '-----------------------------
    '||  The Number 5's Method  ||
    '-----------------------------
    Private Sub btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5.Click
        ' Check to see how many fives are on the dice
        Dim fives As Integer = 0
        ' The hand 5,5,1,5,5,3 scores 4 × 5 = 20.
        If Dice1 = 5 Then fives = fives + 1
        If Dice2 = 5 Then fives = fives + 1
        If Dice3 = 5 Then fives = fives + 1
        If Dice4 = 5 Then fives = fives + 1
        If Dice5 = 5 Then fives = fives + 1
        If Dice6 = 5 Then fives = fives + 1
        '========================================
        DiceScore = fives * 5
        L5 = DiceScore
        '========================================
        ' Displays the score next to the name
        If lblPlayer1.Enabled = True Then lbl1_5.Text = L5
        If lblPlayer2.Enabled = True Then lbl2_5.Text = L5
        If lblPlayer3.Enabled = True Then lbl3_5.Text = L5
        If lblPlayer4.Enabled = True Then lbl4_5.Text = L5
        If lblPlayer5.Enabled = True Then lbl5_5.Text = L5
        If lblPlayer6.Enabled = True Then lbl6_5.Text = L5
        DiceScore = 0
        Call ButtonsOff()
        Call TotalScore()
        If LastTurn = 0 Then
            Call ResetTurn()
            Call IncrementPlayer()
        End If
    End Sub ' btn5_Click
    '========================================
    '-----------------------------
    '||  The Number 6's Method  ||
    '-----------------------------
    Private Sub btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn6.Click
        ' Check to see how many sixes are on the dice
        Dim sixes As Integer = 0
        ' Six sixes give the highest value any number button can record, 6 × 6 = 36.
        If Dice1 = 6 Then sixes = sixes + 1
        If Dice2 = 6 Then sixes = sixes + 1
        If Dice3 = 6 Then sixes = sixes + 1
        If Dice4 = 6 Then sixes = sixes + 1
        If Dice5 = 6 Then sixes = sixes + 1
        If Dice6 = 6 Then sixes = sixes + 1
        '========================================
        DiceScore = sixes * 6
        L6 = DiceScore
        '========================================
        ' Displays the score next to the name
        If lblPlayer1.Enabled = True Then lbl1_6.Text = L6
        If lblPlayer2.Enabled = True Then lbl2_6.Text = L6
        If lblPlayer3.Enabled = True Then lbl3_6.Text = L6
        If lblPlayer4.Enabled = True Then lbl4_6.Text = L6
        If lblPlayer5.Enabled = True Then lbl5_6.Text = L6
        If lblPlayer6.Enabled = True Then lbl6_6.Text = L6
        '========================================
        DiceScore = 0
        Call ButtonsOff()
        Call TotalScore()
        If LastTurn = 0 Then
            Call ResetTurn()
            Call IncrementPlayer()
        End If
    End Sub ' btn6_Click
    '========================================

    ' Pair Category Method
    Public Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim counter1 As Integer
        Dim counter2 As Integer
        Dim matchValue As Integer
        Dim incrementer As Integer
        Dim holder4 As Integer
        Dim holder1 As Integer
        ' The six dice are packed into a string of digits so Mid can walk them by position; this
        ' works because every die is a single digit.
        DiceRolled = CStr(Dice1) & CStr(Dice2) & CStr(Dice3) & CStr(Dice4) & CStr(Dice5) & CStr(Dice6)
        For counter1 = 1 To 6
            ' incrementer starts at 1 for the die at counter1 itself and gains one for each equal
            ' die to its right, so it counts that value from this position onward.
            incrementer = 1
            holder1 = CInt(Mid(DiceRolled, counter1, 1))
            For counter2 = counter1 + 1 To 6
                holder4 = CInt(Mid(DiceRolled, counter2, 1))
                If (holder4 = holder1) Then
                    matchValue = holder1
                    incrementer = incrementer + 1
                End If
            Next counter2
            ' The search stops at the first position that has any later match; for 2,5,2,4,6,1
            ' that is position 1, where the second 2 lifts incrementer to 2.
            If (incrementer >= 2) Then Exit For
        Next counter1
        If (incrementer >= 2) Then
            ' A pair scores the total of all six dice, not just the two matching dice: 2,5,2,4,6,1
            ' gives 20.
            DiceScore = Dice1 + Dice2 + Dice3 + Dice4 + Dice5 + Dice6
            L1P = DiceScore
        End If
        '========================================
        If lblPlayer1.Enabled = True Then lbl1_1pair.Text = L1P
        If lblPlayer2.Enabled = True Then lbl2_1pair.Text = L1P
        If lblPlayer3.Enabled = True Then lbl3_1pair.Text = L1P
        If lblPlayer4.Enabled = True Then lbl4_1pair.Text = L1P
        If lblPlayer5.Enabled = True Then lbl5_1pair.Text = L1P
        If lblPlayer6.Enabled = True Then lbl6_1pair.Text = L1P
        DiceScore = 0
        Call ButtonsOff()
        Call TotalScore()
        If LastTurn = 0 Then
            Call ResetTurn()
            Call IncrementPlayer()
        End If
    End Sub ' Button1_Click
    '========================================

    ' Pair of Pairs Category Method
    Public Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim counter1 As Integer
        Dim counter2 As Integer
        Dim pairValue As Integer
        Dim secondPairValue As Integer
        Dim incrementer As Integer
        Dim incrementer2 As Integer
        Dim holder1 As Integer
        Dim holder4 As Integer
        Dim holder2 As Integer
        Dim holder5 As Integer
        DiceRolled = CStr(Dice1) & CStr(Dice2) & CStr(Dice3) & CStr(Dice4) & CStr(Dice5) & CStr(Dice6)
        ' The first pass is the same search as in Button1_Click, and pairValue records the value
        ' of the first die that has a later match.
        For counter1 = 1 To 6
            incrementer = 1
            holder1 = CInt(Mid(DiceRolled, counter1, 1))
            For counter2 = counter1 + 1 To 6
                holder4 = CInt(Mid(DiceRolled, counter2, 1))
                If (holder4 = holder1) Then
                    pairValue = holder1
                    incrementer = incrementer + 1
                End If
            Next counter2
            If (incrementer >= 2) Then Exit For
        Next counter1
        ' The second pass repeats the search but ignores matches equal to pairValue, so
        ' incrementer2 reaches 2 only for a different repeated value; for 3,3,5,5,1,2 pairValue is
        ' 3, the 3s are skipped, and the 5s at positions 3 and 4 give secondPairValue 5.
        For counter1 = 1 To 6
            incrementer2 = 1
            holder2 = CInt(Mid(DiceRolled, counter1, 1))
            For counter2 = counter1 + 1 To 6
                holder5 = CInt(Mid(DiceRolled, counter2, 1))
                If (holder5 = holder2) Then
                    ' Four of a kind such as 4,4,4,4,1,2 has no second value, so incrementer2
                    ' stays 1 and no two-pairs score is set here.
                    If holder5 <> pairValue Then
                        secondPairValue = holder2
                        incrementer2 = incrementer2 + 1
                    End If
                End If
            Next counter2
            If (incrementer2 >= 2) Then Exit For
        Next counter1
        If (incrementer >= 2) And (incrementer2 >= 2) Then
            ' When both pairs are found the score is the sum of all six dice, which is 19 for
            ' 3,3,5,5,1,2.
            DiceScore = Dice1 + Dice2 + Dice3 + Dice4 + Dice5 + Dice6
            L2P = DiceScore
        End If

        ' When Joker is positive, L2P is taken from DiceScore; that equals the dice total if two
        ' pairs were found, and otherwise it is whatever DiceScore held when the method began.
        If Joker > 0 Then L2P = DiceScore

        '========================================
        If lblPlayer1.Enabled = True Then lbl1_2pairs.Text = L2P
        If lblPlayer2.Enabled = True Then lbl2_2pairs.Text = L2P
        If lblPlayer3.Enabled = True Then lbl3_2pairs.Text = L2P
        If lblPlayer4.Enabled = True Then lbl4_2pairs.Text = L2P
        If lblPlayer5.Enabled = True Then lbl5_2pairs.Text = L2P
        If lblPlayer6.Enabled = True Then lbl6_2pairs.Text = L2P
        DiceScore = 0
        Call ButtonsOff()
        Call TotalScore()
        If LastTurn = 0 Then
            Call ResetTurn()
            Call IncrementPlayer()
        End If
    End Sub ' Button2_Click
    '========================================

    ' 3-of-a-kind Category Method
    Public Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim counter1 As Integer
        Dim counter2 As Integer
        Dim matchValue As Integer
        Dim incrementer As Integer
        Dim holder4 As Integer
        Dim holder1 As Integer
        DiceRolled = CStr(Dice1) & CStr(Dice2) & CStr(Dice3) & CStr(Dice4) & CStr(Dice5) & CStr(Dice6)
        For counter1 = 1 To 6
            ' Same search as the pair button but needing three: each position counts only equal
            ' dice to its right, so incrementer reaches 3 at the first occurrence of any value
            ' that appears three or more times.
            incrementer = 1
            holder1 = CInt(Mid(DiceRolled, counter1, 1))
            For counter2 = counter1 + 1 To 6
                holder4 = CInt(Mid(DiceRolled, counter2, 1))
                If (holder4 = holder1) Then
                    matchValue = holder1
                    incrementer = incrementer + 1
                End If
            Next counter2
            ' For 5,2,5,6,5,1 the 5 at position 1 matches the dice at positions 3 and 5, so
            ' incrementer reaches 3 and the loop stops.
            If (incrementer >= 3) Then Exit For
        Next counter1
        If (incrementer >= 3) Then
            ' Three of a kind scores the sum of all six dice: 5+2+5+6+5+1 = 24.
            DiceScore = Dice1 + Dice2 + Dice3 + Dice4 + Dice5 + Dice6
            L3K = DiceScore
        End If
        '========================================
        If lblPlayer1.Enabled = True Then lbl1_3kind.Text = L3K
        If lblPlayer2.Enabled = True Then lbl2_3kind.Text = L3K
        If lblPlayer3.Enabled = True Then lbl3_3kind.Text = L3K
        If lblPlayer4.Enabled = True Then lbl4_3kind.Text = L3K
        If lblPlayer5.Enabled = True Then lbl5_3kind.Text = L3K
        If lblPlayer6.Enabled = True Then lbl6_3kind.Text = L3K
        DiceScore = 0
        Call ButtonsOff()
        Call TotalScore()
        If LastTurn = 0 Then
            Call ResetTurn()
            Call IncrementPlayer()
        End If
    End Sub ' Button3_Click
    '========================================

#End Region

End Class ' Yatky_6DiceForm

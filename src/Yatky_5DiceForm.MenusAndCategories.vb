' Handles the menu commands and the scoring buttons of a five-dice game form for up to six
' players. Go syncs the menu checkmarks with PlayerNumber and C and loads the six cash labels from
' My.Settings. The menu handlers change the player count, sound, cash amounts, saving and
' resetting, and the Store field decides whether Exit saves silently or asks first. ActivatePlayer
' enables exactly one player label for counts 1 to 6, and every scoring handler uses that enabled
' label to pick which player's row gets the score. Each scoring handler computes its category from
' Dice1 to Dice5 and writes it, then calls ButtonsOff and TotalScore, and advances the turn with
' ResetTurn and IncrementPlayer only while LastTurn is 0.
Partial Public Class Yatky_5DiceForm
    Inherits System.Windows.Forms.Form

    'zobrazování hráčů    
    Public Sub Go()
        ' ClearPlayerCheckmarks runs first, so the tests below check only the item that matches
        ' PlayerNumber; a PlayerNumber outside 1 to 6 calls no SetPlayerNumber and checks none of
        ' the six items.
        ClearPlayerCheckmarks()
        If (PlayerNumber = 1) Then
            SetPlayerNumber(1)
            OneMenu.Checked = True
        End If
        If (PlayerNumber = 2) Then
            SetPlayerNumber(2)
            TwoMenu.Checked = True
        End If
        If (PlayerNumber = 3) Then
            SetPlayerNumber(3)
            ThreeMenu.Checked = True
        End If
        If (PlayerNumber = 4) Then
            SetPlayerNumber(4)
            FourMenu.Checked = True
        End If
        If (PlayerNumber = 5) Then
            SetPlayerNumber(5)
            FiveMenu.Checked = True
        End If
        If (PlayerNumber = 6) Then
            SetPlayerNumber(6)
            SixMenu.Checked = True
        End If
        ' Only the values 1000 and 100 change the two cash menu checks; any other value of C
        ' leaves both checks as they were.
        If (C = 1000) Then
            ThousandMenu.Checked = True
            HundredMenu.Checked = False
        End If
        If (C = 100) Then
            ThousandMenu.Checked = False
            HundredMenu.Checked = True
        End If

        ' The cash labels are filled from the saved settings, not from C1 to C6, so they show
        ' whatever My.Settings holds when Go runs.
        lblCash1.Text = My.Settings.Y5Cash1
        lblCash2.Text = My.Settings.Y5Cash2
        lblCash3.Text = My.Settings.Y5Cash3
        lblCash4.Text = My.Settings.Y5Cash4
        lblCash5.Text = My.Settings.Y5Cash5
        lblCash6.Text = My.Settings.Y5Cash6

        ' Focus moves to the first name box only when that box is empty; a filled name leaves
        ' focus where it is.
        If txtName1.Text = "" Then
            txtName1.Focus()
        End If
        EnterHiScore()


    End Sub
    'definice typického menu
#Region "typické menu"
    Private Sub NewGameMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewGameMenu.Click
        NewGame()

    End Sub
    Private Sub ResetMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetMenu.Click
        ' My.Forms.Dialog1 is the shared default instance, so the caption and label set here
        ' replace the text the exit prompt may have set; setting the local variable to Nothing
        ' afterwards drops only this reference, not the form.
        Dim Reset As Dialog1
        Reset = My.Forms.Dialog1
        Reset.Text = "Nastav znovu?"
        Reset.Label1.Text = "Opravdu chceš vše nastavit znovu?"
        Reset.ShowDialog()
        ' Only OK resets; any other result of the dialog leaves the game and the settings
        ' untouched.
        If Reset.DialogResult = DialogResult.OK Then
            ' Store 0 makes a later Exit ask whether to save instead of saving silently.
            Store = 0
            ResetGame()
            My.Settings.Save()
            ResetGame()
        Else
        End If
        Reset = Nothing
    End Sub
    Private Sub SaveMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveMenu.Click
        ' Store 1 tells ExitMenu_Click to save without asking.
        Store = 1
        SaveGame()
        My.Settings.Save()
        SaveGame()
    End Sub
    Private Sub ExitMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitMenu.Click
        ' Store 1, set by Save, saves silently, and Store 0, set by a confirmed reset, shows the
        ' save prompt; any other Store value skips both and the form just closes.
        If Store = 1 Then
            SaveGame()
            My.Settings.Save()
        End If
        If Store = 0 Then
            Dim Save As Dialog1
            Save = My.Forms.Dialog1
            Save.Text = "Uložit hru?"
            Save.Label1.Text = "Chceš si uložit hru před zavřením?"
            Save.ShowDialog()
            ' Cancel discards the game: ResetGame runs and My.Settings.Reset restores the settings
            ' to their defaults. OK saves the same way the Save menu does, and any other result
            ' closes without saving or resetting.
            If Save.DialogResult = DialogResult.Cancel Then
                ResetGame()
                My.Settings.Reset()
            ElseIf Save.DialogResult = DialogResult.OK Then
                SaveGame()
                My.Settings.Save()
            End If
            Save = Nothing
        End If
        ' The goodbye sound plays only when Sound is 1; Background mode returns at once, so Close
        ' is not held up by the sound.
        If Sound = 1 Then My.Computer.Audio.Play(My.Resources.goodbye, AudioPlayMode.Background)
        Me.Close()
    End Sub
    ''' <summary>
    ''' Each of the six player-count handlers follows the same order as Go: clear the checkmarks,
    ''' pass its own count to SetPlayerNumber, then check its own item.
    ''' </summary>
    Private Sub OneMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OneMenu.Click
        ClearPlayerCheckmarks()
        SetPlayerNumber(1)
        OneMenu.Checked = True
    End Sub
    Private Sub TwoMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TwoMenu.Click
        ClearPlayerCheckmarks()
        SetPlayerNumber(2)
        TwoMenu.Checked = True
    End Sub
    Private Sub ThreeMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThreeMenu.Click
        ClearPlayerCheckmarks()
        SetPlayerNumber(3)
        ThreeMenu.Checked = True
    End Sub
    Private Sub FourMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FourMenu.Click
        ClearPlayerCheckmarks()
        SetPlayerNumber(4)
        FourMenu.Checked = True
    End Sub
    Private Sub FiveMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FiveMenu.Click
        ClearPlayerCheckmarks()
        SetPlayerNumber(5)
        FiveMenu.Checked = True
    End Sub
    Private Sub SixMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SixMenu.Click
        ClearPlayerCheckmarks()
        SetPlayerNumber(6)
        SixMenu.Checked = True
    End Sub
    ''' <summary>
    ''' Sound is 1 or 0, and ExitMenu_Click plays the goodbye sound only for 1; each handler sets
    ''' both checks, so On and Off are never both checked.
    ''' </summary>
    Private Sub OnMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnMenu.Click
        OnMenu.Checked = True
        OffMenu.Checked = False
        Sound = 1
    End Sub
    Private Sub OffMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OffMenu.Click
        OnMenu.Checked = False
        OffMenu.Checked = True
        Sound = 0
    End Sub
    ''' <summary>
    ''' Choosing 1000 overwrites all six cash values C1 to C6 and their labels at once, whatever
    ''' they held, and records 1000 in C so that Go checks this item next time; the integers are
    ''' converted implicitly to label text.
    ''' </summary>
    Private Sub ThousandMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThousandMenu.Click
        ThousandMenu.Checked = True
        HundredMenu.Checked = False
        C1 = 1000
        lblCash1.Text = C1
        C2 = 1000
        lblCash2.Text = C2
        C3 = 1000
        lblCash3.Text = C3
        C4 = 1000
        lblCash4.Text = C4
        C5 = 1000
        lblCash5.Text = C5
        C6 = 1000
        lblCash6.Text = C6
        C = 1000
    End Sub
    ''' <summary>
    ''' Same as the 1000 item but with 100: every player's cash and label becomes 100 and C records
    ''' the choice.
    ''' </summary>
    Private Sub HundredMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HundredMenu.Click
        ThousandMenu.Checked = False
        HundredMenu.Checked = True
        C1 = 100
        lblCash1.Text = C1
        C2 = 100
        lblCash2.Text = C2
        C3 = 100
        lblCash3.Text = C3
        C4 = 100
        lblCash4.Text = C4
        C5 = 100
        lblCash5.Text = C5
        C6 = 100
        lblCash6.Text = C6
        C = 100
    End Sub
    Private Sub ContentsMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContentsMenu.Click
        ' Opens the help file named by DG2Help.HelpNamespace, with this form as its parent.
        Help.ShowHelp(Me, DG2Help.HelpNamespace)
    End Sub
    Private Sub AboutMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutMenu.Click
        ' Show is modeless, so the game form stays usable while the About form is open.
        My.Forms.About.Show()
    End Sub


#End Region 'definice typického menu
    'zobrazování aktivovaných hráčů
    Public Sub ActivatePlayer(ByVal count As Integer)
        ' All six labels are disabled first, so after the Select only the current player's label
        ' is enabled, and the scoring handlers rely on this to pick the row to write; a count
        ' outside 1 to 6 leaves every label disabled and the turn text unchanged.
        lblPlayer1.Enabled = False
        lblPlayer2.Enabled = False
        lblPlayer3.Enabled = False
        lblPlayer4.Enabled = False
        lblPlayer5.Enabled = False
        lblPlayer6.Enabled = False
        Select Case count
            Case 1
                lblPlayer1.Enabled = True
                ' Example: count 3 enables lblPlayer3 and builds the turn text from "Hraje ", the
                ' text of lblPlayer3 and the prompt to roll the dice.
                lblPlayersTurn.Text = "Hraje " + lblPlayer1.Text + " - Vrhni kostky."
                Exit Select
            Case 2
                lblPlayer2.Enabled = True
                lblPlayersTurn.Text = "Hraje " + lblPlayer2.Text + " - Vrhni kostky."
                Exit Select
            Case 3
                lblPlayer3.Enabled = True
                lblPlayersTurn.Text = "Hraje " + lblPlayer3.Text + " - Vrhni kostky."
                Exit Select
            Case 4
                lblPlayer4.Enabled = True
                lblPlayersTurn.Text = "Hraje " + lblPlayer4.Text + " - Vrhni kostky."
                Exit Select
            Case 5
                lblPlayer5.Enabled = True
                lblPlayersTurn.Text = "Hraje " + lblPlayer5.Text + " - Vrhni kostky."
                Exit Select
            Case 6
                lblPlayer6.Enabled = True
                lblPlayersTurn.Text = "Hraje " + lblPlayer6.Text + " - Vrhni kostky."
                Exit Select
        End Select
    End Sub

    Private Sub AnalyzeCheckBoxes()
        ' Acts only when all five keep boxes are checked: it sets ClickFlag and KeepFlag to 1,
        ' sets Roll to 0, disables the roll button, asks the player to record points and then
        ' calls CheckHand. With any box unchecked nothing changes.
        If (chkKeep1.Checked = True And chkKeep2.Checked = True And chkKeep3.Checked = True AndAlso _
            (chkKeep4.Checked = True And chkKeep5.Checked = True)) Then
            ClickFlag = 1
            KeepFlag = 1
            Roll = 0
            btnRoll.Enabled = False
            lblPlayersTurn.Text = "Zapiš své body."
            lblWinner.Text = "Klikni na tlačítko (1-6) nebo (1-9)."
            CheckHand()
        End If
    End Sub
    Public Sub btn1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn1.Click

        ' Scores the ones by counting the dice that show 1, so 1,1,4,1,6 gives 3; the other number
        ' buttons multiply their count by their face value.
        Dim Sum1s As Integer = 0
        If Dice1 = 1 Then
            Sum1s = Sum1s + 1
        End If
        If Dice2 = 1 Then
            Sum1s = Sum1s + 1
        End If
        If Dice3 = 1 Then
            Sum1s = Sum1s + 1
        End If
        If Dice4 = 1 Then
            Sum1s = Sum1s + 1
        End If
        If Dice5 = 1 Then
            Sum1s = Sum1s + 1
        End If
        DiceScore = Sum1s
        L1 = DiceScore
        ' The score goes to the row of whichever player label is enabled; ActivatePlayer leaves at
        ' most one enabled, so at most one cell is written.
        If lblPlayer1.Enabled = True Then
            lbl1_1.Text = L1
        End If
        If (lblPlayer2.Enabled = True) Then
            lbl2_1.Text = L1
        End If
        If (lblPlayer3.Enabled = True) Then
            lbl3_1.Text = L1
        End If
        If (lblPlayer4.Enabled = True) Then
            lbl4_1.Text = L1
        End If
        If (lblPlayer5.Enabled = True) Then
            lbl5_1.Text = L1
        End If
        If (lblPlayer6.Enabled = True) Then
            lbl6_1.Text = L1
        End If
        ' DiceScore is cleared after use. TotalScore runs after the cell is written, so the total
        ' includes it, and the turn moves on only when LastTurn is 0.
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        Else
        End If
    End Sub
    Public Sub btn2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn2.Click
        Dim Sum2s As Integer = 0
        If Dice1 = 2 Then
            Sum2s = Sum2s + 1
        End If
        If Dice2 = 2 Then
            Sum2s = Sum2s + 1
        End If
        If Dice3 = 2 Then
            Sum2s = Sum2s + 1
        End If
        If Dice4 = 2 Then
            Sum2s = Sum2s + 1
        End If
        If Dice5 = 2 Then
            Sum2s = Sum2s + 1
        End If
        ' Twos score their count times 2: 2,2,5,2,3 has three twos and gives 6.
        DiceScore = Sum2s * 2
        L2 = DiceScore
        If lblPlayer1.Enabled = True Then
            lbl1_2.Text = L2
        End If
        If (lblPlayer2.Enabled = True) Then
            lbl2_2.Text = L2
        End If
        If (lblPlayer3.Enabled = True) Then
            lbl3_2.Text = L2
        End If
        If (lblPlayer4.Enabled = True) Then
            lbl4_2.Text = L2
        End If
        If (lblPlayer5.Enabled = True) Then
            lbl5_2.Text = L2
        End If
        If (lblPlayer6.Enabled = True) Then
            lbl6_2.Text = L2
        End If
        ' Same ending as the ones button: clear DiceScore, call ButtonsOff and TotalScore, then
        ' advance only when LastTurn is 0.
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        Else
        End If
    End Sub
    Public Sub btn3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn3.Click
        Dim Sum3s As Integer = 0
        If Dice1 = 3 Then
            Sum3s = Sum3s + 1
        End If
        If Dice2 = 3 Then
            Sum3s = Sum3s + 1
        End If
        If Dice3 = 3 Then
            Sum3s = Sum3s + 1
        End If
        If Dice4 = 3 Then
            Sum3s = Sum3s + 1
        End If
        If Dice5 = 3 Then
            Sum3s = Sum3s + 1
        End If
        ' Example: 3,3,5,3,1 has three threes, so the score is 3 * 3 = 9; no threes gives 0.
        DiceScore = Sum3s * 3
        L3 = DiceScore
        If lblPlayer1.Enabled = True Then
            lbl1_3.Text = L3
        End If
        If (lblPlayer2.Enabled = True) Then
            lbl2_3.Text = L3
        End If
        If (lblPlayer3.Enabled = True) Then
            lbl3_3.Text = L3
        End If
        If (lblPlayer4.Enabled = True) Then
            lbl4_3.Text = L3
        End If
        If (lblPlayer5.Enabled = True) Then
            lbl5_3.Text = L3
        End If
        If (lblPlayer6.Enabled = True) Then
            lbl6_3.Text = L3
        End If
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        Else
        End If
    End Sub
    Public Sub btn4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn4.Click
        Dim Sum4s As Integer = 0
        If Dice1 = 4 Then
            Sum4s = Sum4s + 1
        End If
        If Dice2 = 4 Then
            Sum4s = Sum4s + 1
        End If
        If Dice3 = 4 Then
            Sum4s = Sum4s + 1
        End If
        If Dice4 = 4 Then
            Sum4s = Sum4s + 1
        End If
        If Dice5 = 4 Then
            Sum4s = Sum4s + 1
        End If
        ' Example: 4,4,4,4,2 has four fours, so the score is 4 * 4 = 16.
        DiceScore = Sum4s * 4
        L4 = DiceScore
        If lblPlayer1.Enabled = True Then
            lbl1_4.Text = L4
        End If
        If (lblPlayer2.Enabled = True) Then
            lbl2_4.Text = L4
        End If
        If (lblPlayer3.Enabled = True) Then
            lbl3_4.Text = L4
        End If
        If (lblPlayer4.Enabled = True) Then
            lbl4_4.Text = L4
        End If
        If (lblPlayer5.Enabled = True) Then
            lbl5_4.Text = L4
        End If
        If (lblPlayer6.Enabled = True) Then
            lbl6_4.Text = L4
        End If
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        Else
        End If
    End Sub
    Private Sub btn5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn5.Click
        Dim Sum5s As Integer = 0
        If Dice1 = 5 Then
            Sum5s = Sum5s + 1
        End If
        If Dice2 = 5 Then
            Sum5s = Sum5s + 1
        End If
        If Dice3 = 5 Then
            Sum5s = Sum5s + 1
        End If
        If Dice4 = 5 Then
            Sum5s = Sum5s + 1
        End If
        If Dice5 = 5 Then
            Sum5s = Sum5s + 1
        End If
        ' Example: 5,1,5,6,2 has two fives, so the score is 2 * 5 = 10.
        DiceScore = Sum5s * 5
        L5 = DiceScore
        If lblPlayer1.Enabled = True Then
            lbl1_5.Text = L5
        End If
        If (lblPlayer2.Enabled = True) Then
            lbl2_5.Text = L5
        End If
        If (lblPlayer3.Enabled = True) Then
            lbl3_5.Text = L5
        End If
        If (lblPlayer4.Enabled = True) Then
            lbl4_5.Text = L5
        End If
        If (lblPlayer5.Enabled = True) Then
            lbl5_5.Text = L5
        End If
        If (lblPlayer6.Enabled = True) Then
            lbl6_5.Text = L5
        End If
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        Else
        End If
    End Sub
    Private Sub btn6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn6.Click
        Dim Sum6s As Integer = 0
        If Dice1 = 6 Then
            Sum6s = Sum6s + 1
        End If
        If Dice2 = 6 Then
            Sum6s = Sum6s + 1
        End If
        If (Dice3 = 6) Then
            Sum6s = Sum6s + 1
        End If
        If (Dice4 = 6) Then
            Sum6s = Sum6s + 1
        End If
        If (Dice5 = 6) Then
            Sum6s = Sum6s + 1
        End If
        ' Example: 6,6,6,6,6 gives 5 * 6 = 30, the highest value any number button can write.
        DiceScore = Sum6s * 6
        L6 = DiceScore
        If lblPlayer1.Enabled = True Then
            lbl1_6.Text = L6
        End If
        If (lblPlayer2.Enabled = True) Then
            lbl2_6.Text = L6
        End If
        If (lblPlayer3.Enabled = True) Then
            lbl3_6.Text = L6
        End If
        If (lblPlayer4.Enabled = True) Then
            lbl4_6.Text = L6
        End If
        If (lblPlayer5.Enabled = True) Then
            lbl5_6.Text = L6
        End If
        If (lblPlayer6.Enabled = True) Then
            lbl6_6.Text = L6
        End If
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        Else
        End If
    End Sub
    Public Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.DiceRolled = CStr(Dice1) & CStr(Dice2) & CStr(Dice3) & CStr(Dice4) & CStr(Dice5)
        'Check for adjacency
        Dim I As Integer
        Dim CheckValue As Integer
        Dim AdjacentValue As Integer
        Dim Adjacency As Integer
        Dim PairValue As Integer

        ' Each die is compared with every later die, and Adjacency counts the die itself plus its
        ' matches; the loop stops at the first die that has a match. Example: for 2,5,3,5,1, die 2
        ' (a 5) matches die 4, so Adjacency is 2 and the score is the sum 16.
        For I = 1 To 5
            Adjacency = 1
            CheckValue = CInt(Mid(DiceRolled, I, 1))
            For J As Integer = I + 1 To 5
                AdjacentValue = CInt(Mid(DiceRolled, J, 1))
                If AdjacentValue = CheckValue Then
                    PairValue = CheckValue
                    Adjacency = Adjacency + 1
                End If
            Next J
            If Adjacency >= 2 Then
                Exit For
            End If
        Next I
        ' A pair scores the sum of all five dice, not only the paired ones; without a pair, L1P is
        ' not assigned here and keeps the value it already held.
        If Adjacency >= 2 Then
            'VÝPOČET BODŮ
            'Score one Pair = (D1 + D2 + D3 + D4 + D5)
            DiceScore = Dice1 + Dice2 + Dice3 + Dice4 + Dice5
            L1P = DiceScore
        End If

        ' As with the number buttons, only the enabled player's row receives L1P.
        If (lblPlayer1.Enabled = True) Then
            lbl1_1pair.Text = L1P
        End If
        If (lblPlayer2.Enabled = True) Then
            lbl2_1pair.Text = L1P
        End If
        If (lblPlayer3.Enabled = True) Then
            lbl3_1pair.Text = L1P
        End If
        If (lblPlayer4.Enabled = True) Then
            lbl4_1pair.Text = L1P
        End If
        If (lblPlayer5.Enabled = True) Then
            lbl5_1pair.Text = L1P
        End If
        If (lblPlayer6.Enabled = True) Then
            lbl6_1pair.Text = L1P
        End If
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    Public Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.DiceRolled = CStr(Dice1) & CStr(Dice2) & CStr(Dice3) & CStr(Dice4) & CStr(Dice5)
        'Check for adjacency
        Dim I As Integer
        Dim CheckValue As Integer
        Dim AdjacentValue As Integer
        Dim Adjacency As Integer
        Dim PairValue As Integer
        Dim Adjacency1 As Integer
        Dim Value2Check As Integer
        Dim Adjacent2Value As Integer
        Dim PairOneValue As Integer
        'First Search for one Pair
        For I = 1 To 5
            Adjacency = 1
            CheckValue = CInt(Mid(DiceRolled, I, 1))
            For J As Integer = (I + 1) To 5
                AdjacentValue = CInt(Mid(DiceRolled, J, 1))
                If AdjacentValue = CheckValue Then
                    PairValue = CheckValue
                    Adjacency = Adjacency + 1
                End If
            Next J
            If Adjacency >= 2 Then
                Exit For
            End If
        Next I

        'Next search for two Pair
        'Check for adjacency
        For I = 1 To 5
            Adjacency1 = 1
            Value2Check = CInt(Mid(DiceRolled, I, 1))
            For J As Integer = (I + 1) To 5

                Adjacent2Value = CInt(Mid(DiceRolled, J, 1))
                If (Adjacent2Value = Value2Check) AndAlso (Adjacent2Value <> PairValue) Then
                    'Test value = check value and not equal to the One Pair value
                    PairOneValue = Value2Check
                    Adjacency1 = Adjacency1 + 1
                End If
            Next J
            If Adjacency1 >= 2 Then
                Exit For
            End If
        Next I

        ' Both passes must find a match; the score is again the sum of all five dice, and without
        ' two different pairs this step leaves L2P as it was.
        If (Adjacency >= 2) And (Adjacency1 >= 2) Then
            ' Score two Pairs = (D1 + D2 + D3 + D4 + D5)
            DiceScore = Dice1 + Dice2 + Dice3 + Dice4 + Dice5
            L2P = DiceScore
        End If
        ' update score if a joker was rolled
        If Joker >= 1 Then
            L2P = DiceScore
        End If

        If (lblPlayer1.Enabled = True) Then
            lbl1_2pairs.Text = L2P
        End If
        If (lblPlayer2.Enabled = True) Then
            lbl2_2pairs.Text = L2P
        End If
        If (lblPlayer3.Enabled = True) Then
            lbl3_2pairs.Text = L2P
        End If
        If (lblPlayer4.Enabled = True) Then
            lbl4_2pairs.Text = L2P
        End If
        If (lblPlayer5.Enabled = True) Then
            lbl5_2pairs.Text = L2P
        End If
        If (lblPlayer6.Enabled = True) Then
            lbl6_2pairs.Text = L2P
        End If

        ' Clear DiceScore, update the totals and advance the turn in the same order as every other
        ' category.
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    Public Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.DiceRolled = CStr(Dice1) & CStr(Dice2) & CStr(Dice3) & CStr(Dice4) & CStr(Dice5)
        'Check for adjacency
        Dim I As Integer
        Dim CheckValue As Integer
        Dim AdjacentValue As Integer
        Dim Adjacency As Integer
        Dim TPairValue As Integer

        ' Same search as for the pair, but it stops only when one die has at least two later
        ' matches. Example: for 4,2,4,6,4, die 1 matches dice 3 and 5, so Adjacency is 3 and the
        ' score is 20; five equal dice also pass.
        For I = 1 To 5
            Adjacency = 1
            CheckValue = CInt(Mid(DiceRolled, I, 1))
            For J As Integer = I + 1 To 5
                AdjacentValue = CInt(Mid(DiceRolled, J, 1))
                If AdjacentValue = CheckValue Then
                    TPairValue = CheckValue
                    Adjacency = Adjacency + 1
                End If
            Next J
            If Adjacency >= 3 Then
                Exit For
            End If
        Next I
        ' Three or more alike score the five-dice sum; otherwise L3K keeps its earlier value and
        ' that value is written.
        If Adjacency >= 3 Then
            'VÝPOČET BODŮ
            'Score three of a kind = (D1 + D2 + D3 + D4 + D5)
            DiceScore = Dice1 + Dice2 + Dice3 + Dice4 + Dice5
            L3K = DiceScore
        End If

        If (lblPlayer1.Enabled = True) Then
            lbl1_3kind.Text = L3K
        End If
        If (lblPlayer2.Enabled = True) Then
            lbl2_3kind.Text = L3K
        End If
        If (lblPlayer3.Enabled = True) Then
            lbl3_3kind.Text = L3K
        End If
        If (lblPlayer4.Enabled = True) Then
            lbl4_3kind.Text = L3K
        End If
        If (lblPlayer5.Enabled = True) Then
            lbl5_3kind.Text = L3K
        End If
        If (lblPlayer6.Enabled = True) Then
            lbl6_3kind.Text = L3K
        End If
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    Public Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.DiceRolled = CStr(Dice1) & CStr(Dice2) & CStr(Dice3) & CStr(Dice4) & CStr(Dice5)
        'Check for adjacency
        Dim I As Integer
        Dim CheckValue As Integer
        Dim AdjacentValue As Integer
        Dim Adjacency As Integer
        Dim fPairValue As Integer

        ' Needs four equal dice. Example: for 6,6,1,6,6, die 1 matches dice 2, 4 and 5, so
        ' Adjacency is 4 and the score is 25; five equal dice pass too, because die 1 then reaches
        ' 5.
        For I = 1 To 5
            Adjacency = 1
            CheckValue = CInt(Mid(DiceRolled, I, 1))
            For J As Integer = I + 1 To 5
                AdjacentValue = CInt(Mid(DiceRolled, J, 1))
                If AdjacentValue = CheckValue Then
                    fPairValue = CheckValue
                    Adjacency = Adjacency + 1
                End If
            Next J
            If Adjacency >= 4 Then
                Exit For
            End If
        Next I
        ' Four or more alike score the five-dice sum; otherwise L4K is written unchanged.
        If Adjacency >= 4 Then
            'VÝPOČET BODŮ
            'Score four of a kind = (D1 + D2 + D3 + D4 + D5)
            DiceScore = Dice1 + Dice2 + Dice3 + Dice4 + Dice5
            L4K = DiceScore
        End If

        If (lblPlayer1.Enabled = True) Then
            lbl1_4kind.Text = L4K
        End If
        If (lblPlayer2.Enabled = True) Then
            lbl2_4kind.Text = L4K
        End If
        If (lblPlayer3.Enabled = True) Then
            lbl3_4kind.Text = L4K
        End If
        If (lblPlayer4.Enabled = True) Then
            lbl4_4kind.Text = L4K
        End If
        If (lblPlayer5.Enabled = True) Then
            lbl5_4kind.Text = L4K
        End If
        If (lblPlayer6.Enabled = True) Then
            lbl6_4kind.Text = L4K
        End If

        ' DiceScore is cleared and the turn ends as in the other categories, advancing only while
        ' LastTurn is 0.
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
End Class

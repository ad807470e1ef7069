' Drives the ten-dice game's menus and its score-category buttons. Menu handlers keep checkmarks
' in step with shared fields (PlayerNumber, C, Sound, Store), write starting cash into the six
' players' cash fields and labels, and save or reset My.Settings on exit. The current turn is
' carried by which lblPlayer label is enabled: ActivatePlayer enables at most one, and every
' scoring handler writes its result into that player's column. Dice form five columns, Dice1
' paired with Dice6 up to Dice5 with Dice10; btn1-btn6 score matched columns of one face, and
' Button1-Button4 score the sum of all ten dice once Pairs reaches a threshold or Joker is set.
' Each scoring handler then clears DiceScore, calls ButtonsOff and TotalScore, and advances the
' turn only when LastTurn is 0.
Partial Public Class Yatky_10DiceForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents imgDice3Red As System.Windows.Forms.PictureBox
    Friend WithEvents imgDice2Red As System.Windows.Forms.PictureBox
    Friend WithEvents imgDice1Red As System.Windows.Forms.PictureBox
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Brings the menus and cash labels in line with the loaded state. PlayerNumber picks which
    ''' player-count item is checked, and values outside 1-6 leave none checked after
    ''' ClearPlayerCheckmarks. C selects the 1000 or 100 cash item, and any other value of C leaves
    ''' both cash items as they were.
    ''' </summary>
    Public Sub Go()
        ClearPlayerCheckmarks()
        If PlayerNumber = 1 Then
            SetPlayerNumber(1)
            OneMenu.Checked = True
        End If
        If PlayerNumber = 2 Then
            SetPlayerNumber(2)
            TwoMenu.Checked = True
        End If
        If PlayerNumber = 3 Then
            SetPlayerNumber(3)
            ThreeMenu.Checked = True
        End If
        If PlayerNumber = 4 Then
            SetPlayerNumber(4)
            FourMenu.Checked = True
        End If
        If PlayerNumber = 5 Then
            SetPlayerNumber(5)
            FiveMenu.Checked = True
        End If
        If PlayerNumber = 6 Then
            SetPlayerNumber(6)
            SixMenu.Checked = True
        End If
        If C = 1000 Then
            ThousandMenu.Checked = True
            HundredMenu.Checked = False
        End If
        If C = 100 Then
            ThousandMenu.Checked = False
            HundredMenu.Checked = True
        End If
        ' The labels show the saved cash values from My.Settings, not the C1-C6 fields, so
        ' balances saved earlier appear even when they differ from the starting amount in C.
        lblCash1.Text = My.Settings.Y10Cash1
        lblCash2.Text = My.Settings.Y10Cash2
        lblCash3.Text = My.Settings.Y10Cash3
        lblCash4.Text = My.Settings.Y10Cash4
        lblCash5.Text = My.Settings.Y10Cash5
        lblCash6.Text = My.Settings.Y10Cash6
        ' Focus goes to the first name box only while it is empty, and this happens before
        ' EnterHiScore runs.
        If txtName1.Text = "" Then txtName1.Focus()
        EnterHiScore()
    End Sub

    Private Sub NewGameMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewGameMenu.Click
        NewGame()
    End Sub
    ''' <summary>
    ''' Only an OK answer on Dialog1 resets anything. Store is set to 0 first, so a later exit asks
    ''' again whether to save instead of saving silently.
    ''' </summary>
    Private Sub ResetMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetMenu.Click
        With Dialog1
            .Text = "Nastav znovu?"
            .Label1.Text = "Opravdu chceš vše nastavit znovu?"
            .ShowDialog()
            If .DialogResult = Windows.Forms.DialogResult.OK Then
                Store = 0
                ResetGame()
                ' The settings are saved between the two ResetGame calls, so the stored values
                ' reflect the state after the first reset.
                My.Settings.Save()
                ResetGame()
            End If
        End With
    End Sub
    ''' <summary>
    ''' Store = 1 records that the player chose to save, which makes ExitMenu save again on exit
    ''' without asking.
    ''' </summary>
    Private Sub SaveMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveMenu.Click
        Store = 1
        SaveGame()
        My.Settings.Save()
    End Sub
    Private Sub ExitMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitMenu.Click
        ' With Store = 1 the game is saved without a prompt.
        If Store = 1 Then
            SaveGame()
            My.Settings.Save()
        End If

        ' With Store = 0 the player is asked first. Cancel discards by resetting the game and
        ' restoring the default settings, OK saves, and any other dialog result does neither.
        If Store = 0 Then
            With Dialog1
                .Text = "Uložit hru?"
                .Label1.Text = "Chceš si uložit hru před zavřením?"
                .ShowDialog()
                If .DialogResult = Windows.Forms.DialogResult.Cancel Then
                    ResetGame()
                    My.Settings.Reset()
                ElseIf .DialogResult = Windows.Forms.DialogResult.OK Then
                    SaveGame()
                    My.Settings.Save()
                End If
            End With
        End If

        ' The goodbye sound plays in the background only when Sound is 1, and the form closes
        ' afterwards either way.
        If Sound = 1 Then
            My.Computer.Audio.Play(My.Resources.goodbye, AudioPlayMode.Background)
        End If
        Me.Close()
    End Sub
    ''' <summary>
    ''' Each player-count handler clears all checkmarks first, so only the chosen item stays
    ''' checked, and then passes its count to SetPlayerNumber.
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
    ''' Sound is a 1/0 flag that ExitMenu reads. The two items are kept mutually exclusive by
    ''' setting both checkmarks here.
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
    ''' Choosing a starting amount overwrites the cash of every player, C1 to C6, and each matching
    ''' label with 1000. The choice is recorded in C so that Go can restore the checkmark.
    ''' </summary>
    Private Sub ThousandMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThousandMenu.Click
        ThousandMenu.Checked = True : HundredMenu.Checked = False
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
    ''' Works like ThousandMenu_Click, with 100 as the starting cash for all six players and for C.
    ''' </summary>
    Private Sub HundredMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HundredMenu.Click
        ThousandMenu.Checked = False : HundredMenu.Checked = True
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
        ' Opens the help file named by the HelpNamespace of DG2Help.
        Help.ShowHelp(Me, DG2Help.HelpNamespace)
    End Sub
    Private Sub AboutMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutMenu.Click
        About.Show()
    End Sub
    Public Sub ActivatePlayer(ByVal count As Integer)
        'This method activates the correct label and text box for the current player.
        lblPlayer1.Enabled = False
        lblPlayer2.Enabled = False
        lblPlayer3.Enabled = False
        lblPlayer4.Enabled = False
        lblPlayer5.Enabled = False
        lblPlayer6.Enabled = False

        ' Only count values 1 to 6 enable a label. Any other value leaves every player label
        ' disabled and the turn text unchanged, and then no scoring handler writes into any
        ' player's column.
        Select Case count
            Case 1
                lblPlayer1.Enabled = True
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
    Private Sub AnalyzeCheckBoxes()
        'Lock dice here when all keep boxes are checked, then let player choose
        'the  lowest number to go.
        If chkKeep1.Checked And chkKeep2.Checked And chkKeep3.Checked AndAlso chkKeep4.Checked And chkKeep5.Checked Then
            ClickFlag = 1
            KeepFlag = 1
            Roll = 0
            btnRoll.Enabled = False
            lblPlayersTurn.Text = "Zapiš své body."
            lblWinner.Text = "Klikni na tlačítko (1-6) nebo (1-9)."
            CheckHand()
        End If
    End Sub
    ''' <summary>
    ''' Counts dice showing 1 across the five column pairs. A column counts only when both of its
    ''' dice show 1, and it adds 2 for its two dice. Example: Dice1 = Dice6 = 1 and Dice3 = Dice8 =
    ''' 1 give ct = 4, so the score is 4. A single 1 whose partner differs scores nothing.
    ''' </summary>
    Public Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        Dim ct As Integer = 0
        If Dice1 = 1 And Dice6 = 1 Then ct += 2
        If Dice2 = 1 And Dice7 = 1 Then ct += 2
        If Dice3 = 1 And Dice8 = 1 Then ct += 2
        If Dice4 = 1 And Dice9 = 1 Then ct += 2
        If Dice5 = 1 And Dice10 = 1 Then ct += 2

        DiceScore = ct
        L1 = DiceScore

        ' The score goes only to the column of the player whose label is enabled, as set by
        ' ActivatePlayer.
        If lblPlayer1.Enabled = True Then lbl1_1.Text = L1
        If lblPlayer2.Enabled = True Then lbl2_1.Text = L1
        If lblPlayer3.Enabled = True Then lbl3_1.Text = L1
        If lblPlayer4.Enabled = True Then lbl4_1.Text = L1
        If lblPlayer5.Enabled = True Then lbl5_1.Text = L1
        If lblPlayer6.Enabled = True Then lbl6_1.Text = L1

        DiceScore = 0
        ButtonsOff()
        TotalScore()

        ' When LastTurn is not 0, ResetTurn and IncrementPlayer are skipped, so the current player
        ' stays active after scoring.
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    ''' <summary>
    ''' Uses the same column matching as btn1 for face 2, then multiplies the count by the face. Two
    ''' matched columns give ct = 4 and a score of 8.
    ''' </summary>
    Public Sub btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.Click
        Dim ct As Integer = 0
        If Dice1 = 2 And Dice6 = 2 Then ct += 2
        If Dice2 = 2 And Dice7 = 2 Then ct += 2
        If Dice3 = 2 And Dice8 = 2 Then ct += 2
        If Dice4 = 2 And Dice9 = 2 Then ct += 2
        If Dice5 = 2 And Dice10 = 2 Then ct += 2

        DiceScore = ct * 2
        L2 = DiceScore

        If lblPlayer1.Enabled = True Then lbl1_2.Text = L2
        If lblPlayer2.Enabled = True Then lbl2_2.Text = L2
        If lblPlayer3.Enabled = True Then lbl3_2.Text = L2
        If lblPlayer4.Enabled = True Then lbl4_2.Text = L2
        If lblPlayer5.Enabled = True Then lbl5_2.Text = L2
        If lblPlayer6.Enabled = True Then lbl6_2.Text = L2

        DiceScore = 0
        ButtonsOff()
        TotalScore()

        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    ''' <summary>
    ''' For face 3, each matched column adds 6 to the score, so all five columns matched give ct =
    ''' 10 and a score of 30.
    ''' </summary>
    Public Sub btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3.Click
        Dim ct As Integer = 0
        If Dice1 = 3 And Dice6 = 3 Then ct += 2
        If Dice2 = 3 And Dice7 = 3 Then ct += 2
        If Dice3 = 3 And Dice8 = 3 Then ct += 2
        If Dice4 = 3 And Dice9 = 3 Then ct += 2
        If Dice5 = 3 And Dice10 = 3 Then ct += 2

        DiceScore = ct * 3
        L3 = DiceScore

        If lblPlayer1.Enabled = True Then lbl1_3.Text = L3
        If lblPlayer2.Enabled = True Then lbl2_3.Text = L3
        If lblPlayer3.Enabled = True Then lbl3_3.Text = L3
        If lblPlayer4.Enabled = True Then lbl4_3.Text = L3
        If lblPlayer5.Enabled = True Then lbl5_3.Text = L3
        If lblPlayer6.Enabled = True Then lbl6_3.Text = L3

        DiceScore = 0
        ButtonsOff()
        TotalScore()

        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    ''' <summary>
    ''' For face 4, one matched column gives ct = 2 and a score of 8.
    ''' </summary>
    Public Sub btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.Click
        Dim ct As Integer = 0
        If Dice1 = 4 And Dice6 = 4 Then ct += 2
        If Dice2 = 4 And Dice7 = 4 Then ct += 2
        If Dice3 = 4 And Dice8 = 4 Then ct += 2
        If Dice4 = 4 And Dice9 = 4 Then ct += 2
        If Dice5 = 4 And Dice10 = 4 Then ct += 2

        DiceScore = ct * 4
        L4 = DiceScore

        If lblPlayer1.Enabled = True Then lbl1_4.Text = L4
        If lblPlayer2.Enabled = True Then lbl2_4.Text = L4
        If lblPlayer3.Enabled = True Then lbl3_4.Text = L4
        If lblPlayer4.Enabled = True Then lbl4_4.Text = L4
        If lblPlayer5.Enabled = True Then lbl5_4.Text = L4
        If lblPlayer6.Enabled = True Then lbl6_4.Text = L4

        DiceScore = 0
        ButtonsOff()
        TotalScore()

        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    ''' <summary>
    ''' For face 5, three matched columns give ct = 6 and a score of 30.
    ''' </summary>
    Private Sub btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5.Click
        Dim ct As Integer = 0
        If Dice1 = 5 And Dice6 = 5 Then ct += 2
        If Dice2 = 5 And Dice7 = 5 Then ct += 2
        If Dice3 = 5 And Dice8 = 5 Then ct += 2
        If Dice4 = 5 And Dice9 = 5 Then ct += 2
        If Dice5 = 5 And Dice10 = 5 Then ct += 2

        DiceScore = ct * 5
        L5 = DiceScore

        If lblPlayer1.Enabled = True Then lbl1_5.Text = L5
        If lblPlayer2.Enabled = True Then lbl2_5.Text = L5
        If lblPlayer3.Enabled = True Then lbl3_5.Text = L5
        If lblPlayer4.Enabled = True Then lbl4_5.Text = L5
        If lblPlayer5.Enabled = True Then lbl5_5.Text = L5
        If lblPlayer6.Enabled = True Then lbl6_5.Text = L5

        DiceScore = 0
        ButtonsOff()
        TotalScore()

        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    ''' <summary>
    ''' For face 6, the highest possible result is all five columns matched, which gives ct = 10 and
    ''' a score of 60.
    ''' </summary>
    Private Sub btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn6.Click
        Dim ct As Integer = 0
        If Dice1 = 6 And Dice6 = 6 Then ct += 2
        If Dice2 = 6 And Dice7 = 6 Then ct += 2
        If Dice3 = 6 And Dice8 = 6 Then ct += 2
        If Dice4 = 6 And Dice9 = 6 Then ct += 2
        If Dice5 = 6 And Dice10 = 6 Then ct += 2

        DiceScore = ct * 6
        L6 = DiceScore

        If lblPlayer1.Enabled = True Then lbl1_6.Text = L6
        If lblPlayer2.Enabled = True Then lbl2_6.Text = L6
        If lblPlayer3.Enabled = True Then lbl3_6.Text = L6
        If lblPlayer4.Enabled = True Then lbl4_6.Text = L6
        If lblPlayer5.Enabled = True Then lbl5_6.Text = L6
        If lblPlayer6.Enabled = True Then lbl6_6.Text = L6

        DiceScore = 0
        ButtonsOff()
        TotalScore()

        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    ''' <summary>
    ''' Scores only with at least two matched columns of any face, or with Joker = 1. The score is
    ''' then the sum of all ten dice. Example: Dice1-5 = 2,4,5,1,6 and Dice6-10 = 2,4,3,3,6 give
    ''' three matched columns and 18 + 18 = 36.
    ''' </summary>
    Public Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        'matching pairs
        Pairs()
        If Pairs() >= 2 Or Joker = 1 Then
            Dim n As Integer = (Dice1 + Dice2 + Dice3 + Dice4 + Dice5)
            Dim m As Integer = (Dice6 + Dice7 + Dice8 + Dice9 + Dice10)
            DiceScore = n + m
            L1P = DiceScore
        End If
        ' When the condition fails, L1P is not assigned in this handler, so the label receives
        ' whatever value L1P currently holds.
        If lblPlayer1.Enabled = True Then lbl1_1pair.Text = L1P
        If lblPlayer2.Enabled = True Then lbl2_1pair.Text = L1P
        If lblPlayer3.Enabled = True Then lbl3_1pair.Text = L1P
        If lblPlayer4.Enabled = True Then lbl4_1pair.Text = L1P
        If lblPlayer5.Enabled = True Then lbl5_1pair.Text = L1P
        If lblPlayer6.Enabled = True Then lbl6_1pair.Text = L1P

        ' Joker is cleared after use, so it lifts the pair requirement for one category only.
        Joker = 0

        DiceScore = 0
        ButtonsOff()
        TotalScore()

        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    ''' <summary>
    ''' Returns how many of the five columns hold two equal dice with a face from 1 to 6, so the
    ''' result runs from 0 to 5. A face outside that range never counts. A column can match only one
    ''' face, so no column is counted twice.
    ''' </summary>
    Public Function Pairs() As Integer
        Dim ct As Integer = 0
        If Dice1 = 1 And Dice6 = 1 Then ct += 1
        If Dice2 = 1 And Dice7 = 1 Then ct += 1
        If Dice3 = 1 And Dice8 = 1 Then ct += 1
        If Dice4 = 1 And Dice9 = 1 Then ct += 1
        If Dice5 = 1 And Dice10 = 1 Then ct += 1

        If Dice1 = 2 And Dice6 = 2 Then ct += 1
        If Dice2 = 2 And Dice7 = 2 Then ct += 1
        If Dice3 = 2 And Dice8 = 2 Then ct += 1
        If Dice4 = 2 And Dice9 = 2 Then ct += 1
        If Dice5 = 2 And Dice10 = 2 Then ct += 1

        If Dice1 = 3 And Dice6 = 3 Then ct += 1
        If Dice2 = 3 And Dice7 = 3 Then ct += 1
        If Dice3 = 3 And Dice8 = 3 Then ct += 1
        If Dice4 = 3 And Dice9 = 3 Then ct += 1
        If Dice5 = 3 And Dice10 = 3 Then ct += 1

        If Dice1 = 4 And Dice6 = 4 Then ct += 1
        If Dice2 = 4 And Dice7 = 4 Then ct += 1
        If Dice3 = 4 And Dice8 = 4 Then ct += 1
        If Dice4 = 4 And Dice9 = 4 Then ct += 1
        If Dice5 = 4 And Dice10 = 4 Then ct += 1

        If Dice1 = 5 And Dice6 = 5 Then ct += 1
        If Dice2 = 5 And Dice7 = 5 Then ct += 1
        If Dice3 = 5 And Dice8 = 5 Then ct += 1
        If Dice4 = 5 And Dice9 = 5 Then ct += 1
        If Dice5 = 5 And Dice10 = 5 Then ct += 1

        If Dice1 = 6 And Dice6 = 6 Then ct += 1
        If Dice2 = 6 And Dice7 = 6 Then ct += 1
        If Dice3 = 6 And Dice8 = 6 Then ct += 1
        If Dice4 = 6 And Dice9 = 6 Then ct += 1
        If Dice5 = 6 And Dice10 = 6 Then ct += 1

        Dim n As Integer = ct
        Return n
    End Function
    ''' <summary>
    ''' Works like Button1 but needs three matched columns. The example hand with three matched
    ''' columns qualifies here as well and scores 36.
    ''' </summary>
    Public Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        'matching pairs
        Pairs()

        If Pairs() >= 3 Or Joker = 1 Then
            Dim n As Integer = (Dice1 + Dice2 + Dice3 + Dice4 + Dice5)
            Dim m As Integer = (Dice6 + Dice7 + Dice8 + Dice9 + Dice10)
            DiceScore = n + m
            L2P = DiceScore
        End If
        If lblPlayer1.Enabled = True Then lbl1_2pairs.Text = L2P
        If lblPlayer2.Enabled = True Then lbl2_2pairs.Text = L2P
        If lblPlayer3.Enabled = True Then lbl3_2pairs.Text = L2P
        If lblPlayer4.Enabled = True Then lbl4_2pairs.Text = L2P
        If lblPlayer5.Enabled = True Then lbl5_2pairs.Text = L2P
        If lblPlayer6.Enabled = True Then lbl6_2pairs.Text = L2P

        Joker = 0

        DiceScore = 0
        ButtonsOff()
        TotalScore()

        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    ''' <summary>
    ''' Needs four matched columns or the joker, and then stores the sum of all ten dice in L3K.
    ''' </summary>
    Public Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        'matching pairs
        Pairs()
        If Pairs() >= 4 Or Joker = 1 Then
            Dim n As Integer = (Dice1 + Dice2 + Dice3 + Dice4 + Dice5)
            Dim m As Integer = (Dice6 + Dice7 + Dice8 + Dice9 + Dice10)
            DiceScore = n + m
            L3K = DiceScore
        End If
        If lblPlayer1.Enabled = True Then lbl1_3kind.Text = L3K
        If lblPlayer2.Enabled = True Then lbl2_3kind.Text = L3K
        If lblPlayer3.Enabled = True Then lbl3_3kind.Text = L3K
        If lblPlayer4.Enabled = True Then lbl4_3kind.Text = L3K
        If lblPlayer5.Enabled = True Then lbl5_3kind.Text = L3K
        If lblPlayer6.Enabled = True Then lbl6_3kind.Text = L3K

        Joker = 0

        DiceScore = 0
        ButtonsOff()
        TotalScore()

        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    ''' <summary>
    ''' Needs all five columns matched, or the joker. Example: columns holding 1,1,2,5,6 give 2 + 2
    ''' + 4 + 10 + 12 = 30.
    ''' </summary>
    Public Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
        'matching pairs
        Pairs()
        If Pairs() = 5 Or Joker = 1 Then
            Dim n As Integer = (Dice1 + Dice2 + Dice3 + Dice4 + Dice5)
            Dim m As Integer = (Dice6 + Dice7 + Dice8 + Dice9 + Dice10)
            DiceScore = n + m
            L4K = DiceScore
        End If
        If lblPlayer1.Enabled = True Then lbl1_4kind.Text = L4K
        If lblPlayer2.Enabled = True Then lbl2_4kind.Text = L4K
        If lblPlayer3.Enabled = True Then lbl3_4kind.Text = L4K
        If lblPlayer4.Enabled = True Then lbl4_4kind.Text = L4K
        If lblPlayer5.Enabled = True Then lbl5_4kind.Text = L4K
        If lblPlayer6.Enabled = True Then lbl6_4kind.Text = DiceScore

        Joker = 0

        DiceScore = 0
        ButtonsOff()
        TotalScore()

        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
End Class

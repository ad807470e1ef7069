' Handles the menu commands and category scoring of a twelve-die game for one to six players. Go
' syncs the player-count and starting-cash checkmarks with PlayerNumber and C, then loads the cash
' labels from saved settings. Each category button scores the dice as six positional pairs (Dice1
' with Dice7 up to Dice6 with Dice12). It writes the result to the row of whichever player label
' is enabled, then calls ButtonsOff and TotalScore, and passes the turn with ResetTurn and
' IncrementPlayer only while LastTurn is 0. ActivatePlayer is what enables a single player label,
' so it must run before a category is scored.
Partial Public Class Yatky_12DiceForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Red dice images, the sixth die with its keep box, and grid columns are declared WithEvents
    ''' so that Handles clauses in this class can bind to their events.
    ''' </summary>
    Friend WithEvents imgDice5Red As System.Windows.Forms.PictureBox
    Friend WithEvents imgDice4Red As System.Windows.Forms.PictureBox
    Friend WithEvents imgDice3Red As System.Windows.Forms.PictureBox
    Friend WithEvents imgDice6 As System.Windows.Forms.PictureBox
    Friend WithEvents chkKeep6 As System.Windows.Forms.CheckBox
    Friend WithEvents imgDice6Red As System.Windows.Forms.PictureBox
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Restores menu state from the current values of PlayerNumber and C. If PlayerNumber is
    ''' outside 1 to 6, all player checkmarks stay cleared and SetPlayerNumber is not called. If C
    ''' is neither 1000 nor 100, both cash checkmarks keep their previous state.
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

        ' The cash labels come from the saved settings, not from C1 to C6, so they show the last
        ' stored amounts.
        lblCash1.Text = My.Settings.Y12Cash1
        lblCash2.Text = My.Settings.Y12Cash2
        lblCash3.Text = My.Settings.Y12Cash3
        lblCash4.Text = My.Settings.Y12Cash4
        lblCash5.Text = My.Settings.Y12Cash5
        lblCash6.Text = My.Settings.Y12Cash6

        ' An empty first name puts the caret there so the first player can type it straight away;
        ' EnterHiScore then runs in either case.
        If (txtName1.Text = "") Then
            txtName1.Focus()
        End If
        EnterHiScore()
    End Sub

    Private Sub NewGameMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewGameMenu.Click
        NewGame()
    End Sub

    Private Sub ResetMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetMenu.Click
        ' Only OK changes anything. Setting Store to 0 means the next exit asks again whether to
        ' save. The settings are saved between the two ResetGame calls.
        With Dialog1
            .Text = "Nastav znovu?"
            .Label1.Text = "Opravdu chceš vše nastavit znovu?"
            .ShowDialog()
            If (.DialogResult = Windows.Forms.DialogResult.OK) Then
                Store = 0
                ResetGame()
                My.Settings.Save()
                ResetGame()
            End If
        End With

    End Sub

    Private Sub SaveMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveMenu.Click
        ' Store = 1 marks the game as explicitly saved, so ExitMenu later saves without asking.
        Store = 1
        SaveGame()
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Store decides the exit path. With 1, the game is saved silently. With 0, the user is asked:
    ''' Cancel resets the game and returns the settings to their defaults, while OK saves. Any other
    ''' dialog result, or any other Store value, neither saves nor resets before the form closes.
    ''' </summary>
    Private Sub ExitMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitMenu.Click
        If (Store = 1) Then
            SaveGame()
            My.Settings.Save()
        End If
        If (Store = 0) Then
            With Dialog1
                .Text = "Uložit hru?"
                .Label1.Text = "Chceš si uložit hru před zavřením?"
                .ShowDialog()
                If (.DialogResult = Windows.Forms.DialogResult.Cancel) Then
                    ResetGame()
                    My.Settings.Reset()
                ElseIf (.DialogResult = Windows.Forms.DialogResult.OK) Then
                    SaveGame()
                    My.Settings.Save()
                End If
            End With
        End If

        If Sound = 1 Then
            ' Background mode starts the sound without waiting for it, so Me.Close runs at once.
            My.Computer.Audio.Play(My.Resources.goodbye, AudioPlayMode.Background)
        End If

        Me.Close()
    End Sub

    ''' <summary>
    ''' Each player-count item clears all six checkmarks before setting its own, so only one count
    ''' is ever shown as checked.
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
    ''' Sound is a 1/0 flag; ExitMenu only plays the goodbye sound when it is 1.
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
    ''' Gives all six players 1000 at once. The integer is implicitly converted to text for each
    ''' label. C records the choice so Go can restore the checkmark later.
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
    ''' Same as ThousandMenu_Click but with 100, keeping the two cash items mutually exclusive.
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
    ''' <summary>
    ''' Show help.
    ''' </summary>

    Private Sub ContentsMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContentsMenu.Click
        ' Opens the help file named by the HelpNamespace of the DG2Help provider, owned by this
        ' form.
        Help.ShowHelp(Me, DG2Help.HelpNamespace)

    End Sub

    Private Sub AboutMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutMenu.Click
        About.Show()
    End Sub

    ''' <summary>
    ''' Disables all six player labels, then enables only the one matching count and shows that
    ''' player's name in the turn text. The Enabled state is what the category buttons test to
    ''' choose whose row receives the score. A count outside 1 to 6 leaves every label disabled and
    ''' the turn text unchanged.
    ''' </summary>
    Public Sub ActivatePlayer(ByVal count As Integer)
        lblPlayer1.Enabled = False
        lblPlayer2.Enabled = False
        lblPlayer3.Enabled = False
        lblPlayer4.Enabled = False
        lblPlayer5.Enabled = False
        lblPlayer6.Enabled = False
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

    ''' <summary>
    ''' Acts only when all six keep boxes are checked; otherwise nothing changes. In that case it
    ''' sets ClickFlag and KeepFlag and zeroes Roll. It also disables the roll button and enables
    ''' the six dice images so the player must click a die instead of rolling.
    ''' </summary>
    Private Sub AnalyzeCheckBoxes()
        If (chkKeep1.Checked And chkKeep2.Checked And chkKeep3.Checked) _
            AndAlso (chkKeep4.Checked And chkKeep5.Checked And chkKeep6.Checked) Then
            ClickFlag = 1
            KeepFlag = 1
            Roll = 0
            btnRoll.Enabled = False
            lblPlayersTurn.Text = "Odlož jeden pár."
            lblWinner.Text = "Klikni na bílou kostku."
            imgDice1.Enabled = True
            imgDice2.Enabled = True
            imgDice3.Enabled = True
            imgDice4.Enabled = True
            imgDice5.Enabled = True
            imgDice6.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Counts positional pairs of ones, where die i and die i + 6 both show 1, adding 2 per pair. A
    ''' 1 in Dice1 with a 1 in Dice8 does not count. Example: Dice1 = Dice7 = 1 and Dice3 = Dice9 =
    ''' 1 give Point1 = 4, so the category scores 4.
    ''' </summary>
    Public Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        Dim Point1 As Integer = 0
        If Dice1 = 1 And Dice7 = 1 Then Point1 += 2
        If Dice2 = 1 And Dice8 = 1 Then Point1 += 2
        If Dice3 = 1 And Dice9 = 1 Then Point1 += 2
        If Dice4 = 1 And Dice10 = 1 Then Point1 += 2
        If Dice5 = 1 And Dice11 = 1 Then Point1 += 2
        If Dice6 = 1 And Dice12 = 1 Then Point1 += 2
        DiceScore = Point1

        L1 = DiceScore
        ' The score is written to every enabled player row; after ActivatePlayer exactly one of
        ' them is enabled.
        If lblPlayer1.Enabled = True Then lbl1_1.Text = L1
        If lblPlayer2.Enabled = True Then lbl2_1.Text = L1
        If lblPlayer3.Enabled = True Then lbl3_1.Text = L1
        If lblPlayer4.Enabled = True Then lbl4_1.Text = L1
        If lblPlayer5.Enabled = True Then lbl5_1.Text = L1
        If lblPlayer6.Enabled = True Then lbl6_1.Text = L1


        ' DiceScore is cleared so it does not carry into the next category. The turn only advances
        ' while LastTurn is 0; otherwise the row is written and totalled but the turn is left as
        ' is.
        DiceScore = 0
        ButtonsOff()
        TotalScore()

        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If

    End Sub

    ''' <summary>
    ''' Point2 adds 2 per matching pair, i.e. it counts dice, and is then multiplied by the face
    ''' value. Example: two pairs of twos give Point2 = 4 and a score of 8.
    ''' </summary>
    Public Sub btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.Click
        Dim Point2 As Integer = 0
        If Dice1 = 2 And Dice7 = 2 Then Point2 += 2
        If Dice2 = 2 And Dice8 = 2 Then Point2 += 2
        If Dice3 = 2 And Dice9 = 2 Then Point2 += 2
        If Dice4 = 2 And Dice10 = 2 Then Point2 += 2
        If Dice5 = 2 And Dice11 = 2 Then Point2 += 2
        If Dice6 = 2 And Dice12 = 2 Then Point2 += 2
        DiceScore = Point2 * 2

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
    ''' Each positional pair of threes is worth 6. Example: three pairs give Point3 = 6 and a score
    ''' of 18.
    ''' </summary>
    Public Sub btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3.Click
        Dim Point3 As Integer = 0
        If Dice1 = 3 And Dice7 = 3 Then Point3 += 2
        If Dice2 = 3 And Dice8 = 3 Then Point3 += 2
        If Dice3 = 3 And Dice9 = 3 Then Point3 += 2
        If Dice4 = 3 And Dice10 = 3 Then Point3 += 2
        If Dice5 = 3 And Dice11 = 3 Then Point3 += 2
        If Dice6 = 3 And Dice12 = 3 Then Point3 += 2
        DiceScore = Point3 * 3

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
    ''' Each positional pair of fours is worth 8. Example: one pair gives Point4 = 2 and a score of
    ''' 8.
    ''' </summary>
    Public Sub btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.Click
        Dim Point4 As Integer = 0
        If Dice1 = 4 And Dice7 = 4 Then Point4 += 2
        If Dice2 = 4 And Dice8 = 4 Then Point4 += 2
        If Dice3 = 4 And Dice9 = 4 Then Point4 += 2
        If Dice4 = 4 And Dice10 = 4 Then Point4 += 2
        If Dice5 = 4 And Dice11 = 4 Then Point4 += 2
        If Dice6 = 4 And Dice12 = 4 Then Point4 += 2
        DiceScore = Point4 * 4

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
    ''' Each positional pair of fives is worth 10. Example: two pairs give Point5 = 4 and a score of
    ''' 20.
    ''' </summary>
    Private Sub btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5.Click
        Dim Point5 As Integer = 0
        If Dice1 = 5 And Dice7 = 5 Then Point5 += 2
        If Dice2 = 5 And Dice8 = 5 Then Point5 += 2
        If Dice3 = 5 And Dice9 = 5 Then Point5 += 2
        If Dice4 = 5 And Dice10 = 5 Then Point5 += 2
        If Dice5 = 5 And Dice11 = 5 Then Point5 += 2
        If Dice6 = 5 And Dice12 = 5 Then Point5 += 2
        DiceScore = Point5 * 5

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
    ''' Each positional pair of sixes is worth 12. The maximum, six pairs, gives Point6 = 12 and a
    ''' score of 72.
    ''' </summary>
    Private Sub btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn6.Click
        Dim Point6 As Integer = 0
        If Dice1 = 6 And Dice7 = 6 Then Point6 += 2
        If Dice2 = 6 And Dice8 = 6 Then Point6 += 2
        If Dice3 = 6 And Dice9 = 6 Then Point6 += 2
        If Dice4 = 6 And Dice10 = 6 Then Point6 += 2
        If Dice5 = 6 And Dice11 = 6 Then Point6 += 2
        If Dice6 = 6 And Dice12 = 6 Then Point6 += 2
        DiceScore = Point6 * 6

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
    ''' Needs at least two positional pairs, or a Joker, to score. The score is then the sum of all
    ''' twelve dice, e.g. faces totalling 21 and 19 give 40. Without the condition, L1P is not
    ''' recomputed and its current value is written to the row. The first Pairs() call's result is
    ''' discarded; only the second is tested.
    ''' </summary>
    Public Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Pairs()

        If Pairs() >= 2 Or Joker > 0 Then
            Dim S1 As Integer = (Dice1 + Dice2 + Dice3 + Dice4 + Dice5 + Dice6)
            Dim S2 As Integer = (Dice7 + Dice8 + Dice9 + Dice10 + Dice11 + Dice12)
            DiceScore = S1 + S2
            L1P = DiceScore

        End If
        If lblPlayer1.Enabled = True Then lbl1_1pair.Text = L1P
        If lblPlayer2.Enabled = True Then lbl2_1pair.Text = L1P
        If lblPlayer3.Enabled = True Then lbl3_1pair.Text = L1P
        If lblPlayer4.Enabled = True Then lbl4_1pair.Text = L1P
        If lblPlayer5.Enabled = True Then lbl5_1pair.Text = L1P
        If lblPlayer6.Enabled = True Then lbl6_1pair.Text = L1P

        ' Joker is cleared after every scoring, so a Joker only applies to the category it is used
        ' on.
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
    ''' Counts the positions i from 1 to 6 where die i and die i + 6 show the same face from 1 to 6,
    ''' so the result is 0 to 6. Faces outside 1 to 6 never count. Example: Dice1 = Dice7 = 4 and
    ''' Dice2 = 2 with Dice8 = 5 give 1.
    ''' </summary>
    Public Function Pairs() As Integer
        Dim pairCount As Integer = 0
        If Dice1 = 1 And Dice7 = 1 Then pairCount += 1
        If Dice2 = 1 And Dice8 = 1 Then pairCount += 1
        If Dice3 = 1 And Dice9 = 1 Then pairCount += 1
        If Dice4 = 1 And Dice10 = 1 Then pairCount += 1
        If Dice5 = 1 And Dice11 = 1 Then pairCount += 1
        If Dice6 = 1 And Dice12 = 1 Then pairCount += 1
        If Dice1 = 2 And Dice7 = 2 Then pairCount += 1
        If Dice2 = 2 And Dice8 = 2 Then pairCount += 1
        If Dice3 = 2 And Dice9 = 2 Then pairCount += 1
        If Dice4 = 2 And Dice10 = 2 Then pairCount += 1
        If Dice5 = 2 And Dice11 = 2 Then pairCount += 1
        If Dice6 = 2 And Dice12 = 2 Then pairCount += 1
        If Dice1 = 3 And Dice7 = 3 Then pairCount += 1
        If Dice2 = 3 And Dice8 = 3 Then pairCount += 1
        If Dice3 = 3 And Dice9 = 3 Then pairCount += 1
        If Dice4 = 3 And Dice10 = 3 Then pairCount += 1
        If Dice5 = 3 And Dice11 = 3 Then pairCount += 1
        If Dice6 = 3 And Dice12 = 3 Then pairCount += 1
        If Dice1 = 4 And Dice7 = 4 Then pairCount += 1
        If Dice2 = 4 And Dice8 = 4 Then pairCount += 1
        If Dice3 = 4 And Dice9 = 4 Then pairCount += 1
        If Dice4 = 4 And Dice10 = 4 Then pairCount += 1
        If Dice5 = 4 And Dice11 = 4 Then pairCount += 1
        If Dice6 = 4 And Dice12 = 4 Then pairCount += 1
        If Dice1 = 5 And Dice7 = 5 Then pairCount += 1
        If Dice2 = 5 And Dice8 = 5 Then pairCount += 1
        If Dice3 = 5 And Dice9 = 5 Then pairCount += 1
        If Dice4 = 5 And Dice10 = 5 Then pairCount += 1
        If Dice5 = 5 And Dice11 = 5 Then pairCount += 1
        If Dice6 = 5 And Dice12 = 5 Then pairCount += 1
        If Dice1 = 6 And Dice7 = 6 Then pairCount += 1
        If Dice2 = 6 And Dice8 = 6 Then pairCount += 1
        If Dice3 = 6 And Dice9 = 6 Then pairCount += 1
        If Dice4 = 6 And Dice10 = 6 Then pairCount += 1
        If Dice5 = 6 And Dice11 = 6 Then pairCount += 1
        If Dice6 = 6 And Dice12 = 6 Then pairCount += 1
        Return pairCount
    End Function

    ''' <summary>
    ''' Same as Button1_Click but needs at least three positional pairs, or a Joker, and stores into
    ''' L2P. Example: pairs at positions 1, 2 and 5 with the twelve faces summing to 44 score 44.
    ''' </summary>
    Public Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Pairs()
        If Pairs() >= 3 Or Joker > 0 Then
            Dim S1 As Integer = (Dice1 + Dice2 + Dice3 + Dice4 + Dice5 + Dice6)
            Dim S2 As Integer = (Dice7 + Dice8 + Dice9 + Dice10 + Dice11 + Dice12)
            DiceScore = S1 + S2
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

End Class

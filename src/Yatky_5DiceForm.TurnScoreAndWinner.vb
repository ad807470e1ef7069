' Runs the turn, scoring and end-of-game logic of the five-dice form, working on form-level fields
' such as Dice1–Dice5, the turn's category values L1–LY, the per-player Score, S and Hand
' counters, and the ranks R1–R6. A turn starts with ResetTurn, each die comes from RollDice, and
' Yatky checks the five dice for five of a kind, passing bonuses to YatkyPlus through Joker and
' LY. TotalScore then folds the turn's category values into every player whose name label is
' enabled, clears them and calls EndGame. TiedGame reads the ranks and either shows a tie or calls
' Winner, which announces a single first place, settles cash and stops rolling. SetPlayerNumber
' prepares the player slots, SaveGame copies game state into My.Settings, and the reset button
' erases the stored high scores.
Partial Public Class Yatky_5DiceForm
    Inherits System.Windows.Forms.Form

    Public Sub ResetTurn()

        ' Puts the controls into their start-of-turn state: only rolling is possible, and the keep
        ' button and the five keep checkboxes stay disabled until a roll has been made. The Yatky
        ' picture is hidden again, so a five-of-a-kind shown on an earlier turn does not stay on
        ' screen.
        InitImages()
        btnRoll.Enabled = True
        btnKeep.Enabled = False
        chkKeep1.Enabled = False
        chkKeep2.Enabled = False
        chkKeep3.Enabled = False
        chkKeep4.Enabled = False
        chkKeep5.Enabled = False
        KeepFlag = 1

        lblWinner.Text = "První kolo."
        pbYatky.Visible = False

    End Sub

    ''' <summary>
    ''' Maps a column number 1–5 to the current value of Dice1–Dice5. Die values 0 to 6 come back
    ''' unchanged, while any other die value, or a column outside 1–5, leaves the result at its
    ''' initial 0. For example, column 3 with Dice3 = 4 returns 4, and column 7 returns 0.
    ''' </summary>
    Private Function ReturnDiceNumber(ByVal dice_column As Integer) As Integer
        Dim number_of_dice As Integer = 0
        Select Case dice_column
            Case 1
                Select Case Dice1
                    Case 0
                        number_of_dice = 0
                    Case 1
                        number_of_dice = 1
                    Case 2
                        number_of_dice = 2
                    Case 3
                        number_of_dice = 3
                    Case 4
                        number_of_dice = 4
                    Case 5
                        number_of_dice = 5
                    Case 6
                        number_of_dice = 6
                End Select
            Case 2
                Select Case Dice2
                    Case 0
                        number_of_dice = 0
                    Case 1
                        number_of_dice = 1
                    Case 2
                        number_of_dice = 2
                    Case 3
                        number_of_dice = 3
                    Case 4
                        number_of_dice = 4
                    Case 5
                        number_of_dice = 5
                    Case 6
                        number_of_dice = 6
                End Select
            Case 3
                Select Case Dice3
                    Case 0
                        number_of_dice = 0
                    Case 1
                        number_of_dice = 1
                    Case 2
                        number_of_dice = 2
                    Case 3
                        number_of_dice = 3
                    Case 4
                        number_of_dice = 4
                    Case 5
                        number_of_dice = 5
                    Case 6
                        number_of_dice = 6
                End Select
            Case 4
                Select Case Dice4
                    Case 0
                        number_of_dice = 0
                    Case 1
                        number_of_dice = 1
                    Case 2
                        number_of_dice = 2
                    Case 3
                        number_of_dice = 3
                    Case 4
                        number_of_dice = 4
                    Case 5
                        number_of_dice = 5
                    Case 6
                        number_of_dice = 6
                End Select
            Case 5
                Select Case Dice5
                    Case 0
                        number_of_dice = 0
                    Case 1
                        number_of_dice = 1
                    Case 2
                        number_of_dice = 2
                    Case 3
                        number_of_dice = 3
                    Case 4
                        number_of_dice = 4
                    Case 5
                        number_of_dice = 5
                    Case 6
                        number_of_dice = 6
                End Select
        End Select
        Return (number_of_dice)
    End Function

    ' REVEILLE
    '********************************************************************************************************************************************************
    Public Sub Reville()
        ' The sound plays only when Sound equals 1. WaitToComplete blocks the calling thread until
        ' the clip ends, so Yatky and Winner pause at this call before they go on to Keep or to
        ' the message box.
        If Sound = 1 Then
             My.Computer.Audio.Play(My.Resources.reville, AudioPlayMode.WaitToComplete)
        End If
    End Sub

    ''' <summary>
    ''' Shared, so it belongs to the class and not to one form instance. Seeding therefore happens
    ''' at most once per process, even if the form is created again.
    ''' </summary>
    Private Shared diceSeeded As Boolean = False
    Public Function RollDice() As Integer
        ' Randomize with no argument seeds from the system timer once, on the first roll, so the
        ' sequence depends on when that roll is made.
        If Not diceSeeded Then Randomize() : diceSeeded = True
        ' Rnd returns a Single in the range [0, 1), so 6 * Rnd() + 1 lies in [1, 7) and Int
        ' truncates it to a face from 1 to 6. For example, Rnd() = 0.52 gives 4.12, which becomes
        ' 4.
        Dim dice_roll As Integer = Int((6 * Rnd()) + 1)
        Return dice_roll
    End Function

    'SAVE GAME
    '********************************************************************************************************************************************************	
    Public Sub SaveGame()
       
        ' Copies the game counter, the player count, the cash values C and C1–C6, and the six name
        ' boxes into My.Settings. This method does not call My.Settings.Save; the reset handler
        ' below is where Save is called.
        My.Settings.Y5GameNo = G
        My.Settings.Y5PlayerNo = PlayerNumber

        My.Settings.Y5Cash = C
        My.Settings.Y5Cash1 = C1

        My.Settings.Y5Cash2 = C2
        My.Settings.Y5Cash3 = C3
        My.Settings.Y5Cash4 = C4
        My.Settings.Y5Cash5 = C5
        My.Settings.Y5Cash6 = C6

        My.Settings.Y5Name1 = txtName1.Text
        My.Settings.Y5Name2 = txtName2.Text
        My.Settings.Y5Name3 = txtName3.Text
        My.Settings.Y5Name4 = txtName4.Text
        My.Settings.Y5Name5 = txtName5.Text
        My.Settings.Y5Name6 = txtName6.Text

    End Sub
    '  TOTAL SCORE 
    '********************************************************************************************************************************************************
    Public Sub TotalScore()

        ' Each of the six player slots is visited, but only players whose lblPlayerN is enabled
        ' receive this turn's values. The upper section L1–L6 goes into ScoreN1, the lower section
        ' L1P–LY goes into ScoreN2, and SN = ScoreN1 + Bonus + ScoreN2. For example, if Score11 is
        ' 50 and L3 = 15, the upper score becomes 65, which is at least 63, so Bonus is 35; with
        ' Score12 = 100, S1 = 65 + 35 + 100 = 200.
        For Player As Integer = 1 To 6

            Select Case Player

                Case 1
                    If lblPlayer1.Enabled = True Then

                        Score11 = Score11 + L1 + L2 + L3 + L4 + L5 + L6
                        lbl1_score1.Text = Score11

                        ' The 35-point bonus applies once the running upper score reaches 63.
                        ' Because Bonus is cleared at the end of every call, this check sets it to
                        ' 35 again on each later call while the upper score stays at 63 or above.
                        If Score11 >= 63 Then
                            Bonus = 35
                            lbl1_bonus.Text = Bonus
                        End If

                        Score12 = Score12 + L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        lbl1_score2.Text = Score12

                        ' The total is rebuilt from the two running section scores plus Bonus, not
                        ' added onto the previous total. The same value is shown both in the score
                        ' sheet and in the side score label.
                        S1 = Score11 + Bonus + Score12
                        lbl1_total.Text = S1
                        lblScore1.Text = S1
                        ' Counts how many turns have been scored for this player.
                        Hand1 = Hand1 + 1

                    End If

                Case 2
                    If lblPlayer2.Enabled = True Then

                        Score21 = Score21 + L1 + L2 + L3 + L4 + L5 + L6
                        lbl2_score1.Text = Score21

                        If Score21 >= 63 Then
                            Bonus = 35
                            lbl2_bonus.Text = Bonus
                        End If

                        Score22 = Score22 + L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        lbl2_score2.Text = Score22

                        S2 = Score21 + Bonus + Score22
                        lbl2_total.Text = S2
                        lblScore2.Text = S2
                        Hand2 = Hand2 + 1

                    End If

                Case 3
                    If lblPlayer3.Enabled = True Then

                        Score31 = Score31 + L1 + L2 + L3 + L4 + L5 + L6
                        lbl3_score1.Text = Score31

                        If Score31 >= 63 Then
                            Bonus = 35
                            lbl3_bonus.Text = Bonus
                        End If

                        Score32 = Score32 + L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        lbl3_score2.Text = Score32

                        S3 = Score31 + Bonus + Score32
                        lbl3_total.Text = S3
                        lblScore3.Text = S3
                        Hand3 = Hand3 + 1

                    End If

                Case 4
                    If lblPlayer4.Enabled = True Then

                        Score41 = Score41 + L1 + L2 + L3 + L4 + L5 + L6
                        lbl4_score1.Text = Score41

                        If Score41 >= 63 Then
                            Bonus = 35
                            lbl4_bonus.Text = Bonus
                        End If

                        Score42 = Score42 + L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        lbl4_score2.Text = Score42

                        S4 = Score41 + Bonus + Score42
                        lbl4_total.Text = S4
                        lblScore4.Text = S4
                        Hand4 = Hand4 + 1

                    End If

                Case 5
                    If lblPlayer5.Enabled = True Then

                        Score51 = Score51 + L1 + L2 + L3 + L4 + L5 + L6
                        lbl5_score1.Text = Score51

                        If Score51 >= 63 Then
                            Bonus = 35
                            lbl5_bonus.Text = Bonus
                        End If

                        Score52 = Score52 + L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        lbl5_score2.Text = Score52

                        S5 = Score51 + Bonus + Score52
                        lbl5_total.Text = S5
                        lblScore5.Text = S5
                        Hand5 = Hand5 + 1

                    End If

                Case 6
                    If lblPlayer6.Enabled = True Then

                        Score61 = Score61 + L1 + L2 + L3 + L4 + L5 + L6
                        lbl6_score1.Text = Score61

                        If Score61 >= 63 Then
                            Bonus = 35
                            lbl6_bonus.Text = Bonus
                        End If

                        Score62 = Score62 + L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        lbl6_score2.Text = Score62

                        S6 = Score61 + Bonus + Score62
                        lbl6_total.Text = S6
                        lblScore6.Text = S6
                        Hand6 = Hand6 + 1

                    End If

            End Select

        Next

        ' The turn's category values are cleared only after every enabled player has been updated.
        ' Without this, the next call to TotalScore would add the same values a second time.
        L1 = 0
        L2 = 0
        L3 = 0
        L4 = 0
        L5 = 0
        L6 = 0

        L1P = 0
        L2P = 0
        L3K = 0
        L4K = 0
        LFH = 0
        LSS = 0
        LS = 0
        LCH = 0
        LY = 0

        ' Clears Joker so that a later five-of-a-kind must be detected again by Yatky before
        ' YatkyPlus adds anything.
        Bonus = 0
        Joker = 0

        ' EndGame runs only after the totals, labels and Hand counters have been updated and the
        ' turn values cleared, so it sees the finished state of this turn.
        EndGame()

    End Sub
    '  SET PLAYER NUMBER
    '********************************************************************************************************************************************************
    Public Sub SetPlayerNumber(ByVal count As Integer)

        ' Stores the count, then hides every control for slots 2–6 before showing again exactly
        ' the first count slots. This way, switching from 6 players to 3 also hides slots 4–6. A
        ' count outside 1–6 leaves all the extra slots hidden.
        PlayerNumber = count
        lblP2.Visible = False
        txtName2.Visible = False
        lblP3.Visible = False
        txtName3.Visible = False
        lblP4.Visible = False
        txtName4.Visible = False
        lblP5.Visible = False
        txtName5.Visible = False
        lblP6.Visible = False
        txtName6.Visible = False
        lblPlayer2.Visible = False
        lblScore2.Visible = False
        lblPlayer3.Visible = False
        lblScore3.Visible = False
        lblPlayer4.Visible = False
        lblScore4.Visible = False
        lblPlayer5.Visible = False
        lblScore5.Visible = False
        lblPlayer6.Visible = False
        lblScore6.Visible = False
        lblCash2.Visible = False
        lblRank2.Visible = False
        lblW2.Visible = False
        lblCash3.Visible = False
        lblRank3.Visible = False
        lblW3.Visible = False
        lblCash4.Visible = False
        lblRank4.Visible = False
        lblW4.Visible = False
        lblCash5.Visible = False
        lblRank5.Visible = False
        lblW5.Visible = False
        lblCash6.Visible = False
        lblRank6.Visible = False
        lblW6.Visible = False

        ' These five labels are blanked and then given the slot numbers of the visible players:
        ' Label230 gets "2", Label229 "3", Label228 "4", Label227 "5" and Label204 "6".
        Label204.Text = ""
        Label227.Text = ""
        Label228.Text = ""
        Label229.Text = ""
        Label230.Text = ""

        ' For any count other than 1, player 1 starts with 1000 shown as cash. With a single
        ' player the cash label is left empty.
        If count <> 1 Then
            lblCash1.Text = "1000" ' casino Cash
        End If

        Select Case count

            Case 1
                lblCash1.Text = ""
            Case 2
                lblP2.Visible = True
                txtName2.Visible = True
                lblPlayer2.Visible = True
                lblScore2.Visible = True
                lblW2.Visible = True
                lblCash2.Visible = True
                lblRank2.Visible = True

                Label230.Text = "2"
            Case 3
                lblP2.Visible = True
                txtName2.Visible = True
                lblP3.Visible = True
                txtName3.Visible = True
                lblPlayer2.Visible = True
                lblScore2.Visible = True
                lblW2.Visible = True
                lblPlayer3.Visible = True
                lblScore3.Visible = True
                lblW3.Visible = True
                lblCash2.Visible = True
                lblRank2.Visible = True
                lblCash3.Visible = True
                lblRank3.Visible = True
                Label230.Text = "2"
                Label229.Text = "3"

            Case 4
                lblP2.Visible = True
                txtName2.Visible = True
                lblP3.Visible = True
                txtName3.Visible = True
                lblP4.Visible = True
                txtName4.Visible = True
                lblPlayer2.Visible = True
                lblScore2.Visible = True
                lblW2.Visible = True
                lblPlayer3.Visible = True
                lblScore3.Visible = True
                lblW3.Visible = True
                lblPlayer4.Visible = True
                lblScore4.Visible = True
                lblW4.Visible = True
                lblCash2.Visible = True
                lblRank2.Visible = True
                lblCash3.Visible = True
                lblRank3.Visible = True
                lblCash4.Visible = True
                lblRank4.Visible = True
                Label230.Text = "2"
                Label229.Text = "3"
                Label228.Text = "4"

            Case 5
                lblP2.Visible = True
                txtName2.Visible = True
                lblP3.Visible = True
                txtName3.Visible = True
                lblP4.Visible = True
                txtName4.Visible = True
                lblP5.Visible = True
                txtName5.Visible = True
                lblPlayer2.Visible = True
                lblScore2.Visible = True
                lblW2.Visible = True
                lblPlayer3.Visible = True
                lblScore3.Visible = True
                lblW3.Visible = True
                lblPlayer4.Visible = True
                lblScore4.Visible = True
                lblW4.Visible = True
                lblPlayer5.Visible = True
                lblScore5.Visible = True
                lblW5.Visible = True
                lblCash2.Visible = True
                lblRank2.Visible = True
                lblCash3.Visible = True
                lblRank3.Visible = True
                lblCash4.Visible = True
                lblRank4.Visible = True
                lblCash5.Visible = True
                lblRank5.Visible = True
                Label230.Text = "2"
                Label229.Text = "3"
                Label228.Text = "4"
                Label227.Text = "5"

            Case 6
                lblP2.Visible = True
                txtName2.Visible = True
                lblP3.Visible = True
                txtName3.Visible = True
                lblP4.Visible = True
                txtName4.Visible = True
                lblP5.Visible = True
                txtName5.Visible = True
                lblP6.Visible = True
                txtName6.Visible = True
                lblPlayer2.Visible = True
                lblScore2.Visible = True
                lblW2.Visible = True
                lblPlayer3.Visible = True
                lblScore3.Visible = True
                lblW3.Visible = True
                lblPlayer4.Visible = True
                lblScore4.Visible = True
                lblW4.Visible = True
                lblPlayer5.Visible = True
                lblScore5.Visible = True
                lblW5.Visible = True
                lblPlayer6.Visible = True
                lblScore6.Visible = True
                lblW6.Visible = True
                lblCash2.Visible = True
                lblRank2.Visible = True
                lblCash3.Visible = True
                lblRank3.Visible = True
                lblCash4.Visible = True
                lblRank4.Visible = True
                lblCash5.Visible = True
                lblRank5.Visible = True
                lblCash6.Visible = True
                lblRank6.Visible = True
                Label230.Text = "2"
                Label229.Text = "3"
                Label228.Text = "4"
                Label227.Text = "5"
                Label204.Text = "6"

        End Select

    End Sub
    '  TIED GAME
    '********************************************************************************************************************************************************
    Public Sub TiedGame()

        'Hra brejkovaná, nerozhodnuto
        If R1 > 1 Then
            ' Any player whose rank is above 1 is marked with OutN = 1.
            Out1 = 1
        End If
        If R2 > 1 Then
            Out2 = 1
        End If
        If R3 > 1 Then
            Out3 = 1
        End If
        If R4 > 1 Then
            Out4 = 1
        End If
        If R5 > 1 Then
            Out5 = 1
        End If
        If R6 > 1 Then
            Out6 = 1
        End If

        ' Each rank of 1 is compared only with the ranks after it, so every pair of players is
        ' checked exactly once. For example, R2 = 1 and R5 = 1 sets Tie through the second test.
        If R1 = 1 AndAlso (R1 = R2 Or R1 = R3 Or R1 = R4 Or R1 = R5 Or R1 = R6) Then
            Tie = 1
        End If
        If R2 = 1 AndAlso (R2 = R3 Or R2 = R4 Or R2 = R5 Or R2 = R6) Then
            Tie = 1
        End If
        If R3 = 1 AndAlso (R3 = R4 Or R3 = R5 Or R3 = R6) Then
            Tie = 1
        End If
        If R4 = 1 AndAlso (R4 = R5 Or R4 = R6) Then
            Tie = 1
        End If
        If R5 = 1 And R5 = R6 Then
            Tie = 1
        End If

        ' On a tie, the text in T is shown in red and the dice images are reset before
        ' IncrementPlayerTie is called. Winner is reached only when Tie is still 0.
        If Tie = 1 Then
            lblWinner.Visible = True
            lblWinner.ForeColor = Color.Red
            lblWinner.Text = T

            InitImages()
            IncrementPlayerTie()

        End If
        If Tie = 0 Then
            Winner()
        End If
    End Sub
    '  Text changed
    '********************************************************************************************************************************************************
    Private Sub txtName1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName1.TextChanged
        ' Besides mirroring the name, a change to the first name rewrites the turn prompt with
        ' that name and enables the roll button every time the text changes.
        lblPlayer1.Text = txtName1.Text
        lblPlayersTurn.Text = "Hraje " & lblPlayer1.Text & " - Vrhni kostky."
        btnRoll.Enabled = True
    End Sub

    Private Sub txtName2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName2.TextChanged
        ' The other five name boxes only mirror their text into the matching player label.
        lblPlayer2.Text = txtName2.Text
    End Sub

    Private Sub txtName3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName3.TextChanged
        lblPlayer3.Text = txtName3.Text
    End Sub

    Private Sub txtName4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName4.TextChanged
        lblPlayer4.Text = txtName4.Text
    End Sub

    Private Sub txtName5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName5.TextChanged
        lblPlayer5.Text = txtName5.Text
    End Sub

    Private Sub txtName6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName6.TextChanged
        lblPlayer6.Text = txtName6.Text
    End Sub
    '  WINNER
    '********************************************************************************************************************************************************
    Public Sub Winner()
        ' Hand is called before the ranks are read.
        Hand()

        ' Player N is announced only when RN = 1 and all five other ranks are above 1, so ranks of
        ' 1 shared with anyone leave the label unchanged. For example, in a two-player game with
        ' R1 = 1 and R2 = 2, player 1 wins only if R3–R6 are also above 1.
        For Player As Integer = 1 To 6

            Select Case Player
                Case 1
                    If R1 = 1 And R2 > 1 And R3 > 1 And R4 > 1 And R5 > 1 And R6 > 1 Then
                        lblWinner.Visible = True
                        lblWinner.ForeColor = Color.Red
                        lblWinner.Text = lblPlayer1.Text & W
                    End If
                Case 2
                    If R1 > 1 And R2 = 1 And R3 > 1 And R4 > 1 And R5 > 1 And R6 > 1 Then
                        lblWinner.Visible = True
                        lblWinner.ForeColor = Color.Red
                        lblWinner.Text = lblPlayer2.Text & W
                    End If
                Case 3
                    If R1 > 1 And R2 > 1 And R3 = 1 And R4 > 1 And R5 > 1 And R6 > 1 Then
                        lblWinner.Visible = True
                        lblWinner.ForeColor = Color.Red
                        lblWinner.Text = lblPlayer3.Text & W
                    End If
                Case 4
                    If R1 > 1 And R2 > 1 And R3 > 1 And R4 = 1 And R5 > 1 And R6 > 1 Then
                        lblWinner.Visible = True
                        lblWinner.ForeColor = Color.Red
                        lblWinner.Text = lblPlayer4.Text & W
                    End If
                Case 5
                    If R1 > 1 And R2 > 1 And R3 > 1 And R4 > 1 And R5 = 1 And R6 > 1 Then
                        lblWinner.Visible = True
                        lblWinner.ForeColor = Color.Red
                        lblWinner.Text = lblPlayer5.Text & W
                    End If
                Case 6
                    If R1 > 1 And R2 > 1 And R3 > 1 And R4 > 1 And R5 > 1 And R6 = 1 Then
                        lblWinner.Visible = True
                        lblWinner.ForeColor = Color.Red
                        lblWinner.Text = lblPlayer6.Text & W
                    End If
            End Select
        Next

        ' Cash runs after the announcement. LastTurn = 1 and the disabled roll button then stop
        ' further play.
        Cash()

        LastTurn = 1

        lblPlayersTurn.Text = "Hra končí."
        btnRoll.Enabled = False

        ' Exactly one Fill method runs for a PlayerNumber from 1 to 6; any other value runs none
        ' of them.
        If PlayerNumber = 1 Then Fill1()
        If PlayerNumber = 2 Then Fill2()
        If PlayerNumber = 3 Then Fill3()
        If PlayerNumber = 4 Then Fill4()
        If PlayerNumber = 5 Then Fill5()
        If PlayerNumber = 6 Then Fill6()

        InitImages()
        ' Reville blocks until its sound ends when sound is on, so the congratulation box appears
        ' only after the fanfare.
        Reville()

        MsgBox("GRATULUJEME VÍTĚZI!", vbInformation, "Gratulace")

    End Sub
    '  YATKY
    '********************************************************************************************************************************************************
    Public Sub Yatky()
        ' Joins the five die values into a string. For example, 3, 3, 3, 3, 3 gives "33333";
        ' single-digit faces always give five characters.
        DiceRolled = Dice1 & Dice2 & Dice3 & Dice4 & Dice5

        ' Between them, the two branches cover all six faces and do the same work. Joker must be
        ' set before YatkyPlus runs, because YatkyPlus only acts when Joker equals 1.
        If DiceRolled = "11111" Or DiceRolled = "22222" Or DiceRolled = "33333" Then
            Joker = 1
            pbYatky.Visible = True
            Reville()
            YatkyPlus()
            Keep()
        ElseIf DiceRolled = "44444" Or DiceRolled = "55555" Or DiceRolled = "66666" Then
            Joker = 1
            pbYatky.Visible = True
            Reville()
            YatkyPlus()
            Keep()
        End If
    End Sub

    Public Sub YatkyPlus()

        ' For each enabled player whose yatky box already holds a score other than empty or "0",
        ' the displayed yatky value is raised by 100. Numeric addition applies to the label text,
        ' so "50" becomes 150.
        If lblPlayer1.Enabled = True And Joker = 1 Then
            If lbl1_yatky.Text <> "" And lbl1_yatky.Text <> "0" Then
                ' LY keeps this 100 until TotalScore adds it to the lower-section score and clears
                ' it.
                LY = 100
                Y1 = lbl1_yatky.Text
                lbl1_yatky.Text = LY + Y1
            End If
        End If

        If lblPlayer2.Enabled = True And Joker = 1 Then
            If lbl2_yatky.Text <> "" And lbl2_yatky.Text <> "0" Then
                LY = 100
                Y2 = lbl2_yatky.Text
                lbl2_yatky.Text = LY + Y2
            End If
        End If

        If lblPlayer3.Enabled = True And Joker = 1 Then
            If lbl3_yatky.Text <> "" And lbl3_yatky.Text <> "0" Then
                LY = 100
                Y3 = lbl3_yatky.Text
                lbl3_yatky.Text = LY + Y3
            End If
        End If

        If lblPlayer4.Enabled = True And Joker = 1 Then
            If lbl4_yatky.Text <> "" And lbl4_yatky.Text <> "0" Then
                LY = 100
                Y4 = lbl4_yatky.Text
                lbl4_yatky.Text = LY + Y4
            End If
        End If

        If lblPlayer5.Enabled = True And Joker = 1 Then
            If lbl5_yatky.Text <> "" And lbl5_yatky.Text <> "0" Then
                LY = 100
                Y5 = lbl5_yatky.Text
                lbl5_yatky.Text = LY + Y5
            End If
        End If

        If lblPlayer6.Enabled = True And Joker = 1 Then
            If lbl6_yatky.Text <> "" And lbl6_yatky.Text <> "0" Then
                LY = 100
                Y6 = lbl6_yatky.Text
                lbl6_yatky.Text = LY + Y6
            End If
        End If
    End Sub


    '  RESET HIGH SCORES
    '********************************************************************************************************************************************************
    Public Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click

        ' The confirmation dialog is shown modally. Nothing is changed unless it closes with OK.
        Dialog1.Text = "Zrušit?"
        Dialog1.Label1.Text = "Chceš opravdu vymazat nejvyšší skóre?"

        Dialog1.ShowDialog()

        If Dialog1.DialogResult = Windows.Forms.DialogResult.OK Then

            DataGridView1.Rows.Clear()
            ' The grid is left with 7 empty rows after it is cleared.
            DataGridView1.RowCount = 7

            ' Blanks the 18 high-score labels on Yatky_Form: the N, S and D entries for each of
            ' the six places.
            With Yatky_Form
                .Y5N1.Text = ""
                .Y5S1.Text = ""
                .Y5D1.Text = ""
                .Y5N2.Text = ""
                .Y5S2.Text = ""
                .Y5D2.Text = ""
                .Y5N3.Text = ""
                .Y5S3.Text = ""
                .Y5D3.Text = ""
                .Y5N4.Text = ""
                .Y5S4.Text = ""
                .Y5D4.Text = ""
                .Y5N5.Text = ""
                .Y5S5.Text = ""
                .Y5D5.Text = ""
                .Y5N6.Text = ""
                .Y5S6.Text = ""
                .Y5D6.Text = ""

            End With
            ' The same 18 entries are blanked in My.Settings so the erased table does not come
            ' back from stored values.
            With My.Settings
                .Y5N1 = ""
                .Y5S1 = ""
                .Y5D1 = ""
                .Y5N2 = ""
                .Y5S2 = ""
                .Y5D2 = ""
                .Y5N3 = ""
                .Y5S3 = ""
                .Y5D3 = ""
                .Y5N4 = ""
                .Y5S4 = ""
                .Y5D4 = ""
                .Y5N5 = ""
                .Y5S5 = ""
                .Y5D5 = ""
                .Y5N6 = ""
                .Y5S6 = ""
                .Y5D6 = ""

            End With
            ' Unlike SaveGame, this persists the settings straight away.
            My.Settings.Save()
        End If
    End Sub ' BtnReset click
End Class

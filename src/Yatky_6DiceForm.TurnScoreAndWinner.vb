' Runs the end-of-turn and end-of-game steps of a six-dice game form: turn reset, dice lookup and
' rolling, saving state to settings, score totals, seat setup for the player count, and tie or
' winner detection. TotalScore folds the turn's category values into each enabled player's upper
' and lower totals, clears those values and then calls EndGame. TiedGame reads the ranks R1 to R6
' and either shows the tie text and calls IncrementPlayerTie or hands over to Winner. Winner
' announces the single rank-1 player and then closes the game. Yatky checks the six dice for six
' or five of a kind before YatkyPlus and Keep run.
Imports VB = Microsoft.VisualBasic

Partial Public Class Yatky_6DiceForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts the controls back in their start-of-turn state: only rolling is possible, Keep and the
    ''' keep checkboxes stay off until dice exist, and the five-of-a-kind picture is hidden again.
    ''' </summary>
    Public Sub ResetTurn()

        InitImages()
        btnRoll.Enabled = True
        btnKeep.Enabled = False
        ' The checkboxes are disabled because there is nothing to keep before the first roll of
        ' the turn.
        chkKeep1.Enabled = False : chkKeep2.Enabled = False : chkKeep3.Enabled = False : chkKeep4.Enabled = False : chkKeep5.Enabled = False : chkKeep6.Enabled = False
        KeepFlag = 1
        lblWinner.Text = "První kolo."
        pbYatky.Visible = False

    End Sub

    ''' <summary>
    ''' Maps a column number 1 to 6 to the value of the matching Dice field. Only values 0 to 6 pass
    ''' through; any other die value, or a column outside 1 to 6, leaves the default 0. Example:
    ''' column 3 with Dice3 = 5 returns 5, Dice3 = 9 returns 0, and column 7 returns 0.
    ''' </summary>
    Private Function ReturnDiceNumber(ByVal dice_column As Integer) As Integer
        ' This default is what callers get for every unmatched column or die value.
        ReturnDiceNumber = 0
        Select Case dice_column
            Case 1
                Select Case Dice1
                    Case 0
                        ReturnDiceNumber = 0
                    Case 1
                        ReturnDiceNumber = 1
                    Case 2
                        ReturnDiceNumber = 2
                    Case 3
                        ReturnDiceNumber = 3
                    Case 4
                        ReturnDiceNumber = 4
                    Case 5
                        ReturnDiceNumber = 5
                    Case 6
                        ReturnDiceNumber = 6
                End Select
            Case 2
                Select Case Dice2
                    Case 0
                        ReturnDiceNumber = 0
                    Case 1
                        ReturnDiceNumber = 1
                    Case 2
                        ReturnDiceNumber = 2
                    Case 3
                        ReturnDiceNumber = 3
                    Case 4
                        ReturnDiceNumber = 4
                    Case 5
                        ReturnDiceNumber = 5
                    Case 6
                        ReturnDiceNumber = 6
                End Select
            Case 3
                Select Case Dice3
                    Case 0
                        ReturnDiceNumber = 0
                    Case 1
                        ReturnDiceNumber = 1
                    Case 2
                        ReturnDiceNumber = 2
                    Case 3
                        ReturnDiceNumber = 3
                    Case 4
                        ReturnDiceNumber = 4
                    Case 5
                        ReturnDiceNumber = 5
                    Case 6
                        ReturnDiceNumber = 6
                End Select
            Case 4
                Select Case Dice4
                    Case 0
                        ReturnDiceNumber = 0
                    Case 1
                        ReturnDiceNumber = 1
                    Case 2
                        ReturnDiceNumber = 2
                    Case 3
                        ReturnDiceNumber = 3
                    Case 4
                        ReturnDiceNumber = 4
                    Case 5
                        ReturnDiceNumber = 5
                    Case 6
                        ReturnDiceNumber = 6
                End Select
            Case 5
                Select Case Dice5
                    Case 0
                        ReturnDiceNumber = 0
                    Case 1
                        ReturnDiceNumber = 1
                    Case 2
                        ReturnDiceNumber = 2
                    Case 3
                        ReturnDiceNumber = 3
                    Case 4
                        ReturnDiceNumber = 4
                    Case 5
                        ReturnDiceNumber = 5
                    Case 6
                        ReturnDiceNumber = 6
                End Select
            Case 6
                Select Case Dice6
                    Case 0
                        ReturnDiceNumber = 0
                    Case 1
                        ReturnDiceNumber = 1
                    Case 2
                        ReturnDiceNumber = 2
                    Case 3
                        ReturnDiceNumber = 3
                    Case 4
                        ReturnDiceNumber = 4
                    Case 5
                        ReturnDiceNumber = 5
                    Case 6
                        ReturnDiceNumber = 6
                End Select
        End Select
    End Function

    ''' <summary>
    ''' Plays only when Sound is 1. WaitToComplete blocks the calling thread until the clip ends, so
    ''' Winner and Yatky pause here before their next steps run.
    ''' </summary>
    Public Sub Reville()
        If Sound = 1 Then My.Computer.Audio.Play(My.Resources.reville, VB.AudioPlayMode.WaitToComplete)
    End Sub

    ''' <summary>
    ''' Shared, so seeding happens once per process for every instance of the form. Reseeding from
    ''' the timer on each roll would give the same seed, and so the same roll, to rolls made within
    ''' one timer tick.
    ''' </summary>
    Private Shared diceSeeded As Boolean = False
    Public Function RollDice() As Integer

        ' Randomize seeds from the system timer once, on the first roll.
        If Not diceSeeded Then Randomize() : diceSeeded = True
        ' Rnd returns a value in [0, 1), so 6 * Rnd + 1 lies in [1, 7) and Int truncates it to 1
        ' to 6. Example: Rnd = 0.999 gives 6.994, which becomes 6, and Rnd = 0 gives 1.
        RollDice = CInt(Int((6 * Rnd()) + 1))

    End Function

    ''' <summary>
    ''' Copies the game number, player count, cash values C and C1 to C6, the six names and the N, S
    ''' and D labels into My.Settings. Assigning only changes the in-memory settings. They reach
    ''' disk when My.Settings.Save runs or when the project saves settings on exit.
    ''' </summary>
    Public Sub SaveGame()
        My.Settings.Y6GameNo = G
        My.Settings.Y6PlayerNo = PlayerNumber
        My.Settings.Y6Cash = C
        My.Settings.Y6Cash1 = C1
        My.Settings.Y6Cash2 = C2
        My.Settings.Y6Cash3 = C3
        My.Settings.Y6Cash4 = C4
        My.Settings.Y6Cash5 = C5
        My.Settings.Y6Cash6 = C6
        My.Settings.Y6Name1 = txtName1.Text
        My.Settings.Y6Name2 = txtName2.Text
        My.Settings.Y6Name3 = txtName3.Text
        My.Settings.Y6Name4 = txtName4.Text
        My.Settings.Y6Name5 = txtName5.Text
        My.Settings.Y6Name6 = txtName6.Text
        ' These values are read from the controls of Yatky_Form, so that form's labels must
        ' already hold the data being saved.
        My.Settings.Y6N1 = Yatky_Form.Y6N1.Text
        My.Settings.Y6N2 = Yatky_Form.Y6N2.Text
        My.Settings.Y6N3 = Yatky_Form.Y6N3.Text
        My.Settings.Y6N4 = Yatky_Form.Y6N4.Text
        My.Settings.Y6N5 = Yatky_Form.Y6N5.Text
        My.Settings.Y6N6 = Yatky_Form.Y6N6.Text
        My.Settings.Y6S1 = Yatky_Form.Y6S1.Text
        My.Settings.Y6S2 = Yatky_Form.Y6S2.Text
        My.Settings.Y6S3 = Yatky_Form.Y6S3.Text
        My.Settings.Y6S4 = Yatky_Form.Y6S4.Text
        My.Settings.Y6S5 = Yatky_Form.Y6S5.Text
        My.Settings.Y6S6 = Yatky_Form.Y6S6.Text
        My.Settings.Y6D1 = Yatky_Form.Y6D1.Text
        My.Settings.Y6D2 = Yatky_Form.Y6D2.Text
        My.Settings.Y6D3 = Yatky_Form.Y6D3.Text
        My.Settings.Y6D4 = Yatky_Form.Y6D4.Text
        My.Settings.Y6D5 = Yatky_Form.Y6D5.Text
        My.Settings.Y6D6 = Yatky_Form.Y6D6.Text
    End Sub

    ''' <summary>
    ''' Adds the turn's upper-section values L1 to L6 and its lower-section values to the running
    ''' totals of every player whose lblPlayerN is enabled. The enabled state of those labels alone
    ''' decides whose totals change. It then writes the upper, bonus, lower and grand totals to the
    ''' labels and counts one more hand for that player.
    ''' </summary>
    Public Sub TotalScore()
        ' Walks seats 1 to 6. The loop ends once PlayerCount reaches 7, so each seat is checked
        ' exactly once.
        Dim PlayerCount As Integer = 1
        Do
            Select Case PlayerCount
                Case 1
                    If lblPlayer1.Enabled = True Then
                        Score11 += L1 + L2 + L3 + L4 + L5 + L6
                        lbl1_score1.Text = CStr(Score11)
                        ' The 35-point bonus applies once the upper total reaches 63. Example: 50
                        ' + 9 = 59 gives no bonus, and a later turn adding 10 reaches 69, so S1 =
                        ' 69 + 35 + Score12. Bonus is a single field shared by all seats, cleared
                        ' only after the loop.
                        If Score11 >= 63 Then
                            Bonus = 35
                            lbl1_bonus.Text = CStr(Bonus)
                        End If
                        Score12 += L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        lbl1_score2.Text = CStr(Score12)
                        S1 = Score11 + Bonus + Score12
                        lbl1_total.Text = CStr(S1)
                        lblScore1.Text = CStr(S1)
                        ' Counts the turns scored for this player.
                        Hand1 += 1
                    End If
                Case 2
                    If lblPlayer2.Enabled = True Then
                        Score21 += L1 + L2 + L3 + L4 + L5 + L6
                        lbl2_score1.Text = CStr(Score21)
                        If Score21 >= 63 Then
                            Bonus = 35
                            lbl2_bonus.Text = CStr(Bonus)
                        End If
                        Score22 += L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        lbl2_score2.Text = CStr(Score22)
                        S2 = Score21 + Bonus + Score22
                        lbl2_total.Text = CStr(S2)
                        lblScore2.Text = CStr(S2)
                        Hand2 += 1
                    End If

                Case 3
                    If lblPlayer3.Enabled = True Then
                        Score31 += L1 + L2 + L3 + L4 + L5 + L6
                        lbl3_score1.Text = CStr(Score31)
                        If Score31 >= 63 Then
                            Bonus = 35
                            lbl3_bonus.Text = CStr(Bonus)
                        End If
                        Score32 += L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        lbl3_score2.Text = CStr(Score32)
                        S3 = Score31 + Bonus + Score32
                        lbl3_total.Text = CStr(S3)
                        lblScore3.Text = CStr(S3)
                        Hand3 += 1
                    End If
                Case 4
                    If lblPlayer4.Enabled = True Then
                        Score41 += L1 + L2 + L3 + L4 + L5 + L6
                        lbl4_score1.Text = CStr(Score41)
                        If Score41 >= 63 Then
                            Bonus = 35
                            lbl4_bonus.Text = CStr(Bonus)
                        End If
                        Score42 += L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        lbl4_score2.Text = CStr(Score42)
                        S4 = Score41 + Bonus + Score42
                        lbl4_total.Text = CStr(S4)
                        lblScore4.Text = CStr(S4)
                        Hand4 += 1
                    End If

                Case 5
                    If lblPlayer5.Enabled = True Then
                        Score51 += L1 + L2 + L3 + L4 + L5 + L6
                        lbl5_score1.Text = CStr(Score51)
                        If Score51 >= 63 Then
                            Bonus = 35
                            lbl5_bonus.Text = CStr(Bonus)
                        End If
                        Score52 += L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        lbl5_score2.Text = CStr(Score52)
                        S5 = Score51 + Bonus + Score52
                        lbl5_total.Text = CStr(S5)
                        lblScore5.Text = CStr(S5)
                        Hand5 += 1
                    End If
                Case 6
                    If lblPlayer6.Enabled = True Then
                        Score61 += L1 + L2 + L3 + L4 + L5 + L6
                        lbl6_score1.Text = CStr(Score61)
                        If Score61 >= 63 Then
                            Bonus = 35
                            lbl6_bonus.Text = CStr(Bonus)
                        End If
                        Score62 += L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        lbl6_score2.Text = CStr(Score62)
                        S6 = Score61 + Bonus + Score62
                        lbl6_total.Text = CStr(S6)
                        lblScore6.Text = CStr(S6)
                        Hand6 += 1
                    End If
            End Select
            PlayerCount += 1
        Loop Until PlayerCount = 7
        ' The turn values are cleared only after every seat has been processed. Without this, the
        ' next call would add the same values again.
        L1 = 0 : L2 = 0 : L3 = 0 : L4 = 0 : L5 = 0 : L6 = 0
        L1P = 0 : L2P = 0 : L3K = 0 : L4K = 0 : LFH = 0 : LSS = 0 : LS = 0 : LCH = 0 : LY = 0
        ' Joker is cleared with the bonus, so a joker from this turn does not carry into the next
        ' one.
        Bonus = 0 : Joker = 0
        ' Runs after the totals and hand counts are updated, so EndGame sees this turn's results.
        EndGame()
    End Sub

    ''' <summary>
    ''' Hides the name, score, cash, rank and W controls for seats 2 to 6, then shows them for seats
    ''' 2 up to count. Seat 1 is never hidden. A count outside 1 to 6 leaves every extra seat
    ''' hidden.
    ''' </summary>
    Public Sub SetPlayerNumber(ByVal count As Integer)
        PlayerNumber = count
        lblP2.Visible = False : txtName2.Visible = False : lblP3.Visible = False : txtName3.Visible = False : lblP4.Visible = False : txtName4.Visible = False : lblP5.Visible = False : txtName5.Visible = False : lblP6.Visible = False : txtName6.Visible = False
        lblPlayer2.Visible = False : lblScore2.Visible = False : lblPlayer3.Visible = False : lblScore3.Visible = False : lblPlayer4.Visible = False : lblScore4.Visible = False : lblPlayer5.Visible = False : lblScore5.Visible = False : lblPlayer6.Visible = False : lblScore6.Visible = False
        lblCash2.Visible = False : lblRank2.Visible = False : lblW2.Visible = False : lblCash3.Visible = False : lblRank3.Visible = False : lblW3.Visible = False : lblCash4.Visible = False : lblRank4.Visible = False : lblW4.Visible = False : lblCash5.Visible = False : lblRank5.Visible = False : lblW5.Visible = False
        lblCash6.Visible = False : lblRank6.Visible = False : lblW6.Visible = False
        ' Label230 to Label227 and then Label204 take the seat numbers "2" to "6" in that order.
        ' Clearing all of them first stops numbers from a larger earlier count from staying on
        ' screen.
        Label204.Text = "" : Label227.Text = "" : Label228.Text = "" : Label229.Text = "" : Label230.Text = ""
        ' Each player starts with cash 1000 when there is more than one player. For a single
        ' player, the Case 1 branch blanks the cash label.
        If count <> 1 Then lblCash1.Text = "1000"
        Select Case count
            Case 1
                lblCash1.Text = ""
            Case 2
                lblP2.Visible = True : txtName2.Visible = True : lblPlayer2.Visible = True : lblScore2.Visible = True : lblW2.Visible = True : lblCash2.Visible = True : lblRank2.Visible = True
                Label230.Text = "2"
            Case 3
                lblP2.Visible = True : txtName2.Visible = True : lblP3.Visible = True : txtName3.Visible = True : lblPlayer2.Visible = True : lblScore2.Visible = True : lblW2.Visible = True
                lblPlayer3.Visible = True : lblScore3.Visible = True : lblW3.Visible = True
                lblCash2.Visible = True : lblRank2.Visible = True
                lblCash3.Visible = True : lblRank3.Visible = True
                Label230.Text = "2" : Label229.Text = "3"
            Case 4
                lblP2.Visible = True : txtName2.Visible = True : lblP3.Visible = True : txtName3.Visible = True : lblP4.Visible = True : txtName4.Visible = True : lblPlayer2.Visible = True : lblScore2.Visible = True : lblW2.Visible = True
                lblPlayer3.Visible = True : lblScore3.Visible = True : lblW3.Visible = True : lblPlayer4.Visible = True : lblScore4.Visible = True : lblW4.Visible = True
                lblCash2.Visible = True : lblRank2.Visible = True
                lblCash3.Visible = True : lblRank3.Visible = True
                lblCash4.Visible = True : lblRank4.Visible = True
                Label230.Text = "2" : Label229.Text = "3" : Label228.Text = "4"
            Case 5
                lblP2.Visible = True : txtName2.Visible = True : lblP3.Visible = True : txtName3.Visible = True : lblP4.Visible = True : txtName4.Visible = True
                lblP5.Visible = True : txtName5.Visible = True : lblPlayer2.Visible = True : lblScore2.Visible = True : lblW2.Visible = True
                lblPlayer3.Visible = True : lblScore3.Visible = True : lblW3.Visible = True
                lblPlayer4.Visible = True : lblScore4.Visible = True : lblW4.Visible = True : lblPlayer5.Visible = True : lblScore5.Visible = True : lblW5.Visible = True
                lblCash2.Visible = True : lblRank2.Visible = True
                lblCash3.Visible = True : lblRank3.Visible = True
                lblCash4.Visible = True : lblRank4.Visible = True
                lblCash5.Visible = True : lblRank5.Visible = True
                Label230.Text = "2" : Label229.Text = "3" : Label228.Text = "4" : Label227.Text = "5"
            Case 6
                lblP2.Visible = True : txtName2.Visible = True : lblP3.Visible = True : txtName3.Visible = True : lblP4.Visible = True : txtName4.Visible = True : lblP5.Visible = True : txtName5.Visible = True : lblP6.Visible = True : txtName6.Visible = True : lblPlayer2.Visible = True : lblScore2.Visible = True : lblW2.Visible = True
                lblPlayer3.Visible = True : lblScore3.Visible = True : lblW3.Visible = True : lblPlayer4.Visible = True : lblScore4.Visible = True : lblW4.Visible = True : lblPlayer5.Visible = True : lblScore5.Visible = True : lblW5.Visible = True : lblPlayer6.Visible = True : lblScore6.Visible = True : lblW6.Visible = True
                lblCash2.Visible = True : lblRank2.Visible = True
                lblCash3.Visible = True : lblRank3.Visible = True
                lblCash4.Visible = True : lblRank4.Visible = True
                lblCash5.Visible = True : lblRank5.Visible = True
                lblCash6.Visible = True : lblRank6.Visible = True
                Label230.Text = "2" : Label229.Text = "3" : Label228.Text = "4" : Label227.Text = "5" : Label204.Text = "6"
        End Select

    End Sub

    ''' <summary>
    ''' Treats R1 to R6 as ranks. Every seat ranked above 1 gets its Out flag set to 1. A tie means
    ''' at least two seats share rank 1, and Winner runs only when no tie is found. Out flags and
    ''' Tie are only ever set to 1 here, never cleared, so Tie must be 0 on entry for the Winner
    ''' path to be reachable.
    ''' </summary>
    Public Sub TiedGame()
        If R1 > 1 Then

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

        ' Each check compares a seat only with the seats after it, so every pair is tested once.
        ' Example: R1 = 1 and R4 = 1 match here, and R3 = 1 with R6 = 1 match in the third check.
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

        ' And and AndAlso give the same result here because both operands are plain comparisons.
        If R5 = 1 And R5 = R6 Then
            Tie = 1
        End If

        ' On a tie, the text in T goes into the winner label in red, the dice images are reset and
        ' IncrementPlayerTie takes over.
        If Tie = 1 Then

            lblWinner.Visible = True : lblWinner.ForeColor = Color.Red : lblWinner.Text = T

            InitImages()
            IncrementPlayerTie()

        End If

        ' A separate test rather than Else. Tie can only rise to 1 above, so exactly one of the
        ' two branches runs.
        If Tie = 0 Then

            Winner()

        End If
    End Sub

    ''' <summary>
    ''' Besides mirroring the name, the first player's handler writes the status line naming that
    ''' player and enables Roll. Typing a first name is therefore enough to start play. The other
    ''' name handlers only mirror their text.
    ''' </summary>
    Private Sub txtName1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName1.TextChanged
        lblPlayer1.Text = txtName1.Text
        lblPlayersTurn.Text = "Hraje " & lblPlayer1.Text & " - Vrhni kostky."
        btnRoll.Enabled = True
    End Sub

    Private Sub txtName2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName2.TextChanged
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

    ''' <summary>
    ''' Calls Hand first, then appends W to the name of the one seat ranked 1 while every other seat
    ''' is ranked above 1. Unused seats must also hold ranks above 1, or no name is shown. Example:
    ''' in a two-player game with R1 = 1 and R2 = 2, R3 to R6 must all be above 1 for player 1 to be
    ''' named.
    ''' </summary>
    Public Sub Winner()

        Hand()
        Dim PlayerCount As Integer = 1

        Do
            Select Case PlayerCount
                Case 1
                    If R1 = 1 And R2 > 1 And R3 > 1 And R4 > 1 And R5 > 1 And R6 > 1 Then
                        lblWinner.Visible = True : lblWinner.ForeColor = Color.Red : lblWinner.Text = lblPlayer1.Text & W
                    End If
                Case 2
                    If R1 > 1 And R2 = 1 And R3 > 1 And R4 > 1 And R5 > 1 And R6 > 1 Then
                        lblWinner.Visible = True : lblWinner.ForeColor = Color.Red : lblWinner.Text = lblPlayer2.Text & W
                    End If
                Case 3
                    If R1 > 1 And R2 > 1 And R3 = 1 And R4 > 1 And R5 > 1 And R6 > 1 Then
                        lblWinner.Visible = True : lblWinner.ForeColor = Color.Red : lblWinner.Text = lblPlayer3.Text & W
                    End If
                Case 4
                    If R1 > 1 And R2 > 1 And R3 > 1 And R4 = 1 And R5 > 1 And R6 > 1 Then
                        lblWinner.Visible = True : lblWinner.ForeColor = Color.Red : lblWinner.Text = lblPlayer4.Text & W
                    End If
                Case 5
                    If R1 > 1 And R2 > 1 And R3 > 1 And R4 > 1 And R5 = 1 And R6 > 1 Then
                        lblWinner.Visible = True : lblWinner.ForeColor = Color.Red : lblWinner.Text = lblPlayer5.Text & W
                    End If
                Case 6
                    If R1 > 1 And R2 > 1 And R3 > 1 And R4 > 1 And R5 > 1 And R6 = 1 Then
                        lblWinner.Visible = True : lblWinner.ForeColor = Color.Red : lblWinner.Text = lblPlayer6.Text & W
                    End If
            End Select
            PlayerCount += 1
        Loop Until PlayerCount = 7

        ' Closes the game in a fixed order: cash settlement, LastTurn set to 1, Roll disabled, the
        ' Fill routine for the current player count, image reset, sound and then the message. A
        ' PlayerNumber outside 1 to 6 calls no Fill routine.
        Cash()
        LastTurn = 1
        lblPlayersTurn.Text = "Hra končí."
        btnRoll.Enabled = False
        If PlayerNumber = 1 Then Fill1()
        If PlayerNumber = 2 Then Fill2()
        If PlayerNumber = 3 Then Fill3()
        If PlayerNumber = 4 Then Fill4()
        If PlayerNumber = 5 Then Fill5()
        If PlayerNumber = 6 Then Fill6()
        InitImages()
        Reville()
        ' An OK-only box can only return Ok, so the method ends after the user closes it.
        Dim result As MsgBoxResult = MsgBox("GRATULUJEME VÍTĚZI!", vbOKOnly, "Gratulace")
        Select Case result

            Case MsgBoxResult.Ok
                Exit Sub

        End Select
    End Sub

    ''' <summary>
    ''' Looks for six or five equal dice. Six of a kind sets Joker to 2 and five of a kind sets
    ''' Joker to 1. Both cases show the picture and call Reville, YatkyPlus and Keep in that order.
    ''' Any other roll changes nothing.
    ''' </summary>
    Public Sub Yatky()
        Dim K1 As Integer
        Dim K2 As Integer
        Dim K As Integer
        Dim SameCount As Integer
        ' Joins the six die values into one string, one character per die, as long as each value
        ' is a single digit. Example: dice 3, 3, 5, 3, 3, 3 give "335333".
        DiceRolled = (Dice1 & Dice2 & Dice3 & Dice4 & Dice5 & Dice6)
        ' Six of a kind is matched here against the six literal strings and returns early. This is
        ' why the counting loop below only ever sees five of a kind at most.
        If DiceRolled = "111111" Or DiceRolled = "222222" Or DiceRolled = "333333" Then
            Joker = 2
            pbYatky.Visible = True
            Reville()
            YatkyPlus()
            Keep()
            Exit Sub
        ElseIf DiceRolled = "444444" Or DiceRolled = "555555" Or DiceRolled = "666666" Then
            Joker = 2
            pbYatky.Visible = True
            Reville()
            YatkyPlus()
            Keep()
            Exit Sub
        End If
        Dim i As Integer = 1

        ' For each position i, SameCount starts at 1 for the die itself and grows by one for every
        ' equal die at a later position j. A value that appears five times reaches 5 at its first
        ' position. Example: for "335333", i = 1 matches positions 2, 4, 5 and 6, giving 5.
        For i = 1 To 6

            SameCount = 1

            K2 = CInt(Mid(DiceRolled, i, 1))

            For j As Integer = i + 1 To 6

                K1 = CInt(Mid(DiceRolled, j, 1))

                If K1 = K2 Then

                    K = K2 : SameCount += 1

                End If

            Next

            ' Leaving the loop keeps SameCount at 5 for the check below. The next i would reset it
            ' to 1.
            If SameCount = 5 Then Exit For

        Next

        If SameCount = 5 Then
            Joker = 1
            pbYatky.Visible = True
            Reville()
            YatkyPlus()
            Keep()
        End If


    End Sub

End Class

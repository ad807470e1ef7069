' Handles end-of-turn and end-of-game bookkeeping for a ten-dice game form. It resets a turn,
' rolls and reads dice, and detects five of a kind on both the white and red sets. It also adds
' pending category points to the players' tallies, settles ties and the winner, lays out the seats
' for one to six players, and writes the game state to application settings. These methods share
' form-level fields: Dice1 to Dice10, the pending category values whose names start with L, the
' ranks R1 to R6 and the Tie flag. TotalScore consumes the pending values, clears them and then
' calls EndGame. TiedGame either announces a tie or hands over to Winner, which settles cash,
' fills the result table and ends play.
Partial Public Class Yatky_10DiceForm
    Inherits System.Windows.Forms.Form

    ' Reset turn
    Public Sub ResetTurn()
        InitImages()
        ' Only rolling is allowed at the start of a turn; Keep and the five keep boxes stay
        ' disabled until a roll gives something to keep.
        btnRoll.Enabled = True
        btnKeep.Enabled = False
        chkKeep1.Enabled = False
        chkKeep2.Enabled = False
        chkKeep3.Enabled = False
        chkKeep4.Enabled = False
        chkKeep5.Enabled = False
        ' KeepFlag goes back to 1, the value a fresh turn begins with, and lblWinner gets the
        ' opening-round text.
        KeepFlag = 1
        lblWinner.Text = "První kolo."
        ' Hides the picture that Yatky shows on a double five of a kind, so it does not carry into
        ' the new turn.
        pbYatky.Visible = False
    End Sub
    ' Return dice value
    Private Function ReturnDiceNumber(ByVal dice_column As Integer) As Integer
        ' Maps a column from 1 to 5 onto Dice1 to Dice5 and passes the value through when it is 0
        ' to 6; any other stored value, or a column outside 1 to 5, leaves the default 0. For
        ' example, column 3 with Dice3 = 4 returns 4, while column 7 returns 0.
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
        End Select
    End Function
    ' Play sound
    Public Sub Reville()
        ' Sound = 1 turns the fanfare on. WaitToComplete makes Play block the calling thread until
        ' the sound ends, so the steps after a Reville call in Winner and Yatky run only once it
        ' has finished.
        If Sound = 1 Then
            My.Computer.Audio.Play(My.Resources.reville, AudioPlayMode.WaitToComplete)
        End If
    End Sub
    ''' <summary>
    ''' Shared, so the generator is seeded once per process for every instance of this form and for
    ''' both RollDice and RollDiceRed.
    ''' </summary>
    Private Shared diceSeeded As Boolean = False
    ' Roll dice white
    Public Function RollDice() As Integer
        If Not diceSeeded Then Randomize() : diceSeeded = True
        ' Rnd returns a value from 0 up to but not including 1, so the result is 1 to 6; e.g. 0.5
        ' gives Int(4) = 4. Randomize seeds from the system timer once, on the first roll.
        RollDice = Int(6 * Rnd() + 1)
    End Function
    ' Roll dice red
    Public Function RollDiceRed() As Integer
        ' Uses the same formula and the same shared seed flag as RollDice, so white and red dice
        ' draw from one Rnd sequence.
        If Not diceSeeded Then Randomize() : diceSeeded = True
        RollDiceRed = Int(6 * Rnd() + 1)
    End Function
    ' Save game
    Public Sub SaveGame()
        ' Overwrites the saved game number, player count, the cash value C and the six per-seat
        ' cash values, then the six typed names and three columns of six label texts taken from
        ' Yatky_Form.
        My.Settings.Y10GameNo = G
        My.Settings.Y10PlayerNo = PlayerNumber
        My.Settings.Y10Cash = C
        My.Settings.Y10Cash1 = C1
        My.Settings.Y10Cash2 = C2
        My.Settings.Y10Cash3 = C3
        My.Settings.Y10Cash4 = C4
        My.Settings.Y10Cash5 = C5
        My.Settings.Y10Cash6 = C6
        ' Names come straight from the text boxes, including seats hidden by SetPlayerNumber, so
        ' unused seats store whatever text their boxes hold.
        My.Settings.Y10Name1 = txtName1.Text
        My.Settings.Y10Name2 = txtName2.Text
        My.Settings.Y10Name3 = txtName3.Text
        My.Settings.Y10Name4 = txtName4.Text
        My.Settings.Y10Name5 = txtName5.Text
        My.Settings.Y10Name6 = txtName6.Text
        My.Settings.Y10N1 = Yatky_Form.Y10N1.Text
        My.Settings.Y10N2 = Yatky_Form.Y10N2.Text
        My.Settings.Y10N3 = Yatky_Form.Y10N3.Text
        My.Settings.Y10N4 = Yatky_Form.Y10N4.Text
        My.Settings.Y10N5 = Yatky_Form.Y10N5.Text
        My.Settings.Y10N6 = Yatky_Form.Y10N6.Text
        My.Settings.Y10S1 = Yatky_Form.Y10S1.Text
        My.Settings.Y10S2 = Yatky_Form.Y10S2.Text
        My.Settings.Y10S3 = Yatky_Form.Y10S3.Text
        My.Settings.Y10S4 = Yatky_Form.Y10S4.Text
        My.Settings.Y10S5 = Yatky_Form.Y10S5.Text
        My.Settings.Y10S6 = Yatky_Form.Y10S6.Text
        My.Settings.Y10D1 = Yatky_Form.Y10D1.Text
        My.Settings.Y10D2 = Yatky_Form.Y10D2.Text
        My.Settings.Y10D3 = Yatky_Form.Y10D3.Text
        My.Settings.Y10D4 = Yatky_Form.Y10D4.Text
        My.Settings.Y10D5 = Yatky_Form.Y10D5.Text
        My.Settings.Y10D6 = Yatky_Form.Y10D6.Text
    End Sub
    Public Sub TotalScore()
        ' Walks the six seats and scores each one whose name label is enabled. Every such seat
        ' receives the same pending values, because they are cleared only after the loop.
        Dim Player As Integer = 1
        Do While Player <= 6
            Select Case Player
                Case 1
                    If lblPlayer1.Enabled = True Then
                        ' Upper section: the face totals L1 to L6 add into Score11, and reaching
                        ' 63 sets the 35-point bonus. For example, Score11 = 60 plus L3 = 9 gives
                        ' 69, so Bonus becomes 35 and is shown.
                        Score11 = Score11 + L1 + L2 + L3 + L4 + L5 + L6
                        lbl1_score1.Text = CStr(Score11)
                        If Score11 >= 63 Then
                            Bonus = 35
                            lbl1_bonus.Text = CStr(Bonus)
                        End If
                        ' Lower section: the combination values add into Score12, including LY,
                        ' which Yatky sets to 100.
                        Score12 = Score12 + L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        lbl1_score2.Text = CStr(Score12)
                        ' The total is rebuilt from its parts rather than incremented. Bonus is
                        ' reset to 0 after each call, so it is included only because the test
                        ' above sets it again while Score11 is still at least 63. For example, 69
                        ' + 35 + 40 gives 144.
                        S1 = Score11 + Bonus + Score12
                        lbl1_total.Text = CStr(S1)
                        lblScore1.Text = CStr(S1)
                        ' Hand1 goes up by one on each call that scores this seat.
                        Hand1 = Hand1 + 1
                    End If
                ' Seats 2 to 6 repeat the seat 1 steps with their own score fields, labels and
                ' hand counters.
                Case 2
                    If lblPlayer2.Enabled = True Then
                        Score21 = Score21 + L1 + L2 + L3 + L4 + L5 + L6
                        lbl2_score1.Text = CStr(Score21)
                        If Score21 >= 63 Then
                            Bonus = 35
                            lbl2_bonus.Text = CStr(Bonus)
                        End If
                        Score22 = Score22 + L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        lbl2_score2.Text = CStr(Score22)
                        S2 = Score21 + Bonus + Score22
                        lbl2_total.Text = CStr(S2)
                        lblScore2.Text = CStr(S2)
                        Hand2 = Hand2 + 1
                    End If
                Case 3
                    If lblPlayer3.Enabled = True Then
                        Score31 = Score31 + L1 + L2 + L3 + L4 + L5 + L6
                        lbl3_score1.Text = CStr(Score31)
                        If Score31 >= 63 Then
                            Bonus = 35
                            lbl3_bonus.Text = CStr(Bonus)
                        End If
                        Score32 = Score32 + L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        lbl3_score2.Text = CStr(Score32)
                        S3 = Score31 + Bonus + Score32
                        lbl3_total.Text = CStr(S3)
                        lblScore3.Text = CStr(S3)
                        Hand3 = Hand3 + 1
                    End If
                Case 4
                    If lblPlayer4.Enabled = True Then
                        Score41 = Score41 + L1 + L2 + L3 + L4 + L5 + L6
                        lbl4_score1.Text = CStr(Score41)
                        If Score41 >= 63 Then
                            Bonus = 35
                            lbl4_bonus.Text = CStr(Bonus)
                        End If
                        Score42 = Score42 + L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        lbl4_score2.Text = CStr(Score42)
                        S4 = Score41 + Bonus + Score42
                        lbl4_total.Text = CStr(S4)
                        lblScore4.Text = CStr(S4)
                        Hand4 = Hand4 + 1
                    End If
                Case 5
                    If lblPlayer5.Enabled = True Then
                        Score51 = Score51 + L1 + L2 + L3 + L4 + L5 + L6
                        lbl5_score1.Text = CStr(Score51)
                        If Score51 >= 63 Then
                            Bonus = 35
                            lbl5_bonus.Text = CStr(Bonus)
                        End If
                        Score52 = Score52 + L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        lbl5_score2.Text = CStr(Score52)
                        S5 = Score51 + Bonus + Score52
                        lbl5_total.Text = CStr(S5)
                        lblScore5.Text = CStr(S5)
                        Hand5 = Hand5 + 1
                    End If
                Case 6
                    If lblPlayer6.Enabled = True Then
                        Score61 = Score61 + L1 + L2 + L3 + L4 + L5 + L6
                        lbl6_score1.Text = CStr(Score61)
                        If Score61 >= 63 Then
                            Bonus = 35
                            lbl6_bonus.Text = CStr(Bonus)
                        End If
                        Score62 = Score62 + L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        lbl6_score2.Text = CStr(Score62)
                        S6 = Score61 + Bonus + Score62
                        lbl6_total.Text = CStr(S6)
                        lblScore6.Text = CStr(S6)
                        Hand6 = Hand6 + 1
                    End If
            End Select
            Player = Player + 1
        Loop
        ' All pending categories, the shared Bonus and Joker are cleared once every seat is
        ' scored, so the next turn starts from zero and each bonus is recomputed from that seat's
        ' own upper score.
        L1 = 0 : L2 = 0 : L3 = 0 : L4 = 0 : L5 = 0 : L6 = 0
        L1P = 0 : L2P = 0 : L3K = 0 : L4K = 0 : LFH = 0 : LSS = 0 : LS = 0
        LCH = 0 : LY = 0 : Bonus = 0 : Joker = 0
        ' EndGame runs after every scoring call and sees the updated totals and hand counts.
        EndGame()
    End Sub
    ' Set player number
    Public Sub SetPlayerNumber(ByVal count As Integer)
        ' Hides every control for seats 2 to 6 and blanks their number labels first, then shows
        ' seats 2 up to count, so a count outside 1 to 6 leaves only seat 1 visible. For example,
        ' count 3 shows seats 2 and 3 and writes 2 and 3 into Label230 and Label229.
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
        ' Label230, Label229, Label228, Label227 and Label204 hold the seat numbers 2 to 6 in that
        ' order and show text only for seats in play.
        Label204.Text = ""
        Label227.Text = ""
        Label228.Text = ""
        Label229.Text = ""
        Label230.Text = ""
        ' Any count other than 1 starts seat 1 with 1000 cash; for a single player, Case 1 below
        ' blanks the cash label instead.
        If count <> 1 Then lblCash1.Text = "1000"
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
    Public Sub TiedGame()
        ' A rank above 1 marks that seat as out. These flags are only set here, never cleared.
        If R1 > 1 Then Out1 = 1
        If R2 > 1 Then Out2 = 1
        If R3 > 1 Then Out3 = 1
        If R4 > 1 Then Out4 = 1
        If R5 > 1 Then Out5 = 1
        If R6 > 1 Then Out6 = 1
        ' Checks each pair of seats once, lower number first, for a shared rank of 1. For example,
        ' R2 = 1 and R5 = 1 sets Tie through the second test. Tie is only set here, so a 1 left
        ' over from before this call also counts as a tie.
        If R1 = 1 And (R1 = R2 Or R1 = R3 Or R1 = R4 Or R1 = R5 Or R1 = R6) Then Tie = 1
        If R2 = 1 And (R2 = R3 Or R2 = R4 Or R2 = R5 Or R2 = R6) Then Tie = 1
        If R3 = 1 And (R3 = R4 Or R3 = R5 Or R3 = R6) Then Tie = 1
        If R4 = 1 And (R4 = R5 Or R4 = R6) Then Tie = 1
        If R5 = 1 And R5 = R6 Then Tie = 1
        ' On a tie, the text in T is shown and IncrementPlayerTie takes over; Winner runs only
        ' when Tie is still 0.
        If Tie = 1 Then
            lblWinner.Visible = True
            lblWinner.ForeColor = Color.Red
            lblWinner.Text = T
            InitImages()
            IncrementPlayerTie()
        End If
        If Tie = 0 Then Winner()
    End Sub
    ' Yatky text changed
    Private Sub txtName1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName1.TextChanged
        ' Seat 1's name also refreshes the turn prompt and enables rolling, so typing the first
        ' name is enough to start play; the other seats only copy their name into their label.
        lblPlayer1.Text = txtName1.Text
        lblPlayersTurn.Text = "Hraje " & lblPlayer1.Text & " - Vrhni kostky."
        btnRoll.Enabled = True
    End Sub
    Private Sub txtName2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName2.TextChanged
        lblPlayer2.Text = txtName2.Text
    End Sub
    Private Sub txtName3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName3.TextChanged
        lblPlayer3.Text = txtName3.Text
    End Sub
    Private Sub txtName4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName4.TextChanged
        lblPlayer4.Text = txtName4.Text
    End Sub
    Private Sub txtName5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName5.TextChanged
        lblPlayer5.Text = txtName5.Text
    End Sub
    Private Sub txtName6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName6.TextChanged
        lblPlayer6.Text = txtName6.Text
    End Sub
    ' Yatky winner
    Public Sub Winner()
        ' Hand is called before the ranks are read. A seat wins when its rank is 1 and every other
        ' rank is above 1, so at most one seat matches and lblWinner is written at most once, with
        ' W appended to that seat's name.
        Hand()
        Dim Player As Integer = 1
        Do While Player <= 6
            Select Case Player
                Case 1
                    If R1 = 1 And R2 > 1 And R3 > 1 And _
                        R4 > 1 And R5 > 1 And R6 > 1 Then
                        lblWinner.Visible = True
                        lblWinner.ForeColor = Color.Red
                        lblWinner.Text = lblPlayer1.Text & W
                    End If
                Case 2
                    If R1 > 1 And R2 = 1 And R3 > 1 And _
                        R4 > 1 And R5 > 1 And R6 > 1 Then
                        lblWinner.Visible = True
                        lblWinner.ForeColor = Color.Red
                        lblWinner.Text = lblPlayer2.Text & W
                    End If
                Case 3
                    If R1 > 1 And R2 > 1 And R3 = 1 And _
                        R4 > 1 And R5 > 1 And R6 > 1 Then
                        lblWinner.Visible = True
                        lblWinner.ForeColor = Color.Red
                        lblWinner.Text = lblPlayer3.Text & W
                    End If
                Case 4
                    If R1 > 1 And R2 > 1 And R3 > 1 And _
                        R4 = 1 And R5 > 1 And R6 > 1 Then
                        lblWinner.Visible = True
                        lblWinner.ForeColor = Color.Red
                        lblWinner.Text = lblPlayer4.Text & W
                    End If
                Case 5
                    If R1 > 1 And R2 > 1 And R3 > 1 And _
                        R4 > 1 And R5 = 1 And R6 > 1 Then
                        lblWinner.Visible = True
                        lblWinner.ForeColor = Color.Red
                        lblWinner.Text = lblPlayer5.Text & W
                    End If
                Case 6
                    If R1 > 1 And R2 > 1 And R3 > 1 And _
                        R4 > 1 And R5 > 1 And R6 = 1 Then
                        lblWinner.Visible = True
                        lblWinner.ForeColor = Color.Red
                        lblWinner.Text = lblPlayer6.Text & W
                    End If
            End Select
            Player = Player + 1
        Loop
        ' The game is closed whether or not a seat matched: cash is settled, LastTurn is set,
        ' rolling is disabled and the result table for the current player count is filled.
        Cash()
        LastTurn = 1
        lblPlayersTurn.Text = "Hra končí."
        btnRoll.Enabled = False
        ' One Fill routine runs for a player count from 1 to 6; any other count fills nothing.
        If PlayerNumber = 1 Then Fill1()
        If PlayerNumber = 2 Then Fill2()
        If PlayerNumber = 3 Then Fill3()
        If PlayerNumber = 4 Then Fill4()
        If PlayerNumber = 5 Then Fill5()
        If PlayerNumber = 6 Then Fill6()
        InitImages()
        Reville()
        ' OkOnly offers only the OK button, so the sub ends once the box is closed.
        Dim Gratulace1 As MsgBoxResult = MsgBox("GRATULUJEME VÍTĚZI!", MsgBoxStyle.OkOnly, "Gratulace")
        If Gratulace1 = MsgBoxResult.Ok Then Return
    End Sub
    ' Yatky
    Public Sub Yatky()
        Dim n1, n2, n3, n4, n5 As Integer
        Dim n6, n7, n8 As Integer
        Dim i, m, j, k As Integer
        ' Each die becomes one digit in a five-character string, which relies on the values 0 to 6
        ' being single digits. Mid then reads one character back, and the assignment to an Integer
        ' converts it.
        DiceRolled = Dice1 & Dice2 & Dice3 & Dice4 & Dice5
        DiceRolledRed = Dice6 & Dice7 & Dice8 & Dice9 & Dice10
        ' White dice
        i = 1
        ' For each position i, m counts that value plus its matches further right. m reaches 5
        ' only at i = 1 with all five equal, as in 44444, which exits with m = 5. Otherwise the
        ' loop runs to i = 5, where nothing lies to the right, and m ends at 1.
        Do While i <= 5
            m = 1
            n6 = Mid(DiceRolled, i, 1)
            For j = i + 1 To 5
                n1 = Mid(DiceRolled, j, 1)
                If n1 = n6 Then
                    k = n6
                    m = m + 1
                End If
            Next j
            If m = 5 Then Exit Do
            i = i + 1
        Loop
        ' Red dice
        n2 = 1
        ' Does the same count on the red dice, but the exit test reads m from the white pass.
        ' After a white five of a kind, this loop stops after its first pass, with n3 as the match
        ' count for the first red die; 22222 gives 5. Otherwise it runs to the last die and n3
        ' ends at 1.
        Do While n2 <= 5
            n3 = 1
            n7 = Mid(DiceRolledRed, n2, 1)
            For n4 = n2 + 1 To 5
                n5 = Mid(DiceRolledRed, n4, 1)
                If n5 = n7 Then
                    n8 = n7
                    n3 = n3 + 1
                End If
            Next n4
            If m = 5 Then Exit Do
            n2 = n2 + 1
        Loop
        ' Both colours must show five of a kind. The 100 points go to DiceScore and to LY, which
        ' TotalScore later adds to the lower section. Joker is set, the picture and sound mark the
        ' result, and YatkyPlus and then Keep follow.
        If m = 5 And n3 = 5 Then
            DiceScore = 100
            LY = 100
            Joker = 1
            pbYatky.Visible = True
            Reville()
            YatkyPlus()
            Keep()
        End If
    End Sub
End Class

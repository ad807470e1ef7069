' Handles turn reset, dice rolls, the five- and six-of-a-kind check, round scoring, player setup,
' saving and the end of the game for a form whose state lives in shared fields such as Dice1 to
' Dice12, L1 to LY, R1 to R6 and Tie. Yatky checks the six black and six red dice and, when both
' colours show a matching five or six of a kind, puts 100 or 200 into LY before calling YatkyPlus
' and Keep. TotalScore later adds every L value to each enabled player's totals, zeroes them and
' calls EndGame. TiedGame reads R1 to R6 and either flags a tie or hands over to Winner, which
' names the one player whose R value alone is 1, calls Cash and the Fill routine for the player
' count, and shows a message. SetPlayerNumber shows only the controls for the chosen count, and
' SaveGame copies counts, names and label text into My.Settings.
Partial Public Class Yatky_12DiceForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' After this only the roll button is usable. The six keep boxes and the keep button stay
    ''' locked, and KeepFlag restarts at 1.
    ''' </summary>
    Public Sub ResetTurn()

        InitImages()
        btnRoll.Enabled = True
        btnKeep.Enabled = False
        chkKeep1.Enabled = False
        chkKeep2.Enabled = False
        chkKeep3.Enabled = False
        chkKeep4.Enabled = False
        chkKeep5.Enabled = False
        chkKeep6.Enabled = False
        KeepFlag = 1
        lblWinner.Text = "První kolo."
        ' Yatky makes pbYatky visible when it scores, so hiding it here keeps that picture from
        ' carrying into the next turn.
        pbYatky.Visible = False
    End Sub

    ''' <summary>
    ''' Returns the value of black die 1 to 5 for a column number, copying only values 0 to 6. Any
    ''' other die value, or any column other than 1 to 5, leaves N1 at 0. Example: column 3 with
    ''' Dice3 = 4 returns 4.
    ''' </summary>
    Private Function ReturnDiceNumber(ByVal dice_column As Integer) As Integer
        Dim N1 As Integer = 0
        Select Case dice_column
            Case 1
                Select Case Dice1
                    Case 0
                        N1 = 0
                    Case 1
                        N1 = 1
                    Case 2
                        N1 = 2
                    Case 3
                        N1 = 3
                    Case 4
                        N1 = 4
                    Case 5
                        N1 = 5
                    Case 6
                        N1 = 6
                End Select
            Case 2
                Select Case Dice2
                    Case 0
                        N1 = 0
                    Case 1
                        N1 = 1
                    Case 2
                        N1 = 2
                    Case 3
                        N1 = 3
                    Case 4
                        N1 = 4
                    Case 5
                        N1 = 5
                    Case 6
                        N1 = 6
                End Select
            Case 3
                Select Case Dice3
                    Case 0
                        N1 = 0
                    Case 1
                        N1 = 1
                    Case 2
                        N1 = 2
                    Case 3
                        N1 = 3
                    Case 4
                        N1 = 4
                    Case 5
                        N1 = 5
                    Case 6
                        N1 = 6
                End Select
            Case 4
                Select Case Dice4
                    Case 0
                        N1 = 0
                    Case 1
                        N1 = 1
                    Case 2
                        N1 = 2
                    Case 3
                        N1 = 3
                    Case 4
                        N1 = 4
                    Case 5
                        N1 = 5
                    Case 6
                        N1 = 6
                End Select
            Case 5
                Select Case Dice5
                    Case 0
                        N1 = 0
                    Case 1
                        N1 = 1
                    Case 2
                        N1 = 2
                    Case 3
                        N1 = 3
                    Case 4
                        N1 = 4
                    Case 5
                        N1 = 5
                    Case 6
                        N1 = 6
                End Select
        End Select
        Return N1
    End Function

    ''' <summary>
    ''' Plays the sound only when Sound is 1. AudioPlayMode.WaitToComplete blocks the calling
    ''' thread, so neither the form nor the caller continues until the sound ends.
    ''' </summary>
    Public Sub Reville()
        If Sound = 1 Then
            My.Computer.Audio.Play(My.Resources.reville, AudioPlayMode.WaitToComplete)
        End If
    End Sub

    ''' <summary>
    ''' Shared, so one flag covers every instance of the form and both roll functions, and the
    ''' random sequence is seeded at most once per run.
    ''' </summary>
    Private Shared diceSeeded As Boolean = False
    ''' <summary>
    ''' Rnd returns a value in [0, 1), so 6 * Rnd() + 1 lies in [1, 7) and Int gives 1 to 6. For Rnd
    ''' 0.999 the result is Int(6.994) = 6. Randomize seeds from the system timer once, on the first
    ''' roll.
    ''' </summary>
    Public Function RollDice() As Integer
        ' In a single-line If, every statement after Then that is joined by a colon belongs to the
        ' If, so the flag is set only together with the Randomize call.
        If Not diceSeeded Then Randomize() : diceSeeded = True
        Dim NumberRoll As Integer
        NumberRoll = Int((6 * Rnd()) + 1)
        Return NumberRoll
    End Function

    ''' <summary>
    ''' Uses the same formula and the same diceSeeded flag as RollDice. Whichever of the two runs
    ''' first does the seeding, and both then draw 1 to 6 from one Rnd sequence.
    ''' </summary>
    Public Function RollDiceRed() As Integer
        If Not diceSeeded Then Randomize() : diceSeeded = True
        Dim NumberRoll As Integer
        NumberRoll = Int((6 * Rnd()) + 1)
        Return NumberRoll
    End Function

    ''' <summary>
    ''' Copies G, PlayerNumber, C to C6, the six name boxes and three rows of six labels into
    ''' My.Settings properties. It only assigns values and reads nothing back.
    ''' </summary>
    Public Sub SaveGame()

        My.Settings.Y12GameNo = G
        My.Settings.Y12PlayerNo = PlayerNumber
        My.Settings.Y12Cash = C
        My.Settings.Y12Cash1 = C1
        My.Settings.Y12Cash2 = C2
        My.Settings.Y12Cash3 = C3
        My.Settings.Y12Cash4 = C4
        My.Settings.Y12Cash5 = C5
        My.Settings.Y12Cash6 = C6

        My.Settings.Y12Name1 = txtName1.Text
        My.Settings.Y12Name2 = txtName2.Text
        My.Settings.Y12Name3 = txtName3.Text
        My.Settings.Y12Name4 = txtName4.Text
        My.Settings.Y12Name5 = txtName5.Text
        My.Settings.Y12Name6 = txtName6.Text

        ' The Y12N, Y12S and Y12D rows come from label text on Yatky_Form, not from this form, so
        ' they hold whatever that form currently shows.
        My.Settings.Y12N1 = Yatky_Form.Y12N1.Text
        My.Settings.Y12N2 = Yatky_Form.Y12N2.Text
        My.Settings.Y12N3 = Yatky_Form.Y12N3.Text
        My.Settings.Y12N4 = Yatky_Form.Y12N4.Text
        My.Settings.Y12N5 = Yatky_Form.Y12N5.Text
        My.Settings.Y12N6 = Yatky_Form.Y12N6.Text

        My.Settings.Y12S1 = Yatky_Form.Y12S1.Text
        My.Settings.Y12S2 = Yatky_Form.Y12S2.Text
        My.Settings.Y12S3 = Yatky_Form.Y12S3.Text
        My.Settings.Y12S4 = Yatky_Form.Y12S4.Text
        My.Settings.Y12S5 = Yatky_Form.Y12S5.Text
        My.Settings.Y12S6 = Yatky_Form.Y12S6.Text

        My.Settings.Y12D1 = Yatky_Form.Y12D1.Text
        My.Settings.Y12D2 = Yatky_Form.Y12D2.Text
        My.Settings.Y12D3 = Yatky_Form.Y12D3.Text
        My.Settings.Y12D4 = Yatky_Form.Y12D4.Text
        My.Settings.Y12D5 = Yatky_Form.Y12D5.Text
        My.Settings.Y12D6 = Yatky_Form.Y12D6.Text
    End Sub

    ''' <summary>
    ''' Adds the current round values to the running totals of each player whose lblPlayer label is
    ''' enabled, then clears the round values and calls EndGame. The loop runs six times and the
    ''' Select picks one player block per pass, so players are updated in order 1 to 6.
    ''' </summary>
    Public Sub TotalScore()

        'var
        Dim count As Integer

        'rozlozeni skore roundu
        For count = 1 To 6

            Select Case count

                Case 1

                    ' A disabled name label skips the whole block, including the Hand1 count.
                    If lblPlayer1.Enabled = True Then

                        ' Score11 gathers L1 to L6, and Score12 gathers the nine other L values.
                        ' Example: Score11 at 50 plus L4 = 12 and L1 = 1 makes 63, which reaches
                        ' the threshold, so Bonus becomes 35 and lbl1_bonus shows it.
                        Score11 = Score11 + L1 + L2 + L3 + L4 + L5 + L6
                        ' Assigning an Integer to Text relies on implicit conversion to String.
                        lbl1_score1.Text = Score11
                        If Score11 >= 63 Then
                            Bonus = 35
                            lbl1_bonus.Text = Bonus
                        End If

                        Score12 = Score12 + L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        lbl1_score2.Text = Score12

                        ' Example: Score11 67, Bonus 35 and Score12 60 give S1 = 162, shown on
                        ' both lbl1_total and lblScore1. Bonus is one field shared by all six
                        ' blocks and is zeroed only after the loop.
                        S1 = Score11 + Bonus + Score12
                        lbl1_total.Text = S1
                        lblScore1.Text = S1
                        Hand1 = Hand1 + 1
                    End If

                Case 2

                    If lblPlayer2.Enabled = True Then

                        ' Same steps as player 1, using the Score21, Score22, S2 and Hand2 fields.
                        ' Every enabled player receives the same L values in one call.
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

                        ' The last block follows the same pattern for player 6. After it the loop
                        ' ends and the shared round values are cleared below.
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

        ' Zeroing every L value, Bonus and Joker after the loop means the next round starts from
        ' zero, and an LY set by Yatky is counted in one call only. EndGame runs after this reset,
        ' so it sees the cleared values.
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
        Bonus = 0
        Joker = 0

        EndGame()

    End Sub

    ''' <summary>
    ''' Stores the count, hides every control for players 2 to 6 and clears the five numbering
    ''' labels, then turns back on only the rows for players 2 up to count. Player 1's controls are
    ''' never hidden here.
    ''' </summary>
    Public Sub SetPlayerNumber(ByVal count As Integer)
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

        Label204.Text = ""
        Label227.Text = ""
        Label228.Text = ""
        Label229.Text = ""
        Label230.Text = ""

        ' Every count other than 1 starts lblCash1 at "1000". For a single player, Case 1 blanks
        ' it instead.
        If count <> 1 Then
            lblCash1.Text = "1000"
        End If

        ' Example: count 3 shows the name, score, W, cash and rank controls of players 2 and 3,
        ' sets Label230 to "2" and Label229 to "3", and leaves rows 4 to 6 hidden. A count outside
        ' 1 to 6 matches no Case, so only player 1 stays visible, with "1000".
        Select Case count

            Case 1

                lblCash1.Text = ""

                '2
            Case 2
                lblP2.Visible = True
                txtName2.Visible = True

                lblPlayer2.Visible = True
                lblScore2.Visible = True
                lblW2.Visible = True
                lblCash2.Visible = True
                lblRank2.Visible = True
                Label230.Text = "2"

                '3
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

                '4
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

                '5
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

                '6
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

    ''' <summary>
    ''' Sets OutN to 1 for each player whose R value is above 1, sets Tie when two or more R values
    ''' equal 1, and then either shows T or calls Winner.
    ''' </summary>
    Public Sub TiedGame()

        ' Each OutN flag is only set to 1 here and is never cleared in this method.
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

        ' Each check compares one R value of 1 with every later player only, and together the
        ' checks cover every pair. Example: R1 = 1, R2 = 3 and R3 = 1 set Tie through the first
        ' check.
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
        ' And evaluates both sides, unlike the AndAlso above, but with two plain comparisons the
        ' outcome is the same.
        If R5 = 1 And R5 = R6 Then
            Tie = 1
        End If

        ' Tie is only ever set to 1 in this method, so the Winner branch below depends on Tie
        ' already being 0 when TiedGame is entered.
        If Tie = 1 Then
            lblWinner.Visible = True
            lblWinner.ForeColor = System.Drawing.Color.Red
            lblWinner.Text = T
            InitImages()
            ' On a tie the images are reset and IncrementPlayerTie runs. None of Winner's
            ' end-of-game steps run on this path.
            IncrementPlayerTie()

        End If

        If Tie = 0 Then
            Winner()
        End If

    End Sub

    ''' <summary>
    ''' Copies player 1's name to lblPlayer1, writes the turn prompt with that name and enables the
    ''' roll button, so any change to this box makes rolling possible again.
    ''' </summary>
    Private Sub txtName1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName1.TextChanged
        lblPlayer1.Text = txtName1.Text
        lblPlayersTurn.Text = "Hraje " & lblPlayer1.Text & " - Vrhni kostky."
        btnRoll.Enabled = True
    End Sub

    ''' <summary>
    ''' The other name boxes are only mirrored into their labels and do not touch the prompt or the
    ''' roll button.
    ''' </summary>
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

    ''' <summary>
    ''' Calls Hand first, then names the winner, calls Cash, sets LastTurn, disables rolling, calls
    ''' the Fill routine for PlayerNumber, resets images, plays the sound and shows a congratulation
    ''' box.
    ''' </summary>
    Public Sub Winner()

        Hand()

        Dim i As Integer

        ' Each Case needs its own R to be 1 and all five others to be above 1, so at most one case
        ' matches and lblWinner is written at most once. If none match, for example when two R
        ' values are 1, the label keeps its old text while the rest of the method still runs.
        For i = 1 To 6

            Select Case i
                Case 1
                    If R1 = 1 And R2 > 1 And R3 > 1 And R4 > 1 And R5 > 1 And R6 > 1 Then
                        lblWinner.Visible = True
                        lblWinner.ForeColor = System.Drawing.Color.Red
                        lblWinner.Text = lblPlayer1.Text & W
                    End If

                Case 2
                    If R1 > 1 And R2 = 1 And R3 > 1 And R4 > 1 And R5 > 1 And R6 > 1 Then
                        lblWinner.Visible = True
                        lblWinner.ForeColor = System.Drawing.Color.Red
                        lblWinner.Text = lblPlayer2.Text & W
                    End If

                Case 3
                    If R1 > 1 And R2 > 1 And R3 = 1 And R4 > 1 And R5 > 1 And R6 > 1 Then
                        lblWinner.Visible = True
                        lblWinner.ForeColor = System.Drawing.Color.Red
                        lblWinner.Text = lblPlayer3.Text & W
                    End If

                Case 4
                    If R1 > 1 And R2 > 1 And R3 > 1 And R4 = 1 And R5 > 1 And R6 > 1 Then
                        lblWinner.Visible = True
                        lblWinner.ForeColor = System.Drawing.Color.Red
                        lblWinner.Text = lblPlayer4.Text & W
                    End If

                Case 5
                    If R1 > 1 And R2 > 1 And R3 > 1 And R4 > 1 And R5 = 1 And R6 > 1 Then
                        lblWinner.Visible = True
                        lblWinner.ForeColor = System.Drawing.Color.Red
                        lblWinner.Text = lblPlayer5.Text & W
                    End If

                Case 6
                    If R1 > 1 And R2 > 1 And R3 > 1 And R4 > 1 And R5 > 1 And R6 = 1 Then
                        lblWinner.Visible = True
                        lblWinner.ForeColor = System.Drawing.Color.Red
                        lblWinner.Text = lblPlayer6.Text & W
                    End If

            End Select

        Next

        Cash()

        ' btnRoll stays disabled until other code enables it again, such as ResetTurn or the
        ' player 1 name handler.
        LastTurn = 1

        lblPlayersTurn.Text = "Hra končí."
        btnRoll.Enabled = False

        ' Only a PlayerNumber of 1 to 6 reaches a Fill routine. Any other value skips them all.
        If PlayerNumber = 1 Then
            Fill1()
        End If

        If PlayerNumber = 2 Then
            Fill2()
        End If

        If PlayerNumber = 3 Then
            Fill3()
        End If

        If PlayerNumber = 4 Then
            Fill4()
        End If

        If PlayerNumber = 5 Then
            Fill5()
        End If

        If PlayerNumber = 6 Then
            Fill6()
        End If

        InitImages()
        ' Reville blocks while the sound plays, so the message box appears only after the sound
        ' has finished.
        Reville()

        Dim ReturnValue As MsgBoxResult
        ReturnValue = MsgBox("GRATULUJEME VÍTĚZI!", MsgBoxStyle.OkOnly, "Gratulace")

        If ReturnValue = MsgBoxResult.Ok Then

        End If
    End Sub

    ''' <summary>
    ''' Looks for a five or six of a kind separately among Dice1 to Dice6 and among Dice7 to Dice12,
    ''' and scores only when both colours reach the same count.
    ''' </summary>
    Public Sub Yatky()

        ' These locals share names with fields used elsewhere, such as R1 and R2 in TiedGame and
        ' C1 and C2 in SaveGame. Inside this method they hide those fields, so the class-level
        ' values are not changed here.
        Dim R1 As Integer
        Dim R2 As Integer
        Dim C1 As Integer
        Dim C2 As Integer
        Dim K1 As Integer
        Dim K2 As Integer
        Dim D1 As Integer
        Dim D2 As Integer
        Dim Yatky1 As Integer
        Dim Yatky2 As Integer
        Dim P1 As Integer
        Dim P2 As Integer

        ' Each die is concatenated as text, one character per die, which holds only while every
        ' value is a single digit. Mid then picks one die by position, and the character is
        ' converted to Integer implicitly.
        DiceRolled = Dice1 & Dice2 & Dice3 & Dice4 & Dice5 & Dice6
        DiceRolledRed = Dice7 & Dice8 & Dice9 & Dice10 & Dice11 & Dice12

        ' cislo 1 rozklad cernych kostek
        For C1 = 1 To 6

            ' P1 counts the die at C1 plus every later die with the same value. Example: dice
            ' 3,3,5,3,3,3 give P1 = 5 at C1 = 1, with matches at positions 2, 4, 5 and 6, and the
            ' loop exits. Six equal dice give P1 = 6 at once.
            P1 = 1

            D1 = Mid(DiceRolled, C1, 1)

            For R1 = C1 + 1 To 6

                C2 = Mid(DiceRolled, R1, 1)

                If C2 = D1 Then

                    Yatky1 = D1
                    P1 = P1 + 1

                End If

            Next R1

            ' Leaving at 5 or more keeps that count. Without such a run, the loop ends on C1 = 6,
            ' where the inner loop does not run and P1 is 1.
            If P1 >= 5 Then
                Exit For
            End If

        Next C1

        ' cislo 2 rozklad cervenych kostek
        For K1 = 1 To 6

            ' The red dice are counted the same way into P2.
            P2 = 1

            D2 = Mid(DiceRolledRed, K1, 1)

            For R2 = K1 + 1 To 6

                K2 = Mid(DiceRolledRed, R2, 1)

                If K2 = D2 Then

                    Yatky2 = D2
                    P2 = P2 + 1

                End If

            Next R2

            If P2 >= 5 Then
                Exit For
            End If

        Next K1

        ' Six of a kind in both colours scores 200 and sets Joker to 2. Exactly five in both
        ' scores 100 with Joker 1. Counts that differ between colours, such as 6 and 5, match
        ' neither branch, and nothing is scored. LY and Joker stay set until TotalScore adds LY
        ' and zeroes both.
        If P1 = 6 And P2 = 6 Then
            DiceScore = 200
            LY = 200
            Joker = 2
            pbYatky.Visible = True
            ' Reville runs before YatkyPlus and Keep and blocks while the sound plays, so those
            ' calls wait for it.
            Reville()
            YatkyPlus()
            Keep()

        ElseIf P1 = 5 And P2 = 5 Then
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

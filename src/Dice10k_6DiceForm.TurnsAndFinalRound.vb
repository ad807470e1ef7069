' Drives turn passing and end-of-game settlement on the dice form for up to six seats. A PlayerN
' routine adds TS to seat N's total SN and writes it to lblScoreN. That label's TextChanged
' handler calls Rank, sets LastTurn once a total reaches 10000, and in the final round either sets
' Out flags, shows a leader in lblWinner, or calls Winner or TiedGame. Control then returns to
' PlayerN, which passes the turn with IncrementPlayer, or with IncrementPlayerTie where Out flags
' must be honoured, unless lblPlayersTurn already reads "Hra končí.". Die image clicks flip keep
' boxes, InitImages blanks the dice, and NewGame clears the shared state before seat 1 starts.
Imports System.Windows.Forms
Partial Public Class Dice10k_6DiceForm
    Inherits System.Windows.Forms.Form


    Public Sub EndGame()

        ' The sound plays only when Sound is exactly 1. AudioPlayMode.Background returns at once,
        ' so the sound keeps playing while the modal MsgBox waits for OK.
        If Sound = 1 Then My.Computer.Audio.Play(My.Resources.reville, AudioPlayMode.Background)
        MsgBox("GRATULUJEME VÍTĚZI!", MsgBoxStyle.OkOnly, "Gratulace")

    End Sub


    ''' <summary>
    ''' Clicking a die image flips its keep box, the same as clicking the box. Setting Checked
    ''' raises that box's CheckedChanged, so any handler for it runs as it would on a direct click.
    ''' The five handlers below do the same for dice 2 to 6.
    ''' </summary>
    Public Sub imgDice1_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles imgDice1.Click
        chkKeep1.Checked = Not chkKeep1.Checked
    End Sub

    Public Sub imgDice2_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles imgDice2.Click
        chkKeep2.Checked = Not chkKeep2.Checked
    End Sub

    Public Sub imgDice3_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles imgDice3.Click
        chkKeep3.Checked = Not chkKeep3.Checked
    End Sub

    Public Sub imgDice4_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles imgDice4.Click
        chkKeep4.Checked = Not chkKeep4.Checked
    End Sub

    Public Sub imgDice5_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles imgDice5.Click
        chkKeep5.Checked = Not chkKeep5.Checked
    End Sub

    Public Sub imgDice6_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles imgDice6.Click
        chkKeep6.Checked = Not chkKeep6.Checked
    End Sub

    ''' <summary>
    ''' Moves the turn to the next seat in order and wraps from the last seat, PlayerNumber, back to
    ''' seat 1. With 4 seats, 4 goes to 1 and 2 goes to 3. Out flags are ignored here;
    ''' IncrementPlayerTie is the variant that honours them.
    ''' </summary>
    Public Sub IncrementPlayer()
        If Me.CurrentTurn = Me.PlayerNumber Then '--> Very last player
            Me.CurrentTurn = 1
        Else
            Me.CurrentTurn = Me.CurrentTurn + 1
        End If
        ' The Select hands the new seat number to ActivatePlayer. A CurrentTurn outside 1 to 6
        ' matches no case, so no seat is activated.
        Select Case Me.CurrentTurn
            Case 1
                Call Me.ActivatePlayer(1)
            Case 2
                Call Me.ActivatePlayer(2)
            Case 3
                Call Me.ActivatePlayer(3)
            Case 4
                Call Me.ActivatePlayer(4)
            Case 5
                Call Me.ActivatePlayer(5)
            Case 6
                Call Me.ActivatePlayer(6)
        End Select
    End Sub

    ''' <summary>
    ''' Works like IncrementPlayer, but passes over every seat whose Out flag the score handlers
    ''' have set to 1, so only seats not marked out get the next turn.
    ''' </summary>
    Public Sub IncrementPlayerTie()

        If Me.CurrentTurn = Me.PlayerNumber Then '--> Very last player
            Me.CurrentTurn = 1
        Else
            Me.CurrentTurn = Me.CurrentTurn + 1
        End If
        ' These checks run in seat order and each can feed the next, so a run of out seats is
        ' skipped in one pass. With 4 seats, CurrentTurn 4, Out1 = 1 and Out2 = 0, the wrap gives
        ' 1, this check moves it to 2, and seat 2 is activated.
        If Me.CurrentTurn = 1 And Out1 = 1 Then
            Me.CurrentTurn = 2
        End If
        If Me.CurrentTurn = 2 And Out2 = 1 Then
            Me.CurrentTurn = 3
        End If
        If Me.CurrentTurn = 3 And Out3 = 1 Then
            Me.CurrentTurn = 4
        End If
        If Me.CurrentTurn = 4 And Out4 = 1 Then
            Me.CurrentTurn = 5
        End If
        If Me.CurrentTurn = 5 And Out5 = 1 Then
            Me.CurrentTurn = 6
        End If
        ' When seat 6 is out, the turn wraps back to the lowest seat from 1 to 5 whose own flag
        ' and all lower flags allow it. With Out1 = 1, Out2 = 1 and Out3 = 0, the tests set 2,
        ' then 3, and stop at 3. Out5 is never tested here, so the result is at most 5.
        If Me.CurrentTurn = 6 And Out6 = 1 Then
            If Out1 = 0 Then
                Me.CurrentTurn = 1
            End If
            If Out1 = 1 Then
                Me.CurrentTurn = 2
            End If
            If Out1 = 1 And Out2 = 1 Then
                Me.CurrentTurn = 3
            End If
            If Out1 = 1 And Out2 = 1 And Out3 = 1 Then
                Me.CurrentTurn = 4
            End If
            If Out1 = 1 And Out2 = 1 And Out3 = 1 And Out4 = 1 Then
                Me.CurrentTurn = 5
            End If
        End If
        Select Case Me.CurrentTurn
            Case 1
                Call Me.ActivatePlayer(1)
            Case 2
                Call Me.ActivatePlayer(2)
            Case 3
                Call Me.ActivatePlayer(3)
            Case 4
                Call Me.ActivatePlayer(4)
            Case 5
                Call Me.ActivatePlayer(5)
            Case 6
                Call Me.ActivatePlayer(6)

        End Select
    End Sub
    ''' <summary>
    ''' Returns the six dice to the blank Dice0 image with every keep box unchecked and enabled. It
    ''' also zeroes DiceMatched and DiceCount and empties DiceRolled, so a fresh roll starts from
    ''' nothing.
    ''' </summary>
    Private Sub InitImages()
        ' ClickFlag stays 1 through all the Checked and Enabled changes below, which raise their
        ' events as they happen. It drops back to 0 only after the last change, so code that reads
        ' it during those events sees 1.
        ClickFlag = 1
        DiceMatched = 0
        DiceRolled = ""
        DiceCount = 0
        imgDice1.Image = My.Resources.Dice0
        imgDice2.Image = My.Resources.Dice0
        imgDice3.Image = My.Resources.Dice0
        imgDice4.Image = My.Resources.Dice0
        imgDice5.Image = My.Resources.Dice0
        imgDice6.Image = My.Resources.Dice0
        chkKeep1.Checked = False
        chkKeep2.Checked = False
        chkKeep3.Checked = False
        chkKeep4.Checked = False
        chkKeep5.Checked = False
        chkKeep6.Checked = False
        chkKeep1.Enabled = True
        chkKeep2.Enabled = True
        chkKeep3.Enabled = True
        chkKeep4.Enabled = True
        chkKeep5.Enabled = True
        chkKeep6.Enabled = True

        ClickFlag = 0
    End Sub

    Public Sub lblLostAmount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLostAmount.TextChanged
        ' Only the exact text "0" counts: LA is zeroed and the status line asks the player to pass
        ' (PŘEDEJ). Any other text leaves both LA and the prompt alone.
        If lblLostAmount.Text = "0" Then
            LA = 0
            lblPlayersTurn.Text = "Žádné skóre - klikni PŘEDEJ."
        End If
    End Sub

    Public Sub Player1()

        ' Seat 1 banks its turn only while btnRoll is enabled and lblTotalScore holds text. In
        ' either other case the routine does nothing, and the turn is not passed.
        If Me.btnRoll.Enabled = True Then
            If Me.lblTotalScore.Text = "" Then
            Else
                ' TS is added to the running total before it is shown. For example, S1 = 8200 and
                ' TS = 350 give 8550.
                S1 = S1 + TS
                ' A last seat's final turn that banks nothing changes no label and so raises no
                ' TextChanged; its handler is run here instead, to end the game.
                If Me.PlayerNumber = 1 And Me.LastTurn = 1 And lblScore1.Text = CStr(S1) Then Call Me.lblScore1_TextChanged(lblScore1, EventArgs.Empty)
                ' Assigning a different text raises lblScore1_TextChanged at once. Ranking, the
                ' 10000 check and final-round settlement therefore all finish before the next line
                ' runs.
                lblScore1.Text = S1
                ' In a one-seat game's final turn no turn is passed, because the handler above has
                ' already disabled btnRoll and marked the game as ended.
                If Me.PlayerNumber = 1 And Me.LastTurn = 1 Then
                Else
                    ' "Hra končí." in lblPlayersTurn serves as the game-over marker, the text
                    ' lblScore1_TextChanged sets when the game ends. While it is shown, the turn
                    ' stays where it is.
                    If Me.lblPlayersTurn.Text = "Hra končí." Then
                    Else
                        ' If seat 2 exists and is already out, IncrementPlayerTie is used so the
                        ' next turn skips it; otherwise plain IncrementPlayer advances the turn.
                        ' ResetTurn runs before the seat changes in both branches.
                        If Me.PlayerNumber > 1 And Out2 = 1 Then
                            Call Me.ResetTurn()
                            Call Me.IncrementPlayerTie()
                        Else
                            Call Me.ResetTurn()
                            Call Me.IncrementPlayer()
                        End If
                    End If
                End If
            End If
        End If

    End Sub

    Public Sub Player2()

        ' Seat 2 banks and passes the turn exactly as seat 1 does. Seat 3's Out flag chooses
        ' between IncrementPlayerTie and IncrementPlayer.
        If Me.btnRoll.Enabled = True Then
            If Me.lblTotalScore.Text = "" Then
            Else
                S2 = S2 + TS
                ' When seat 2 is the last seat in the final round, an unchanged total would raise
                ' no TextChanged, so the handler is called directly before the label is assigned.
                If Me.PlayerNumber = 2 And Me.LastTurn = 1 And lblScore2.Text = CStr(S2) Then Call Me.lblScore2_TextChanged(lblScore2, EventArgs.Empty)
                lblScore2.Text = S2
                If Me.PlayerNumber = 2 And Me.LastTurn = 1 Then
                Else
                    If Me.lblPlayersTurn.Text = "Hra končí." Then
                    Else
                        ' Out3 can only matter when seat 3 exists, which is why PlayerNumber > 2
                        ' is tested with it.
                        If Me.PlayerNumber > 2 And Out3 = 1 Then
                            Call Me.ResetTurn()
                            Call Me.IncrementPlayerTie()
                        Else
                            Call Me.ResetTurn()
                            Call Me.IncrementPlayer()
                        End If
                    End If
                End If
            End If
        End If

    End Sub

    Public Sub Player3()

        ' Seat 3 follows the same pattern, and seat 4's Out flag decides whether skipping is
        ' needed.
        If Me.btnRoll.Enabled = True Then
            If Me.lblTotalScore.Text = "" Then
            Else
                S3 = S3 + TS
                If Me.PlayerNumber = 3 And Me.LastTurn = 1 And lblScore3.Text = CStr(S3) Then Call Me.lblScore3_TextChanged(lblScore3, EventArgs.Empty)
                lblScore3.Text = S3
                If Me.PlayerNumber = 3 And Me.LastTurn = 1 Then
                Else
                    If Me.lblPlayersTurn.Text = "Hra končí." Then
                    Else
                        If Me.PlayerNumber > 3 And Out4 = 1 Then
                            Call Me.ResetTurn()
                            Call Me.IncrementPlayerTie()
                        Else
                            Call Me.ResetTurn()
                            Call Me.IncrementPlayer()
                        End If
                    End If
                End If
            End If
        End If

    End Sub

    Public Sub Player4()

        ' Seat 4 follows the same pattern, and seat 5's Out flag decides whether skipping is
        ' needed.
        If Me.btnRoll.Enabled = True Then
            If Me.lblTotalScore.Text = "" Then
            Else
                S4 = S4 + TS
                If Me.PlayerNumber = 4 And Me.LastTurn = 1 And lblScore4.Text = CStr(S4) Then Call Me.lblScore4_TextChanged(lblScore4, EventArgs.Empty)
                lblScore4.Text = S4

                If Me.PlayerNumber = 4 And Me.LastTurn = 1 Then
                Else
                    If Me.lblPlayersTurn.Text = "Hra končí." Then
                    Else
                        If Me.PlayerNumber > 4 And Out5 = 1 Then
                            Call Me.ResetTurn()
                            Call Me.IncrementPlayerTie()
                        Else
                            Call Me.ResetTurn()
                            Call Me.IncrementPlayer()
                        End If
                    End If
                End If
            End If
        End If

    End Sub

    Public Sub Player5()

        ' Seat 5 follows the same pattern, and seat 6's Out flag decides whether skipping is
        ' needed.
        If Me.btnRoll.Enabled = True Then
            If Me.lblTotalScore.Text = "" Then
            Else

                S5 = S5 + TS
                If Me.PlayerNumber = 5 And Me.LastTurn = 1 And lblScore5.Text = CStr(S5) Then Call Me.lblScore5_TextChanged(lblScore5, EventArgs.Empty)
                lblScore5.Text = S5

                If Me.PlayerNumber = 5 And Me.LastTurn = 1 Then
                Else
                    If Me.lblPlayersTurn.Text = "Hra končí." Then
                    Else
                        If Me.PlayerNumber > 5 And Out6 = 1 Then
                            Call Me.ResetTurn()
                            Call Me.IncrementPlayerTie()
                        Else
                            Call Me.ResetTurn()
                            Call Me.IncrementPlayer()
                        End If
                    End If
                End If
            End If
        End If

    End Sub

    Public Sub Player6()

        If Me.btnRoll.Enabled = True Then
            ' Unlike seats 1 to 5, seat 6 passes the turn even when lblTotalScore is empty:
            ' ResetTurn and IncrementPlayer run with nothing banked.
            If Me.lblTotalScore.Text = "" Then
                Call Me.ResetTurn()
                Call Me.IncrementPlayer()

            Else

                S6 = S6 + TS
                If Me.PlayerNumber = 6 And Me.LastTurn = 1 And lblScore6.Text = CStr(S6) Then Call Me.lblScore6_TextChanged(lblScore6, EventArgs.Empty)
                lblScore6.Text = S6
                ' LastTurn is set here as well as in lblScore6_TextChanged, so the choice below
                ' sees it even when no TextChanged was raised.
                If S6 >= 10000 Then
                    LastTurn = 1
                End If

                If Me.lblPlayersTurn.Text = "Hra končí." Then
                Else
                    ' In a six-seat final round, seat 6 hands over through IncrementPlayerTie so
                    ' that out seats are passed over. In every other case plain IncrementPlayer is
                    ' used.
                    If Me.LastTurn = 1 And Me.PlayerNumber = 6 Then
                        Call Me.ResetTurn()
                        Call Me.IncrementPlayerTie()

                    Else
                        Call Me.ResetTurn()
                        Call Me.IncrementPlayer()
                    End If
                End If
            End If
        End If
    End Sub

    Public Sub lblScore1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblScore1.TextChanged
        ' Rank runs on every change of seat 1's label, and also when Player1 calls this handler
        ' directly, before any test below reads R1.
        Call Me.Rank()
        If Me.lblPlayersTurn.Text = "Hra končí." Then
        Else
            ' Any total of 10000 or more starts the final round: LastTurn becomes 1 and the winner
            ' label is shown. For example, 9850 plus a TS of 200 gives 10050, which qualifies.
            If S1 >= 10000 Then
                LastTurn = 1
                lblWinner.Visible = True
            End If
            If Me.LastTurn = 1 Then
                ' With a single seat the game ends at once. The roll button is disabled, the
                ' status shows "Hra končí.", the total label is blanked and the dice are reset.
                If Me.PlayerNumber = 1 Then
                    lblWinner.ForeColor = Color.Red
                    lblWinner.Text = "Máš 10000 bodů."
                    btnRoll.Enabled = False
                    lblPlayersTurn.Text = "Hra končí."
                    lblTotalScore.Text = ""
                    Call InitImages()
                Else
                    If Me.PlayerNumber > 1 Then
                        ' With more seats, seat 1 is named in lblWinner only when R1 is 1 and S1
                        ' is strictly greater than every other total.
                        If R1 = 1 And S1 > S2 And S1 > S3 And S1 > S4 And S1 > S5 And S1 > S6 Then
                            lblWinner.Text = Me.lblPlayer1.Text & L
                        End If
                    End If
                End If

            End If
        End If

    End Sub

    Public Sub lblScore2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblScore2.TextChanged
        Call Me.Rank()

        If Me.lblPlayersTurn.Text = "Hra končí." Then
        Else
            If S2 >= 10000 Then
                LastTurn = 1
                lblWinner.Visible = True
            End If

            If Me.LastTurn = 1 Then
                ' Seat 2 is the last seat, so the game is settled here: different totals go to
                ' Winner and equal ones to TiedGame. For example, S1 = 10100 and S2 = 10100 is a
                ' tie, while S2 = 9900 is not.
                If Me.PlayerNumber = 2 Then
                    If S2 <> S1 Then
                        Call Me.Winner()
                    Else
                        If S2 = S1 Then
                            Call Me.TiedGame()
                        End If
                    End If
                Else
                    If Me.PlayerNumber > 2 Then
                        ' When R2 is 1, seat 1 is marked out if S2 now beats it, and seat 2 is
                        ' named as leader if it beats every total. Winner is called at once when
                        ' S2 beats S1 and seats 3 to 6 are all out; if S1 equals S2 instead,
                        ' lblWinner shows T.
                        If R2 = 1 Then
                            If S2 > S1 Then
                                Out1 = 1
                            End If
                            If S2 > S1 And S2 > S3 And S2 > S4 And S2 > S5 And S2 > S6 Then
                                lblWinner.Text = Me.lblPlayer2.Text & L
                            End If
                            If S2 > S1 And Out3 = 1 And Out4 = 1 And Out5 = 1 And Out6 = 1 Then
                                Call Me.Winner()

                            Else
                                If S2 = S1 Then
                                    lblWinner.Text = T
                                End If
                            End If
                        End If
                        ' When R2 is above 1, seat 2 itself is marked out. Winner runs if seat 1
                        ' leads seat 2 and every later seat is out.
                        If R2 > 1 Then
                            Out2 = 1
                            If S1 > S2 And Out3 = 1 And Out4 = 1 And Out5 = 1 And Out6 = 1 Then
                                Call Me.Winner()
                            End If
                        End If

                    End If

                End If
            End If
        End If
    End Sub

    Public Sub lblScore3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblScore3.TextChanged

        Call Me.Rank()


        If Me.lblPlayersTurn.Text = "Hra končí." Then
        Else
            If S3 >= 10000 Then
                LastTurn = 1
                lblWinner.Visible = True
            End If
            If Me.LastTurn = 1 Then
                If Me.PlayerNumber = 3 Then
                    ' Seat 3 is last. If no two of the three totals are equal, Winner settles the
                    ' game directly.
                    If S1 <> S2 And S1 <> S3 And S2 <> S3 Then
                        Call Me.Winner()
                    Else
                        If R3 = 1 Then
                            ' For example, S1 = 10100, S2 = 9000 and S3 = 10100 meet this test, so
                            ' seat 2 is marked out and TiedGame runs between seats 1 and 3.
                            If S3 = S1 And S2 < S3 Then
                                Out2 = 1
                                Call Me.TiedGame()
                            Else
                                If S3 = S2 And S1 < S3 Then
                                    Out1 = 1
                                    Call Me.TiedGame()
                                Else
                                    If S3 = S1 And S3 = S2 And S1 = S2 Then
                                        Call Me.TiedGame()
                                    Else
                                        If S3 > S1 And S3 > S2 Then
                                            Call Me.Winner()
                                        End If
                                    End If
                                End If
                            End If
                        Else
                            ' When R3 is above 1 and S1 equals S2, seat 3 is marked out and
                            ' TiedGame handles the tie between seats 1 and 2. If S1 and S2 differ,
                            ' Winner runs.
                            If R3 > 1 Then
                                If S1 = S2 Then
                                    Out3 = 1
                                    Call Me.TiedGame()
                                Else
                                    If S1 <> S2 Then
                                        Call Me.Winner()
                                    End If
                                End If
                            End If
                        End If
                    End If
                Else
                    If Me.PlayerNumber > 3 Then
                        ' With more seats after seat 3, R3 = 1 marks out each earlier seat that S3
                        ' beats and names seat 3 if it leads everyone. Winner runs once seats 4 to
                        ' 6 are out; an equal earlier total shows T.
                        If R3 = 1 Then
                            If S3 > S1 Then
                                Out1 = 1
                            End If
                            If S3 > S2 Then
                                Out2 = 1
                            End If
                            If S3 > S1 And S3 > S2 And S3 > S4 And S3 > S5 And S3 > S6 Then
                                lblWinner.Text = Me.lblPlayer3.Text & L
                            End If
                            If S3 > S1 And S3 > S2 And Out4 = 1 And Out5 = 1 And Out6 = 1 Then
                                Call Me.Winner()
                            Else
                                If S3 = S1 Or S3 = S2 Then
                                    lblWinner.Text = T

                                End If
                            End If
                        End If
                        If R3 > 1 Then
                            ' When R3 is above 1, seat 3 drops out. A tie between seats 1 and 2
                            ' shows T; otherwise Winner runs when seat 1 or seat 2 strictly leads
                            ' and seats 4 to 6 are out.
                            Out3 = 1
                            If S1 = S2 Then
                                Out3 = 1
                                lblWinner.Text = T
                            Else
                                If S1 > S2 And S1 > S3 And Out4 = 1 And Out5 = 1 And Out6 = 1 Then
                                    Call Me.Winner()
                                Else
                                    If S2 > S1 And S2 > S3 And Out4 = 1 And Out5 = 1 And Out6 = 1 Then
                                        Call Me.Winner()
                                    End If
                                End If
                            End If

                        End If

                    End If

                End If
            End If


        End If
    End Sub

    Public Sub lblScore4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblScore4.TextChanged
        Call Me.Rank()
        If Me.lblPlayersTurn.Text = "Hra končí." Then
        Else
            If S4 >= 10000 Then
                LastTurn = 1
                lblWinner.Visible = True
            End If
            If Me.LastTurn = 1 Then
                If Me.PlayerNumber = 4 Then
                    ' Seat 4 is last. If all six pairwise tests among S1 to S4 find different
                    ' totals, Winner settles the game directly.
                    If S1 <> S2 And S1 <> S3 And S1 <> S4 And S2 <> S3 And S2 <> S4 And S3 <> S4 Then
                        Call Me.Winner()
                    Else
                        If R4 = 1 Then
                            ' When R4 is 1, each earlier seat that S4 beats is marked out. Any
                            ' total equal to S4 leads to TiedGame; otherwise, beating all three
                            ' earlier seats leads to Winner.
                            If S4 > S1 Then
                                Out1 = 1
                            End If
                            If S4 > S2 Then
                                Out2 = 1
                            End If
                            If S4 > S3 Then
                                Out3 = 1
                            End If
                            If S4 = S1 Or S4 = S2 Or S4 = S3 Then
                                Call Me.TiedGame()

                            Else
                                If S4 > S1 And S4 > S2 And S4 > S3 Then
                                    Call Me.Winner()
                                End If
                            End If
                        Else
                            If R4 > 1 Then
                                ' The Not() is true when no two of seats 1 to 3 share a top total.
                                ' Example: S1 = S2 = 10300, S3 = 9900 and S4 = 9500. Here S1 = S2
                                ' and S1 >= S3, so Winner is skipped, the next test holds, seat 4
                                ' is marked out and TiedGame runs.
                                If Not ((S1 = S2 And S1 >= S3) Or (S1 = S3 And S1 >= S2) Or (S2 = S3 And S2 >= S1)) Then
                                    Call Me.Winner()
                                Else
                                    If S1 = S2 And S4 < S1 Then
                                        Out4 = 1
                                        Call Me.TiedGame()
                                    Else
                                        If S1 = S3 And S4 < S1 Then
                                            Out4 = 1
                                            Call Me.TiedGame()
                                        Else
                                            If S2 = S3 And S4 < S2 Then
                                                Out4 = 1
                                                Call Me.TiedGame()
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If

                Else
                    If Me.PlayerNumber > 4 Then
                        ' With seats after seat 4, the R4 = 1 branch mirrors seat 3's: it sets out
                        ' flags, names a leader, calls Winner once seats 5 and 6 are out, and
                        ' shows T on an equal total.
                        If R4 = 1 Then
                            If S4 > S1 Then
                                Out1 = 1
                            End If
                            If S4 > S2 Then
                                Out2 = 1
                            End If
                            If S4 > S3 Then
                                Out3 = 1
                            End If
                            If S4 > S1 And S4 > S2 And S4 > S3 And S4 > S5 And S4 > S6 Then
                                lblWinner.Text = Me.lblPlayer4.Text & L
                            End If
                            If S4 > S1 And S4 > S2 And S4 > S3 And Out5 = 1 And Out6 = 1 Then
                                Call Me.Winner()
                            Else
                                If S4 = S1 Or S4 = S2 Or S4 = S3 Then
                                    lblWinner.Text = T
                                End If
                            End If
                        End If

                        If R4 > 1 Then
                            ' When R4 is above 1, seat 4 drops out. Winner runs when one of seats
                            ' 1 to 3 strictly beats the other three and seat 4, and seats 5 and 6
                            ' are out.
                            Out4 = 1
                            If S1 > S2 And S1 > S3 And S1 > S4 And Out5 = 1 And Out6 = 1 Then
                                Call Me.Winner()
                            Else
                                If S2 > S1 And S2 > S3 And S2 > S4 And Out5 = 1 And Out6 = 1 Then
                                    Call Me.Winner()
                                Else
                                    If S3 > S1 And S3 > S2 And S3 > S4 And Out5 = 1 And Out6 = 1 Then
                                        Call Me.Winner()
                                    End If
                                End If
                            End If
                        End If
                    End If

                End If
            End If
        End If

    End Sub

    Public Sub lblScore5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblScore5.TextChanged
        Call Me.Rank()
        If Me.lblPlayersTurn.Text = "Hra končí." Then
        Else
            If S5 >= 10000 Then
                LastTurn = 1
                lblWinner.Visible = True
            End If
            If Me.LastTurn = 1 Then
                If Me.PlayerNumber = 5 Then
                    ' Seat 5 is last. If all ten pairs among S1 to S5 differ, Winner settles the
                    ' game directly.
                    If S1 <> S2 And S1 <> S3 And S1 <> S4 And S1 <> S5 And S2 <> S3 _
                    And S2 <> S4 And S2 <> S5 And S3 <> S4 And S3 <> S5 And S4 <> S5 Then
                        Call Me.Winner()
                    Else
                        If R5 = 1 Then
                            ' When R5 is 1, any earlier total equal to S5 leads to TiedGame.
                            ' Otherwise, S5 beating all four earlier totals leads to Winner.
                            If S5 = S1 Or S5 = S2 Or S5 = S3 Or S5 = S4 Then

                                Call Me.TiedGame()
                            Else
                                If S5 > S1 And S5 > S2 And S5 > S3 And S5 > S4 Then
                                    Call Me.Winner()
                                End If
                            End If
                        Else
                            If R5 > 1 Then
                                ' When R5 is above 1, any equal pair among S1 to S4 leads to
                                ' TiedGame. When no pair is equal, S1 <> S2 already holds, so the
                                ' Winner call below is reached in every such case.
                                If S1 = S2 Or S1 = S3 Or S1 = S4 Or S2 = S3 Or S2 = S4 Or S3 = S4 Then
                                    Call Me.TiedGame()
                                Else
                                    If S1 <> S2 Or S1 <> S3 Or S1 <> S4 Or S2 <> S3 Or S2 <> S4 Then
                                        Call Me.Winner()
                                    End If
                                End If
                            End If
                        End If
                    End If
                Else
                    If Me.PlayerNumber > 5 Then
                        ' With seat 6 still to play, R5 = 1 marks out each earlier seat that S5
                        ' beats and names seat 5 if it leads everyone. Winner runs only if seat 6
                        ' is already out; an equal earlier total shows T.
                        If R5 = 1 Then
                            If S5 > S1 Then
                                Out1 = 1
                            End If
                            If S5 > S2 Then
                                Out2 = 1
                            End If
                            If S5 > S3 Then
                                Out3 = 1
                            End If
                            If S5 > S4 Then
                                Out4 = 1
                            End If
                            If S5 > S1 And S5 > S2 And S5 > S3 And S5 > S4 And S5 > S6 Then
                                lblWinner.Text = Me.lblPlayer5.Text & L
                            End If
                            If S5 > S1 And S5 > S2 And S5 > S3 And S5 > S4 And Out6 = 1 Then
                                Call Me.Winner()

                            Else
                                If S5 = S1 Or S5 = S2 Or S5 = S3 Or S5 = S4 Then
                                    lblWinner.Text = T
                                End If
                            End If
                        Else
                            If R5 > 1 Then
                                ' When R5 is above 1, seat 5 drops out. Winner runs when one of
                                ' seats 1 to 4 strictly beats the other four and seat 6 is out.
                                Out5 = 1
                                If S1 > S2 And S1 > S3 And S1 > S4 And S1 > S5 And Out6 = 1 Then
                                    Call Me.Winner()


                                Else
                                    If S2 > S1 And S2 > S3 And S2 > S4 And S2 > S5 And Out6 = 1 Then
                                        Call Me.Winner()
                                    Else
                                        If S3 > S1 And S3 > S2 And S3 > S4 And S3 > S5 And Out6 = 1 Then
                                            Call Me.Winner()

                                        Else
                                            If S4 > S1 And S4 > S2 And S4 > S3 And S4 > S5 And Out6 = 1 Then
                                                Call Me.Winner()
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If

                End If
            End If
        End If

    End Sub

    Public Sub lblScore6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblScore6.TextChanged

        Call Me.Rank()
        If Me.lblPlayersTurn.Text = "Hra končí." Then
        Else
            If S6 >= 10000 Then
                LastTurn = 1
                lblWinner.Visible = True
            End If
            If Me.LastTurn = 1 Then
                If Me.PlayerNumber = 6 Then
                    ' Seat 6 is last. Fifteen pairwise tests check that all six totals differ; if
                    ' so, Winner settles the game directly.
                    If S1 <> S2 And S1 <> S3 And S1 <> S4 And S1 <> S5 And S1 <> S6 And S2 <> S3 _
                    And S2 <> S4 And S2 <> S5 And S2 <> S6 And S3 <> S4 And S3 <> S5 And S3 <> S6 _
                    And S4 <> S5 And S4 <> S6 And S5 <> S6 Then
                        Call Me.Winner()
                    Else
                        If R6 = 1 Then
                            ' When R6 is 1 and S6 beats everyone, Winner runs. Otherwise each seat
                            ' that S6 beats is marked out, and an equal total shows T; neither
                            ' Winner nor TiedGame is called on that path.
                            If S6 > S1 And S6 > S2 And S6 > S3 And S6 > S4 And S6 > S5 Then
                                Call Me.Winner()
                            Else
                                If S6 > S1 Then
                                    Out1 = 1
                                End If
                                If S6 > S2 Then
                                    Out2 = 1
                                End If
                                If S6 > S3 Then
                                    Out3 = 1
                                End If
                                If S6 > S4 Then
                                    Out4 = 1
                                End If
                                If S6 > S5 Then
                                    Out5 = 1
                                End If
                                If S6 = S1 Or S6 = S2 Or S6 = S3 Or S6 = S4 Or S6 = S5 Then
                                    lblWinner.Text = T

                                End If
                            End If
                        Else
                            If R6 > 1 Then
                                ' When R6 is above 1, seat 6 drops out. Winner runs when one of
                                ' seats 1 to 5 strictly beats the other four, for example S3 =
                                ' 10400 against 10100, 9800, 9000 and 8700. With no strict leader,
                                ' nothing further happens here.
                                Out6 = 1

                                If S1 > S2 And S1 > S3 And S1 > S4 And S1 > S5 Then
                                    Call Me.Winner()


                                Else
                                    If S2 > S1 And S2 > S3 And S2 > S4 And S2 > S5 Then
                                        Call Me.Winner()
                                    Else
                                        If S3 > S1 And S3 > S2 And S3 > S4 And S3 > S5 Then
                                            Call Me.Winner()

                                        Else
                                            If S4 > S1 And S4 > S2 And S4 > S3 And S4 > S5 Then
                                                Call Me.Winner()
                                            Else
                                                If S5 > S1 And S5 > S2 And S5 > S3 And S5 > S4 Then
                                                    Call Me.Winner()
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    Public Sub NewGame()
        ' The game counter G goes up by one and is shown in lblGame. From the second game on, the
        ' eight option menus are disabled, so their choices stay as they were for the first game.
        G = G + 1
        lblGame.Text = G
        lblWinner.Visible = False
        If G > 1 Then
            Me.ThousandMenu.Enabled = False
            Me.HundredMenu.Enabled = False
            Me.OneMenu.Enabled = False
            Me.TwoMenu.Enabled = False
            Me.ThreeMenu.Enabled = False
            Me.FourMenu.Enabled = False
            Me.FiveMenu.Enabled = False
            Me.SixMenu.Enabled = False
        End If

        ' LastTurn returns to 0 first, so the score labels cleared here only re-rank and settle
        ' no unfinished final round.
        LastTurn = 0
        Call Me.ClearScores()
        ' Turn order, Tie and every Out flag are reset so IncrementPlayerTie skips nobody. Seat 1
        ' is then activated before ResetTurn runs.
        Me.CurrentTurn = 1
        Tie = 0
        Out1 = 0
        Out2 = 0
        Out3 = 0
        Out4 = 0
        Out5 = 0
        Out6 = 0
        Call Me.ActivatePlayer(1)
        Call Me.ResetTurn()


    End Sub


End Class

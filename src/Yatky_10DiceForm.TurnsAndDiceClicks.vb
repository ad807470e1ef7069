' Drives turns and dice state for the form with five white and five red dice, all through
' form-level fields. IncrementPlayer and IncrementPlayerTie move CurrentTurn and pass it to
' ActivatePlayer. InitImages blanks the dice and reopens the keep boxes for a new turn, while Keep
' checks every box and only then calls AnalyzeCheckBoxes. Any score label change reruns Rank, Hand
' orders S1 to S6 into Hand1 to Hand6 by the R values, and NewGame resets all of it with player 1
' to move. A click on a white die is routed to its keep box.
Partial Public Class Yatky_10DiceForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Moves to the next player with no skipping and wraps after PlayerNumber: with PlayerNumber 3,
    ''' turn 2 becomes 3 and turn 3 becomes 1.
    ''' </summary>
    Sub IncrementPlayer()
        If CurrentTurn = PlayerNumber Then
            CurrentTurn = 1
        Else
            CurrentTurn += 1
        End If
        ' Each case passes its own number to ActivatePlayer, so a CurrentTurn outside 1 to 6
        ' activates no one.
        Select Case CurrentTurn
            Case 1
                ActivatePlayer(1)
            Case 2
                ActivatePlayer(2)
            Case 3
                ActivatePlayer(3)
            Case 4
                ActivatePlayer(4)
            Case 5
                ActivatePlayer(5)
            Case 6
                ActivatePlayer(6)
        End Select
    End Sub

    ''' <summary>
    ''' Advances like IncrementPlayer, then moves past players whose Out flag is 1. If it lands on a
    ''' flagged player 6, it falls back to a low-numbered player.
    ''' </summary>
    Sub IncrementPlayerTie()
        If CurrentTurn = PlayerNumber Then
            CurrentTurn = 1
        Else
            CurrentTurn += 1
        End If
        ' The tests run in sequence and each sees the result of the one before, so flagged players
        ' in a row are all skipped: with Out1 = 1 and Out2 = 1, a landing on 1 goes through 2 to
        ' 3.
        If CurrentTurn = 1 And Out1 = 1 Then
            CurrentTurn = 2
        End If
        If CurrentTurn = 2 And Out2 = 1 Then
            CurrentTurn = 3
        End If
        If CurrentTurn = 3 And Out3 = 1 Then
            CurrentTurn = 4
        End If
        If CurrentTurn = 4 And Out4 = 1 Then
            CurrentTurn = 5
        End If
        If CurrentTurn = 5 And Out5 = 1 Then
            CurrentTurn = 6
        End If
        ' From a flagged 6 it searches again from player 1, and later tests overwrite earlier
        ' ones. It ends on the first of players 1 to 4 with a clear flag, or on 5 once Out1 to
        ' Out4 are all 1, without reading Out5. For example, Out1 = 1, Out2 = 1 and Out3 = 0 give
        ' 3.
        If CurrentTurn = 6 And Out6 = 1 Then
            If Out1 = 0 Then
                CurrentTurn = 1
            End If
            If Out1 = 1 Then
                CurrentTurn = 2
            End If
            If Out1 = 1 And Out2 = 1 Then
                CurrentTurn = 3
            End If
            If Out1 = 1 And Out2 = 1 And Out3 = 1 Then
                CurrentTurn = 4
            End If
            If Out1 = 1 And Out2 = 1 And Out3 = 1 And Out4 = 1 Then
                CurrentTurn = 5
            End If
        End If
        Select Case CurrentTurn
            Case 1
                ActivatePlayer(1)
            Case 2
                ActivatePlayer(2)
            Case 3
                ActivatePlayer(3)
            Case 4
                ActivatePlayer(4)
            Case 5
                ActivatePlayer(5)
            Case 6
                ActivatePlayer(6)
        End Select
    End Sub

    ''' <summary>
    ''' Puts the turn back to its starting point: counters and both rolled-dice strings cleared, all
    ''' ten dice on their blank faces, and every keep box unchecked and enabled again.
    ''' </summary>
    Private Sub InitImages()

        ' ClickFlag stays 1 through the code-driven Checked and Enabled changes below, which can
        ' raise the boxes' change events, and is set back to 0 as the last step.
        ClickFlag = 1

        DiceMatched = 0

        DiceRolled = ""

        DiceRolledRed = ""

        DiceCount = 0

        imgDice1.Image = My.Resources.Dice0
        imgDice2.Image = My.Resources.Dice0
        imgDice3.Image = My.Resources.Dice0
        imgDice4.Image = My.Resources.Dice0
        imgDice5.Image = My.Resources.Dice0

        imgDice1Red.Image = My.Resources.Dice0red
        imgDice2Red.Image = My.Resources.Dice0red
        imgDice3Red.Image = My.Resources.Dice0red
        imgDice4Red.Image = My.Resources.Dice0red
        imgDice5Red.Image = My.Resources.Dice0red

        chkKeep1.Checked = False
        chkKeep2.Checked = False
        chkKeep3.Checked = False
        chkKeep4.Checked = False
        chkKeep5.Checked = False

        chkKeep1.Enabled = True
        chkKeep2.Enabled = True
        chkKeep3.Enabled = True
        chkKeep4.Enabled = True
        chkKeep5.Enabled = True

        ClickFlag = 0
    End Sub

    ''' <summary>
    ''' Keeps every die at once: each unchecked box is checked and disabled, while a box the player
    ''' had already checked stays enabled.
    ''' </summary>
    Public Sub Keep()
        If Sound = 1 Then
            ' Background mode returns at once, so the boxes change while the sound plays.
            My.Computer.Audio.Play(My.Resources.pop, AudioPlayMode.Background)
        End If
        ClickFlag = 1

        For i = 1 To 5
            Select Case i
                Case 1
                    If chkKeep1.Checked = False Then
                        chkKeep1.Checked = True
                        chkKeep1.Enabled = False
                    End If
                Case 2
                    If chkKeep2.Checked = False Then
                        chkKeep2.Checked = True
                        chkKeep2.Enabled = False
                    End If
                Case 3
                    If chkKeep3.Checked = False Then
                        chkKeep3.Checked = True
                        chkKeep3.Enabled = False
                    End If
                Case 4
                    If chkKeep4.Checked = False Then
                        chkKeep4.Checked = True
                        chkKeep4.Enabled = False
                    End If
                Case 5
                    If chkKeep5.Checked = False Then
                        chkKeep5.Checked = True
                        chkKeep5.Enabled = False
                    End If
            End Select
        Next

        ClickFlag = 0

        btnKeep.Enabled = False

        ' AnalyzeCheckBoxes runs only after all five boxes are checked, and KeepFlag is set only
        ' after it returns.
        AnalyzeCheckBoxes()

        KeepFlag = 1
    End Sub

    ''' <summary>
    ''' TextChanged also fires for text set from code, so every score update reruns Rank, once per
    ''' label that changes.
    ''' </summary>
    Sub lblScore1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblScore1.TextChanged
        Rank()
    End Sub

    Sub lblScore2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblScore2.TextChanged
        Rank()
    End Sub

    Sub lblScore3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblScore3.TextChanged
        Rank()

    End Sub

    Sub lblScore4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblScore4.TextChanged
        Rank()

    End Sub

    Sub lblScore5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblScore5.TextChanged
        Rank()

    End Sub

    Sub lblScore6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblScore6.TextChanged
        Rank()

    End Sub

    ''' <summary>
    ''' Starts the next game on the same form: G counts it and the count is shown, turn, score and
    ''' table state are cleared, and player 1 gets the first move.
    ''' </summary>
    Public Sub NewGame()

        G = G + 1

        lblGame.Text = G

        ' Hand paints lblWinner red on a tie, and a new game restores green.
        lblWinner.ForeColor = Color.Green

        ResetTurn()

        ClearScores()

        ' All twelve fields, Score11 to Score62, begin the game at zero.
        Score11 = 0
        Score12 = 0
        Score21 = 0
        Score22 = 0
        Score31 = 0
        Score32 = 0
        Score41 = 0
        Score42 = 0
        Score51 = 0
        Score52 = 0
        Score61 = 0
        Score62 = 0

        CurrentTurn = 1
        ActivatePlayer(1)

        LastTurn = 0

        ClearTable()

        ' All fifteen buttons, Button1 to Button9 and btn1 to btn6, start the game disabled.
        Button1.Enabled = False
        btn1.Enabled = False
        Button2.Enabled = False
        btn2.Enabled = False
        Button3.Enabled = False
        btn3.Enabled = False
        Button4.Enabled = False
        btn4.Enabled = False
        Button5.Enabled = False
        btn5.Enabled = False
        Button6.Enabled = False
        btn6.Enabled = False
        Button7.Enabled = False
        Button8.Enabled = False
        Button9.Enabled = False

    End Sub

    ''' <summary>
    ''' Counts the players whose R value is 1 to flag a tie. It then copies each player's S value
    ''' into the Hand slot named by that player's R value, and the matching name label into the same
    ''' Hname slot.
    ''' </summary>
    Sub Hand()
        '******************************* Tie Logic ***************************************

        Tie = 0
        If R1 = 1 Then Tie = Tie + 1
        If R2 = 1 Then Tie = Tie + 1
        If R3 = 1 Then Tie = Tie + 1
        If R4 = 1 Then Tie = Tie + 1
        If R5 = 1 Then Tie = Tie + 1
        If R6 = 1 Then Tie = Tie + 1
        ' Tie above 1 means two or more players share the value 1, so lblWinner turns red and
        ' shows T. A single holder leaves the label untouched.
        If Tie > 1 Then
            lblWinner.ForeColor = Color.Red
            lblWinner.Text = T
        End If

        '*********************************************************************************

        If R1 = 1 Then Hand1 = S1 : Hname1 = lblPlayer1.Text
        ' Lines run top to bottom, so when players share an R value the later one keeps the slot:
        ' R2 = 1 and R5 = 1 end with Hand1 = S5 and Hname1 from lblPlayer5. A value that no player
        ' holds keeps its slot from the previous call.
        If R2 = 1 Then Hand1 = S2 : Hname1 = lblPlayer2.Text
        If R3 = 1 Then Hand1 = S3 : Hname1 = lblPlayer3.Text
        If R4 = 1 Then Hand1 = S4 : Hname1 = lblPlayer4.Text
        If R5 = 1 Then Hand1 = S5 : Hname1 = lblPlayer5.Text
        If R6 = 1 Then Hand1 = S6 : Hname1 = lblPlayer6.Text
        If R1 = 2 Then Hand2 = S1 : Hname2 = lblPlayer1.Text
        If R2 = 2 Then Hand2 = S2 : Hname2 = lblPlayer2.Text
        If R3 = 2 Then Hand2 = S3 : Hname2 = lblPlayer3.Text
        If R4 = 2 Then Hand2 = S4 : Hname2 = lblPlayer4.Text
        If R5 = 2 Then Hand2 = S5 : Hname2 = lblPlayer5.Text
        If R6 = 2 Then Hand2 = S6 : Hname2 = lblPlayer6.Text
        If R1 = 3 Then Hand3 = S1 : Hname3 = lblPlayer1.Text
        If R2 = 3 Then Hand3 = S2 : Hname3 = lblPlayer2.Text
        If R3 = 3 Then Hand3 = S3 : Hname3 = lblPlayer3.Text
        If R4 = 3 Then Hand3 = S4 : Hname3 = lblPlayer4.Text
        If R5 = 3 Then Hand3 = S5 : Hname3 = lblPlayer5.Text
        If R6 = 3 Then Hand3 = S6 : Hname3 = lblPlayer6.Text
        If R1 = 4 Then Hand4 = S1 : Hname4 = lblPlayer1.Text
        If R2 = 4 Then Hand4 = S2 : Hname4 = lblPlayer2.Text
        If R3 = 4 Then Hand4 = S3 : Hname4 = lblPlayer3.Text
        If R4 = 4 Then Hand4 = S4 : Hname4 = lblPlayer4.Text
        If R5 = 4 Then Hand4 = S5 : Hname4 = lblPlayer5.Text
        If R6 = 4 Then Hand4 = S6 : Hname4 = lblPlayer6.Text
        If R1 = 5 Then Hand5 = S1 : Hname5 = lblPlayer1.Text
        If R2 = 5 Then Hand5 = S2 : Hname5 = lblPlayer2.Text
        If R3 = 5 Then Hand5 = S3 : Hname5 = lblPlayer3.Text
        If R4 = 5 Then Hand5 = S4 : Hname5 = lblPlayer4.Text
        If R5 = 5 Then Hand5 = S5 : Hname5 = lblPlayer5.Text
        If R6 = 5 Then Hand5 = S6 : Hname5 = lblPlayer6.Text
        If R1 = 6 Then Hand6 = S1 : Hname6 = lblPlayer1.Text
        If R2 = 6 Then Hand6 = S2 : Hname6 = lblPlayer2.Text
        If R3 = 6 Then Hand6 = S3 : Hname6 = lblPlayer3.Text
        If R4 = 6 Then Hand6 = S4 : Hname6 = lblPlayer4.Text
        If R5 = 6 Then Hand6 = S5 : Hname6 = lblPlayer5.Text
        If R6 = 6 Then Hand6 = S6 : Hname6 = lblPlayer6.Text


    End Sub

    ''' <summary>
    ''' Clicking a white die does what a click on its keep box does, while that box is enabled.
    ''' Setting Checked from code raises no Click, so the box's handler is called here.
    ''' </summary>
    Sub imgDice1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles imgDice1.Click
        ' Only an enabled box reacts, so a die whose box Keep has locked ignores clicks. The
        ' toggle comes first so that chkKeep1_Click sees the new state.
        If chkKeep1.Enabled Then
            chkKeep1.Checked = Not chkKeep1.Checked
            chkKeep1_Click(chkKeep1, e)
        End If
    End Sub

    ''' <summary>
    ''' Dice 2 to 5 repeat this, each with its own keep box.
    ''' </summary>
    Sub imgDice2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles imgDice2.Click
        If chkKeep2.Enabled Then
            chkKeep2.Checked = Not chkKeep2.Checked
            chkKeep2_Click(chkKeep2, e)
        End If
    End Sub

    Sub imgDice3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles imgDice3.Click
        If chkKeep3.Enabled Then
            chkKeep3.Checked = Not chkKeep3.Checked
            chkKeep3_Click(chkKeep3, e)
        End If
    End Sub

    Sub imgDice4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles imgDice4.Click
        If chkKeep4.Enabled Then
            chkKeep4.Checked = Not chkKeep4.Checked
            chkKeep4_Click(chkKeep4, e)
        End If
    End Sub

    Sub imgDice5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles imgDice5.Click
        If chkKeep5.Enabled Then
            chkKeep5.Checked = Not chkKeep5.Checked
            chkKeep5_Click(chkKeep5, e)
        End If
    End Sub

End Class

' Runs the turn flow of the twelve-dice form. A click on the fourth, fifth or sixth die image
' drops that die: it clears both its values and its two images, locks every die image and calls
' CheckHand so the player can enter points. Keep checks and locks each unchecked keep box, and
' InitImages resets the dice and boxes for a new roll. IncrementPlayer and IncrementPlayerTie move
' CurrentTurn on and call ActivatePlayer. NewGame resets scores and table for player 1, and each
' score label change calls Rank. ClickFlag is 1 while keep boxes are changed from code and 0
' afterwards.
Partial Public Class Yatky_12DiceForm
    Inherits System.Windows.Forms.Form

    Sub imgDice4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgDice4.Click
        ' Drop runs before this die's state is cleared. The die's own value and its paired value
        ' (Dice4 with Dice10) are then set to 0, and both images are blanked.
        Drop()
        chkKeep4.Checked = False
        imgDice4.Image = My.Resources.Dice0
        imgDice4Red.Image = My.Resources.Dice0red
        Dice4 = 0
        Dice10 = 0
        ' All six die images are locked, so no further die can be dropped until something else
        ' enables them again.
        imgDice1.Enabled = False
        imgDice2.Enabled = False
        imgDice3.Enabled = False
        imgDice4.Enabled = False
        imgDice5.Enabled = False
        imgDice6.Enabled = False
        lblPlayersTurn.Text = "Zapiš své body."
        lblWinner.Text = "Klikni na tlačítko (1-6) nebo (1-9)."
        CheckHand()
    End Sub

    ''' <summary>
    ''' Same steps as the fourth die, applied to Dice5 and its pair Dice11.
    ''' </summary>
    Sub imgDice5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgDice5.Click
        Drop()
        chkKeep5.Checked = False
        imgDice5.Image = My.Resources.Dice0
        imgDice5Red.Image = My.Resources.Dice0red
        Dice5 = 0
        Dice11 = 0
        imgDice1.Enabled = False
        imgDice2.Enabled = False
        imgDice3.Enabled = False
        imgDice4.Enabled = False
        imgDice5.Enabled = False
        imgDice6.Enabled = False
        lblPlayersTurn.Text = "Zapiš své body."
        lblWinner.Text = "Klikni na tlačítko (1-6) nebo (1-9)."
        CheckHand()
    End Sub

    ''' <summary>
    ''' Same steps as the fourth die, applied to Dice6 and its pair Dice12.
    ''' </summary>
    Sub imgDice6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgDice6.Click
        Drop()
        chkKeep6.Checked = False
        imgDice6.Image = My.Resources.Dice0
        imgDice6Red.Image = My.Resources.Dice0red
        Dice6 = 0
        Dice12 = 0
        imgDice1.Enabled = False
        imgDice2.Enabled = False
        imgDice3.Enabled = False
        imgDice4.Enabled = False
        imgDice5.Enabled = False
        imgDice6.Enabled = False
        lblPlayersTurn.Text = "Zapiš své body."
        lblWinner.Text = "Klikni na tlačítko (1-6) nebo (1-9)."
        CheckHand()
    End Sub

    Sub IncrementPlayer()
        ' Wraps round after the last seated player. For example, with PlayerNumber 4 and
        ' CurrentTurn 4 the turn goes back to 1. A CurrentTurn outside 1 to 6 matches no case, so
        ' no player is activated.
        If CurrentTurn = PlayerNumber Then
            CurrentTurn = 1
        Else
            CurrentTurn += 1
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

    Sub IncrementPlayerTie()
        If CurrentTurn = PlayerNumber Then
            CurrentTurn = 1
        Else
            CurrentTurn += 1
        End If
        ' These checks run in order from 1 to 5, so a run of players whose Out flag is 1 is
        ' skipped in one pass. For example, with Out2 and Out3 set, a move to 2 goes on to 3 and
        ' then to 4.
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
        ' If the run reaches player 6 and that player is out, the turn wraps to the lowest player
        ' from 1 to 5 who is not out. Each later check overwrites the earlier ones. For example,
        ' with Out1 = 1 and Out2 = 0 the result is 2; with Out1 to Out3 all set it is 4.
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

    Private Sub InitImages()

        ' ClickFlag stays at 1 for the whole reset and drops back to 0 only after every keep box
        ' has been unchecked and re-enabled.
        ClickFlag = 1

        ' Match count, rolled-value strings and the dice counter start empty for the next roll.
        DiceMatched = 0

        DiceRolled = ""

        DiceRolledRed = ""

        DiceCount = 0

        imgDice1.Image = My.Resources.Dice0
        imgDice2.Image = My.Resources.Dice0
        imgDice3.Image = My.Resources.Dice0
        imgDice4.Image = My.Resources.Dice0
        imgDice5.Image = My.Resources.Dice0
        imgDice6.Image = My.Resources.Dice0

        imgDice1Red.Image = My.Resources.Dice0red
        imgDice2Red.Image = My.Resources.Dice0red
        imgDice3Red.Image = My.Resources.Dice0red
        imgDice4Red.Image = My.Resources.Dice0red
        imgDice5Red.Image = My.Resources.Dice0red
        imgDice6Red.Image = My.Resources.Dice0red

        chkKeep1.Checked = False
        chkKeep2.Checked = False
        chkKeep3.Checked = False
        chkKeep4.Checked = False
        chkKeep5.Checked = False
        chkKeep6.Checked = False

        ' Every keep box is enabled again, undoing the locks that Keep puts on boxes.
        chkKeep1.Enabled = True
        chkKeep2.Enabled = True
        chkKeep3.Enabled = True
        chkKeep4.Enabled = True
        chkKeep5.Enabled = True
        chkKeep6.Enabled = True

        ClickFlag = 0
    End Sub

    Public Sub Keep()
        If Sound = 1 Then
            My.Computer.Audio.Play(My.Resources.pop, AudioPlayMode.Background)
        End If
        ClickFlag = 1

        ' Only boxes that are still unchecked are checked and disabled. A box the player had
        ' already checked stays enabled.
        For i = 1 To 6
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
                Case 6
                    If chkKeep6.Checked = False Then
                        chkKeep6.Checked = True
                        chkKeep6.Enabled = False
                    End If
            End Select
        Next

        ClickFlag = 0

        ' btnKeep is disabled before AnalyzeCheckBoxes runs, and KeepFlag is set to 1 only after
        ' that call returns.
        btnKeep.Enabled = False

        AnalyzeCheckBoxes()

        KeepFlag = 1
    End Sub

    Sub lblScore1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblScore1.TextChanged
        ' Any change to a score label's text re-runs Rank, so every score written to these labels
        ' re-ranks the players straight away.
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

    Public Sub NewGame()

        ' The game counter goes up by one each time and is shown in lblGame through an implicit
        ' conversion to text.
        G = G + 1

        lblGame.Text = G

        lblWinner.ForeColor = Color.Green

        ' ResetTurn and ClearScores run before the twelve score fields are zeroed.
        ResetTurn()

        ClearScores()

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

        ' CurrentTurn is set together with ActivatePlayer so that the counter and the active
        ' player both point to player 1.
        CurrentTurn = 1
        ActivatePlayer(1)

        LastTurn = 0

        ClearTable()

        ' All nine Button controls and all six btn controls are disabled, so no points can be
        ' entered until a roll enables them.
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

End Class

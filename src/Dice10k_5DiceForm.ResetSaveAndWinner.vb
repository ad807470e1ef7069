' Resets, saves and finishes a dice game on a form for up to six players. ResetGame restores
' menus, names, cash labels, counters and the player count, and ResetTurn clears only the per-turn
' fields. TiedGame and Winner both write into lblWinner: TiedGame then starts a fresh turn, while
' Winner ends the game and calls Cash. SetPlayerNumber decides which of the six player slots are
' visible, and SaveGame copies the displayed names and cash into My.Settings. The name text boxes
' copy their text into the matching player labels, and the first one also makes rolling possible.
Partial Public Class Dice10k_5DiceForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Steps run in a fixed order: menus and names first, then cash, then ClearScores and
    ''' ResetTurn, and finally the counters, the winner label, the Roll button and the player count.
    ''' </summary>
    Public Sub ResetGame()
        ' All eight menu items are enabled again, so whatever was locked during the previous game
        ' can be chosen before the new one starts.
        Me.ThousandMenu.Enabled = True
        Me.HundredMenu.Enabled = True
        Me.OneMenu.Enabled = True
        Me.TwoMenu.Enabled = True
        Me.ThreeMenu.Enabled = True
        Me.FourMenu.Enabled = True
        Me.FiveMenu.Enabled = True
        Me.SixMenu.Enabled = True

        ' vynulování jmen
        Me.txtName1.Text = ""
        ' Each cash label goes back to green as its name box is cleared, so no colour from the
        ' previous game remains.
        Me.lblCash1.ForeColor = Color.Green
        Me.txtName2.Text = ""
        Me.lblCash2.ForeColor = Color.Green
        Me.txtName3.Text = ""
        Me.lblCash3.ForeColor = Color.Green
        Me.txtName4.Text = ""
        Me.lblCash4.ForeColor = Color.Green
        Me.txtName5.Text = ""
        Me.lblCash5.ForeColor = Color.Green
        Me.txtName6.Text = ""
        Me.lblCash6.ForeColor = Color.Green

        ' vynulování peněz
        Me.C1 = 1000
        Me.lblCash1.Text = C1
        Me.C2 = 1000
        Me.lblCash2.Text = C2
        Me.C3 = 1000
        Me.lblCash3.Text = C3
        Me.C4 = 1000
        Me.lblCash4.Text = C4
        Me.C5 = 1000
        Me.lblCash5.Text = C5
        Me.C6 = 1000
        Me.lblCash6.Text = C6

        Me.ClearScores()

        ' ResetTurn already zeroes TS, MD and LA and clears their labels. Setting them to 0 again
        ' below keeps this method correct even if ResetTurn changes.
        Me.ResetTurn()

        Me.TS = 0

        Me.MD = 0

        Me.LA = 0

        Me.G = 0
        Me.lblGame.Text = G
        Me.lblLostAmount.Text = ""
        Me.lblPlayersTurn.Text = ""
        Me.lblWinner.Text = ""
        Me.lblWinner.Visible = False

        Me.lblPlayersTurn.ForeColor = Color.Green

        ' ResetTurn enabled Roll, so it is switched off again here. Roll returns only when the
        ' first name box changes, through its TextChanged handler. Clearing txtName1 above can
        ' raise that handler too, which is why this line must come after it.
        Me.btnRoll.Enabled = False

        Me.LastTurn = 0

        Me.Tie = 0

        ' These flags are set to 1 by TiedGame. Within this file, only this method sets them back
        ' to 0.
        Me.Out1 = 0
        Me.Out2 = 0
        Me.Out3 = 0
        Me.Out4 = 0
        Me.Out5 = 0
        Me.Out6 = 0

        Me.ClearPlayerCheckmarks()

        ' With a count of 6, all six slots are shown again, matching the SixMenu check below.
        Me.SetPlayerNumber(6) ' reset number of players to 6

        Me.SixMenu.Checked = True
        Me.OnMenu.Checked = True
        Me.OffMenu.Checked = False
        Me.Sound = 1

    End Sub
    ''' <summary>
    ''' Starts a clean turn. Images are reset first, then only Roll is enabled, so Pass and Keep
    ''' stay unavailable until a roll happens.
    ''' </summary>
    Public Sub ResetTurn()
        Me.InitImages()

        Me.btnRoll.Enabled = True
        Me.btnPass.Enabled = False
        Me.btnKeep.Enabled = False
        Me.lblMatchDice.Text = ""
        Me.MD = 0
        Me.lblTotalScore.Text = ""
        Me.TS = 0
        Me.lblLostAmount.Text = ""
        Me.LA = 0

        'Disable Keep checkboxes.
        chkKeep1.Enabled = False
        chkKeep2.Enabled = False
        chkKeep3.Enabled = False
        chkKeep4.Enabled = False
        chkKeep5.Enabled = False

        Me.KeepFlag = 1

    End Sub
    ''' <summary>
    ''' Returns the value of D1 to D5, chosen by dice_column, when that value is 0 to 6. Every case
    ''' returns the value unchanged, so D3 = 5 with column 3 gives 5. A column outside 1 to 5, or a
    ''' die value outside 0 to 6, matches no case and returns the initial 0. For example, column 6
    ''' gives 0.
    ''' </summary>
    Private Function ReturnDiceNumber(ByVal dice_column As Integer) As Integer
        Dim intcol As Integer = 0
        Select Case dice_column
            Case 1
                Select Case Me.D1
                    Case 0
                        intcol = 0
                    Case 1
                        intcol = 1
                    Case 2
                        intcol = 2
                    Case 3
                        intcol = 3
                    Case 4
                        intcol = Me.D1
                    Case 5
                        intcol = Me.D1
                    Case 6
                        intcol = Me.D1
                End Select
            Case 2
                Select Case Me.D2
                    Case 0
                        intcol = 0
                    Case 1
                        intcol = 1
                    Case 2
                        intcol = 2
                    Case 3
                        intcol = 3
                    Case 4
                        intcol = Me.D2
                    Case 5
                        intcol = Me.D2
                    Case 6
                        intcol = Me.D2
                End Select
            Case 3
                Select Case Me.D3
                    Case 0
                        intcol = 0
                    Case 1
                        intcol = 1
                    Case 2
                        intcol = 2
                    Case 3
                        intcol = 3
                    Case 4
                        intcol = Me.D3
                    Case 5
                        intcol = Me.D3
                    Case 6
                        intcol = Me.D3
                End Select
            Case 4
                Select Case Me.D4
                    Case 0
                        intcol = 0
                    Case 1
                        intcol = 1
                    Case 2
                        intcol = 2
                    Case 3
                        intcol = 3
                    Case 4
                        intcol = Me.D4
                    Case 5
                        intcol = Me.D4
                    Case 6
                        intcol = Me.D4
                End Select
            Case 5
                Select Case Me.D5
                    Case 0
                        intcol = 0
                    Case 1
                        intcol = 1
                    Case 2
                        intcol = 2
                    Case 3
                        intcol = 3
                    Case 4
                        intcol = Me.D5
                    Case 5
                        intcol = Me.D5
                    Case 6
                        intcol = Me.D5
                End Select
        End Select

        Return intcol
    End Function
    ''' <summary>
    ''' The field is Shared, so Randomize runs once per process no matter how many instances of this
    ''' form roll.
    ''' </summary>
    Private Shared diceSeeded As Boolean = False
    Public Function RollDice() As Integer

        ' Randomize seeds from the system timer once, on the first roll. Rnd returns a value in
        ' [0, 1), so 6 * Rnd() + 1 lies in [1, 7) and Int truncates it to 1 through 6. For example,
        ' Rnd() = 0.5 gives Int(4.0) = 4, and 0.99 gives Int(6.94) = 6.
        If Not diceSeeded Then Randomize() : diceSeeded = True
        Dim dice As Integer
        ' Int returns a whole number here, so the implicit conversion to Integer does no rounding.
        dice = Int((6 * Rnd()) + 1)
        Return dice

    End Function
    ''' <summary>
    ''' The cash values saved come from the label text rather than the cash fields, so what is
    ''' stored is exactly what is displayed. This method only assigns My.Settings values and does
    ''' not call My.Settings.Save itself.
    ''' </summary>
    Public Sub SaveGame()
        'Saving Game
        My.Settings.D5GameNo = G
        My.Settings.D5PlayerNo = Me.PlayerNumber
        My.Settings.D5Cash = C
        My.Settings.D5Cash1 = lblCash1.Text
        My.Settings.D5Cash2 = lblCash2.Text
        My.Settings.D5Cash3 = lblCash3.Text
        My.Settings.D5Cash4 = lblCash4.Text
        My.Settings.D5Cash5 = lblCash5.Text
        My.Settings.D5Cash6 = lblCash6.Text
        My.Settings.D5Name1 = txtName1.Text
        My.Settings.D5Name2 = txtName2.Text
        My.Settings.D5Name3 = txtName3.Text
        My.Settings.D5Name4 = txtName4.Text
        My.Settings.D5Name5 = txtName5.Text
        My.Settings.D5Name6 = txtName6.Text
    End Sub
    ''' <summary>
    ''' Every control in slots 2 to 6 is hidden first, then slots 2 through count are shown again,
    ''' so no slot is left visible from an earlier, larger count. Slot 1 is never hidden. For
    ''' example, count 4 shows slots 2, 3 and 4 and leaves 5 and 6 hidden. A count outside 1 to 6
    ''' matches no case, so slots 2 to 6 stay hidden, but PlayerNumber still stores that count.
    ''' </summary>
    Public Sub SetPlayerNumber(ByVal count As Integer) ' making sure you have the right number of fields

        Me.PlayerNumber = count
        Me.lblP2.Visible = False
        Me.txtName2.Visible = False
        Me.lblP3.Visible = False
        Me.txtName3.Visible = False
        Me.lblP4.Visible = False
        Me.txtName4.Visible = False
        Me.lblP5.Visible = False
        Me.txtName5.Visible = False
        Me.lblP6.Visible = False
        Me.txtName6.Visible = False
        Me.lblPlayer2.Visible = False
        Me.lblScore2.Visible = False
        Me.lblPlayer3.Visible = False
        Me.lblScore3.Visible = False
        Me.lblPlayer4.Visible = False
        Me.lblScore4.Visible = False
        Me.lblPlayer5.Visible = False
        Me.lblScore5.Visible = False
        Me.lblPlayer6.Visible = False
        Me.lblScore6.Visible = False
        Me.lblCash2.Visible = False
        Me.lblRank2.Visible = False
        Me.lblW2.Visible = False
        Me.lblCash3.Visible = False
        Me.lblRank3.Visible = False
        Me.lblW3.Visible = False
        Me.lblCash4.Visible = False
        Me.lblRank4.Visible = False
        Me.lblW4.Visible = False
        Me.lblCash5.Visible = False
        Me.lblRank5.Visible = False
        Me.lblW5.Visible = False
        Me.lblCash6.Visible = False
        Me.lblRank6.Visible = False
        Me.lblW6.Visible = False

        Select Case count
            ' With a single player, no other slots are shown and the first cash label is blanked.
            Case 1
                Me.lblCash1.Text = ""
            Case 2
                Me.lblP2.Visible = True
                Me.txtName2.Visible = True
                Me.lblPlayer2.Visible = True
                Me.lblScore2.Visible = True
                Me.lblW2.Visible = True
                Me.lblCash2.Visible = True
                Me.lblRank2.Visible = True
            Case 3
                Me.lblP2.Visible = True
                Me.txtName2.Visible = True
                Me.lblP3.Visible = True
                Me.txtName3.Visible = True
                Me.lblPlayer2.Visible = True
                Me.lblScore2.Visible = True
                Me.lblW2.Visible = True
                Me.lblPlayer3.Visible = True
                Me.lblScore3.Visible = True
                Me.lblW3.Visible = True
                Me.lblCash2.Visible = True
                Me.lblRank2.Visible = True
                Me.lblCash3.Visible = True
                Me.lblRank3.Visible = True
            Case 4
                Me.lblP2.Visible = True
                Me.txtName2.Visible = True
                Me.lblP3.Visible = True
                Me.txtName3.Visible = True
                Me.lblP4.Visible = True
                Me.txtName4.Visible = True
                Me.lblPlayer2.Visible = True
                Me.lblScore2.Visible = True
                Me.lblW2.Visible = True
                Me.lblPlayer3.Visible = True
                Me.lblScore3.Visible = True
                Me.lblW3.Visible = True
                Me.lblPlayer4.Visible = True
                Me.lblScore4.Visible = True
                Me.lblW4.Visible = True
                Me.lblCash2.Visible = True
                Me.lblRank2.Visible = True
                Me.lblCash3.Visible = True
                Me.lblRank3.Visible = True
                Me.lblCash4.Visible = True
                Me.lblRank4.Visible = True
            Case 5
                Me.lblP2.Visible = True
                Me.txtName2.Visible = True
                Me.lblP3.Visible = True
                Me.txtName3.Visible = True
                Me.lblP4.Visible = True
                Me.txtName4.Visible = True
                Me.lblP5.Visible = True
                Me.txtName5.Visible = True
                Me.lblPlayer2.Visible = True
                Me.lblScore2.Visible = True
                Me.lblW2.Visible = True
                Me.lblPlayer3.Visible = True
                Me.lblScore3.Visible = True
                Me.lblW3.Visible = True
                Me.lblPlayer4.Visible = True
                Me.lblScore4.Visible = True
                Me.lblW4.Visible = True
                Me.lblPlayer5.Visible = True
                Me.lblScore5.Visible = True
                Me.lblW5.Visible = True
                Me.lblCash2.Visible = True
                Me.lblRank2.Visible = True
                Me.lblCash3.Visible = True
                Me.lblRank3.Visible = True
                Me.lblCash4.Visible = True
                Me.lblRank4.Visible = True
                Me.lblCash5.Visible = True
                Me.lblRank5.Visible = True
            Case 6
                Me.lblP2.Visible = True
                Me.txtName2.Visible = True
                Me.lblP3.Visible = True
                Me.txtName3.Visible = True
                Me.lblP4.Visible = True
                Me.txtName4.Visible = True
                Me.lblP5.Visible = True
                Me.txtName5.Visible = True
                Me.lblP6.Visible = True
                Me.txtName6.Visible = True
                Me.lblPlayer2.Visible = True
                Me.lblScore2.Visible = True
                Me.lblW2.Visible = True
                Me.lblPlayer3.Visible = True
                Me.lblScore3.Visible = True
                Me.lblW3.Visible = True
                Me.lblPlayer4.Visible = True
                Me.lblScore4.Visible = True
                Me.lblW4.Visible = True
                Me.lblPlayer5.Visible = True
                Me.lblScore5.Visible = True
                Me.lblW5.Visible = True
                Me.lblPlayer6.Visible = True
                Me.lblScore6.Visible = True
                Me.lblW6.Visible = True
                Me.lblCash2.Visible = True
                Me.lblRank2.Visible = True
                Me.lblCash3.Visible = True
                Me.lblRank3.Visible = True
                Me.lblCash4.Visible = True
                Me.lblRank4.Visible = True
                Me.lblCash5.Visible = True
                Me.lblRank5.Visible = True
                Me.lblCash6.Visible = True
                Me.lblRank6.Visible = True
        End Select

    End Sub
    ''' <summary>
    ''' Counts the tie, shows T in red in the winner label, and marks the out flag for every slot
    ''' whose S value is below 10000. It then resets the turn and calls IncrementPlayerTie, so the
    ''' out flags are already set when that call runs.
    ''' </summary>
    Public Sub TiedGame()
        Tie = Tie + 1
        Me.lblWinner.Visible = True
        Me.lblWinner.ForeColor = Color.Red
        Me.lblWinner.Text = Me.T
        ' For example, S1 = 9500 sets Out1 to 1, while S2 = 10200 leaves Out2 as it was. A flag is
        ' only ever set here, never cleared.
        If S1 < 10000 Then
            Me.Out1 = 1
        End If
        If S2 < 10000 Then
            Me.Out2 = 1
        End If
        If S3 < 10000 Then
            Me.Out3 = 1
        End If
        If S4 < 10000 Then
            Me.Out4 = 1
        End If
        If S5 < 10000 Then
            Me.Out5 = 1
        End If
        If S6 < 10000 Then
            Me.Out6 = 1
        End If
        Me.ResetTurn()
        Me.IncrementPlayerTie()
    End Sub
    ''' <summary>
    ''' The handler name refers to lblPlayer1 but it is attached to txtName1.TextChanged. Every
    ''' change to the first name enables Roll and rebuilds the turn message from that name. Even an
    ''' empty name does this, so ResetGame must disable Roll after clearing the box.
    ''' </summary>
    Public Sub lblPlayer1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName1.TextChanged
        btnRoll.Enabled = True
        Me.lblPlayer1.Text = txtName1.Text
        lblPlayersTurn.Text = "Hraje " & lblPlayer1.Text & " - Vrhni kostky."
    End Sub
    ''' <summary>
    ''' The remaining name boxes only copy their text into the matching player label and do not
    ''' touch Roll or the turn message.
    ''' </summary>
    Public Sub txtName2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName2.TextChanged
        Me.lblPlayer2.Text = txtName2.Text
    End Sub
    Public Sub txtName3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName3.TextChanged
        Me.lblPlayer3.Text = txtName3.Text
    End Sub
    Public Sub txtName4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName4.TextChanged
        Me.lblPlayer4.Text = txtName4.Text
    End Sub
    Public Sub txtName5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName5.TextChanged
        Me.lblPlayer5.Text = txtName5.Text
    End Sub
    Public Sub txtName6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName6.TextChanged
        Me.lblPlayer6.Text = txtName6.Text
    End Sub
    ''' <summary>
    ''' A slot is announced only when its R value is exactly 1 and all five others are greater than
    ''' 1. Because exactly one R can equal 1 under that rule, at most one case writes the label. For
    ''' example, R values 3, 1, 2, 4, 5, 6 announce slot 2. If two slots share 1, or none has it, no
    ''' case matches and lblWinner keeps its earlier text and visibility.
    ''' </summary>
    Public Sub Winner()
        ' The loop and Select together simply test each of the six slots in turn. Each case checks
        ' the same six R fields, not values that depend on i.
        For i As Integer = 1 To 6
            Select Case i
                Case 1
                    If R1 = 1 And R2 > 1 And R3 > 1 And R4 > 1 And R5 > 1 And R6 > 1 Then
                        Me.lblWinner.Visible = True
                        Me.lblWinner.ForeColor = Color.Red
                        ' The message is the player's label text with W appended directly after
                        ' it.
                        Me.lblWinner.Text = Me.lblPlayer1.Text & Me.W

                    End If
                Case 2
                    If R1 > 1 And R2 = 1 And R3 > 1 And R4 > 1 And R5 > 1 And R6 > 1 Then
                        Me.lblWinner.Visible = True
                        Me.lblWinner.ForeColor = Color.Red
                        Me.lblWinner.Text = Me.lblPlayer2.Text & Me.W
                    End If
                Case 3
                    If R1 > 1 And R2 > 1 And R3 = 1 And R4 > 1 And R5 > 1 And R6 > 1 Then
                        Me.lblWinner.Visible = True
                        Me.lblWinner.ForeColor = Color.Red
                        Me.lblWinner.Text = Me.lblPlayer3.Text & Me.W
                    End If
                Case 4
                    If R1 > 1 And R2 > 1 And R3 > 1 And R4 = 1 And R5 > 1 And R6 > 1 Then
                        Me.lblWinner.Visible = True
                        Me.lblWinner.ForeColor = Color.Red
                        Me.lblWinner.Text = Me.lblPlayer4.Text & Me.W
                    End If
                Case 5
                    If R1 > 1 And R2 > 1 And R3 > 1 And R4 > 1 And R5 = 1 And R6 > 1 Then
                        Me.lblWinner.Visible = True
                        Me.lblWinner.ForeColor = Color.Red
                        Me.lblWinner.Text = Me.lblPlayer5.Text & Me.W
                    End If
                Case 6
                    If R1 > 1 And R2 > 1 And R3 > 1 And R4 > 1 And R5 > 1 And R6 = 1 Then
                        Me.lblWinner.Visible = True
                        Me.lblWinner.ForeColor = Color.Red
                        Me.lblWinner.Text = Me.lblPlayer6.Text & Me.W
                    End If
            End Select


        Next
        ' This line runs after the loop whether or not a winner was found, so the game-over text
        ' and the call to Cash always happen.
        Me.lblPlayersTurn.Text = "Hra končí."
        Me.Cash()
    End Sub
End Class

' Keeps the scorecard form in step with the game for up to six players. It re-enables the category
' buttons whose cells are still blank for the active player, finds three or more matching dice in
' the rolled string and turns them into a score, and wipes the scorecard between games. CheckHand
' picks the player by which lblPlayer label is enabled and calls the matching CheckN routine, so a
' blank cell in that player's column is what marks a category as still open. ClearScores resets
' totals, wins and ranks and calls ClearTable to blank every cell, which re-opens every category
' for the CheckN routines. The keep checkbox handlers share ClickFlag, KeepFlag and the
' Dice1–Dice5 fields with AnalyzeCheckBoxes and ComputeDiceScore, and EndGame reads the Hand
' counters to decide when Winner runs.
Partial Public Class Yatky_5DiceForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only ever turns buttons on: a category already filled for player 3 leaves its button in
    ''' whatever state it had, so disabling has to happen before this runs. btn1–btn6 follow the
    ''' ones-to-sixes cells, and Button1–Button9 follow the nine lower categories in order: pair,
    ''' two pairs, three of a kind, four of a kind, house, small straight, straight, chance and
    ''' yatky.
    ''' </summary>
    Public Sub Check3()

        If lbl3_1.Text = "" Then
            btn1.Enabled = True
        End If

        If lbl3_2.Text = "" Then
            btn2.Enabled = True
        End If

        If lbl3_3.Text = "" Then
            btn3.Enabled = True
        End If

        If lbl3_4.Text = "" Then
            btn4.Enabled = True
        End If

        If lbl3_5.Text = "" Then
            btn5.Enabled = True
        End If

        If lbl3_6.Text = "" Then
            btn6.Enabled = True
        End If

        If lbl3_1pair.Text = "" Then
            Button1.Enabled = True
        End If

        If lbl3_2pairs.Text = "" Then
            Button2.Enabled = True
        End If

        If lbl3_3kind.Text = "" Then
            Button3.Enabled = True
        End If

        If lbl3_4kind.Text = "" Then
            Button4.Enabled = True
        End If

        If lbl3_house.Text = "" Then
            Button5.Enabled = True
        End If

        If lbl3_sstraight.Text = "" Then
            Button6.Enabled = True
        End If

        If lbl3_straight.Text = "" Then
            Button7.Enabled = True
        End If

        If lbl3_chance.Text = "" Then
            Button8.Enabled = True
        End If

        If lbl3_yatky.Text = "" Then
            Button9.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Same rule as Check3, reading player 4's column; the buttons are shared by all players, so
    ''' only the column read changes.
    ''' </summary>
    Public Sub Check4()

        If lbl4_1.Text = "" Then
            btn1.Enabled = True
        End If

        If lbl4_2.Text = "" Then
            btn2.Enabled = True
        End If

        If lbl4_3.Text = "" Then
            btn3.Enabled = True
        End If

        If lbl4_4.Text = "" Then
            btn4.Enabled = True
        End If

        If lbl4_5.Text = "" Then
            btn5.Enabled = True
        End If

        If lbl4_6.Text = "" Then
            btn6.Enabled = True
        End If

        If lbl4_1pair.Text = "" Then
            Button1.Enabled = True
        End If

        If lbl4_2pairs.Text = "" Then
            Button2.Enabled = True
        End If

        If lbl4_3kind.Text = "" Then
            Button3.Enabled = True
        End If

        If lbl4_4kind.Text = "" Then
            Button4.Enabled = True
        End If

        If lbl4_house.Text = "" Then
            Button5.Enabled = True
        End If

        If lbl4_sstraight.Text = "" Then
            Button6.Enabled = True
        End If

        If lbl4_straight.Text = "" Then
            Button7.Enabled = True
        End If

        If lbl4_chance.Text = "" Then
            Button8.Enabled = True
        End If

        If lbl4_yatky.Text = "" Then
            Button9.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Same rule as Check3, reading player 5's column.
    ''' </summary>
    Public Sub Check5()

        If lbl5_1.Text = "" Then
            btn1.Enabled = True
        End If

        If lbl5_2.Text = "" Then
            btn2.Enabled = True
        End If

        If lbl5_3.Text = "" Then
            btn3.Enabled = True
        End If

        If lbl5_4.Text = "" Then
            btn4.Enabled = True
        End If

        If lbl5_5.Text = "" Then
            btn5.Enabled = True
        End If

        If lbl5_6.Text = "" Then
            btn6.Enabled = True
        End If

        If lbl5_1pair.Text = "" Then
            Button1.Enabled = True
        End If

        If lbl5_2pairs.Text = "" Then
            Button2.Enabled = True
        End If

        If lbl5_3kind.Text = "" Then
            Button3.Enabled = True
        End If

        If lbl5_4kind.Text = "" Then
            Button4.Enabled = True
        End If

        If lbl5_house.Text = "" Then
            Button5.Enabled = True
        End If

        If lbl5_sstraight.Text = "" Then
            Button6.Enabled = True
        End If

        If lbl5_straight.Text = "" Then
            Button7.Enabled = True
        End If

        If lbl5_chance.Text = "" Then
            Button8.Enabled = True
        End If

        If lbl5_yatky.Text = "" Then
            Button9.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Same rule as Check3, reading player 6's column.
    ''' </summary>
    Public Sub Check6()

        If lbl6_1.Text = "" Then
            btn1.Enabled = True
        End If

        If lbl6_2.Text = "" Then
            btn2.Enabled = True
        End If

        If lbl6_3.Text = "" Then
            btn3.Enabled = True
        End If

        If lbl6_4.Text = "" Then
            btn4.Enabled = True
        End If

        If lbl6_5.Text = "" Then
            btn5.Enabled = True
        End If

        If lbl6_6.Text = "" Then
            btn6.Enabled = True
        End If

        If lbl6_1pair.Text = "" Then
            Button1.Enabled = True
        End If

        If lbl6_2pairs.Text = "" Then
            Button2.Enabled = True
        End If

        If lbl6_3kind.Text = "" Then
            Button3.Enabled = True
        End If

        If lbl6_4kind.Text = "" Then
            Button4.Enabled = True
        End If

        If lbl6_house.Text = "" Then
            Button5.Enabled = True
        End If

        If lbl6_sstraight.Text = "" Then
            Button6.Enabled = True
        End If

        If lbl6_straight.Text = "" Then
            Button7.Enabled = True
        End If

        If lbl6_chance.Text = "" Then
            Button8.Enabled = True
        End If

        If lbl6_yatky.Text = "" Then
            Button9.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Looks for a face that appears at least three times in DiceRolled and, if one is found,
    ''' passes the face and its count to ComputeDiceScore. Each character of DiceRolled up to
    ''' DiceCount must be a digit, or CInt throws.
    ''' </summary>
    Public Sub CheckForDuplicates()

        Dim WorkDice As Integer
        Dim Dice1 As Integer
        Dim Dice2 As Integer
        Dim x As Integer
        Dim y As Integer
        Dim z As Integer

        Dim K As Integer

        ' Compares each die only with the dice after it, so K counts the current die plus its
        ' later copies.
        For X = 1 To DiceCount

            ' K is reset for every starting position, so after the loop it describes only the last
            ' position checked.
            K = 1
            ' Mid is 1-based, which is why X runs from 1 rather than 0.
            Dice1 = CInt(Mid(DiceRolled, X, 1)) 'get first dice from Diced Rolled string
            For Y = X + 1 To DiceCount

                Dice2 = CInt(Mid(DiceRolled, Y, 1))

                If Dice2 = Dice1 Then
                    ' Z only changes on a match, so it holds the matched face whenever K is above
                    ' 1.
                    Z = Dice1
                    K = K + 1
                End If

            Next Y

            ' Stops at the first face reaching three, so K and Z still describe that face when the
            ' loop ends. For example, "35353" gives Dice1 = 3 with matches at positions 3 and 5,
            ' so K = 3 and the loop exits.
            If K >= 3 Then Exit For

        Next X

        ' If no face repeats three times, the last pass starts at X = DiceCount with an empty
        ' inner loop, so K ends at 1 and no score is computed.
        If K >= 3 Then

            ComputeDiceScore(Z, K)

        End If

    End Sub

    ''' <summary>
    ''' Each enabled player label runs its own check. If more than one is enabled, the button states
    ''' are the union of those players' open categories.
    ''' </summary>
    Public Sub CheckHand()

        If lblPlayer1.Enabled = True Then
            Check1()
        End If

        If lblPlayer2.Enabled = True Then
            Check2()
        End If

        If lblPlayer3.Enabled = True Then
            Check3()
        End If

        If lblPlayer4.Enabled = True Then
            Check4()
        End If

        If lblPlayer5.Enabled = True Then
            Check5()
        End If

        If lblPlayer6.Enabled = True Then
            Check6()
        End If

    End Sub

    ''' <summary>
    ''' While ClickFlag is 1 the click is ignored, so neither KeepFlag nor AnalyzeCheckBoxes is
    ''' touched.
    ''' </summary>
    Sub chkKeep1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKeep1.Click

        If ClickFlag = 1 Then Exit Sub

        Dim Select1 As Integer

        Select Case Select1

            Case 1
                imgDice1.Image = My.Resources.Dice1
                Dice1 = 1

            Case 2
                imgDice1.Image = My.Resources.Dice2
                Dice1 = 2

            Case 3
                imgDice1.Image = My.Resources.Dice3
                Dice1 = 3

            Case 4
                imgDice1.Image = My.Resources.Dice4
                Dice1 = 4

            Case 5
                imgDice1.Image = My.Resources.Dice5
                Dice1 = 5

        End Select

        ' Counts keep clicks across all five boxes. Click fires on both checking and unchecking,
        ' so this is a click count, not a count of checked boxes.
        KeepFlag = KeepFlag + 1

        AnalyzeCheckBoxes()

    End Sub

    ''' <summary>
    ''' Mirrors chkKeep1_Click for the second die, with the same ClickFlag guard and KeepFlag count.
    ''' </summary>
    Sub chkKeep2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKeep2.Click

        If ClickFlag = 1 Then Exit Sub

        Dim Select2 As Integer

        Select Case Select2

            Case 1
                imgDice2.Image = My.Resources.Dice1
                Dice2 = 1

            Case 2
                imgDice2.Image = My.Resources.Dice2
                Dice2 = 2

            Case 3
                imgDice2.Image = My.Resources.Dice3
                Dice2 = 3

            Case 4
                imgDice2.Image = My.Resources.Dice4
                Dice2 = 4

            Case 5
                imgDice2.Image = My.Resources.Dice5
                Dice2 = 5

        End Select

        KeepFlag = KeepFlag + 1

        AnalyzeCheckBoxes()

    End Sub

    ''' <summary>
    ''' Mirrors chkKeep1_Click for the third die.
    ''' </summary>
    Sub chkKeep3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKeep3.Click

        If ClickFlag = 1 Then Exit Sub

        Dim Select3 As Integer

        Select Case Select3

            Case 1
                imgDice3.Image = My.Resources.Dice1
                Dice3 = 1

            Case 2
                imgDice3.Image = My.Resources.Dice2
                Dice3 = 2

            Case 3
                imgDice3.Image = My.Resources.Dice3
                Dice3 = 3

            Case 4
                imgDice3.Image = My.Resources.Dice4
                Dice3 = 4

            Case 5
                imgDice3.Image = My.Resources.Dice5
                Dice3 = 5

        End Select

        KeepFlag = KeepFlag + 1

        AnalyzeCheckBoxes()

    End Sub

    ''' <summary>
    ''' Mirrors chkKeep1_Click for the fourth die.
    ''' </summary>
    Sub chkKeep4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKeep4.Click

        If ClickFlag = 1 Then Exit Sub

        Dim Select4 As Integer

        Select Case Select4

            Case 1
                imgDice4.Image = My.Resources.Dice1
                Dice4 = 1

            Case 2
                imgDice4.Image = My.Resources.Dice2
                Dice4 = 2

            Case 3
                imgDice4.Image = My.Resources.Dice3
                Dice4 = 3

            Case 4
                imgDice4.Image = My.Resources.Dice4
                Dice4 = 4

            Case 5
                imgDice4.Image = My.Resources.Dice5
                Dice4 = 5

        End Select

        KeepFlag = KeepFlag + 1

        AnalyzeCheckBoxes()

    End Sub

    ''' <summary>
    ''' Mirrors chkKeep1_Click for the fifth die.
    ''' </summary>
    Sub chkKeep5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKeep5.Click

        If ClickFlag = 1 Then Exit Sub

        Dim Select5 As Integer

        Select Case Select5

            Case 1
                imgDice5.Image = My.Resources.Dice1
                Dice5 = 1

            Case 2
                imgDice5.Image = My.Resources.Dice2
                Dice5 = 2

            Case 3
                imgDice5.Image = My.Resources.Dice3
                Dice5 = 3

            Case 4
                imgDice5.Image = My.Resources.Dice4
                Dice5 = 4

            Case 5
                imgDice5.Image = My.Resources.Dice5
                Dice5 = 5

        End Select

        KeepFlag = KeepFlag + 1

        AnalyzeCheckBoxes()

    End Sub

    ''' <summary>
    ''' Unchecks all six player-count menu items together, so no item is left checked afterwards.
    ''' </summary>
    Public Sub ClearPlayerCheckmarks()

        OneMenu.Checked = False
        TwoMenu.Checked = False
        ThreeMenu.Checked = False
        FourMenu.Checked = False
        FiveMenu.Checked = False
        SixMenu.Checked = False

    End Sub

    ''' <summary>
    ''' Resets the whole game: turn state, the scorecard cells, each player's total, win count and
    ''' rank, and the per-player Y, Hand and Hname fields.
    ''' </summary>
    Public Sub ClearScores()

        lblGame.Text = G

        lblWinner.ForeColor = Color.Green

        ' ResetTurn runs before the table is blanked, so it still sees the previous game's cells.
        ResetTurn()

        ClearTable()

        lblScore1.Text = ""
        lblW1.Text = ""
        ' Win labels go back to red, while lblWinner above goes back to green.
        lblW1.ForeColor = Color.Red

        lblScore2.Text = ""
        lblW2.Text = ""
        lblW2.ForeColor = Color.Red

        lblScore3.Text = ""
        lblW3.Text = ""
        lblW3.ForeColor = Color.Red

        lblScore4.Text = ""
        lblW4.Text = ""
        lblW4.ForeColor = Color.Red

        lblScore5.Text = ""
        lblW5.Text = ""
        lblW5.ForeColor = Color.Red

        lblScore6.Text = ""
        lblW6.Text = ""
        lblW6.ForeColor = Color.Red

        ' S, W and R hold each player's score, wins and rank. Everyone restarts at rank 1, and the
        ' integer is shown as the text "1" through implicit conversion.
        S1 = 0
        W1 = 0
        R1 = 1
        lblRank1.Text = R1

        S2 = 0
        W2 = 0
        R2 = 1
        lblRank2.Text = R2

        S3 = 0
        W3 = 0
        R3 = 1
        lblRank3.Text = R3

        S4 = 0
        W4 = 0
        R4 = 1
        lblRank4.Text = R4

        S5 = 0
        W5 = 0
        R5 = 1
        lblRank5.Text = R5

        S6 = 0
        W6 = 0
        R6 = 1
        lblRank6.Text = R6

        ClearTable()

        Y1 = 0
        Y2 = 0
        Y3 = 0
        Y4 = 0
        Y5 = 0
        Y6 = 0

        Hand1 = 0
        Hand2 = 0
        Hand3 = 0
        Hand4 = 0
        Hand5 = 0
        Hand6 = 0

        Hname1 = ""
        Hname2 = ""
        Hname3 = ""
        Hname4 = ""
        Hname5 = ""
        Hname6 = ""

    End Sub

    ''' <summary>
    ''' Blanking every cell reopens every category, because the CheckN routines treat an empty Text
    ''' as "not yet scored". The subtotal, bonus and total rows are cleared too.
    ''' </summary>
    Public Sub ClearTable()

        lbl1_1.Text = ""
        lbl2_1.Text = ""
        lbl3_1.Text = ""
        lbl4_1.Text = ""
        lbl5_1.Text = ""
        lbl6_1.Text = ""

        lbl1_2.Text = ""
        lbl2_2.Text = ""
        lbl3_2.Text = ""
        lbl4_2.Text = ""
        lbl5_2.Text = ""
        lbl6_2.Text = ""

        lbl1_3.Text = ""
        lbl2_3.Text = ""
        lbl3_3.Text = ""
        lbl4_3.Text = ""
        lbl5_3.Text = ""
        lbl6_3.Text = ""

        lbl1_4.Text = ""
        lbl2_4.Text = ""
        lbl3_4.Text = ""
        lbl4_4.Text = ""
        lbl5_4.Text = ""
        lbl6_4.Text = ""

        lbl1_5.Text = ""
        lbl2_5.Text = ""
        lbl3_5.Text = ""
        lbl4_5.Text = ""
        lbl5_5.Text = ""
        lbl6_5.Text = ""

        lbl1_6.Text = ""
        lbl2_6.Text = ""
        lbl3_6.Text = ""
        lbl4_6.Text = ""
        lbl5_6.Text = ""
        lbl6_6.Text = ""

        lbl1_1pair.Text = ""
        lbl2_1pair.Text = ""
        lbl3_1pair.Text = ""
        lbl4_1pair.Text = ""
        lbl5_1pair.Text = ""
        lbl6_1pair.Text = ""

        lbl1_2pairs.Text = ""
        lbl2_2pairs.Text = ""
        lbl3_2pairs.Text = ""
        lbl4_2pairs.Text = ""
        lbl5_2pairs.Text = ""
        lbl6_2pairs.Text = ""

        lbl1_3kind.Text = ""
        lbl2_3kind.Text = ""
        lbl3_3kind.Text = ""
        lbl4_3kind.Text = ""
        lbl5_3kind.Text = ""
        lbl6_3kind.Text = ""

        lbl1_4kind.Text = ""
        lbl2_4kind.Text = ""
        lbl3_4kind.Text = ""
        lbl4_4kind.Text = ""
        lbl5_4kind.Text = ""
        lbl6_4kind.Text = ""

        lbl1_house.Text = ""
        lbl2_house.Text = ""
        lbl3_house.Text = ""
        lbl4_house.Text = ""
        lbl5_house.Text = ""
        lbl6_house.Text = ""

        lbl1_sstraight.Text = ""
        lbl2_sstraight.Text = ""
        lbl3_sstraight.Text = ""
        lbl4_sstraight.Text = ""
        lbl5_sstraight.Text = ""
        lbl6_sstraight.Text = ""

        lbl1_straight.Text = ""
        lbl2_straight.Text = ""
        lbl3_straight.Text = ""
        lbl4_straight.Text = ""
        lbl5_straight.Text = ""
        lbl6_straight.Text = ""

        lbl1_chance.Text = ""
        lbl2_chance.Text = ""
        lbl3_chance.Text = ""
        lbl4_chance.Text = ""
        lbl5_chance.Text = ""
        lbl6_chance.Text = ""

        lbl1_yatky.Text = ""
        lbl2_yatky.Text = ""
        lbl3_yatky.Text = ""
        lbl4_yatky.Text = ""
        lbl5_yatky.Text = ""
        lbl6_yatky.Text = ""

        lbl1_score1.Text = ""
        lbl2_score1.Text = ""
        lbl3_score1.Text = ""
        lbl4_score1.Text = ""
        lbl5_score1.Text = ""
        lbl6_score1.Text = ""

        lbl1_bonus.Text = ""
        lbl2_bonus.Text = ""
        lbl3_bonus.Text = ""
        lbl4_bonus.Text = ""
        lbl5_bonus.Text = ""
        lbl6_bonus.Text = ""

        lbl1_score2.Text = ""
        lbl2_score2.Text = ""
        lbl3_score2.Text = ""
        lbl4_score2.Text = ""
        lbl5_score2.Text = ""
        lbl6_score2.Text = ""

        lbl1_total.Text = ""
        lbl2_total.Text = ""
        lbl3_total.Text = ""
        lbl4_total.Text = ""
        lbl5_total.Text = ""
        lbl6_total.Text = ""

        ' Hand and Y are reset here as well, so calling ClearTable alone between games also
        ' restarts those counters.
        Hand1 = 0
        Hand2 = 0
        Hand3 = 0
        Hand4 = 0
        Hand5 = 0
        Hand6 = 0

        Y1 = 0
        Y2 = 0
        Y3 = 0
        Y4 = 0
        Y5 = 0
        Y6 = 0

        ' Joker is cleared with the table, so it never carries over into a new scorecard.
        Joker = 0

    End Sub

    ''' <summary>
    ''' Sets DiceScore to face times count and records the face in the matching DiceN field, then
    ''' enables btnKeep. For example, (4, 3) gives 12.
    ''' </summary>
    Public Sub ComputeDiceScore(ByVal dice_number As Integer, ByVal dice_count As Integer)

        Select Case dice_number

            ' For face 1 the multiplier is 1, so the score equals the count.
            Case 1
                DiceScore = dice_count
                Dice1 = 1

            Case 2
                DiceScore = dice_count * 2
                Dice2 = 2

            Case 3
                DiceScore = dice_count * 3
                Dice3 = 3

            Case 4
                DiceScore = dice_count * 4
                Dice4 = 4

            Case 5
                DiceScore = dice_count * 5
                Dice5 = 5

            Case 6
                DiceScore = dice_count * 6
                Dice6 = 6

        End Select

        ' btnKeep is enabled even when no case matched.
        btnKeep.Enabled = True

    End Sub

    ''' <summary>
    ''' Leaves each keep box enabled exactly when it is unchecked. Checked boxes are locked first,
    ''' then any disabled box that is no longer checked is unlocked.
    ''' </summary>
    Public Sub DisableCheckedBoxes()

        If chkKeep1.Checked = True Then
            chkKeep1.Enabled = False
        End If

        If chkKeep2.Checked = True Then
            chkKeep2.Enabled = False
        End If

        If chkKeep3.Checked = True Then
            chkKeep3.Enabled = False
        End If

        If chkKeep4.Checked = True Then
            chkKeep4.Enabled = False
        End If

        If chkKeep5.Checked = True Then
            chkKeep5.Enabled = False
        End If

        ' This second pass skips checked boxes, so it cannot undo the locking done by the first
        ' pass.
        If chkKeep1.Enabled = False AndAlso chkKeep1.Checked = False Then
            chkKeep1.Enabled = True
        End If

        If chkKeep2.Enabled = False AndAlso chkKeep2.Checked = False Then
            chkKeep2.Enabled = True
        End If

        If chkKeep3.Enabled = False AndAlso chkKeep3.Checked = False Then
            chkKeep3.Enabled = True
        End If

        If chkKeep4.Enabled = False AndAlso chkKeep4.Checked = False Then
            chkKeep4.Enabled = True
        End If

        If chkKeep5.Enabled = False AndAlso chkKeep5.Checked = False Then
            chkKeep5.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Ends the game once the last seated player has completed 15 hands, which equals the fifteen
    ''' category rows in each column. The highest-numbered label showing its own number, with the
    ''' next label blank, marks the last seat.
    ''' </summary>
    Public Sub EndGame()

        ' Six players: Label204 shows "6", and the game ends when Hand6 reaches 15.
        If Label204.Text = "6" And Hand6 = 15 Then
            Winner()
        End If

        ' Five players: Label227 shows "5" and Label204 is blank, so player 5 is the last to play.
        ' And evaluates every operand here, which has no side effects for these comparisons.
        If Label227.Text = "5" And Label204.Text = "" And Hand5 = 15 Then
            Winner()
        End If

        If Label228.Text = "4" And Label227.Text = "" And Hand4 = 15 Then
            Winner()
        End If

        If Label229.Text = "3" And Label228.Text = "" And Hand3 = 15 Then
            Winner()
        End If

        If Label230.Text = "2" And Label229.Text = "" And Hand2 = 15 Then
            Winner()
        End If

        ' One player: only Label231 is filled, and Hand1 alone decides the end.
        If Label231.Text = "1" And Label230.Text = "" And Hand1 = 15 Then
            Winner()
        End If

    End Sub

End Class

' Enables scoring buttons for categories a player has not yet filled, finds dice values that
' appear three or more times, handles the keep check boxes, and resets the scorecard and running
' totals. A category counts as filled only when its label's text is not empty. ClearTable blanks
' those labels, and CheckHand calls the CheckN routine for each enabled player label, which turns
' on the button for every category that is still blank. CheckForDuplicates scans the DiceRolled
' string and hands the first value seen at least three times to ComputeDiceScore, which sets
' DiceScore and enables btnKeep. EndGame compares Hand counters against 15 to decide when to call
' Winner.
Partial Public Class Yatky_10DiceForm
    Inherits Form

    ''' <summary>
    ''' Checks player 2's fifteen category labels, which is the same count EndGame tests Hand values
    ''' against. It only ever enables buttons and never disables them, so a filled category's button
    ''' keeps whatever state it already had. Any disabling must therefore happen before this runs.
    ''' btn1 to btn6 pair with the number rows, and Button1 to Button9 pair with the combination
    ''' rows in the order tested.
    ''' </summary>
    Sub Check2()
        If lbl2_1.Text = "" Then btn1.Enabled = True
        If lbl2_2.Text = "" Then btn2.Enabled = True
        If lbl2_3.Text = "" Then btn3.Enabled = True
        If lbl2_4.Text = "" Then btn4.Enabled = True
        If lbl2_5.Text = "" Then btn5.Enabled = True
        If lbl2_6.Text = "" Then btn6.Enabled = True
        If lbl2_1pair.Text = "" Then Button1.Enabled = True
        If lbl2_2pairs.Text = "" Then Button2.Enabled = True
        If lbl2_3kind.Text = "" Then Button3.Enabled = True
        If lbl2_4kind.Text = "" Then Button4.Enabled = True
        If lbl2_house.Text = "" Then Button5.Enabled = True
        If lbl2_sstraight.Text = "" Then Button6.Enabled = True
        If lbl2_straight.Text = "" Then Button7.Enabled = True
        If lbl2_chance.Text = "" Then Button8.Enabled = True
        If lbl2_yatky.Text = "" Then Button9.Enabled = True
    End Sub
    ''' <summary>
    ''' Same enable-only pattern as Check2, reading player 3's column of labels.
    ''' </summary>
    Sub Check3()
        If lbl3_1.Text = "" Then btn1.Enabled = True
        If lbl3_2.Text = "" Then btn2.Enabled = True
        If lbl3_3.Text = "" Then btn3.Enabled = True
        If lbl3_4.Text = "" Then btn4.Enabled = True
        If lbl3_5.Text = "" Then btn5.Enabled = True
        If lbl3_6.Text = "" Then btn6.Enabled = True
        If lbl3_1pair.Text = "" Then Button1.Enabled = True
        If lbl3_2pairs.Text = "" Then Button2.Enabled = True
        If lbl3_3kind.Text = "" Then Button3.Enabled = True
        If lbl3_4kind.Text = "" Then Button4.Enabled = True
        If lbl3_house.Text = "" Then Button5.Enabled = True
        If lbl3_sstraight.Text = "" Then Button6.Enabled = True
        If lbl3_straight.Text = "" Then Button7.Enabled = True
        If lbl3_chance.Text = "" Then Button8.Enabled = True
        If lbl3_yatky.Text = "" Then Button9.Enabled = True
    End Sub
    ''' <summary>
    ''' Same enable-only pattern as Check2, reading player 4's column of labels.
    ''' </summary>
    Sub Check4()
        If lbl4_1.Text = "" Then btn1.Enabled = True
        If lbl4_2.Text = "" Then btn2.Enabled = True
        If lbl4_3.Text = "" Then btn3.Enabled = True
        If lbl4_4.Text = "" Then btn4.Enabled = True
        If lbl4_5.Text = "" Then btn5.Enabled = True
        If lbl4_6.Text = "" Then btn6.Enabled = True
        If lbl4_1pair.Text = "" Then Button1.Enabled = True
        If lbl4_2pairs.Text = "" Then Button2.Enabled = True
        If lbl4_3kind.Text = "" Then Button3.Enabled = True
        If lbl4_4kind.Text = "" Then Button4.Enabled = True
        If lbl4_house.Text = "" Then Button5.Enabled = True
        If lbl4_sstraight.Text = "" Then Button6.Enabled = True
        If lbl4_straight.Text = "" Then Button7.Enabled = True
        If lbl4_chance.Text = "" Then Button8.Enabled = True
        If lbl4_yatky.Text = "" Then Button9.Enabled = True
    End Sub
    ''' <summary>
    ''' Same enable-only pattern as Check2, reading player 5's column of labels.
    ''' </summary>
    Sub Check5()
        If lbl5_1.Text = "" Then btn1.Enabled = True
        If lbl5_2.Text = "" Then btn2.Enabled = True
        If lbl5_3.Text = "" Then btn3.Enabled = True
        If lbl5_4.Text = "" Then btn4.Enabled = True
        If lbl5_5.Text = "" Then btn5.Enabled = True
        If lbl5_6.Text = "" Then btn6.Enabled = True
        If lbl5_1pair.Text = "" Then Button1.Enabled = True
        If lbl5_2pairs.Text = "" Then Button2.Enabled = True
        If lbl5_3kind.Text = "" Then Button3.Enabled = True
        If lbl5_4kind.Text = "" Then Button4.Enabled = True
        If lbl5_house.Text = "" Then Button5.Enabled = True
        If lbl5_sstraight.Text = "" Then Button6.Enabled = True
        If lbl5_straight.Text = "" Then Button7.Enabled = True
        If lbl5_chance.Text = "" Then Button8.Enabled = True
        If lbl5_yatky.Text = "" Then Button9.Enabled = True
    End Sub
    ''' <summary>
    ''' Same enable-only pattern as Check2, reading player 6's column of labels.
    ''' </summary>
    Sub Check6()
        If lbl6_1.Text = "" Then btn1.Enabled = True
        If lbl6_2.Text = "" Then btn2.Enabled = True
        If lbl6_3.Text = "" Then btn3.Enabled = True
        If lbl6_4.Text = "" Then btn4.Enabled = True
        If lbl6_5.Text = "" Then btn5.Enabled = True
        If lbl6_6.Text = "" Then btn6.Enabled = True
        If lbl6_1pair.Text = "" Then Button1.Enabled = True
        If lbl6_2pairs.Text = "" Then Button2.Enabled = True
        If lbl6_3kind.Text = "" Then Button3.Enabled = True
        If lbl6_4kind.Text = "" Then Button4.Enabled = True
        If lbl6_house.Text = "" Then Button5.Enabled = True
        If lbl6_sstraight.Text = "" Then Button6.Enabled = True
        If lbl6_straight.Text = "" Then Button7.Enabled = True
        If lbl6_chance.Text = "" Then Button8.Enabled = True
        If lbl6_yatky.Text = "" Then Button9.Enabled = True
    End Sub
    ''' <summary>
    ''' Treats DiceRolled as a string with one digit per die and reads its first DiceCount
    ''' characters. Each character is implicitly converted to Integer when it is assigned. For each
    ''' position y, t counts that value at y and at every later position, so earlier copies are not
    ''' counted again. Example: DiceRolled "35353" with DiceCount 5 gives y=1, x=3, matches at
    ''' positions 3 and 5, so t=3 and v=3.
    ''' </summary>
    Sub CheckForDuplicates()
        Dim x, y, z, t, s, v As Integer
        For y = 1 To DiceCount
            t = 1
            x = Mid(DiceRolled, y, 1)
            For z = y + 1 To DiceCount
                s = Mid(DiceRolled, z, 1)
                If s = x Then
                    v = x
                    t = t + 1
                End If
            Next
            ' Leaving early keeps t and v for the first value that reaches three. Without the Exit
            ' For, the final pass (y = DiceCount) would reset t to 1 and the result would be lost.
            If t >= 3 Then Exit For
        Next
        ' When no value reaches three, t ends as 1, or as 0 when DiceCount is 0. ComputeDiceScore
        ' is then never called, so DiceScore and btnKeep stay as they were. In the "35353" example
        ' the call is ComputeDiceScore(3, 3).
        If t >= 3 Then ComputeDiceScore(v, t)
    End Sub
    ''' <summary>
    ''' Each player label is tested independently, so if more than one is enabled, each of those
    ''' players' Check routines runs in turn. All of them enable the same shared set of buttons.
    ''' </summary>
    Sub CheckHand()
        If lblPlayer1.Enabled = True Then Check1()
        If lblPlayer2.Enabled = True Then Check2()
        If lblPlayer3.Enabled = True Then Check3()
        If lblPlayer4.Enabled = True Then Check4()
        If lblPlayer5.Enabled = True Then Check5()
        If lblPlayer6.Enabled = True Then Check6()
    End Sub

    ''' <summary>
    ''' While ClickFlag is 1 the click is ignored entirely. Otherwise KeepFlag is incremented before
    ''' AnalyzeCheckBoxes is called, so anything that routine reads from KeepFlag already includes
    ''' this click.
    ''' </summary>
    Sub chkKeep1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkKeep1.Click
        If ClickFlag = 1 Then Exit Sub
        Dim DiceValue As Integer
        Select Case DiceValue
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
        ' Click fires whether the box is being checked or unchecked, so KeepFlag counts clicks,
        ' not boxes currently kept.
        KeepFlag = KeepFlag + 1
        AnalyzeCheckBoxes()
    End Sub
    ''' <summary>
    ''' Same ClickFlag guard, KeepFlag count and AnalyzeCheckBoxes call as chkKeep1_Click, for the
    ''' second keep box.
    ''' </summary>
    Sub chkKeep2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkKeep2.Click
        If ClickFlag = 1 Then Exit Sub
        Dim DiceValue As Integer
        Select Case DiceValue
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
    ''' Same ClickFlag guard, KeepFlag count and AnalyzeCheckBoxes call as chkKeep1_Click, for the
    ''' third keep box.
    ''' </summary>
    Sub chkKeep3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkKeep3.Click
        If ClickFlag = 1 Then Exit Sub
        Dim DiceValue As Integer
        Select Case DiceValue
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
    ''' Same ClickFlag guard, KeepFlag count and AnalyzeCheckBoxes call as chkKeep1_Click, for the
    ''' fourth keep box.
    ''' </summary>
    Sub chkKeep4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkKeep4.Click
        If ClickFlag = 1 Then Exit Sub
        Dim DiceValue As Integer
        Select Case DiceValue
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
    ''' Same ClickFlag guard, KeepFlag count and AnalyzeCheckBoxes call as chkKeep1_Click, for the
    ''' fifth keep box.
    ''' </summary>
    Sub chkKeep5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkKeep5.Click
        If ClickFlag = 1 Then Exit Sub
        Dim DiceValue As Integer
        Select Case DiceValue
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
    ''' Unchecks all six player-count menu items, so another one can be checked afterwards without
    ''' leaving two marked.
    ''' </summary>
    Sub ClearPlayerCheckmarks()
        OneMenu.Checked = False : TwoMenu.Checked = False : ThreeMenu.Checked = False
        FourMenu.Checked = False : FiveMenu.Checked = False : SixMenu.Checked = False
    End Sub

    ''' <summary>
    ''' Resets everything for a new game. It calls ResetTurn and ClearTable first, then blanks each
    ''' player's score and W labels. It sets every S and W back to 0 and every rank R back to 1, and
    ''' shows that rank in the rank labels.
    ''' </summary>
    Sub ClearScores()
        lblGame.Text = G : lblWinner.ForeColor = Color.Green
        ResetTurn()
        ClearTable()
        lblScore1.Text = "" : lblW1.Text = "" : lblW1.ForeColor = Color.Red
        lblScore2.Text = "" : lblW2.Text = "" : lblW2.ForeColor = Color.Red
        lblScore3.Text = "" : lblW3.Text = "" : lblW3.ForeColor = Color.Red
        lblScore4.Text = "" : lblW4.Text = "" : lblW4.ForeColor = Color.Red
        lblScore5.Text = "" : lblW5.Text = "" : lblW5.ForeColor = Color.Red
        lblScore6.Text = "" : lblW6.Text = "" : lblW6.ForeColor = Color.Red

        S1 = 0 : W1 = 0 : R1 = 1 : lblRank1.Text = R1
        S2 = 0 : W2 = 0 : R2 = 1 : lblRank2.Text = R2
        S3 = 0 : W3 = 0 : R3 = 1 : lblRank3.Text = R3
        S4 = 0 : W4 = 0 : R4 = 1 : lblRank4.Text = R4
        S5 = 0 : W5 = 0 : R5 = 1 : lblRank5.Text = R5
        S6 = 0 : W6 = 0 : R6 = 1 : lblRank6.Text = R6

        ' Must stay after the ClearTable call: ClearTable sets Y1 to Y6 to 1, and this line
        ' overrides them to 0. A full reset therefore leaves Y at 0, while ClearTable on its own
        ' leaves it at 1.
        Y1 = 0 : Y2 = 0 : Y3 = 0 : Y4 = 0 : Y5 = 0 : Y6 = 0
    End Sub

    ''' <summary>
    ''' Blanking every category label for all six players makes each category count as unfilled
    ''' again, which is the condition the Check routines test. The subtotal, bonus and total labels
    ''' are cleared too.
    ''' </summary>
    Sub ClearTable()
        lbl1_1.Text = "" : lbl2_1.Text = "" : lbl3_1.Text = "" : lbl4_1.Text = "" : lbl5_1.Text = "" : lbl6_1.Text = ""
        lbl1_2.Text = "" : lbl2_2.Text = "" : lbl3_2.Text = "" : lbl4_2.Text = "" : lbl5_2.Text = "" : lbl6_2.Text = ""
        lbl1_3.Text = "" : lbl2_3.Text = "" : lbl3_3.Text = "" : lbl4_3.Text = "" : lbl5_3.Text = "" : lbl6_3.Text = ""
        lbl1_4.Text = "" : lbl2_4.Text = "" : lbl3_4.Text = "" : lbl4_4.Text = "" : lbl5_4.Text = "" : lbl6_4.Text = ""
        lbl1_5.Text = "" : lbl2_5.Text = "" : lbl3_5.Text = "" : lbl4_5.Text = "" : lbl5_5.Text = "" : lbl6_5.Text = ""
        lbl1_6.Text = "" : lbl2_6.Text = "" : lbl3_6.Text = "" : lbl4_6.Text = "" : lbl5_6.Text = "" : lbl6_6.Text = ""
        lbl1_1pair.Text = "" : lbl2_1pair.Text = "" : lbl3_1pair.Text = "" : lbl4_1pair.Text = "" : lbl5_1pair.Text = "" : lbl6_1pair.Text = ""
        lbl1_2pairs.Text = "" : lbl2_2pairs.Text = "" : lbl3_2pairs.Text = "" : lbl4_2pairs.Text = "" : lbl5_2pairs.Text = "" : lbl6_2pairs.Text = ""
        lbl1_3kind.Text = "" : lbl2_3kind.Text = "" : lbl3_3kind.Text = "" : lbl4_3kind.Text = "" : lbl5_3kind.Text = "" : lbl6_3kind.Text = ""
        lbl1_4kind.Text = "" : lbl2_4kind.Text = "" : lbl3_4kind.Text = "" : lbl4_4kind.Text = "" : lbl5_4kind.Text = "" : lbl6_4kind.Text = ""
        lbl1_house.Text = "" : lbl2_house.Text = "" : lbl3_house.Text = "" : lbl4_house.Text = "" : lbl5_house.Text = "" : lbl6_house.Text = ""
        lbl1_sstraight.Text = "" : lbl2_sstraight.Text = "" : lbl3_sstraight.Text = "" : lbl4_sstraight.Text = "" : lbl5_sstraight.Text = "" : lbl6_sstraight.Text = ""
        lbl1_straight.Text = "" : lbl2_straight.Text = "" : lbl3_straight.Text = "" : lbl4_straight.Text = "" : lbl5_straight.Text = "" : lbl6_straight.Text = ""
        lbl1_chance.Text = "" : lbl2_chance.Text = "" : lbl3_chance.Text = "" : lbl4_chance.Text = "" : lbl5_chance.Text = "" : lbl6_chance.Text = ""
        lbl1_yatky.Text = "" : lbl2_yatky.Text = "" : lbl3_yatky.Text = "" : lbl4_yatky.Text = "" : lbl5_yatky.Text = "" : lbl6_yatky.Text = ""
        lbl1_score1.Text = "" : lbl2_score1.Text = "" : lbl3_score1.Text = "" : lbl4_score1.Text = "" : lbl5_score1.Text = "" : lbl6_score1.Text = ""
        lbl1_bonus.Text = "" : lbl2_bonus.Text = "" : lbl3_bonus.Text = "" : lbl4_bonus.Text = "" : lbl5_bonus.Text = "" : lbl6_bonus.Text = ""
        lbl1_score2.Text = "" : lbl2_score2.Text = "" : lbl3_score2.Text = "" : lbl4_score2.Text = "" : lbl5_score2.Text = "" : lbl6_score2.Text = ""
        lbl1_total.Text = "" : lbl2_total.Text = "" : lbl3_total.Text = "" : lbl4_total.Text = "" : lbl5_total.Text = "" : lbl6_total.Text = ""
        ' Hand counters restart at 0; EndGame only fires once a player's counter reaches 15.
        Hand1 = 0 : Hand2 = 0 : Hand3 = 0 : Hand4 = 0 : Hand5 = 0 : Hand6 = 0
        Y1 = 1 : Y2 = 1 : Y3 = 1 : Y4 = 1 : Y5 = 1 : Y6 = 1
    End Sub

    ''' <summary>
    ''' DiceScore is the face value times how many dice show it. For example, dice_number 4 with
    ''' dice_count 3 gives 12, and dice_number 1 with count 3 gives 3. Only the Dice variable for
    ''' that face is set, to the face value; the others are left untouched.
    ''' </summary>
    Sub ComputeDiceScore(ByVal dice_number As Integer, ByVal dice_count As Integer)
        Select Case dice_number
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
        ' btnKeep is enabled even when dice_number is outside 1 to 6, in which case DiceScore
        ' keeps its previous value.
        btnKeep.Enabled = True
    End Sub
    ''' <summary>
    ''' When it finishes, each keep box is enabled exactly when it is unchecked. The first block
    ''' locks checked boxes; the second unlocks unchecked ones.
    ''' </summary>
    Sub DisableCheckedBoxes()
        If chkKeep1.Checked = True Then chkKeep1.Enabled = False
        If chkKeep2.Checked = True Then chkKeep2.Enabled = False
        If chkKeep3.Checked = True Then chkKeep3.Enabled = False
        If chkKeep4.Checked = True Then chkKeep4.Enabled = False
        If chkKeep5.Checked = True Then chkKeep5.Enabled = False
        ' Each box is touched by only one of the two passes, chosen by its Checked state, so the
        ' order of the passes does not change the result.
        If chkKeep1.Enabled = False And chkKeep1.Checked = False Then chkKeep1.Enabled = True
        If chkKeep2.Enabled = False And chkKeep2.Checked = False Then chkKeep2.Enabled = True
        If chkKeep3.Enabled = False And chkKeep3.Checked = False Then chkKeep3.Enabled = True
        If chkKeep4.Enabled = False And chkKeep4.Checked = False Then chkKeep4.Enabled = True
        If chkKeep5.Enabled = False And chkKeep5.Checked = False Then chkKeep5.Enabled = True

    End Sub
    ''' <summary>
    ''' Label204 and Label227 to Label231 stand for player slots 6 down to 1. A slot's label holds
    ''' its number, and the next-higher slot's label is checked for empty text. Together these pick
    ''' out the highest-numbered player, the last one to play. When that player's Hand reaches 15,
    ''' Winner is called. Example: with four players, Label228 is "4" and Label227 is empty, so only
    ''' Hand4 = 15 triggers Winner.
    ''' </summary>
    Sub EndGame()
        ' Slot 6 has no higher label above it, so only its own label and Hand6 are tested.
        If Label204.Text = "6" And Hand6 = 15 Then Winner()
        If Label227.Text = "5" And Label204.Text = "" And Hand5 = 15 Then Winner()
        If Label228.Text = "4" And Label227.Text = "" And Hand4 = 15 Then Winner()
        If Label229.Text = "3" And Label228.Text = "" And Hand3 = 15 Then Winner()
        If Label230.Text = "2" And Label229.Text = "" And Hand2 = 15 Then Winner()
        If Label231.Text = "1" And Label230.Text = "" And Hand1 = 15 Then Winner()
    End Sub
End Class

' Runs turn flow for a dice-scoring form: it enables category buttons for unfilled scorecard
' slots, finds a face repeated three or more times, handles keep check boxes, resets the scorecard
' and standings, and decides when to call Winner. CheckHand sends control to a per-player check
' for each enabled player label, and those checks treat an empty label as an open category.
' CheckForDuplicates scans DiceRolled and passes the first face found at least three times to
' ComputeDiceScore, which sets DiceScore and enables btnKeep. ClearScores calls ResetTurn and then
' ClearTable, so starting over clears both the scorecard cells and the Hand counters that EndGame
' tests.
Partial Public Class Yatky_6DiceForm
    Inherits System.Windows.Forms.Form

#Region " CHECK3 "
    ''' <summary>
    ''' Only ever sets Enabled to True. A button whose label already holds a score keeps whatever
    ''' state it had, so a filled category stays clickable unless it was disabled before this runs.
    ''' The face rows map to btn1..btn6 and the other nine categories to Button1..Button9.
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
#End Region
#Region " CHECK4 "
    ''' <summary>
    ''' The test is for an empty string only, so a label showing "0" counts as filled and its button
    ''' is left alone.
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
#End Region
    ''' <summary>
    ''' Same mapping as Check3 and Check4, read from the lbl5_ row of the scorecard.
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
    ''' Uses the same shared btn1..btn6 and Button1..Button9 controls as the other checks, so it can
    ''' only add enabled buttons to what is already on.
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
    ''' Counts each die against the dice after it, so only the first occurrence of a face sees its
    ''' full count. For DiceRolled "352535" with DiceCount 6: at I=1 the face 3 reaches I1=2. At I=2
    ''' the face 5 matches at K=4 and K=6, giving I1=3 and NCounter=5, and the loop exits.
    ''' ComputeDiceScore(5, 3) then follows. Each of the first DiceCount characters must be a digit,
    ''' since CInt of an empty or non-numeric Mid result throws.
    ''' </summary>
    Sub CheckForDuplicates()
        Dim I, J, K, I1, N, NCounter As Integer
        For I = 1 To DiceCount
            I1 = 1
            J = CInt(Mid(DiceRolled, I, 1))
            For K = (I + 1) To DiceCount
                N = CInt(Mid(DiceRolled, K, 1))
                If (N = J) Then
                    NCounter = J
                    I1 = I1 + 1
                End If
            Next K
            ' Stops at the first face with three or more copies. A later face that occurs more
            ' often is never examined.
            If I1 >= 3 Then Exit For
        Next I
        ' If no face reaches 3, the last pass is I = DiceCount, where the inner loop is empty and
        ' I1 is 1, so nothing is scored.
        If I1 >= 3 Then ComputeDiceScore(NCounter, I1)
    End Sub
    ''' <summary>
    ''' Each player label is tested independently. If several are enabled, every matching check
    ''' runs, and the shared buttons end up enabled for the union of their open categories.
    ''' </summary>
    Sub CheckHand()
        If lblPlayer1.Enabled Then Check1()
        If lblPlayer2.Enabled Then Check2()
        If lblPlayer3.Enabled Then Check3()
        If lblPlayer4.Enabled Then Check4()
        If lblPlayer5.Enabled Then Check5()
        If lblPlayer6.Enabled Then Check6()
    End Sub
    ''' <summary>
    ''' Returns at once while ClickFlag is 1, so KeepFlag and AnalyzeCheckBoxes are untouched during
    ''' that state.
    ''' </summary>
    Sub chkKeep1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKeep1.Click
        If ClickFlag = 1 Then Exit Sub
        Dim DiceValue As Integer
        Select Case DiceValue
            Case 1 : imgDice1.Image = My.Resources.Dice1 : Dice1 = 1
            Case 2 : imgDice1.Image = My.Resources.Dice2 : Dice1 = 2
            Case 3 : imgDice1.Image = My.Resources.Dice3 : Dice1 = 3
            Case 4 : imgDice1.Image = My.Resources.Dice4 : Dice1 = 4
            Case 5 : imgDice1.Image = My.Resources.Dice5 : Dice1 = 5
            Case 6 : imgDice1.Image = My.Resources.Dice6 : Dice1 = 6
        End Select
        ' Incremented on every accepted click, whether the box was just checked or unchecked,
        ' before AnalyzeCheckBoxes re-reads all the boxes.
        KeepFlag = KeepFlag + 1
        AnalyzeCheckBoxes()
    End Sub
    ''' <summary>
    ''' Same guard, counter and analysis steps as chkKeep1_Click, for the second die.
    ''' </summary>
    Sub chkKeep2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKeep2.Click
        If ClickFlag = 1 Then Exit Sub
        Dim DiceValue As Integer
        Select Case DiceValue
            Case 1 : imgDice2.Image = My.Resources.Dice1 : Dice2 = 1
            Case 2 : imgDice2.Image = My.Resources.Dice2 : Dice2 = 2
            Case 3 : imgDice2.Image = My.Resources.Dice3 : Dice2 = 3
            Case 4 : imgDice2.Image = My.Resources.Dice4 : Dice2 = 4
            Case 5 : imgDice2.Image = My.Resources.Dice5 : Dice2 = 5
            Case 6 : imgDice2.Image = My.Resources.Dice6 : Dice2 = 6
        End Select
        KeepFlag = KeepFlag + 1
        AnalyzeCheckBoxes()
    End Sub
    ''' <summary>
    ''' Same flow as chkKeep1_Click, for the third die.
    ''' </summary>
    Sub chkKeep3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKeep3.Click
        If ClickFlag = 1 Then Exit Sub
        Dim DiceValue As Integer
        Select Case DiceValue
            Case 1 : imgDice3.Image = My.Resources.Dice1 : Dice3 = 1
            Case 2 : imgDice3.Image = My.Resources.Dice2 : Dice3 = 2
            Case 3 : imgDice3.Image = My.Resources.Dice3 : Dice3 = 3
            Case 4 : imgDice3.Image = My.Resources.Dice4 : Dice3 = 4
            Case 5 : imgDice3.Image = My.Resources.Dice5 : Dice3 = 5
            Case 6 : imgDice3.Image = My.Resources.Dice6 : Dice3 = 6
        End Select
        KeepFlag = KeepFlag + 1
        AnalyzeCheckBoxes()
    End Sub
    ''' <summary>
    ''' Same flow as chkKeep1_Click, for the fourth die.
    ''' </summary>
    Sub chkKeep4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKeep4.Click
        If ClickFlag = 1 Then Exit Sub
        Dim DiceValue As Integer
        Select Case DiceValue
            Case 1 : imgDice4.Image = My.Resources.Dice1 : Dice4 = 1
            Case 2 : imgDice4.Image = My.Resources.Dice2 : Dice4 = 2
            Case 3 : imgDice4.Image = My.Resources.Dice3 : Dice4 = 3
            Case 4 : imgDice4.Image = My.Resources.Dice4 : Dice4 = 4
            Case 5 : imgDice4.Image = My.Resources.Dice5 : Dice4 = 5
            Case 6 : imgDice4.Image = My.Resources.Dice6 : Dice4 = 6
        End Select
        KeepFlag = KeepFlag + 1
        AnalyzeCheckBoxes()
    End Sub
    ''' <summary>
    ''' Same flow as chkKeep1_Click, for the fifth die.
    ''' </summary>
    Sub chkKeep5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKeep5.Click
        If ClickFlag = 1 Then Exit Sub
        Dim DiceValue As Integer
        Select Case DiceValue
            Case 1 : imgDice5.Image = My.Resources.Dice1 : Dice5 = 1
            Case 2 : imgDice5.Image = My.Resources.Dice2 : Dice5 = 2
            Case 3 : imgDice5.Image = My.Resources.Dice3 : Dice5 = 3
            Case 4 : imgDice5.Image = My.Resources.Dice4 : Dice5 = 4
            Case 5 : imgDice5.Image = My.Resources.Dice5 : Dice5 = 5
            Case 6 : imgDice5.Image = My.Resources.Dice6 : Dice5 = 6
        End Select
        KeepFlag = KeepFlag + 1
        AnalyzeCheckBoxes()
    End Sub
    ''' <summary>
    ''' Same flow as chkKeep1_Click, for the sixth die.
    ''' </summary>
    Sub chkKeep6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKeep6.Click
        If ClickFlag = 1 Then Exit Sub
        Dim DiceValue As Integer
        Select Case DiceValue
            Case 1 : imgDice6.Image = My.Resources.Dice1 : Dice6 = 1
            Case 2 : imgDice6.Image = My.Resources.Dice2 : Dice6 = 2
            Case 3 : imgDice6.Image = My.Resources.Dice3 : Dice6 = 3
            Case 4 : imgDice6.Image = My.Resources.Dice4 : Dice6 = 4
            Case 5 : imgDice6.Image = My.Resources.Dice5 : Dice6 = 5
            Case 6 : imgDice6.Image = My.Resources.Dice6 : Dice6 = 6
        End Select
        KeepFlag = KeepFlag + 1
        AnalyzeCheckBoxes()
    End Sub
    ''' <summary>
    ''' Unchecks all six player-count menu items, leaving the caller to check the one that applies.
    ''' </summary>
    Sub ClearPlayerCheckmarks()
        OneMenu.Checked = False
        TwoMenu.Checked = False
        ThreeMenu.Checked = False
        FourMenu.Checked = False
        FiveMenu.Checked = False
        SixMenu.Checked = False
    End Sub
    ''' <summary>
    ''' Resets everything for a new series: the game number display comes from G, and the winner
    ''' colour and the per-player W labels are reset to their starting colours.
    ''' </summary>
    Sub ClearScores()
        lblGame.Text = CStr(G)
        lblWinner.ForeColor = Color.Green
        ' ResetTurn runs before ClearTable. ClearTable then blanks every scorecard cell and zeroes
        ' the Hand, Y and Joker values, so the table is empty before the per-player totals below
        ' are reset.
        ResetTurn()
        ClearTable()
        lblScore1.Text = ""
        lblW1.Text = ""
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
        ' Each player's S and W go back to 0 and R to 1, the value written into every lblRank
        ' label, so all six players start level.
        S1 = 0
        W1 = 0
        R1 = 1
        lblRank1.Text = CStr(R1)
        S2 = 0
        W2 = 0
        R2 = 1
        lblRank2.Text = CStr(R2)
        S3 = 0
        W3 = 0
        R3 = 1
        lblRank3.Text = CStr(R3)
        S4 = 0
        W4 = 0
        R4 = 1
        lblRank4.Text = CStr(R4)
        S5 = 0
        W5 = 0
        R5 = 1
        lblRank5.Text = CStr(R5)
        S6 = 0
        W6 = 0
        R6 = 1
        lblRank6.Text = CStr(R6)
        Y1 = 0
        Y2 = 0
        Y3 = 0
        Y4 = 0
        Y5 = 0
        Y6 = 0
    End Sub
    ''' <summary>
    ''' Blanking every cell reopens every category, because the Check routines enable a button only
    ''' when its label text is empty.
    ''' </summary>
    Sub ClearTable()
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
        ' The subtotal, bonus, second subtotal and total rows are blanked too, so no stale sums
        ' remain when scoring restarts.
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
        ' Zeroing the Hand counters restarts EndGame's count toward 15 for every player.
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
        Joker = 0
    End Sub
    ''' <summary>
    ''' The score is the face value times the number of matching dice. For example, dice_number 5
    ''' with dice_count 3 gives DiceScore 15 and sets Dice5 to 5. The matching Dice field is set to
    ''' its own face, marking which face was scored.
    ''' </summary>
    Sub ComputeDiceScore(ByVal dice_number As Integer, ByVal dice_count As Integer)
        Select Case dice_number
            Case 1 : DiceScore = dice_count : Dice1 = 1
            Case 2 : DiceScore = dice_count * 2 : Dice2 = 2
            Case 3 : DiceScore = dice_count * 3 : Dice3 = 3
            Case 4 : DiceScore = dice_count * 4 : Dice4 = 4
            Case 5 : DiceScore = dice_count * 5 : Dice5 = 5
            Case 6 : DiceScore = dice_count * 6 : Dice6 = 6
        End Select
        ' Enabled even when dice_number is outside 1..6. In that case no Case matches and
        ' DiceScore keeps its previous value.
        btnKeep.Enabled = True
    End Sub
    ''' <summary>
    ''' Two passes leave each keep box with Enabled equal to Not Checked. The first pass locks
    ''' checked boxes, so a kept die cannot be released by clicking.
    ''' </summary>
    Sub DisableCheckedBoxes()
        If chkKeep1.Checked Then chkKeep1.Enabled = False
        If chkKeep2.Checked Then chkKeep2.Enabled = False
        If chkKeep3.Checked Then chkKeep3.Enabled = False
        If chkKeep4.Checked Then chkKeep4.Enabled = False
        If chkKeep5.Checked Then chkKeep5.Enabled = False
        If chkKeep6.Checked Then chkKeep6.Enabled = False
        ' The second pass only touches unchecked boxes, so it never undoes the first pass. It
        ' re-enables boxes that were locked on an earlier turn and have since been unchecked.
        If chkKeep1.Enabled = False AndAlso chkKeep1.Checked = False Then chkKeep1.Enabled = True
        If chkKeep2.Enabled = False AndAlso chkKeep2.Checked = False Then chkKeep2.Enabled = True
        If chkKeep3.Enabled = False AndAlso chkKeep3.Checked = False Then chkKeep3.Enabled = True
        If chkKeep4.Enabled = False AndAlso chkKeep4.Checked = False Then chkKeep4.Enabled = True
        If chkKeep5.Enabled = False AndAlso chkKeep5.Checked = False Then chkKeep5.Enabled = True
        If chkKeep6.Enabled = False AndAlso chkKeep6.Checked = False Then chkKeep6.Enabled = True
    End Sub

    Sub Drop()
        ' Plays only when Sound is 1. Background mode returns immediately, so the game does not
        ' wait for the clip to finish.
        If Sound = 1 Then My.Computer.Audio.Play(My.Resources.drop, AudioPlayMode.Background)
    End Sub
    ''' <summary>
    ''' Each line pairs a numbered label with that player's Hand counter reaching exactly 15. All
    ''' lines except the first also require the next label up to be blank. So when labels are filled
    ''' from Label231 upward and stop after the one showing N, only player N's line can match. For
    ''' example, Label229 = "3", Label228 = "" and Hand3 = 15 calls Winner.
    ''' </summary>
    Sub EndGame()
        ' Label204 is the top of the chain, so no blank check above it is needed.
        If Label204.Text = "6" And Hand6 = 15 Then Winner()
        If Label227.Text = "5" And Label204.Text = "" And Hand5 = 15 Then Winner()
        If Label228.Text = "4" And Label227.Text = "" And Hand4 = 15 Then Winner()
        If Label229.Text = "3" And Label228.Text = "" And Hand3 = 15 Then Winner()
        If Label230.Text = "2" And Label229.Text = "" And Hand2 = 15 Then Winner()
        If Label231.Text = "1" And Label230.Text = "" And Hand1 = 15 Then Winner()
    End Sub
End Class

' Scores the six dice into one category per button click, runs the roll cycle, and settles money
' between players. Each scoring handler reads the shared Dice1–Dice6 and Joker fields, writes one
' category value into the label of each enabled player, and then calls ButtonsOff, TotalScore and,
' unless LastTurn is set, ResetTurn and IncrementPlayer. btnRoll_Click rerolls every die whose
' keep box is unchecked, counts rolls in Roll, and after the third roll forces Keep. Cash chooses
' a settlement routine from how many player labels are visible; the routines move score
' differences between the C1..Cn balances using the S1..Sn scores.
Partial Public Class Yatky_6DiceForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Scores four of a kind as the sum of all six dice when at least four dice share a value.
    ''' </summary>
    Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Button4.Click
        Dim c1, c2, H, I, J, K As Integer
        ' Rebuilt from all six fields, kept dice included, because DiceRolled from btnRoll_Click
        ' holds only the dice rolled last.
        DiceRolled = Dice1 & Dice2 & Dice3 & Dice4 & Dice5 & Dice6
        ' For each die, K counts it plus the later dice equal to it. The first occurrence of a
        ' value therefore sees its full count. For dice 3,5,3,3,2,3 the string is "353323"; at H=1
        ' the value 3 matches positions 3, 4 and 6, so K=4 and the score is 21.
        For H = 1 To 6
            K = 1
            I = CInt(Mid(DiceRolled, H, 1))
            For J = H + 1 To 6
                c1 = CInt(Mid(DiceRolled, J, 1))
                If c1 = I Then
                    c2 = I
                    K = K + 1
                End If
            Next
            If K >= 4 Then
                Exit For
            End If
        Next
        ' If the loop never exits early, K holds the H=6 pass value of 1. In that case L4K is not
        ' assigned here, and the labels get whatever value it already holds.
        If K >= 4 Then
            DiceScore = Dice1 + Dice2 + Dice3 + Dice4 + Dice5 + Dice6
            L4K = DiceScore
        End If
        ' Every enabled player label gets the value. L4K is converted to text implicitly.
        If lblPlayer1.Enabled Then
            lbl1_4kind.Text = L4K
        End If
        If lblPlayer2.Enabled Then
            lbl2_4kind.Text = L4K
        End If
        If lblPlayer3.Enabled Then
            lbl3_4kind.Text = L4K
        End If
        If lblPlayer4.Enabled Then
            lbl4_4kind.Text = L4K
        End If
        If lblPlayer5.Enabled Then
            lbl5_4kind.Text = L4K
        End If
        If lblPlayer6.Enabled Then
            lbl6_4kind.Text = L4K
        End If
        ' The order matters. ButtonsOff zeroes the dice and Joker, so every read of them has to
        ' happen before this point.
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    ''' <summary>
    ''' Scores a full house as 25 when one value shows at least three times and a different value at
    ''' least twice.
    ''' </summary>
    Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Button5.Click
        Dim a1, a2, c1, c2, J, H, I, K, L As Integer
        DiceRolled = Dice1 & Dice2 & Dice3 & Dice4 & Dice5 & Dice6
        ' Finds a value that occurs at least three times. a1 is overwritten on every match, so
        ' after the early exit it holds the tripled value. For 2,2,5,5,5,1, a1 is set to 2 at H=1
        ' and then to 5 at H=3, where J reaches 3.
        For H = 1 To 6
            J = 1
            K = CInt(Mid(DiceRolled, H, 1))
            For I = H + 1 To 6
                c1 = CInt(Mid(DiceRolled, I, 1))
                If c1 = K Then
                    a1 = K
                    J = J + 1
                End If
            Next
            If J >= 3 Then
                Exit For
            End If
        Next
        ' Finds a pair whose value differs from a1. In the example, H=1 pairs the two 2s, so L=2
        ' and the hand scores. For two triples such as 2,2,2,5,5,5, the 5s supply the pair.
        For H = 1 To 6
            L = 1
            K = CInt(Mid(DiceRolled, H, 1))
            For I = H + 1 To 6
                c2 = CInt(Mid(DiceRolled, I, 1))
                If c2 = K AndAlso c2 <> a1 Then
                    a2 = K
                    L = L + 1
                End If
            Next
            If L >= 2 Then
                Exit For
            End If
        Next
        ' J and L only reach these thresholds through the early exits. A completed loop leaves
        ' each of them at 1.
        If J >= 3 And L >= 2 Then
            DiceScore = 25
            LFH = 25
        End If
        ' A joker from the rolled dice awards 25 whatever the dice show.
        If Joker > 0 Then
            LFH = 25
        End If
        If lblPlayer1.Enabled Then
            lbl1_house.Text = LFH
        End If
        If lblPlayer2.Enabled Then
            lbl2_house.Text = LFH
        End If
        If lblPlayer3.Enabled Then
            lbl3_house.Text = LFH
        End If
        If lblPlayer4.Enabled Then
            lbl4_house.Text = LFH
        End If
        If lblPlayer5.Enabled Then
            lbl5_house.Text = LFH
        End If
        If lblPlayer6.Enabled Then
            lbl6_house.Text = LFH
        End If
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    ''' <summary>
    ''' Scores a small straight as 30, choosing the test from how many equal pairs of dice exist.
    ''' </summary>
    Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Button6.Click
        Dim c1, c2, c3, I, J, K, L As Integer
        DiceRolled = Dice1 & Dice2 & Dice3 & Dice4 & Dice5 & Dice6
        ' c5 counts every pair of positions with equal values: a value shown twice adds 1, three
        ' times adds 3, four times adds 6. c3 records the last repeated value.
        Dim c5 As Integer = 0
        For I = 1 To 6
            L = CInt(Mid(DiceRolled, I, 1))
            For J = I + 1 To 6
                c1 = CInt(Mid(DiceRolled, J, 1))
                If c1 = L Then
                    c5 = c5 + 1
                    c3 = L
                End If
            Next
        Next
        ' Exactly one duplicated value, with the other dice distinct, leaves five distinct values.
        ' Subtracting the duplicate gives their sum. For dice 1,2,4,5,6,6 the sum is 24 minus 6,
        ' so c2=18 and LSS is set to 30.
        If c5 = 1 Then
            c2 = (Dice1 + Dice2 + Dice3 + Dice4 + Dice5 + Dice6 - c3)
            If c2 = 10 Or (c2 = 14 And InStr(DiceRolled, "1") = 0) Then
                DiceScore = 30
                LSS = 30
            ElseIf c2 = 18 Then
                DiceScore = 30
                LSS = 30
            End If
        ElseIf c5 = 0 Then
            ' With no equal pair, the plain six-dice sum is tested against 15, 20, 16 and 19.
            c2 = (Dice1 + Dice2 + Dice3 + Dice4 + Dice5 + Dice6)
            If c2 = 15 Or c2 = 20 Then
                DiceScore = 30
                LSS = 30
            ElseIf c2 = 16 Or c2 = 19 Then
                DiceScore = 30
                LSS = 30
            End If
        End If
        ' A joker forces 30, even when none of the sum tests matched.
        If Joker > 0 Then
            LSS = 30
        End If
        If lblPlayer1.Enabled Then
            lbl1_sstraight.Text = LSS
        End If
        If lblPlayer2.Enabled Then
            lbl2_sstraight.Text = LSS
        End If
        If lblPlayer3.Enabled Then
            lbl3_sstraight.Text = LSS
        End If
        If lblPlayer4.Enabled Then
            lbl4_sstraight.Text = LSS
        End If
        If lblPlayer5.Enabled Then
            lbl5_sstraight.Text = LSS
        End If
        If lblPlayer6.Enabled Then
            lbl6_sstraight.Text = LSS
        End If
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    ''' <summary>
    ''' Scores a large straight as 40 when no two dice are equal and the sum is 15 or 20.
    ''' </summary>
    Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Button7.Click
        Dim c1, c2, H, I, J, K As Integer
        DiceRolled = Dice1 & Dice2 & Dice3 & Dice4 & Dice5 & Dice6
        For H = 1 To 6
            I = 0
            J = CInt(Mid(DiceRolled, H, 1))
            For K = H + 1 To 6
                c1 = CInt(Mid(DiceRolled, K, 1))
                If c1 <> J Then
                    I = I + 1
                End If
            Next
            If I <> 6 - H Then
                Exit For
            End If
        Next
        ' H ends at 7 only when every pass completed without an early exit.
        If H = 7 Then
            c2 = (Dice1 + Dice2 + Dice3 + Dice4 + Dice5 + Dice6)
        End If
        If c2 = 15 Or c2 = 20 Then
            DiceScore = 40
            LS = 40
        End If
        If Joker > 0 Then
            LS = 40
        End If
        If lblPlayer1.Enabled Then
            lbl1_straight.Text = LS
        End If
        If lblPlayer2.Enabled Then
            lbl2_straight.Text = LS
        End If
        If lblPlayer3.Enabled Then
            lbl3_straight.Text = LS
        End If
        If lblPlayer4.Enabled Then
            lbl4_straight.Text = LS
        End If
        If lblPlayer5.Enabled Then
            lbl5_straight.Text = LS
        End If
        If lblPlayer6.Enabled Then
            lbl6_straight.Text = LS
        End If
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    ''' <summary>
    ''' Chance always scores the plain sum of all six dice.
    ''' </summary>
    Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Button8.Click
        DiceScore = Dice1 + Dice2 + Dice3 + Dice4 + Dice5 + Dice6
        LCH = DiceScore
        If lblPlayer1.Enabled Then
            lbl1_chance.Text = LCH
        End If
        If lblPlayer2.Enabled Then
            lbl2_chance.Text = LCH
        End If
        If lblPlayer3.Enabled Then
            lbl3_chance.Text = LCH
        End If
        If lblPlayer4.Enabled Then
            lbl4_chance.Text = LCH
        End If
        If lblPlayer5.Enabled Then
            lbl5_chance.Text = LCH

        End If
        If lblPlayer6.Enabled Then
            lbl6_chance.Text = LCH
        End If
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    ''' <summary>
    ''' Yatky is worth 50 for Joker 1, 100 for Joker 2, and 0 otherwise. Unlike the other handlers,
    ''' it does not read the dice.
    ''' </summary>
    Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Button9.Click
        'YATKY
        If Joker = 1 Then
            LY = 50
        ElseIf Joker = 2 Then
            LY = 100
        Else
            LY = 0
        End If
        ' Only the first enabled player in order gets the value. That player's Y field is stored
        ' as well.
        If lblPlayer1.Enabled Then
            Y1 = LY
            lbl1_yatky.Text = Y1
        ElseIf lblPlayer2.Enabled Then
            Y2 = LY
            lbl2_yatky.Text = Y2
        ElseIf lblPlayer3.Enabled Then
            Y3 = LY
            lbl3_yatky.Text = Y3
        ElseIf lblPlayer4.Enabled Then
            Y4 = LY
            lbl4_yatky.Text = Y4
        ElseIf lblPlayer5.Enabled Then
            Y5 = LY
            lbl5_yatky.Text = Y5
        ElseIf lblPlayer6.Enabled Then
            Y6 = LY
            lbl6_yatky.Text = Y6
        End If
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    ''' <summary>
    ''' Closes the turn by disabling both sets of scoring buttons and clearing the dice and joker.
    ''' Each handler calls it before TotalScore.
    ''' </summary>
    Sub ButtonsOff()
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
        ' Zeroed dice add nothing to the sums until the next roll sets them again.
        Dice1 = 0
        Dice2 = 0
        Dice3 = 0
        Dice4 = 0
        Dice5 = 0
        Dice6 = 0
        ' Joker is cleared here, so a handler that reads it must do so before calling this.
        Joker = 0
    End Sub
    Private Sub btnKeep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnKeep.Click
        Keep()
    End Sub

    ''' <summary>
    ''' Rolls every die whose keep box is unchecked, updates its image and field, and moves through
    ''' rolls one to three.
    ''' </summary>
    Private Sub btnRoll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnRoll.Click
        Dim I As Integer
        ' The option menus are locked once a roll starts.
        ThousandMenu.Enabled = False
        HundredMenu.Enabled = False
        OneMenu.Enabled = False
        TwoMenu.Enabled = False
        ThreeMenu.Enabled = False
        FourMenu.Enabled = False
        FiveMenu.Enabled = False
        SixMenu.Enabled = False
        ' Roll counts the rolls in the current turn. It is reset to 0 after the third.
        Roll += 1
        ' DiceRolled collects only the dice rolled now, so DiceCount later gives the number of
        ' rerolled dice. Kept dice keep their previous field values.
        DiceRolled = ""
        DiceCount = 0
        DisableCheckedBoxes()
        ' Both buttons stay disabled until all six dice have been drawn.
        btnKeep.Enabled = False
        btnRoll.Enabled = False
        'Iteration thru 6 dice
        For I = 1 To 6
            Select Case I
                Case 1 'DICE 1
                    ' A checked keep box leaves the die's image, field and DiceRolled entry
                    ' untouched.
                    If chkKeep1.Checked = False Then
                        ' RollDice is called once per die, and its result picks the image, the
                        ' digit and the field value together.
                        Select Case RollDice()
                            Case 1
                                imgDice1.Image = My.Resources.Dice1
                                DiceRolled = DiceRolled & "1"
                                Dice1 = 1
                            Case 2
                                imgDice1.Image = My.Resources.Dice2
                                DiceRolled = DiceRolled & "2"
                                Dice1 = 2
                            Case 3
                                imgDice1.Image = My.Resources.Dice3
                                DiceRolled = DiceRolled & "3"
                                Dice1 = 3
                            Case 4
                                imgDice1.Image = My.Resources.Dice4
                                DiceRolled = DiceRolled & "4"
                                Dice1 = 4
                            Case 5
                                imgDice1.Image = My.Resources.Dice5
                                DiceRolled = DiceRolled & "5"
                                Dice1 = 5
                            Case 6
                                imgDice1.Image = My.Resources.Dice6
                                DiceRolled = DiceRolled & "6"
                                Dice1 = 6
                        End Select
                        ' Refresh repaints the die at once instead of waiting for the roll loop to
                        ' finish.
                        imgDice1.Refresh()
                    End If
                Case 2 'DICE 2
                    If chkKeep2.Checked = False Then
                        Select Case RollDice()
                            Case 1
                                imgDice2.Image = My.Resources.Dice1
                                DiceRolled = DiceRolled & "1"
                                Dice2 = 1
                            Case 2
                                imgDice2.Image = My.Resources.Dice2
                                DiceRolled = DiceRolled & "2"
                                Dice2 = 2
                            Case 3
                                imgDice2.Image = My.Resources.Dice3
                                DiceRolled = DiceRolled & "3"
                                Dice2 = 3
                            Case 4
                                imgDice2.Image = My.Resources.Dice4
                                DiceRolled = DiceRolled & "4"
                                Dice2 = 4
                            Case 5
                                imgDice2.Image = My.Resources.Dice5
                                DiceRolled = DiceRolled & "5"
                                Dice2 = 5
                            Case 6
                                imgDice2.Image = My.Resources.Dice6
                                DiceRolled = DiceRolled & "6"
                                Dice2 = 6
                        End Select
                        imgDice2.Refresh()
                    End If
                Case 3 'DICE 3
                    If chkKeep3.Checked = False Then
                        Select Case RollDice()
                            Case 1
                                imgDice3.Image = My.Resources.Dice1
                                DiceRolled = DiceRolled & "1"
                                Dice3 = 1
                            Case 2
                                imgDice3.Image = My.Resources.Dice2
                                DiceRolled = DiceRolled & "2"
                                Dice3 = 2
                            Case 3
                                imgDice3.Image = My.Resources.Dice3
                                DiceRolled = DiceRolled & "3"
                                Dice3 = 3
                            Case 4
                                imgDice3.Image = My.Resources.Dice4
                                DiceRolled = DiceRolled & "4"
                                Dice3 = 4
                            Case 5
                                imgDice3.Image = My.Resources.Dice5
                                DiceRolled = DiceRolled & "5"
                                Dice3 = 5
                            Case 6
                                imgDice3.Image = My.Resources.Dice6
                                DiceRolled = DiceRolled & "6"
                                Dice3 = 6
                        End Select
                        imgDice3.Refresh()
                    End If
                Case 4 'DICE 4
                    If chkKeep4.Checked = False Then
                        Select Case RollDice()
                            Case 1
                                imgDice4.Image = My.Resources.Dice1
                                DiceRolled = DiceRolled & "1"
                                Dice4 = 1
                            Case 2
                                imgDice4.Image = My.Resources.Dice2
                                DiceRolled = DiceRolled & "2"
                                Dice4 = 2
                            Case 3
                                imgDice4.Image = My.Resources.Dice3
                                DiceRolled = DiceRolled & "3"
                                Dice4 = 3
                            Case 4
                                imgDice4.Image = My.Resources.Dice4
                                DiceRolled = DiceRolled & "4"
                                Dice4 = 4
                            Case 5
                                imgDice4.Image = My.Resources.Dice5
                                DiceRolled = DiceRolled & "5"
                                Dice4 = 5
                            Case 6
                                imgDice4.Image = My.Resources.Dice6
                                DiceRolled = DiceRolled & "6"
                                Dice4 = 6
                        End Select
                        imgDice4.Refresh()
                    End If
                Case 5 'DICE 5
                    If chkKeep5.Checked = False Then
                        Select Case RollDice()
                            Case 1
                                imgDice5.Image = My.Resources.Dice1
                                DiceRolled = DiceRolled & "1"
                                Dice5 = 1
                            Case 2
                                imgDice5.Image = My.Resources.Dice2
                                DiceRolled = DiceRolled & "2"
                                Dice5 = 2
                            Case 3
                                imgDice5.Image = My.Resources.Dice3
                                DiceRolled = DiceRolled & "3"
                                Dice5 = 3
                            Case 4
                                imgDice5.Image = My.Resources.Dice4
                                DiceRolled = DiceRolled & "4"
                                Dice5 = 4
                            Case 5
                                imgDice5.Image = My.Resources.Dice5
                                DiceRolled = DiceRolled & "5"
                                Dice5 = 5
                            Case 6
                                imgDice5.Image = My.Resources.Dice6
                                DiceRolled = DiceRolled & "6"
                                Dice5 = 6
                        End Select
                        imgDice5.Refresh()
                    End If
                Case 6 'DICE 6
                    If chkKeep6.Checked = False Then
                        Select Case RollDice()
                            Case 1
                                imgDice6.Image = My.Resources.Dice1
                                DiceRolled = DiceRolled & "1"
                                Dice6 = 1
                            Case 2
                                imgDice6.Image = My.Resources.Dice2
                                DiceRolled = DiceRolled & "2"
                                Dice6 = 2
                            Case 3
                                imgDice6.Image = My.Resources.Dice3
                                DiceRolled = DiceRolled & "3"
                                Dice6 = 3
                            Case 4
                                imgDice6.Image = My.Resources.Dice4
                                DiceRolled = DiceRolled & "4"
                                Dice6 = 4
                            Case 5
                                imgDice6.Image = My.Resources.Dice5
                                DiceRolled = DiceRolled & "5"
                                Dice6 = 5
                            Case 6
                                imgDice6.Image = My.Resources.Dice6
                                DiceRolled = DiceRolled & "6"
                                Dice6 = 6
                        End Select
                        imgDice6.Refresh()
                    End If
            End Select
        Next I
        ' The sound only plays when Sound is 1. Background mode lets the handler continue without
        ' waiting.
        If Sound = 1 Then
            My.Computer.Audio.Play(My.Resources.dice, AudioPlayMode.Background)
        End If
        btnRoll.Enabled = True
        btnKeep.Enabled = True
        DiceCount = Len(DiceRolled)
        ' Yatky runs after the new values are in the dice fields, so it sees the finished roll.
        Yatky()
        If Roll = 1 Then
            lblWinner.Text = "První kolo."
        End If
        If Roll = 2 Then
            lblWinner.Text = "Druhé kolo."
        End If
        ' The third roll ends rolling: Roll is reset, the roll button is disabled, and Keep is
        ' called automatically.
        If Roll = 3 Then
            Roll = 0
            btnRoll.Enabled = False
            Keep()
        End If
        ' KeepFlag is cleared after every roll, including the third.
        KeepFlag = 0
    End Sub
    ''' <summary>
    ''' The number of players is taken from which player labels are visible. When labels are visible
    ''' as a run starting from player 1, exactly one test matches. With only player 1 visible,
    ''' nothing is settled.
    ''' </summary>
    Sub Cash()
        If lblPlayer6.Visible = True Then
            Cash6()
        End If
        If lblPlayer6.Visible = False And lblPlayer5.Visible = True Then
            Cash5()
        End If
        If lblPlayer5.Visible = False And lblPlayer4.Visible = True Then
            Cash4()
        End If
        If lblPlayer4.Visible = False And lblPlayer3.Visible = True Then
            Cash3()
        End If
        If lblPlayer3.Visible = False And lblPlayer2.Visible = True Then
            Cash2()
        End If
    End Sub
    ''' <summary>
    ''' Two-player settlement: player 1 gains S1 - S2 and player 2 loses the same amount, so the two
    ''' balances change by opposite amounts.
    ''' </summary>
    Sub Cash2()
        ' Both cash labels start green and turn red below if their balance is negative.
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        Dim PR As Decimal
        ' With ThousandMenu checked, the full score difference is paid. Otherwise a tenth is paid,
        ' fractions included, so a difference of 75 pays 7.5.
        If ThousandMenu.Checked = True Then
            PR = S1 - S2
        Else
            PR = ((S1 - S2) / 10)
        End If

        ' When player 1 is first, PR is positive. For S1=250 and S2=180 with the menu unchecked,
        ' PR=7, so C1 gains 7 and C2 loses 7.
        If R1 = 1 Then 'PLAYER 1 JE PRVNI
            C1 = C1 + PR
            lblW1.Text = PR
            lblW1.ForeColor = Color.Green
            C2 = C2 - PR
            lblW2.Text = -PR
        End If
        ' The arithmetic matches the player 1 branch. With player 2 ahead, PR is negative, so C2
        ' rises and C1 falls. Only the green label differs.
        If R2 = 1 Then 'PLAYER 2 JE PRVNI 
            C2 = C2 - PR
            lblW2.Text = -PR
            lblW2.ForeColor = Color.Green
            C1 = C1 + PR
            lblW1.Text = PR
        End If
        'CHECK NEGATIVE NUMBERS
        If C1 < 0 Then
            lblCash1.ForeColor = Color.Red
        End If
        If C2 < 0 Then
            lblCash2.ForeColor = Color.Red
        End If
        ' Decimal balances are converted to label text implicitly.
        lblCash1.Text = C1
        lblCash2.Text = C2
    End Sub
    ''' <summary>
    ''' Three-player settlement: the player ranked first collects the difference from each of the
    ''' other two, and nothing moves between those two. Each branch's changes add up to zero.
    ''' </summary>
    Sub Cash3()
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green
        Dim PR1, PR2, PR3 As Decimal

        ' PR1, PR2 and PR3 are the pairwise differences 1–2, 1–3 and 2–3, scaled the same way as
        ' in Cash2.
        If ThousandMenu.Checked = True Then
            PR1 = S1 - S2
            PR2 = S1 - S3
            PR3 = S2 - S3
        Else
            PR1 = ((S1 - S2) / 10)
            PR2 = ((S1 - S3) / 10)
            PR3 = ((S2 - S3) / 10)
        End If

        ' For S1=300, S2=200 and S3=150 with the menu unchecked, PR1=10 and PR2=15, so C1 gains
        ' 25, C2 loses 10 and C3 loses 15.
        If lblRank1.Text = "1" Then 'PLAYER 1 JE PRVNI
            C1 = C1 + PR1 + PR2
            lblW1.Text = PR1 + PR2
            lblW1.ForeColor = Color.Green
            C2 = C2 - PR1
            C3 = C3 - PR2
            lblW2.Text = -PR1
            lblW3.Text = -PR2
        End If
        ' Player 2 first makes PR1 negative, so player 2 gains -PR1 from player 1 plus PR3 from
        ' player 3.
        If lblRank2.Text = "1" Then 'PLAYER 2 JE PRVNI 
            C2 = C2 - PR1 + PR3
            lblW2.Text = -PR1 + PR3
            lblW2.ForeColor = Color.Green
            C1 = C1 + PR1
            C3 = C3 - PR3
            lblW1.Text = PR1
            lblW3.Text = -PR3
        End If
        ' Player 3 first makes PR2 and PR3 negative, so subtracting both credits player 3 while C1
        ' and C2 fall.
        If lblRank3.Text = "1" Then 'PLAYER 3 JE PRVNI 
            C3 = C3 - PR2 - PR3
            lblW3.Text = -PR2 - PR3
            lblW3.ForeColor = Color.Green
            C1 = C1 + PR2
            C2 = C2 + PR3
            lblW1.Text = PR2
            lblW2.Text = PR3
        End If
        'CHECK NEGATIVE NUMBERS
        If C1 < 0 Then
            lblCash1.ForeColor = Color.Red
        End If
        If C2 < 0 Then
            lblCash2.ForeColor = Color.Red
        End If
        If C3 < 0 Then
            lblCash3.ForeColor = Color.Red
        End If

        ' The labels are written after the colour checks, so text and colour both reflect the
        ' updated balances.
        lblCash1.Text = C1
        lblCash2.Text = C2
        lblCash3.Text = C3
    End Sub

End Class

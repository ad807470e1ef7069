' Settles money between players from their scores, and re-enables the scoring buttons a player may
' still press. Cash5 and Cash6 read the scores S1 to S6 and the rank labels. They compute every
' pairwise score difference and move that amount between each other player and whichever player's
' rank label reads "1". They add to the running cash fields C1 to C6 rather than resetting them,
' so each call is one more settlement, and no money moves if no rank label reads "1". The Check
' routines look at one player's score-sheet labels and enable the button for each category that is
' still empty.
Partial Public Class Yatky_12DiceForm
    Inherits System.Windows.Forms.Form

    Public Sub Cash5()
        ' Every cash label is reset to green first so that a balance that has climbed back to zero
        ' or above loses the red from an earlier call. The negative check at the end then re-marks
        ' the ones below zero.
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green
        lblCash4.ForeColor = Color.Green
        lblCash5.ForeColor = Color.Green
        ' Each SX holds one pair's difference, always the lower-numbered player minus the higher.
        ' SX1 to SX4 pair player 1 with players 2 to 5, SX5 to SX7 pair player 2 with 3 to 5, SX8
        ' and SX9 pair player 3 with 4 and 5, and SX10 pairs 4 with 5. In VB.NET all ten are
        ' Decimal.
        Dim SX1, SX2, SX3, SX4, SX5, SX6, SX7, SX8, SX9, SX10 As Decimal
        ' With the thousand option the full point difference is the amount; otherwise it is a
        ' tenth. Decimal keeps fractions, so scores 255 and 200 give 5.5 rather than a rounded
        ' value.
        If ThousandMenu.Checked = True Then
            SX1 = S1 - S2
            SX2 = S1 - S3
            SX3 = S1 - S4
            SX4 = S1 - S5
            SX5 = S2 - S3
            SX6 = S2 - S4
            SX7 = S2 - S5
            SX8 = S3 - S4
            SX9 = S3 - S5
            SX10 = S4 - S5
        Else
            SX1 = (S1 - S2) / 10
            SX2 = (S1 - S3) / 10
            SX3 = (S1 - S4) / 10
            SX4 = (S1 - S5) / 10
            SX5 = (S2 - S3) / 10
            SX6 = (S2 - S4) / 10
            SX7 = (S2 - S5) / 10
            SX8 = (S3 - S4) / 10
            SX9 = (S3 - S5) / 10
            SX10 = (S4 - S5) / 10

        End If
        ' The winner collects its own score minus each other player's score, and that player loses
        ' the same amount. For example, in tenth mode with scores 250, 200, 180, 150 and 100, SX1
        ' to SX4 are 5, 7, 10 and 15. C1 rises by 37 and C2 to C5 fall by 5, 7, 10 and 15, so the
        ' changes sum to zero. The lblW labels show this round's change per player, not the cash
        ' total.
        If lblRank1.Text = "1" Then
            C1 = C1 + SX1 + SX2 + SX3 + SX4
            lblW1.Text = SX1 + SX2 + SX3 + SX4
            lblW1.ForeColor = Color.Green
            C2 -= SX1
            C3 -= SX2
            lblW2.Text = -SX1
            lblW3.Text = -SX2
            C4 -= SX3
            C5 -= SX4
            lblW4.Text = -SX3
            lblW5.Text = -SX4
        End If
        ' The pair with player 1 is stored as S1 - S2, so for player 2 as winner its sign is
        ' flipped. Player 2 gains -SX1 and player 1 gains SX1, which is negative when player 2
        ' scored more.
        If lblRank2.Text = "1" Then
            C2 = C2 - SX1 + SX5 + SX6 + SX7
            lblW2.Text = -SX1 + SX5 + SX6 + SX7
            lblW2.ForeColor = Color.Green
            C1 += SX1
            C3 -= SX5
            lblW1.Text = SX1
            lblW3.Text = -SX5
            C4 -= SX6
            C5 -= SX7
            lblW4.Text = -SX6
            lblW5.Text = -SX7
        End If
        ' The rank blocks are separate Ifs, so if several labels read "1", each matching block
        ' applies its transfers to the cash fields. Each lblW label then keeps only the value
        ' written by the last matching block.
        If lblRank3.Text = "1" Then
            C3 = C3 - SX2 - SX5 + SX8 + SX9
            lblW3.Text = -SX2 - SX5 + SX8 + SX9
            lblW3.ForeColor = Color.Green
            C1 += SX2
            C2 += SX5
            lblW1.Text = SX2
            lblW2.Text = SX5
            C4 -= SX8
            C5 -= SX9
            lblW4.Text = -SX8
            lblW5.Text = -SX9
        End If
        If lblRank4.Text = "1" Then
            C4 = C4 - SX3 - SX6 - SX8 + SX10
            lblW4.Text = -SX3 - SX6 - SX8 + SX10
            lblW4.ForeColor = Color.Green
            C1 += SX3
            C2 += SX6
            lblW1.Text = SX3
            lblW2.Text = SX6
            C3 += SX8
            C5 -= SX10
            lblW3.Text = SX8
            lblW5.Text = -SX10
        End If
        ' Player 5 is the second member of every pair, so all four differences enter negated. With
        ' S5 highest they are all negative, and the subtraction becomes a gain.
        If lblRank5.Text = "1" Then
            C5 = C5 - SX4 - SX7 - SX9 - SX10
            lblW5.Text = -SX4 - SX7 - SX9 - SX10
            lblW5.ForeColor = Color.Green
            C1 += SX4
            C2 += SX7
            lblW1.Text = SX4
            lblW2.Text = SX7
            C3 += SX9
            C4 += SX10
            lblW3.Text = SX9
            lblW4.Text = SX10
        End If

        ' The Decimal balances go into Text through VB's implicit conversion to string.
        If C1 < 0 Then lblCash1.ForeColor = Color.Red
        If C2 < 0 Then lblCash2.ForeColor = Color.Red
        If C3 < 0 Then lblCash3.ForeColor = Color.Red
        If C4 < 0 Then lblCash4.ForeColor = Color.Red
        If C5 < 0 Then lblCash5.ForeColor = Color.Red
        lblCash1.Text = C1
        lblCash2.Text = C2
        lblCash3.Text = C3
        lblCash4.Text = C4
        lblCash5.Text = C5
    End Sub
    ''' <summary>
    ''' Settles the same way as Cash5 for six players with fifteen pairs, numbered in the same
    ''' order. SX1 to SX5 pair player 1 with 2 to 6, SX6 to SX9 pair player 2 with 3 to 6, SX10 to
    ''' SX12 pair player 3 with 4 to 6, SX13 and SX14 pair player 4 with 5 and 6, and SX15 pairs 5
    ''' with 6.
    ''' </summary>
    Public Sub Cash6()
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green
        lblCash4.ForeColor = Color.Green
        lblCash5.ForeColor = Color.Green
        lblCash6.ForeColor = Color.Green
        Dim SX1, SX2, SX3, SX4, SX5, SX6, SX7, SX8, SX9, SX10, SX11, SX12, SX13, SX14, SX15 As Decimal
        If ThousandMenu.Checked = True Then
            SX1 = S1 - S2
            SX2 = S1 - S3
            SX3 = S1 - S4
            SX4 = S1 - S5
            SX5 = S1 - S6
            SX6 = S2 - S3
            SX7 = S2 - S4
            SX8 = S2 - S5
            SX9 = S2 - S6
            SX10 = S3 - S4
            SX11 = S3 - S5
            SX12 = S3 - S6
            SX13 = S4 - S5
            SX14 = S4 - S6
            SX15 = S5 - S6
        Else
            SX1 = (S1 - S2) / 10
            SX2 = (S1 - S3) / 10
            SX3 = (S1 - S4) / 10
            SX4 = (S1 - S5) / 10
            SX5 = (S1 - S6) / 10
            SX6 = (S2 - S3) / 10
            SX7 = (S2 - S4) / 10
            SX8 = (S2 - S5) / 10
            SX9 = (S2 - S6) / 10
            SX10 = (S3 - S4) / 10
            SX11 = (S3 - S5) / 10
            SX12 = (S3 - S6) / 10
            SX13 = (S4 - S5) / 10
            SX14 = (S4 - S6) / 10
            SX15 = (S5 - S6) / 10
        End If
        ' Each pair appears in the winner's block once for the winner and once for the other
        ' player, with opposite signs, which keeps the total change at zero. Here player 1 as
        ' winner gains SX1 to SX5, for example 5 + 7 + 10 + 15 + 20 = 57, while the others lose
        ' those amounts one each.
        If lblRank1.Text = "1" Then
            C1 = C1 + SX1 + SX2 + SX3 + SX4 + SX5
            lblW1.Text = SX1 + SX2 + SX3 + SX4 + SX5
            lblW1.ForeColor = Color.Green
            C2 -= SX1
            C3 -= SX2
            lblW2.Text = -SX1
            lblW3.Text = -SX2
            C4 -= SX3
            C5 -= SX4
            lblW4.Text = -SX3
            lblW5.Text = -SX4
            C6 -= SX5
            lblW6.Text = -SX5
        End If
        ' Player 2's pair with player 1 comes in negated because it is stored as S1 - S2. Its
        ' pairs with players 3 to 6 (SX6 to SX9) come in as they stand.
        If lblRank2.Text = "1" Then
            C2 = C2 - SX1 + SX6 + SX7 + SX8 + SX9
            lblW2.Text = -SX1 + SX6 + SX7 + SX8 + SX9
            lblW2.ForeColor = Color.Green
            C1 += SX1
            C3 -= SX6
            lblW1.Text = SX1
            lblW3.Text = -SX6
            C4 -= SX7
            C5 -= SX8
            lblW4.Text = -SX7
            lblW5.Text = -SX8
            C6 -= SX9
            lblW6.Text = -SX9
        End If
        If lblRank3.Text = "1" Then
            C3 = C3 - SX2 - SX6 + SX10 + SX11 + SX12
            lblW3.Text = -SX2 - SX6 + SX10 + SX11 + SX12
            lblW3.ForeColor = Color.Green
            C1 += SX2
            C2 += SX6
            lblW1.Text = SX2
            lblW2.Text = SX6
            C4 -= SX10
            C5 -= SX11
            lblW4.Text = -SX10
            lblW5.Text = -SX11
            C6 -= SX12
            lblW6.Text = -SX12
        End If
        If lblRank4.Text = "1" Then
            C4 = C4 - SX3 - SX7 - SX10 + SX13 + SX14
            lblW4.Text = -SX3 - SX7 - SX10 + SX13 + SX14
            lblW4.ForeColor = Color.Green
            C1 += SX3
            C2 += SX7
            lblW1.Text = SX3
            lblW2.Text = SX7
            C3 += SX10
            C5 -= SX13
            lblW3.Text = SX10
            lblW5.Text = -SX13
            C6 -= SX14
            lblW6.Text = -SX14
        End If
        ' Player 5 sits second in four pairs and first only in SX15, so only that one is added
        ' directly.
        If lblRank5.Text = "1" Then
            C5 = C5 - SX4 - SX8 - SX11 - SX13 + SX15
            lblW5.Text = -SX4 - SX8 - SX11 - SX13 + SX15
            lblW5.ForeColor = Color.Green
            C1 += SX4
            C2 += SX8
            lblW1.Text = SX4
            lblW2.Text = SX8
            C3 += SX11
            C4 += SX13
            lblW3.Text = SX11
            lblW4.Text = SX13
            C6 -= SX15
            lblW6.Text = -SX15
        End If
        ' Player 6 is the second member of every one of its five pairs, so all are negated,
        ' mirroring player 5 in Cash5.
        If lblRank6.Text = "1" Then
            C6 = C6 - SX5 - SX9 - SX12 - SX14 - SX15
            lblW6.Text = -SX5 - SX9 - SX12 - SX14 - SX15
            lblW6.ForeColor = Color.Green
            C1 += SX5
            C2 += SX9
            lblW1.Text = SX5
            lblW2.Text = SX9
            C3 += SX12
            C4 += SX14
            lblW3.Text = SX12
            lblW4.Text = SX14
            C5 += SX15
            lblW5.Text = SX15
        End If
        ' Same sign-based colouring as in Cash5, extended to the sixth label.
        If C1 < 0 Then lblCash1.ForeColor = Color.Red
        If C2 < 0 Then lblCash2.ForeColor = Color.Red
        If C3 < 0 Then lblCash3.ForeColor = Color.Red
        If C4 < 0 Then lblCash4.ForeColor = Color.Red
        If C5 < 0 Then lblCash5.ForeColor = Color.Red
        If C6 < 0 Then lblCash6.ForeColor = Color.Red
        lblCash1.Text = C1
        lblCash2.Text = C2
        lblCash3.Text = C3
        lblCash4.Text = C4
        lblCash5.Text = C5
        lblCash6.Text = C6

    End Sub

    ''' <summary>
    ''' Enables the button for each category whose cell in player 1's column is still empty. btn1 to
    ''' btn6 match the number rows, and Button1 to Button9 match the combination rows from 1pair
    ''' through yatky. An empty Text is the only test, so any text at all, including "0", counts as
    ''' filled. It only ever sets Enabled to True, so the result is the right set of buttons only if
    ''' they start disabled.
    ''' </summary>
    Private Sub Check1()
        If lbl1_1.Text = "" Then btn1.Enabled = True
        If lbl1_2.Text = "" Then btn2.Enabled = True
        If lbl1_3.Text = "" Then btn3.Enabled = True
        If lbl1_4.Text = "" Then btn4.Enabled = True
        If lbl1_5.Text = "" Then btn5.Enabled = True
        If lbl1_6.Text = "" Then btn6.Enabled = True
        If lbl1_1pair.Text = "" Then Button1.Enabled = True
        If lbl1_2pairs.Text = "" Then Button2.Enabled = True
        If lbl1_3kind.Text = "" Then Button3.Enabled = True
        If lbl1_4kind.Text = "" Then Button4.Enabled = True
        If lbl1_house.Text = "" Then Button5.Enabled = True
        If lbl1_sstraight.Text = "" Then Button6.Enabled = True
        If lbl1_straight.Text = "" Then Button7.Enabled = True
        If lbl1_chance.Text = "" Then Button8.Enabled = True
        If lbl1_yatky.Text = "" Then Button9.Enabled = True
    End Sub
    ''' <summary>
    ''' Same test as Check1 against player 2's labels, driving the same shared buttons. Check1 is
    ''' Private, while this one is Public.
    ''' </summary>
    Public Sub Check2()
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
    ''' Same test as Check1 against player 3's labels, enabling the shared buttons for player 3's
    ''' open cells.
    ''' </summary>
    Public Sub Check3()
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
    ''' Same test as Check1 against player 4's labels. There are only four of these routines, so
    ''' players 5 and 6 have no matching routine here.
    ''' </summary>
    Public Sub Check4()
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

End Class

' Settles money between players after a round and re-enables scoring buttons. Cash4, Cash5 and
' Cash6 handle four, five and six players the same way. Each takes the pairwise differences of S1
' onward, optionally divides them by 10, and moves them from the other players to whichever
' player's rank label reads "1". It then updates C1 onward and the lblW and lblCash labels. The C
' values persist between calls, so each call adds to running totals rather than replacing them.
' Check1 and Check2 turn on the category buttons whose label for player 1 or player 2 is still
' empty.
Partial Public Class Yatky_6DiceForm
    Inherits Form

#Region "Cash"

    ''' <summary>
    ''' Four-player settlement. Every transfer block below is zero-sum: what the rank-1 player gains
    ''' is exactly what the other three lose in total, so C1 to C4 keep the same sum across a call.
    ''' </summary>
    Sub Cash4()
        ' Cash labels start green on each call, and only those whose total ends below zero are
        ' turned red at the end.
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green
        lblCash4.ForeColor = Color.Green

        ' กำหนดจำนวนเงินที่จ่าย
        Dim Win12, Win13, Win14, Win23, Win24, Win34 As Decimal
        ' WinXY is always SX minus SY, so it is negative when the later player has the higher
        ' value. With the menu checked the full difference is paid, otherwise a tenth: a
        ' difference of 70 pays 70 or 7.
        If ThousandMenu.Checked = True Then
            Win12 = S1 - S2
            Win13 = S1 - S3
            Win14 = S1 - S4
            Win23 = S2 - S3
            Win24 = S2 - S4
            Win34 = S3 - S4
        Else
            Win12 = (S1 - S2) / 10
            Win13 = (S1 - S3) / 10
            Win14 = (S1 - S4) / 10
            Win23 = (S2 - S3) / 10
            Win24 = (S2 - S4) / 10
            Win34 = (S3 - S4) / 10
        End If

        ' Only blocks whose rank label reads "1" run. If more than one reads "1", each applies its
        ' transfers to the C values in turn, and the later block's lblW texts overwrite the
        ' earlier ones. If none does, the C values are unchanged and only the labels are
        ' refreshed.
        If lblRank1.Text = "1" Then     ' เงิน Player1
            C1 = C1 + Win12 + Win13 + Win14
            lblW1.Text = Win12 + Win13 + Win14
            lblW1.ForeColor = Color.Green

            C2 = C2 - Win12          ' เงิน Player2
            C3 = C3 - Win13          ' เงิน Player3
            lblW2.Text = -Win12
            lblW3.Text = -Win13

            C4 = C4 - Win14          ' เงิน Player4
            lblW4.Text = -Win14
        End If
        ' Player 2 collects -Win12 from player 1 because Win12 is S1 minus S2. Example with the
        ' menu unchecked, S1=100, S2=250, S3=180 and S4=120: Win12=-15, Win23=7 and Win24=13. C2
        ' gains 15+7+13=35, while C1, C3 and C4 change by -15, -7 and -13.
        If lblRank2.Text = "1" Then     ' เงิน Player2
            C2 = C2 - Win12 + Win23 + Win24
            lblW2.Text = -Win12 + Win23 + Win24
            lblW2.ForeColor = Color.Green

            C1 = C1 + Win12                  ' เงิน Player1
            C3 = C3 - Win23                  ' เงิน Player3
            lblW1.Text = Win12
            lblW3.Text = -Win23

            C4 = C4 - Win24                  ' เงิน Player4
            lblW4.Text = -Win24
        End If
        If lblRank3.Text = "1" Then     ' เงิน Player3
            C3 = C3 - Win13 - Win23 + Win34
            lblW3.Text = -Win13 - Win23 + Win34
            lblW3.ForeColor = Color.Green

            C1 = C1 + Win13            ' เงิน Player1
            C2 = C2 + Win23            ' เงิน Player2
            lblW1.Text = Win13
            lblW2.Text = Win23

            C4 = C4 - Win34            ' เงิน Player4
            lblW4.Text = -Win34
        End If
        ' Player 4 is listed second in every pair, so all three of its amounts are subtracted.
        ' Each is negative when player 4 holds the highest value, which turns the subtraction into
        ' a gain.
        If lblRank4.Text = "1" Then     ' เงิน Player4
            C4 = C4 - Win14 - Win24 - Win34
            lblW4.Text = -Win14 - Win24 - Win34
            lblW4.ForeColor = Color.Green

            C1 = C1 + Win14             ' เงิน Player1
            C2 = C2 + Win24               ' เงิน Player2
            lblW1.Text = Win14
            lblW2.Text = Win24

            C3 = C3 + Win34            ' เงิน Player3
            lblW3.Text = Win34
        End If

        ' Colours are decided from the updated totals before the texts are written, and the
        ' Decimal values are converted implicitly to label text.
        If C1 < 0 Then lblCash1.ForeColor = Color.Red
        If C2 < 0 Then lblCash2.ForeColor = Color.Red
        If C3 < 0 Then lblCash3.ForeColor = Color.Red
        If C4 < 0 Then lblCash4.ForeColor = Color.Red

        lblCash1.Text = C1
        lblCash2.Text = C2
        lblCash3.Text = C3
        lblCash4.Text = C4
    End Sub

    ''' <summary>
    ''' Same scheme as Cash4 with a fifth player. There are ten pairwise amounts, and each rank
    ''' block adds the winner's differences, with the sign flipped for pairs where the winner is
    ''' listed second.
    ''' </summary>
    Sub Cash5()
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green
        lblCash4.ForeColor = Color.Green
        lblCash5.ForeColor = Color.Green

        ' กำหนดจำนวนเงินที่จ่าย
        Dim Win12, Win13, Win14, Win15, Win23, Win24, Win25, Win34, Win35, Win45 As Decimal
        ' Same full-or-tenth choice as in Cash4, applied to all ten pairs.
        If ThousandMenu.Checked = True Then
            Win12 = S1 - S2
            Win13 = S1 - S3
            Win14 = S1 - S4
            Win15 = S1 - S5
            Win23 = S2 - S3
            Win24 = S2 - S4
            Win25 = S2 - S5
            Win34 = S3 - S4
            Win35 = S3 - S5
            Win45 = S4 - S5
        Else
            Win12 = (S1 - S2) / 10
            Win13 = (S1 - S3) / 10
            Win14 = (S1 - S4) / 10
            Win15 = (S1 - S5) / 10
            Win23 = (S2 - S3) / 10
            Win24 = (S2 - S4) / 10
            Win25 = (S2 - S5) / 10
            Win34 = (S3 - S4) / 10
            Win35 = (S3 - S5) / 10
            Win45 = (S4 - S5) / 10
        End If

        If lblRank1.Text = "1" Then     ' เงิน Player1
            C1 = C1 + Win12 + Win13 + Win14 + Win15
            lblW1.Text = Win12 + Win13 + Win14 + Win15
            lblW1.ForeColor = Color.Green

            C2 = C2 - Win12          ' เงิน Player2
            C3 = C3 - Win13          ' เงิน Player3
            lblW2.Text = -Win12
            lblW3.Text = -Win13

            C4 = C4 - Win14          ' เงิน Player4
            C5 = C5 - Win15          ' เงิน Player5
            lblW4.Text = -Win14
            lblW5.Text = -Win15
        End If
        If lblRank2.Text = "1" Then     ' เงิน Player2
            C2 = C2 - Win12 + Win23 + Win24 + Win25
            lblW2.Text = -Win12 + Win23 + Win24 + Win25
            lblW2.ForeColor = Color.Green

            C1 = C1 + Win12                  ' เงิน Player1
            C3 = C3 - Win23                  ' เงิน Player3
            lblW1.Text = Win12
            lblW3.Text = -Win23

            C4 = C4 - Win24                  ' เงิน Player4
            C5 = C5 - Win25
            lblW4.Text = -Win24
            lblW5.Text = -Win25
        End If
        If lblRank3.Text = "1" Then     ' เงิน Player3
            C3 = C3 - Win13 - Win23 + Win34 + Win35
            lblW3.Text = -Win13 - Win23 + Win34 + Win35
            lblW3.ForeColor = Color.Green

            C1 = C1 + Win13            ' เงิน Player1
            C2 = C2 + Win23            ' เงิน Player2
            lblW1.Text = Win13
            lblW2.Text = Win23

            C4 = C4 - Win34            ' เงิน Player4
            C5 = C5 - Win35
            lblW4.Text = -Win34
            lblW5.Text = -Win35
        End If
        ' Player 4 now has one pair where it is listed first, so Win45 is added and player 5 pays
        ' it. The three earlier pairs are subtracted as in Cash4.
        If lblRank4.Text = "1" Then     ' เงิน Player4
            C4 = C4 - Win14 - Win24 - Win34 + Win45
            lblW4.Text = -Win14 - Win24 - Win34 + Win45
            lblW4.ForeColor = Color.Green

            C1 = C1 + Win14             ' เงิน Player1
            C2 = C2 + Win24               ' เงิน Player2
            lblW1.Text = Win14
            lblW2.Text = Win24

            C3 = C3 + Win34            ' เงิน Player3
            C5 = C5 - Win45
            lblW3.Text = Win34
            lblW5.Text = -Win45
        End If
        ' Player 5 is listed second in all four of its pairs, so every amount is subtracted from
        ' C5 and credited to the other player of that pair.
        If lblRank5.Text = "1" Then     ' เงิน Player5
            C5 = C5 - Win15 - Win25 - Win35 - Win45
            lblW5.Text = -Win15 - Win25 - Win35 - Win45
            lblW5.ForeColor = Color.Green

            C1 = C1 + Win15             ' เงิน Player1
            C2 = C2 + Win25               ' เงิน Player2
            lblW1.Text = Win15
            lblW2.Text = Win25

            C3 = C3 + Win35            ' เงิน Player3
            C4 = C4 + Win45
            lblW3.Text = Win35
            lblW4.Text = Win45
        End If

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
    ''' Six-player version with fifteen pairs. The rank-1 player's change is the sum of its pair
    ''' amounts, taken as is where it is listed first and negated where it is second, so the six C
    ''' values again keep their total.
    ''' </summary>
    Sub Cash6()
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green
        lblCash4.ForeColor = Color.Green
        lblCash5.ForeColor = Color.Green
        lblCash6.ForeColor = Color.Green

        ' กำหนดจำนวนเงินที่จ่าย
        Dim Win12, Win13, Win14, Win15, Win16, _
            Win23, Win24, Win25, Win26, _
            Win34, Win35, Win36, _
            Win45, Win46, _
            Win56 As Decimal
        If ThousandMenu.Checked = True Then
            Win12 = S1 - S2
            Win13 = S1 - S3
            Win14 = S1 - S4
            Win15 = S1 - S5
            Win16 = S1 - S6
            Win23 = S2 - S3
            Win24 = S2 - S4
            Win25 = S2 - S5
            Win26 = S2 - S6
            Win34 = S3 - S4
            Win35 = S3 - S5
            Win36 = S3 - S6
            Win45 = S4 - S5
            Win46 = S4 - S6
            Win56 = S5 - S6
        Else
            Win12 = (S1 - S2) / 10
            Win13 = (S1 - S3) / 10
            Win14 = (S1 - S4) / 10
            Win15 = (S1 - S5) / 10
            Win16 = (S1 - S6) / 10
            Win23 = (S2 - S3) / 10
            Win24 = (S2 - S4) / 10
            Win25 = (S2 - S5) / 10
            Win26 = (S2 - S6) / 10
            Win34 = (S3 - S4) / 10
            Win35 = (S3 - S5) / 10
            Win36 = (S3 - S6) / 10
            Win45 = (S4 - S5) / 10
            Win46 = (S4 - S6) / 10
            Win56 = (S5 - S6) / 10
        End If

        ' Player 1 is listed first in every pair, so it collects all five amounts directly and
        ' each other player pays its own one.
        If lblRank1.Text = "1" Then     ' เงิน Player1
            C1 = C1 + Win12 + Win13 + Win14 + Win15 + Win16
            lblW1.Text = Win12 + Win13 + Win14 + Win15 + Win16
            lblW1.ForeColor = Color.Green

            C2 = C2 - Win12          ' เงิน Player2
            C3 = C3 - Win13          ' เงิน Player3
            lblW2.Text = -Win12
            lblW3.Text = -Win13

            C4 = C4 - Win14          ' เงิน Player4
            C5 = C5 - Win15          ' เงิน Player5
            lblW4.Text = -Win14
            lblW5.Text = -Win15

            C6 = C6 - Win16          ' เงิน Player6
            lblW6.Text = -Win16
        End If
        If lblRank2.Text = "1" Then     ' เงิน Player2
            C2 = C2 - Win12 + Win23 + Win24 + Win25 + Win26
            lblW2.Text = -Win12 + Win23 + Win24 + Win25 + Win26
            lblW2.ForeColor = Color.Green

            C1 = C1 + Win12                  ' เงิน Player1
            C3 = C3 - Win23                  ' เงิน Player3
            lblW1.Text = Win12
            lblW3.Text = -Win23

            C4 = C4 - Win24                  ' เงิน Player4
            C5 = C5 - Win25                  ' เงิน Player5
            lblW4.Text = -Win24
            lblW5.Text = -Win25

            C6 = C6 - Win26                  ' เงิน Player6
            lblW6.Text = -Win26
        End If
        If lblRank3.Text = "1" Then     ' เงิน Player3
            C3 = C3 - Win13 - Win23 + Win34 + Win35 + Win36
            lblW3.Text = -Win13 - Win23 + Win34 + Win35 + Win36
            lblW3.ForeColor = Color.Green

            C1 = C1 + Win13            ' เงิน Player1
            C2 = C2 + Win23            ' เงิน Player2
            lblW1.Text = Win13
            lblW2.Text = Win23

            C4 = C4 - Win34            ' เงิน Player4
            C5 = C5 - Win35            ' เงิน Player5
            lblW4.Text = -Win34
            lblW5.Text = -Win35

            C6 = C6 - Win36          ' เงิน Player6
            lblW6.Text = -Win36

        End If
        If lblRank4.Text = "1" Then     ' เงิน Player4
            C4 = C4 - Win14 - Win24 - Win34 + Win45 + Win46
            lblW4.Text = -Win14 - Win24 - Win34 + Win45 + Win46
            lblW4.ForeColor = Color.Green

            C1 = C1 + Win14             ' เงิน Player1
            C2 = C2 + Win24             ' เงิน Player2
            lblW1.Text = Win14
            lblW2.Text = Win24

            C3 = C3 + Win34            ' เงิน Player3
            C5 = C5 - Win45            ' เงิน Player5
            lblW3.Text = Win34
            lblW5.Text = -Win45

            C6 = C6 - Win46           ' เงิน Player6
            lblW6.Text = -Win46
        End If
        If lblRank5.Text = "1" Then     ' เงิน Player5
            C5 = C5 - Win15 - Win25 - Win35 - Win45 + Win56
            lblW5.Text = -Win15 - Win25 - Win35 - Win45 + Win56
            lblW5.ForeColor = Color.Green

            C1 = C1 + Win15             ' เงิน Player1
            C2 = C2 + Win25               ' เงิน Player2
            lblW1.Text = Win15
            lblW2.Text = Win25

            C3 = C3 + Win35            ' เงิน Player3
            C4 = C4 + Win45            ' เงิน Player4
            lblW3.Text = Win35
            lblW4.Text = Win45

            C6 = C6 - Win56            ' เงิน Player6
            lblW6.Text = -Win56
        End If
        ' Player 6 is second in all five pairs. Example with the menu checked, S5=200 and S6=260:
        ' Win56=-60, so C6 minus -60 gains 60 and C5 plus -60 loses 60.
        If lblRank6.Text = "1" Then     ' เงิน Player6
            C6 = C6 - Win16 - Win26 - Win36 - Win46 - Win56
            lblW6.Text = -Win16 - Win26 - Win36 - Win46 - Win56
            lblW6.ForeColor = Color.Green

            C1 = C1 + Win16             ' เงิน Player1
            C2 = C2 + Win26               ' เงิน Player2
            lblW1.Text = Win16
            lblW2.Text = Win26

            C3 = C3 + Win36            ' เงิน Player3
            C4 = C4 + Win46            ' เงิน Player4
            lblW3.Text = Win36
            lblW4.Text = Win46

            C5 = C5 + Win56            ' เงิน Player5
            lblW5.Text = Win56

        End If

        ' A total of exactly zero stays green; only totals below zero turn red.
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

#End Region

#Region "Check Option for 6 players"

    ''' <summary>
    ''' Enables each button whose matching player-1 label is empty. It only ever sets Enabled to
    ''' True, so buttons for filled categories keep whatever state they already had.
    ''' </summary>
    Private Sub Check1()
        If lbl1_1.Text = "" Then btn1.Enabled = True
        If lbl1_2.Text = "" Then btn2.Enabled = True
        If lbl1_3.Text = "" Then btn3.Enabled = True
        If lbl1_4.Text = "" Then btn4.Enabled = True
        If lbl1_5.Text = "" Then btn5.Enabled = True
        If lbl1_6.Text = "" Then btn6.Enabled = True

        ' Button1 to Button9 follow the same empty-label rule and map one-to-one, in order, to the
        ' lbl1 labels from 1pair through yatky.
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
    ''' Same rule as Check1 but reading player 2's labels. It writes to the same btn and Button
    ''' controls, and since neither routine disables anything, calling both enables the union of the
    ''' two players' empty categories.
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

#End Region

End Class

' Settles money among three to six players after a round, and re-enables player one's unused
' scoring buttons. Each CashN method forms every pairwise score difference from S1..SN, raw when
' ThousandMenu is checked and otherwise divided by 10. It then moves those amounts so the player
' whose rank label reads "1" gains exactly what each other player loses. The balances C1..CN are
' fields that carry over between calls, so they accumulate from round to round. lblW labels show
' this round's change, and lblCash labels show the running balance in green, or red when negative.
Partial Public Class Yatky_10DiceForm
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Three-player settlement. Example with ThousandMenu unchecked and S1=100, S2=250, S3=180:
    ''' a=-15, b=-8, c=7. If lblRank2 is "1", C2 gains 15+7=22, C1 changes by -15 and C3 by -7, so
    ''' the three changes sum to zero.
    ''' </summary>
    Sub Cash3()
        ' Every cash label is first reset to green, because the later checks can only turn a label
        ' red; a balance that recovers would otherwise stay red.
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green
        ' Each difference is the lower-numbered player's score minus the higher-numbered one's: a
        ' is 1-2, b is 1-3, c is 2-3. The winner blocks below flip signs to match.
        Dim a, b, c As Decimal
        If ThousandMenu.Checked = True Then
            a = S1 - S2
            b = S1 - S3
            c = S2 - S3

        Else
            ' Decimal division keeps fractions exact, so a difference of 37 becomes 3.7 rather
            ' than being rounded.
            a = (S1 - S2) / 10
            b = (S1 - S3) / 10
            c = (S2 - S3) / 10
        End If

        ' The rank blocks are tested independently and in order. If more than one rank label reads
        ' "1", each matching block adjusts the balances, and the later block's lblW text replaces
        ' the earlier one. If none reads "1", no balance changes, but the cash labels are still
        ' recoloured and rewritten.
        If lblRank1.Text = "1" Then
            C1 = C1 + a + b
            lblW1.Text = a + b
            lblW1.ForeColor = Color.Green
            C2 = C2 - a
            C3 = C3 - b
            lblW2.Text = -a
            lblW3.Text = -b
        End If

        If lblRank2.Text = "1" Then
            ' Player 2 is the later index in a (1-2) and the earlier index in c (2-3), hence -a +
            ' c. Player 1 receives +a, which is negative when player 2 scored more.
            C2 = C2 - a + c
            lblW2.Text = -a + c
            lblW2.ForeColor = Color.Green
            C1 = C1 + a
            C3 = C3 - c

            lblW1.Text = a
            lblW3.Text = -c
        End If

        If lblRank3.Text = "1" Then
            ' Player 3 is the later index in both b and c, so both are negated to give the
            ' winner's gain.
            C3 = C3 - b - c
            lblW3.Text = -b - c
            lblW3.ForeColor = Color.Green
            C1 = C1 + b
            C2 = C2 + c
            lblW1.Text = b
            lblW2.Text = c

        End If
        ' Only a strictly negative balance turns red; zero stays green.
        If C1 < 0 Then
            lblCash1.ForeColor = Color.Red
        End If
        If C2 < 0 Then
            lblCash2.ForeColor = Color.Red
        End If
        If C3 < 0 Then
            lblCash3.ForeColor = Color.Red
        End If
        ' The Decimal balances are converted to text implicitly, using the current culture's
        ' number format.
        lblCash1.Text = C1
        lblCash2.Text = C2
        lblCash3.Text = C3
    End Sub
    ''' <summary>
    ''' Four-player version of the same settlement. Pairs map as a=1-2, b=1-3, c=1-4, d=2-3, e=2-4,
    ''' f=3-4.
    ''' </summary>
    Sub Cash4()
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green
        lblCash4.ForeColor = Color.Green
        Dim a, b, c, d, e, f As Decimal
        If ThousandMenu.Checked = True Then
            a = S1 - S2
            b = S1 - S3
            c = S1 - S4
            d = S2 - S3
            e = S2 - S4
            f = S3 - S4
        Else
            a = (S1 - S2) / 10
            b = (S1 - S3) / 10
            c = (S1 - S4) / 10
            d = (S2 - S3) / 10
            e = (S2 - S4) / 10
            f = (S3 - S4) / 10
        End If

        If lblRank1.Text = "1" Then

            ' The winner's change is the sum of (winner score minus other score) over all
            ' opponents. Each opponent's change is the negation of its own pair term, which keeps
            ' the total at zero.
            C1 = C1 + a + b + c
            lblW1.Text = a + b + c
            lblW1.ForeColor = Color.Green
            C2 = C2 - a
            C3 = C3 - b
            lblW2.Text = -a
            lblW3.Text = -b
            C4 = C4 - c
            lblW4.Text = -c
        End If

        If lblRank2.Text = "1" Then

            ' Example, non-thousand, with S1=50, S2=120, S3=90, S4=70: a=-7, d=3, e=5. C2 gains
            ' 7+3+5=15, while C1, C3 and C4 change by -7, -3 and -5.
            C2 = C2 - a + d + e
            lblW2.Text = -a + d + e
            lblW2.ForeColor = Color.Green
            C1 = C1 + a
            C3 = C3 - d
            lblW1.Text = a
            lblW3.Text = -d
            C4 = C4 - e
            lblW4.Text = -e
        End If

        If lblRank3.Text = "1" Then

            ' Player 3 is the later index in b (1-3) and d (2-3) but the earlier index in f (3-4).
            ' That gives -b - d + f.
            C3 = C3 - b - d + f
            lblW3.Text = -b - d + f
            lblW3.ForeColor = Color.Green
            C1 = C1 + b
            C2 = C2 + d
            lblW1.Text = b
            lblW2.Text = d
            C4 = C4 - f
            lblW4.Text = -f
        End If

        If lblRank4.Text = "1" Then

            ' Player 4 is the later index in every pair it belongs to, so all three terms are
            ' negated.
            C4 = C4 - c - e - f
            lblW4.Text = -c - e - f
            lblW4.ForeColor = Color.Green
            C1 = C1 + c
            C2 = C2 + e
            lblW1.Text = c
            lblW2.Text = e
            C3 = C3 + f
            lblW3.Text = f
        End If
        ' Each balance is checked separately after settlement, so any losing player can show red,
        ' not only the one who paid most.
        If C1 < 0 Then
            lblCash1.ForeColor = Color.Red
        End If
        If C2 < 0 Then
            lblCash2.ForeColor = Color.Red
        End If
        If C3 < 0 Then
            lblCash3.ForeColor = Color.Red
        End If
        If C4 < 0 Then
            lblCash4.ForeColor = Color.Red
        End If

        lblCash1.Text = C1
        lblCash2.Text = C2
        lblCash3.Text = C3
        lblCash4.Text = C4
    End Sub
    ''' <summary>
    ''' Five-player version. Pairs map as a=1-2, c=1-3, d=1-4, e=1-5, f=2-3, g=2-4, h=2-5, i=3-4,
    ''' j=3-5, and b=4-5. Note that b is the last pair, not 1-3.
    ''' </summary>
    Sub Cash5()
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green
        lblCash4.ForeColor = Color.Green
        lblCash5.ForeColor = Color.Green
        Dim a, b, c, d, e, f, g, h, i, j As Decimal
        If ThousandMenu.Checked = True Then

            a = S1 - S2
            c = S1 - S3
            d = S1 - S4
            e = S1 - S5
            f = S2 - S3
            g = S2 - S4
            h = S2 - S5
            i = S3 - S4
            j = S3 - S5
            b = S4 - S5
        Else
            a = (S1 - S2) / 10
            c = (S1 - S3) / 10
            d = (S1 - S4) / 10
            e = (S1 - S5) / 10
            f = (S2 - S3) / 10

            g = (S2 - S4) / 10
            h = (S2 - S5) / 10
            i = (S3 - S4) / 10
            j = (S3 - S5) / 10
            b = (S4 - S5) / 10
        End If

        If lblRank1.Text = "1" Then

            ' The winner's gain collects all four pairs with player 1 first, so every term is
            ' added; each loser pays its own pair amount.
            C1 = C1 + a + c + d + e
            lblW1.Text = a + c + d + e
            lblW1.ForeColor = Color.Green
            C2 = C2 - a
            C3 = C3 - c
            lblW2.Text = -a
            lblW3.Text = -c
            C4 = C4 - d
            C5 = C5 - e
            lblW4.Text = -d
            lblW5.Text = -e
        End If

        If lblRank2.Text = "1" Then

            C2 = C2 - a + f + g + h
            lblW2.Text = -a + f + g + h
            lblW2.ForeColor = Color.Green
            C1 = C1 + a
            C3 = C3 - f

            lblW1.Text = a
            lblW3.Text = -f
            C4 = C4 - g
            C5 = C5 - h
            lblW4.Text = -g
            lblW5.Text = -h
        End If

        If lblRank3.Text = "1" Then
            ' Player 3 is the later index in c and f, and the earlier index in i and j.
            C3 = C3 - c - f + i + j
            lblW3.Text = -c - f + i + j
            lblW3.ForeColor = Color.Green
            C1 = C1 + c
            C2 = C2 + f
            lblW1.Text = c
            lblW2.Text = f
            C4 = C4 - i
            C5 = C5 - j
            lblW4.Text = -i
            lblW5.Text = -j
        End If
        If lblRank4.Text = "1" Then

            ' Here b is S4-S5, where player 4 is the earlier index, so b is added. d, g and i have
            ' player 4 as the later index and are subtracted.
            C4 = C4 - d - g - i + b
            lblW4.Text = -d - g - i + b
            lblW4.ForeColor = Color.Green
            C1 = C1 + d
            C2 = C2 + g
            lblW1.Text = d
            lblW2.Text = g
            C3 = C3 + i
            C5 = C5 - b
            lblW3.Text = i
            lblW5.Text = -b
        End If

        If lblRank5.Text = "1" Then
            ' Player 5 is the later index in all its pairs, including b, so every term is negated.
            ' Each opponent then receives its pair value unchanged.
            C5 = C5 - e - h - j - b
            lblW5.Text = -e - h - j - b
            lblW5.ForeColor = Color.Green
            C1 = C1 + e
            C2 = C2 + h
            lblW1.Text = e
            lblW2.Text = h
            C3 = C3 + j
            C4 = C4 + b
            lblW3.Text = j
            lblW4.Text = b
        End If
        ' As in the smaller versions, these checks run after all rank blocks so that they see the
        ' final accumulated balances.
        If C1 < 0 Then
            lblCash1.ForeColor = Color.Red
        End If
        If C2 < 0 Then
            lblCash2.ForeColor = Color.Red
        End If
        If C3 < 0 Then
            lblCash3.ForeColor = Color.Red
        End If
        If C4 < 0 Then
            lblCash4.ForeColor = Color.Red
        End If
        If C5 < 0 Then
            lblCash5.ForeColor = Color.Red
        End If
        lblCash1.Text = C1
        lblCash2.Text = C2
        lblCash3.Text = C3
        lblCash4.Text = C4
        lblCash5.Text = C5
    End Sub
    ''' <summary>
    ''' Six-player version. Pairs map as a=1-2, h..k=1-3..1-6, l..o=2-3..2-6, b..d=3-4..3-6, e and
    ''' f=4-5 and 4-6, and g=5-6.
    ''' </summary>
    Sub Cash6()
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green
        lblCash4.ForeColor = Color.Green
        lblCash5.ForeColor = Color.Green
        lblCash6.ForeColor = Color.Green
        ' The letters follow the mapping above rather than alphabetical pair order. Any edit must
        ' keep the same letter in the difference, the winner's sum and the matching opponent line.
        Dim a, b, c, d, e, f, g, h, i, j, k, l, m, n, o As Decimal

        If ThousandMenu.Checked = True Then
            a = S1 - S2
            h = S1 - S3
            i = S1 - S4
            j = S1 - S5
            k = S1 - S6
            l = S2 - S3

            m = S2 - S4
            n = S2 - S5
            o = S2 - S6
            b = S3 - S4
            c = S3 - S5
            d = S3 - S6
            e = S4 - S5
            f = S4 - S6
            g = S5 - S6

        Else
            a = (S1 - S2) / 10
            h = (S1 - S3) / 10
            i = (S1 - S4) / 10
            j = (S1 - S5) / 10
            k = (S1 - S6) / 10
            l = (S2 - S3) / 10
            m = (S2 - S4) / 10
            n = (S2 - S5) / 10
            o = (S2 - S6) / 10
            b = (S3 - S4) / 10

            c = (S3 - S5) / 10
            d = (S3 - S6) / 10
            e = (S4 - S5) / 10
            f = (S4 - S6) / 10
            g = (S5 - S6) / 10
        End If


        If lblRank1.Text = "1" Then
            ' Example, non-thousand, with S1=300 and S2..S6 all 200: every pair term with player 1
            ' is 10. C1 gains 50 and each other player loses 10.
            C1 = C1 + a + h + i + j + k
            lblW1.Text = a + h + i + j + k
            lblW1.ForeColor = Color.Green

            C2 = C2 - a
            C3 = C3 - h
            lblW2.Text = -a
            lblW3.Text = -h
            C4 = C4 - i
            C5 = C5 - j
            lblW4.Text = -i
            lblW5.Text = -j
            C6 = C6 - k
            lblW6.Text = -k
        End If

        If lblRank2.Text = "1" Then
            C2 = C2 - a + l + m + n + o
            lblW2.Text = -a + l + m + n + o
            lblW2.ForeColor = Color.Green
            C1 = C1 + a
            C3 = C3 - l
            lblW1.Text = a
            lblW3.Text = -l


            C4 = C4 - m
            C5 = C5 - n
            lblW4.Text = -m
            lblW5.Text = -n
            C6 = C6 - o
            lblW6.Text = -o
        End If

        If lblRank3.Text = "1" Then
            ' Player 3 trails players 1 and 2 in h and l, so those are negated. It leads players 4
            ' to 6 in b, c and d, so those are added.
            C3 = C3 - h - l + b + c + d
            lblW3.Text = -h - l + b + c + d
            lblW3.ForeColor = Color.Green
            C1 = C1 + h
            C2 = C2 + l
            lblW1.Text = h
            lblW2.Text = l


            C4 = C4 - b
            C5 = C5 - c
            lblW4.Text = -b
            lblW5.Text = -c
            C6 = C6 - d
            lblW6.Text = -d
        End If

        If lblRank4.Text = "1" Then
            ' Player 4 is the later index in i, m and b, and the earlier index in e and f.
            C4 = C4 - i - m - b + e + f
            lblW4.Text = -i - m - b + e + f
            lblW4.ForeColor = Color.Green
            C1 = C1 + i
            C2 = C2 + m
            lblW1.Text = i
            lblW2.Text = m
            C3 = C3 + b
            C5 = C5 - e
            lblW3.Text = b
            lblW5.Text = -e
            C6 = C6 - f
            lblW6.Text = -f
        End If

        If lblRank5.Text = "1" Then
            ' Only g (5-6) has player 5 first, so it is the single added term.
            C5 = C5 - j - n - c - e + g
            lblW5.Text = -j - n - c - e + g
            lblW5.ForeColor = Color.Green


            C1 = C1 + j
            C2 = C2 + n
            lblW1.Text = j
            lblW2.Text = n
            C3 = C3 + c
            C4 = C4 + e
            lblW3.Text = c
            lblW4.Text = e
            C6 = C6 - g
            lblW6.Text = -g
        End If

        If lblRank6.Text = "1" Then
            ' Player 6 is the later index in all five of its pairs, so the winner's gain negates
            ' every term. Each opponent receives its pair value as is.
            C6 = C6 - k - o - d - f - g
            lblW6.Text = -k - o - d - f - g
            lblW6.ForeColor = Color.Green

            C1 = C1 + k
            C2 = C2 + o
            lblW1.Text = k
            lblW2.Text = o
            C3 = C3 + d
            C4 = C4 + f
            lblW3.Text = d
            lblW4.Text = f
            C5 = C5 + g
            lblW5.Text = g
        End If
        ' The balances are recoloured after every winner block has run, so the colour reflects the
        ' final total.
        If C1 < 0 Then
            lblCash1.ForeColor = Color.Red
        End If
        If C2 < 0 Then
            lblCash2.ForeColor = Color.Red
        End If
        If C3 < 0 Then
            lblCash3.ForeColor = Color.Red
        End If
        If C4 < 0 Then
            lblCash4.ForeColor = Color.Red
        End If
        If C5 < 0 Then
            lblCash5.ForeColor = Color.Red
        End If
        If C6 < 0 Then
            lblCash6.ForeColor = Color.Red
        End If
        ' The running totals in C1..C6 persist, so these labels show the cumulative balance, not
        ' just this round's change.
        lblCash1.Text = C1
        lblCash2.Text = C2
        lblCash3.Text = C3
        lblCash4.Text = C4
        lblCash5.Text = C5
        lblCash6.Text = C6
    End Sub
    ''' <summary>
    ''' Re-enables each of player one's scoring buttons whose matching lbl1_ label is empty. A label
    ''' that holds any text, even a zero, leaves its button as it is. This method only enables
    ''' buttons and never disables one.
    ''' </summary>
    Private Sub Check1()
        ' A strict comparison to the empty string: a label holding only spaces counts as filled
        ' and keeps its button unchanged.
        If lbl1_1.Text = "" Then
            btn1.Enabled = True
        End If
        If lbl1_2.Text = "" Then
            btn2.Enabled = True
        End If
        If lbl1_3.Text = "" Then
            btn3.Enabled = True
        End If
        If lbl1_4.Text = "" Then
            btn4.Enabled = True
        End If
        If lbl1_5.Text = "" Then
            btn5.Enabled = True
        End If
        If lbl1_6.Text = "" Then
            btn6.Enabled = True
        End If
        ' Button1 through Button9 pair with the combination labels in the order shown, from 1pair
        ' through yatky. Changing either list requires keeping the pairing aligned.
        If lbl1_1pair.Text = "" Then
            Button1.Enabled = True
        End If
        If lbl1_2pairs.Text = "" Then
            Button2.Enabled = True
        End If
        If lbl1_3kind.Text = "" Then
            Button3.Enabled = True
        End If
        If lbl1_4kind.Text = "" Then
            Button4.Enabled = True
        End If
        If lbl1_house.Text = "" Then
            Button5.Enabled = True
        End If
        If lbl1_sstraight.Text = "" Then
            Button6.Enabled = True
        End If
        If lbl1_straight.Text = "" Then
            Button7.Enabled = True
        End If
        If lbl1_chance.Text = "" Then
            Button8.Enabled = True
        End If
        If lbl1_yatky.Text = "" Then
            Button9.Enabled = True
        End If

    End Sub

End Class

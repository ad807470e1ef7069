' Settles money between players after a game and re-enables scoring buttons for a player's open
' categories. Cash4, Cash5 and Cash6 take the scores S1 to S6 and turn every pair of players into
' a difference. The difference is raw when ThousandMenu is checked and a tenth of it otherwise.
' The player whose lblRank label reads "1" collects that difference from each other player: the
' result is added to the running totals C1 to C6 and each player's change is shown in the lblW
' labels. Because these methods read lblRank text, ranks must already be displayed when they run.
' Check1 and Check2 inspect one player's score-sheet labels and enable the shared category buttons
' for each category that is still blank.
Partial Public Class Yatky_5DiceForm
    Inherits Form

    ''' <summary>
    ''' Settlement for four players. Each pair is settled once by its signed score difference, so
    ''' what the winner gains equals the sum of what the others lose.
    ''' </summary>
    Sub Cash4()

        ' Colours are reset to green first so that a total that has climbed back above zero does
        ' not keep the red from an earlier call. Only negative totals are turned red afterwards.
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green
        lblCash4.ForeColor = Color.Green


        ' Dij holds Si minus Sj and is positive when player i outscored player j. The reverse pair
        ' is never stored; blocks below negate Dij instead. "/" is floating division, so in the
        ' tenth mode a gap such as 45 gives 4.5.
        Dim D12, D13, D14, D23, D24, D34 As Decimal
        If ThousandMenu.Checked Then
            D12 = (S1 - S2)
            D13 = (S1 - S3)
            D14 = (S1 - S4)
            D23 = (S2 - S3)
            D24 = (S2 - S4)
            D34 = (S3 - S4)
        Else
            ' Example: S1=120, S2=80, S3=100, S4=60 gives D12=4, D13=2, D14=6, D23=2, D24=2,
            ' D34=4.
            D12 = (S1 - S2) / 10
            D13 = (S1 - S3) / 10
            D14 = (S1 - S4) / 10
            D23 = (S2 - S3) / 10
            D24 = (S2 - S4) / 10
            D34 = (S3 - S4) / 10
        End If

        ' With the numbers above and player 1 ranked first, C1 gains 4+2+6=12 while C2, C3 and C4
        ' lose 4, 2 and 6, netting zero.
        If lblRank1.Text = "1" Then 'Player1
            C1 = C1 + D12 + D13 + D14
            lblW1.Text = D12 + D13 + D14
            lblW1.ForeColor = Color.Green

            C2 = C2 - D12
            C3 = C3 - D13
            lblW2.Text = -D12
            lblW3.Text = -D13

            C4 = C4 - D14
            lblW4.Text = -D14
        End If

        ' When player 2 wins, -D12 is S2 minus S1, so player 2's gain from player 1 reuses D12
        ' with its sign flipped, and player 1 is credited D12 (a negative amount).
        If lblRank2.Text = "1" Then 'Player2
            C2 = C2 - D12 + D23 + D24
            lblW2.Text = -D12 + D23 + D24
            lblW2.ForeColor = Color.Green

            C1 = C1 + D12
            C3 = C3 - D23

            lblW1.Text = D12
            lblW3.Text = -D23

            C4 = C4 - D24
            lblW4.Text = -D24
        End If

        ' Players 1 and 2 are paid Dij with i below 3, which is negative when player 3 scored
        ' higher. Player 4 pays D34.
        If lblRank3.Text = "1" Then 'Player3
            C3 = C3 - D13 - D23 + D34
            lblW3.Text = -D13 - D23 + D34
            lblW3.ForeColor = Color.Green

            C1 = C1 + D13
            C2 = C2 + D23

            lblW1.Text = D13
            lblW2.Text = D23

            C4 = C4 - D34
            lblW4.Text = -D34

        End If

        ' Player 4 collects the negation of every difference in which it is the second index. If
        ' more than one rank label reads "1", each matching block runs and the totals receive each
        ' settlement in turn.
        If lblRank4.Text = "1" Then 'Player4
            C4 = C4 - D14 - D24 - D34
            lblW4.Text = -D14 - D24 - D34
            lblW4.ForeColor = Color.Green

            C1 = C1 + D14
            C2 = C2 + D24

            lblW1.Text = D14
            lblW2.Text = D24

            C3 = C3 + D34
            lblW3.Text = D34
        End If

        ' Runs after all settlements so the colour reflects the accumulated total, not just this
        ' game's change.
        If C1 < 0 Then lblCash1.ForeColor = Color.Red
        If C2 < 0 Then lblCash2.ForeColor = Color.Red
        If C3 < 0 Then lblCash3.ForeColor = Color.Red
        If C4 < 0 Then lblCash4.ForeColor = Color.Red

        ' Assigning a Decimal to Text relies on implicit conversion, so fractional values from the
        ' tenth mode appear with their decimals.
        lblCash1.Text = C1
        lblCash2.Text = C2
        lblCash3.Text = C3
        lblCash4.Text = C4

    End Sub

    ''' <summary>
    ''' Five-player version of the same settlement. It uses ten pairwise differences, and each
    ''' winner block is the Cash4 block extended with the player-5 pair.
    ''' </summary>
    Sub Cash5()

        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green
        lblCash4.ForeColor = Color.Green
        lblCash5.ForeColor = Color.Green

        ' Ten variables, one for each unordered pair of five players (5×4/2).
        Dim D12, D13, D14, D15, D23, D24, D25, D34, D35, D45 As Decimal
        If ThousandMenu.Checked Then
            D12 = (S1 - S2)
            D13 = (S1 - S3)
            D14 = (S1 - S4)
            D15 = (S1 - S5)
            D23 = (S2 - S3)
            D24 = (S2 - S4)
            D25 = (S2 - S5)
            D34 = (S3 - S4)
            D35 = (S3 - S5)
            D45 = (S4 - S5)
        Else
            D12 = (S1 - S2) / 10
            D13 = (S1 - S3) / 10
            D14 = (S1 - S4) / 10
            D15 = (S1 - S5) / 10
            D23 = (S2 - S3) / 10
            D24 = (S2 - S4) / 10
            D25 = (S2 - S5) / 10
            D34 = (S3 - S4) / 10
            D35 = (S3 - S5) / 10
            D45 = (S4 - S5) / 10
        End If


        ' Player 1 is the first index in every pair it belongs to, so it gains each D1j directly
        ' and player j loses the same amount.
        If lblRank1.Text = "1" Then 'in case player 1 Winer
            C1 = C1 + D12 + D13 + D14 + D15
            lblW1.Text = D12 + D13 + D14 + D15
            lblW1.ForeColor = Color.Green

            C2 = C2 - D12
            C3 = C3 - D13
            lblW2.Text = -D12
            lblW3.Text = -D13

            C4 = C4 - D14
            C5 = C5 - D15
            lblW4.Text = -D14
            lblW5.Text = -D15

        End If

        If lblRank2.Text = "1" Then 'in case player 2 Winer
            C2 = C2 - D12 + D23 + D24 + D25
            lblW2.Text = -D12 + D23 + D24 + D25
            lblW2.ForeColor = Color.Green

            C1 = C1 + D12
            C3 = C3 - D23

            lblW1.Text = D12
            lblW3.Text = -D23

            C4 = C4 - D24
            C5 = C5 - D25
            lblW4.Text = -D24
            lblW5.Text = -D25

        End If

        If lblRank3.Text = "1" Then 'in case player 3 Winer
            C3 = C3 - D13 - D23 + D34 + D35
            lblW3.Text = -D13 - D23 + D34 + D35
            lblW3.ForeColor = Color.Green

            C1 = C1 + D13
            C2 = C2 + D23

            lblW1.Text = D13
            lblW2.Text = D23

            C4 = C4 - D34
            C5 = C5 - D35
            lblW4.Text = -D34
            lblW5.Text = -D35

        End If


        ' Player 4 sits second in pairs with 1 to 3 (negated) and first in the pair with 5
        ' (added). Player 5 therefore pays D45.
        If lblRank4.Text = "1" Then 'in case player 4 Winer
            C4 = C4 - D14 - D24 - D34 + D45
            lblW4.Text = -D14 - D24 - D34 + D45
            lblW4.ForeColor = Color.Green

            C1 = C1 + D14
            C2 = C2 + D24

            lblW1.Text = D14
            lblW2.Text = D24


            C3 = C3 + D34
            C5 = C5 - D45

            lblW3.Text = D34
            lblW5.Text = -D45

        End If

        ' The last player is never the first index, so every term is negated for the winner and
        ' passed unchanged to the others.
        If lblRank5.Text = "1" Then 'in case player 5 Winer
            C5 = C5 - D15 - D25 - D35 - D45
            lblW5.Text = -D15 - D25 - D35 - D45
            lblW5.ForeColor = Color.Green

            C1 = C1 + D15
            C2 = C2 + D25
            lblW1.Text = D15
            lblW2.Text = D25


            C3 = C3 + D35
            C4 = C4 + D45
            lblW3.Text = D35
            lblW4.Text = D45

        End If

        ' Checked after every winner block has run, so a player hit by more than one settlement is
        ' judged on the final total.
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
    ''' Six-player version with fifteen differences (6×5/2). The layout of the winner blocks is the
    ''' same as in Cash4 and Cash5.
    ''' </summary>
    Sub Cash6()

        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green
        lblCash4.ForeColor = Color.Green
        lblCash5.ForeColor = Color.Green
        lblCash6.ForeColor = Color.Green

        Dim D12, D13, D14, D15, D16, D23, D24, D25, D26, D34, D35, D36, D45, D46, D56 As Decimal
        ' The raw difference is used only when ThousandMenu is checked. Every other case pays a
        ' tenth, so a gap of 30 points moves 3 in cash.
        If ThousandMenu.Checked Then
            D12 = (S1 - S2)
            D13 = (S1 - S3)
            D14 = (S1 - S4)
            D15 = (S1 - S5)
            D16 = (S1 - S6)

            D23 = (S2 - S3)
            D24 = (S2 - S4)
            D25 = (S2 - S5)
            D26 = (S2 - S6)

            D34 = (S3 - S4)
            D35 = (S3 - S5)
            D36 = (S3 - S6)

            D45 = (S4 - S5)
            D46 = (S4 - S6)

            D56 = (S5 - S6)
        Else
            D12 = (S1 - S2) / 10
            D13 = (S1 - S3) / 10
            D14 = (S1 - S4) / 10
            D15 = (S1 - S5) / 10
            D16 = (S1 - S6) / 10

            D23 = (S2 - S3) / 10
            D24 = (S2 - S4) / 10
            D25 = (S2 - S5) / 10
            D26 = (S2 - S6) / 10

            D34 = (S3 - S4) / 10
            D35 = (S3 - S5) / 10
            D36 = (S3 - S6) / 10

            D45 = (S4 - S5) / 10
            D46 = (S4 - S6) / 10

            D56 = (S5 - S6) / 10
        End If

        If lblRank1.Text = "1" Then 'in case player 1 Winer
            C1 = C1 + D12 + D13 + D14 + D15 + D16
            lblW1.Text = D12 + D13 + D14 + D15 + D16
            lblW1.ForeColor = Color.Green

            C2 = C2 - D12
            C3 = C3 - D13
            lblW2.Text = -D12
            lblW3.Text = -D13

            C4 = C4 - D14
            C5 = C5 - D15
            lblW4.Text = -D14
            lblW5.Text = -D15

            C6 = C6 - D16
            lblW6.Text = -D16

        End If

        If lblRank2.Text = "1" Then 'in case player 2 Winer
            C2 = C2 - D12 + D23 + D24 + D25 + D26
            lblW2.Text = -D12 + D23 + D24 + D25 + D26
            lblW2.ForeColor = Color.Green

            C1 = C1 + D12
            C3 = C3 - D23

            lblW1.Text = D12
            lblW3.Text = -D23

            C4 = C4 - D24
            C5 = C5 - D25
            lblW4.Text = -D24
            lblW5.Text = -D25

            C6 = C6 - D26
            lblW6.Text = -D26

        End If


        If lblRank3.Text = "1" Then 'in case player 3 Winer
            C3 = C3 - D13 - D23 + D34 + D35 + D36
            lblW3.Text = -D13 - D23 + D34 + D35 + D36
            lblW3.ForeColor = Color.Green

            C1 = C1 + D13
            C2 = C2 + D23

            lblW1.Text = D13
            lblW2.Text = D23

            C4 = C4 - D34
            C5 = C5 - D35
            lblW4.Text = -D34
            lblW5.Text = -D35

            C6 = C6 - D36
            lblW6.Text = -D36

        End If

        ' For player 4 the sign of each term depends on its position in the pair: minus for D14,
        ' D24 and D34, plus for D45 and D46.
        If lblRank4.Text = "1" Then 'in case player 4 Winer
            C4 = C4 - D14 - D24 - D34 + D45 + D46
            lblW4.Text = -D14 - D24 - D34 + D45 + D46
            lblW4.ForeColor = Color.Green

            C1 = C1 + D14
            C2 = C2 + D24

            lblW1.Text = D14
            lblW2.Text = D24


            C3 = C3 + D34
            C5 = C5 - D45

            lblW3.Text = D34
            lblW5.Text = -D45

            C6 = C6 - D46
            lblW6.Text = -D46


        End If

        If lblRank5.Text = "1" Then 'in case player 5 Winer
            C5 = C5 - D15 - D25 - D35 - D45 + D56
            lblW5.Text = -D15 - D25 - D35 - D45 + D56
            lblW5.ForeColor = Color.Green

            C1 = C1 + D15
            C2 = C2 + D25
            lblW1.Text = D15
            lblW2.Text = D25


            C3 = C3 + D35
            C4 = C4 + D45
            lblW3.Text = D35
            lblW4.Text = D45

            C6 = C6 - D56
            lblW6.Text = -D56

        End If

        ' Player 6 appears only as the second index, so it gains the negation of all five
        ' differences it is part of.
        If lblRank6.Text = "1" Then 'in case player 6 Winer
            C6 = C6 - D16 - D26 - D36 - D46 - D56
            lblW6.Text = -D16 - D26 - D36 - D46 - D56
            lblW6.ForeColor = Color.Green

            C1 = C1 + D16
            C2 = C2 + D26

            lblW1.Text = D16
            lblW2.Text = D26

            C3 = C3 + D36
            C4 = C4 + D46

            lblW3.Text = D36
            lblW4.Text = D46

            C5 = C5 + D56

            lblW5.Text = D56

        End If

        ' A total of exactly zero keeps the green colour set at the start of the method.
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
    ''' Reopens scoring for player 1. A button is enabled only when the matching score label is
    ''' blank, meaning that category has not been used. The method never disables anything, so
    ''' buttons for filled categories keep whatever state they already had.
    ''' </summary>
    Private Sub Check1()
        If lbl1_1.Text = "" Then btn1.Enabled = True
        If lbl1_2.Text = "" Then btn2.Enabled = True
        If lbl1_3.Text = "" Then btn3.Enabled = True
        If lbl1_4.Text = "" Then btn4.Enabled = True
        If lbl1_5.Text = "" Then btn5.Enabled = True
        If lbl1_6.Text = "" Then btn6.Enabled = True

        ' The second group covers the combination categories. Button1 to Button9 follow the label
        ' order from one pair through yatky.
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
    ''' Same check as Check1 but reads player 2's labels. It drives the same btn and Button
    ''' controls, so whichever method ran last decides which buttons are reopened.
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

End Class

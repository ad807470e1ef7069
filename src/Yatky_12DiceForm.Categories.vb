' Scores one roll of twelve dice into a category for the player whose name label is enabled. Each
' category button reads the shared fields Dice1 to Dice12, in some cases through Pairs or Kind and
' the shared Joker value. It stores the result in a category field and writes it to that player's
' label. Every handler then calls ButtonsOff, which locks the scoring buttons and zeroes the dice,
' and then TotalScore. Only when LastTurn is 0 does it call ResetTurn and IncrementPlayer. The
' dice have to be read before ButtonsOff runs, because it clears them.
Partial Public Class Yatky_12DiceForm
    Inherits System.Windows.Forms.Form

    Public Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Pairs()
        ' The category is filled only when Pairs() returns at least 4 or a joker is active.
        ' Otherwise L3K keeps the value it already held, and that value is what gets written.
        If Pairs() >= 4 Or Joker > 0 Then
            Dim A As Integer
            Dim B As Integer
            ' The score is the face total of all twelve dice, added as the first six plus the last
            ' six. For example, twelve 3s give 18 + 18 = 36.
            A = Dice1 + Dice2 + Dice3 + Dice4 + Dice5 + Dice6
            B = Dice7 + Dice8 + Dice9 + Dice10 + Dice11 + Dice12
            DiceScore = A + B
            L3K = DiceScore
        End If
        ' Each line is a separate If, so every enabled player label receives the value, not only
        ' the first one.
        If lblPlayer1.Enabled = True Then lbl1_3kind.Text = L3K
        If lblPlayer2.Enabled = True Then lbl2_3kind.Text = L3K
        If lblPlayer3.Enabled = True Then lbl3_3kind.Text = L3K
        If lblPlayer4.Enabled = True Then lbl4_3kind.Text = L3K
        If lblPlayer5.Enabled = True Then lbl5_3kind.Text = L3K
        If lblPlayer6.Enabled = True Then lbl6_3kind.Text = L3K
        ' Clearing Joker and DiceScore here stops a joker or a leftover total from carrying into
        ' the next category scored.
        Joker = 0
        DiceScore = 0
        ' ButtonsOff has to come after the dice are read, because it zeroes Dice1 to Dice12. It
        ' also disables every category button, so the roll is scored only once.
        ButtonsOff()
        TotalScore()
        ' When LastTurn is nonzero, the current player and turn stay in place. Only when it is 0
        ' is the turn reset and play moved on.
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub

    Public Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Pairs()
        ' This handler needs Pairs() to equal exactly 5, so a count of 6 does not qualify unless
        ' Joker is positive.
        If Pairs() = 5 Or Joker > 0 Then
            Dim A As Integer
            Dim B As Integer
            A = Dice1 + Dice2 + Dice3 + Dice4 + Dice5 + Dice6
            B = Dice7 + Dice8 + Dice9 + Dice10 + Dice11 + Dice12
            DiceScore = A + B
            L4K = DiceScore
        End If
        If lblPlayer1.Enabled = True Then lbl1_4kind.Text = L4K
        If lblPlayer2.Enabled = True Then lbl2_4kind.Text = L4K
        If lblPlayer3.Enabled = True Then lbl3_4kind.Text = L4K
        If lblPlayer4.Enabled = True Then lbl4_4kind.Text = L4K
        If lblPlayer5.Enabled = True Then lbl5_4kind.Text = L4K
        If lblPlayer6.Enabled = True Then lbl6_4kind.Text = L4K
        Joker = 0
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub

    Public Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Kind(2)
        ' LFH takes whatever Kind(2) returns. That is the full twelve-dice total when some face
        ' shows on two matched column pairs or a joker is active.
        LFH = Kind(2)
        If lblPlayer1.Enabled = True Then lbl1_house.Text = LFH
        If lblPlayer2.Enabled = True Then lbl2_house.Text = LFH
        If lblPlayer3.Enabled = True Then lbl3_house.Text = LFH
        If lblPlayer4.Enabled = True Then lbl4_house.Text = LFH
        If lblPlayer5.Enabled = True Then lbl5_house.Text = LFH
        If lblPlayer6.Enabled = True Then lbl6_house.Text = LFH
        Joker = 0
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub

    ''' <summary>
    ''' Counts, for each face value, how many of the six column pairs (Dice1 with Dice7, Dice2 with
    ''' Dice8, up to Dice6 with Dice12) show that face on both dice. Dice in different columns never
    ''' pair: Dice1 = 3 and Dice2 = 3 add nothing. If no face reaches NUM and Joker is not positive,
    ''' DiceScore is returned unchanged. The handlers zero it after each category.
    ''' </summary>
    Function Kind(ByVal NUM As Integer) As Integer
        Dim A, B, F As Integer
        Dim One As Integer = 0
        Dim Two As Integer = 0
        Dim Three As Integer = 0
        Dim Four As Integer = 0
        Dim Five As Integer = 0
        Dim Six As Integer = 0
        'Counting Pairs
        If Dice1 = 1 And Dice7 = 1 Then One += 1
        If Dice2 = 1 And Dice8 = 1 Then One += 1
        If Dice3 = 1 And Dice9 = 1 Then One += 1
        If Dice4 = 1 And Dice10 = 1 Then One += 1
        If Dice5 = 1 And Dice11 = 1 Then One += 1
        If Dice6 = 1 And Dice12 = 1 Then One += 1

        If Dice1 = 2 And Dice7 = 2 Then Two += 1
        If Dice2 = 2 And Dice8 = 2 Then Two += 1
        If Dice3 = 2 And Dice9 = 2 Then Two += 1
        If Dice4 = 2 And Dice10 = 2 Then Two += 1
        If Dice5 = 2 And Dice11 = 2 Then Two += 1
        If Dice6 = 2 And Dice12 = 2 Then Two += 1

        If Dice1 = 3 And Dice7 = 3 Then Three += 1
        If Dice2 = 3 And Dice8 = 3 Then Three += 1
        If Dice3 = 3 And Dice9 = 3 Then Three += 1
        If Dice4 = 3 And Dice10 = 3 Then Three += 1
        If Dice5 = 3 And Dice11 = 3 Then Three += 1
        If Dice6 = 3 And Dice12 = 3 Then Three += 1

        If Dice1 = 4 And Dice7 = 4 Then Four += 1
        If Dice2 = 4 And Dice8 = 4 Then Four += 1
        If Dice3 = 4 And Dice9 = 4 Then Four += 1
        If Dice4 = 4 And Dice10 = 4 Then Four += 1
        If Dice5 = 4 And Dice11 = 4 Then Four += 1
        If Dice6 = 4 And Dice12 = 4 Then Four += 1

        If Dice1 = 5 And Dice7 = 5 Then Five += 1
        If Dice2 = 5 And Dice8 = 5 Then Five += 1
        If Dice3 = 5 And Dice9 = 5 Then Five += 1
        If Dice4 = 5 And Dice10 = 5 Then Five += 1
        If Dice5 = 5 And Dice11 = 5 Then Five += 1
        If Dice6 = 5 And Dice12 = 5 Then Five += 1

        If Dice1 = 6 And Dice7 = 6 Then Six += 1
        If Dice2 = 6 And Dice8 = 6 Then Six += 1
        If Dice3 = 6 And Dice9 = 6 Then Six += 1
        If Dice4 = 6 And Dice10 = 6 Then Six += 1
        If Dice5 = 6 And Dice11 = 6 Then Six += 1
        If Dice6 = 6 And Dice12 = 6 Then Six += 1

        ' The faces are tested in two groups, but both branches compute the same total, so meeting
        ' either test is enough.
        If One >= NUM Or Two >= NUM Or Three >= NUM Then
            A = Dice1 + Dice2 + Dice3 + Dice4 + Dice5 + Dice6
            B = Dice7 + Dice8 + Dice9 + Dice10 + Dice11 + Dice12
            DiceScore = A + B
        End If

        ' Example with NUM = 2: Dice1 = Dice7 = 4 and Dice3 = Dice9 = 4 make Four = 2. That passes
        ' this test and sets DiceScore to the sum of all twelve dice.
        If Four >= NUM Or Five >= NUM Or Six >= NUM Then

            A = Dice1 + Dice2 + Dice3 + Dice4 + Dice5 + Dice6
            B = Dice7 + Dice8 + Dice9 + Dice10 + Dice11 + Dice12
            DiceScore = A + B

        End If

        ' A positive Joker overrides the pair counts and always yields the full twelve-dice total.
        If Joker > 0 Then DiceScore = Dice1 + Dice2 + Dice3 + Dice4 + Dice5 + Dice6 + Dice7 + Dice8 + Dice9 + Dice10 + Dice11 + Dice12


        F = DiceScore
        Return F

    End Function

    Public Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Kind(3)
        ' Kind(3) needs three column pairs of one face, for example Dice1/Dice7, Dice2/Dice8 and
        ' Dice5/Dice11 all showing 6.
        LSS = Kind(3)
        If lblPlayer1.Enabled = True Then lbl1_sstraight.Text = LSS
        If lblPlayer2.Enabled = True Then lbl2_sstraight.Text = LSS
        If lblPlayer3.Enabled = True Then lbl3_sstraight.Text = LSS
        If lblPlayer4.Enabled = True Then lbl4_sstraight.Text = LSS
        If lblPlayer5.Enabled = True Then lbl5_sstraight.Text = LSS
        If lblPlayer6.Enabled = True Then lbl6_sstraight.Text = LSS
        Joker = 0
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub

    Public Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Kind(4)
        ' Kind(4) needs four column pairs showing the same face, unless Joker is positive.
        LS = Kind(4)
        If lblPlayer1.Enabled = True Then lbl1_straight.Text = LS
        If lblPlayer2.Enabled = True Then lbl2_straight.Text = LS
        If lblPlayer3.Enabled = True Then lbl3_straight.Text = LS
        If lblPlayer4.Enabled = True Then lbl4_straight.Text = LS
        If lblPlayer5.Enabled = True Then lbl5_straight.Text = LS
        If lblPlayer6.Enabled = True Then lbl6_straight.Text = LS
        Joker = 0
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub

    Public Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim A As Integer
        Dim B As Integer
        A = Dice1 + Dice2 + Dice3 + Dice4 + Dice5 + Dice6
        B = Dice7 + Dice8 + Dice9 + Dice10 + Dice11 + Dice12
        ' Chance has no condition: any roll scores the plain twelve-dice total, and Joker is
        ' neither checked nor cleared here.
        DiceScore = A + B
        If lblPlayer1.Enabled = True Then lbl1_chance.Text = DiceScore
        If lblPlayer2.Enabled = True Then lbl2_chance.Text = DiceScore
        If lblPlayer3.Enabled = True Then lbl3_chance.Text = DiceScore
        If lblPlayer4.Enabled = True Then lbl4_chance.Text = DiceScore
        If lblPlayer5.Enabled = True Then lbl5_chance.Text = DiceScore
        If lblPlayer6.Enabled = True Then lbl6_chance.Text = DiceScore
        LCH = DiceScore
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    Public Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        ' The value depends only on Joker: 1 gives 100, 2 gives 200, and any other value,
        ' including 0, gives 0.
        If Joker = 1 Then
            LY = 100
        Else
            If Joker = 2 Then
                LY = 200
            Else
                LY = 0
            End If
        End If
        ' The nested Else chain stops at the first enabled player label. So only one player's Y
        ' field and label are set, unlike the other categories, where every enabled label is
        ' written.
        If lblPlayer1.Enabled = True Then
            Y1 = LY
            lbl1_yatky.Text = LY
        Else
            If lblPlayer2.Enabled = True Then
                Y2 = LY
                lbl2_yatky.Text = LY
            Else
                If lblPlayer3.Enabled = True Then
                    Y3 = LY
                    lbl3_yatky.Text = LY
                Else
                    If lblPlayer4.Enabled = True Then
                        Y4 = LY
                        lbl4_yatky.Text = LY
                    Else
                        If lblPlayer5.Enabled = True Then
                            Y5 = LY
                            lbl5_yatky.Text = LY
                        Else
                            If lblPlayer6.Enabled = True Then
                                Y6 = LY
                                lbl6_yatky.Text = LY
                            End If
                        End If
                    End If
                End If
            End If
        End If
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If

    End Sub

    ''' <summary>
    ''' Disables Button1 to Button9 and btn1 to btn6 and sets all twelve dice to 0. As a result, no
    ''' category can be scored again from the same roll, and any dice sum taken before the next roll
    ''' comes out as 0.
    ''' </summary>
    Public Sub ButtonsOff()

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

        Dice1 = 0
        Dice2 = 0
        Dice3 = 0
        Dice4 = 0
        Dice5 = 0
        Dice6 = 0
        Dice7 = 0
        Dice8 = 0
        Dice9 = 0
        Dice10 = 0
        Dice11 = 0
        Dice12 = 0

    End Sub
    Private Sub btnKeep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeep.Click
        ' The click leaves scoring state alone here and only forwards to Keep.
        Keep()

    End Sub
End Class

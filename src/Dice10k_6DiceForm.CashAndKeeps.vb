' Settles cash between players at the end of a game, finds a scoring set of three or more matching
' dice, and scores single ones and fives as the player ticks keep boxes. Cash5 and Cash6 scale
' each score, take every pairwise difference, and move money to each player whose rank label reads
' "1", adding to the running totals C1–C6. CheckForDuplicates scans DiceRolled and passes the
' first face found three or more times to ComputeDiceScore, which sets MD and DiceMatched and
' enables Keep. The keep handlers add or remove points in TS and KeepFlag and then call
' AnalyzeCheckBoxes. ClearScores resets per-player scores and ranks, and DisableCheckedBoxes locks
' the boxes already ticked.
Partial Public Class Dice10k_6DiceForm
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Settles one finished five-player game into the running totals C1–C5. Each player whose rank
    ''' label reads "1" collects, from every other player, the difference between their scaled
    ''' scores. Each loser's charge is shown negated in its lblW label, and the winner's net gain is
    ''' shown in green.
    ''' </summary>
    Sub Cash5()
        ' All cash labels start green, and only those whose total ends up negative are turned red
        ' below.
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green
        lblCash4.ForeColor = Color.Green
        lblCash5.ForeColor = Color.Green

        Dim A As Decimal, B As Decimal, C As Decimal, D As Decimal, E As Decimal
        ' Scores become cash by dividing by 10 when ThousandMenu is checked, or by 100 otherwise,
        ' so a score of 10000 becomes 1000 or 100. The quotient is converted to Decimal, so all
        ' the settlement arithmetic is done in Decimal.
        If ThousandMenu.Checked = True Then
            A = CDec(S1 / 10) : B = CDec(S2 / 10) : C = CDec(S3 / 10) : D = CDec(S4 / 10)
            E = CDec(S5 / 10)
        Else
            A = CDec(S1 / 100) : B = CDec(S2 / 100) : C = CDec(S3 / 100)
            D = CDec(S4 / 100) : E = CDec(S5 / 100)
        End If

        ' Each difference is the earlier player minus the later one, so XY is positive when X
        ' outscored Y. The blocks below flip the sign wherever the winner is the later member of a
        ' pair.
        Dim AB As Decimal = Decimal.Subtract(A, B), AC As Decimal = Decimal.Subtract(A, C)
        Dim AD As Decimal = Decimal.Subtract(A, D), AE As Decimal = Decimal.Subtract(A, E)
        Dim BC As Decimal = Decimal.Subtract(B, C), BD As Decimal = Decimal.Subtract(B, D)
        Dim BE As Decimal = Decimal.Subtract(B, E), CD As Decimal = Decimal.Subtract(C, D)
        Dim CE As Decimal = Decimal.Subtract(C, E), DE As Decimal = Decimal.Subtract(D, E)


        ' Worked case with ThousandMenu checked: S1=10000, S2=8000 and S3=S4=S5=9000 give AB=200
        ' and AC=AD=AE=100. Player 1 gains 500 while players 2–5 lose 200, 100, 100 and 100, so
        ' the transfers sum to zero. If several rank labels read "1", every matching block runs in
        ' turn, and later blocks overwrite the lblW texts.
        If lblRank1.Text = "1" Then
            C1 = Decimal.Add(Decimal.Add(Decimal.Add(Decimal.Add(C1, AB), AC), AD), AE)
            lblW1.Text = CStr(Decimal.Add(Decimal.Add(Decimal.Add(AB, AC), AD), AE))
            lblW1.ForeColor = Color.Green
            C2 = Decimal.Subtract(C2, AB) : C3 = Decimal.Subtract(C3, AC)
            lblW2.Text = CStr(Decimal.Negate(AB)) : lblW3.Text = CStr(Decimal.Negate(AC))
            C4 = Decimal.Subtract(C4, AD) : C5 = Decimal.Subtract(C5, AE)
            lblW4.Text = CStr(Decimal.Negate(AD))
            lblW5.Text = CStr(Decimal.Negate(AE))
        End If
        ' Player 2 is the later member of the A/B pair, so AB is subtracted (giving B minus A)
        ' while BC, BD and BE are added. Player 1 is charged B minus A by adding AB to its total.
        If lblRank2.Text = "1" Then
            C2 = Decimal.Add(Decimal.Add(Decimal.Add(Decimal.Subtract(C2, AB), BC), BD), BE)
            lblW2.Text = CStr(Decimal.Add(Decimal.Add(Decimal.Add(Decimal.Negate(AB), BC), BD), BE))
            lblW2.ForeColor = Color.Green
            C1 = Decimal.Add(C1, AB) : C3 = Decimal.Subtract(C3, BC)
            lblW1.Text = CStr(AB) : lblW3.Text = CStr(Decimal.Negate(BC))
            C4 = Decimal.Subtract(C4, BD) : C5 = Decimal.Subtract(C5, BE)
            lblW4.Text = CStr(Decimal.Negate(BD))
            lblW5.Text = CStr(Decimal.Negate(BE))
        End If
        If lblRank3.Text = "1" Then
            C3 = Decimal.Add(Decimal.Add(Decimal.Subtract(Decimal.Subtract(C3, AC), BC), CD), CE)
            lblW3.Text = CStr(Decimal.Add(Decimal.Add(Decimal.Subtract(Decimal.Negate(AC), BC), CD), CE))
            lblW3.ForeColor = Color.Green
            C1 = Decimal.Add(C1, AC) : C2 = Decimal.Add(C2, BC)
            lblW1.Text = CStr(AC) : lblW2.Text = CStr(BC)
            C4 = Decimal.Subtract(C4, CD) : C5 = Decimal.Subtract(C5, CE)
            lblW4.Text = CStr(Decimal.Negate(CD))
            lblW5.Text = CStr(Decimal.Negate(CE))
        End If
        If lblRank4.Text = "1" Then
            ' Player 4 follows A, B and C and precedes E, so AD, BD and CD are subtracted and DE
            ' is added.
            C4 = Decimal.Add(Decimal.Subtract(Decimal.Subtract(Decimal.Subtract(C4, AD), BD), CD), DE)
            lblW4.Text = CStr(Decimal.Add(Decimal.Subtract(Decimal.Subtract(Decimal.Negate(AD), BD), CD), DE))
            lblW4.ForeColor = Color.Green
            C1 = Decimal.Add(C1, AD) : C2 = Decimal.Add(C2, BD)
            lblW1.Text = CStr(AD) : lblW2.Text = CStr(BD)
            C3 = Decimal.Add(C3, CD) : C5 = Decimal.Subtract(C5, DE)
            lblW3.Text = CStr(CD) : lblW5.Text = CStr(Decimal.Negate(DE))
        End If
        If lblRank5.Text = "1" Then
            ' Player 5 is the later member of every pair, so all four differences are subtracted
            ' from its total and added to the other players' totals.
            C5 = Decimal.Subtract(Decimal.Subtract(Decimal.Subtract(Decimal.Subtract(C5, AE), BE), CE), DE)
            lblW5.Text = CStr(Decimal.Subtract(Decimal.Subtract(Decimal.Subtract(Decimal.Negate(AE), BE), CE), DE))
            lblW5.ForeColor = Color.Green
            C1 = Decimal.Add(C1, AE) : C2 = Decimal.Add(C2, BE)
            lblW1.Text = CStr(AE) : lblW2.Text = CStr(BE)
            C3 = Decimal.Add(C3, CE) : C4 = Decimal.Add(C4, DE)
            lblW3.Text = CStr(CE) : lblW4.Text = CStr(DE)
        End If

        ' Any total that is negative after settlement turns red. The totals then replace the cash
        ' label texts.
        If C1 < 0 Then lblCash1.ForeColor = Color.Red
        If C2 < 0 Then lblCash2.ForeColor = Color.Red
        If C3 < 0 Then lblCash3.ForeColor = Color.Red
        If C4 < 0 Then lblCash4.ForeColor = Color.Red
        If C5 < 0 Then lblCash5.ForeColor = Color.Red

        lblCash1.Text = CStr(C1) : lblCash2.Text = CStr(C2) : lblCash3.Text = CStr(C3)
        lblCash4.Text = CStr(C4) : lblCash5.Text = CStr(C5)
    End Sub


    ''' <summary>
    ''' Six-player form of Cash5, adding score F and the differences AF, BF, CF, DF and EF; the
    ''' scaling, transfer rule and colouring are the same.
    ''' </summary>
    Sub Cash6()
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green
        lblCash4.ForeColor = Color.Green
        lblCash5.ForeColor = Color.Green
        lblCash6.ForeColor = Color.Green

        Dim A As Decimal, B As Decimal, C As Decimal, D As Decimal
        Dim E As Decimal, F As Decimal
        If ThousandMenu.Checked = True Then
            A = CDec(S1 / 10) : B = CDec(S2 / 10) : C = CDec(S3 / 10) : D = CDec(S4 / 10)
            E = CDec(S5 / 10) : F = CDec(S6 / 10)
        Else
            A = CDec(S1 / 100) : B = CDec(S2 / 100) : C = CDec(S3 / 100)
            D = CDec(S4 / 100) : E = CDec(S5 / 100) : F = CDec(S6 / 100)
        End If

        ' Fifteen differences, one for each unordered pair of the six players, each taken as
        ' earlier minus later.
        Dim AB As Decimal = Decimal.Subtract(A, B)
        Dim AC As Decimal = Decimal.Subtract(A, C)
        Dim AD As Decimal = Decimal.Subtract(A, D)
        Dim AE As Decimal = Decimal.Subtract(A, E)
        Dim AF As Decimal = Decimal.Subtract(A, F)
        Dim BC As Decimal = Decimal.Subtract(B, C)
        Dim BD As Decimal = Decimal.Subtract(B, D)
        Dim BE As Decimal = Decimal.Subtract(B, E)
        Dim BF As Decimal = Decimal.Subtract(B, F)
        Dim CD As Decimal = Decimal.Subtract(C, D)
        Dim CE As Decimal = Decimal.Subtract(C, E)
        Dim CF As Decimal = Decimal.Subtract(C, F)
        Dim DE As Decimal = Decimal.Subtract(D, E)
        Dim DF As Decimal = Decimal.Subtract(D, F)
        Dim EF As Decimal = Decimal.Subtract(E, F)

        If lblRank1.Text = "1" Then
            C1 = Decimal.Add(Decimal.Add(Decimal.Add(Decimal.Add(Decimal.Add(C1, AB), AC), AD), AE), AF)
            lblW1.Text = CStr(Decimal.Add(Decimal.Add(Decimal.Add(Decimal.Add(AB, AC), AD), AE), AF))
            lblW1.ForeColor = Color.Green
            C2 = Decimal.Subtract(C2, AB) : C3 = Decimal.Subtract(C3, AC)
            lblW2.Text = CStr(Decimal.Negate(AB)) : lblW3.Text = CStr(Decimal.Negate(AC))
            C4 = Decimal.Subtract(C4, AD) : C5 = Decimal.Subtract(C5, AE)
            lblW4.Text = CStr(Decimal.Negate(AD)) : lblW5.Text = CStr(Decimal.Negate(AE))
            C6 = Decimal.Subtract(C6, AF) : lblW6.Text = CStr(Decimal.Negate(AF))
        End If
        If lblRank2.Text = "1" Then
            C2 = Decimal.Add(Decimal.Add(Decimal.Add(Decimal.Add(Decimal.Subtract(C2, AB), BC), BD), BE), BF)
            lblW2.Text = CStr(Decimal.Add(Decimal.Add(Decimal.Add(Decimal.Add(Decimal.Negate(AB), BC), BD), BE), BF))
            lblW2.ForeColor = Color.Green
            C1 = Decimal.Add(C1, AB) : C3 = Decimal.Subtract(C3, BC)
            lblW1.Text = CStr(AB) : lblW3.Text = CStr(Decimal.Negate(BC))
            C4 = Decimal.Subtract(C4, BD) : C5 = Decimal.Subtract(C5, BE)
            lblW4.Text = CStr(Decimal.Negate(BD)) : lblW5.Text = CStr(Decimal.Negate(BE))
            C6 = Decimal.Subtract(C6, BF) : lblW6.Text = CStr(Decimal.Negate(BF))
        End If
        If lblRank3.Text = "1" Then
            C3 = Decimal.Add(Decimal.Add(Decimal.Add(Decimal.Subtract(Decimal.Subtract(C3, AC), BC), CD), CE), CF)
            lblW3.Text = CStr(Decimal.Add(Decimal.Add(Decimal.Add(Decimal.Subtract(Decimal.Negate(AC), BC), CD), CE), CF))
            lblW3.ForeColor = Color.Green
            C1 = Decimal.Add(C1, AC) : C2 = Decimal.Add(C2, BC)
            lblW1.Text = CStr(AC) : lblW2.Text = CStr(BC)
            C4 = Decimal.Subtract(C4, CD) : C5 = Decimal.Subtract(C5, CE)
            lblW4.Text = CStr(Decimal.Negate(CD)) : lblW5.Text = CStr(Decimal.Negate(CE))
            C6 = Decimal.Subtract(C6, CF) : lblW6.Text = CStr(Decimal.Negate(CF))
        End If
        If lblRank4.Text = "1" Then
            C4 = Decimal.Add(Decimal.Add(Decimal.Subtract(Decimal.Subtract(Decimal.Subtract(C4, AD), BD), CD), DE), DF)
            lblW4.Text = CStr(Decimal.Add(Decimal.Add(Decimal.Subtract(Decimal.Subtract(Decimal.Negate(AD), BD), CD), DE), DF))
            lblW4.ForeColor = Color.Green
            C1 = Decimal.Add(C1, AD) : C2 = Decimal.Add(C2, BD)
            lblW1.Text = CStr(AD) : lblW2.Text = CStr(BD)
            C3 = Decimal.Add(C3, CD) : C5 = Decimal.Subtract(C5, DE)
            lblW3.Text = CStr(CD) : lblW5.Text = CStr(Decimal.Negate(DE))
            C6 = Decimal.Subtract(C6, DF) : lblW6.Text = CStr(Decimal.Negate(DF))
        End If
        If lblRank5.Text = "1" Then
            C5 = Decimal.Add(Decimal.Subtract(Decimal.Subtract(Decimal.Subtract(Decimal.Subtract(C5, AE), BE), CE), DE), EF)
            lblW5.Text = CStr(Decimal.Add(Decimal.Subtract(Decimal.Subtract(Decimal.Subtract(Decimal.Negate(AE), BE), CE), DE), EF))
            lblW5.ForeColor = Color.Green
            C1 = Decimal.Add(C1, AE) : C2 = Decimal.Add(C2, BE)
            lblW1.Text = CStr(AE) : lblW2.Text = CStr(BE)
            C3 = Decimal.Add(C3, CE) : C4 = Decimal.Add(C4, DE)
            lblW3.Text = CStr(CE) : lblW4.Text = CStr(DE)
            C6 = Decimal.Subtract(C6, EF) : lblW6.Text = CStr(Decimal.Negate(EF))
        End If
        If lblRank6.Text = "1" Then
            ' Player 6 is last in every pair, so all five differences are subtracted from C6 and
            ' added to each other player's total.
            C6 = Decimal.Subtract(Decimal.Subtract(Decimal.Subtract(Decimal.Subtract(Decimal.Subtract(C6, AF), BF), CF), DF), EF)
            lblW6.Text = CStr(Decimal.Subtract(Decimal.Subtract(Decimal.Subtract(Decimal.Subtract(Decimal.Negate(AF), BF), CF), DF), EF))
            lblW6.ForeColor = Color.Green
            C1 = Decimal.Add(C1, AF) : C2 = Decimal.Add(C2, BF)
            lblW1.Text = CStr(AF) : lblW2.Text = CStr(BF)
            C3 = Decimal.Add(C3, CF) : C4 = Decimal.Add(C4, DF)
            lblW3.Text = CStr(CF) : lblW4.Text = CStr(DF)
            C5 = Decimal.Add(C5, EF) : lblW5.Text = CStr(EF)
        End If

        If C1 < 0 Then lblCash1.ForeColor = Color.Red
        If C2 < 0 Then lblCash2.ForeColor = Color.Red
        If C3 < 0 Then lblCash3.ForeColor = Color.Red
        If C4 < 0 Then lblCash4.ForeColor = Color.Red
        If C5 < 0 Then lblCash5.ForeColor = Color.Red
        If C6 < 0 Then lblCash6.ForeColor = Color.Red

        lblCash1.Text = CStr(C1) : lblCash2.Text = CStr(C2) : lblCash3.Text = CStr(C3)
        lblCash4.Text = CStr(C4) : lblCash5.Text = CStr(C5) : lblCash6.Text = CStr(C6)
    End Sub


    Sub CheckForDuplicates()
        Dim I As Integer, J As Integer, N1 As Integer
        Dim N2 As Integer, DC As Integer, DN As Integer
        For I = 1 To DiceCount
            DC = 1
            ' Each character read must be a digit, because CInt fails on any other character.
            N1 = CInt(Mid(DiceRolled, I, 1))
            For J = I + 1 To DiceCount
                N2 = CInt(Mid(DiceRolled, J, 1))
                If N2 = N1 Then
                    DN = N1
                    DC += 1
                End If
            Next J
            ' The scan stops at the first face that reaches three, so one call scores only one
            ' set; with "222333" only the 2s are passed on.
            If DC >= 3 Then Exit For
        Next I
        ' With no set found, DC ends as the count for the last position, which is 1, and nothing
        ' is scored. With DiceCount 0 the loop never runs and DC stays 0.
        If DC >= 3 Then ComputeDiceScore(DN, DC)
    End Sub


    ''' <summary>
    ''' Toggles one die in or out of the turn total: a kept 1 is worth 100 points and a kept 5 is
    ''' worth 50. Ticking the box adds the value to TS and raises KeepFlag, and unticking does the
    ''' reverse, so KeepFlag tracks how many single ones and fives are kept.
    ''' </summary>
    Public Sub chkKeep1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkKeep1.Click
        ' Pass is enabled on every click, before the ClickFlag test, so it becomes enabled even
        ' when scoring is skipped.
        btnPass.Enabled = True
        ' While ClickFlag is 1, the click changes no score or count.
        If ClickFlag = 1 Then Exit Sub
        Dim DV As Object, DS As Integer
        If Dice1 = 1 Then
            DV = 1 : DS = 100
        ElseIf Dice1 = 5 Then
            DV = 5 : DS = 50
        Else
            DV = 0
        End If
        ' Any other face cannot be kept on its own, so the box is unticked again and TS, KeepFlag
        ' and AnalyzeCheckBoxes are left alone.
        If DV = 0 Then chkKeep1.Checked = False : Exit Sub

        ' Checked has already been toggled by the click when this runs, so False means the die was
        ' just released.
        If chkKeep1.Checked = False Then
            TS = TS - DS : lblTotalScore.Text = CStr(TS)
            KeepFlag = KeepFlag - 1
        Else
            TS = TS + DS : lblTotalScore.Text = CStr(TS)
            KeepFlag = KeepFlag + 1
        End If
        ' AnalyzeCheckBoxes is called after TS and KeepFlag are updated, so it sees the new
        ' values.
        AnalyzeCheckBoxes()
    End Sub

    ''' <summary>
    ''' Same rule as chkKeep1_Click, applied to Dice2 and chkKeep2.
    ''' </summary>
    Public Sub chkKeep2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkKeep2.Click
        btnPass.Enabled = True
        If ClickFlag = 1 Then Exit Sub
        Dim DV As Object, DS As Integer
        If Dice2 = 1 Then
            DV = 1 : DS = 100
        ElseIf Dice2 = 5 Then
            DV = 5 : DS = 50
        Else
            DV = 0
        End If
        If DV = 0 Then chkKeep2.Checked = False : Exit Sub

        If chkKeep2.Checked = False Then
            TS = TS - DS : lblTotalScore.Text = CStr(TS)
            KeepFlag = KeepFlag - 1
        Else
            TS = TS + DS : lblTotalScore.Text = CStr(TS)
            KeepFlag = KeepFlag + 1
        End If
        AnalyzeCheckBoxes()
    End Sub

    ''' <summary>
    ''' Same rule as chkKeep1_Click, applied to Dice3 and chkKeep3.
    ''' </summary>
    Public Sub chkKeep3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkKeep3.Click
        btnPass.Enabled = True
        If ClickFlag = 1 Then Exit Sub
        Dim DV As Object, DS As Integer
        If Dice3 = 1 Then
            DV = 1 : DS = 100
        ElseIf Dice3 = 5 Then
            DV = 5 : DS = 50
        Else
            DV = 0
        End If
        If DV = 0 Then chkKeep3.Checked = False : Exit Sub

        If chkKeep3.Checked = False Then
            TS = TS - DS : lblTotalScore.Text = CStr(TS)
            KeepFlag = KeepFlag - 1
        Else
            TS = TS + DS : lblTotalScore.Text = CStr(TS)
            KeepFlag = KeepFlag + 1
        End If
        AnalyzeCheckBoxes()
    End Sub

    ''' <summary>
    ''' Same rule as chkKeep1_Click, applied to Dice4 and chkKeep4.
    ''' </summary>
    Public Sub chkKeep4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkKeep4.Click
        btnPass.Enabled = True
        If ClickFlag = 1 Then Exit Sub
        Dim DV As Object, DS As Integer
        If Dice4 = 1 Then
            DV = 1 : DS = 100
        ElseIf Dice4 = 5 Then
            DV = 5 : DS = 50
        Else
            DV = 0
        End If
        If DV = 0 Then chkKeep4.Checked = False : Exit Sub

        If chkKeep4.Checked = False Then
            TS = TS - DS : lblTotalScore.Text = CStr(TS)
            KeepFlag = KeepFlag - 1
        Else
            TS = TS + DS : lblTotalScore.Text = CStr(TS)
            KeepFlag = KeepFlag + 1
        End If
        AnalyzeCheckBoxes()
    End Sub

    ''' <summary>
    ''' Same rule as chkKeep1_Click, applied to Dice5 and chkKeep5.
    ''' </summary>
    Public Sub chkKeep5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkKeep5.Click
        btnPass.Enabled = True
        If ClickFlag = 1 Then Exit Sub
        Dim DV As Object, DS As Integer
        If Dice5 = 1 Then
            DV = 1 : DS = 100
        ElseIf Dice5 = 5 Then
            DV = 5 : DS = 50
        Else
            DV = 0
        End If
        If DV = 0 Then chkKeep5.Checked = False : Exit Sub

        If chkKeep5.Checked = False Then
            TS = TS - DS : lblTotalScore.Text = CStr(TS)
            KeepFlag = KeepFlag - 1
        Else
            TS = TS + DS : lblTotalScore.Text = CStr(TS)
            KeepFlag = KeepFlag + 1
        End If
        AnalyzeCheckBoxes()
    End Sub

    ''' <summary>
    ''' Same rule as chkKeep1_Click, applied to Dice6 and chkKeep6; unlike the other five handlers
    ''' it is Private.
    ''' </summary>
    Private Sub chkKeep6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkKeep6.Click
        btnPass.Enabled = True
        If ClickFlag = 1 Then Exit Sub
        Dim DV As Object, DS As Integer
        If Dice6 = 1 Then
            DV = 1 : DS = 100
        ElseIf Dice6 = 5 Then
            DV = 5 : DS = 50
        Else
            DV = 0
        End If
        If DV = 0 Then chkKeep6.Checked = False : Exit Sub

        If chkKeep6.Checked = False Then
            TS = TS - DS : lblTotalScore.Text = CStr(TS)
            KeepFlag = KeepFlag - 1
        Else
            TS = TS + DS : lblTotalScore.Text = CStr(TS)
            KeepFlag = KeepFlag + 1
        End If
        AnalyzeCheckBoxes()
    End Sub


    ''' <summary>
    ''' Unticks all six player-count menu items, leaving none checked.
    ''' </summary>
    Sub ClearPlayerCheckmarks()
        OneMenu.Checked = False : TwoMenu.Checked = False : ThreeMenu.Checked = False
        FourMenu.Checked = False : FiveMenu.Checked = False : SixMenu.Checked = False
    End Sub

    ''' <summary>
    ''' Sets every player's score and W to 0 and rank to 1, so every rank label reads "1". Cash5 and
    ''' Cash6 would then treat all players as winners, but with every score at 0 every difference is
    ''' 0 and nothing moves.
    ''' </summary>
    Sub ClearScores()
        S1 = 0 : W1 = 0 : R1 = 1 : lblRank1.Text = CStr(R1)
        S2 = 0 : W2 = 0 : R2 = 1 : lblRank2.Text = CStr(R2)
        S3 = 0 : W3 = 0 : R3 = 1 : lblRank3.Text = CStr(R3)
        S4 = 0 : W4 = 0 : R4 = 1 : lblRank4.Text = CStr(R4)
        S5 = 0 : W5 = 0 : R5 = 1 : lblRank5.Text = CStr(R5)
        S6 = 0 : W6 = 0 : R6 = 1 : lblRank6.Text = CStr(R6)
        ' The winnings labels are blanked and reset to red; Cash5 and Cash6 later turn only a
        ' winner's label green.
        lblScore1.Text = "" : lblW1.Text = "" : lblW1.ForeColor = Color.Red
        lblScore2.Text = "" : lblW2.Text = "" : lblW2.ForeColor = Color.Red
        lblScore3.Text = "" : lblW3.Text = "" : lblW3.ForeColor = Color.Red
        lblScore4.Text = "" : lblW4.Text = "" : lblW4.ForeColor = Color.Red
        lblScore5.Text = "" : lblW5.Text = "" : lblW5.ForeColor = Color.Red
        lblScore6.Text = "" : lblW6.Text = "" : lblW6.ForeColor = Color.Red
    End Sub


    ''' <summary>
    ''' Turns a face and its count into a set score. Three of a face is worth the face times 100,
    ''' except three 1s, which are worth 1000. Each extra matching die doubles the score, so four 3s
    ''' give 600 and six 1s give 8000. A face outside 1–6 or a count outside 3–6 leaves MD at 0.
    ''' </summary>
    Sub ComputeDiceScore(ByVal dice_number As Integer, ByVal dice_count As Integer)
        Dim MD As Integer
        Select Case dice_number
            Case 1
                If dice_count = 3 Then MD = 1000
                If dice_count = 4 Then MD = 2000
                If dice_count = 5 Then MD = 4000
                If dice_count = 6 Then MD = 8000
            Case 2
                If dice_count = 3 Then MD = 200
                If dice_count = 4 Then MD = 400
                If dice_count = 5 Then MD = 800
                If dice_count = 6 Then MD = 1600
            Case 3
                If dice_count = 3 Then MD = 300
                If dice_count = 4 Then MD = 600
                If dice_count = 5 Then MD = 1200
                If dice_count = 6 Then MD = 2400
            Case 4
                If dice_count = 3 Then MD = 400
                If dice_count = 4 Then MD = 800
                If dice_count = 5 Then MD = 1600
                If dice_count = 6 Then MD = 3200
            Case 5
                If dice_count = 3 Then MD = 500
                If dice_count = 4 Then MD = 1000
                If dice_count = 5 Then MD = 2000
                If dice_count = 6 Then MD = 4000
            Case 6
                If dice_count = 3 Then MD = 600
                If dice_count = 4 Then MD = 1200
                If dice_count = 5 Then MD = 2400
                If dice_count = 6 Then MD = 4800
        End Select

        ' The parameter-side local MD hides the form member of the same name, so Me.MD is needed
        ' to store the score. The score is also shown in lblMatchDice, and the Keep button is
        ' enabled.
        lblMatchDice.Text = CStr(MD) : Me.MD = MD : btnKeep.Enabled = True
        DiceMatched = dice_number
    End Sub


    ''' <summary>
    ''' Leaves each keep box enabled exactly when it is unticked. The first pass locks ticked boxes
    ''' so they cannot be clicked again, and the second reopens disabled boxes that are unticked.
    ''' The second pass never touches a ticked box, so the two passes don't undo each other.
    ''' </summary>
    Sub DisableCheckedBoxes()

        If chkKeep1.Checked = True Then chkKeep1.Enabled = False
        If chkKeep2.Checked = True Then chkKeep2.Enabled = False
        If chkKeep3.Checked = True Then chkKeep3.Enabled = False
        If chkKeep4.Checked = True Then chkKeep4.Enabled = False
        If chkKeep5.Checked = True Then chkKeep5.Enabled = False
        If chkKeep6.Checked = True Then chkKeep6.Enabled = False
        If chkKeep1.Enabled = False AndAlso chkKeep1.Checked = False Then chkKeep1.Enabled = True
        If chkKeep2.Enabled = False AndAlso chkKeep2.Checked = False Then chkKeep2.Enabled = True
        If chkKeep3.Enabled = False AndAlso chkKeep3.Checked = False Then chkKeep3.Enabled = True
        If chkKeep4.Enabled = False AndAlso chkKeep4.Checked = False Then chkKeep4.Enabled = True
        If chkKeep5.Enabled = False AndAlso chkKeep5.Checked = False Then chkKeep5.Enabled = True
        If chkKeep6.Enabled = False AndAlso chkKeep6.Checked = False Then chkKeep6.Enabled = True
    End Sub

End Class

' Handles scoring and turn flow for a five-dice game with up to six seats. The keep checkboxes add
' 100 for a kept 1 or 50 for a kept 5 to the turn total TS and count kept dice in KeepFlag.
' CheckForDuplicates finds three or more of a kind in DiceRolled, and ComputeDiceScore prices the
' match. Player1 to Player6 bank TS into a seat's score and write its score label, whose
' TextChanged handler re-ranks and checks for 10000 points; play then passes through
' IncrementPlayer, or through IncrementPlayerTie when seats are marked out. Cash6 settles money
' between six players from score differences and the rank labels.
Imports System.Media
Partial Public Class Dice10k_5DiceForm
    Inherits Form

    ''' <summary>
    ''' Settles money for six players. The player whose rank label reads "1" collects from each
    ''' other player the gap between their scaled scores. Cash labels start green on every call, so
    ''' a balance that has risen back to zero or above shows green again.
    ''' </summary>
    Sub Cash6()
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green
        lblCash4.ForeColor = Color.Green
        lblCash5.ForeColor = Color.Green
        lblCash6.ForeColor = Color.Green
        Dim S1_decimal, S2_decimal, S3_decimal, S4_decimal, S5_decimal, S6_decimal As Decimal
        ' Scores are scaled to money: divided by 10 when ThousandMenu is checked, otherwise by
        ' 100. A score of 2500 gives 250 or 25.
        If ThousandMenu.Checked = True Then
            S1_decimal = S1 / 10
            S2_decimal = S2 / 10
            S3_decimal = S3 / 10
            S4_decimal = S4 / 10
            S5_decimal = S5 / 10
            S6_decimal = S6 / 10
        Else
            S1_decimal = S1 / 100
            S2_decimal = S2 / 100
            S3_decimal = S3 / 100
            S4_decimal = S4 / 100
            S5_decimal = S5 / 100
            S6_decimal = S6 / 100
        End If
        ' the algorithms are practically the same, only the number of the diferences increases.
        ' I first compute the difference between all players scores - 
        'PLAYER1
        Dim D12 As Decimal = S1_decimal - S2_decimal
        ' Each Dxy is player x minus player y, so it is positive when x is ahead. Only the pairs
        ' with x before y are computed; the winner blocks below negate a difference when they need
        ' it the other way round.
        Dim D13 As Decimal = S1_decimal - S3_decimal
        Dim D14 As Decimal = S1_decimal - S4_decimal
        Dim D15 As Decimal = S1_decimal - S5_decimal
        Dim D16 As Decimal = S1_decimal - S6_decimal
        'PLAYER2 - player 1 already computed
        Dim D23 As Decimal = S2_decimal - S3_decimal
        Dim D24 As Decimal = S2_decimal - S4_decimal
        Dim D25 As Decimal = S2_decimal - S5_decimal
        Dim D26 As Decimal = S2_decimal - S6_decimal
        ' POLAER 3 - player 1 and 2 have been computed
        Dim D34 As Decimal = S3_decimal - S4_decimal
        Dim D35 As Decimal = S3_decimal - S5_decimal
        Dim D36 As Decimal = S3_decimal - S6_decimal
        'PLAYER 4
        Dim D45 As Decimal = S4_decimal - S5_decimal
        Dim D46 As Decimal = S4_decimal - S6_decimal
        'PLAYER5
        Dim D56 As Decimal = S5_decimal - S6_decimal
        ' Worked example: scaled scores 100, 40, 20, 0, 0, 0 with player 1 ranked first. D12=60,
        ' D13=80 and D14 to D16=100, so C1 gains 440, C2 loses 60, C3 loses 80 and players 4 to 6
        ' lose 100 each. The transfers sum to zero. If more than one rank label reads "1", each
        ' matching block runs and their transfers add up.
        If lblRank1.Text = "1" Then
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
        If lblRank2.Text = "1" Then
            ' For a player-2 win, D12 is player 1 minus player 2, so it enters negated as player
            ' 2's lead. C1 = C1 + D12 then lowers player 1, because D12 is negative whenever
            ' player 2 is ahead.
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
        If lblRank3.Text = "1" Then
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
        If lblRank4.Text = "1" Then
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
        If lblRank5.Text = "1" Then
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
        If lblRank6.Text = "1" Then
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
        ' C1 to C6 persist between calls, so these checks test the running balance, not only this
        ' round's transfer.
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
        lblCash1.Text = C1
        lblCash2.Text = C2
        lblCash3.Text = C3
        lblCash4.Text = C4
        lblCash5.Text = C5
        lblCash6.Text = C6
    End Sub

    ''' <summary>
    ''' Looks for the first face that appears at least three times among the first DiceCount
    ''' characters of DiceRolled, one digit per die. For each position K it counts equal digits at
    ''' later positions only. Example: "25525" gives count 2 at K=1 (face 2) and count 3 at K=2
    ''' (face 5), so the loop stops and ComputeDiceScore(5, 3) runs.
    ''' </summary>
    Sub CheckForDuplicates()
        Dim I As Integer = 1
        Dim Match_Count, K, DiceNumber As Integer
        Dim Digit1, Digit2 As Integer
        For K = I To DiceCount
            Match_Count = 1
            Digit1 = CInt(Mid(DiceRolled, K, 1)) 'CInt() ;  The DiceRolled variable stores the dice.
            For R = K + 1 To DiceCount
                Digit2 = CInt(Mid(DiceRolled, R, 1)) ' if match count increases then the dice_number = Digit1
                If Digit2 = Digit1 Then
                    DiceNumber = Digit1
                    Match_Count += 1
                End If
            Next
            ' Leaving here keeps Match_Count and DiceNumber for the face that reached the
            ' threshold.
            If Match_Count >= 3 Then Exit For
        Next
        ' If no face reached three, the loop ends on the last position, which has no later digits,
        ' so Match_Count is 1 and no score is computed. With DiceCount 0 the loop never runs and
        ' Match_Count stays 0.
        If Match_Count >= 3 Then
            ComputeDiceScore(DiceNumber, Match_Count)
        End If
    End Sub

    ''' <summary>
    ''' Only a 1 (100 points) or a 5 (50 points) can be kept on its own. Any other face unchecks the
    ''' box and returns without touching TS or KeepFlag. By the time Click is raised, Checked
    ''' already holds the state the click produced.
    ''' </summary>
    Sub chkKeep1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles chkKeep1.Click
        btnPass.Enabled = True
        ' ClickFlag is 1 while InitImages resets the dice, and the handler stops there. btnPass is
        ' enabled before this check, so even a click that is ignored enables passing.
        If ClickFlag = 1 Then Return
        Dim DiceVal, Point As Integer
        If D1 = 1 Then
            DiceVal = 1
            Point = 100
        ElseIf D1 = 5 Then
            DiceVal = 5
            Point = 50
        Else
            DiceVal = 0
        End If
        If DiceVal = 0 Then
            chkKeep1.Checked = False
            Return
        End If
        ' Unchecking undoes the keep: it takes the points back off TS and lowers KeepFlag. Keeping
        ' a 1 and then a 5 raises TS by 150 and KeepFlag by 2; unchecking the 5 afterwards leaves
        ' +100 and +1.
        If Not chkKeep1.Checked Then
            TS -= Point
            lblTotalScore.Text = TS
            KeepFlag -= 1
        Else
            TS += CInt(Point)
            lblTotalScore.Text = TS
            KeepFlag += 1
        End If
        ' AnalyzeCheckBoxes runs only after TS, the total label and KeepFlag have been updated for
        ' this click.
        Call AnalyzeCheckBoxes()
    End Sub

    ''' <summary>
    ''' Same rule as chkKeep1_Click, applied to die 2 through D2.
    ''' </summary>
    Sub chkKeep2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles chkKeep2.Click
        btnPass.Enabled = True
        If ClickFlag = 1 Then Return
        Dim DiceVal, Point As Integer
        If D2 = 1 Then
            DiceVal = 1
            Point = 100
        ElseIf D2 = 5 Then
            DiceVal = 5
            Point = 50
        Else
            DiceVal = 0
        End If
        If DiceVal = 0 Then
            chkKeep2.Checked = False
            Return
        End If
        If Not chkKeep2.Checked Then
            TS -= Point
            lblTotalScore.Text = TS
            KeepFlag -= 1
        Else
            TS += CInt(Point)
            lblTotalScore.Text = TS
            KeepFlag += 1
        End If
        Call AnalyzeCheckBoxes()
    End Sub

    ''' <summary>
    ''' Same rule as chkKeep1_Click, applied to die 3 through D3.
    ''' </summary>
    Sub chkKeep3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles chkKeep3.Click
        btnPass.Enabled = True
        If ClickFlag = 1 Then Return
        Dim DiceVal, Point As Integer
        If D3 = 1 Then
            DiceVal = 1
            Point = 100
        ElseIf D3 = 5 Then
            DiceVal = 5
            Point = 50
        Else
            DiceVal = 0
        End If
        If DiceVal = 0 Then
            chkKeep3.Checked = False
            Return
        End If
        If Not chkKeep3.Checked Then
            TS -= Point
            lblTotalScore.Text = TS
            KeepFlag -= 1
        Else
            TS += CInt(Point)
            lblTotalScore.Text = TS
            KeepFlag += 1
        End If
        Call AnalyzeCheckBoxes()
    End Sub
    ''' <summary>
    ''' Same rule as chkKeep1_Click, applied to die 4 through D4.
    ''' </summary>
    Sub chkKeep4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles chkKeep4.Click
        btnPass.Enabled = True
        If ClickFlag = 1 Then Return
        Dim DiceValue, Point As Integer
        If D4 = 1 Then
            DiceValue = 1
            Point = 100
        ElseIf D4 = 5 Then
            DiceValue = 5
            Point = 50
        Else
            DiceValue = 0
        End If
        If DiceValue = 0 Then
            chkKeep4.Checked = False
            Return
        End If
        If Not chkKeep4.Checked Then
            TS -= Point
            lblTotalScore.Text = TS
            KeepFlag -= 1
        Else
            TS += CInt(Point)
            lblTotalScore.Text = TS
            KeepFlag += 1
        End If
        Call AnalyzeCheckBoxes()
    End Sub
    ''' <summary>
    ''' Same rule as chkKeep1_Click, applied to die 5 through D5.
    ''' </summary>
    Sub chkKeep5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles chkKeep5.Click
        btnPass.Enabled = True
        If ClickFlag = 1 Then Return
        Dim DiceValue, Point As Integer
        If D5 = 1 Then
            DiceValue = 1
            Point = 100
        ElseIf D5 = 5 Then
            DiceValue = 5
            Point = 50
        Else
            DiceValue = 0
        End If
        If DiceValue = 0 Then
            chkKeep5.Checked = False
            Return
        End If
        If Not chkKeep5.Checked Then
            TS -= Point
            lblTotalScore.Text = TS
            KeepFlag -= 1
        Else
            TS += CInt(Point)
            lblTotalScore.Text = TS
            KeepFlag += 1
        End If
        Call AnalyzeCheckBoxes()
    End Sub

    Sub ClearPlayerCheckmarks()
        OneMenu.Checked = False
        TwoMenu.Checked = False
        ThreeMenu.Checked = False
        FourMenu.Checked = False
        FiveMenu.Checked = False
        SixMenu.Checked = False
    End Sub
    ''' <summary>
    ''' Sets every score and W value to 0 and every rank to 1, so all seats start tied at rank "1".
    ''' The W labels are blanked and set back to red, because Cash6 turns the winner's label green.
    ''' </summary>
    Sub ClearScores()
        S1 = 0 : W1 = 0 : R1 = 1 : lblRank1.Text = R1
        S2 = 0 : W2 = 0 : R2 = 1 : lblRank2.Text = R2
        S3 = 0 : W3 = 0 : R3 = 1 : lblRank3.Text = R3
        S4 = 0 : W4 = 0 : R4 = 1 : lblRank4.Text = R4
        S5 = 0 : W5 = 0 : R5 = 1 : lblRank5.Text = R5
        S6 = 0 : W6 = 0 : R6 = 1 : lblRank6.Text = R6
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
    End Sub

    ''' <summary>
    ''' A triple is worth 100 times its face, except three 1s, which are worth 1000. Each extra
    ''' matching die doubles the value: four 4s give 800, five 4s give 1600. A face outside 1 to 6
    ''' or a count outside 3 to 5 leaves MatchDice at 0.
    ''' </summary>
    Sub ComputeDiceScore(ByVal dice_number As Integer, ByVal dice_count As Integer)
        Dim MatchDice As Integer
        Select Case dice_number
            Case 1
                If dice_count = 3 Then MatchDice = 1000
                If dice_count = 4 Then MatchDice = 2000
                If dice_count = 5 Then MatchDice = 4000
            Case 2
                If dice_count = 3 Then MatchDice = 200
                If dice_count = 4 Then MatchDice = 400
                If dice_count = 5 Then MatchDice = 800
            Case 3
                If dice_count = 3 Then MatchDice = 300
                If dice_count = 4 Then MatchDice = 600
                If dice_count = 5 Then MatchDice = 1200
            Case 4
                If dice_count = 3 Then MatchDice = 400
                If dice_count = 4 Then MatchDice = 800
                If dice_count = 5 Then MatchDice = 1600
            Case 5
                If dice_count = 3 Then MatchDice = 500
                If dice_count = 4 Then MatchDice = 1000
                If dice_count = 5 Then MatchDice = 2000
            Case 6
                If dice_count = 3 Then MatchDice = 600
                If dice_count = 4 Then MatchDice = 1200
                If dice_count = 5 Then MatchDice = 2400
        End Select
        ' The score is kept in MD and shown, the Keep button is enabled, and the matched face is
        ' recorded in DiceMatched.
        MD = MatchDice
        lblMatchDice.Text = MD
        btnKeep.Enabled = True
        DiceMatched = dice_number
    End Sub

    ''' <summary>
    ''' Leaves every keep box with Enabled equal to Not Checked, so dice already kept cannot be
    ''' unkept. A box disabled in the first five checks is still checked, so the second five checks
    ''' never re-enable it.
    ''' </summary>
    Sub DisableCheckedBoxes()
        If chkKeep1.Checked = True Then chkKeep1.Enabled = False
        If chkKeep2.Checked = True Then chkKeep2.Enabled = False
        If chkKeep3.Checked = True Then chkKeep3.Enabled = False
        If chkKeep4.Checked = True Then chkKeep4.Enabled = False
        If chkKeep5.Checked = True Then chkKeep5.Enabled = False
        If chkKeep1.Enabled = False AndAlso chkKeep1.Checked = False Then chkKeep1.Enabled = True
        If chkKeep2.Enabled = False AndAlso chkKeep2.Checked = False Then chkKeep2.Enabled = True
        If chkKeep3.Enabled = False AndAlso chkKeep3.Checked = False Then chkKeep3.Enabled = True
        If chkKeep4.Enabled = False AndAlso chkKeep4.Checked = False Then chkKeep4.Enabled = True
        If chkKeep5.Enabled = False AndAlso chkKeep5.Checked = False Then chkKeep5.Enabled = True
    End Sub

    Sub EndGame()
        ' The sound plays in the background only when Sound is 1. The message box is modal and
        ' blocks until it is dismissed.
        If Sound = 1 Then My.Computer.Audio.Play(My.Resources.reville, AudioPlayMode.Background)
        MsgBox("GRATULUJEME VÍTĚZI!", 0, "Gratulace")
    End Sub

    Sub IncrementPlayer()
        ' PlayerNumber is the seat count, and the turn wraps after the last seat. With 4 players,
        ' turn 4 goes to 1 and turn 2 goes to 3.
        If CurrentTurn = PlayerNumber Then
            CurrentTurn = 1
        Else
            CurrentTurn = CurrentTurn + 1
        End If
        ' A CurrentTurn outside 1 to 6 matches no case and activates no player.
        Select Case CurrentTurn
            Case 1
                ActivatePlayer(1)
            Case 2
                ActivatePlayer(2)
            Case 3
                ActivatePlayer(3)
            Case 4
                ActivatePlayer(4)
            Case 5
                ActivatePlayer(5)
            Case 6
                ActivatePlayer(6)
        End Select
    End Sub

    ''' <summary>
    ''' Moves to the next seat in the same way as IncrementPlayer, then skips seats whose Out flag
    ''' is 1. The checks run in order, so consecutive out seats are passed in one call: from 2, with
    ''' Out3 and Out4 set and Out5 clear, the turn lands on 5.
    ''' </summary>
    Sub IncrementPlayerTie()
        If CurrentTurn = PlayerNumber Then
            CurrentTurn = 1
        Else
            CurrentTurn = CurrentTurn + 1
        End If
        'conditions for an individual player to skip his private turn
        If CurrentTurn = 1 And Out1 = 1 Then CurrentTurn = 2
        If CurrentTurn = 2 And Out2 = 1 Then CurrentTurn = 3
        If CurrentTurn = 3 And Out3 = 1 Then CurrentTurn = 4
        If CurrentTurn = 4 And Out4 = 1 Then CurrentTurn = 5
        If CurrentTurn = 5 And Out5 = 1 Then CurrentTurn = 6

        ' An out seat 6 wraps to the first seat among 1 to 5 that is not out. Each later condition
        ' overrides the earlier ones: with Out1 and Out2 set and Out3 clear, the turn is 3.
        If CurrentTurn = 6 And Out6 = 1 Then
            If Out1 = 0 Then CurrentTurn = 1
            If Out1 = 1 Then CurrentTurn = 2
            If Out1 = 1 And Out2 = 1 Then CurrentTurn = 3
            If Out1 = 1 And Out2 = 1 And Out3 = 1 Then CurrentTurn = 4
            If Out1 = 1 And Out2 = 1 And Out3 = 1 And Out4 = 1 Then CurrentTurn = 5
        End If
        Select Case CurrentTurn
            Case 1
                ActivatePlayer(1)
            Case 2
                ActivatePlayer(2)
            Case 3
                ActivatePlayer(3)
            Case 4
                ActivatePlayer(4)
            Case 5
                ActivatePlayer(5)
            Case 6
                ActivatePlayer(6)
        End Select
    End Sub
    ''' <summary>
    ''' Returns the dice and keep boxes to their pre-roll state: blank images, D1 to D5 at 0,
    ''' DiceRolled empty, and every box unchecked and enabled. ClickFlag is held at 1 during the
    ''' reset and set back to 0 at the end.
    ''' </summary>
    Private Sub InitImages()
        ClickFlag = 1
        DiceMatched = 0
        DiceRolled = ""
        DiceCount = 0

        imgDice1.Image = My.Resources.Dice0
        D1 = 0

        imgDice2.Image = My.Resources.Dice0
        D2 = 0

        imgDice3.Image = My.Resources.Dice0
        D3 = 0

        imgDice4.Image = My.Resources.Dice0
        D4 = 0

        imgDice5.Image = My.Resources.Dice0
        D5 = 0

        chkKeep1.Checked = False
        chkKeep2.Checked = False
        chkKeep3.Checked = False
        chkKeep4.Checked = False
        chkKeep5.Checked = False

        chkKeep1.Enabled = True
        chkKeep2.Enabled = True
        chkKeep3.Enabled = True
        chkKeep4.Enabled = True
        chkKeep5.Enabled = True

        ClickFlag = 0
    End Sub

    ''' <summary>
    ''' Runs only when the label text is exactly "0". It clears LA and puts a prompt in
    ''' lblPlayersTurn.
    ''' </summary>
    Sub lblLostAmount_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lblLostAmount.TextChanged
        If lblLostAmount.Text = "0" Then
            LA = 0
            lblPlayersTurn.Text = "Žádné skóre - klikni PŘEDEJ."
        End If
    End Sub

    'the next six routines are similar in content. 
    'the fundamental difference is that there is not much test for LastTurn since
    'player1 has glamour of first player in the game.

    Sub Player1()
        'unless the user rolled the dice, he cannot pass - not after the first turn
        If btnRoll.Enabled = True Then
            ' Banking happens only while btnRoll is enabled. An empty total label, which is what a
            ' bust leaves, ends the call without banking or passing the turn.
            If lblTotalScore.Text = "" Then Exit Sub 'the appearance of a 'bust' will also prevent the user from passing
            S1 = S1 + TS 'if he already accumulated a tally 
            ' A last seat's final turn that banks nothing changes no label and so raises no
            ' TextChanged; its handler is run here instead, to end the game.
            If PlayerNumber = 1 And LastTurn = 1 And lblScore1.Text = CStr(S1) Then lblScore1_TextChanged(lblScore1, EventArgs.Empty)
            ' Writing the label raises lblScore1_TextChanged when the text changes. That handler
            ' re-ranks and may set LastTurn or end the game, so the checks below see its result.
            lblScore1.Text = S1
            ' When seat 1 is also the last seat, its final turn ends here and play does not
            ' advance.
            If PlayerNumber = 1 And LastTurn = 1 Then Exit Sub
            ' Stops here if the score handler has just ended the game.
            If lblPlayersTurn.Text = "Hra končí." Then Exit Sub
            ' When the next seat is marked out, IncrementPlayerTie is used so that out seats are
            ' skipped. ResetTurn always runs before the turn moves on.
            If PlayerNumber > 1 And Out2 = 1 Then
                ResetTurn()
                IncrementPlayerTie()
                Exit Sub
            End If
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    Sub Player2()

        ' Same banking and hand-off as Player1, for seat 2, checking whether seat 3 is out.
        If btnRoll.Enabled = True Then
            If lblTotalScore.Text = "" Then Exit Sub 'the appearance of a 'bust' will also prevent the user from passing
            S2 = S2 + TS 'if he already accumulated a tally 
            If PlayerNumber = 2 And LastTurn = 1 And lblScore2.Text = CStr(S2) Then lblScore2_TextChanged(lblScore2, EventArgs.Empty)
            lblScore2.Text = S2
            If PlayerNumber = 2 And LastTurn = 1 Then Exit Sub
            If lblPlayersTurn.Text = "Hra končí." Then Exit Sub
            If PlayerNumber > 2 And Out3 = 1 Then
                ResetTurn()
                IncrementPlayerTie()
                Exit Sub
            End If
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    Sub Player3()
        ' Same banking and hand-off as Player1, for seat 3, checking whether seat 4 is out.
        If btnRoll.Enabled = True Then
            If lblTotalScore.Text = "" Then Exit Sub 'the appearance of a 'bust' will also prevent the user from passing
            S3 = S3 + TS 'if he already accumulated a tally 
            If PlayerNumber = 3 And LastTurn = 1 And lblScore3.Text = CStr(S3) Then lblScore3_TextChanged(lblScore3, EventArgs.Empty)
            lblScore3.Text = S3
            If PlayerNumber = 3 And LastTurn = 1 Then Exit Sub
            If lblPlayersTurn.Text = "Hra končí." Then Exit Sub
            If PlayerNumber > 3 And Out4 = 1 Then
                ResetTurn()
                IncrementPlayerTie()
                Exit Sub
            End If
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    Sub Player4()
        ' Same banking and hand-off as Player1, for seat 4, checking whether seat 5 is out.
        If btnRoll.Enabled = True Then
            If lblTotalScore.Text = "" Then Exit Sub 'the appearance of a 'bust' will also prevent the user from passing
            S4 = S4 + TS 'if he already accumulated a tally 
            If PlayerNumber = 4 And LastTurn = 1 And lblScore4.Text = CStr(S4) Then lblScore4_TextChanged(lblScore4, EventArgs.Empty)
            lblScore4.Text = S4
            If PlayerNumber = 4 And LastTurn = 1 Then Exit Sub
            If lblPlayersTurn.Text = "Hra končí." Then Exit Sub
            If PlayerNumber > 4 And Out5 = 1 Then
                ResetTurn()
                IncrementPlayerTie()
                Exit Sub
            End If
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    Sub Player5()
        ' Same banking and hand-off as Player1, for seat 5, checking whether seat 6 is out.
        If btnRoll.Enabled = True Then
            If lblTotalScore.Text = "" Then Exit Sub 'the appearance of a 'bust' will also prevent the user from passing
            S5 = S5 + TS 'if he already accumulated a tally 
            If PlayerNumber = 5 And LastTurn = 1 And lblScore5.Text = CStr(S5) Then lblScore5_TextChanged(lblScore5, EventArgs.Empty)
            lblScore5.Text = S5
            If PlayerNumber = 5 And LastTurn = 1 Then Exit Sub
            If lblPlayersTurn.Text = "Hra končí." Then Exit Sub
            If PlayerNumber > 5 And Out6 = 1 Then
                ResetTurn()
                IncrementPlayerTie()
                Exit Sub
            End If
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    Sub Player6()
        ' Seat 6 is the highest seat. An empty total still reaches ResetTurn and IncrementPlayer
        ' below, so a bust passes the turn instead of stopping.
        If btnRoll.Enabled = True Then
            If lblTotalScore.Text <> "" Then
                'if lblTotalScore remains empty then it is a forced pass - this will happen when a player busts.
                'if it remains empty then the increment player suboutine will be called and also the reset turn.
                S6 = S6 + TS 'if he already accumulated a tally 
                If PlayerNumber = 6 And LastTurn = 1 And lblScore6.Text = CStr(S6) Then lblScore6_TextChanged(lblScore6, EventArgs.Empty)
                lblScore6.Text = S6
                ' Reaching 10000 sets LastTurn here, right after the score label is written.
                If S6 >= 10000 Then LastTurn = 1
                If lblPlayersTurn.Text = "Hra končí." Then Exit Sub
                ' With six seats and LastTurn set, the turn moves on through IncrementPlayerTie so
                ' that seats marked out are skipped.
                If LastTurn = 1 And PlayerNumber = 6 Then
                    ResetTurn()
                    IncrementPlayerTie()

                    Exit Sub
                End If
            End If
            ' Reached both after a normal bank and after a forced pass with an empty total.
            ResetTurn()

            IncrementPlayer()
        End If
    End Sub


    Sub lblScore1_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lblScore1.TextChanged
        ' Rank runs before the game-over check, so ranks stay current even after the game ends.
        ' The handler only fires when the text actually changes, so banking 0 points does not
        ' re-rank, except on the last seat's final turn, where Player1 to Player6 run it.
        Rank()

        ' After the game is over, only the ranking above still updates.
        If lblPlayersTurn.Text = "Hra končí." Then Exit Sub
        ' Reaching 10000 starts the final round by setting LastTurn and shows the winner label.
        If S1 >= 10000 Then
            LastTurn = 1
            lblWinner.Visible = True
        End If
        ' With a single seat, the game ends at once: rolling is disabled, the status text is set,
        ' the turn total is cleared and the dice are reset.
        If LastTurn = 1 Then
            If PlayerNumber = 1 Then
                lblWinner.ForeColor = Color.Red
                lblWinner.Text = "Máš 10000 bodů."
                btnRoll.Enabled = False
                lblPlayersTurn.Text = "Hra končí."
                lblTotalScore.Text = ""

                Call InitImages()
            Else
                ' With more seats, player 1's name followed by L is shown only when R1 is 1 and S1
                ' is strictly above every other score. A tie leaves the winner text unchanged.
                If PlayerNumber > 1 Then If R1 = 1 And S1 > S2 And S1 > S3 And S1 > S4 And S1 > S5 And S1 > S6 Then lblWinner.Text = lblPlayer1.Text & L
            End If
        End If
    End Sub
 
End Class

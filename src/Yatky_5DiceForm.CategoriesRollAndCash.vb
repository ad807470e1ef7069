' Scores the full house, small straight, large straight, chance and joker-bonus categories from
' the form's five dice, rolls the dice that are not kept, and settles money between players. Each
' scoring handler reads the shared Dice1..Dice5 fields and tests its pattern. It then writes the
' value into the score row of the enabled player and calls ButtonsOff, then TotalScore, then
' ResetTurn and IncrementPlayer when LastTurn is 0. btnRoll_Click fills those dice fields, counts
' rolls and calls Keep on the third roll. Cash picks a settlement routine from the visible player
' labels and moves scaled score differences between the C totals.
Partial Public Class Yatky_5DiceForm
    Inherits System.Windows.Forms.Form

#Region "Variables"

#End Region

#Region "Controls"

#End Region

#Region "BUTTONS - 7SS, 8SCH, 9Y, 6SS, Roll Dice, Keep Dice, Keep score"

    ''' <summary>
    ''' Detects a full house in two passes over DiceRolled: the first finds a face that occurs three
    ''' times, the second a different face that occurs twice. Example 3,3,5,3,5: pass one stops at
    ''' position 1 with HighNum 3 and TripleHit 3. Pass two skips the 3s and stops at position 3
    ''' with LowNum 2, so LFH becomes 25. Five of a kind leaves LowNum at 1, so only Joker scores
    ''' it.
    ''' </summary>
    Public Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        'Funkce - FullHouse
        Dim Value1, Value2, HighNum, LowNum, Counter As Integer
        Dim HighHit, LowHit, TripleHit As Integer
        ' The Integer faces are joined into a five-digit string. Mid below reads one digit at a
        ' time, and the implicit conversion turns it back into an Integer.
        DiceRolled = Dice1 & Dice2 & Dice3 & Dice4 & Dice5
        For Counter = 1 To 5
            HighNum = 1
            HighHit = Mid(DiceRolled, Counter, 1)
            For Value1 = Counter + 1 To 5
                Value2 = Mid(DiceRolled, Value1, 1)
                If Value2 = HighHit Then
                    ' TripleHit takes the face of any later match, not only the eventual triple,
                    ' and the second pass excludes that face.
                    TripleHit = HighHit
                    HighNum = HighNum + 1
                End If
            Next
            ' HighNum counts this die plus the equal dice after it, so 3 means a triple starting
            ' here. Without the early exit, HighNum ends with the count for position 5, which is
            ' 1.
            If HighNum >= 3 Then Exit For
        Next
        For Counter = 1 To 5
            LowNum = 1
            LowHit = Mid(DiceRolled, Counter, 1)
            For Value1 = Counter + 1 To 5
                Value2 = Mid(DiceRolled, Value1, 1)
                If Value2 = LowHit Then
                    ' Dice equal to the triple's face are ignored, so the pair must be a different
                    ' face.
                    If Value2 <> TripleHit Then
                        HighHit = LowHit
                        LowNum = LowNum + 1
                    End If
                End If
            Next
            If LowNum >= 2 Then Exit For
        Next
        If HighNum >= 3 And LowNum >= 2 Then
            DiceScore = 25
            LFH = 25
        End If
        ' Joker sets 25 whatever the pattern. LFH is assigned only on a match or a joker;
        ' otherwise the labels receive whatever LFH already holds.
        If Joker >= 1 Then
            LFH = 25
        End If
        'SCORE
        If lblPlayer1.Enabled = True Then
            ' These are separate If blocks rather than an ElseIf chain, so every player label row
            ' whose lblPlayerN is enabled gets the value.
            lbl1_house.Text = LFH
        End If
        If lblPlayer2.Enabled = True Then
            lbl2_house.Text = LFH
        End If
        If lblPlayer3.Enabled = True Then
            lbl3_house.Text = LFH
        End If
        If lblPlayer4.Enabled = True Then
            lbl4_house.Text = LFH
        End If
        If lblPlayer5.Enabled = True Then
            lbl5_house.Text = LFH
        End If
        If lblPlayer6.Enabled = True Then
            lbl6_house.Text = LFH
        End If
        ' ButtonsOff zeroes the dice and Joker before TotalScore runs. The turn advances, through
        ' ResetTurn and then IncrementPlayer, only when LastTurn is 0.
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub

    ''' <summary>
    ''' Scores a run of four faces, which can only happen with all five faces distinct or with
    ''' exactly one face repeated twice.
    ''' </summary>
    Public Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        'Funkce - SstraightSmall
        Dim Value1, Value2, Counter As Integer
        Dim SSmall, SSmallHigh, SSmallScore, SSmallHit, SSmallh As Integer
        DiceRolled = Dice1 & Dice2 & Dice3 & Dice4 & Dice5
        SSmall = 0
        ' SSmall counts equal pairs over all positions i<j. It is 0 when all faces differ and 1
        ' when exactly one face appears twice; 2 or more leaves at most three distinct faces, so
        ' no run of four is possible.
        For Counter = 1 To 5
            SSmallHit = Mid(DiceRolled, Counter, 1)
            For Value1 = Counter + 1 To 5
                Value2 = Mid(DiceRolled, Value1, 1)
                If Value2 = SSmallHit Then
                    SSmall = SSmall + 1
                    ' Remembers the repeated face so the total can drop it.
                    SSmallh = SSmallHit
                End If
            Next
        Next
        If SSmall = 1 Then
            ' With the duplicate removed, the four remaining faces are distinct. Four distinct
            ' faces from 1..6 form a run for sums 10 (1-4), 14 without a 1 (2-5) and 18 (3-6).
            ' Example 2,3,3,4,5: 17 minus 3 is 14 with no 1 present, so 30.
            SSmallScore = Dice1 + Dice2 + Dice3 + Dice4 + Dice5 - SSmallh
            ' A sum of 14 is also reached by 1,3,4,6 and 1,2,5,6; the InStr test rejects both
            ' because they contain a 1.
            If SSmallScore = 10 Or (SSmallScore = 14 And InStr(DiceRolled, "1") = 0) Then
                DiceScore = 30
                LSS = 30
            ElseIf SSmallScore = 18 Then
                DiceScore = 30
                LSS = 30
            End If
        ElseIf SSmall = 0 Then
            ' Five distinct faces leave out exactly one of 1..6, so the sum is 21 minus the
            ' missing face. 15 and 20 are full runs, 16 (5 missing) contains 1-4 and 19 (2
            ' missing) contains 3-6. Sums 17 and 18 hold no run of four.
            SSmallHigh = Dice1 + Dice2 + Dice3 + Dice4 + Dice5
            If SSmallHigh = 15 Or SSmallHigh = 20 Then
                DiceScore = 30
                LSS = 30
            ElseIf SSmallHigh = 16 Or SSmallHigh = 19 Then
                DiceScore = 30
                LSS = 30
            End If
        End If
        ' As with the full house, LSS is assigned only on a match or a joker.
        If Joker >= 1 Then
            LSS = 30
        End If
        'SCORE
        If lblPlayer1.Enabled = True Then
            lbl1_sstraight.Text = LSS
        End If
        If lblPlayer2.Enabled = True Then
            lbl2_sstraight.Text = LSS
        End If
        If lblPlayer3.Enabled = True Then
            lbl3_sstraight.Text = LSS
        End If
        If lblPlayer4.Enabled = True Then
            lbl4_sstraight.Text = LSS
        End If
        If lblPlayer5.Enabled = True Then
            lbl5_sstraight.Text = LSS
        End If
        If lblPlayer6.Enabled = True Then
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
    ''' Scores 40 for five consecutive faces, or for any joker.
    ''' </summary>
    Public Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        'Funkce - SstraightBig
        Dim Value1, Value2, Counter As Integer
        Dim SSBig, SSBigHit, SSBigScore As Integer
        DiceRolled = Dice1 & Dice2 & Dice3 & Dice4 & Dice5
        ' SSBig counts the dice after position Counter that differ from it. The loop leaves early
        ' when any of them matches, so Counter reaches 6 only when all five dice differ. The sum
        ' test then accepts 15 (1-5) or 20 (2-6).
        For Counter = 1 To 5
            SSBig = 0
            SSBigHit = Mid(DiceRolled, Counter, 1)
            For Value1 = Counter + 1 To 5
                Value2 = Mid(DiceRolled, Value1, 1)
                If Value2 <> SSBigHit Then
                    SSBig = SSBig + 1
                End If
            Next
            If SSBig <> 5 - Counter Then Exit For
        Next
        ' Counter is 6 only when the loop ran to its end. SSBigScore is a local that otherwise
        ' stays 0, so only Joker can then pass the test below.
        If Counter = 6 Then
            SSBigScore = Dice1 + Dice2 + Dice3 + Dice4 + Dice5
        End If
        If SSBigScore = 15 Or SSBigScore = 20 Or Joker >= 1 Then
            DiceScore = 40
            LS = 40
        End If
        'SCORE
        If lblPlayer1.Enabled = True Then
            lbl1_straight.Text = LS
        End If
        If lblPlayer2.Enabled = True Then
            lbl2_straight.Text = LS
        End If
        If lblPlayer3.Enabled = True Then
            lbl3_straight.Text = LS
        End If
        If lblPlayer4.Enabled = True Then
            lbl4_straight.Text = LS
        End If
        If lblPlayer5.Enabled = True Then
            lbl5_straight.Text = LS
        End If
        If lblPlayer6.Enabled = True Then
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
    ''' Chance is the plain sum of the five dice, from 5 to 30 for rolled dice, with no pattern test
    ''' and no joker case.
    ''' </summary>
    Public Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        'Funkce - Chance 
        DiceScore = Dice1 + Dice2 + Dice3 + Dice4 + Dice5
        LCH = (DiceScore)
        'SCORE
        If lblPlayer1.Enabled = True Then
            lbl1_chance.Text = LCH
        End If
        If lblPlayer2.Enabled = True Then
            lbl2_chance.Text = LCH
        End If
        If lblPlayer3.Enabled = True Then
            lbl3_chance.Text = LCH
        End If
        If lblPlayer4.Enabled = True Then
            lbl4_chance.Text = LCH
        End If
        If lblPlayer5.Enabled = True Then
            lbl5_chance.Text = LCH
        End If
        If lblPlayer6.Enabled = True Then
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
    ''' Awards 50 only when Joker is exactly 1, otherwise 0, and writes it to the label and to that
    ''' player's Y1..Y6 field. Unlike the other categories this is an ElseIf chain, so only the
    ''' first enabled player from 1 to 6 is updated. DiceScore is not touched here.
    ''' </summary>
    Public Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        'Funkce - if joker = yatky
        If Joker = 1 Then
            LY = 50
        Else
            LY = 0
        End If
        'SCORE
        If lblPlayer1.Enabled = True Then
            Y1 = LY
            lbl1_yatky.Text = LY
        ElseIf lblPlayer2.Enabled = True Then
            Y2 = LY
            lbl2_yatky.Text = LY
        ElseIf lblPlayer3.Enabled = True Then
            Y3 = LY
            lbl3_yatky.Text = LY
        ElseIf lblPlayer4.Enabled = True Then
            Y4 = LY
            lbl4_yatky.Text = LY
        ElseIf lblPlayer5.Enabled = True Then
            Y5 = LY
            lbl5_yatky.Text = LY
        ElseIf lblPlayer6.Enabled = True Then
            Y6 = LY
            lbl6_yatky.Text = LY
        End If
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub

    'Buttons OFF
    Sub ButtonsOff()
        ' Turns off each scoring button listed here and zeroes the five dice and Joker, so a joker
        ' does not carry into the next turn.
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
        ' Zeroed dice give the sum-based tests in the scoring handlers a fresh start for the next
        ' roll.
        Dice1 = 0
        Dice2 = 0
        Dice3 = 0
        Dice4 = 0
        Dice5 = 0
        Joker = 0
    End Sub
    'Keep Dice
    Private Sub btnKeep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeep.Click
        Keep()
    End Sub
    'Roll Dice - faces
    Private Sub btnRoll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRoll.Click
        ' The game-option menu items are locked as soon as rolling begins.
        ThousandMenu.Enabled = False
        HundredMenu.Enabled = False
        OneMenu.Enabled = False
        TwoMenu.Enabled = False
        ThreeMenu.Enabled = False
        FourMenu.Enabled = False
        FiveMenu.Enabled = False
        SixMenu.Enabled = False
        ' Roll counts rolls within the current turn and returns to 0 on the third.
        Roll += 1
        ' DiceRolled is rebuilt from the dice rolled now only. Kept dice keep their DiceN value
        ' but add no digit, so DiceCount below is the number of dice rerolled.
        DiceRolled = ""
        DiceCount = 0
        DisableCheckedBoxes()
        ' Roll and Keep are off while the faces update and are turned back on after the loop.
        btnKeep.Enabled = False
        btnRoll.Enabled = False
        Dim i As Integer
        ' Visits dice 1 to 5 in order; a checked chkKeepN skips that die completely.
        For i = 1 To 5
            Select Case i
                Case 1
                    If chkKeep1.Checked = False Then
                        ' RollDice is called once per unkept die. Each case sets the picture, the
                        ' digit in DiceRolled and DiceN together, so the three stay in step.
                        Select Case RollDice()
                            Case 1
                                imgDice1.Image = My.Resources.Dice1
                                DiceRolled &= "1"
                                Dice1 = 1
                            Case 2
                                imgDice1.Image = My.Resources.Dice2
                                DiceRolled &= "2"
                                Dice1 = 2
                            Case 3
                                imgDice1.Image = My.Resources.Dice3
                                DiceRolled &= "3"
                                Dice1 = 3
                            Case 4
                                imgDice1.Image = My.Resources.Dice4
                                DiceRolled &= "4"
                                Dice1 = 4
                            Case 5
                                imgDice1.Image = My.Resources.Dice5
                                DiceRolled &= "5"
                                Dice1 = 5
                            Case 6
                                imgDice1.Image = My.Resources.Dice6
                                DiceRolled &= "6"
                                Dice1 = 6
                        End Select
                        ' Refresh repaints at once, so each die shows its face before the next one
                        ' is rolled.
                        imgDice1.Refresh()
                    End If
                Case 2
                    If chkKeep2.Checked = False Then
                        Select Case RollDice()
                            Case 1
                                imgDice2.Image = My.Resources.Dice1
                                DiceRolled &= "1"
                                Dice2 = 1
                            Case 2
                                imgDice2.Image = My.Resources.Dice2
                                DiceRolled &= "2"
                                Dice2 = 2
                            Case 3
                                imgDice2.Image = My.Resources.Dice3
                                DiceRolled &= "3"
                                Dice2 = 3
                            Case 4
                                imgDice2.Image = My.Resources.Dice4
                                DiceRolled &= "4"
                                Dice2 = 4
                            Case 5
                                imgDice2.Image = My.Resources.Dice5
                                DiceRolled &= "5"
                                Dice2 = 5
                            Case 6
                                imgDice2.Image = My.Resources.Dice6
                                DiceRolled &= "6"
                                Dice2 = 6
                        End Select
                        imgDice2.Refresh()
                    End If
                Case 3
                    If chkKeep3.Checked = False Then
                        Select Case RollDice()
                            Case 1
                                imgDice3.Image = My.Resources.Dice1
                                DiceRolled &= "1"
                                Dice3 = 1
                            Case 2
                                imgDice3.Image = My.Resources.Dice2
                                DiceRolled &= "2"
                                Dice3 = 2
                            Case 3
                                imgDice3.Image = My.Resources.Dice3
                                DiceRolled &= "3"
                                Dice3 = 3
                            Case 4
                                imgDice3.Image = My.Resources.Dice4
                                DiceRolled &= "4"
                                Dice3 = 4
                            Case 5
                                imgDice3.Image = My.Resources.Dice5
                                DiceRolled &= "5"
                                Dice3 = 5
                            Case 6
                                imgDice3.Image = My.Resources.Dice6
                                DiceRolled &= "6"
                                Dice3 = 6
                        End Select
                        imgDice3.Refresh()
                    End If
                Case 4
                    If chkKeep4.Checked = False Then
                        Select Case RollDice()
                            Case 1
                                imgDice4.Image = My.Resources.Dice1
                                DiceRolled &= "1"
                                Dice4 = 1
                            Case 2
                                imgDice4.Image = My.Resources.Dice2
                                DiceRolled &= "2"
                                Dice4 = 2
                            Case 3
                                imgDice4.Image = My.Resources.Dice3
                                DiceRolled &= "3"
                                Dice4 = 3
                            Case 4
                                imgDice4.Image = My.Resources.Dice4
                                DiceRolled &= "4"
                                Dice4 = 4
                            Case 5
                                imgDice4.Image = My.Resources.Dice5
                                DiceRolled &= "5"
                                Dice4 = 5
                            Case 6
                                imgDice4.Image = My.Resources.Dice6
                                DiceRolled &= "6"
                                Dice4 = 6
                        End Select
                        imgDice4.Refresh()
                    End If
                Case 5
                    If chkKeep5.Checked = False Then
                        Select Case RollDice()
                            Case 1
                                imgDice5.Image = My.Resources.Dice1
                                DiceRolled &= "1"
                                Dice5 = 1
                            Case 2
                                imgDice5.Image = My.Resources.Dice2
                                DiceRolled &= "2"
                                Dice5 = 2
                            Case 3
                                imgDice5.Image = My.Resources.Dice3
                                DiceRolled &= "3"
                                Dice5 = 3
                            Case 4
                                imgDice5.Image = My.Resources.Dice4
                                DiceRolled &= "4"
                                Dice5 = 4
                            Case 5
                                imgDice5.Image = My.Resources.Dice5
                                DiceRolled &= "5"
                                Dice5 = 5
                            Case 6
                                imgDice5.Image = My.Resources.Dice6
                                DiceRolled &= "6"
                                Dice5 = 6
                        End Select
                        imgDice5.Refresh()
                    End If
            End Select
        Next
        ' Background play means the handler does not wait for the sound to finish.
        If Sound = 1 Then My.Computer.Audio.Play(My.Resources.dice, AudioPlayMode.Background)
        btnRoll.Enabled = True
        btnKeep.Enabled = True
        ' DiceCount and the dice fields are set before Yatky runs.
        DiceCount = Len(DiceRolled)
        Yatky()
        If Roll = 1 Then
            ' Status text for the first and second roll.
            lblWinner.Text = "První kolo."
        End If
        If Roll = 2 Then
            lblWinner.Text = "Druhé kolo."
        End If
        If Roll = 3 Then
            ' On the third roll the counter resets for the next turn, rolling stays off, and Keep
            ' is called directly.
            Roll = 0
            btnRoll.Enabled = False
            Keep()
        End If
        ' KeepFlag is cleared after every roll, including after the Keep call on the third.
        KeepFlag = 0
    End Sub

#End Region

#Region "CASH"

    ''' <summary>
    ''' Picks the settlement from the highest visible lblPlayerN. When the labels are shown in a run
    ''' from player 1, at most one routine runs, and a single player settles nothing.
    ''' </summary>
    Sub Cash()
        If lblPlayer6.Visible = True Then
            Cash6()
        End If
        If lblPlayer6.Visible = False And lblPlayer5.Visible Then
            Cash5()
        End If
        If lblPlayer5.Visible = False And lblPlayer4.Visible Then
            Cash4()
        End If
        If lblPlayer4.Visible = False And lblPlayer3.Visible Then
            Cash3()
        End If
        If lblPlayer3.Visible = False And lblPlayer2.Visible Then
            Cash2()
        End If
    End Sub

    ''' <summary>
    ''' Moves the score difference between the running totals C1 and C2. Both branches apply the
    ''' same transfer, C1 plus A and C2 minus A, and the sign of A carries the direction. Example:
    ''' S1 180, S2 250, ThousandMenu unchecked gives A -7, so C1 falls by 7 and C2 rises by 7. R1 or
    ''' R2 only decides which win label turns green. On equal scores A is 0.
    ''' </summary>
    Sub Cash2()
        'Set default color
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        Dim A As Decimal
        ' With ThousandMenu checked the raw point difference is used. Otherwise it is divided by
        ' 10, which can leave a fraction such as 7.5 in the Decimal.
        If ThousandMenu.Checked = True Then
            A = S1 - S2
        Else
            A = (S1 - S2) / 10
        End If
        If R1 = 1 Then
            C1 = C1 + A
            lblW1.Text = A
            lblW1.ForeColor = Color.Green
            C2 = C2 - A
            lblW2.Text = -A
        End If
        If R2 = 1 Then
            C2 = C2 - A
            lblW2.Text = -A
            lblW2.ForeColor = Color.Green
            C1 = C1 + A
            lblW1.Text = A
        End If
        'If C1 is negative make it red
        If C1 < 0 Then
            lblCash1.ForeColor = Color.Red
        End If
        'If C2 is negative make it red
        If C2 < 0 Then
            lblCash2.ForeColor = Color.Red
        End If
        lblCash1.Text = C1
        lblCash2.Text = C2
    End Sub

    ''' <summary>
    ''' Settles three players from the pairwise differences A = S1-S2, B = S1-S3 and D = S2-S3. A
    ''' branch runs when that player's rank label reads "1", and the winner collects from both
    ''' others while the losers do not settle with each other. Each branch sums to zero. Example
    ''' 300, 250, 200 with ThousandMenu checked: A 50, B 100, D 50; player 1 wins, so C1 +150, C2
    ''' -50, C3 -100.
    ''' </summary>
    Sub Cash3()
        'Set default color
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green
        'Calculate amount won/lost
        Dim A, B, D As Decimal
        If ThousandMenu.Checked = True Then
            A = S1 - S2
            B = S1 - S3
            D = S2 - S3
        Else
            A = (S1 - S2) / 10
            B = (S1 - S3) / 10
            D = (S2 - S3) / 10
        End If
        ' The rank is compared as label text, so the label must read exactly "1".
        If lblRank1.Text = "1" Then
            'Add
            C1 = C1 + A + B
            lblW1.Text = A + B
            lblW1.ForeColor = Color.Green
            'Subtract
            C2 = C2 - A
            C3 = C3 - B
            lblW2.Text = -A
            lblW3.Text = -B
        End If
        If lblRank2.Text = "1" Then
            ' -A + D is (S2-S1) + (S2-S3) before scaling, player 2's combined lead over players 1
            ' and 3.
            C2 = C2 - A + D
            lblW2.Text = -A + D
            lblW2.ForeColor = Color.Green
            C1 = C1 + A
            C3 = C3 - D
            lblW1.Text = A
            lblW3.Text = -D
        End If
        If lblRank3.Text = "1" Then
            ' -B - D is likewise player 3's combined lead over players 1 and 2, positive when
            ' player 3 scored highest.
            C3 = C3 - B - D
            lblW3.Text = -B - D
            lblW3.ForeColor = Color.Green
            C1 = C1 + B
            C2 = C2 + D
            lblW1.Text = B
            lblW2.Text = D
        End If
        'If C1 is negative make it red
        If C1 < 0 Then
            lblCash1.ForeColor = Color.Red
        End If
        'If C2 is negative make it red
        If C2 < 0 Then
            lblCash2.ForeColor = Color.Red
        End If
        'If C3 is negative make it red
        If C3 < 0 Then
            lblCash3.ForeColor = Color.Red
        End If
        lblCash1.Text = C1
        lblCash2.Text = C2
        lblCash3.Text = C3
    End Sub

#End Region

End Class

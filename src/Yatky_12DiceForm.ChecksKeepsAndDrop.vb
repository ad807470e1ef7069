' Drives the scoring side of a dice round on the game form, working entirely on form controls and
' shared form fields. When a die image is clicked it is blanked and zeroed, every die image is
' locked, and CheckHand enables the category buttons whose score cell is still empty for each
' enabled player label. CheckForDuplicates reads the rolled faces from DiceRolled, and a run of
' three or more equal faces reaches ComputeDiceScore, which fills DiceScore and enables btnKeep.
' ClearScores wipes a whole game through ResetTurn and ClearTable. Hand fills the rank-ordered
' Hand/Hname slots that EndGame then tests before calling Winner.
Partial Public Class Yatky_12DiceForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns on only the upper-section buttons (btn1-btn6) and the combination buttons
    ''' (Button1-Button9) whose cell in player 6's column is still empty, so categories already
    ''' written stay locked. It never disables anything, so buttons already enabled stay enabled.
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
    ''' Finds the first face in DiceRolled that occurs at least three times and scores it. For each
    ''' position Row, it counts that face plus every equal face after it, so the first occurrence of
    ''' a face sees that face's full count. Example: DiceCount 6 and "252325": Row 1 holds 2, the
    ''' later 2s at columns 3 and 5 make Count 3, the scan stops, and ComputeDiceScore(2, 3) sets
    ''' DiceScore to 6. If no face reaches three, nothing is called and btnKeep is left as it was.
    ''' </summary>
    Sub CheckForDuplicates()
        Dim Row As Integer
        Dim Column As Integer
        Dim Dice As Integer
        Dim Count As Integer = 1
        Dim Number As Integer
        Dim Yatky As Integer

        ' Mid$ is 1-based and each character must be a single digit, or CInt throws.
        For Row = 1 To DiceCount
            ' Count is reset for each starting position, so only the run that triggered Exit For
            ' survives into the check after the loop.
            Count = 1
            Dice = CInt(Mid$(DiceRolled, Row, 1))
            For Column = (Row + 1) To DiceCount ' after
                Number = CInt(Mid$(DiceRolled, Column, 1))

                If Number = Dice Then
                    ' Yatky is set only on a match, but Count can reach 3 only through matches, so
                    ' Yatky is always valid when the call below runs.
                    Yatky = Dice
                    Count += 1
                End If
            Next
            If Count >= 3 Then
                Exit For
            End If
        Next
        If Count >= 3 Then
            Call ComputeDiceScore(Yatky, Count)
        End If

    End Sub


    ''' <summary>
    ''' Each enabled player label gets its column checked. If several labels are enabled, the
    ''' enabled buttons are the union of their empty cells, because the CheckN routines only ever
    ''' enable.
    ''' </summary>
    Sub CheckHand()

        If lblPlayer1.Enabled = True Then
            Check1()
        End If
        If lblPlayer2.Enabled = True Then
            Check2()
        End If
        If lblPlayer3.Enabled = True Then
            Check3()
        End If
        If lblPlayer4.Enabled = True Then
            Check4()
        End If
        If lblPlayer5.Enabled = True Then
            Check5()
        End If
        If lblPlayer6.Enabled = True Then
            Check6()
        End If
    End Sub

    ''' <summary>
    ''' Same as Check6 but reads player 5's column: an empty cell means the category is unused and
    ''' its button is enabled.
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

    Sub chkKeep1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles chkKeep1.Click
        ' ClickFlag = 1 suppresses the handler entirely, so the KeepFlag count and
        ' AnalyzeCheckBoxes are not touched.
        If ClickFlag = 1 Then Exit Sub
        Dim Die1 As Integer
        Select Case Die1
            Case 1
                imgDice1.Image = My.Resources.Dice1
                Dice1 = 1
            Case 2
                imgDice1.Image = My.Resources.Dice2
                Dice1 = 2
            Case 3
                imgDice1.Image = My.Resources.Dice3
                Dice1 = 3
            Case 4
                imgDice1.Image = My.Resources.Dice4
                Dice1 = 4
            Case 5
                imgDice1.Image = My.Resources.Dice5
                Dice1 = 5
            Case 6
                imgDice1.Image = My.Resources.Dice6
                Dice1 = 6
        End Select

        ' Each counted click on a keep box raises KeepFlag by one before AnalyzeCheckBoxes runs.
        KeepFlag += 1
        AnalyzeCheckBoxes()
    End Sub

    Sub chkKeep2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles chkKeep2.Click
        ' Same guard and bookkeeping as chkKeep1_Click, for the second die.
        If ClickFlag = 1 Then Exit Sub
        Dim Die2 As Integer
        Select Case Die2
            Case 1
                imgDice2.Image = My.Resources.Dice1
                Dice2 = 1
            Case 2
                imgDice2.Image = My.Resources.Dice2
                Dice2 = 2
            Case 3
                imgDice2.Image = My.Resources.Dice3
                Dice2 = 3
            Case 4
                imgDice2.Image = My.Resources.Dice4
                Dice2 = 4
            Case 5
                imgDice2.Image = My.Resources.Dice5
                Dice2 = 5
            Case 6
                imgDice2.Image = My.Resources.Dice6
                Dice2 = 6
        End Select


        KeepFlag += 1
        AnalyzeCheckBoxes()
    End Sub

    Sub chkKeep3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles chkKeep3.Click
        ' Same guard and bookkeeping as chkKeep1_Click, for the third die.
        If ClickFlag = 1 Then Exit Sub
        Dim Die3 As Integer
        Select Case Die3
            Case 1
                imgDice3.Image = My.Resources.Dice1
                Dice3 = 1
            Case 2
                imgDice3.Image = My.Resources.Dice2
                Dice3 = 2
            Case 3
                imgDice3.Image = My.Resources.Dice3
                Dice3 = 3
            Case 4
                imgDice3.Image = My.Resources.Dice4
                Dice3 = 4
            Case 5
                imgDice3.Image = My.Resources.Dice5
                Dice3 = 5
            Case 6
                imgDice3.Image = My.Resources.Dice6
                Dice3 = 6
        End Select

        KeepFlag += 1
        AnalyzeCheckBoxes()
    End Sub
    Sub chkKeep4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles chkKeep4.Click
        ' Same guard and bookkeeping as chkKeep1_Click, for the fourth die.
        If ClickFlag = 1 Then Exit Sub
        Dim Die4 As Integer
        Select Case Die4
            Case 1
                imgDice4.Image = My.Resources.Dice1
                Dice4 = 1
            Case 2
                imgDice4.Image = My.Resources.Dice2
                Dice4 = 2
            Case 3
                imgDice4.Image = My.Resources.Dice3
                Dice4 = 3
            Case 4
                imgDice4.Image = My.Resources.Dice4
                Dice4 = 4
            Case 5
                imgDice4.Image = My.Resources.Dice5
                Dice4 = 5
            Case 6
                imgDice4.Image = My.Resources.Dice6
                Dice4 = 6
        End Select

        KeepFlag += 1
        AnalyzeCheckBoxes()
    End Sub
    Sub chkKeep5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles chkKeep5.Click
        ' Same guard and bookkeeping as chkKeep1_Click, for the fifth die.
        If ClickFlag = 1 Then Exit Sub
        Dim Die5 As Integer
        Select Case Die5
            Case 1
                imgDice5.Image = My.Resources.Dice1
                Dice5 = 1
            Case 2
                imgDice5.Image = My.Resources.Dice2
                Dice5 = 2
            Case 3
                imgDice5.Image = My.Resources.Dice3
                Dice5 = 3
            Case 4
                imgDice5.Image = My.Resources.Dice4
                Dice5 = 4
            Case 5
                imgDice5.Image = My.Resources.Dice5
                Dice5 = 5
            Case 6
                imgDice5.Image = My.Resources.Dice6
                Dice5 = 6
        End Select

        KeepFlag += 1
        AnalyzeCheckBoxes()
    End Sub

    Sub chkKeep6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles chkKeep6.Click
        ' Same guard and bookkeeping as chkKeep1_Click, for the sixth die.
        If ClickFlag = 1 Then Exit Sub
        Dim Die6 As Integer
        Select Case Die6
            Case 1
                imgDice6.Image = My.Resources.Dice1
                Dice6 = 1
            Case 2
                imgDice6.Image = My.Resources.Dice2
                Dice6 = 2
            Case 3
                imgDice6.Image = My.Resources.Dice3
                Dice6 = 3
            Case 4
                imgDice6.Image = My.Resources.Dice4
                Dice6 = 4
            Case 5
                imgDice6.Image = My.Resources.Dice5
                Dice6 = 5
            Case 6
                imgDice6.Image = My.Resources.Dice6
                Dice6 = 6
        End Select

        KeepFlag += 1
        AnalyzeCheckBoxes()
    End Sub

    ''' <summary>
    ''' Unchecks all six player-count menu items, leaving none checked.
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
    ''' Resets everything for a new game. The turn and the table are cleared first, then each
    ''' player's score and W labels are blanked, with W text set back to red. S and W are zeroed and
    ''' every rank R is set to 1 and shown.
    ''' </summary>
    Sub ClearScores()
        lblGame.Text = G
        lblWinner.ForeColor = Color.Green

        Call ResetTurn()
        Call ClearTable()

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
        S1 = 0
        W1 = 0
        ' All six ranks start equal at 1, so a Hand call made before ranks change counts six
        ' players at rank 1 and reports a tie.
        R1 = 1
        lblRank1.Text = R1
        S2 = 0
        W2 = 0
        R2 = 1
        lblRank2.Text = R2
        S3 = 0
        W3 = 0
        R3 = 1
        lblRank3.Text = R3
        S4 = 0
        W4 = 0
        R4 = 1
        lblRank4.Text = R4
        S5 = 0
        W5 = 0
        R5 = 1
        lblRank5.Text = R5
        S6 = 0
        W6 = 0
        R6 = 1
        lblRank6.Text = R6
        ' ClearTable has already zeroed Y1-Y6. Zeroing them again here keeps them reset even if
        ' the call order above changes.
        Y1 = 0
        Y2 = 0
        Y3 = 0
        Y4 = 0
        Y5 = 0
        Y6 = 0

    End Sub

    ''' <summary>
    ''' Blanks every category, subtotal, bonus and total cell for all six player columns. The empty
    ''' text is what Check5 and Check6 read as an unused category, so all category buttons can be
    ''' enabled again afterwards.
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

        ' Hand1-Hand6 and Y1-Y6 are zeroed together with the table, so EndGame's HandN = 15 tests
        ' start from zero.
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
    End Sub
    ''' <summary>
    ''' Scores a run as face value times count, for example (5, 4) gives DiceScore 20, and stores
    ''' the face in the matching DiceN field. A dice_number outside 1-6 leaves DiceScore and the
    ''' DiceN fields unchanged, but btnKeep is still enabled.
    ''' </summary>
    Sub ComputeDiceScore(ByVal dice_number As Integer, ByVal dice_count As Integer)

        Select Case dice_number
            Case 1
                DiceScore = dice_count
                Dice1 = 1
            Case 2
                DiceScore = (dice_count * 2)
                Dice2 = 2
            Case 3
                DiceScore = (dice_count * 3)
                Dice3 = 3
            Case 4
                DiceScore = (dice_count * 4)
                Dice4 = 4
            Case 5
                DiceScore = (dice_count * 5)
                Dice5 = 5
            Case 6
                DiceScore = (dice_count * 6)
                Dice6 = 6
        End Select
        btnKeep.Enabled = True


    End Sub

    ''' <summary>
    ''' The first pass locks every checked keep box. The second pass re-enables any box that is
    ''' disabled but no longer checked. Running the passes in this order means a box unchecked
    ''' elsewhere becomes usable again, while checked boxes stay locked.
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

    ''' <summary>
    ''' Background play returns at once, so the sound does not delay the click that triggered it.
    ''' Sound must equal exactly 1 for it to play.
    ''' </summary>
    Sub Drop()
        If Sound = 1 Then
            My.Computer.Audio.Play(My.Resources.drop, AudioPlayMode.Background)
        End If
    End Sub

    ''' <summary>
    ''' Each test needs label K to hold its own digit, the label for K+1 to be blank, and HandK to
    ''' be 15. For 6 only Label204 and Hand6 are checked. Because the labels are compared to exact
    ''' digit strings, the tests for consecutive K exclude each other.
    ''' </summary>
    Sub EndGame()
        If Label204.Text = "6" And Hand6 = 15 Then
            Call Winner()
        End If
        If Label227.Text = "5" And Label204.Text = "" And Hand5 = 15 Then
            Call Winner()
        End If
        If Label228.Text = "4" And Label227.Text = "" And Hand4 = 15 Then
            Call Winner()
        End If
        If Label229.Text = "3" And Label228.Text = "" And Hand3 = 15 Then
            Call Winner()
        End If
        If Label230.Text = "2" And Label229.Text = "" And Hand2 = 15 Then
            Call Winner()
        End If
        If Label231.Text = "1" And Label230.Text = "" And Hand1 = 15 Then
            Call Winner()
        End If

    End Sub

    ''' <summary>
    ''' Builds rank-ordered slots: HandN and HnameN receive the score and name of the player whose
    ''' rank R equals N. Before that, Tie counts the players holding rank 1, and if there is more
    ''' than one the winner label turns red and shows T.
    ''' </summary>
    Sub Hand()
        '******************************* Tie Logic ***************************************

        Tie = 0
        If R1 = 1 Then Tie = Tie + 1
        If R2 = 1 Then Tie = Tie + 1
        If R3 = 1 Then Tie = Tie + 1
        If R4 = 1 Then Tie = Tie + 1
        If R5 = 1 Then Tie = Tie + 1
        If R6 = 1 Then Tie = Tie + 1
        If Tie > 1 Then
            lblWinner.ForeColor = Color.Red
            lblWinner.Text = T
        End If

        '*********************************************************************************

        If R1 = 1 Then Hand1 = S1 : Hname1 = lblPlayer1.Text
        If R2 = 1 Then Hand1 = S2 : Hname1 = lblPlayer2.Text
        If R3 = 1 Then Hand1 = S3 : Hname1 = lblPlayer3.Text
        If R4 = 1 Then Hand1 = S4 : Hname1 = lblPlayer4.Text
        If R5 = 1 Then Hand1 = S5 : Hname1 = lblPlayer5.Text
        If R6 = 1 Then Hand1 = S6 : Hname1 = lblPlayer6.Text
        If R1 = 2 Then Hand2 = S1 : Hname2 = lblPlayer1.Text
        If R2 = 2 Then Hand2 = S2 : Hname2 = lblPlayer2.Text
        If R3 = 2 Then Hand2 = S3 : Hname2 = lblPlayer3.Text
        If R4 = 2 Then Hand2 = S4 : Hname2 = lblPlayer4.Text
        If R5 = 2 Then Hand2 = S5 : Hname2 = lblPlayer5.Text
        If R6 = 2 Then Hand2 = S6 : Hname2 = lblPlayer6.Text
        If R1 = 3 Then Hand3 = S1 : Hname3 = lblPlayer1.Text
        If R2 = 3 Then Hand3 = S2 : Hname3 = lblPlayer2.Text
        If R3 = 3 Then Hand3 = S3 : Hname3 = lblPlayer3.Text
        If R4 = 3 Then Hand3 = S4 : Hname3 = lblPlayer4.Text
        If R5 = 3 Then Hand3 = S5 : Hname3 = lblPlayer5.Text
        If R6 = 3 Then Hand3 = S6 : Hname3 = lblPlayer6.Text
        If R1 = 4 Then Hand4 = S1 : Hname4 = lblPlayer1.Text
        If R2 = 4 Then Hand4 = S2 : Hname4 = lblPlayer2.Text
        If R3 = 4 Then Hand4 = S3 : Hname4 = lblPlayer3.Text
        If R4 = 4 Then Hand4 = S4 : Hname4 = lblPlayer4.Text
        If R5 = 4 Then Hand4 = S5 : Hname4 = lblPlayer5.Text
        If R6 = 4 Then Hand4 = S6 : Hname4 = lblPlayer6.Text
        If R1 = 5 Then Hand5 = S1 : Hname5 = lblPlayer1.Text
        If R2 = 5 Then Hand5 = S2 : Hname5 = lblPlayer2.Text
        If R3 = 5 Then Hand5 = S3 : Hname5 = lblPlayer3.Text
        If R4 = 5 Then Hand5 = S4 : Hname5 = lblPlayer4.Text
        If R5 = 5 Then Hand5 = S5 : Hname5 = lblPlayer5.Text
        If R6 = 5 Then Hand5 = S6 : Hname5 = lblPlayer6.Text
        If R1 = 6 Then Hand6 = S1 : Hname6 = lblPlayer1.Text
        If R2 = 6 Then Hand6 = S2 : Hname6 = lblPlayer2.Text
        If R3 = 6 Then Hand6 = S3 : Hname6 = lblPlayer3.Text
        If R4 = 6 Then Hand6 = S4 : Hname6 = lblPlayer4.Text
        If R5 = 6 Then Hand6 = S5 : Hname6 = lblPlayer5.Text
        If R6 = 6 Then Hand6 = S6 : Hname6 = lblPlayer6.Text


    End Sub
    ''' <summary>
    ''' Drops die 1: it plays the drop sound, unchecks its keep box and shows the blank face on both
    ''' the normal and the red image. It zeroes Dice1 and its partner Dice7, then locks all six die
    ''' images so no further die can be dropped. Finally it prompts for scoring and calls CheckHand
    ''' to enable the categories still open.
    ''' </summary>
    Sub imgDice1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles imgDice1.Click
        Drop()
        chkKeep1.Checked = False
        imgDice1.Image = My.Resources.Dice0
        imgDice1Red.Image = My.Resources.Dice0red
        Dice1 = 0
        Dice7 = 0
        imgDice1.Enabled = False
        imgDice2.Enabled = False
        imgDice3.Enabled = False
        imgDice4.Enabled = False
        imgDice5.Enabled = False
        imgDice6.Enabled = False
        lblPlayersTurn.Text = "Zapiš své body."
        lblWinner.Text = "Klikni na tlačítko (1-6) nebo (1-9)."
        ' CheckHand runs last, after the dice are zeroed and locked, so the category buttons are
        ' enabled only once the dropped die no longer counts.
        Call CheckHand()

    End Sub
    ''' <summary>
    ''' Same sequence as imgDice1_Click for die 2, which is paired with Dice8.
    ''' </summary>
    Sub imgDice2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles imgDice2.Click
        Drop()
        chkKeep2.Checked = False
        imgDice2.Image = My.Resources.Dice0
        imgDice2Red.Image = My.Resources.Dice0red
        Dice2 = 0
        Dice8 = 0
        imgDice1.Enabled = False
        imgDice2.Enabled = False
        imgDice3.Enabled = False
        imgDice4.Enabled = False
        imgDice5.Enabled = False
        imgDice6.Enabled = False
        lblPlayersTurn.Text = "Zapiš své body."
        lblWinner.Text = "Klikni na tlačítko (1-6) nebo (1-9)."
        Call CheckHand()
    End Sub
    ''' <summary>
    ''' Same sequence as imgDice1_Click for die 3, which is paired with Dice9.
    ''' </summary>
    Sub imgDice3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles imgDice3.Click
        Drop()
        chkKeep3.Checked = False
        imgDice3.Image = My.Resources.Dice0
        imgDice3Red.Image = My.Resources.Dice0red
        Dice3 = 0
        Dice9 = 0


        imgDice1.Enabled = False
        imgDice2.Enabled = False
        imgDice3.Enabled = False
        imgDice4.Enabled = False
        imgDice5.Enabled = False
        imgDice6.Enabled = False
        lblPlayersTurn.Text = "Zapiš své body."
        lblWinner.Text = "Klikni na tlačítko (1-6) nebo (1-9)."
        Call CheckHand()
    End Sub

End Class

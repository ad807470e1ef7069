' Handles one roll of the five dice and settles money between players when a game ends. The roll
' handler redraws every die whose keep box is unchecked. It records each face in D1–D5 and appends
' it to the DiceRolled digit string, then asks CheckForDuplicates for matches. If no match is
' reported and no 1 or 5 was rolled, the turn's running total is forfeited and only passing
' remains. Cash dispatches on PlayerNumber to a routine that turns each player's score into money.
' It pays every player the scaled score gap to the rank-one winner, then clears the per-game
' state.
Option Explicit On
Option Strict On

Partial Public Class Dice10k_5DiceForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The order of steps matters here. A pending bust is resolved first, then the keep requirement
    ''' is checked. The rerolled dice are drawn, and only then are they scored, so every check below
    ''' sees only this roll's faces.
    ''' </summary>
    Private Sub btnRoll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRoll.Click
        Dim DiceNumber, Match1, Match2, Match3, I As Integer
        ' The menus are locked once rolling starts. ThousandMenu.Checked is read later by the Cash
        ' routines to choose the score divisor, so it must not change mid-game.
        ThousandMenu.Enabled = False
        HundredMenu.Enabled = False
        OneMenu.Enabled = False
        TwoMenu.Enabled = False
        ThreeMenu.Enabled = False
        FourMenu.Enabled = False
        FiveMenu.Enabled = False
        SixMenu.Enabled = False
        lblPlayersTurn.Text = "VRHNI KOSTKY nebo PŘEDEJ."
        ' The no-score branch further down leaves a value ("0" or the lost total) in
        ' lblLostAmount. Finding it non-empty therefore means the previous roll scored nothing.
        ' The turn is reset and the next player made current before any dice are drawn.
        If lblLostAmount.Text <> "" Then
            ResetTurn()
            IncrementPlayer()
            lblLostAmount.Text = ""
            LA = 0
        End If
        ' DiceRolled holds only the dice redrawn in this click, one digit per die in position
        ' order. DiceCount later takes its length.
        DiceRolled = ""
        DiceCount = CShort(0)
        ' KeepFlag is set back to 0 at the end of every completed roll. A further roll is
        ' therefore refused until KeepFlag is made non-zero again. The guard runs after the
        ' pending-bust reset, so that reset happens even when the roll is refused.
        If KeepFlag = CShort(0) Then
            MessageBox.Show("Musíš si ponechat alespoň jednu kostku.", "Informace",
                MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' Background playback returns at once, so the dice are drawn while the sound plays.
        If Sound = CShort(1) Then
            My.Computer.Audio.Play(My.Resources.dice, AudioPlayMode.Background)
        End If
        DisableCheckedBoxes()
        ' The match label and MD are cleared before CheckForDuplicates can run. The empty-label
        ' test after the loop then reflects only this roll.
        lblMatchDice.Text = ""
        MD = 0
        btnKeep.Enabled = False
        ' Both buttons stay disabled while the dice are drawn; Roll is enabled again once all five
        ' positions are handled.
        btnRoll.Enabled = False
        ' Each position is visited in order, and a die is redrawn only if its keep box is
        ' unchecked. Kept dice keep their D value and picture. Example: with boxes 1 and 3 checked
        ' and draws of 2, 5 and 4, dice 2, 4 and 5 change and DiceRolled becomes "254".
        For I = CShort(1) To CShort(5)
            Select Case I
                Case CShort(1)
                    If chkKeep1.Checked = False Then
                        ' Only results 1 to 6 have a Case. Any other value would leave D1 and its
                        ' picture unchanged and append no digit, so DiceCount would come out
                        ' smaller.
                        DiceNumber = RollDice()
                        Select Case DiceNumber
                            Case CShort(1)
                                D1 = CShort(1)
                                imgDice1.Image = My.Resources.Dice1
                                DiceRolled = DiceRolled & "1"
                            Case CShort(2)
                                D1 = CShort(2)
                                imgDice1.Image = My.Resources.Dice2
                                DiceRolled = DiceRolled & "2"
                            Case CShort(3)
                                D1 = CShort(3)
                                imgDice1.Image = My.Resources.Dice3
                                DiceRolled = DiceRolled & "3"
                            Case CShort(4)
                                D1 = CShort(4)
                                imgDice1.Image = My.Resources.Dice4
                                DiceRolled = DiceRolled & "4"
                            Case CShort(5)
                                D1 = CShort(5)
                                imgDice1.Image = My.Resources.Dice5
                                DiceRolled = DiceRolled & "5"
                            Case CShort(6)
                                D1 = CShort(6)
                                imgDice1.Image = My.Resources.Dice6
                                DiceRolled = DiceRolled & "6"
                        End Select
                        ' Refresh repaints the picture at once, so each die shows its new face
                        ' before the next one is drawn.
                        imgDice1.Refresh()
                    End If
                Case CShort(2)
                    If chkKeep2.Checked = False Then
                        DiceNumber = RollDice()
                        Select Case DiceNumber
                            Case CShort(1)
                                D2 = CShort(1)
                                imgDice2.Image = My.Resources.Dice1
                                DiceRolled = DiceRolled & "1"
                            Case CShort(2)
                                D2 = CShort(2)
                                imgDice2.Image = My.Resources.Dice2
                                DiceRolled = DiceRolled & "2"
                            Case CShort(3)
                                D2 = CShort(3)
                                imgDice2.Image = My.Resources.Dice3
                                DiceRolled = DiceRolled & "3"
                            Case CShort(4)
                                D2 = CShort(4)
                                imgDice2.Image = My.Resources.Dice4
                                DiceRolled = DiceRolled & "4"
                            Case CShort(5)
                                D2 = CShort(5)
                                imgDice2.Image = My.Resources.Dice5
                                DiceRolled = DiceRolled & "5"
                            Case CShort(6)
                                D2 = CShort(6)
                                imgDice2.Image = My.Resources.Dice6
                                DiceRolled = DiceRolled & "6"
                        End Select
                        imgDice2.Refresh()
                    End If
                Case CShort(3)
                    If chkKeep3.Checked = False Then
                        DiceNumber = RollDice()
                        Select Case DiceNumber
                            Case CShort(1)
                                D3 = CShort(1)
                                imgDice3.Image = My.Resources.Dice1
                                DiceRolled = DiceRolled & "1"
                            Case CShort(2)
                                D3 = CShort(2)
                                imgDice3.Image = My.Resources.Dice2
                                DiceRolled = DiceRolled & "2"
                            Case CShort(3)
                                D3 = CShort(3)
                                imgDice3.Image = My.Resources.Dice3
                                DiceRolled = DiceRolled & "3"
                            Case CShort(4)
                                D3 = CShort(4)
                                imgDice3.Image = My.Resources.Dice4
                                DiceRolled = DiceRolled & "4"
                            Case CShort(5)
                                D3 = CShort(5)
                                imgDice3.Image = My.Resources.Dice5
                                DiceRolled = DiceRolled & "5"
                            Case CShort(6)
                                D3 = CShort(6)
                                imgDice3.Image = My.Resources.Dice6
                                DiceRolled = DiceRolled & "6"
                        End Select
                        imgDice3.Refresh()
                    End If
                Case CShort(4)
                    If chkKeep4.Checked = False Then
                        DiceNumber = RollDice()
                        Select Case DiceNumber
                            Case CShort(1)
                                D4 = CShort(1)
                                imgDice4.Image = My.Resources.Dice1
                                DiceRolled = DiceRolled & "1"
                            Case CShort(2)
                                D4 = CShort(2)
                                imgDice4.Image = My.Resources.Dice2
                                DiceRolled = DiceRolled & "2"
                            Case CShort(3)
                                D4 = CShort(3)
                                imgDice4.Image = My.Resources.Dice3
                                DiceRolled = DiceRolled & "3"
                            Case CShort(4)
                                D4 = CShort(4)
                                imgDice4.Image = My.Resources.Dice4
                                DiceRolled = DiceRolled & "4"
                            Case CShort(5)
                                D4 = CShort(5)
                                imgDice4.Image = My.Resources.Dice5
                                DiceRolled = DiceRolled & "5"
                            Case CShort(6)
                                D4 = CShort(6)
                                imgDice4.Image = My.Resources.Dice6
                                DiceRolled = DiceRolled & "6"
                        End Select
                        imgDice4.Refresh()
                    End If
                Case CShort(5)
                    If chkKeep5.Checked = False Then
                        DiceNumber = RollDice()
                        Select Case DiceNumber
                            Case CShort(1)
                                D5 = CShort(1)
                                imgDice5.Image = My.Resources.Dice1
                                DiceRolled = DiceRolled & "1"
                            Case CShort(2)
                                D5 = CShort(2)
                                imgDice5.Image = My.Resources.Dice2
                                DiceRolled = DiceRolled & "2"
                            Case CShort(3)
                                D5 = CShort(3)
                                imgDice5.Image = My.Resources.Dice3
                                DiceRolled = DiceRolled & "3"
                            Case CShort(4)
                                D5 = CShort(4)
                                imgDice5.Image = My.Resources.Dice4
                                DiceRolled = DiceRolled & "4"
                            Case CShort(5)
                                D5 = CShort(5)
                                imgDice5.Image = My.Resources.Dice5
                                DiceRolled = DiceRolled & "5"
                            Case CShort(6)
                                D5 = CShort(6)
                                imgDice5.Image = My.Resources.Dice6
                                DiceRolled = DiceRolled & "6"
                        End Select
                        imgDice5.Refresh()
                    End If
            End Select
        Next
        btnRoll.Enabled = True
        ' DiceCount is the number of dice redrawn this click, not the number on the table.
        DiceCount = Len(DiceRolled)
        ' With two or fewer dice redrawn, CheckForDuplicates is skipped. lblMatchDice then stays
        ' empty, and only the 1-or-5 scan below decides whether the roll scored.
        If DiceCount > CShort(2) Then
            CheckForDuplicates()
        End If
        Match3 = CShort(0)
        ' An empty match label means no match was reported. The roll then scores only if at least
        ' one new die shows 1 or 5.
        If lblMatchDice.Text = "" Then
            For I = CShort(1) To Len(DiceRolled)
                ' Mid$ takes the I-th digit of DiceRolled. Example: "2653" stops at I = 3 with
                ' Match3 = 1, while "2643" finishes the loop with Match3 still 0 and falls into
                ' the bust branch.
                Match1 = CInt(Mid$(DiceRolled, I, CShort(1)))
                If Match1 = CShort(1) Or Match1 = CShort(5) Then
                    Match3 = CShort(1)
                    Exit For
                End If
            Next
            If Match3 = CShort(0) Then
                ' An empty total means nothing has been built up this turn, so the lost amount is
                ' "0". Otherwise the running total is moved into the lost amount and zeroed.
                ' Example: a total of "350" becomes a lost amount of "350" and a total of "0".
                If lblTotalScore.Text = "" Then
                    lblTotalScore.Text = "0"
                    TS = CShort(0)
                    lblLostAmount.Text = "0"
                    LA = CShort(0)
                    lblPlayersTurn.Text = "Žádné skóre - klikni PŘEDEJ."
                    btnRoll.Enabled = False
                    btnPass.Enabled = True
                    Label1.Focus()
                Else
                    lblLostAmount.Text = lblTotalScore.Text
                    lblTotalScore.Text = "0"
                    TS = CShort(0)
                    lblPlayersTurn.Text = "Žádné skóre - klikni PŘEDEJ."
                    btnRoll.Enabled = False
                    btnPass.Enabled = True
                End If
                ' After a bust every keep box is disabled, so no die can be set aside and only
                ' Pass is useful.
                chkKeep1.Enabled = False
                chkKeep2.Enabled = False
                chkKeep3.Enabled = False
                chkKeep4.Enabled = False
                chkKeep5.Enabled = False
            End If
        Else
            ' A match was reported. Each die redrawn this click whose face, as read by
            ' ReturnDiceNumber, equals DiceMatched has its keep box disabled. Dice kept from
            ' earlier rolls are not touched.
            For I = CShort(1) To CShort(5)
                Select Case I
                    Case CShort(1)
                        If chkKeep1.Checked = False Then
                            Match2 = ReturnDiceNumber(CShort(1))
                            If Match2 = DiceMatched Then
                                chkKeep1.Enabled = False
                            End If
                        End If
                    Case CShort(2)
                        If chkKeep2.Checked = False Then
                            Match2 = ReturnDiceNumber(CShort(2))
                            If Match2 = DiceMatched Then
                                chkKeep2.Enabled = False
                            End If
                        End If
                    Case CShort(3)
                        If chkKeep3.Checked = False Then
                            Match2 = ReturnDiceNumber(CShort(3))
                            If Match2 = DiceMatched Then
                                chkKeep3.Enabled = False
                            End If
                        End If
                    Case CShort(4)
                        If chkKeep4.Checked = False Then
                            Match2 = ReturnDiceNumber(CShort(4))
                            If Match2 = DiceMatched Then
                                chkKeep4.Enabled = False
                            End If
                        End If
                    Case CShort(5)
                        If chkKeep5.Checked = False Then
                            Match2 = ReturnDiceNumber(CShort(5))
                            If Match2 = DiceMatched Then
                                chkKeep5.Enabled = False
                            End If
                        End If
                End Select
            Next
        End If
        ' Clearing KeepFlag here is what makes the guard at the top refuse the next roll until it
        ' is set again.
        KeepFlag = CShort(0)
    End Sub
    ''' <summary>
    ''' PlayerNumber selects the settlement routine. A value outside 2 to 6 transfers no money but
    ''' still runs the clean-up below. Clearing TS, Tie and the total label leaves the next game
    ''' starting from zero, with Roll disabled.
    ''' </summary>
    Public Sub Cash()
        If PlayerNumber = CShort(6) Then
            Call Cash6()
        End If
        If PlayerNumber = CShort(5) Then
            Call Cash5()
        End If
        If PlayerNumber = CShort(4) Then
            Call Cash4()
        End If
        If PlayerNumber = CShort(3) Then
            Call Cash3()
        End If
        If PlayerNumber = CShort(2) Then
            Call Cash2()
        End If
        btnRoll.Enabled = False
        lblTotalScore.Text = ""
        TS = CShort(0)
        Tie = CShort(0)
        InitImages()
    End Sub
    ''' <summary>
    ''' Scores are scaled by 10 when ThousandMenu is checked, otherwise by 100. Example: S1 = 10200
    ''' and S2 = 6400 with ThousandMenu checked give 1020 and 640, so Sub3 = 380. If R1 = 1, C1
    ''' gains 380 and C2 loses 380. Whichever of R1 or R2 is 1 decides the winner. If neither is,
    ''' only the label colours are reset.
    ''' </summary>
    Public Sub Cash2()
        Dim Sub1, Sub2, Sub3 As Decimal
        ' Colours are reset to green on every settlement. A balance turns red only if it ends up
        ' below zero.
        lblCash1.ForeColor = System.Drawing.Color.Green
        lblCash2.ForeColor = System.Drawing.Color.Green
        If ThousandMenu.Checked = True Then
            Sub1 = CDec(S1 / 10)
            Sub2 = CDec(S2 / 10)
        Else
            Sub1 = CDec(S1 / 100)
            Sub2 = CDec(S2 / 100)
        End If
        ' Sub3 is the signed gap of player 1 minus player 2. The same value is added to C1 and
        ' taken from C2 in both branches, so the total of C1 and C2 stays the same.
        Sub3 = CDec(Sub1 - Sub2)
        If R1 = CInt(1) Then
            C1 = C1 + Sub3
            lblW1.Text = CStr(Sub3)
            lblW1.ForeColor = System.Drawing.Color.Green
            C2 = C2 - Sub3
            lblW2.Text = CStr(Sub3 * -1)
        End If
        ' When player 2 wins, Sub3 is usually negative. Subtracting it raises C2. Example: in
        ' hundreds mode, 3000 and 10000 give Sub3 = -70, so C2 rises by 70 and C1 falls by 70.
        If R2 = CInt(1) Then
            C2 = C2 - Sub3
            lblW2.Text = CStr(Sub3 * -1)
            lblW2.ForeColor = System.Drawing.Color.Green
            C1 = C1 + Sub3
            lblW1.Text = CStr(Sub3)
        End If
        If C1 < CDec(0) Then
            lblCash1.ForeColor = System.Drawing.Color.Red
        End If
        If C2 < CDec(0) Then
            lblCash2.ForeColor = System.Drawing.Color.Red
        End If
        lblCash1.Text = CStr(C1)
        lblCash2.Text = CStr(C2)
    End Sub
    ''' <summary>
    ''' Three players give three pairwise gaps: Sub4 is player 1 minus player 2, Sub5 is 1 minus 3,
    ''' and Sub6 is 2 minus 3. The player whose rank label reads "1" collects from each other player
    ''' the gap between their scaled scores. The losers settle nothing between themselves.
    ''' </summary>
    Public Sub Cash3()
        Dim Sub1, Sub2, Sub3, Sub4, Sub5, Sub6 As Decimal
        lblCash1.ForeColor = System.Drawing.Color.Green
        lblCash2.ForeColor = System.Drawing.Color.Green
        lblCash3.ForeColor = System.Drawing.Color.Green
        If ThousandMenu.Checked = True Then
            Sub1 = CDec(S1 / 10)
            Sub2 = CDec(S2 / 10)
            Sub3 = CDec(S3 / 10)
        Else
            Sub1 = CDec(S1 / 100)
            Sub2 = CDec(S2 / 100)
            Sub3 = CDec(S3 / 100)
        End If
        Sub4 = CDec(Sub1 - Sub2)
        Sub5 = CDec(Sub1 - Sub3)
        Sub6 = CDec(Sub2 - Sub3)
        ' Example: scaled scores of 1000, 700 and 400 with player 1 ranked first give Sub4 = 300
        ' and Sub5 = 600. C1 gains 900, C2 loses 300 and C3 loses 600.
        If lblRank1.Text = "1" Then
            C1 = C1 + Sub4 + Sub5
            lblW1.Text = CStr(Sub4 + Sub5)
            lblW1.ForeColor = System.Drawing.Color.Green
            C2 = C2 - Sub4
            C3 = C3 - Sub5
            lblW2.Text = CStr(Sub4 * -1)
            lblW3.Text = CStr(Sub5 * -1)
        End If
        If lblRank2.Text = "1" Then
            ' A gap where the winner is the first operand is added, and one where the winner is
            ' the second operand is negated. Example: scaled scores of 500, 1000 and 200 give Sub4
            ' = -500 and Sub6 = 800. C2 gains 1300, C1 changes by -500 and C3 by -800.
            C2 = C2 - Sub4 + Sub6
            lblW2.Text = CStr((Sub4 * -1) + Sub6)
            lblW2.ForeColor = System.Drawing.Color.Green
            C1 = C1 + Sub4
            C3 = C3 - Sub6
            lblW1.Text = CStr(Sub4)
            lblW3.Text = CStr(Sub6 * -1)
        End If
        ' If more than one rank label reads "1", each matching block runs in turn and their
        ' transfers add together. The W labels then show the last block's values.
        If lblRank3.Text = "1" Then
            C3 = C3 - Sub5 - Sub6
            lblW3.Text = CStr((Sub5 * -1) - Sub6)
            lblW3.ForeColor = System.Drawing.Color.Green
            C1 = C1 + Sub5
            C2 = C2 + Sub6
            lblW1.Text = CStr(Sub5)
            lblW2.Text = CStr(Sub6)
        End If
        If C1 < CDec(0) Then
            lblCash1.ForeColor = System.Drawing.Color.Red
        End If
        If C2 < CDec(0) Then
            lblCash2.ForeColor = System.Drawing.Color.Red
        End If
        If C3 < CDec(0) Then
            lblCash3.ForeColor = System.Drawing.Color.Red
        End If
        lblCash1.Text = CStr(C1)
        lblCash2.Text = CStr(C2)
        lblCash3.Text = CStr(C3)
    End Sub
    ''' <summary>
    ''' Same scheme for four players. Sub5 to Sub10 are the gaps for the pairs (1,2), (1,3), (1,4),
    ''' (2,3), (2,4) and (3,4). Each winner block adds to the winner exactly what it takes from the
    ''' others, so the sum of C1 to C4 is unchanged.
    ''' </summary>
    Public Sub Cash4()
        Dim Sub1, Sub2, Sub3, Sub4, Sub5, Sub6,
            Sub7, Sub8, Sub9, Sub10 As Decimal
        lblCash1.ForeColor = System.Drawing.Color.Green
        lblCash2.ForeColor = System.Drawing.Color.Green
        lblCash3.ForeColor = System.Drawing.Color.Green
        lblCash4.ForeColor = System.Drawing.Color.Green
        If ThousandMenu.Checked = True Then
            Sub1 = CDec(S1 / 10)
            Sub2 = CDec(S2 / 10)
            Sub3 = CDec(S3 / 10)
            Sub4 = CDec(S4 / 10)
        Else
            Sub1 = CDec(S1 / 100)
            Sub2 = CDec(S2 / 100)
            Sub3 = CDec(S3 / 100)
            Sub4 = CDec(S4 / 100)
        End If
        Sub5 = CDec(Sub1 - Sub2)
        Sub6 = CDec(Sub1 - Sub3)
        Sub7 = CDec(Sub1 - Sub4)
        Sub8 = CDec(Sub2 - Sub3)
        Sub9 = CDec(Sub2 - Sub4)
        Sub10 = CDec(Sub3 - Sub4)
        If lblRank1.Text = "1" Then
            C1 = C1 + Sub5 + Sub6 + Sub7
            lblW1.Text = CStr(Sub5 + Sub6 + Sub7)
            lblW1.ForeColor = System.Drawing.Color.Green
            C2 = C2 - Sub5
            C3 = C3 - Sub6
            lblW2.Text = CStr(Sub5 * -1)
            lblW3.Text = CStr(Sub6 * -1)
            C4 = C4 - Sub7
            lblW4.Text = CStr(Sub7 * -1)
        End If
        If lblRank2.Text = "1" Then
            C2 = C2 - Sub5 + Sub8 + Sub9
            lblW2.Text = CStr((Sub5 * -1) + Sub8 + Sub9)
            lblW2.ForeColor = System.Drawing.Color.Green
            C1 = C1 + Sub5
            C3 = C3 - Sub8
            lblW1.Text = CStr(Sub5)
            lblW3.Text = CStr(Sub8 * -1)
            C4 = C4 - Sub9
            lblW4.Text = CStr(Sub9 * -1)
        End If
        If lblRank3.Text = "1" Then
            ' Player 3 is the second operand of Sub6 and Sub8, so those are negated, and the first
            ' operand of Sub10, so it is added. Example: scaled scores of 400, 300, 900 and 100
            ' give a gain of 500 + 600 + 800 = 1900 for C3.
            C3 = C3 - Sub6 - Sub8 + Sub10
            lblW3.Text = CStr((Sub6 * -1) - Sub8 + Sub10)
            lblW3.ForeColor = System.Drawing.Color.Green
            C1 = C1 + Sub6
            C2 = C2 + Sub8
            lblW1.Text = CStr(Sub6)
            lblW2.Text = CStr(Sub8)
            C4 = C4 - Sub10
            lblW4.Text = CStr(Sub10 * -1)
        End If
        If lblRank4.Text = "1" Then
            C4 = C4 - Sub7 - Sub9 - Sub10
            lblW4.Text = CStr((Sub7 * -1) - Sub9 - Sub10)
            lblW4.ForeColor = System.Drawing.Color.Green
            C1 = C1 + Sub7
            C2 = C2 + Sub9
            lblW1.Text = CStr(Sub7)
            lblW2.Text = CStr(Sub9)
            C3 = C3 + Sub10
            lblW3.Text = CStr(Sub10)
        End If
        If C1 < CDec(0) Then
            lblCash1.ForeColor = System.Drawing.Color.Red
        End If
        If C2 < CDec(0) Then
            lblCash2.ForeColor = System.Drawing.Color.Red
        End If
        If C3 < CDec(0) Then
            lblCash3.ForeColor = System.Drawing.Color.Red
        End If
        If C4 < CDec(0) Then
            lblCash4.ForeColor = System.Drawing.Color.Red
        End If
        lblCash1.Text = CStr(C1)
        lblCash2.Text = CStr(C2)
        lblCash3.Text = CStr(C3)
        lblCash4.Text = CStr(C4)
    End Sub
    ''' <summary>
    ''' Five players use ten gaps, Sub6 to Sub15, for the pairs (1,2), (1,3), (1,4), (1,5), (2,3),
    ''' (2,4), (2,5), (3,4), (3,5) and (4,5). The scaling and sign rules are the same as for fewer
    ''' players.
    ''' </summary>
    Public Sub Cash5()
        Dim Sub1, Sub2, Sub3, Sub4, Sub5,
            Sub6, Sub7, Sub8, Sub9, Sub10,
            Sub11, Sub12, Sub13, Sub14, Sub15 As Decimal
        lblCash1.ForeColor = System.Drawing.Color.Green
        lblCash2.ForeColor = System.Drawing.Color.Green
        lblCash3.ForeColor = System.Drawing.Color.Green
        lblCash4.ForeColor = System.Drawing.Color.Green
        lblCash5.ForeColor = System.Drawing.Color.Green
        If ThousandMenu.Checked = True Then
            Sub1 = CDec(S1 / 10)
            Sub2 = CDec(S2 / 10)
            Sub3 = CDec(S3 / 10)
            Sub4 = CDec(S4 / 10)
            Sub5 = CDec(S5 / 10)
        Else
            Sub1 = CDec(S1 / 100)
            Sub2 = CDec(S2 / 100)
            Sub3 = CDec(S3 / 100)
            Sub4 = CDec(S4 / 100)
            Sub5 = CDec(S5 / 100)
        End If
        Sub6 = CDec(Sub1 - Sub2)
        Sub7 = CDec(Sub1 - Sub3)
        Sub8 = CDec(Sub1 - Sub4)
        Sub9 = CDec(Sub1 - Sub5)
        Sub10 = CDec(Sub2 - Sub3)
        Sub11 = CDec(Sub2 - Sub4)
        Sub12 = CDec(Sub2 - Sub5)
        Sub13 = CDec(Sub3 - Sub4)
        Sub14 = CDec(Sub3 - Sub5)
        Sub15 = CDec(Sub4 - Sub5)
        If lblRank1.Text = "1" Then
            C1 = C1 + Sub6 + Sub7 + Sub8 + Sub9
            lblW1.Text = CStr(Sub6 + Sub7 + Sub8 + Sub9)
            lblW1.ForeColor = System.Drawing.Color.Green
            C2 = C2 - Sub6
            C3 = C3 - Sub7
            lblW2.Text = CStr(Sub6 * -1)
            lblW3.Text = CStr(Sub7 * -1)
            C4 = C4 - Sub8
            C5 = C5 - Sub9
            lblW4.Text = CStr(Sub8 * -1)
            lblW5.Text = CStr(Sub9 * -1)
        End If
        If lblRank2.Text = "1" Then
            C2 = C2 - Sub6 + Sub10 + Sub11 + Sub12
            lblW2.Text = CStr((Sub6 * -1) + Sub10 + Sub11 + Sub12)
            lblW2.ForeColor = System.Drawing.Color.Green
            C1 = C1 + Sub6
            C3 = C3 - Sub10
            lblW1.Text = CStr(Sub6)
            lblW3.Text = CStr(Sub10 * -1)
            C4 = C4 - Sub11
            C5 = C5 - Sub12
            lblW4.Text = CStr(Sub11 * -1)
            lblW5.Text = CStr(Sub12 * -1)
        End If
        If lblRank3.Text = "1" Then
            C3 = C3 - Sub7 - Sub10 + Sub13 + Sub14
            lblW3.Text = CStr((Sub7 * -1) - Sub10 + Sub13 + Sub14)
            lblW3.ForeColor = System.Drawing.Color.Green
            C1 = C1 + Sub7
            C2 = C2 + Sub10
            lblW1.Text = CStr(Sub7)
            lblW2.Text = CStr(Sub10)
            C4 = C4 - Sub13
            C5 = C5 - Sub14
            lblW4.Text = CStr(Sub13 * -1)
            lblW5.Text = CStr(Sub14 * -1)
        End If
        If lblRank4.Text = "1" Then
            ' Player 4 is the second operand of Sub8, Sub11 and Sub13 and the first of Sub15. The
            ' first three are negated and the last is added. Example: scaled scores of 100, 200,
            ' 300, 800 and 500 give 700 + 600 + 500 + 300 = 2100.
            C4 = C4 - Sub8 - Sub11 - Sub13 + Sub15
            lblW4.Text = CStr((Sub8 * -1) - Sub11 - Sub13 + Sub15)
            lblW4.ForeColor = System.Drawing.Color.Green
            C1 = C1 + Sub8
            C2 = C2 + Sub11
            lblW1.Text = CStr(Sub8)
            lblW2.Text = CStr(Sub11)
            C3 = C3 + Sub13
            C5 = C5 - Sub15
            lblW3.Text = CStr(Sub13)
            lblW5.Text = CStr(Sub15 * -1)
        End If
        If lblRank5.Text = "1" Then
            ' Player 5 is the second operand of every gap it appears in, so all four are negated.
            ' That turns each loser's lower score into a positive gain for C5.
            C5 = C5 - Sub9 - Sub12 - Sub14 - Sub15
            lblW5.Text = CStr((Sub9 * -1) - Sub12 - Sub14 - Sub15)
            lblW5.ForeColor = System.Drawing.Color.Green
            C1 = C1 + Sub9
            C2 = C2 + Sub12
            lblW1.Text = CStr(Sub9)
            lblW2.Text = CStr(Sub12)
            C3 = C3 + Sub14
            C4 = C4 + Sub15
            lblW3.Text = CStr(Sub14)
            lblW4.Text = CStr(Sub15)
        End If
        ' As in the other routines, a balance that ends below zero is shown in red. It still takes
        ' part in later settlements unchanged.
        If C1 < CDec(0) Then
            lblCash1.ForeColor = System.Drawing.Color.Red
        End If
        If C2 < CDec(0) Then
            lblCash2.ForeColor = System.Drawing.Color.Red
        End If
        If C3 < CDec(0) Then
            lblCash3.ForeColor = System.Drawing.Color.Red
        End If
        If C4 < CDec(0) Then
            lblCash4.ForeColor = System.Drawing.Color.Red
        End If
        If C5 < CDec(0) Then
            lblCash5.ForeColor = System.Drawing.Color.Red
        End If
        lblCash1.Text = CStr(C1)
        lblCash2.Text = CStr(C2)
        lblCash3.Text = CStr(C3)
        lblCash4.Text = CStr(C4)
        lblCash5.Text = CStr(C5)
    End Sub
End Class

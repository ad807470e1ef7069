' Handles the dice game's rolling, several scoring choices and the money settlement between two
' players. It works over ten dice: white dice Dice1..Dice5, each paired with a red die
' Dice6..Dice10 at the same position. btnRoll_Click rerolls every unkept pair, updates the images
' and the Dice fields, then calls Yatky. A scoring button writes a value into the label of
' whichever player label is enabled. It then calls ButtonsOff and TotalScore, and advances with
' ResetTurn and IncrementPlayer only while LastTurn is 0. Kind holds the pair-matching rule shared
' by three buttons, and Cash hands off to a routine chosen by how many player labels are visible.
Option Explicit On
Partial Public Class Yatky_10DiceForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Scores the "house" label with Kind(2), so at least two positions must show matching white
    ''' and red faces of one value.
    ''' </summary>
    Public Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The result of this first call is thrown away; the next call gets the same value because
        ' the dice and Joker have not changed in between.
        Kind(2)
        LFH = Kind(2)
        ' The current player is found from the enabled lblPlayer label. Each If is tested on its
        ' own, so every enabled player label gets the score.
        If lblPlayer1.Enabled = True Then lbl1_house.Text = LFH
        If lblPlayer2.Enabled = True Then lbl2_house.Text = LFH
        If lblPlayer3.Enabled = True Then lbl3_house.Text = LFH
        If lblPlayer4.Enabled = True Then lbl4_house.Text = LFH
        If lblPlayer5.Enabled = True Then lbl5_house.Text = LFH
        If lblPlayer6.Enabled = True Then lbl6_house.Text = LFH
        ' Clearing DiceScore matters because Kind returns DiceScore unchanged when nothing
        ' qualifies. Without this reset, a later non-qualifying category would record this score
        ' again.
        Joker = 0
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        ' A nonzero LastTurn leaves the turn where it is, so the player is not advanced.
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    ''' <summary>
    ''' Returns the sum of all ten dice when at least NUM positions show the same face value on both
    ''' the white and the red die. Otherwise it returns the current DiceScore field. It both reads
    ''' and writes the shared DiceScore.
    ''' </summary>
    Public Function Kind(ByVal NUM As Integer) As Integer

        ' AS1 and AS2 are locals with no initializer, so they start at 0. They get the white and
        ' red sums only inside the qualifying branches below.
        Dim AS1 As Integer
        Dim AS2 As Integer
        Dim Four1 As Integer = 0
        Dim Four2 As Integer = 0
        Dim Four3 As Integer = 0
        Dim Five1 As Integer = 0
        Dim Five2 As Integer = 0
        Dim Five3 As Integer = 0

        ' Each block counts the positions i where white die i and red die i+5 both show one
        ' particular face. Four1, Four2 and Four3 count faces 1 to 3, and Five1, Five2 and Five3
        ' count faces 4 to 6. Each counter runs from 0 to 5.
        If Dice1 = 1 And Dice6 = 1 Then Four1 = Four1 + 1
        If Dice2 = 1 And Dice7 = 1 Then Four1 = Four1 + 1
        If Dice3 = 1 And Dice8 = 1 Then Four1 = Four1 + 1
        If Dice4 = 1 And Dice9 = 1 Then Four1 = Four1 + 1
        If Dice5 = 1 And Dice10 = 1 Then Four1 = Four1 + 1

        If Dice1 = 2 And Dice6 = 2 Then Four2 = Four2 + 1
        If Dice2 = 2 And Dice7 = 2 Then Four2 = Four2 + 1
        If Dice3 = 2 And Dice8 = 2 Then Four2 = Four2 + 1
        If Dice4 = 2 And Dice9 = 2 Then Four2 = Four2 + 1
        If Dice5 = 2 And Dice10 = 2 Then Four2 = Four2 + 1

        If Dice1 = 3 And Dice6 = 3 Then Four3 = Four3 + 1
        If Dice2 = 3 And Dice7 = 3 Then Four3 = Four3 + 1
        If Dice3 = 3 And Dice8 = 3 Then Four3 = Four3 + 1
        If Dice4 = 3 And Dice9 = 3 Then Four3 = Four3 + 1
        If Dice5 = 3 And Dice10 = 3 Then Four3 = Four3 + 1

        If Dice1 = 4 And Dice6 = 4 Then Five1 = Five1 + 1
        If Dice2 = 4 And Dice7 = 4 Then Five1 = Five1 + 1
        If Dice3 = 4 And Dice8 = 4 Then Five1 = Five1 + 1
        If Dice4 = 4 And Dice9 = 4 Then Five1 = Five1 + 1
        If Dice5 = 4 And Dice10 = 4 Then Five1 = Five1 + 1

        If Dice1 = 5 And Dice6 = 5 Then Five2 = Five2 + 1
        If Dice2 = 5 And Dice7 = 5 Then Five2 = Five2 + 1
        If Dice3 = 5 And Dice8 = 5 Then Five2 = Five2 + 1
        If Dice4 = 5 And Dice9 = 5 Then Five2 = Five2 + 1
        If Dice5 = 5 And Dice10 = 5 Then Five2 = Five2 + 1


        If Dice1 = 6 And Dice6 = 6 Then Five3 = Five3 + 1
        If Dice2 = 6 And Dice7 = 6 Then Five3 = Five3 + 1
        If Dice3 = 6 And Dice8 = 6 Then Five3 = Five3 + 1
        If Dice4 = 6 And Dice9 = 6 Then Five3 = Five3 + 1
        If Dice5 = 6 And Dice10 = 6 Then Five3 = Five3 + 1

        ' Example: white 3,3,5,2,6 and red 3,3,1,2,4 give Four3 = 2 (positions 1 and 2) and Four2
        ' = 1 (position 4). Kind(2) qualifies, with DiceScore = 19 + 13 = 32. Kind(3) does not
        ' qualify.
        If Four1 >= NUM Or Four2 >= NUM Or Four3 >= NUM Then

            AS1 = Dice1 + Dice2 + Dice3 + Dice4 + Dice5
            AS2 = Dice6 + Dice7 + Dice8 + Dice9 + Dice10
            DiceScore = AS1 + AS2
        End If

        ' This repeats the same sum as the block above for faces 4 to 6. When both blocks qualify,
        ' the result is unchanged.
        If Five1 >= NUM Or Five2 >= NUM Or Five3 >= NUM Then

            AS1 = Dice1 + Dice2 + Dice3 + Dice4 + Dice5
            AS2 = Dice6 + Dice7 + Dice8 + Dice9 + Dice10
            DiceScore = AS1 + AS2
        End If
        ' When Joker is 1, the score is forced to AS1 + AS2. That is the full ten-dice sum if a
        ' branch above ran, and 0 if neither did.
        If Joker = 1 Then
            DiceScore = AS1 + AS2
        End If
        ' When neither branch ran and Joker is not 1, this hands back whatever DiceScore held
        ' before the call.
        Kind = DiceScore

    End Function
    ''' <summary>
    ''' Scores the sstraight label with Kind(3), which needs three or more matching white/red
    ''' positions of a single face value.
    ''' </summary>
    Public Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Kind(3)
        ' The repeated call returns the same value as the one above, since the dice and Joker are
        ' unchanged.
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
    ''' <summary>
    ''' Scores the straight label with Kind(4), which needs four or more matching white/red
    ''' positions of a single face value.
    ''' </summary>
    Public Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Kind(4)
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
    ''' <summary>
    ''' Chance: the raw sum of all ten dice, with no matching required. For example, 19 white plus
    ''' 13 red gives 32.
    ''' </summary>
    Public Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim AS1 As Integer = Dice1 + Dice2 + Dice3 + Dice4 + Dice5
        Dim AS2 As Integer = Dice6 + Dice7 + Dice8 + Dice9 + Dice10

        DiceScore = AS1 + AS2
        If lblPlayer1.Enabled = True Then lbl1_chance.Text = DiceScore
        If lblPlayer2.Enabled = True Then lbl2_chance.Text = DiceScore
        If lblPlayer3.Enabled = True Then lbl3_chance.Text = DiceScore
        If lblPlayer4.Enabled = True Then lbl4_chance.Text = DiceScore
        If lblPlayer5.Enabled = True Then lbl5_chance.Text = DiceScore
        If lblPlayer6.Enabled = True Then lbl6_chance.Text = DiceScore
        ' LCH takes the sum before DiceScore is cleared, so the value is kept after the reset.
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
        ' The bonus is all or nothing: 100 when Joker is 1, otherwise 0. Joker and DiceScore are
        ' not reset here.
        If Joker = 1 Then LY = 100 Else LY = 0
        ' Unlike the other categories, this uses an ElseIf chain, so only the lowest-numbered
        ' enabled player is scored. That player's Y field is stored along with the label.
        If lblPlayer1.Enabled = True Then
            Y1 = LY : lbl1_yatky.Text = LY
        ElseIf lblPlayer2.Enabled = True Then
            Y2 = LY : lbl2_yatky.Text = LY
        ElseIf lblPlayer3.Enabled = True Then
            Y3 = LY : lbl3_yatky.Text = LY
        ElseIf lblPlayer4.Enabled = True Then
            Y4 = LY : lbl4_yatky.Text = LY
        ElseIf lblPlayer5.Enabled = True Then
            Y5 = LY : lbl5_yatky.Text = LY
        ElseIf lblPlayer6.Enabled = True Then
            Y6 = LY : lbl6_yatky.Text = LY
        End If
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    ''' <summary>
    ''' Ends scoring for the turn: it disables every category button and the btn1..btn6 buttons.
    ''' Every scoring handler calls it before TotalScore.
    ''' </summary>
    Public Sub ButtonsOff()
        Button1.Enabled = False : btn1.Enabled = False
        Button2.Enabled = False : btn2.Enabled = False
        Button3.Enabled = False : btn3.Enabled = False
        Button4.Enabled = False : btn4.Enabled = False
        Button5.Enabled = False : btn5.Enabled = False
        Button6.Enabled = False : btn6.Enabled = False
        Button7.Enabled = False
        Button8.Enabled = False
        Button9.Enabled = False
        ' Only the white dice are zeroed. Dice6..Dice10 keep their last red values until the next
        ' roll overwrites them.
        Dice1 = 0
        Dice2 = 0
        Dice3 = 0
        Dice4 = 0
        Dice5 = 0
    End Sub
    Private Sub btnKeep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeep.Click
        Keep()
    End Sub
    ''' <summary>
    ''' Performs one roll. White and red dice at each unkept position are rerolled, then Yatky is
    ''' evaluated and the roll counter is advanced. On the fifth roll, Keep is forced.
    ''' </summary>
    Private Sub btnRoll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRoll.Click
        Dim TestCounter As Integer
        ' Menu options are locked once rolling starts, so the stake and setting choices cannot
        ' change partway through.
        ThousandMenu.Enabled = False
        HundredMenu.Enabled = False
        OneMenu.Enabled = False
        TwoMenu.Enabled = False
        ThreeMenu.Enabled = False
        FourMenu.Enabled = False
        FiveMenu.Enabled = False
        SixMenu.Enabled = False

        ' Roll counts the rolls in this turn. It is reset to 0 when it reaches 5 further down.
        Roll += 1
        ' The strings collect one digit per rerolled die in position order, so kept dice are
        ' missing from them.
        DiceRolled = ""
        DiceRolledRed = ""
        DiceCount = 0

        DisableCheckedBoxes()

        ' Both buttons are disabled while the dice are drawn and refreshed, then enabled again
        ' after the sound plays.
        btnKeep.Enabled = False
        btnRoll.Enabled = False

        ' The loop with Select Case visits positions 1 to 5 in order. A checked chkKeep leaves
        ' that white die, its image and its Dice field untouched.
        For TestCounter = 1 To 5
            Select Case TestCounter
                Case 1
                    If chkKeep1.Checked = False Then
                        Select Case RollDice()
                            Case 1 : imgDice1.Image = My.Resources.Dice1 : DiceRolled = DiceRolled & "1" : Dice1 = 1
                            Case 2 : imgDice1.Image = My.Resources.Dice2 : DiceRolled = DiceRolled & "2" : Dice1 = 2
                            Case 3 : imgDice1.Image = My.Resources.Dice3 : DiceRolled = DiceRolled & "3" : Dice1 = 3
                            Case 4 : imgDice1.Image = My.Resources.Dice4 : DiceRolled = DiceRolled & "4" : Dice1 = 4
                            Case 5 : imgDice1.Image = My.Resources.Dice5 : DiceRolled = DiceRolled & "5" : Dice1 = 5
                            Case 6 : imgDice1.Image = My.Resources.Dice6 : DiceRolled = DiceRolled & "6" : Dice1 = 6
                        End Select
                        ' Refresh redraws the image straight away, so each die appears as it is
                        ' rolled.
                        imgDice1.Refresh()
                    End If
                Case 2
                    If chkKeep2.Checked = False Then
                        Select Case RollDice()
                            Case 1 : imgDice2.Image = My.Resources.Dice1 : DiceRolled = DiceRolled & "1" : Dice2 = 1
                            Case 2 : imgDice2.Image = My.Resources.Dice2 : DiceRolled = DiceRolled & "2" : Dice2 = 2
                            Case 3 : imgDice2.Image = My.Resources.Dice3 : DiceRolled = DiceRolled & "3" : Dice2 = 3
                            Case 4 : imgDice2.Image = My.Resources.Dice4 : DiceRolled = DiceRolled & "4" : Dice2 = 4
                            Case 5 : imgDice2.Image = My.Resources.Dice5 : DiceRolled = DiceRolled & "5" : Dice2 = 5
                            Case 6 : imgDice2.Image = My.Resources.Dice6 : DiceRolled = DiceRolled & "6" : Dice2 = 6
                        End Select
                        imgDice2.Refresh()
                    End If
                Case 3
                    If chkKeep3.Checked = False Then
                        Select Case RollDice()
                            Case 1 : imgDice3.Image = My.Resources.Dice1 : DiceRolled = DiceRolled & "1" : Dice3 = 1
                            Case 2 : imgDice3.Image = My.Resources.Dice2 : DiceRolled = DiceRolled & "2" : Dice3 = 2
                            Case 3 : imgDice3.Image = My.Resources.Dice3 : DiceRolled = DiceRolled & "3" : Dice3 = 3
                            Case 4 : imgDice3.Image = My.Resources.Dice4 : DiceRolled = DiceRolled & "4" : Dice3 = 4
                            Case 5 : imgDice3.Image = My.Resources.Dice5 : DiceRolled = DiceRolled & "5" : Dice3 = 5
                            Case 6 : imgDice3.Image = My.Resources.Dice6 : DiceRolled = DiceRolled & "6" : Dice3 = 6
                        End Select
                        imgDice3.Refresh()
                    End If
                Case 4
                    If chkKeep4.Checked = False Then
                        Select Case RollDice()
                            Case 1 : imgDice4.Image = My.Resources.Dice1 : DiceRolled = DiceRolled & "1" : Dice4 = 1
                            Case 2 : imgDice4.Image = My.Resources.Dice2 : DiceRolled = DiceRolled & "2" : Dice4 = 2
                            Case 3 : imgDice4.Image = My.Resources.Dice3 : DiceRolled = DiceRolled & "3" : Dice4 = 3
                            Case 4 : imgDice4.Image = My.Resources.Dice4 : DiceRolled = DiceRolled & "4" : Dice4 = 4
                            Case 5 : imgDice4.Image = My.Resources.Dice5 : DiceRolled = DiceRolled & "5" : Dice4 = 5
                            Case 6 : imgDice4.Image = My.Resources.Dice6 : DiceRolled = DiceRolled & "6" : Dice4 = 6
                        End Select
                        imgDice4.Refresh()
                    End If
                Case 5
                    If chkKeep5.Checked = False Then
                        Select Case RollDice()
                            Case 1 : imgDice5.Image = My.Resources.Dice1 : DiceRolled = DiceRolled & "1" : Dice5 = 1
                            Case 2 : imgDice5.Image = My.Resources.Dice2 : DiceRolled = DiceRolled & "2" : Dice5 = 2
                            Case 3 : imgDice5.Image = My.Resources.Dice3 : DiceRolled = DiceRolled & "3" : Dice5 = 3
                            Case 4 : imgDice5.Image = My.Resources.Dice4 : DiceRolled = DiceRolled & "4" : Dice5 = 4
                            Case 5 : imgDice5.Image = My.Resources.Dice5 : DiceRolled = DiceRolled & "5" : Dice5 = 5
                            Case 6 : imgDice5.Image = My.Resources.Dice6 : DiceRolled = DiceRolled & "6" : Dice5 = 6
                        End Select
                        imgDice5.Refresh()
                    End If
            End Select
        Next
        ' The red dice use the same chkKeep boxes as the white ones, so keeping a position holds
        ' both dice of the pair. Red values go to Dice6..Dice10.
        For TestCounter = 1 To 5
            Select Case TestCounter
                Case 1
                    If chkKeep1.Checked = False Then
                        Select Case RollDiceRed()
                            Case 1 : imgDice1Red.Image = My.Resources.Dice1red : DiceRolledRed = DiceRolledRed & "1" : Dice6 = 1
                            Case 2 : imgDice1Red.Image = My.Resources.Dice2red : DiceRolledRed = DiceRolledRed & "2" : Dice6 = 2
                            Case 3 : imgDice1Red.Image = My.Resources.Dice3red : DiceRolledRed = DiceRolledRed & "3" : Dice6 = 3
                            Case 4 : imgDice1Red.Image = My.Resources.Dice4red : DiceRolledRed = DiceRolledRed & "4" : Dice6 = 4
                            Case 5 : imgDice1Red.Image = My.Resources.Dice5red : DiceRolledRed = DiceRolledRed & "5" : Dice6 = 5
                            Case 6 : imgDice1Red.Image = My.Resources.Dice6red : DiceRolledRed = DiceRolledRed & "6" : Dice6 = 6
                        End Select
                        imgDice1Red.Refresh()
                    End If
                Case 2
                    If chkKeep2.Checked = False Then
                        Select Case RollDiceRed()
                            Case 1 : imgDice2Red.Image = My.Resources.Dice1red : DiceRolledRed = DiceRolledRed & "1" : Dice7 = 1
                            Case 2 : imgDice2Red.Image = My.Resources.Dice2red : DiceRolledRed = DiceRolledRed & "2" : Dice7 = 2
                            Case 3 : imgDice2Red.Image = My.Resources.Dice3red : DiceRolledRed = DiceRolledRed & "3" : Dice7 = 3
                            Case 4 : imgDice2Red.Image = My.Resources.Dice4red : DiceRolledRed = DiceRolledRed & "4" : Dice7 = 4
                            Case 5 : imgDice2Red.Image = My.Resources.Dice5red : DiceRolledRed = DiceRolledRed & "5" : Dice7 = 5
                            Case 6 : imgDice2Red.Image = My.Resources.Dice6red : DiceRolledRed = DiceRolledRed & "6" : Dice7 = 6
                        End Select
                        imgDice2Red.Refresh()
                    End If
                Case 3
                    If chkKeep3.Checked = False Then
                        Select Case RollDiceRed()
                            Case 1 : imgDice3Red.Image = My.Resources.Dice1red : DiceRolledRed = DiceRolledRed & "1" : Dice8 = 1
                            Case 2 : imgDice3Red.Image = My.Resources.Dice2red : DiceRolledRed = DiceRolledRed & "2" : Dice8 = 2
                            Case 3 : imgDice3Red.Image = My.Resources.Dice3red : DiceRolledRed = DiceRolledRed & "3" : Dice8 = 3
                            Case 4 : imgDice3Red.Image = My.Resources.Dice4red : DiceRolledRed = DiceRolledRed & "4" : Dice8 = 4
                            Case 5 : imgDice3Red.Image = My.Resources.Dice5red : DiceRolledRed = DiceRolledRed & "5" : Dice8 = 5
                            Case 6 : imgDice3Red.Image = My.Resources.Dice6red : DiceRolledRed = DiceRolledRed & "6" : Dice8 = 6
                        End Select
                        imgDice3Red.Refresh()
                    End If
                Case 4
                    If chkKeep4.Checked = False Then
                        Select Case RollDiceRed()
                            Case 1 : imgDice4Red.Image = My.Resources.Dice1red : DiceRolledRed = DiceRolledRed & "1" : Dice9 = 1
                            Case 2 : imgDice4Red.Image = My.Resources.Dice2red : DiceRolledRed = DiceRolledRed & "2" : Dice9 = 2
                            Case 3 : imgDice4Red.Image = My.Resources.Dice3red : DiceRolledRed = DiceRolledRed & "3" : Dice9 = 3
                            Case 4 : imgDice4Red.Image = My.Resources.Dice4red : DiceRolledRed = DiceRolledRed & "4" : Dice9 = 4
                            Case 5 : imgDice4Red.Image = My.Resources.Dice5red : DiceRolledRed = DiceRolledRed & "5" : Dice9 = 5
                            Case 6 : imgDice4Red.Image = My.Resources.Dice6red : DiceRolledRed = DiceRolledRed & "6" : Dice9 = 6
                        End Select
                        imgDice4Red.Refresh()
                    End If
                Case 5
                    If chkKeep5.Checked = False Then
                        Select Case RollDiceRed()
                            Case 1 : imgDice5Red.Image = My.Resources.Dice1red : DiceRolledRed = DiceRolledRed & "1" : Dice10 = 1
                            Case 2 : imgDice5Red.Image = My.Resources.Dice2red : DiceRolledRed = DiceRolledRed & "2" : Dice10 = 2
                            Case 3 : imgDice5Red.Image = My.Resources.Dice3red : DiceRolledRed = DiceRolledRed & "3" : Dice10 = 3
                            Case 4 : imgDice5Red.Image = My.Resources.Dice4red : DiceRolledRed = DiceRolledRed & "4" : Dice10 = 4
                            Case 5 : imgDice5Red.Image = My.Resources.Dice5red : DiceRolledRed = DiceRolledRed & "5" : Dice10 = 5
                            Case 6 : imgDice5Red.Image = My.Resources.Dice6red : DiceRolledRed = DiceRolledRed & "6" : Dice10 = 6
                        End Select
                        imgDice5Red.Refresh()
                    End If
            End Select
        Next

        ' The dice sound plays in the background only when Sound is 1, so it does not block the
        ' rest of this handler.
        If Sound = 1 Then
            My.Computer.Audio.Play(My.Resources.dice, AudioPlayMode.Background)
        End If


        btnRoll.Enabled = True
        btnKeep.Enabled = True
        ' DiceCount is the number of white dice rerolled this time. DiceRolledRed is not counted;
        ' for example, three unkept positions give 3.
        DiceCount = Len(DiceRolled)
        ' Yatky runs only after all ten Dice fields hold their new values.
        Yatky()
        ' The status label names the roll (first through fourth) in Czech.
        If Roll = 1 Then lblWinner.Text = "První kolo."
        If Roll = 2 Then lblWinner.Text = "Druhé kolo."
        If Roll = 3 Then lblWinner.Text = "Třetí kolo."
        If Roll = 4 Then lblWinner.Text = "Čtvrté kolo."
        ' After the fifth roll, rolling is shut off, Roll goes back to 0 for the next turn, and
        ' Keep is called automatically.
        If Roll = 5 Then
            Roll = 0
            btnRoll.Enabled = False
            Keep()
        End If
        ' KeepFlag is cleared after every roll, including after the forced Keep.
        KeepFlag = 0


    End Sub
    ''' <summary>
    ''' Chooses the settlement routine from the highest-numbered visible player label. With one
    ''' player visible, nothing is called. Each line is tested on its own, so a gap such as 6 and 4
    ''' visible with 5 hidden triggers two calls.
    ''' </summary>
    Public Sub Cash()
        If lblPlayer6.Visible = True Then Cash6()
        If lblPlayer6.Visible = False And lblPlayer5.Visible = True Then Cash5()
        If lblPlayer5.Visible = False And lblPlayer4.Visible = True Then Cash4()
        If lblPlayer4.Visible = False And lblPlayer3.Visible = True Then Cash3()
        If lblPlayer3.Visible = False And lblPlayer2.Visible = True Then Cash2()
    End Sub
    ''' <summary>
    ''' Settles money between two players. The score difference S1 - S2 is moved between the
    ''' balances C1 and C2 according to the R1 and R2 flags, and the gains and balances are shown in
    ''' color.
    ''' </summary>
    Public Sub Cash2()


        ' Decimal keeps the division by 10 exact. For example, a difference of 75 becomes 7.5.
        Dim SW As Decimal

        ' Both balances start green and turn red below only if they fall under zero.
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green

        ' Checked is Boolean, so comparing it with Nothing is true when ThousandMenu is unchecked.
        ' For example, S1 = 250 and S2 = 180 give SW = 7 when unchecked and 70 when checked.
        If ThousandMenu.Checked = Nothing Then SW = (S1 - S2) / 10 Else SW = S1 - S2


        ' Both the R1 and R2 branches add SW to C1 and subtract it from C2. The sign of SW decides
        ' who actually gains, and the flags pick which W label is shown in green.
        If R1 = 1 Then
            C1 = C1 + SW : lblW1.Text = SW : lblW1.ForeColor = Color.Green
            C2 = C2 - SW : lblW2.Text = -SW
        End If

        ' If R1 and R2 were both 1, SW would be transferred twice.
        If R2 = 1 Then
            C2 = C2 - SW : lblW2.Text = -SW : lblW2.ForeColor = Color.Green
            C1 = C1 + SW : lblW1.Text = SW
        End If

        ' The red color follows the running balance, not this round's transfer.
        If C1 < 0 Then lblCash1.ForeColor = Color.Red
        If C2 < 0 Then lblCash2.ForeColor = Color.Red
        lblCash1.Text = C1
        lblCash2.Text = C2



    End Sub
End Class

' Rolls twelve dice for the current player, six black and six red, and settles money between
' players once a round's scores are known. btnRoll_Click locks the menus and buttons and rerolls
' every column whose keep box is clear. It records each face in Dice1 to Dice12 and in the
' DiceRolled strings, then hands off to Yatky() and, on the fifth roll, to Keep(). Cash() picks a
' settlement routine from how many player labels are visible, and Cash2 to Cash4 turn the scores
' S1 to S4 and the winner into changes to the shared balances C1 to C4. The settlement routines
' read the scores and ranks as they stand, so those must be set for the round before Cash() is
' called.
Partial Public Class Yatky_12DiceForm
    Inherits System.Windows.Forms.Form

''' <summary>
''' Each press is one roll of the turn. Roll climbs by one per press, and the fifth press ends the
''' turn by itself through Keep(). Both buttons are off while the dice are drawn and come back on
''' once all twelve are set.
''' </summary>
Private Sub btnRoll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRoll.Click    'Roll Dice button method

    ' Menus are locked from the first roll onward. Cash2 to Cash4 read ThousandMenu.Checked to
    ' pick the stake scale, so locking it stops the scale changing during play. This handler only
    ' disables these items.
    ThousandMenu.Enabled = False
    HundredMenu.Enabled = False
    OneMenu.Enabled = False
    TwoMenu.Enabled = False
    ThreeMenu.Enabled = False
    FourMenu.Enabled = False
    FiveMenu.Enabled = False
    SixMenu.Enabled = False

    ' Roll counts presses in the current turn: 1 to 4 choose the round label below, and 5 triggers
    ' the automatic keep.
    Roll = Roll + 1
    ' The result strings and the count start empty on every roll, so they describe only the dice
    ' thrown by this press and never the kept ones.
    DiceRolled = ""
    DiceRolledRed = ""
    DiceCount = 0

    ' The keep boxes are read below only through their Checked state, which decides which columns
    ' are rerolled.
    DisableCheckedBoxes()

    btnKeep.Enabled = False     'disables the Keep button and Roll button
    btnRoll.Enabled = False

    ' The index walks dice 1 to 6 in order, so DiceRolled lists faces in column order and skips
    ' kept columns. With boxes 2 and 5 checked and throws of 3, 6, 1 and 4, it ends as "3614" and
    ' DiceCount becomes 4.
    For DisplayDice As Integer = 1 To 6
        Select Case DisplayDice

            Case 1
                ' A checked keep box leaves both the image and Dice1 as an earlier roll set them.
                ' The same box also governs the red die in this column in the second loop.
                If chkKeep1.Checked = False Then
                    ' RollDice() is evaluated once for the Select. A result outside 1 to 6 matches
                    ' no Case, so the die keeps its old face and value, and no digit is appended,
                    ' which also lowers DiceCount.
                    Select Case RollDice()
                        Case 1
                            imgDice1.Image = My.Resources.Dice1
                            DiceRolled = DiceRolled & "1"
                            Dice1 = 1
                        Case 2
                            imgDice1.Image = My.Resources.Dice2
                            DiceRolled = DiceRolled & "2"
                            Dice1 = 2
                        Case 3
                            imgDice1.Image = My.Resources.Dice3
                            DiceRolled = DiceRolled & "3"
                            Dice1 = 3
                        Case 4
                            imgDice1.Image = My.Resources.Dice4
                            DiceRolled = DiceRolled & "4"
                            Dice1 = 4
                        Case 5
                            imgDice1.Image = My.Resources.Dice5
                            DiceRolled = DiceRolled & "5"
                            Dice1 = 5
                        Case 6
                            imgDice1.Image = My.Resources.Dice6
                            DiceRolled = DiceRolled & "6"
                            Dice1 = 6
                    End Select
                    ' Refresh repaints the picture box at once, so each die shows as it is thrown
                    ' even though the handler holds the UI thread until it ends.
                    imgDice1.Refresh()
                End If
            Case 2
                ' Same pattern as die 1, with the face stored in Dice2.
                If chkKeep2.Checked = False Then
                    Select Case RollDice()
                        Case 1
                            imgDice2.Image = My.Resources.Dice1
                            DiceRolled = DiceRolled & "1"
                            Dice2 = 1
                        Case 2
                            imgDice2.Image = My.Resources.Dice2
                            DiceRolled = DiceRolled & "2"
                            Dice2 = 2
                        Case 3
                            imgDice2.Image = My.Resources.Dice3
                            DiceRolled = DiceRolled & "3"
                            Dice2 = 3
                        Case 4
                            imgDice2.Image = My.Resources.Dice4
                            DiceRolled = DiceRolled & "4"
                            Dice2 = 4
                        Case 5
                            imgDice2.Image = My.Resources.Dice5
                            DiceRolled = DiceRolled & "5"
                            Dice2 = 5
                        Case 6
                            imgDice2.Image = My.Resources.Dice6
                            DiceRolled = DiceRolled & "6"
                            Dice2 = 6
                    End Select
                    imgDice2.Refresh()
                End If
            Case 3
                ' Same pattern, with the face stored in Dice3.
                If chkKeep3.Checked = False Then
                    Select Case RollDice()
                        Case 1
                            imgDice3.Image = My.Resources.Dice1
                            DiceRolled = DiceRolled & "1"
                            Dice3 = 1
                        Case 2
                            imgDice3.Image = My.Resources.Dice2
                            DiceRolled = DiceRolled & "2"
                            Dice3 = 2
                        Case 3
                            imgDice3.Image = My.Resources.Dice3
                            DiceRolled = DiceRolled & "3"
                            Dice3 = 3
                        Case 4
                            imgDice3.Image = My.Resources.Dice4
                            DiceRolled = DiceRolled & "4"
                            Dice3 = 4
                        Case 5
                            imgDice3.Image = My.Resources.Dice5
                            DiceRolled = DiceRolled & "5"
                            Dice3 = 5
                        Case 6
                            imgDice3.Image = My.Resources.Dice6
                            DiceRolled = DiceRolled & "6"
                            Dice3 = 6
                    End Select
                    imgDice3.Refresh()
                End If
            Case 4
                ' Same pattern, with the face stored in Dice4.
                If chkKeep4.Checked = False Then
                    Select Case RollDice()
                        Case 1
                            imgDice4.Image = My.Resources.Dice1
                            DiceRolled = DiceRolled & "1"
                            Dice4 = 1
                        Case 2
                            imgDice4.Image = My.Resources.Dice2
                            DiceRolled = DiceRolled & "2"
                            Dice4 = 2
                        Case 3
                            imgDice4.Image = My.Resources.Dice3
                            DiceRolled = DiceRolled & "3"
                            Dice4 = 3
                        Case 4
                            imgDice4.Image = My.Resources.Dice4
                            DiceRolled = DiceRolled & "4"
                            Dice4 = 4
                        Case 5
                            imgDice4.Image = My.Resources.Dice5
                            DiceRolled = DiceRolled & "5"
                            Dice4 = 5
                        Case 6
                            imgDice4.Image = My.Resources.Dice6
                            DiceRolled = DiceRolled & "6"
                            Dice4 = 6
                    End Select
                    imgDice4.Refresh()
                End If
            Case 5
                ' Same pattern, with the face stored in Dice5.
                If chkKeep5.Checked = False Then
                    Select Case RollDice()
                        Case 1
                            imgDice5.Image = My.Resources.Dice1
                            DiceRolled = DiceRolled & "1"
                            Dice5 = 1
                        Case 2
                            imgDice5.Image = My.Resources.Dice2
                            DiceRolled = DiceRolled & "2"
                            Dice5 = 2
                        Case 3
                            imgDice5.Image = My.Resources.Dice3
                            DiceRolled = DiceRolled & "3"
                            Dice5 = 3
                        Case 4
                            imgDice5.Image = My.Resources.Dice4
                            DiceRolled = DiceRolled & "4"
                            Dice5 = 4
                        Case 5
                            imgDice5.Image = My.Resources.Dice5
                            DiceRolled = DiceRolled & "5"
                            Dice5 = 5
                        Case 6
                            imgDice5.Image = My.Resources.Dice6
                            DiceRolled = DiceRolled & "6"
                            Dice5 = 6
                    End Select
                    imgDice5.Refresh()
                End If
            Case 6
                ' Same pattern, with the face stored in Dice6.
                If chkKeep6.Checked = False Then
                    Select Case RollDice()
                        Case 1
                            imgDice6.Image = My.Resources.Dice1
                            DiceRolled = DiceRolled & "1"
                            Dice6 = 1
                        Case 2
                            imgDice6.Image = My.Resources.Dice2
                            DiceRolled = DiceRolled & "2"
                            Dice6 = 2
                        Case 3
                            imgDice6.Image = My.Resources.Dice3
                            DiceRolled = DiceRolled & "3"
                            Dice6 = 3
                        Case 4
                            imgDice6.Image = My.Resources.Dice4
                            DiceRolled = DiceRolled & "4"
                            Dice6 = 4
                        Case 5
                            imgDice6.Image = My.Resources.Dice5
                            DiceRolled = DiceRolled & "5"
                            Dice6 = 5
                        Case 6
                            imgDice6.Image = My.Resources.Dice6
                            DiceRolled = DiceRolled & "6"
                            Dice6 = 6
                    End Select
                    imgDice6.Refresh()
                End If
        End Select
    Next

    ' Red dice follow the same steps but draw from RollDiceRed() and build DiceRolledRed. They
    ' store into Dice7 to Dice12 in column order, so red die 1 is Dice7. The same chkKeep boxes
    ' decide, so keeping a column holds its black and red die together.
    For DisplayDiceRed As Integer = 1 To 6
        Select Case DisplayDiceRed

            Case 1
                If chkKeep1.Checked = False Then
                    ' A result outside 1 to 6 again matches no Case, which leaves Dice7 and the
                    ' red image unchanged.
                    Select Case RollDiceRed()
                        Case 1
                            imgDice1Red.Image = My.Resources.Dice1red
                            DiceRolledRed = DiceRolledRed & "1"
                            Dice7 = 1
                        Case 2
                            imgDice1Red.Image = My.Resources.Dice2red
                            DiceRolledRed = DiceRolledRed & "2"
                            Dice7 = 2
                        Case 3
                            imgDice1Red.Image = My.Resources.Dice3red
                            DiceRolledRed = DiceRolledRed & "3"
                            Dice7 = 3
                        Case 4
                            imgDice1Red.Image = My.Resources.Dice4red
                            DiceRolledRed = DiceRolledRed & "4"
                            Dice7 = 4
                        Case 5
                            imgDice1Red.Image = My.Resources.Dice5red
                            DiceRolledRed = DiceRolledRed & "5"
                            Dice7 = 5
                        Case 6
                            imgDice1Red.Image = My.Resources.Dice6red
                            DiceRolledRed = DiceRolledRed & "6"
                            Dice7 = 6
                    End Select
                    imgDice1Red.Refresh()
                End If
            Case 2
                If chkKeep2.Checked = False Then
                    Select Case RollDiceRed()
                        Case 1
                            imgDice2Red.Image = My.Resources.Dice1red
                            DiceRolledRed = DiceRolledRed & "1"
                            Dice8 = 1
                        Case 2
                            imgDice2Red.Image = My.Resources.Dice2red
                            DiceRolledRed = DiceRolledRed & "2"
                            Dice8 = 2
                        Case 3
                            imgDice2Red.Image = My.Resources.Dice3red
                            DiceRolledRed = DiceRolledRed & "3"
                            Dice8 = 3
                        Case 4
                            imgDice2Red.Image = My.Resources.Dice4red
                            DiceRolledRed = DiceRolledRed & "4"
                            Dice8 = 4
                        Case 5
                            imgDice2Red.Image = My.Resources.Dice5red
                            DiceRolledRed = DiceRolledRed & "5"
                            Dice8 = 5
                        Case 6
                            imgDice2Red.Image = My.Resources.Dice6red
                            DiceRolledRed = DiceRolledRed & "6"
                            Dice8 = 6
                    End Select
                    imgDice2Red.Refresh()
                End If
            Case 3
                If chkKeep3.Checked = False Then
                    Select Case RollDiceRed()
                        Case 1
                            imgDice3Red.Image = My.Resources.Dice1red
                            DiceRolledRed = DiceRolledRed & "1"
                            Dice9 = 1
                        Case 2
                            imgDice3Red.Image = My.Resources.Dice2red
                            DiceRolledRed = DiceRolledRed & "2"
                            Dice9 = 2
                        Case 3
                            imgDice3Red.Image = My.Resources.Dice3red
                            DiceRolledRed = DiceRolledRed & "3"
                            Dice9 = 3
                        Case 4
                            imgDice3Red.Image = My.Resources.Dice4red
                            DiceRolledRed = DiceRolledRed & "4"
                            Dice9 = 4
                        Case 5
                            imgDice3Red.Image = My.Resources.Dice5red
                            DiceRolledRed = DiceRolledRed & "5"
                            Dice9 = 5
                        Case 6
                            imgDice3Red.Image = My.Resources.Dice6red
                            DiceRolledRed = DiceRolledRed & "6"
                            Dice9 = 6
                    End Select
                    imgDice3Red.Refresh()
                End If
            Case 4
                If chkKeep4.Checked = False Then
                    Select Case RollDiceRed()
                        Case 1
                            imgDice4Red.Image = My.Resources.Dice1red
                            DiceRolledRed = DiceRolledRed & "1"
                            Dice10 = 1
                        Case 2
                            imgDice4Red.Image = My.Resources.Dice2red
                            DiceRolledRed = DiceRolledRed & "2"
                            Dice10 = 2
                        Case 3
                            imgDice4Red.Image = My.Resources.Dice3red
                            DiceRolledRed = DiceRolledRed & "3"
                            Dice10 = 3
                        Case 4
                            imgDice4Red.Image = My.Resources.Dice4red
                            DiceRolledRed = DiceRolledRed & "4"
                            Dice10 = 4
                        Case 5
                            imgDice4Red.Image = My.Resources.Dice5red
                            DiceRolledRed = DiceRolledRed & "5"
                            Dice10 = 5
                        Case 6
                            imgDice4Red.Image = My.Resources.Dice6red
                            DiceRolledRed = DiceRolledRed & "6"
                            Dice10 = 6
                    End Select
                    imgDice4Red.Refresh()
                End If
            Case 5
                If chkKeep5.Checked = False Then
                    Select Case RollDiceRed()
                        Case 1
                            imgDice5Red.Image = My.Resources.Dice1red
                            DiceRolledRed = DiceRolledRed & "1"
                            Dice11 = 1
                        Case 2
                            imgDice5Red.Image = My.Resources.Dice2red
                            DiceRolledRed = DiceRolledRed & "2"
                            Dice11 = 2
                        Case 3
                            imgDice5Red.Image = My.Resources.Dice3red
                            DiceRolledRed = DiceRolledRed & "3"
                            Dice11 = 3
                        Case 4
                            imgDice5Red.Image = My.Resources.Dice4red
                            DiceRolledRed = DiceRolledRed & "4"
                            Dice11 = 4
                        Case 5
                            imgDice5Red.Image = My.Resources.Dice5red
                            DiceRolledRed = DiceRolledRed & "5"
                            Dice11 = 5
                        Case 6
                            imgDice5Red.Image = My.Resources.Dice6red
                            DiceRolledRed = DiceRolledRed & "6"
                            Dice11 = 6
                    End Select
                    imgDice5Red.Refresh()
                End If
            Case 6
                If chkKeep6.Checked = False Then
                    ' Last red column; Dice12 holds its face.
                    Select Case RollDiceRed()
                        Case 1
                            imgDice6Red.Image = My.Resources.Dice1red
                            DiceRolledRed = DiceRolledRed & "1"
                            Dice12 = 1
                        Case 2
                            imgDice6Red.Image = My.Resources.Dice2red
                            DiceRolledRed = DiceRolledRed & "2"
                            Dice12 = 2
                        Case 3
                            imgDice6Red.Image = My.Resources.Dice3red
                            DiceRolledRed = DiceRolledRed & "3"
                            Dice12 = 3
                        Case 4
                            imgDice6Red.Image = My.Resources.Dice4red
                            DiceRolledRed = DiceRolledRed & "4"
                            Dice12 = 4
                        Case 5
                            imgDice6Red.Image = My.Resources.Dice5red
                            DiceRolledRed = DiceRolledRed & "5"
                            Dice12 = 5
                        Case 6
                            imgDice6Red.Image = My.Resources.Dice6red
                            DiceRolledRed = DiceRolledRed & "6"
                            Dice12 = 6
                    End Select
                    imgDice6Red.Refresh()
                End If
        End Select
    Next

    ' Only Sound = 1 plays. Background mode returns at once, so the rest of the handler runs while
    ' the clip plays.
    If Sound = 1 Then   'Dice rolling sound
        My.Computer.Audio.Play(My.Resources.dice, AudioPlayMode.Background)
    End If

    ' Both buttons are back on before the round check, so on the fifth roll the Roll button is
    ' switched off again below while Keep stays enabled.
    btnRoll.Enabled = True  'Enables the Keep button and Roll button
    btnKeep.Enabled = True

    ' Len counts the digits appended on this roll. Kept black dice and any throw that matched no
    ' Case are left out, and the red dice are not part of this count.
    DiceCount = Len(DiceRolled)     ' Amount of Black Dices rolled after one Roll
    ' Yatky() runs only after all twelve Dice fields and both strings are final for this roll.
    Yatky()     'Calculate the best option

    ' Rolls 1 to 4 each write their round name, in Czech, to lblWinner.
    If Roll = 1 Then
        lblWinner.Text = "První kolo."
    End If
    If Roll = 2 Then
        lblWinner.Text = "Druhé kolo."
    End If
    If Roll = 3 Then
        lblWinner.Text = "Třetí kolo."
    End If
    If Roll = 4 Then
        lblWinner.Text = "Čtvrté kolo."
    End If
    ' Roll is cleared and the Roll button disabled before Keep() is called, so Keep() already sees
    ' the counter at 0. The next turn's first press then brings Roll to 1.
    If Roll = 5 Then    'Automatic keep after last roll
        Roll = 0
        btnRoll.Enabled = False
        Keep()
    End If

    ' This runs on every roll, including after the automatic Keep() on the fifth. Any value Keep()
    ' leaves in KeepFlag is therefore cleared before the handler returns.
    KeepFlag = 0    'Resets the Keep flag

End Sub
''' <summary>
''' The player count is taken from the highest visible lblPlayer label: each test pairs a visible
''' label with the one above it hidden. When labels are shown contiguously from the first player
''' upward, exactly one routine runs. If lblPlayer2 is hidden, no routine runs and no balance
''' changes.
''' </summary>
Public Sub Cash()   '*** CASH DISTRIBUTION DEPENDING ON NUMBER OF PLAYERS ** GO ***

    If lblPlayer6.Visible = True Then
        Cash6()
    End If

    If lblPlayer6.Visible = False And lblPlayer5.Visible = True Then
        Cash5()
    End If

    If lblPlayer5.Visible = False And lblPlayer4.Visible = True Then
        Cash4()
    End If

    If lblPlayer4.Visible = False And lblPlayer3.Visible = True Then
        Cash3()
    End If

    If lblPlayer3.Visible = False And lblPlayer2.Visible = True Then
        Cash2()
    End If

End Sub
''' <summary>
''' Settles a two-player round. The amount moved is the score difference S1 - S2, added to C1 and
''' taken from C2. R1 and R2 only choose which round label turns green, because the sign of S1 - S2
''' already gives the direction of the transfer.
''' </summary>
Public Sub Cash2()  '*** CASH DISTRIBUTION FOR A 2 PLAYER GAME ***

    ' Colours are reset to green first, so a balance that has climbed back to zero or above loses
    ' its earlier red.
    lblCash1.ForeColor = Color.Green    'Cash changes are green
    lblCash2.ForeColor = Color.Green

    Dim Cash12 As Decimal                 'Cash change is defined as a variable

    ' With S1 = 250 and S2 = 175, the stake is 75 when ThousandMenu is checked and 7.5 otherwise;
    ' the / operator does not truncate, and the Decimal keeps the half.
    If ThousandMenu.Checked = True Then    'Different options for the Cash change
        Cash12 = 1 * (S1 - S2)
    Else
        Cash12 = (S1 - S2) / 10
    End If

    ' If player 2 scored higher, Cash12 is negative. For S1 = 175 and S2 = 250 at full scale,
    ' Cash12 = -75, so C1 falls by 75 and C2 rises by 75.
    If R1 = 1 Then  'Player 1 did the best
        C1 = C1 + 1 * Cash12
        lblW1.Text = Cash12
        lblW1.ForeColor = Color.Green
        C2 = C2 - 1 * Cash12
        lblW2.Text = -Cash12
    End If
    ' Each flag equal to 1 applies the transfer once. With neither flag at 1, no money moves and
    ' the lblW labels keep their earlier text.
    If R2 = 1 Then  'Player 2 did the best
        C2 = C2 - 1 * Cash12
        lblW2.Text = -Cash12
        lblW2.ForeColor = Color.Green
        C1 = C1 + 1 * Cash12
        lblW1.Text = Cash12
    End If
    ' Only a balance below zero turns red; a balance of exactly zero stays green.
    If C1 < 0 Then
        lblCash1.ForeColor = Color.Red  'If the player loses money, the sign is red
    End If
    If C2 < 0 Then
        lblCash2.ForeColor = Color.Red
    End If

    ' Balances are written by implicit conversion to text, so a scaled amount such as 7.5 shows
    ' its decimal part.
    lblCash1.Text = C1  'Cash change is displayed
    lblCash2.Text = C2

End Sub
''' <summary>
''' Settles a three-player round between the winner and each other player, by the score difference
''' of each pair. Losers exchange nothing with each other. The winner is read from rank label text
''' equal to "1" rather than from R flags, and within each block the changes add to zero.
''' </summary>
Public Sub Cash3()  '*** CASH DISTRIBUTION FOR A 3 PLAYER GAME ***

    lblCash1.ForeColor = Color.Green    'Cash changes are green
    lblCash2.ForeColor = Color.Green
    lblCash3.ForeColor = Color.Green

    ' Each CashXY is SX - SY, taken from the side of the lower-numbered player. The winner blocks
    ' flip signs where needed, so the winner always gains its own score minus the other player's.
    Dim Cash12, Cash13, Cash23 As Decimal   'Cash change is defined as a variable

    If ThousandMenu.Checked = True Then    'Different options for the Cash change
        Cash12 = 1 * (S1 - S2)
        Cash13 = 1 * (S1 - S3)
        Cash23 = 1 * (S2 - S3)
    Else
        Cash12 = (S1 - S2) / 10
        Cash13 = (S1 - S3) / 10
        Cash23 = (S2 - S3) / 10
    End If

    ' At full scale, S1 = 300, S2 = 200 and S3 = 150 give Cash12 = 100 and Cash13 = 150. C1 rises
    ' by 250, while C2 falls by 100 and C3 by 150.
    If lblRank1.Text = "1" Then     'Player 1 did the best
        C1 = C1 + 1 * Cash12 + 1 * Cash13
        lblW1.Text = Cash12 + Cash13
        lblW1.ForeColor = Color.Green
        C2 = C2 - 1 * Cash12
        C3 = C3 - 1 * Cash13
        lblW2.Text = -Cash12
        lblW3.Text = -Cash13
    End If
    If lblRank2.Text = "1" Then     'Player 2 did the best
        ' -Cash12 + Cash23 equals (S2 - S1) + (S2 - S3), player 2's margin over each rival. C1
        ' moving by +Cash12 and C3 by -Cash23 cancels it exactly.
        C2 = C2 - 1 * Cash12 + 1 * Cash23
        lblW2.Text = -Cash12 + Cash23
        lblW2.ForeColor = Color.Green
        C1 = C1 + 1 * Cash12
        C3 = C3 - 1 * Cash23
        lblW1.Text = Cash12
        lblW3.Text = -Cash23
    End If
    If lblRank3.Text = "1" Then     'Player 3 did the best
        ' Both differences here are measured against player 3, so both carry a minus. With S1 =
        ' 100, S2 = 120 and S3 = 200 at full scale, C3 gains 100 + 80 = 180, C1 loses 100 and C2
        ' loses 80.
        C3 = C3 - 1 * Cash13 - 1 * Cash23
        lblW3.Text = -Cash13 - Cash23
        lblW3.ForeColor = Color.Green
        C1 = C1 + 1 * Cash13
        C2 = C2 + 1 * Cash23
        lblW1.Text = Cash13
        lblW2.Text = Cash23
    End If
    ' The red check follows every winner block, so it reflects the final balance of the round.
    If C1 < 0 Then
        lblCash1.ForeColor = Color.Red  'If the player loses money, the sign is red
    End If
    If C2 < 0 Then
        lblCash2.ForeColor = Color.Red
    End If
    If C3 < 0 Then
        lblCash3.ForeColor = Color.Red
    End If

    ' lblCash holds each running game total; the lblW labels set above show only this round's
    ' change.
    lblCash1.Text = C1  'Cash change is displayed
    lblCash2.Text = C2
    lblCash3.Text = C3

End Sub
''' <summary>
''' Four-player form of the same settlement, where the winner settles with each rival. All six
''' pairwise differences are computed, but each block uses only the three that involve its winner.
''' </summary>
Public Sub Cash4()  '*** CASH DISTRIBUTION FOR A 4 PLAYER GAME ***

    lblCash1.ForeColor = Color.Green    'Cash changes are green
    lblCash2.ForeColor = Color.Green
    lblCash3.ForeColor = Color.Green
    lblCash4.ForeColor = Color.Green

    Dim Cash12, Cash13, Cash14, Cash23, Cash24, Cash34 As Decimal   'Cash change is defined as a variable

    If ThousandMenu.Checked = True Then    'Different options for the Cash change
        Cash12 = 1 * (S1 - S2)
        Cash13 = 1 * (S1 - S3)
        Cash14 = 1 * (S1 - S4)
        Cash23 = 1 * (S2 - S3)
        Cash24 = 1 * (S2 - S4)
        Cash34 = 1 * (S3 - S4)
    Else
        ' Dividing by 10 gives the smaller stake, so a difference of 45 becomes 4.5.
        Cash12 = (S1 - S2) / 10
        Cash13 = (S1 - S3) / 10
        Cash14 = (S1 - S4) / 10
        Cash23 = (S2 - S3) / 10
        Cash24 = (S2 - S4) / 10
        Cash34 = (S3 - S4) / 10
    End If

    ' Player 1 comes first in every pair it belongs to, so all three of its terms are added and
    ' each rival pays its own difference.
    If lblRank1.Text = "1" Then     'Player 1 did the best
        C1 = C1 + 1 * Cash12 + 1 * Cash13 + 1 * Cash14
        lblW1.Text = Cash12 + Cash13 + Cash14
        lblW1.ForeColor = Color.Green
        C2 = C2 - 1 * Cash12
        C3 = C3 - 1 * Cash13
        lblW2.Text = -Cash12
        lblW3.Text = -Cash13
        C4 = C4 - 1 * Cash14
        lblW4.Text = -Cash14
    End If
    If lblRank2.Text = "1" Then     'Player 2 did the best
        ' Player 2 comes second in the Cash12 pair and first in Cash23 and Cash24, hence one minus
        ' and two pluses. The three rivals' changes cancel that sum.
        C2 = C2 - 1 * Cash12 + 1 * Cash23 + 1 * Cash24
        lblW2.Text = -Cash12 + Cash23 + Cash24
        lblW2.ForeColor = Color.Green
        C1 = C1 + 1 * Cash12
        C3 = C3 - 1 * Cash23
        lblW1.Text = Cash12
        lblW3.Text = -Cash23
        C4 = C4 - 1 * Cash24
        lblW4.Text = -Cash24
    End If
    If lblRank3.Text = "1" Then     'Player 3 did the best
        ' Player 3 comes second in Cash13 and Cash23 and first in Cash34, so two terms are
        ' subtracted and one is added.
        C3 = C3 - 1 * Cash13 - 1 * Cash23 + 1 * Cash34
        lblW3.Text = -Cash13 - Cash23 + Cash34
        lblW3.ForeColor = Color.Green
        C1 = C1 + 1 * Cash13
        C2 = C2 + 1 * Cash23
        lblW1.Text = Cash13
        lblW2.Text = Cash23
        C4 = C4 - 1 * Cash34
        lblW4.Text = -Cash34
    End If
    If lblRank4.Text = "1" Then     'Player 4 did the best
        ' Player 4 comes second in every pair it belongs to, so all three terms are subtracted. At
        ' full scale, S1 = 50, S2 = 60, S3 = 70 and S4 = 100 give C4 a gain of 50 + 40 + 30 = 120,
        ' while C1, C2 and C3 lose 50, 40 and 30.
        C4 = C4 - 1 * Cash14 - 1 * Cash24 - 1 * Cash34
        lblW4.Text = -Cash14 - Cash24 - Cash34
        lblW4.ForeColor = Color.Green
        C1 = C1 + 1 * Cash14
        C2 = C2 + 1 * Cash24
        lblW1.Text = Cash14
        lblW2.Text = Cash24
        C3 = C3 + 1 * Cash34
        lblW3.Text = Cash34
    End If

    ' Red marks any player left below zero after the round's transfer has been applied.
    If C1 < 0 Then
        lblCash1.ForeColor = Color.Red  'If the player loses money, the sign is red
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

    ' Running totals go to lblCash; they carry over between rounds because C1 to C4 are only ever
    ' added to here, never reset.
    lblCash1.Text = C1  'The cash change is displayed
    lblCash2.Text = C2
    lblCash3.Text = C3
    lblCash4.Text = C4

End Sub

End Class

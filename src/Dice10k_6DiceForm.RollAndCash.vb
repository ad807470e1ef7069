' Runs one throw of the six dice for the current player and settles money between players when the
' game is cashed out. btnRoll_Click checks a pending bust and passes the turn if needed, requires
' a kept die through KeepFlag, and rolls only the unchecked dice, recording their faces in
' DiceRolled. It then hands the new faces to Straight, ThreePairs, Two3ofKind or
' CheckForDuplicates, and reads their verdict back through Strt, ThreeP, Two3K, lblMatchDice and
' DiceMatched to lock dice or declare a bust. Cash picks the settlement routine for PlayerNumber.
' Cash2 to Cash4 scale each score by the bet size and move the score differences between the
' winner and every other player in the running balances C1 to C4.
Partial Public Class Dice10k_6DiceForm
    Inherits System.Windows.Forms.Form

'************************************************************************
Private Sub btnRoll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRoll.Click

' Locks these menu items once a throw starts, so ThousandMenu.Checked, which Cash2 to Cash4 read
' to pick the divisor, cannot be toggled from the menu while dice are rolling.
ThousandMenu.Enabled = False
HundredMenu.Enabled = False
OneMenu.Enabled = False
TwoMenu.Enabled = False
ThreeMenu.Enabled = False
FourMenu.Enabled = False
FiveMenu.Enabled = False
SixMenu.Enabled = False
ThousandMenu.Enabled = False
HundredMenu.Enabled = False
''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
'Start of sub to reset the player's turn
''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
Dim A As Integer
' A serves twice, first as the die index and later as the parsed digit; B flags a scoring 1 or 5;
' C holds a face read back from a die; D and F are loop indexes.
Dim B As Integer
Dim C As Integer
Dim D As Integer
Dim F As Integer
''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
'Start of sub to determine if all dice checked or not
''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
lblPlayersTurn.Text = "Vrhni znovu nebo PŘEDEJ."
' A non-empty lblLostAmount is left only by the bust branch further down. This click first hands
' the turn to the next player and then goes on to roll for that player.
If lblLostAmount.Text = "" Then GoTo DetermineIfKeep
''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
'This sub resets the next players turn with certain rules
''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
ResetTurn()
'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
'Sub to increment players
''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
IncrementPlayer()
' Clearing the bust marker keeps the next click from resetting the turn a second time.
lblLostAmount.Text = ""
LA = 0
DetermineIfKeep:
' DiceRolled and DiceCount are cleared before the KeepFlag check, so a refused click also leaves
' them empty.
DiceRolled = "" 'reset dice rolled string
DiceCount = 0
' KeepFlag is set to 0 at the end of every completed throw, so another throw is refused until
' KeepFlag is set nonzero outside this handler.
If KeepFlag = 0 Then
    MessageBox.Show("Musíš si ponechat alespoň jednu kostku.", "Informace", _
    MessageBoxButtons.OK, MessageBoxIcon.Information)
    Exit Sub
End If
'''''''''''''''''''''''''''''''''''''''''''''''''
'Sound
'''''''''''''''''''''''''''''''''''''''''''''''''
If Sound = 1 Then
My.Computer.Audio.Play(My.Resources.dice, AudioPlayMode.Background)
End If
'''''''''''''''''''''''''''''''''''''''''''''''''
DisableCheckedBoxes()
lblMatchDice.Text = "" '18 Dec 08
MD = 0 '17 Dec 08
' Keep and Roll stay disabled while the dice change, so a second click cannot start a throw in the
' middle of this one. Roll is turned back on right after the loop.
btnKeep.Enabled = False '18 Dec 08
btnRoll.Enabled = False
' Only unchecked dice get a new face. Kept dice keep their old value and image and add nothing to
' DiceRolled, so DiceRolled holds only this throw. For example, with dice 2 and 5 kept, DiceRolled
' might read "3165" and DiceCount becomes 4.
For A = 1 To 6
    Select Case A
    Case 1
        If chkKeep1.Checked = False Then 'Since the dice is checked, do not roll
        ' A RollDice result outside 1 to 6 matches no Case. The die's image and value then stay
        ' unchanged and nothing is appended to DiceRolled.
        Select Case RollDice()
            Case 1
                imgDice1.Image = My.Resources.Dice1
                Dice1 = 1
                DiceRolled = DiceRolled & 1
            Case 2
                imgDice1.Image = My.Resources.Dice2
                Dice1 = 2
                DiceRolled = DiceRolled & 2
            Case 3
                imgDice1.Image = My.Resources.Dice3
                Dice1 = 3
                DiceRolled = DiceRolled & 3
            Case 4
                imgDice1.Image = My.Resources.Dice4
                Dice1 = 4
                DiceRolled = DiceRolled & 4
            Case 5
                imgDice1.Image = My.Resources.Dice5
                Dice1 = 5
                DiceRolled = DiceRolled & 5
            Case 6
                imgDice1.Image = My.Resources.Dice6
                Dice1 = 6
                DiceRolled = DiceRolled & 6
        End Select
        ' The image is repainted at once because this handler runs on the UI thread. Otherwise the
        ' form would only redraw after the whole loop.
        imgDice1.Refresh()
    End If
    Case 2
    If chkKeep2.Checked = False Then
        Select Case RollDice()
            Case 1
                imgDice2.Image = My.Resources.Dice1
                Dice2 = 1
                DiceRolled = DiceRolled & 1
            Case 2
                imgDice2.Image = My.Resources.Dice2
                Dice2 = 2
                DiceRolled = DiceRolled & 2
            Case 3
                imgDice2.Image = My.Resources.Dice3
                Dice2 = 3
                DiceRolled = DiceRolled & 3
            Case 4
                imgDice2.Image = My.Resources.Dice4
                Dice2 = 4
                DiceRolled = DiceRolled & 4
            Case 5
                imgDice2.Image = My.Resources.Dice5
                Dice2 = 5
                DiceRolled = DiceRolled & 5
            Case 6
                imgDice2.Image = My.Resources.Dice6
                Dice2 = 6
                DiceRolled = DiceRolled & 6
        End Select
        imgDice2.Refresh()
    End If
    Case 3
    If chkKeep3.Checked = False Then
        Select Case RollDice()
            Case 1
                imgDice3.Image = My.Resources.Dice1
                Dice3 = 1
                DiceRolled = DiceRolled & 1
            Case 2
                imgDice3.Image = My.Resources.Dice2
                Dice3 = 2
                DiceRolled = DiceRolled & 2
            Case 3
                imgDice3.Image = My.Resources.Dice3
                Dice3 = 3
                DiceRolled = DiceRolled & 3
            Case 4
                imgDice3.Image = My.Resources.Dice4
                Dice3 = 4
                DiceRolled = DiceRolled & 4
            Case 5
                imgDice3.Image = My.Resources.Dice5
                Dice3 = 5
                DiceRolled = DiceRolled & 5
            Case 6
                imgDice3.Image = My.Resources.Dice6
                Dice3 = 6
                DiceRolled = DiceRolled & 6
        End Select
        imgDice3.Refresh()
    End If
    Case 4
    If chkKeep4.Checked = False Then
        Select Case RollDice()
            Case 1
                imgDice4.Image = My.Resources.Dice1
                Dice4 = 1
                DiceRolled = DiceRolled & 1
            Case 2
                imgDice4.Image = My.Resources.Dice2
                Dice4 = 2
                DiceRolled = DiceRolled & 2
            Case 3
                imgDice4.Image = My.Resources.Dice3
                Dice4 = 3
                DiceRolled = DiceRolled & 3
            Case 4
                imgDice4.Image = My.Resources.Dice4
                Dice4 = 4
                DiceRolled = DiceRolled & 4
            Case 5
                imgDice4.Image = My.Resources.Dice5
                Dice4 = 5
                DiceRolled = DiceRolled & 5
            Case 6
                imgDice4.Image = My.Resources.Dice6
                Dice4 = 6
                DiceRolled = DiceRolled & 6
        End Select
        imgDice4.Refresh()
    End If
    Case 5
    If chkKeep5.Checked = False Then
        Select Case RollDice()
            Case 1
                imgDice5.Image = My.Resources.Dice1
                Dice5 = 1
                DiceRolled = DiceRolled & 1
            Case 2
                imgDice5.Image = My.Resources.Dice2
                Dice5 = 2
                DiceRolled = DiceRolled & 2
            Case 3
                imgDice5.Image = My.Resources.Dice3
                Dice5 = 3
                DiceRolled = DiceRolled & 3
            Case 4
                imgDice5.Image = My.Resources.Dice4
                Dice5 = 4
                DiceRolled = DiceRolled & 4
            Case 5
                imgDice5.Image = My.Resources.Dice5
                Dice5 = 5
                DiceRolled = DiceRolled & 5
            Case 6
                imgDice5.Image = My.Resources.Dice6
                Dice5 = 6
                DiceRolled = DiceRolled & 6
        End Select
        imgDice5.Refresh()
    End If
    Case 6
    If chkKeep6.Checked = False Then
        Select Case RollDice()
            Case 1
                imgDice6.Image = My.Resources.Dice1
                Dice6 = 1
                DiceRolled = DiceRolled & 1
            Case 2
                imgDice6.Image = My.Resources.Dice2
                Dice6 = 2
                DiceRolled = DiceRolled & 2
            Case 3
                imgDice6.Image = My.Resources.Dice3
                Dice6 = 3
                DiceRolled = DiceRolled & 3
            Case 4
                imgDice6.Image = My.Resources.Dice4
                Dice6 = 4
                DiceRolled = DiceRolled & 4
            Case 5
                imgDice6.Image = My.Resources.Dice5
                Dice6 = 5
                DiceRolled = DiceRolled & 5
            Case 6
                imgDice6.Image = My.Resources.Dice6
                Dice6 = 6
                DiceRolled = DiceRolled & 6
        End Select
        imgDice6.Refresh()
    End If
End Select
Next A
'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
btnRoll.Enabled = True '18 Dec 08
'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
DiceCount = Len(DiceRolled)

    ' A six-character DiceRolled means no die was kept, and only then are the six-dice
    ' combinations tested.
    If DiceCount = 6 Then 'check for straight, 3 pairs, and 2 threes ofakind
    Straight()
    ThreePairs()
    Two3ofKind()
    End If

' The three flags are read as they stand whatever DiceCount is. When any is set, every die is
' checked and locked, and both Roll and Pass are disabled; this handler does not turn them back
' on.
If Strt = True Or ThreeP = True Or Two3K = True Then
    chkKeep1.Checked = True
    chkKeep1.Enabled = False 'since they have all rolled an automatic we
    chkKeep2.Checked = True 'will disable all of the dice

    chkKeep2.Enabled = False
    chkKeep3.Checked = True
    chkKeep3.Enabled = False
    chkKeep4.Checked = True
    chkKeep4.Enabled = False
    chkKeep5.Checked = True
    chkKeep5.Enabled = False
    chkKeep6.Checked = True
    chkKeep6.Enabled = False
    btnRoll.Enabled = False
    btnPass.Enabled = False

End If



''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
'Sub to check for duplicates
''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
If DiceCount > 2 And Strt = False And ThreeP = False And Two3K = False Then
' Duplicates are looked for only when three or more dice were thrown and no six-dice combination
' was found. A match shows up in lblMatchDice, which was cleared earlier in this handler, and in
' DiceMatched.
CheckForDuplicates()
End If
'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
B = 0

' With no match, the throw scores only if a 1 or 5 came up among the new dice. "2346" gives B = 0
' (a bust); "2356" stops at the 5 with B = 1.
If lblMatchDice.Text = "" Then
    For D = 1 To Len(DiceRolled)
        ' Mid returns a one-character string, which is implicitly converted into the Integer A.
        A = Mid(DiceRolled, D, 1)
        If A = 1 Or A = 5 Then
            B = 1
            Exit For
        End If
    Next
    ' On a bust the player can only pass. The text put in lblLostAmount is what makes the next
    ' Roll click reset the turn.
    If B = 0 Then
        ' An empty lblTotalScore means nothing has been gathered this turn, so the loss shown is
        ' "0".
        If lblTotalScore.Text = "" Then
            lblLostAmount.Text = "0"
            LA = 0
            lblPlayersTurn.Text = "Žádné skóre - klikni PŘEDEJ."
            btnRoll.Enabled = False
            btnPass.Enabled = True
            Label1.Focus()
            ' This jumps over the Else branch to the lock-down code that both bust paths share.
            GoTo LockCheckedDice
        Else
            ' The turn's gathered points move into lblLostAmount and the running total drops to
            ' zero.
            lblLostAmount.Text = lblTotalScore.Text
            lblTotalScore.Text = "0"
            TS = 0
            lblPlayersTurn.Text = "Žádné skóre - klikni PŘEDEJ."
            btnRoll.Enabled = False
            btnPass.Enabled = True
        End If
' Both bust paths end here, and every keep box is disabled so no die can be kept after a bust.
LockCheckedDice:
        chkKeep1.Enabled = False
        chkKeep2.Enabled = False
        chkKeep3.Enabled = False
        chkKeep4.Enabled = False
        chkKeep5.Enabled = False
        chkKeep6.Enabled = False
    End If
Else
''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
'Start of subsequent tosses for dice
''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    For F = 1 To 6
        ' On a match, each freshly thrown die whose face equals DiceMatched is locked. For
        ' example, if DiceMatched is 4, unchecked dice showing 4 cannot be toggled, while a fresh
        ' 1 or 5 stays selectable.
        Select Case F
            Case 1
                If chkKeep1.Checked = False Then
                C = ReturnDiceNumber(1)
                    If C = DiceMatched Then
                    chkKeep1.Enabled = False
                    End If
                End If
            Case 2
                If chkKeep2.Checked = False Then
                C = ReturnDiceNumber(2)
                    If C = DiceMatched Then
                    chkKeep2.Enabled = False
                    End If
                End If
            Case 3
                If chkKeep3.Checked = False Then
                C = ReturnDiceNumber(3)
                    If C = DiceMatched Then
                    chkKeep3.Enabled = False
                    End If
                End If
            Case 4
                If chkKeep4.Checked = False Then
                C = ReturnDiceNumber(4)
                    If C = DiceMatched Then
                    chkKeep4.Enabled = False
                    End If
                End If
            Case 5
                If chkKeep5.Checked = False Then
                C = ReturnDiceNumber(5)
                    If C = DiceMatched Then
                    chkKeep5.Enabled = False
                    End If
                End If
            Case 6
                If chkKeep6.Checked = False Then
                C = ReturnDiceNumber(6)
                    If C = DiceMatched Then
                    chkKeep6.Enabled = False
                    End If
                End If
            End Select
    Next
End If

' Re-arms the keep-at-least-one-die rule for the next click.
KeepFlag = 0
End Sub
''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
'Call sub to send proper number of players to cash sub
''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
Public Sub Cash()

' Only values 2 to 6 are routed. Any other PlayerNumber settles nothing but still runs the resets
' below.
If PlayerNumber = 6 Then Cash6()
If PlayerNumber = 5 Then Cash5()
If PlayerNumber = 4 Then Cash4()
If PlayerNumber = 3 Then Cash3()
If PlayerNumber = 2 Then Cash2()
' After settlement, rolling is blocked and the turn total, TS and Tie are cleared before the dice
' images are reinitialised.
btnRoll.Enabled = False
lblTotalScore.Text = ""
TS = 0
Tie = 0
''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
InitImages()

End Sub

''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
'Sub to Cash 2 players and give them a winner
'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
Public Sub Cash2()

' The balance labels start green at each settlement and turn red below only if the balance is
' negative.
lblCash1.ForeColor = Color.Green
lblCash2.ForeColor = Color.Green

Dim X1 As Decimal
Dim X2 As Decimal
Dim X3 As Decimal
'''''''''''''''''''''''''''''''''''''''''''''''''''''
If ThousandMenu.Checked = True Then
    ' The divisor depends on the bet size: 10 with ThousandMenu checked, otherwise 100. A score of
    ' 10000 becomes 1000 or 100.
    X1 = S1 / 10
    X2 = S2 / 10
Else
    X1 = S1 / 100
    X2 = S2 / 100
End If

' X3 is signed: it is positive when player 1 is ahead and negative when player 2 is.
X3 = X1 - X2

' Player 1 wins: with S1 = 10000 and S2 = 7500 under the thousand setting, X3 = 250, so C1 gains
' 250 and C2 loses 250.
If R1 = 1 Then 'win by

C1 = C1 + X3
lblW1.Text = X3
lblW1.ForeColor = Color.Green

C2 = C2 - X3
lblW2.Text = -X3

End If

' The same transfer works for player 2 because X3 is negative here. With S1 = 6000 and S2 = 9000,
' X3 = -300, so C2 gains 300 and C1 loses 300.
If R2 = 1 Then 'win by

C2 = C2 - X3
lblW2.Text = -X3
lblW2.ForeColor = Color.Green

C1 = C1 + X3
lblW1.Text = X3

End If

If C1 < 0 Then lblCash1.ForeColor = Color.Red
If C2 < 0 Then lblCash2.ForeColor = Color.Red

' The Decimal balances are implicitly converted to text for display.
lblCash1.Text = C1
lblCash2.Text = C2

End Sub
''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''"
'Sub to Cash 3 players and give them a winner
'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
Public Sub Cash3()

lblCash1.ForeColor = Color.Green
lblCash2.ForeColor = Color.Green
lblCash3.ForeColor = Color.Green

Dim X1 As Decimal
Dim X2 As Decimal
Dim X3 As Decimal
Dim X4 As Decimal
Dim X5 As Decimal
Dim X6 As Decimal

'''''''''''''''''''''''''''''''''''''''''''''''''''''
If ThousandMenu.Checked = True Then 'ceck for card bet size
    ' The scaling is the same as in Cash2: divide by 10 with ThousandMenu checked, otherwise by
    ' 100.
    X1 = S1 / 10
    X2 = S2 / 10
    X3 = S3 / 10
Else
    X1 = S1 / 100
    X2 = S2 / 100
    X3 = S3 / 100
End If
'''''''''''''''''''''''''''''''''''''''''''''''''''''
X4 = X1 - X2
' X4, X5 and X6 are the signed differences for the pairs (1,2), (1,3) and (2,3).
X5 = X1 - X3
X6 = X2 - X3
'''''''''''''''''''''''''''''''''''''''''''''''''''''
If lblRank1.Text = "1" Then
' The winner settles with each other player, and the losers do not settle among themselves. Scaled
' scores 1000, 800 and 600 give X4 = 200 and X5 = 400, so C1 gains 600, C2 loses 200 and C3 loses
' 400.
C1 = (C1 + X4) + X5
lblW1.Text = X4 + X5
lblW1.ForeColor = Color.Green
C2 = C2 - X4
C3 = C3 - X5
lblW2.Text = -X4
lblW3.Text = -X5
End If
If lblRank2.Text = "1" Then
' Player 2 appears second in pair (1,2), so that difference enters with a flipped sign. Because X4
' is negative when player 2 leads, -X4 is a gain.
C2 = (C2 - X4) + X6
lblW2.Text = -X4 + X6
lblW2.ForeColor = Color.Green
C1 = C1 + X4
C3 = C3 - X6
lblW1.Text = X4
lblW3.Text = -X6
End If
' Player 3 appears second in both of its pairs, so both differences are subtracted, and each is
' negative when player 3 leads.
If lblRank3.Text = "1" Then
C3 = (C3 - X5) - X6
lblW3.Text = -X5 - X6
lblW3.ForeColor = Color.Green
C1 = C1 + X5
C2 = C2 + X6
lblW1.Text = X5
lblW2.Text = X6
End If
'''''''''''''''''''''''''''''''''''''''''''''''''''''
If C1 < 0 Then lblCash1.ForeColor = Color.Red
If C2 < 0 Then lblCash2.ForeColor = Color.Red
If C3 < 0 Then lblCash3.ForeColor = Color.Red
'''''''''''''''''''''''''''''''''''''''''''''''''''''
lblCash1.Text = C1
lblCash2.Text = C2
lblCash3.Text = C3

End Sub
''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''"
'Sub to Cash 4 players and give winners
'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
Public Sub Cash4()

lblCash1.ForeColor = Color.Green
lblCash2.ForeColor = Color.Green
lblCash3.ForeColor = Color.Green
lblCash4.ForeColor = Color.Green

Dim X1 As Decimal
Dim X2 As Decimal
Dim X3 As Decimal
Dim X4 As Decimal
Dim X5 As Decimal
Dim X6 As Decimal
Dim X7 As Decimal
Dim X8 As Decimal
Dim X9 As Decimal
Dim X10 As Decimal

'''''''''''''''''''''''''''''''''''''''''''''''''''''
If ThousandMenu.Checked = True Then
    ' The scaling is the same as in Cash2 and Cash3, applied to four scores.
    X1 = S1 / 10
    X2 = S2 / 10
    X3 = S3 / 10
    X4 = S4 / 10
Else
    X1 = S1 / 100
    X2 = S2 / 100
    X3 = S3 / 100
    X4 = S4 / 100
End If
'''''''''''''''''''''''''''''''''''''''''''''''''''''
X5 = X1 - X2
' X5 to X10 are the signed differences for the pairs (1,2), (1,3), (1,4), (2,3), (2,4) and (3,4).
X6 = X1 - X3
X7 = X1 - X4
X8 = X2 - X3
X9 = X2 - X4
X10 = X3 - X4

'''''''''''''''''''''''''''''''''''''''''''''''''''''
If lblRank1.Text = "1" Then
' Player 1 collects its difference from each of the three others. Scaled scores 1000, 900, 700 and
' 500 give C1 +600, C2 -100, C3 -300 and C4 -500.
C1 = ((C1 + X5) + X6) + X7
lblW1.Text = (X5 + X6) + X7
lblW1.ForeColor = Color.Green
C2 = C2 - X5
C3 = C3 - X6
lblW2.Text = -X5
lblW3.Text = -X6
C4 = C4 - X7
lblW4.Text = -X7
End If
If lblRank2.Text = "1" Then
' For player 2, pair (1,2) is subtracted and pairs (2,3) and (2,4) are added, matching where
' player 2 sits in each difference.
C2 = ((C2 - X5) + X8) + X9
lblW2.Text = (-X5 + X8) + X9
lblW2.ForeColor = Color.Green
C1 = C1 + X5
C3 = C3 - X8
lblW1.Text = X5
lblW3.Text = -X8
C4 = C4 - X9
lblW4.Text = -X9
End If
If lblRank3.Text = "1" Then
C3 = ((C3 - X6) - X8) + X10
lblW3.Text = (-X6 - X8) + X10
lblW3.ForeColor = Color.Green
C1 = C1 + X6
C2 = C2 + X8
lblW1.Text = X6
lblW2.Text = X8
C4 = C4 - X10
lblW4.Text = -X10
End If
If lblRank4.Text = "1" Then
' Player 4 appears second in all three of its pairs, so every difference is subtracted.
C4 = ((C4 - X7 - X9) - X10)
lblW4.Text = ((-X7 - X9) - X10)
lblW4.ForeColor = Color.Green
C1 = C1 + X7
C2 = C2 + X9
lblW1.Text = X7
lblW2.Text = X9
C3 = C3 + X10
lblW3.Text = X10
End If

'''''''''''''''''''''''''''''''''''''''''''''''''''''
If C1 < 0 Then lblCash1.ForeColor = Color.Red
If C2 < 0 Then lblCash2.ForeColor = Color.Red
If C3 < 0 Then lblCash3.ForeColor = Color.Red
If C4 < 0 Then lblCash4.ForeColor = Color.Red
'''''''''''''''''''''''''''''''''''''''''''''''''''''
lblCash1.Text = C1
lblCash2.Text = C2
lblCash3.Text = C3
lblCash4.Text = C4
End Sub

End Class

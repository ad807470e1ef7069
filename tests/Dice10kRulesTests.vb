Imports ValvoRo

''' <summary>The scoring, final round and cash rules of Dice 10K (menu buttons 1 and 2).</summary>
Public Class Dice10kRulesTests

    ''' <summary>
    ''' Each row expects a three-of-a-kind base, 1000 for 1s and 100 times the face otherwise,
    ''' doubled for every die past three: five 1s give 4000, four 3s give 600, six 6s give 600 × 8 =
    ''' 4800, and a pair scores 0.
    ''' </summary>
    <Theory>
    <InlineData(1, 1, 3, 1000)>
    <InlineData(1, 1, 5, 4000)>
    <InlineData(1, 3, 4, 600)>
    <InlineData(1, 6, 5, 2400)>
    <InlineData(1, 2, 2, 0)>
    <InlineData(2, 2, 6, 1600)>
    <InlineData(2, 6, 6, 4800)>
    Sub MatchedDiceScore(button As Integer, face As Integer, count As Integer, expected As Integer)
        Dim f = OpenWithTwoPlayers(button)
        ' The private scorer is called by reflection with the face and how many dice show it, and
        ' then both the field and the label must carry the result.
        Run(f, "ComputeDiceScore", face, count)
        Assert.Equal(expected, CInt(GetField(f, "MD")))
        Assert.Equal(CStr(expected), Ctl(Of Label)(f, "lblMatchDice").Text)
        ' Even the pair row, which scores 0, expects btnKeep to be enabled.
        Assert.True(Ctl(Of Button)(f, "btnKeep").Enabled)
        f.Dispose()
    End Sub

    <Theory>
    <InlineData(1)>
    <InlineData(2)>
    Sub KeptDiceLockAndFreeDiceOpen(button As Integer)
        Dim f = OpenWithTwoPlayers(button)
        Dim box = Function(i As Integer) Ctl(Of CheckBox)(f, "chkKeep" & i)
        box(1).Checked = True : box(1).Enabled = True
        box(2).Checked = False : box(2).Enabled = False
        ' A checked box must end locked and an unchecked one unlocked, whatever Enabled state each
        ' held before.
        Run(f, "DisableCheckedBoxes")
        Assert.False(box(1).Enabled)
        Assert.True(box(2).Enabled)
        f.Dispose()
    End Sub

    ''' <summary>
    ''' Two triples add their bases, 200 + 500 = 700 and 1000 + 600 = 1600, and near misses of a
    ''' shape score 0.
    ''' </summary>
    <Theory>
    <InlineData("Straight", "123456", 1500)>
    <InlineData("ThreePairs", "112233", 1000)>
    <InlineData("Two3ofKind", "222555", 700)>
    <InlineData("Two3ofKind", "111666", 1600)>
    <InlineData("Straight", "123345", 0)>
    <InlineData("ThreePairs", "112234", 0)>
    Sub SixDiceCombinations(combination As String, dice As String, expected As Integer)
        Dim f = OpenWithTwoPlayers(2)
        ' The faces go in as one string with the count beside it, so the combination method reads
        ' them without a roll.
        SetField(f, "DiceRolled", dice)
        SetField(f, "DiceCount", 6)
        Run(f, combination)
        Assert.Equal(expected, CInt(GetField(f, "MD")))
        f.Dispose()
    End Sub

    ''' <summary>Banks a score for a player as a pass does: the field, then the score label.</summary>
    Shared Sub Bank(f As Form, player As Integer, score As Integer)
        SetField(f, "S" & player, score)
        ' Setting the text raises the label's TextChanged, and the final-round checks asserted
        ' below react to that; the reflection write alone raises nothing.
        Ctl(Of Label)(f, "lblScore" & player).Text = CStr(score)
    End Sub

    <Theory>
    <InlineData(1)>
    <InlineData(2)>
    Sub PassingTenThousandStartsTheFinalRound(button As Integer)
        Dim f = OpenWithTwoPlayers(button)
        Dim boxes = DismissMessageBoxes()
        Bank(f, 1, 10150)
        ' Banking 10150 puts the game in its final round, with LastTurn at 1 and Ann leading.
        Assert.Equal(1, CInt(GetField(f, "LastTurn")))
        Assert.Equal("Ann vede.", Ctl(Of Label)(f, "lblWinner").Text)
        Bank(f, 2, 9800)
        Assert.Equal("Ann je vítěz!", Ctl(Of Label)(f, "lblWinner").Text)
        Assert.Equal("1", Ctl(Of Label)(f, "lblRank1").Text)
        Assert.Equal("2", Ctl(Of Label)(f, "lblRank2").Text)
        ' The win is (10150 − 9800) / 10 = 35, and Bob's label shows it as −35.
        Assert.Equal("35", Ctl(Of Label)(f, "lblW1").Text)
        Assert.Equal("-35", Ctl(Of Label)(f, "lblW2").Text)
        boxes.Dispose()
        f.Dispose()
    End Sub

    ''' <summary>Ends the active seat's turn with a pass: a bust (lost amount "0") or a banked total.</summary>
    Shared Sub Pass(f As Form, total As Integer, bust As Boolean)
        SetField(f, "TS", total)
        Ctl(Of Label)(f, "lblTotalScore").Text = CStr(total)
        If bust Then Ctl(Of Label)(f, "lblLostAmount").Text = "0"
        ' PerformClick does nothing on a disabled button, so the pass button is enabled first.
        Ctl(Of Button)(f, "btnPass").Enabled = True
        Ctl(Of Button)(f, "btnPass").PerformClick()
    End Sub

    <Theory>
    <InlineData(1)>
    <InlineData(2)>
    Sub LastSeatBustingEndsTheFinalRound(button As Integer)
        Dim f = OpenWithTwoPlayers(button)
        Dim boxes = DismissMessageBoxes()
        Bank(f, 2, 6000)
        ' This pass banks 10250 for Ann, and Bob's bust that follows closes the final round.
        Pass(f, 10250, False)
        Assert.Equal("Ann vede.", Ctl(Of Label)(f, "lblWinner").Text)
        Pass(f, 0, True)
        boxes.Dispose()
        Assert.Equal("Ann je vítěz!", Ctl(Of Label)(f, "lblWinner").Text)
        Assert.Equal("Hra končí.", Ctl(Of Label)(f, "lblPlayersTurn").Text)
        ' Cash moves by the gap over ten: 1000 + (10250 − 6000) / 10 = 1425 for Ann and 1000 − 425
        ' = 575 for Bob.
        Assert.Equal("1425", Ctl(Of Label)(f, "lblCash1").Text)
        Assert.Equal("575", Ctl(Of Label)(f, "lblCash2").Text)
        f.Dispose()
    End Sub

    ''' <summary>The last seat banks with a tie at the top: a play-off among the top seats, no winner yet.</summary>
    <Theory>
    <InlineData(1, "10500,10500,3000,5000")>
    <InlineData(2, "10500,10500,3000,5000")>
    <InlineData(1, "10200,3000,10500,10500,4000")>
    <InlineData(2, "10200,3000,10500,10500,4000")>
    <InlineData(1, "10100,2000,3000,4000,10500,10500")>
    <InlineData(2, "10100,2000,3000,4000,10500,10500")>
    Sub TieAtTheTopGoesToAPlayOff(button As Integer, scores As String)
        Dim f = OpenWithTwoPlayers(button)
        Dim s = scores.Split(","c).Select(Function(x) CInt(x)).ToArray()
        ' The seat count picks the menu item: 4 scores select FourMenu, 5 FiveMenu and 6 SixMenu.
        Ctl(Of ToolStripMenuItem)(f, {"FourMenu", "FiveMenu", "SixMenu"}(s.Length - 4)).PerformClick()
        Dim boxes = DismissMessageBoxes()
        For i = 1 To s.Length
            Bank(f, i, s(i - 1))
        Next
        boxes.Dispose()
        Assert.Equal("Nerozhodná hra.", Ctl(Of Label)(f, "lblWinner").Text)
        Assert.NotEqual("Hra končí.", Ctl(Of Label)(f, "lblPlayersTurn").Text)
        For i = 1 To s.Length
            ' Only seats below the top score are put out: with 10200,3000,10500,10500,4000, seats
            ' 3 and 4 keep Out 0 and seats 1, 2 and 5 get 1.
            Assert.Equal(If(s(i - 1) < s.Max(), 1, 0), CInt(GetField(f, "Out" & i)))
        Next
        f.Dispose()
    End Sub

    <Theory>
    <InlineData(1)>
    <InlineData(2)>
    Sub NewGameInTheFinalRoundSettlesNothing(button As Integer)
        Dim f = OpenWithTwoPlayers(button)
        Bank(f, 2, 6000)
        Bank(f, 1, 10150)
        ' A new game started in the final round must leave both purses at 1000 and clear LastTurn.
        Ctl(Of ToolStripMenuItem)(f, "NewGameMenu").PerformClick()
        Assert.Equal("1000", Ctl(Of Label)(f, "lblCash1").Text)
        Assert.Equal("1000", Ctl(Of Label)(f, "lblCash2").Text)
        Assert.Equal(0, CInt(GetField(f, "LastTurn")))
        f.Dispose()
    End Sub

    <Theory>
    <InlineData(1, "ThousandMenu", 10)>
    <InlineData(1, "HundredMenu", 100)>
    <InlineData(2, "ThousandMenu", 10)>
    <InlineData(2, "HundredMenu", 100)>
    Sub CashSettlementSumsToZero(button As Integer, stake As String, divisor As Integer)
        Dim f = OpenWithTwoPlayers(button)
        Ctl(Of ToolStripMenuItem)(f, "ThreeMenu").PerformClick()
        Ctl(Of ToolStripMenuItem)(f, stake).PerformClick()
        ' The starting purse depends on the stake, so it is read back after the stake item is
        ' clicked.
        Dim start = CDec(Ctl(Of Label)(f, "lblCash1").Text)
        Bank(f, 1, 5000)
        Bank(f, 2, 3000)
        Bank(f, 3, 2000)
        Run(f, "Cash")
        Dim cash = Enumerable.Range(1, 3).Select(Function(i) CDec(Ctl(Of Label)(f, "lblCash" & i).Text)).ToArray()
        ' Settlement is zero-sum: with ThousandMenu the winner ends at 1000 + 500 = 1500 and the
        ' last seat at 1000 − 300 = 700, so the middle seat must hold 800.
        Assert.Equal(3 * start, cash.Sum())
        Assert.Equal(start + CDec(5000) / divisor, cash(0))
        Assert.Equal(start - CDec(3000) / divisor, cash(2))
        f.Dispose()
    End Sub

End Class

Imports ValvoRo

''' <summary>The rules the Yatky games rest on, for each of the four windows.</summary>
Public Class YatkyRulesTests

    ''' <summary>Dice per window: 5, 6, 10 and 12, opened by menu buttons 3 to 6.</summary>
    Shared Function DiceOf(button As Integer) As Integer
        ' The array is indexed by menu button, so 3 gives 5 dice and 6 gives 12; entries 0 to 2
        ' are unused, and a button above 6 throws an IndexOutOfRangeException.
        Return {0, 0, 0, 5, 6, 10, 12}(button)
    End Function

    ''' <summary>Sets every die of the window to the given faces, repeating them as needed.</summary>
    Shared Sub Roll(f As Form, button As Integer, ParamArray faces() As Integer)
        For i = 1 To DiceOf(button)
            ' Faces are cycled with Mod, so button 4 with faces 1, 2 sets 1, 2, 1, 2, 1, 2; an
            ' empty faces array makes the Mod divide by zero and throw.
            SetField(f, "Dice" & i, faces((i - 1) Mod faces.Length))
        Next
    End Sub

    ''' <summary>Scores the dice in a category through its button's handler; returns player 1's cell.</summary>
    Shared Function Score(f As Form, handler As String, cell As String) As String
        ' The form itself is passed as sender, and player 1's label is found by appending the cell
        ' suffix to "lbl1_".
        Run(f, handler & "_Click", f, EventArgs.Empty)
        Return Ctl(Of Label)(f, "lbl1_" & cell).Text
    End Function

    Shared Function OpenAlone(button As Integer) As Form
        Dim f = OpenWithTwoPlayers(button)
        ' Switching to one player leaves only player 1's column in play.
        Ctl(Of ToolStripMenuItem)(f, "OneMenu").PerformClick()
        Return f
    End Function

    <Theory>
    <InlineData(3)>
    <InlineData(4)>
    <InlineData(5)>
    <InlineData(6)>
    Sub RanksFollowScoreChangesWithTies(button As Integer)
        Dim f = OpenWithTwoPlayers(button)
        Ctl(Of ToolStripMenuItem)(f, "SixMenu").PerformClick()
        ' Ties share a rank and the next rank skips: the two 80s rank 1, the two 50s rank 3, 20
        ' ranks 5 and 10 ranks 6.
        Dim scores = {50, 80, 80, 20, 50, 10}
        For i = 1 To 6
            SetField(f, "S" & i, scores(i - 1))
            Ctl(Of Label)(f, "lblScore" & i).Text = CStr(scores(i - 1))
        Next
        ' Nothing is called after the scores are set, so the ranks must already follow those score
        ' changes.
        Dim ranks = Enumerable.Range(1, 6).Select(Function(i) Ctl(Of Label)(f, "lblRank" & i).Text).ToArray()
        Assert.Equal(New String() {"3", "1", "1", "5", "3", "6"}, ranks)
        f.Dispose()
    End Sub

    <Theory>
    <InlineData(3)>
    <InlineData(4)>
    <InlineData(5)>
    <InlineData(6)>
    Sub UpperSectionEarnsTheBonus(button As Integer)
        Dim f = OpenAlone(button)
        Roll(f, button, 6)
        ' With every die a six the upper cell pays six per die, so five dice give 30 and twelve
        ' give 72.
        Dim sixes = CInt(Score(f, "btn6", "6"))
        Roll(f, button, 5)
        Dim fives = CInt(Score(f, "btn5", "5"))
        Assert.Equal(6 * DiceOf(button), sixes)
        Assert.Equal(5 * DiceOf(button), fives)
        Roll(f, button, 4)
        ' For five dice the upper sum is 30 + 25 + 20 = 75, which must earn the bonus of 35, so
        ' the total and the score label both show 110.
        Dim upper = sixes + fives + CInt(Score(f, "btn4", "4"))
        Assert.Equal(CStr(upper), Ctl(Of Label)(f, "lbl1_score1").Text)
        Assert.Equal("35", Ctl(Of Label)(f, "lbl1_bonus").Text)
        Assert.Equal(CStr(upper + 35), Ctl(Of Label)(f, "lbl1_total").Text)
        Assert.Equal(CStr(upper + 35), Ctl(Of Label)(f, "lblScore1").Text)
        f.Dispose()
    End Sub

    <Theory>
    <InlineData(3, "50", "150")>
    <InlineData(4, "100", "300")>
    <InlineData(5, "100", "200")>
    <InlineData(6, "200", "400")>
    Sub AYatkyIsAJokerAndAnotherAddsToIt(button As Integer, first As String, second As String)
        Dim f = OpenAlone(button)
        ' The message-box helper stays active from the first Yatky through the second one.
        Dim boxes = DismissMessageBoxes()
        Roll(f, button, 4)
        ' Yatky is run directly on dice that are all fours; it must show the Yatky picture and
        ' grant a joker before the category is scored.
        Run(f, "Yatky")
        Assert.True(Ctl(Of PictureBox)(f, "pbYatky").Visible)
        Assert.True(CInt(GetField(f, "Joker")) > 0)
        Assert.Equal(first, Score(f, "Button9", "yatky"))
        Roll(f, button, 2)
        Run(f, "Yatky")
        ' The second Yatky is checked without any scoring click, so Yatky itself adds to the cell;
        ' for five dice 50 becomes 150, and for twelve dice 200 becomes 400.
        Assert.Equal(second, Ctl(Of Label)(f, "lbl1_yatky").Text)
        boxes.Dispose()
        f.Dispose()
    End Sub

    <Fact>
    Sub TwelveDiceJokerScoresTheDiceWhereNoFaceMatches()
        Dim f = OpenAlone(6)
        ' Six threes and six fours make no matching house here, yet with a joker the house cell
        ' pays the dice total, 6 × 3 + 6 × 4 = 42.
        Roll(f, 6, 3, 3, 3, 3, 3, 3, 4, 4, 4, 4, 4, 4)
        SetField(f, "Joker", 1)
        Assert.Equal("42", Score(f, "Button5", "house"))
        f.Dispose()
    End Sub

    <Theory>
    <InlineData(3)>
    <InlineData(4)>
    <InlineData(5)>
    <InlineData(6)>
    Sub TurnsWrapAndSkipPlayersOut(button As Integer)
        Dim f = OpenWithTwoPlayers(button)
        Ctl(Of ToolStripMenuItem)(f, "ThreeMenu").PerformClick()
        ' The current player is the single enabled name label; Single throws if no label or more
        ' than one label is enabled.
        Dim current = Function() Enumerable.Range(1, 6).Single(Function(i) Ctl(Of Label)(f, "lblPlayer" & i).Enabled)
        Assert.Equal(1, current())
        Run(f, "IncrementPlayer")
        Run(f, "IncrementPlayer")
        Assert.Equal(3, current())
        Run(f, "IncrementPlayer")
        ' With three players the turn wraps from 3 back to 1.
        Assert.Equal(1, current())
        SetField(f, "Out2", 1)
        ' Player 2 is marked out, so the tie turn passes from player 1 straight to player 3.
        Run(f, "IncrementPlayerTie")
        Assert.Equal(3, current())
        f.Dispose()
    End Sub

    <Theory>
    <InlineData(3, "ThousandMenu", 1)>
    <InlineData(4, "HundredMenu", 10)>
    <InlineData(5, "ThousandMenu", 1)>
    <InlineData(6, "HundredMenu", 10)>
    Sub CashSettlementSumsToZero(button As Integer, stake As String, divisor As Integer)
        Dim f = OpenWithTwoPlayers(button)
        Ctl(Of ToolStripMenuItem)(f, "ThreeMenu").PerformClick()
        Ctl(Of ToolStripMenuItem)(f, stake).PerformClick()
        Dim start = CDec(Ctl(Of Label)(f, "lblCash1").Text)
        ' The winner gains the gaps to both others, 50 + 100; the second gains 50 and loses 50;
        ' the last loses 100. A stake of Hundred divides these by 10, so the winner gains 15.
        Dim scores = {300, 250, 200}
        For i = 1 To 3
            SetField(f, "S" & i, scores(i - 1))
            Ctl(Of Label)(f, "lblScore" & i).Text = CStr(scores(i - 1))
        Next
        Run(f, "Cash")
        Dim cash = Enumerable.Range(1, 3).Select(Function(i) CDec(Ctl(Of Label)(f, "lblCash" & i).Text)).ToArray()
        ' Money only moves between players, so the three balances still add up to three starting
        ' stakes.
        Assert.Equal(3 * start, cash.Sum())
        Assert.Equal(start + CDec(100 + 50) / divisor, cash(0))
        Assert.Equal(start - CDec(100) / divisor, cash(2))
        f.Dispose()
    End Sub

    <Theory>
    <InlineData(3, "Y5", "Y6")>
    <InlineData(4, "Y6", "Y5")>
    <InlineData(5, "Y10", "Y5")>
    <InlineData(6, "Y12", "Y5")>
    Sub HiScoreResetClearsOnlyItsOwnTable(button As Integer, own As String, other As String)
        Dim settings = ValvoRo.My.MySettings.Default
        Dim f = OpenWithTwoPlayers(button)
        Dim table = Forms().Yatky_Form
        For Each key In {own, other}
            settings(key & "N1") = "Eva"
            Ctl(Of Label)(table, key & "N1").Text = "Eva"
        Next
        Ctl(Of DataGridView)(f, "DataGridView1").Rows(0).Cells(0).Value = "Eva"
        ' The reset is declined first, so the table must still hold the name.
        Answer(False)
        Ctl(Of Button)(f, "btnReset").PerformClick()
        Assert.Equal("Eva", settings(own & "N1"))
        Answer(True)
        Ctl(Of Button)(f, "btnReset").PerformClick()
        Assert.Equal("", settings(own & "N1"))
        Assert.Equal("", Ctl(Of Label)(table, own & "N1").Text)
        ' Only the window's own table is cleared, while the other table's setting and label keep
        ' "Eva".
        Assert.Equal("Eva", settings(other & "N1"))
        Assert.Equal("Eva", Ctl(Of Label)(table, other & "N1").Text)
        Assert.True(Ctl(Of DataGridView)(f, "DataGridView1").Rows.Cast(Of DataGridViewRow)().All(Function(r) String.IsNullOrEmpty(CStr(r.Cells(0).Value))))
        f.Dispose()
        ' This restores the defaults, but only when every check above has passed.
        settings.Reset()
    End Sub

End Class

Imports ValvoRo

Public Class YatkyTests

    ''' <summary>
    ''' Upper-section buttons come first and then Button1 to Button9; each turn scores the first
    ''' enabled button in this order.
    ''' </summary>
    Shared ReadOnly CategoryButtons As String() = {"btn1", "btn2", "btn3", "btn4", "btn5", "btn6", "Button1", "Button2", "Button3", "Button4", "Button5", "Button6", "Button7", "Button8", "Button9"}

    ''' <summary>One turn: roll, keep all, drop a die where the game asks for it, score the first open category.</summary>
    Shared Sub PlayTurn(f As Form)
        Ctl(Of Button)(f, "btnRoll").PerformClick()
        Dim keep = Ctl(Of Button)(f, "btnKeep")
        If keep.Enabled Then keep.PerformClick()
        For i = 1 To 6
            Dim die = TryCast(GetPropOrNothing(f, "imgDice" & i), PictureBox)
            ' A die is dropped only when the picture exists, is enabled and the form has a Drop
            ' method, and Exit For limits this to one die per turn.
            If die IsNot Nothing AndAlso die.Enabled AndAlso f.GetType().GetMethod("Drop", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public) IsNot Nothing Then
                Run(f, "imgDice" & i & "_Click", die, EventArgs.Empty)
                Exit For
            End If
        Next
        For Each b In CategoryButtons
            Dim btn = Ctl(Of Button)(f, b)
            If btn.Enabled Then btn.PerformClick() : Return
        Next
        ' The turn fails if no category is offered, since otherwise it would end without scoring.
        Throw New Xunit.Sdk.XunitException("no category offered")
    End Sub

    Shared Sub PlayWholeGame(button As Integer)
        Dim f = OpenWithTwoPlayers(button)
        Dim boxes = DismissMessageBoxes()
        ' Two players with 15 categories each fill every cell in 30 turns.
        For turn = 1 To 30
            PlayTurn(f)
        Next
        boxes.Dispose()
        Dim winner = Ctl(Of Label)(f, "lblWinner").Text
        Dim s1 = CInt(Ctl(Of Label)(f, "lblScore1").Text), s2 = CInt(Ctl(Of Label)(f, "lblScore2").Text)
        If s1 = s2 Then
            Assert.Equal("Nerozhodná hra.", winner)
        Else
            Assert.Equal(If(s1 > s2, "Ann", "Bob") & " je vítěz!", winner)
            Assert.Equal(If(s1 > s2, "1", "2"), Ctl(Of Label)(f, "lblRank1").Text)
        End If
        Dim c1 = CDec(Ctl(Of Label)(f, "lblCash1").Text), c2 = CDec(Ctl(Of Label)(f, "lblCash2").Text)
        Assert.Equal(2000D, c1 + c2)
        ' Each player starts with 1000, and the score gap is paid one to one, so scores of 200 and
        ' 180 leave player 1 with 1020.
        Assert.Equal(1000D + (s1 - s2), c1)
        Dim grid = Ctl(Of DataGridView)(f, "DataGridView1")
        ' The high-score grid's first row holds the higher score, and the lower score is checked
        ' in the second row only when the scores differ.
        Assert.Equal(CStr(Math.Max(s1, s2)), CStr(grid.Rows(0).Cells(1).Value))
        If s1 <> s2 Then Assert.Equal(CStr(Math.Min(s1, s2)), CStr(grid.Rows(1).Cells(1).Value))
        f.Dispose()
    End Sub

    <Fact>
    Sub FiveDiceGamePlaysToTheEnd()
        PlayWholeGame(3)
    End Sub

    <Fact>
    Sub SixDiceGamePlaysToTheEnd()
        PlayWholeGame(4)
    End Sub

    <Fact>
    Sub TenDiceGamePlaysToTheEnd()
        PlayWholeGame(5)
    End Sub

    <Fact>
    Sub TwelveDiceGamePlaysToTheEnd()
        PlayWholeGame(6)
    End Sub

End Class

Imports ValvoRo

Public Class Dice10kTests

    ''' <summary>Keeps a die by clicking its box, as a player does.</summary>
    Shared Sub ClickBox(f As Form, i As Integer)
        Dim box = Ctl(Of CheckBox)(f, "chkKeep" & i)
        box.Checked = Not box.Checked
        ' Setting Checked from code raises no Click event, so the handler is invoked by reflection
        ' after the toggle.
        Run(f, "chkKeep" & i & "_Click", box, EventArgs.Empty)
    End Sub

    ''' <summary>Roll; on a bust pass; else take the match or the first single 1 or 5, and pass.</summary>
    Shared Sub PlayTurn(f As Form, dice As Integer)
        Ctl(Of Button)(f, "btnRoll").PerformClick()
        ' An empty lost-amount label is read as no bust.
        If Ctl(Of Label)(f, "lblLostAmount").Text = "" Then
            If Ctl(Of Button)(f, "btnKeep").Enabled Then
                Ctl(Of Button)(f, "btnKeep").PerformClick()
            Else
                For i = 1 To dice
                    ' The five-dice form holds its faces in D1 to D5, the six-dice form in Dice1
                    ' to Dice6.
                    Dim d = CInt(GetField(f, If(dice = 5, "D", "Dice") & i))
                    If (d = 1 Or d = 5) And Ctl(Of CheckBox)(f, "chkKeep" & i).Enabled Then ClickBox(f, i) : Exit For
                Next
            End If
        End If
        Ctl(Of Button)(f, "btnPass").PerformClick()
    End Sub

    Shared Sub PlayWholeGame(button As Integer, dice As Integer)
        Dim f = OpenWithTwoPlayers(button)
        Dim boxes = DismissMessageBoxes()
        Dim turns = 0
        ' The 3000-turn cap stops a game that never ends, which then fails the assert below
        ' instead of hanging.
        Do Until Ctl(Of Label)(f, "lblPlayersTurn").Text = "Hra končí." Or turns = 3000
            PlayTurn(f, dice)
            turns += 1
        Loop
        boxes.Dispose()
        Assert.Equal("Hra končí.", Ctl(Of Label)(f, "lblPlayersTurn").Text)
        Dim s1 = CInt(Ctl(Of Label)(f, "lblScore1").Text), s2 = CInt(Ctl(Of Label)(f, "lblScore2").Text)
        Assert.True(Math.Max(s1, s2) >= 10000)
        Assert.Contains(If(s1 > s2, "Ann", "Bob"), Ctl(Of Label)(f, "lblWinner").Text)
        Dim c1 = CDec(Ctl(Of Label)(f, "lblCash1").Text), c2 = CDec(Ctl(Of Label)(f, "lblCash2").Text)
        Assert.Equal(2000D, c1 + c2)
        ' Cash moves by the gap over ten: scores of 10100 and 8000 give Ann 1000 + 210 = 1210 and
        ' Bob 790.
        Assert.Equal(1000D + CDec((s1 - s2) / 10), c1)
        f.Dispose()
    End Sub

    ''' <summary>
    ''' Menu button 1 opens the five-dice game, and button 2 opens the six-dice game.
    ''' </summary>
    <Fact>
    Sub FiveDiceGamePlaysToAWinner()
        PlayWholeGame(1, 5)
    End Sub

    <Fact>
    Sub SixDiceGamePlaysToAWinner()
        PlayWholeGame(2, 6)
    End Sub

End Class

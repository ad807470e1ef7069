Imports ValvoRo

''' <summary>Dropping a die (6 and 12 dice), picking a die by clicking it (10 dice), locked keep boxes.</summary>
Public Class YatkyDiceTests

    ''' <summary>
    ''' The keep click is skipped whenever the keep button is disabled after the roll.
    ''' </summary>
    Shared Function RollAndKeepAll(button As Integer) As Form
        Dim f = OpenWithTwoPlayers(button)
        Ctl(Of Button)(f, "btnRoll").PerformClick()
        Dim keep = Ctl(Of Button)(f, "btnKeep")
        If keep.Enabled Then keep.PerformClick()
        Return f
    End Function

    <Theory>
    <InlineData(4, 0)>
    <InlineData(6, 6)>
    Sub ClickingADieDropsIt(button As Integer, partner As Integer)
        Dim f = RollAndKeepAll(button)
        Dim die = Ctl(Of PictureBox)(f, "imgDice3")
        Assert.True(die.Enabled)
        ' i from 1 to 6 names btn1 to btn6 and i from 7 to 15 names Button1 to Button9, covering
        ' all 15 category buttons; none may be enabled before a die is dropped.
        Assert.False(Enumerable.Range(1, 15).Any(Function(i) Ctl(Of Button)(f, If(i <= 6, "btn" & i, "Button" & (i - 6))).Enabled))
        Run(f, "imgDice3_Click", die, EventArgs.Empty)
        Assert.Equal(0, CInt(GetField(f, "Dice3")))
        If partner > 0 Then Assert.Equal(0, CInt(GetField(f, "Dice" & (3 + partner))))
        Assert.False(Ctl(Of CheckBox)(f, "chkKeep3").Checked)
        ' After the drop, no die picture stays clickable, the player is asked to write down
        ' points, and chance (Button8) becomes available.
        Assert.False(Enumerable.Range(1, 6).Any(Function(i) Ctl(Of PictureBox)(f, "imgDice" & i).Enabled))
        Assert.Equal("Zapiš své body.", Ctl(Of Label)(f, "lblPlayersTurn").Text)
        Assert.True(Ctl(Of Button)(f, "Button8").Enabled)
        f.Dispose()
    End Sub

    <Fact>
    Sub TenDiceClickOnAWhiteDieFlipsItsOpenBox()
        Dim f = OpenWithTwoPlayers(5)
        Dim box = Ctl(Of CheckBox)(f, "chkKeep2")
        Dim die = Ctl(Of PictureBox)(f, "imgDice2")
        Run(f, "imgDice2_Click", die, EventArgs.Empty)
        ' A click before any roll must leave the box unchecked.
        Assert.False(box.Checked)
        Ctl(Of Button)(f, "btnRoll").PerformClick()
        Dim keeps = CInt(GetField(f, "KeepFlag"))
        Run(f, "imgDice2_Click", die, EventArgs.Empty)
        Assert.True(box.Checked)
        ' After the roll each click toggles the box, and checking it adds exactly one to KeepFlag.
        Assert.Equal(keeps + 1, CInt(GetField(f, "KeepFlag")))
        Run(f, "imgDice2_Click", die, EventArgs.Empty)
        Assert.False(box.Checked)
        f.Dispose()
    End Sub

    <Fact>
    Sub TwelveDiceKeepBoxSixIsLockedBetweenTurns()
        Dim f = OpenWithTwoPlayers(6)
        Ctl(Of ToolStripMenuItem)(f, "NewGameMenu").PerformClick()
        ' Right after a new game, none of the six keep boxes may be enabled.
        Assert.False(Enumerable.Range(1, 6).Any(Function(i) Ctl(Of CheckBox)(f, "chkKeep" & i).Enabled))
        f.Dispose()
    End Sub

End Class

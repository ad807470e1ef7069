Imports ValvoRo

''' <summary>The menus every game shares, and a saved game coming back after a restart.</summary>
Public Class MenuTests

    Shared Sub Click(f As Form, item As String)
        Ctl(Of ToolStripMenuItem)(f, item).PerformClick()
    End Sub

    <Theory>
    <InlineData(1, "D5")>
    <InlineData(2, "D6")>
    <InlineData(3, "Y5")>
    <InlineData(4, "Y6")>
    <InlineData(5, "Y10")>
    <InlineData(6, "Y12")>
    Sub MenusWorkAndASavedGameComesBack(button As Integer, key As String)
        Dim settings = ValvoRo.My.MySettings.Default
        settings.Reset()
        Dim f = OpenGame(button)
        Dim boxes = DismissMessageBoxes()

        ' Hráči: three players show three rows.
        Click(f, "ThreeMenu")
        Assert.True(Ctl(Of ToolStripMenuItem)(f, "ThreeMenu").Checked)
        Assert.True(Ctl(Of TextBox)(f, "txtName3").Visible)
        Assert.False(Ctl(Of TextBox)(f, "txtName4").Visible)

        ' Zvuk.
        Click(f, "OffMenu")
        Assert.Equal(0, CInt(GetField(f, "Sound")))
        Click(f, "OnMenu")
        Assert.Equal(1, CInt(GetField(f, "Sound")))

        ' Hotovost: the stake and the cash follow the item.
        Click(f, "HundredMenu")
        Assert.Equal("100", Ctl(Of Label)(f, "lblCash2").Text)
        Assert.Equal(100, CInt(GetField(f, "C")))
        Click(f, "ThousandMenu")
        Assert.Equal(1000, CInt(GetField(f, "C")))
        Click(f, "HundredMenu")

        ' Nápověda: the help file goes to the viewer; O programu opens the About box.
        Assert.Equal("..\..\CasinoDG.chm", Ctl(Of HelpProvider)(f, "DG2Help").HelpNamespace)
        Click(f, "ContentsMenu")
        Click(f, "AboutMenu")
        Assert.True(Forms().About.Visible)
        Forms().About.Close()

        ' Hra: Nastav znovu asks first; Cancel keeps the game, OK resets it.
        Click(f, "NewGameMenu")
        Assert.Equal("1", Ctl(Of Label)(f, "lblGame").Text)
        Answer(False)
        Click(f, "ResetMenu")
        Assert.Equal("Nastav znovu?", Forms().Dialog1.Text)
        Assert.True(Ctl(Of ToolStripMenuItem)(f, "ThreeMenu").Checked)

        ' Konec asks whether to save; OK saves players, cash, stake and game number.
        Answer(True)
        Click(f, "ExitMenu")
        Assert.Equal("Uložit hru?", Forms().Dialog1.Text)
        Assert.False(f.Visible)
        Assert.Equal(3, CInt(settings(key & "PlayerNo")))
        Assert.Equal(100, CInt(settings(key & "Cash")))
        Assert.Equal(1, CInt(settings(key & "GameNo")))

        ' After a restart the game opens as it was saved.
        settings.Reload()
        f = OpenGame(button)
        Assert.True(Ctl(Of ToolStripMenuItem)(f, "ThreeMenu").Checked)
        Assert.True(Ctl(Of ToolStripMenuItem)(f, "HundredMenu").Checked)
        Assert.Equal("100", Ctl(Of Label)(f, "lblCash3").Text)
        Click(f, "NewGameMenu")
        Assert.Equal("2", Ctl(Of Label)(f, "lblGame").Text)

        ' Nastav znovu with OK returns everything to the start.
        Answer(True)
        Click(f, "ResetMenu")
        Assert.Equal("1000", Ctl(Of Label)(f, "lblCash1").Text)
        boxes.Dispose()
        f.Dispose()
        settings.Reset()
    End Sub

    <Fact>
    Sub SavingOneGameKeepsTheOtherGamesSaved()
        Dim settings = ValvoRo.My.MySettings.Default
        settings.Reset()
        Dim f = OpenGame(4)
        Click(f, "ThreeMenu")
        Click(f, "SaveMenu")
        settings.Reload()
        Assert.Equal(3, settings.Y6PlayerNo)
        Assert.Equal("1000", settings.D5Cash1)
        Assert.Equal(6, settings.D5PlayerNo)
        f.Dispose()
        settings.Reset()
    End Sub

End Class

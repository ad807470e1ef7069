Imports ValvoRo

Public Class ProgramTests

    <Fact>
    Sub StartsIntoMainFormWithTrialTimerRunning()
        ' The application object is built directly and its main-form creation step is run by name,
        ' so the test sees the form the application itself picks as its startup form.
        Dim app As New ValvoRo.My.MyApplication()
        Run(app, "OnCreateMainForm")
        Dim menu = DirectCast(GetProp(app, "MainForm"), Main_Form)
        ' The startup form must be the very same instance as the default Main_Form, which is the
        ' instance the other tests here fetch through Forms().
        Assert.Same(Forms().Main_Form, menu)
        menu.Show()
        Assert.Equal("Casino Dice Games 2.0", menu.Text)
        Assert.NotNull(menu.BackgroundImage)
        ' Without the full version the trial timer must be running; Timer.Interval is in
        ' milliseconds, so 3600000 is one hour.
        Assert.False(CBool(GetField(menu, "FullVersion")))
        Assert.True(menu.GTimer.Enabled)
        Assert.Equal(3600000, menu.GTimer.Interval)
        menu.Close()
    End Sub

    <Fact>
    Sub TrialExpiryResetsSettingsAndCloses()
        Dim menu = Forms().Main_Form
        menu.Show()
        ' A nonzero game number is stored first so that the check after the tick can show the
        ' expiry handler reset the settings.
        ValvoRo.My.MySettings.Default.D5GameNo = 7
        ' The message-box helper is kept active only around the tick call and disposed straight
        ' after it.
        Dim boxes = DismissMessageBoxes()
        ' The tick handler is called directly with the timer as sender instead of waiting an hour
        ' for the timer to fire.
        Run(menu, "GTimer_Tick", menu.GTimer, EventArgs.Empty)
        boxes.Dispose()
        Assert.False(menu.GTimer.Enabled)
        Assert.Equal(0, ValvoRo.My.MySettings.Default.D5GameNo)
        Assert.False(menu.Visible)
    End Sub

    <Fact>
    Sub ExitButtonPlaysGoodbyeAndCloses()
        Dim menu = Forms().Main_Form
        menu.Show()
        menu.btnExit.PerformClick()
        Assert.False(menu.Visible)
    End Sub

    <Fact>
    Sub EachButtonOpensItsGame()
        ' Settings are reset first so the games open from default settings, not from values
        ' earlier tests stored.
        ValvoRo.My.MySettings.Default.Reset()
        Dim menu = Forms().Main_Form
        menu.Show()
        ' Each button is paired with a function rather than a form, so each game form is looked up
        ' only after its button has been clicked.
        Dim games As New List(Of Tuple(Of Button, Func(Of Form)))
        games.Add(Tuple.Create(Of Button, Func(Of Form))(menu.Button1, Function() Forms().Dice10k_5DiceForm))
        games.Add(Tuple.Create(Of Button, Func(Of Form))(menu.Button2, Function() Forms().Dice10k_6DiceForm))
        games.Add(Tuple.Create(Of Button, Func(Of Form))(menu.Button3, Function() Forms().Yatky_5DiceForm))
        games.Add(Tuple.Create(Of Button, Func(Of Form))(menu.Button4, Function() Forms().Yatky_6DiceForm))
        games.Add(Tuple.Create(Of Button, Func(Of Form))(menu.Button5, Function() Forms().Yatky_10DiceForm))
        games.Add(Tuple.Create(Of Button, Func(Of Form))(menu.Button6, Function() Forms().Yatky_12DiceForm))
        For Each g In games
            g.Item1.PerformClick()
            Dim game As Form = g.Item2.Invoke()
            Assert.True(game.Visible)
            ' Each game window's title must equal the caption of the button that opened it.
            Assert.Equal(g.Item1.Text, game.Text)
            ' Disposing each game before the next click means a later read of the same default
            ' instance through Forms() gets a new form.
            game.Dispose()
        Next
        menu.Close()
    End Sub

    ''' <summary>Each die of a throw is independent of the one before it (chi-square over pairs of faces).</summary>
    <Theory>
    <InlineData(1)>
    <InlineData(2)>
    <InlineData(3)>
    <InlineData(4)>
    <InlineData(5)>
    <InlineData(6)>
    Sub DiceFollowingEachOtherAreIndependent(button As Integer)
        Dim f = OpenGame(button)
        ' The array runs 0 to 6 in both directions so faces 1 to 6 index it directly; one roll
        ' seeds previous so the first counted pair has a real predecessor.
        Dim pairs(6, 6) As Integer, previous = CInt(Run(f, "RollDice"))
        For i = 1 To 30000
            Dim die = CInt(Run(f, "RollDice"))
            pairs(previous, die) += 1
            previous = die
        Next
        ' 30000 pairs spread over 36 face pairs give about 833.3 expected per cell.
        Dim expected = 30000 / 36
        ' k from 0 to 35 maps to row k \ 6 + 1 and column k Mod 6 + 1, so k = 7 is the pair (2,
        ' 2); with 35 degrees of freedom the statistic averages about 35, and the bound of 100
        ' lies far above that.
        Dim chiSquare = Enumerable.Range(0, 36).Sum(Function(k) (pairs(k \ 6 + 1, k Mod 6 + 1) - expected) ^ 2 / expected)
        Assert.True(chiSquare < 100, "chi-square " & chiSquare)
        f.Dispose()
    End Sub

    <Fact>
    Sub Form2ListsUserSettings()
        Dim f As New Form2()
        f.Show()
        Assert.Same(ValvoRo.My.MySettings.Default, f.PropertyGrid1.SelectedObject)
        ' The grid must show the live default settings object, filtered to user-scoped settings
        ' only.
        Assert.True(f.PropertyGrid1.BrowsableAttributes.Contains(New Configuration.UserScopedSettingAttribute()))
        f.Close()
    End Sub

    <Fact>
    Sub Dialog1AnswersOkOrCancel()
        Dim d = Forms().Dialog1
        ' The answer is set before each ShowDialog call, because ShowDialog blocks until the
        ' dialog closes.
        Answer(True)
        Assert.Equal(DialogResult.OK, d.ShowDialog())
        Answer(False)
        Assert.Equal(DialogResult.Cancel, d.ShowDialog())
    End Sub

    <Fact>
    Sub YatkyFormLabelsStartFromSettings()
        ' The settings are written before the form is constructed, so the checks show the labels
        ' take their text from settings when the form is built.
        ValvoRo.My.MySettings.Default.Y12N3 = "Eva"
        ValvoRo.My.MySettings.Default.Y5S1 = "250"
        Dim f As New Yatky_Form()
        Assert.Equal("Eva", f.Y12N3.Text)
        Assert.Equal("250", f.Y5S1.Text)
        ValvoRo.My.MySettings.Default.Reset()
    End Sub

    <Fact>
    Sub RowComparerOrdersScoresAsNumbersBlanksLast()
        Dim grid As New DataGridView()
        ' Without this the grid's empty new-row line would join the sort.
        grid.AllowUserToAddRows = False
        grid.Columns.Add("n", "n")
        grid.Columns.Add("s", "s")
        For Each s In New String() {"9", "", "100", "25"}
            grid.Rows.Add("x", s)
        Next
        ' The blank score appears twice, once as an empty string and once as Nothing, and both
        ' must sort with the blanks.
        grid.Rows.Add("y", Nothing)
        ' Descending by number gives 100, 25, 9, whereas comparing the strings as text would put
        ' "9" first.
        grid.Sort(New RowComparer(SortOrder.Descending))
        Dim got = Enumerable.Select(grid.Rows.Cast(Of DataGridViewRow)(), Function(r) CStr(r.Cells(1).Value)).ToArray()
        Assert.Equal(New String() {"100", "25", "9"}, got.Take(3).ToArray())
        Assert.True(String.IsNullOrEmpty(got(3)) AndAlso String.IsNullOrEmpty(got(4)))
        grid.Sort(New RowComparer(SortOrder.Ascending))
        ' Only the last row is checked: with five rows, "100" at index 4 shows the blanks are not
        ' kept at the end when the order is ascending.
        Assert.Equal("100", CStr(grid.Rows(4).Cells(1).Value))
    End Sub

End Class

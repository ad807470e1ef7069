''' <summary>
''' Test helpers: reach the forms' private fields and methods, and answer Dialog1 when it opens.
''' </summary>
Module Fx
    Private Const Flags As Reflection.BindingFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public

    Function Forms() As ValvoRo.My.MyProject.MyForms
        Return ValvoRo.My.MyProject.Forms
    End Function

    Function GetField(o As Object, name As String) As Object
        Return o.GetType().GetField(name, Flags).GetValue(o)
    End Function

    Sub SetField(o As Object, name As String, value As Object)
        Dim f = o.GetType().GetField(name, Flags)
        f.SetValue(o, Convert.ChangeType(value, f.FieldType))
    End Sub

    Function GetProp(o As Object, name As String) As Object
        Return o.GetType().GetProperty(name, Flags).GetValue(o, Nothing)
    End Function

    Function GetPropOrNothing(o As Object, name As String) As Object
        Dim p = o.GetType().GetProperty(name, Flags)
        Return If(p Is Nothing, Nothing, p.GetValue(o, Nothing))
    End Function

    Function Run(o As Object, name As String, ParamArray args() As Object) As Object
        Return o.GetType().GetMethod(name, Flags).Invoke(o, args)
    End Function

    ''' <summary>The next Dialog1 that opens is answered with OK (True) or Cancel (False).</summary>
    Sub Answer(ok As Boolean)
        Dim t As New Timer() With {.Interval = 20}
        AddHandler t.Tick, Sub(s, e)
                               Dim d = Forms().Dialog1
                               If Not d.Visible Then Return
                               t.Dispose()
                               If ok Then d.OK_Button.PerformClick() Else d.Cancel_Button.PerformClick()
                           End Sub
        t.Start()
    End Sub
    ''' <summary>A control of a form by its name.</summary>
    Function Ctl(Of T)(f As Object, name As String) As T
        Return DirectCast(GetProp(f, name), T)
    End Function

    ''' <summary>Closes every message box that opens while the test runs (the games end with one).</summary>
    Function DismissMessageBoxes() As Timer
        Dim t As New Timer() With {.Interval = 20}
        AddHandler t.Tick, Sub(s, e)
                               For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                   If f.GetType().Name.Contains("MessageBox") Then f.Close()
                               Next
                           End Sub
        t.Start()
        Return t
    End Function
    ''' <summary>Opens a game by its button on the menu (1 to 6), as a player does.</summary>
    Function OpenGame(button As Integer) As Form
        Dim menu = Forms().Main_Form
        menu.Show()
        Ctl(Of Button)(menu, "Button" & button).PerformClick()
        Return Application.OpenForms.Cast(Of Form)().Last()
    End Function

    ''' <summary>Opens a game afresh with two named players, Ann and Bob.</summary>
    Function OpenWithTwoPlayers(button As Integer) As Form
        ValvoRo.My.MySettings.Default.Reset()
        Dim f = OpenGame(button)
        Ctl(Of ToolStripMenuItem)(f, "TwoMenu").PerformClick()
        Ctl(Of TextBox)(f, "txtName1").Text = "Ann"
        Ctl(Of TextBox)(f, "txtName2").Text = "Bob"
        Return f
    End Function
End Module

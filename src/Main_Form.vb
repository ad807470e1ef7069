''' <summary>
''' Serves as a menu that opens one of six dice game forms and plays a sound before closing. Each
''' game button activates its form, shows it, then calls its Go method, so Go runs on a visible
''' form. Unless FullVersion is True, GTimer runs from load, and its first tick shows a message that
''' play time has expired, resets the settings and closes this form.
''' </summary>
Public Class Main_Form
    ''' <summary>
    ''' Read only at load, where True switches off the timer right after it is enabled.
    ''' </summary>
    Dim FullVersion As Boolean = False
    Private Sub MainForm_Load(o As Object, e As EventArgs) Handles MyBase.Load
        GTimer.Enabled = True
        If FullVersion Then
            GTimer.Enabled = False
        End If
    End Sub
    Private Sub btnExit_Click(o As Object, e As EventArgs) Handles btnExit.Click
        ' WaitToComplete blocks until the sound ends, so the form closes only after playback
        ' finishes.
        My.Computer.Audio.Play(My.Resources.goodbye, AudioPlayMode.WaitToComplete)
        Me.Close()
    End Sub
    Private Sub Button1_Click(o As Object, e As EventArgs) Handles Button1.Click
        Dice10k_5DiceForm.Activate()
        Dice10k_5DiceForm.Show()
        Dice10k_5DiceForm.Go()
    End Sub
    Private Sub Button2_Click(o As Object, e As EventArgs) Handles Button2.Click
        Dice10k_6DiceForm.Activate()
        Dice10k_6DiceForm.Show()
        Dice10k_6DiceForm.Go()
    End Sub
    Private Sub Button3_Click(o As Object, e As EventArgs) Handles Button3.Click
        Yatky_5DiceForm.Activate()
        Yatky_5DiceForm.Show()
        Yatky_5DiceForm.Go()
    End Sub
    Private Sub Button4_Click(o As Object, e As EventArgs) Handles Button4.Click
        Yatky_6DiceForm.Activate()
        Yatky_6DiceForm.Show()
        Yatky_6DiceForm.Go()
    End Sub
    Private Sub Button5_Click(o As Object, e As EventArgs) Handles Button5.Click
        Yatky_10DiceForm.Activate()
        Yatky_10DiceForm.Show()
        Yatky_10DiceForm.Go()
    End Sub
    Private Sub Button6_Click(o As Object, e As EventArgs) Handles Button6.Click
        Yatky_12DiceForm.Activate()
        Yatky_12DiceForm.Show()
        Yatky_12DiceForm.Go()
    End Sub
    Private Sub GTimer_Tick(sender As Object, e As EventArgs) Handles GTimer.Tick
        Dim CRLF As String = Chr(13) + Chr(10)
        Dim tx As String
        tx = "Váš čas na hru již vypršel." + CRLF + CRLF
        tx = tx + "Pokud si chcete objednat plnou verzi," + CRLF
        tx = tx + "kontaktujte autora přes e-mail." + CRLF + CRLF
        tx = tx + "Cena je pouhých 200 Kč."
        MsgBox(tx, MsgBoxStyle.Information, "Informace")
        GTimer.Enabled = False
        ' Reset returns every setting to its default value, so saved user values are discarded
        ' before closing.
        My.Settings.Reset()
        Me.Close()
    End Sub
End Class

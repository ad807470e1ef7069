' A Windows Forms form that holds, in plain fields, the state of a twelve-dice game: twelve die
' values, and parallel groups of counters, totals and names numbered 1 to 6. Cash amounts, a game
' number and a player count are copied from application settings when the form is built. Besides
' these fields, the shown code only creates the designer controls and disposes of them.
Partial Public Class Yatky_12DiceForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Dim Bonus As Integer = 0
    ''' <summary>
    ''' These initializers read My.Settings once, when the form is constructed, so later changes to
    ''' the settings do not reach an open form unless the fields are reassigned.
    ''' </summary>
    Dim C1 As Decimal = My.Settings.Y12Cash1
    Dim C2 As Decimal = My.Settings.Y12Cash2
    Dim C3 As Decimal = My.Settings.Y12Cash3
    Dim C4 As Decimal = My.Settings.Y12Cash4
    Dim C5 As Decimal = My.Settings.Y12Cash5
    Dim C6 As Decimal = My.Settings.Y12Cash6
    Dim C As Integer = My.Settings.Y12Cash
    Dim ClickFlag As Integer = 0
    Dim CurrentTurn As Integer = 1
    Dim Dice1 As Integer = 0
    Dim Dice2 As Integer = 0
    Dim Dice3 As Integer = 0
    Dim Dice4 As Integer = 0
    Dim Dice5 As Integer = 0
    Dim Dice6 As Integer = 0
    Dim Dice7 As Integer = 0
    Dim Dice8 As Integer = 0
    Dim Dice9 As Integer = 0
    Dim Dice10 As Integer = 0
    Dim Dice11 As Integer = 0
    Dim Dice12 As Integer = 0
    Dim DiceCount As Integer = 0
    Dim DiceMatched As Integer = 0
    Dim DiceRolled As String = ""
    Dim DiceRolledRed As String = ""
    Dim DiceScore As Integer = 0
    Dim G As Integer = My.Settings.Y12GameNo
    ''' <summary>
    ''' Date.Today is converted implicitly to String with the current culture's short date format;
    ''' its time is midnight, so only the date appears, not a time.
    ''' </summary>
    Dim GameDate As String = Date.Today
    Dim Hand1 As Integer = 0
    Dim Hand2 As Integer = 0
    Dim Hand3 As Integer = 0
    Dim Hand4 As Integer = 0
    Dim Hand5 As Integer = 0
    Dim Hand6 As Integer = 0
    Dim Hname1 As String = ""
    Dim Hname2 As String = ""
    Dim Hname3 As String = ""
    Dim Hname4 As String = ""
    Dim Hname5 As String = ""
    Dim Hname6 As String = ""
    Dim Joker As Integer = 0
    Dim KeepFlag As Integer = 1
    ''' <summary>
    ''' L, T and W hold fixed Czech message text: L and W are suffixes meant to follow another
    ''' string, and T is a complete sentence.
    ''' </summary>
    Dim L As String = " vede."
    Dim L1 As Integer = 0
    Dim L2 As Integer = 0
    Dim L3 As Integer = 0
    Dim L4 As Integer = 0
    Dim L5 As Integer = 0
    Dim L6 As Integer = 0
    Dim L1P As Integer = 0
    Dim L2P As Integer = 0
    Dim L3K As Integer = 0
    Dim L4K As Integer = 0
    Dim LFH As Integer = 0
    Dim LSS As Integer = 0
    Dim LS As Integer = 0
    Dim LCH As Integer = 0
    Dim LY As Integer = 0
    Dim LastTurn As Integer = 0
    Dim Out1 As Integer = 0
    Dim Out2 As Integer = 0
    Dim Out3 As Integer = 0
    Dim Out4 As Integer = 0
    Dim Out5 As Integer = 0
    Dim Out6 As Integer = 0
    Dim PlayerNumber As Integer = My.Settings.Y12PlayerNo
    ''' <summary>
    ''' R1 to R6 start at 1, while most other counters start at 0.
    ''' </summary>
    Dim R1 As Integer = 1
    Dim R2 As Integer = 1
    Dim R3 As Integer = 1
    Dim R4 As Integer = 1
    Dim R5 As Integer = 1
    Dim R6 As Integer = 1
    Dim Roll As Integer = 0
    Dim S1 As Integer = 0
    Dim S2 As Integer = 0
    Dim S3 As Integer = 0
    Dim S4 As Integer = 0
    Dim S5 As Integer = 0
    Dim S6 As Integer = 0
    Dim Score11 As Integer = 0
    Dim Score12 As Integer = 0
    Dim Score21 As Integer = 0
    Dim Score22 As Integer = 0
    Dim Score31 As Integer = 0
    Dim Score32 As Integer = 0
    Dim Score41 As Integer = 0
    Dim Score42 As Integer = 0
    Dim Score51 As Integer = 0
    Dim Score52 As Integer = 0
    Dim Score61 As Integer = 0
    Dim Score62 As Integer = 0
    Dim Sound As Integer = 1
    Dim Store As Integer = 0
    Dim T As String = "Nerozhodná hra."
    Dim TS As Integer = 0
    Dim Tie As Integer = 0
    Dim W As String = " je vítěz!"
    Dim W1 As Integer = 0
    Dim W2 As Integer = 0
    Dim W3 As Integer = 0
    Dim W4 As Integer = 0
    Dim W5 As Integer = 0
    Dim W6 As Integer = 0
    Dim Y1 As Integer = 0
    Dim Y2 As Integer = 0
    Dim Y3 As Integer = 0
    Dim Y4 As Integer = 0
    Dim Y5 As Integer = 0
    Dim Y6 As Integer = 0

    ''' <summary>
    ''' Every field initializer above runs before InitializeComponent, so the settings-based values
    ''' already exist while the designer controls are being created.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form dispose even if disposing the components throws.
        Try
            ' components stays Nothing when the designer added no components, and this check skips
            ' disposing it in that case.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class

Partial Public Class Yatky_10DiceForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'Member and Method Declaration'
    Dim Bonus As Integer = 0
    ''' <summary>
    ''' These six Decimal fields and the Integer after them take their starting values from the
    ''' application settings once, as each form instance is built, so later setting changes do not
    ''' reach an existing form unless the fields are reassigned.
    ''' </summary>
    Dim C1 As Decimal = My.Settings.Y10Cash1
    Dim C2 As Decimal = My.Settings.Y10Cash2
    Dim C3 As Decimal = My.Settings.Y10Cash3
    Dim C4 As Decimal = My.Settings.Y10Cash4
    Dim C5 As Decimal = My.Settings.Y10Cash5
    Dim C6 As Decimal = My.Settings.Y10Cash6
    Dim C As Integer = My.Settings.Y10Cash
    Dim ClickFlag As Integer = 0
    Dim CurrentTurn As Integer = 1
    ''' <summary>
    ''' Ten separate dice value fields, one per die, each starting at zero until something assigns
    ''' it.
    ''' </summary>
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
    Dim DiceCount As Integer = 0
    Dim DiceMatched As Integer = 0
    Dim DiceRolled As String = ""
    Dim DiceRolledRed As String = ""
    Dim DiceScore As Integer = 0
    Dim DiceScoreRed As Integer = 0
    ''' <summary>
    ''' G and PlayerNumber are also copied from the settings at construction, so each new form
    ''' starts from the stored values.
    ''' </summary>
    Dim G As Integer = My.Settings.Y10GameNo
    ''' <summary>
    ''' Assigning DateTime.Today to a String relies on implicit conversion, so the text follows the
    ''' current culture's date format and leaves out the midnight time part.
    ''' </summary>
    Dim GameDate As String = System.DateTime.Today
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
    ''' L, T and W hold fixed Czech message text.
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
    Dim PlayerNumber As Integer = My.Settings.Y10PlayerNo
    ''' <summary>
    ''' R1 to R6 start at 1, unlike the neighbouring counters, which start at 0.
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
    ''' The field initializers above, including the settings reads, run before InitializeComponent
    ''' creates the designer controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is still disposed even if disposing the
        ' component container throws.
        Try
            ' components is disposed only on an explicit Dispose call, not during finalization,
            ' and may be Nothing when the designer added no components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

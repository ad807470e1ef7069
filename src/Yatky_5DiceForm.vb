' Windows Forms window whose fields hold the state of a five-dice game: sets of six counters,
' scores and names (suffixes 1 to 6), dice values, turn tracking and Czech result text. Cash
' amounts, game number and player count are copied from application settings when each instance is
' built, and every other field starts at a fixed default. The constructor builds the designer's
' controls, and Dispose frees the designer's component container before the base form.
Partial Public Class Yatky_5DiceForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Dim Bonus As Integer = 0
    ''' <summary>
    ''' Field initializers run once per instance before the constructor body, so later changes to
    ''' My.Settings do not reach an already open form.
    ''' </summary>
    Dim C1 As Decimal = My.Settings.Y5Cash1, C2 As Decimal = My.Settings.Y5Cash2, C3 As Decimal = My.Settings.Y5Cash3, C4 As Decimal = My.Settings.Y5Cash4, C5 As Decimal = My.Settings.Y5Cash5, C6 As Decimal = My.Settings.Y5Cash6, C As Integer = My.Settings.Y5Cash
    Dim ClickFlag As Integer = 0, CurrentTurn As Integer = 1
    Dim Dice1 As Integer = 0, Dice2 As Integer = 0, Dice3 As Integer = 0, Dice4 As Integer = 0, Dice5 As Integer = 0, Dice6 As Integer = 0
    Dim DiceCount As Integer = 0, DiceMatched As Integer = 0, DiceRolled As String = "", DiceScore As Integer = 0
    Dim G As Integer = My.Settings.Y5GameNo
    Dim Hand1 As Integer = 0, Hand2 As Integer = 0, Hand3 As Integer = 0, Hand4 As Integer = 0, Hand5 As Integer = 0, Hand6 As Integer = 0
    Dim Hname1 As String = "", Hname2 As String = "", Hname3 As String = "", Hname4 As String = "", Hname5 As String = "", Hname6 As String = ""
    Dim Joker As Integer = 0, KeepFlag As Integer = 1
    Dim L As String = " vede."
    Dim L1 As Integer = 0, L2 As Integer = 0, L3 As Integer = 0, L4 As Integer = 0, L5 As Integer = 0, L6 As Integer = 0
    Dim L1P As Integer = 0, L2P As Integer = 0, L3K As Integer = 0, L4K As Integer = 0, LFH As Integer = 0, LSS As Integer = 0, LS As Integer = 0, LCH As Integer = 0, LY As Integer = 0
    Dim LastTurn As Integer = 0
    Dim Out1 As Integer = 0, Out2 As Integer = 0, Out3 As Integer = 0, Out4 As Integer = 0, Out5 As Integer = 0, Out6 As Integer = 0
    Dim PlayerNumber As Integer = My.Settings.Y5PlayerNo
    ''' <summary>
    ''' Unlike most counters here, R1 to R6 and CurrentTurn start at 1, not 0.
    ''' </summary>
    Dim R1 As Integer = 1, R2 As Integer = 1, R3 As Integer = 1, R4 As Integer = 1, R5 As Integer = 1, R6 As Integer = 1
    Dim Roll As Integer = 0
    Dim S1 As Integer = 0, S2 As Integer = 0, S3 As Integer = 0, S4 As Integer = 0, S5 As Integer = 0, S6 As Integer = 0
    Dim score As Integer = 0
    Dim Score11 As Integer = 0, Score12 As Integer = 0, Score21 As Integer = 0, Score22 As Integer = 0, Score31 As Integer = 0, Score32 As Integer = 0, Score41 As Integer = 0, Score42 As Integer = 0, Score51 As Integer = 0, Score52 As Integer = 0, Score61 As Integer = 0, Score62 As Integer = 0
    Dim Sound As Integer = 1, Store As Integer = 0
    Dim T As String = "Nerozhodná hra."
    Dim TS As Integer = 0, Tie As Integer = 0
    Dim W As String = " je vítěz!"
    Dim W1 As Integer = 0, W2 As Integer = 0, W3 As Integer = 0, W4 As Integer = 0, W5 As Integer = 0, W6 As Integer = 0
    Dim Y1 As Integer = 0, Y2 As Integer = 0, Y3 As Integer = 0, Y4 As Integer = 0, Y5 As Integer = 0, Y6 As Integer = 0

    ''' <summary>
    ''' InitializeComponent must run before any control on the form is used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are freed only on an explicit Dispose, never from the finalizer
            ' path.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally makes the base form release its own resources even if components.Dispose
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Dice10k_5DiceForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtName2 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblP6 As System.Windows.Forms.Label
    Friend WithEvents lblP5 As System.Windows.Forms.Label
    Friend WithEvents lblP4 As System.Windows.Forms.Label
    Friend WithEvents lblP3 As System.Windows.Forms.Label
    Friend WithEvents lblP2 As System.Windows.Forms.Label
    Friend WithEvents lblP1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents btnKeep As System.Windows.Forms.Button
    Friend WithEvents btnPass As System.Windows.Forms.Button
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents lblLostAmount As System.Windows.Forms.Label
    Friend WithEvents lblMatchDice As System.Windows.Forms.Label
    Friend WithEvents lblTotalScore As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    ''' <summary>
    ''' imgDice1 to imgDice5 and chkKeep1 to chkKeep5 pair up by number, one picture and one keep
    ''' box per die.
    ''' </summary>
    Friend WithEvents imgDice1 As System.Windows.Forms.PictureBox
    Friend WithEvents chkKeep1 As System.Windows.Forms.CheckBox
    Friend WithEvents imgDice5 As System.Windows.Forms.PictureBox
    Friend WithEvents imgDice4 As System.Windows.Forms.PictureBox
    Friend WithEvents imgDice3 As System.Windows.Forms.PictureBox
    Friend WithEvents imgDice2 As System.Windows.Forms.PictureBox
    Friend WithEvents chkKeep5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkKeep4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkKeep3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkKeep2 As System.Windows.Forms.CheckBox
    Friend WithEvents lblGuide As System.Windows.Forms.Label
    Friend WithEvents lblPlayersTurn As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Copyright As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents lblWinner As System.Windows.Forms.Label
    Friend WithEvents TisícToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents GameMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlayersMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SoundMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CashMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewGameMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OneMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TwoMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThreeMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FourMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FiveMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SixMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OffMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThousandMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HundredMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContentsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ResetMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DG2Help As System.Windows.Forms.HelpProvider
    Friend WithEvents lblGame As System.Windows.Forms.Label
    Friend WithEvents txtName1 As System.Windows.Forms.TextBox

    'concurrent variables

    Dim C1 As Decimal = My.Settings.D5Cash1
    ''' <summary>
    ''' These initializers, like the one for C1, read My.Settings once per form instance. They run
    ''' before InitializeComponent in New, so a settings change made later is not seen here until a
    ''' new form is created.
    ''' </summary>
    Dim C2 As Decimal = My.Settings.D5Cash2
    Dim C3 As Decimal = My.Settings.D5Cash3
    Dim C4 As Decimal = My.Settings.D5Cash4
    Dim C5 As Decimal = My.Settings.D5Cash5
    Dim C6 As Decimal = My.Settings.D5Cash6
    ''' <summary>
    ''' The stake is an Integer while the player balances C1 to C6 are Decimal. Arithmetic that
    ''' mixes them widens to Decimal, so fractional cash results are kept exactly.
    ''' </summary>
    Dim C As Integer = My.Settings.D5Cash
    ''' <summary>
    ''' Starting at 0 means buttons and number variables begin in their primary functions.
    ''' </summary>
    Dim ClickFlag As Integer = 0
    ''' <summary>
    ''' Turns are counted from 1, matching the numbered fields and controls, so play opens with the
    ''' first player.
    ''' </summary>
    Dim CurrentTurn As Integer = 1
    ''' <summary>
    ''' One value per die for the five dice. 0 is not a die face, so it marks a die with no value
    ''' yet.
    ''' </summary>
    Dim D1 As Integer = 0
    Dim D2 As Integer = 0
    Dim D3 As Integer = 0
    Dim D4 As Integer = 0
    Dim D5 As Integer = 0
    Dim DiceCount As Integer = 0
    Dim DiceMatched As Integer = 0
    ''' <summary>
    ''' The empty string means no dice values have been carried yet.
    ''' </summary>
    Dim DiceRolled As String = ""
    Dim G As Integer = My.Settings.D5GameNo
    Dim KeepFlag As Integer = 1
    ''' <summary>
    ''' The leading space lets this text be appended straight after another string without a
    ''' separator.
    ''' </summary>
    Dim L As String = " vede."
    Dim LA As Integer = 0
    Dim LastTurn As Integer = 0
    Dim MD As Integer = 0
    ''' <summary>
    ''' Cash won starts at 0 for every player on each new form.
    ''' </summary>
    Dim Out1 As Integer = 0
    Dim Out2 As Integer = 0
    Dim Out3 As Integer = 0
    Dim Out4 As Integer = 0
    Dim Out5 As Integer = 0
    Dim Out6 As Integer = 0
    ''' <summary>
    ''' Nothing here limits the stored player count. There are exactly six sets of name, score,
    ''' rank, cash and winner fields and controls, so a value outside 1 to 6 has no matching set.
    ''' </summary>
    Dim PlayerNumber As Integer = My.Settings.D5PlayerNo
    ''' <summary>
    ''' Ranks start at 1 for every player, so before any scoring all players share the same rank.
    ''' </summary>
    Dim R1 As Integer = 1
    Dim R2 As Integer = 1
    Dim R3 As Integer = 1
    Dim R4 As Integer = 1
    Dim R5 As Integer = 1
    Dim R6 As Integer = 1
    ''' <summary>
    ''' S1 to S6 start at 0, so no rank or skip is stored for any player when the form opens.
    ''' </summary>
    Dim S1 As Integer = 0
    Dim S2 As Integer = 0
    Dim S3 As Integer = 0
    Dim S4 As Integer = 0
    Dim S5 As Integer = 0
    Dim S6 As Integer = 0
    ''' <summary>
    ''' Sound always starts on for a new form. It is not taken from My.Settings the way the player
    ''' count, stake and game number are.
    ''' </summary>
    Dim Sound As Integer = 1
    Dim Store As Integer = 0
    ''' <summary>
    ''' This text has no leading space and forms a whole message by itself.
    ''' </summary>
    Dim T As String = "Nerozhodná hra."
    Dim TS As Integer = 0
    Dim Tie As Integer = 0
    ''' <summary>
    ''' The leading space has the same purpose as in L.
    ''' </summary>
    Dim W As String = " je vítěz!"
    ''' <summary>
    ''' Each W starts at 0, so every player counts as not yet a winner until one is set.
    ''' </summary>
    Dim W1 As Integer = 0
    Dim W2 As Integer = 0
    Dim W3 As Integer = 0
    Dim W4 As Integer = 0
    Dim W5 As Integer = 0
    Dim W6 As Integer = 0
    'C1-money of player 1
    'C2-money of player 2
    'C3-money of player 3
    'C4-money of player 4
    'C5-money of player 5
    'C6-money of player 6
    'C-number of cash you are playing for
    'ClickFlag-variable to hide secontary functions of Buttons and Number Variables-1=secondary functions 0=primary function
    'CurrentTurn-variable for Turn Order Loop
    'D1-used in calculating a six of a kind
    'D2-used in calculating a six of a kind
    'D3-used in calculating a six of a kind
    'D4-used in calculating a six of a kind
    'D5-used in calculating a six of a kind
    'DiceCount-used to calculating a three of a kind
    'DiceMatched-variable used to calculating matched dice on a roll
    'DiceRolled-string variable carrying the values of rolled die on through to the game
    'G-game number
    'KeepFlag-flag that makes sure you have one kept die to roll
    'L-used in the tally box
    'LA-valiable for calculating the matched scores
    'LastTurn-variable for last turn order
    'MD-Matched Dice Counter
    'Out1-Cash won in a roll
    'Out2-Cash won in a roll
    'Out3-Cash won in a roll
    'Out4-Cash won in a roll
    'Out5-Cash won in a roll
    'Out6-Cash won in a roll
    'PlayerNumber-Number of players playing the game
    'R#-Timer resets that will take over a declared skip.
    'S#-Storage for rank and skip.
    'Sound-turns the sound on or off in variable form
    'Store-stores a value before turning negative
    'T-Declaration variable for a tie
    'TS-variable used in calculating a tie
    'Tie-variable used in helping to calculate a tie
    'W-Declaration variable for a winner
    'W#-Winner variable, initialized at zero until a winner is found.

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if disposing the components throws, so
        ' the form's own resources are still released.
        Try
            ' components is Nothing when the designer added no components, so it is only disposed
            ' when it exists and disposing is True.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

' Holds the state of a six-dice game form, as one part of a partial class. Field initializers copy
' the player count, cash amounts and game number from application settings when each form instance
' is built, so later settings changes reach only new instances. All other fields start at fixed
' defaults, with the current turn starting at player 1.
Partial Public Class Dice10k_6DiceForm

#Region "Declarations"
    Private DiceRolled As String = ""
    Private PlayerNumber As Integer = My.Settings.D6PlayerNo 'Sets default number of Players
    Private C As Integer = My.Settings.D6Cash
    ''' <summary>
    ''' CDec turns each stored cash setting into a Decimal, so a setting that can't convert throws
    ''' while the form is being constructed.
    ''' </summary>
    Private C1 As Decimal = CDec(My.Settings.D6Cash1)
    Private C2 As Decimal = CDec(My.Settings.D6Cash2)
    Private C3 As Decimal = CDec(My.Settings.D6Cash3)
    Private C4 As Decimal = CDec(My.Settings.D6Cash4)
    Private C5 As Decimal = CDec(My.Settings.D6Cash5)
    Private C6 As Decimal = CDec(My.Settings.D6Cash6)
    Private TS As Integer = 0
    Private R1 As Integer = 1
    Private R2 As Integer = 1
    Private R3 As Integer = 1
    Private R4 As Integer = 1
    Private R5 As Integer = 1
    Private R6 As Integer = 1
    Private W1 As Integer = 0
    Private W2 As Integer = 0
    Private W3 As Integer = 0
    Private W4 As Integer = 0
    Private W5 As Integer = 0
    Private W6 As Integer = 0
    Private CurrentTurn As Integer = 1 'Sets the Starting Player as P1
    Private DiceCount As Integer = 0
    Private DiceMatched As Integer = 0
    Private Dice1 As Integer = 0
    Private Dice2 As Integer = 0
    Private Dice3 As Integer = 0
    Private Dice4 As Integer = 0
    Private Dice5 As Integer = 0
    Private Dice6 As Integer = 0
    ''' <summary>
    ''' CInt rounds a fractional setting to the nearest integer, with ties going to the even value.
    ''' </summary>
    Private G As Integer = CInt(My.Settings.D6GameNo)
    Private LastTurn As Integer = 0
    Private ClickFlag As Integer = 0
    Private LA As Integer = 0
    Private MD As Integer = 0
    Private Out1 As Integer = 0
    Private Out2 As Integer = 0
    Private Out3 As Integer = 0
    Private Out4 As Integer = 0
    Private Out5 As Integer = 0
    Private Out6 As Integer = 0
    Private KeepFlag As Integer = 1
    Private S1 As Integer = 0
    Private S2 As Integer = 0
    Private S3 As Integer = 0
    Private S4 As Integer = 0
    Private S5 As Integer = 0
    Private S6 As Integer = 0
    Private Sound As Integer = 1
    Private Store As Integer = 0
    Private Tie As Integer = 0
    Private Two3K As Boolean = False
    Private ThreeP As Boolean = False
    Private Strt As Boolean = False
    ''' <summary>
    ''' The first two Czech strings begin with a space so they can follow other text directly, while
    ''' the third is a full sentence.
    ''' </summary>
    Private L As String = " vede."
    Private W As String = " je vítěz!"
    Private T As String = "Nerozhodná hra."

#End Region

End Class

Partial Public Class Yatky_6DiceForm
    Inherits System.Windows.Forms.Form

    'BONUS
    Dim Bonus As Integer = 0

    'Proměnné

    Private C1 As Decimal = My.Settings.Y6Cash1
    ''' <summary>
    ''' Cash is held as Decimal, so adding and subtracting bets keeps exact decimal amounts without
    ''' floating-point rounding.
    ''' </summary>
    Private C2 As Decimal = My.Settings.Y6Cash2
    Private C3 As Decimal = My.Settings.Y6Cash3
    Private C4 As Decimal = My.Settings.Y6Cash4
    Private C5 As Decimal = My.Settings.Y6Cash5
    Private C6 As Decimal = My.Settings.Y6Cash6
    Private C As Integer = My.Settings.Y6Cash
    'Obsahuje hodnotu vsázky hráče (C1 pro hráče1, C2 pro hráče2)
    Private ClickFlag As Integer = 0
    'Kontroluje, zda je již tlačítko zmáčknuto, nastavuje podmínky
    Private CurrentTurn As Integer = 1
    'Hodnota je zvýšení o 1 každým kolem(v každé instanci máme jeden tah každého hráče)(!Měnit pro každou hru!)
    Private Dice1 As Integer = 0
    Private Dice2 As Integer = 0
    Private Dice3 As Integer = 0
    Private Dice4 As Integer = 0
    Private Dice5 As Integer = 0
    Private Dice6 As Integer = 0
    'Kontroluje, zda na kostce padla jakákoliv číslice(!Měnit pro každou hru!)
    Private DiceCount As Integer = 0
    'Zaznamenává, kolikrát bylo klepnuto na kostku(!Měnit pro každou hru!)
    Private DiceMatched As Integer = 0
    'Určuje, kolikrát se na kostkách stejná číslice opakuje
    Private DiceRolled As String = ""
    'Je přiřazen každé šestistěnné kostce, aby bylo možno vygenerovat náhodné číslo, obsažené v Timer3.tick
    Private DiceScore As Integer = 0
    'Obsahuje hodnotu všech hozených kostek
    Private G As Integer = My.Settings.Y6GameNo
    ''' <summary>
    ''' Date.Today is turned into text with the current culture when the form is created, not when
    ''' the game ends. A game that runs past midnight therefore keeps its starting date.
    ''' </summary>
    Private GameDate As String = Date.Today
    'Datum Hry(Duležité pro Highscore)
    Private Hand1 As Integer = 0
    Private Hand2 As Integer = 0
    Private Hand3 As Integer = 0
    Private Hand4 As Integer = 0
    Private Hand5 As Integer = 0
    Private Hand6 As Integer = 0
    Private HiScore As Integer = 0
    'Je docela důležitá, obsahuje v sobě uložený největší záloh
    Private Hname1 As String = ""
    Private Hname2 As String = ""
    Private Hname3 As String = ""
    Private Hname4 As String = ""
    Private Hname5 As String = ""
    Private Hname6 As String = ""
    'Jména hráčů
    Private Joker As Integer = 0
    Private KeepFlag As Integer = 1
    'Kontroluje, zda jsou rezervovány kostky pro další hod
    Private L As String = " vede."
    'Připojuje k proměnné Hname2 za jméno hráče, který v té chvíli vede
    Private L1 As Integer = 0
    Private L2 As Integer = 0 'Proměnné pro pozdější určování, který hráč vede v tabulce skóre, nejvíce obsahuje bodů
    Private L3 As Integer = 0
    Private L4 As Integer = 0
    Private L5 As Integer = 0
    Private L6 As Integer = 0
    Private L1P As Integer = 0
    Private L2P As Integer = 0
    Private L3K As Integer = 0
    Private L4K As Integer = 0
    Private LFH As Integer = 0
    Private LSS As Integer = 0
    Private LS As Integer = 0
    Private LCH As Integer = 0
    Private LY As Integer = 0
    Private LastTurn As Integer = 0
    'Díky této proměnné víme jestli je hra u konce
    Private Out1 As Integer = 0
    Private Out2 As Integer = 0
    Private Out3 As Integer = 0
    Private Out4 As Integer = 0
    Private Out5 As Integer = 0
    Private Out6 As Integer = 0
    ''' <summary>
    ''' The player count is read only once here. A change to Y6PlayerNo takes effect only in a newly
    ''' created form.
    ''' </summary>
    Private PlayerNumber As Integer = My.Settings.Y6PlayerNo
    'Zde je uložen přesný počet hráčů v této instanci(!Měnit pro každou hru!)
    Private R1 As Integer = 1
    'Při každé výherní kombinaci(dva ve třetím a třetí stejné) se vždy tato proměnná zvětší o 1, výnos se pak násobí touto proměnnou
    Private R2 As Integer = 1
    Private R3 As Integer = 1
    Private R4 As Integer = 1
    Private R5 As Integer = 1
    Private R6 As Integer = 1

    Private Roll As Integer = 0
    Private S1 As Integer = 0
    Private S2 As Integer = 0
    Private S3 As Integer = 0
    Private S4 As Integer = 0
    Private S5 As Integer = 0
    Private S6 As Integer = 0    'Proměnné pro převod stisknutých tlačítek do stavu že ne/pomocí kořene negace
    Private Score11 As Integer = 0
    Private Score12 As Integer = 0
    Private Score21 As Integer = 0
    Private Score22 As Integer = 0
    Private Score31 As Integer = 0
    Private Score32 As Integer = 0
    Private Score41 As Integer = 0
    Private Score42 As Integer = 0
    Private Score51 As Integer = 0
    Private Score52 As Integer = 0
    Private Score61 As Integer = 0
    Private Score62 As Integer = 0
    Private Sound As Integer = 1
    Private Store As Integer = 0
    'Proto aby neodcházel hráč do minusu, 25 až 75 tato proměnná zamezuje, tudíž pokud není dostatek na požadující vsázku peníze se pronásobí 0
    Private T As String = "Nerozhodná hra."
    'Výsledek nerozhodné hry
    Private TS As Integer = 0
    Private Tie As Integer = 0
    'Obsahuje nám úroveň, kdy nikdo nemá podmínky pro výhru

    Private W As String = " je vítěz!"
    'Příklad jak za Hname2 napsat "je vítěz!"
    Private W1 As Integer = 0
    Private W2 As Integer = 0 'Proměnné jsou určeny k výpočtu, zda nastala podmínka pro výhru
    Private W3 As Integer = 0
    Private W4 As Integer = 0
    Private W5 As Integer = 0
    Private W6 As Integer = 0

    Private Y1 As Integer = 0
    Private Y2 As Integer = 0
    Private Y3 As Integer = 0
    Private Y4 As Integer = 0
    Private Y5 As Integer = 0
    Private Y6 As Integer = 0

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Field initializers run before InitializeComponent, and that includes the reads from
    ''' My.Settings. The settings values are fixed once per form instance, so changing a setting
    ''' later does not update a form that is already open.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing a component throws, so
        ' the form's own resources are still released.
        Try
            ' components stays Nothing when the designer has created no components, which is why
            ' it is checked first.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

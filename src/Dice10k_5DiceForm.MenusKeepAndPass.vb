' Menu handlers and the keep/pass turn flow of the five-dice form. Go syncs the player-count and
' amount checkmarks with PlayerNumber and C and fills the cash labels from saved settings. The
' Store flag links the menus: Save sets it to 1, Reset sets it to 0, and Exit uses it to choose
' between saving silently and asking first. A turn passes between players through the enabled
' player label: ActivatePlayer enables exactly one label, and btnPass reads that label to choose
' which PlayerN routine to run. btnKeep adds the pending score and locks the matching dice, then
' AnalyzeCheckBoxes checks whether all five dice are now held.
Partial Public Class Dice10k_5DiceForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Restores the menu state from the current values. A PlayerNumber outside 1–6 leaves every
    ''' player checkmark cleared, and a C other than 1000 or 100 leaves the amount checkmarks as
    ''' they were.
    ''' </summary>
    Public Sub Go()
        ClearPlayerCheckmarks()
        If PlayerNumber = 1 Then
            SetPlayerNumber(1)
            OneMenu.Checked = True
        End If
        If PlayerNumber = 2 Then
            SetPlayerNumber(2)
            TwoMenu.Checked = True
        End If
        If PlayerNumber = 3 Then
            SetPlayerNumber(3)
            ThreeMenu.Checked = True
        End If
        If PlayerNumber = 4 Then
            SetPlayerNumber(4)
            FourMenu.Checked = True
        End If
        If PlayerNumber = 5 Then
            SetPlayerNumber(5)
            FiveMenu.Checked = True
        End If
        If PlayerNumber = 6 Then
            SetPlayerNumber(6)
            SixMenu.Checked = True
        End If
        If C = 1000 Then
            ThousandMenu.Checked = True
            HundredMenu.Checked = False
        End If
        If C = 100 Then
            ThousandMenu.Checked = False
            HundredMenu.Checked = True
        End If
        ' The cash labels come from the stored settings, not from C1–C6, so they show whatever was
        ' last saved.
        lblCash1.Text = My.Settings.D5Cash1
        lblCash2.Text = My.Settings.D5Cash2
        lblCash3.Text = My.Settings.D5Cash3
        lblCash4.Text = My.Settings.D5Cash4
        lblCash5.Text = My.Settings.D5Cash5
        lblCash6.Text = My.Settings.D5Cash6
        ' Focus goes to the first name box only when it is still empty.
        If txtName1.Text = "" Then txtName1.Focus()
    End Sub
    Private Sub NewGameMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewGameMenu.Click
        NewGame()
    End Sub
    Private Sub ResetMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetMenu.Click
        ' Dialog1 is reused with new texts. ShowDialog is modal, so DialogResult is read only
        ' after the user closes it.
        With Dialog1
            .Text = "Nastav znovu?"
            .Label1.Text = "Opravdu chceš vše nastavit znovu?"
            .ShowDialog()
            If .DialogResult = Windows.Forms.DialogResult.OK Then
                ' With Store back at 0, a later Exit asks before saving instead of saving
                ' silently. The settings are saved between the two ResetGame calls.
                Store = 0
                ResetGame()
                My.Settings.Save()
                ResetGame()
            End If
        End With
    End Sub
    Private Sub SaveMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveMenu.Click
        ' Store = 1 makes Exit save without asking.
        Store = 1
        SaveGame()
        My.Settings.Save()
    End Sub
    Public Sub ExitMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitMenu.Click
        ' Only the values 1 and 0 are handled. Any other Store value skips both the save and the
        ' prompt and goes straight to the sound and Close.
        If Store = 1 Then
            SaveGame()
            My.Settings.Save()
        End If
        If Store = 0 Then
            With Dialog1
                .Text = "Uložit hru?"
                .Label1.Text = "Chceš si uložit hru před zavřením?"
                .ShowDialog()
                ' Cancel discards the game and returns My.Settings to its defaults, and OK saves
                ' it. Any other result does neither.
                If .DialogResult = Windows.Forms.DialogResult.Cancel Then
                    ResetGame()
                    My.Settings.Reset()
                ElseIf .DialogResult = Windows.Forms.DialogResult.OK Then
                    SaveGame()
                    My.Settings.Save()
                End If
            End With
        End If
        If Sound = 1 Then
            ' Background mode returns at once, so Close is not held up by the sound.
            My.Computer.Audio.Play(My.Resources.goodbye, AudioPlayMode.Background)
        End If
        Me.Close()
    End Sub
    Private Sub OneMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OneMenu.Click
        ' Every player-count handler clears all checkmarks first, so only the chosen item stays
        ' checked.
        ClearPlayerCheckmarks()
        SetPlayerNumber(1)
        OneMenu.Checked = True
    End Sub
    Private Sub TwoMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TwoMenu.Click
        ClearPlayerCheckmarks()
        SetPlayerNumber(2)
        TwoMenu.Checked = True
    End Sub
    Private Sub ThreeMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThreeMenu.Click
        ClearPlayerCheckmarks()
        SetPlayerNumber(3)
        ThreeMenu.Checked = True
    End Sub
    Private Sub FourMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FourMenu.Click
        ClearPlayerCheckmarks()
        SetPlayerNumber(4)
        FourMenu.Checked = True
    End Sub
    Private Sub FiveMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FiveMenu.Click
        ClearPlayerCheckmarks()
        SetPlayerNumber(5)
        FiveMenu.Checked = True
    End Sub
    Private Sub SixMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SixMenu.Click
        ClearPlayerCheckmarks()
        SetPlayerNumber(6)
        SixMenu.Checked = True
    End Sub
    Private Sub OnMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnMenu.Click
        ' On and Off act as a pair: one is always checked opposite the other, and Sound mirrors
        ' the choice as 1 or 0.
        OnMenu.Checked = True
        OffMenu.Checked = False
        Sound = 1
    End Sub
    Private Sub OffMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OffMenu.Click
        OnMenu.Checked = False
        OffMenu.Checked = True
        Sound = 0
    End Sub
    Private Sub ThousandMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThousandMenu.Click
        ThousandMenu.Checked = True
        HundredMenu.Checked = False
        ' With the one-player item checked, C1 is set to 0 and its label is blanked. Otherwise all
        ' six amounts and labels are set to 1000, even for players not in the game. C is assigned
        ' last in either case.
        If OneMenu.Checked Then
            C1 = 0
            lblCash1.Text = ""
        Else
            C1 = 1000
            lblCash1.Text = C1
            C2 = 1000
            lblCash2.Text = C2
            C3 = 1000
            lblCash3.Text = C3
            C4 = 1000
            lblCash4.Text = C4
            C5 = 1000
            lblCash5.Text = C5
            C6 = 1000
            lblCash6.Text = C6
        End If
        C = 1000
    End Sub
    Private Sub HundredMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HundredMenu.Click
        ' Mirrors ThousandMenu_Click with 100. For example, with three players checked, C1 through
        ' C6 all become 100 and C becomes 100.
        ThousandMenu.Checked = False
        HundredMenu.Checked = True
        If OneMenu.Checked Then
            C1 = 0
            lblCash1.Text = ""
        Else
            C1 = 100
            lblCash1.Text = C1
            C2 = 100
            lblCash2.Text = C2
            C3 = 100
            lblCash3.Text = C3
            C4 = 100
            lblCash4.Text = C4
            C5 = 100
            lblCash5.Text = C5
            C6 = 100
            lblCash6.Text = C6
        End If
        C = 100
    End Sub
    Private Sub ContentsMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContentsMenu.Click
        ' Opens help through the HelpNamespace set on the DG2Help component.
        Help.ShowHelp(Me, DG2Help.HelpNamespace)
    End Sub
    Private Sub AboutMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutMenu.Click
        ' Show opens About without blocking, so the game form stays usable.
        About.Show()
    End Sub
    Public Sub ActivatePlayer(ByVal count As Integer)
        ' All six labels are disabled first so that exactly one ends up enabled. btnPass relies on
        ' this to find the current player. A count outside 1–6 leaves all of them disabled and the
        ' turn text unchanged.
        lblPlayer1.Enabled = False
        lblPlayer2.Enabled = False
        lblPlayer3.Enabled = False
        lblPlayer4.Enabled = False
        lblPlayer5.Enabled = False
        lblPlayer6.Enabled = False
        Select Case count
            Case 1
                lblPlayer1.Enabled = True
                lblPlayersTurn.Text = "Hraje " + lblPlayer1.Text + " - VRHNI KOSTKY."
            Case 2
                lblPlayer2.Enabled = True
                lblPlayersTurn.Text = "Hraje " + lblPlayer2.Text + " - VRHNI KOSTKY."
            Case 3
                lblPlayer3.Enabled = True
                lblPlayersTurn.Text = "Hraje " + lblPlayer3.Text + " - VRHNI KOSTKY."
            Case 4
                lblPlayer4.Enabled = True
                lblPlayersTurn.Text = "Hraje " + lblPlayer4.Text + " - VRHNI KOSTKY."
            Case 5
                lblPlayer5.Enabled = True
                lblPlayersTurn.Text = "Hraje " + lblPlayer5.Text + " - VRHNI KOSTKY."
            Case 6
                lblPlayer6.Enabled = True
                lblPlayersTurn.Text = "Hraje " + lblPlayer6.Text + " - VRHNI KOSTKY."
        End Select
    End Sub
    Private Sub AnalyzeCheckBoxes()
        ' Acts only when all five keep boxes are checked; otherwise nothing changes. In that case
        ' ClickFlag is 1 while InitImages runs, Roll is enabled again and KeepFlag is set.
        If chkKeep1.Checked = True Then
            If chkKeep2.Checked = True Then
                If chkKeep3.Checked = True Then
                    If chkKeep4.Checked = True Then
                        If chkKeep5.Checked = True Then
                            ClickFlag = 1
                            InitImages()
                            ClickFlag = 0
                            btnRoll.Enabled = True
                            KeepFlag = 1
                        End If
                    End If
                End If
            End If
        End If
    End Sub
    Private Sub btnKeep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeep.Click
        ' MD is added into TS and shown, then MD is cleared. Because of this, pressing Keep again
        ' before MD is refilled adds nothing.
        btnPass.Enabled = True
        If Sound = 1 Then
            My.Computer.Audio.Play(My.Resources.pop, AudioPlayMode.Background)
        End If
        TS = TS + MD
        lblTotalScore.Text = CStr(TS)
        lblMatchDice.Text = ""
        MD = 0
        ' ClickFlag stays 1 while the boxes are changed in code below and returns to 0 afterward.
        ' This is the same bracket AnalyzeCheckBoxes puts around InitImages.
        ClickFlag = 1
        Dim I As Integer
        Dim DN As Integer
        ' Boxes that are already checked are skipped. Each other die whose ReturnDiceNumber equals
        ' DiceMatched is checked and disabled so it can't be released. For example, with
        ' DiceMatched 3 and free dice showing 3,5,3,1,3, boxes 1, 3 and 5 become locked.
        For I = 1 To 5
            Select Case I
                Case 1
                    If Not chkKeep1.Checked Then
                        DN = ReturnDiceNumber(1)
                        If DN = DiceMatched Then
                            chkKeep1.Checked = True
                            chkKeep1.Enabled = False
                        End If
                    End If
                Case 2
                    If Not chkKeep2.Checked Then
                        DN = ReturnDiceNumber(2)
                        If DN = DiceMatched Then
                            chkKeep2.Checked = True
                            chkKeep2.Enabled = False
                        End If
                    End If
                Case 3
                    If Not chkKeep3.Checked Then
                        DN = ReturnDiceNumber(3)
                        If DN = DiceMatched Then
                            chkKeep3.Checked = True
                            chkKeep3.Enabled = False
                        End If
                    End If
                Case 4
                    If Not chkKeep4.Checked Then
                        DN = ReturnDiceNumber(4)
                        If DN = DiceMatched Then
                            chkKeep4.Checked = True
                            chkKeep4.Enabled = False
                        End If
                    End If
                Case 5
                    If Not chkKeep5.Checked Then
                        DN = ReturnDiceNumber(5)
                        If DN = DiceMatched Then
                            chkKeep5.Checked = True
                            chkKeep5.Enabled = False
                        End If
                    End If
            End Select
        Next
        ClickFlag = 0
        ' Keep stays disabled until other code enables it again.
        btnKeep.Enabled = False
        Call AnalyzeCheckBoxes()
        ' KeepFlag is set here whether or not AnalyzeCheckBoxes found all five boxes held.
        KeepFlag = 1
        lblPlayersTurn.Text = "VRHNI KOSTKY nebo PŘEDEJ."
    End Sub
    Private Sub btnPass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPass.Click
        Label1.Focus()
        ' A lost amount showing exactly "0" wipes the running total. The lost amount is then
        ' cleared in every case.
        If lblLostAmount.Text = "0" Then
            lblTotalScore.Text = "0"
            TS = 0
        End If
        lblLostAmount.Text = ""
        LA = 0
        btnRoll.Enabled = True
        btnPass.Enabled = False
        ' The first enabled label decides whose routine runs. If none of labels 1–5 is enabled,
        ' Player6 is called.
        If lblPlayer1.Enabled = True Then
            Player1()
        ElseIf lblPlayer2.Enabled = True Then
            Player2()
        ElseIf lblPlayer3.Enabled = True Then
            Player3()
        ElseIf lblPlayer4.Enabled = True Then
            Player4()
        ElseIf lblPlayer5.Enabled = True Then
            Player5()
        Else
            Player6()
        End If
        ' The end of the game is detected only by an exact match of the turn text that the player
        ' routine leaves behind.
        If lblPlayersTurn.Text = "Hra končí." Then
            EndGame()
        End If
    End Sub
End Class

' Menu handlers and the keep/pass turn flow of the six-dice form, all working on shared form
' fields. Go syncs the player-count and cash menu checks with PlayerNumber and C, and loads the
' cash labels from saved settings. The Store flag links the Reset, Save and Exit menus: 1 makes
' Exit save silently, 0 makes Exit ask first. btnKeep adds the matched score MD into the turn
' total TS, locks the scoring dice and calls AnalyzeCheckBoxes, which redraws the dice once all
' six are kept. btnPass finds the current player through the one enabled player label that
' ActivatePlayer leaves, hands scoring to that player's routine, then calls EndGame if the turn
' label reads the game-over text.
Partial Public Class Dice10k_6DiceForm
    Inherits System.Windows.Forms.Form

    Public Sub Go()
        ClearPlayerCheckmarks()
        ' Each branch re-applies PlayerNumber through SetPlayerNumber and checks the matching menu
        ' item; a PlayerNumber outside 1 to 6 matches no branch and leaves every player-count
        ' check cleared.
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
        'Initialize Cash menu checks
        If C = 1000 Then
            ' A C other than 1000 or 100 matches neither test and leaves both cash checks as they
            ' were.
            ThousandMenu.Checked = True
            HundredMenu.Checked = False
        End If
        If C = 100 Then
            ThousandMenu.Checked = False
            HundredMenu.Checked = True
        End If

        ' The cash labels come from the saved settings D6Cash1 to D6Cash6, not from C1 to C6, so
        ' they show the last saved amounts.
        lblCash1.Text = My.Settings.D6Cash1
        lblCash2.Text = My.Settings.D6Cash2
        lblCash3.Text = My.Settings.D6Cash3
        lblCash4.Text = My.Settings.D6Cash4
        lblCash5.Text = My.Settings.D6Cash5
        lblCash6.Text = My.Settings.D6Cash6

        ' Focus moves to the first name box only when it is still empty, so a loaded game keeps
        ' its default focus.
        If txtName1.Text = "" Then txtName1.Focus()
    End Sub

    Private Sub NewGameMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewGameMenu.Click
        NewGame()
    End Sub

    Private Sub ResetMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetMenu.Click
        ' The default Dialog1 instance is reused, so its caption and label text are overwritten on
        ' every use.
        Dim d As Dialog1 = My.Forms.Dialog1
        d.Text = "Nastav znovu?"
        d.Label1.Text = "Opravdu chceš vše nastavit znovu?"
        d.ShowDialog()
        If d.DialogResult = Windows.Forms.DialogResult.OK Then
            ' Setting Store to 0 also makes a later Exit ask before saving instead of saving
            ' silently.
            Store = 0   'Just a reset - clears the settings file
            ResetGame()
            My.Settings.Save()
            ResetGame() ' Get the application ready to play
        End If
        d = Nothing
    End Sub

    Private Sub SaveMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveMenu.Click
        ' Store = 1 makes ExitMenu_Click save again automatically on leaving, without asking.
        Store = 1
        SaveGame()
        My.Settings.Save()
    End Sub

    Private Sub ExitMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitMenu.Click
        ' Check to see if they want to save when they leave the game
        If Store = 1 Then
            SaveGame()
            My.Settings.Save()
        End If
        ' Neither branch changes Store, so at most one of the two blocks runs, and a Store other
        ' than 0 or 1 skips both.
        If Store = 0 Then ' If settings were reset, ask them if they want to save the reset settings
            Dim d As Dialog1 = My.Forms.Dialog1
            d.Text = "Uložit hru?"
            d.Label1.Text = "Chceš si uložit hru před zavřením?"
            d.ShowDialog()
            ' Cancel discards the game: ResetGame runs and My.Settings.Reset puts the settings
            ' back to their defaults. Any other result, such as closing the dialog, neither saves
            ' nor resets.
            If d.DialogResult = Windows.Forms.DialogResult.Cancel Then
                ResetGame()
                My.Settings.Reset()
            ElseIf d.DialogResult = Windows.Forms.DialogResult.OK Then
                SaveGame()
                My.Settings.Save()
            End If
            d = Nothing
        End If
        If Sound = 1 Then
            ' The sound plays in the background, so Close is not held up waiting for it.
            My.Computer.Audio.Play(My.Resources.goodbye, AudioPlayMode.Background)
        End If
        Me.Close()
    End Sub

    Private Sub OneMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OneMenu.Click
        ' Clearing every count check first leaves exactly one player-count item checked after each
        ' click.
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
        OnMenu.Checked = True
        OffMenu.Checked = False
        ' Sound is read by ExitMenu_Click and btnKeep_Click before they play a sound.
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
        ' With one player checked, cash play is off: C1 becomes 0 and its label is blanked.
        ' Otherwise all six players get 1000, whatever the player count.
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
        ' C records the chosen amount so that Go can restore the matching menu check.
        C = 1000
    End Sub

    Private Sub HundredMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HundredMenu.Click
        ThousandMenu.Checked = False
        HundredMenu.Checked = True
        ' Same rule as ThousandMenu_Click, but with 100: a single player gets no cash, otherwise
        ' all six slots are set to 100.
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
        Help.ShowHelp(Me, DG2Help.HelpNamespace)
    End Sub

    Private Sub AboutMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutMenu.Click
        About.Show()
    End Sub
    ''' <summary>
    ''' All six labels are disabled first, so exactly one is enabled for a count of 1 to 6.
    ''' btnPass_Click relies on that single enabled label to tell whose turn it is.
    ''' </summary>
    Public Sub ActivatePlayer(ByVal count As Integer)

        lblPlayer1.Enabled = False
        lblPlayer2.Enabled = False
        lblPlayer3.Enabled = False
        lblPlayer4.Enabled = False
        lblPlayer5.Enabled = False
        lblPlayer6.Enabled = False

        Select Case count
            Case 1
                lblPlayer1.Enabled = True
                lblPlayersTurn.Text = "Hraje " + lblPlayer1.Text + " - Vrhni kostky."
            Case 2
                lblPlayer2.Enabled = True
                lblPlayersTurn.Text = "Hraje " + lblPlayer2.Text + " - Vrhni kostky."
            Case 3
                lblPlayer3.Enabled = True
                lblPlayersTurn.Text = "Hraje " + lblPlayer3.Text + " - Vrhni kostky."
            Case 4
                lblPlayer4.Enabled = True
                lblPlayersTurn.Text = "Hraje " + lblPlayer4.Text + " - Vrhni kostky."
            Case 5
                lblPlayer5.Enabled = True
                lblPlayersTurn.Text = "Hraje " + lblPlayer5.Text + " - Vrhni kostky."
            Case 6
                lblPlayer6.Enabled = True
                lblPlayersTurn.Text = "Hraje " + lblPlayer6.Text + " - Vrhni kostky."
        End Select
    End Sub

    Private Sub AnalyzeCheckBoxes()
        ' This branch runs only when all six dice are kept. ClickFlag is raised around InitImages,
        ' as it is around the checkbox changes in btnKeep_Click. Roll is then re-enabled and
        ' KeepFlag set.
        If chkKeep1.Checked = True AndAlso chkKeep2.Checked = True AndAlso chkKeep3.Checked = True AndAlso _
            chkKeep4.Checked = True AndAlso chkKeep5.Checked = True AndAlso chkKeep6.Checked = True Then
            ClickFlag = 1
            InitImages()
            ClickFlag = 0
            btnRoll.Enabled = True
            KeepFlag = 1
        End If
    End Sub

    Private Sub btnKeep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeep.Click
        ' Move the dice that were matched into the dice that will be kept
        btnPass.Enabled = True
        If Sound = 1 Then
            My.Computer.Audio.Play(My.Resources.pop, AudioPlayMode.Background)
        End If
        ' The matched score joins the turn total, for example TS 350 plus MD 200 gives 550.
        TS = TS + MD
        lblTotalScore.Text = TS
        ClickFlag = 1
        ' When a straight, three pairs or two triples was matched, every die scores, so all six
        ' boxes are checked and locked without reading any faces.
        If Strt = True Or ThreeP = True Or Two3K = True Then
            chkKeep1.Checked = True
            chkKeep1.Enabled = False
            chkKeep2.Checked = True
            chkKeep2.Enabled = False
            chkKeep3.Checked = True
            chkKeep3.Enabled = False
            chkKeep4.Checked = True
            chkKeep4.Enabled = False
            chkKeep5.Checked = True
            chkKeep5.Enabled = False
            chkKeep6.Checked = True
            chkKeep6.Enabled = False
        Else
            ' Otherwise only dice not yet kept whose face from ReturnDiceNumber equals DiceMatched
            ' get locked. For example, with DiceMatched = 5, faces 5,2,5,5,1,3 and die 1 already
            ' kept, dice 3 and 4 are locked and the rest stay free.
            Dim PictureNumber As Integer
            For X As Integer = 1 To 6
                ' The Select only maps the index X to its checkbox; every case applies the same
                ' test.
                Select Case X
                    Case 1
                        If chkKeep1.Checked = False Then
                            PictureNumber = ReturnDiceNumber(1)
                            If PictureNumber = DiceMatched Then
                                chkKeep1.Checked = True
                                chkKeep1.Enabled = False
                            End If
                        End If
                    Case 2
                        If chkKeep2.Checked = False Then
                            PictureNumber = ReturnDiceNumber(2)
                            If PictureNumber = DiceMatched Then
                                chkKeep2.Checked = True
                                chkKeep2.Enabled = False
                            End If
                        End If
                    Case 3
                        If chkKeep3.Checked = False Then
                            PictureNumber = ReturnDiceNumber(3)
                            If PictureNumber = DiceMatched Then
                                chkKeep3.Checked = True
                                chkKeep3.Enabled = False
                            End If
                        End If
                    Case 4
                        If chkKeep4.Checked = False Then
                            PictureNumber = ReturnDiceNumber(4)
                            If PictureNumber = DiceMatched Then
                                chkKeep4.Checked = True
                                chkKeep4.Enabled = False
                            End If
                        End If
                    Case 5
                        If chkKeep5.Checked = False Then
                            PictureNumber = ReturnDiceNumber(5)
                            If PictureNumber = DiceMatched Then
                                chkKeep5.Checked = True
                                chkKeep5.Enabled = False
                            End If
                        End If
                    Case 6
                        If chkKeep6.Checked = False Then
                            PictureNumber = ReturnDiceNumber(6)
                            If PictureNumber = DiceMatched Then
                                chkKeep6.Checked = True
                                chkKeep6.Enabled = False
                            End If
                        End If
                End Select
            Next
        End If
        lblMatchDice.Text = ""
        ' MD is cleared so the same match cannot be added into TS a second time.
        MD = 0
        ClickFlag = 0
        btnKeep.Enabled = False
        ' This call comes after the locking, so the all-six check sees the final checkbox state.
        AnalyzeCheckBoxes()
        KeepFlag = 1
        lblPlayersTurn.Text = "Vrhni znovu nebo PŘEDEJ."
        ' The combination flags are cleared so that the next Keep goes back to matching faces one
        ' die at a time.
        Strt = False
        ThreeP = False
        Two3K = False
    End Sub

    Private Sub btnPass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPass.Click
        ' Focus is moved off the button onto Label1 before the turn changes.
        Label1.Focus()

        ' Reset the score boxes if needed
        If (lblLostAmount.Text = "0") Then
            ' When the lost-amount label reads exactly "0", both the displayed turn total and TS
            ' are wiped before the player routine runs.
            lblTotalScore.Text = "0"
            TS = 0
        End If

        ' Begin next player
        lblLostAmount.Text = ""
        ' The lost amount and its label are cleared, and Roll is re-enabled, for the next player.
        LA = 0
        btnRoll.Enabled = True
        btnPass.Enabled = False

        ' The player whose label is enabled is the one passing. Player6 is also the fallback
        ' whenever labels 1 to 5 are all disabled.
        If lblPlayer1.Enabled = True Then
            Player1() ' Handles score for player 1 only
        ElseIf lblPlayer2.Enabled = True Then
            Player2() ' Handles score for player 2 only
        ElseIf lblPlayer3.Enabled = True Then
            Player3() ' Handles score for player 3 only
        ElseIf lblPlayer4.Enabled = True Then
            Player4() ' Handles score for player 4 only
        ElseIf lblPlayer5.Enabled = True Then
            Player5() ' Handles score for player 5 only
        Else
            Player6() ' Handles score for player 6 only
        End If

        ' The game ends only when the player routine has left this exact turn text, so changing
        ' that wording needs the same change here.
        If lblPlayersTurn.Text = "Hra končí." Then
            EndGame()
        End If
    End Sub

End Class

Partial Public Class Dice10k_6DiceForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "


#End Region

    'Casino Games
    'Dice Game - 10,000

    ''' <summary>
    ''' Starts every seat at 1000 cash with empty names and six players. Roll is left disabled here
    ''' and is enabled again once player one's name box changes.
    ''' </summary>
    Public Sub ResetGame()

        'Resets the game to the beginning
        ThousandMenu.Enabled = True
        HundredMenu.Enabled = True
        OneMenu.Enabled = True
        TwoMenu.Enabled = True
        ThreeMenu.Enabled = True
        FourMenu.Enabled = True
        FiveMenu.Enabled = True
        SixMenu.Enabled = True

        ' Clearing a non-empty name box raises its TextChanged handler, which for player one
        ' enables Roll and writes a turn prompt. The later lines that blank lblPlayersTurn and
        ' disable Roll must stay after this.
        txtName1.Text = ""
        lblPlayer1.Text = ""
        lblCash1.ForeColor = Color.Green

        txtName2.Text = ""
        lblPlayer2.Text = ""
        lblCash2.ForeColor = Color.Green

        txtName3.Text = ""
        lblPlayer3.Text = ""
        lblCash3.ForeColor = Color.Green

        txtName4.Text = ""
        lblPlayer4.Text = ""
        lblCash4.ForeColor = Color.Green

        txtName5.Text = ""
        lblPlayer5.Text = ""
        lblCash5.ForeColor = Color.Green

        txtName6.Text = ""
        lblPlayer6.Text = ""
        lblCash6.ForeColor = Color.Green


        'Reset Cash amounts and score to beginning amounts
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

        ClearScores()

        'Set controls to beginning of game
        ResetTurn()

        'Zero out modifiers
        TS = 0
        MD = 0
        LA = 0
        G = 0
        lblGame.Text = G
        lblLostAmount.Text = ""
        lblWinner.Text = ""
        lblWinner.Visible = False
        lblPlayersTurn.Text = ""
        lblPlayersTurn.ForeColor = Color.Green
        ' Must come after ResetTurn, which enables Roll, or Roll would be usable before any name
        ' is typed.
        btnRoll.Enabled = False
        LastTurn = 0
        Tie = 0
        ' The Out flags are set back to 0 here, while TiedGame only ever sets them to 1.
        Out1 = 0
        Out2 = 0
        Out3 = 0
        Out4 = 0
        Out5 = 0
        Out6 = 0

        ClearPlayerCheckmarks()
        ' This runs after the cash labels are written, and for any count other than one it writes
        ' "1000" into lblCash1 again.
        SetPlayerNumber(6)
        SixMenu.Checked = True
        OnMenu.Checked = True
        OffMenu.Checked = False
        Sound = 1
    End Sub


    ''' <summary>
    ''' Clears this turn's MD, TS and LA values and their labels. It leaves Roll as the only usable
    ''' button, with Pass, Keep and all six keep boxes disabled.
    ''' </summary>
    Public Sub ResetTurn()
        'Resets the controls to the beginning of each turn
        InitImages()

        btnRoll.Enabled = True
        btnPass.Enabled = False
        btnKeep.Enabled = False
        lblMatchDice.Text = ""
        MD = 0
        lblTotalScore.Text = ""
        TS = 0
        lblLostAmount.Text = ""
        LA = 0
        chkKeep1.Enabled = False
        chkKeep2.Enabled = False
        chkKeep3.Enabled = False
        chkKeep4.Enabled = False
        chkKeep5.Enabled = False
        chkKeep6.Enabled = False
        KeepFlag = 1

    End Sub

    ''' <summary>
    ''' Gives the face held in the field for die column 1 to 6. A column outside 1 to 6, or a field
    ''' value outside 0 to 6, returns 0 because number starts at 0.
    ''' </summary>
    Private Function ReturnDiceNumber(ByVal dice_column As Integer) As Integer
        Dim number As Integer

        Select Case dice_column


            Case 1 ' Dice1
                Select Case Dice1
                    Case 0
                        number = 0
                    Case 1
                        number = 1
                    Case 2
                        number = 2
                    Case 3
                        number = 3
                    Case 4
                        number = 4
                    Case 5
                        number = 5
                    Case 6
                        number = 6
                End Select


            Case 2 ' Dice2
                Select Case Dice2
                    Case 0
                        number = 0
                    Case 1
                        number = 1
                    Case 2
                        number = 2
                    Case 3
                        number = 3
                    Case 4
                        number = 4
                    Case 5
                        number = 5
                    Case 6
                        number = 6
                End Select


            Case 3 ' Dice3
                Select Case Dice3
                    Case 0
                        number = 0
                    Case 1
                        number = 1
                    Case 2
                        number = 2
                    Case 3
                        number = 3
                    Case 4
                        number = 4
                    Case 5
                        number = 5
                    Case 6
                        number = 6
                End Select


            Case 4 ' Dice4
                Select Case Dice4
                    Case 0
                        number = 0
                    Case 1
                        number = 1
                    Case 2
                        number = 2
                    Case 3
                        number = 3
                    Case 4
                        number = 4
                    Case 5
                        number = 5
                    Case 6
                        number = 6
                End Select


            Case 5 ' Dice5
                Select Case Dice5
                    Case 0
                        number = 0
                    Case 1
                        number = 1
                    Case 2
                        number = 2
                    Case 3
                        number = 3
                    Case 4
                        number = 4
                    Case 5
                        number = 5
                    Case 6
                        number = 6
                End Select


            Case 6 ' Dice6
                Select Case Dice6
                    Case 0
                        number = 0
                    Case 1
                        number = 1
                    Case 2
                        number = 2
                    Case 3
                        number = 3
                    Case 4
                        number = 4
                    Case 5
                        number = 5
                    Case 6
                        number = 6
                End Select

        End Select

        Return number
    End Function
    Private Shared diceSeeded As Boolean = False
    Public Function RollDice() As Integer

        Dim RollNumber As Integer

        'Rolls one dice
        If Not diceSeeded Then Randomize() : diceSeeded = True
        ' Rnd returns a value in [0, 1), so 6 * Rnd() + 1 lies in [1, 7) and Int gives 1 to 6. For
        ' example, Rnd = 0.999 gives 6.994, which becomes 6.
        RollNumber = Int((6 * Rnd()) + 1)
        Return RollNumber

    End Function

    Public Sub SaveGame()
        'Saves Game info in the Settings for reopen
        My.Settings.D6GameNo = G
        My.Settings.D6PlayerNo = PlayerNumber
        My.Settings.D6Cash = C
        ' Cash is saved from the label text rather than from C1 to C6, so the saved value is
        ' whatever the label shows, including "" for a one-player game.
        My.Settings.D6Cash1 = lblCash1.Text
        My.Settings.D6Cash2 = lblCash2.Text
        My.Settings.D6Cash3 = lblCash3.Text
        My.Settings.D6Cash4 = lblCash4.Text
        My.Settings.D6Cash5 = lblCash5.Text
        My.Settings.D6Cash6 = lblCash6.Text
        My.Settings.D6Name1 = txtName1.Text
        My.Settings.D6Name2 = txtName2.Text
        My.Settings.D6Name3 = txtName3.Text
        My.Settings.D6Name4 = txtName4.Text
        My.Settings.D6Name5 = txtName5.Text
        My.Settings.D6Name6 = txtName6.Text
    End Sub

    ''' <summary>
    ''' Hides every control for seats 2 to 6, then shows seats 2 through count. Seat one is never
    ''' hidden here, and a count outside 1 to 6 leaves only seat one shown. C1 to C6 and cash labels
    ''' 2 to 6 are not changed.
    ''' </summary>
    Public Sub SetPlayerNumber(ByVal count As Integer)
        'Clears Player Name fields
        PlayerNumber = count

        'Clear and do not display Name textboxes
        lblP2.Visible = False
        txtName2.Visible = False
        lblP3.Visible = False
        txtName3.Visible = False
        lblP4.Visible = False
        txtName4.Visible = False
        lblP5.Visible = False
        txtName5.Visible = False
        lblP6.Visible = False
        txtName6.Visible = False


        'Clear and do not display the score fields
        lblPlayer2.Visible = False
        lblScore2.Visible = False


        lblPlayer3.Visible = False
        lblScore3.Visible = False


        lblPlayer4.Visible = False
        lblScore4.Visible = False


        lblPlayer5.Visible = False
        lblScore5.Visible = False


        lblPlayer6.Visible = False
        lblScore6.Visible = False


        'Clears Player Cash Amounts
        lblCash2.Visible = False
        lblRank2.Visible = False
        lblW2.Visible = False

        lblCash3.Visible = False
        lblRank3.Visible = False
        lblW3.Visible = False

        lblCash4.Visible = False
        lblRank4.Visible = False
        lblW4.Visible = False


        lblCash5.Visible = False
        lblRank5.Visible = False
        lblW5.Visible = False


        lblCash6.Visible = False
        lblRank6.Visible = False
        lblW6.Visible = False

        'Set Cash amounts to 1000
        If count <> 1 Then lblCash1.Text = "1000"

        Select Case count

            Case 1
                lblCash1.Text = "" 'Player1 amounts
            Case 2
                lblP2.Visible = True 'Show the Phrase Player
                txtName2.Visible = True 'Show Name text
                lblPlayer2.Visible = True 'Shows the players name in Score 
                lblScore2.Visible = True 'Show the score area for the player
                lblW2.Visible = True 'Show who is winner and losser
                lblCash2.Visible = True 'Show the Cash amounts
                lblRank2.Visible = True

            Case 3
                lblP2.Visible = True 'Show the Phrase Player
                txtName2.Visible = True 'Show Name text
                lblP3.Visible = True 'Show the Phrase Player
                txtName3.Visible = True 'Show Name text

                lblPlayer2.Visible = True 'Shows the players name in Score 
                lblScore2.Visible = True 'Show the score area for the player
                lblW2.Visible = True 'Show who is winner and losser

                lblPlayer3.Visible = True 'Shows the players name in Score 
                lblScore3.Visible = True 'Show the score area for the player
                lblW3.Visible = True 'Show who is winner and losser

                lblCash2.Visible = True 'Show the Cash amounts
                lblRank2.Visible = True 'Show the Cash amounts

                lblCash3.Visible = True 'Show the Cash amounts
                lblRank3.Visible = True 'Show the Cash amounts


            Case 4
                lblP2.Visible = True 'Show the Phrase Player
                txtName2.Visible = True 'Show Name text
                lblP3.Visible = True 'Show the Phrase Player
                txtName3.Visible = True 'Show Name text
                lblP4.Visible = True 'Show the Phrase Player
                txtName4.Visible = True 'Show Name text

                lblPlayer2.Visible = True 'Shows the players name in Score 
                lblScore2.Visible = True 'Show the score area for the player
                lblW2.Visible = True 'Show who is winner and losser

                lblPlayer3.Visible = True 'Shows the players name in Score 
                lblScore3.Visible = True 'Show the score area for the player
                lblW3.Visible = True 'Show who is winner and losser

                lblPlayer4.Visible = True 'Shows the players name in Score 
                lblScore4.Visible = True 'Show the score area for the player
                lblW4.Visible = True 'Show who is winner and losser

                lblCash2.Visible = True 'Show the Cash amounts
                lblRank2.Visible = True 'Show the Cash amounts

                lblCash3.Visible = True 'Show the Cash amounts
                lblRank3.Visible = True 'Show the Cash amounts

                lblCash4.Visible = True 'Show the Cash amounts
                lblRank4.Visible = True 'Show the Cash amounts

            Case 5
                lblP2.Visible = True 'Show the Phrase Player
                txtName2.Visible = True 'Show Name text
                lblP3.Visible = True 'Show the Phrase Player
                txtName3.Visible = True 'Show Name text
                lblP4.Visible = True 'Show the Phrase Player
                txtName4.Visible = True 'Show Name text
                lblP5.Visible = True 'Show the Phrase Player
                txtName5.Visible = True 'Show Name text

                lblPlayer2.Visible = True 'Shows the players name in Score 
                lblScore2.Visible = True 'Show the score area for the player
                lblW2.Visible = True 'Show who is winner and losser

                lblPlayer3.Visible = True 'Shows the players name in Score 
                lblScore3.Visible = True 'Show the score area for the player
                lblW3.Visible = True 'Show who is winner and losser

                lblPlayer4.Visible = True 'Shows the players name in Score 
                lblScore4.Visible = True 'Show the score area for the player
                lblW4.Visible = True 'Show who is winner and losser

                lblPlayer5.Visible = True 'Shows the players name in Score 
                lblScore5.Visible = True 'Show the score area for the player
                lblW5.Visible = True 'Show who is winner and losser

                lblCash2.Visible = True 'Show the Cash amounts
                lblRank2.Visible = True 'Show the Cash amounts

                lblCash3.Visible = True 'Show the Cash amounts
                lblRank3.Visible = True 'Show the Cash amounts

                lblCash4.Visible = True 'Show the Cash amounts
                lblRank4.Visible = True 'Show the Cash amounts

                lblCash5.Visible = True 'Show the Cash amounts
                lblRank5.Visible = True 'Show the Cash amounts

            Case 6
                lblP2.Visible = True 'Show the Phrase Player
                txtName2.Visible = True 'Show Name text
                lblP3.Visible = True 'Show the Phrase Player
                txtName3.Visible = True 'Show Name text
                lblP4.Visible = True 'Show the Phrase Player
                txtName4.Visible = True 'Show Name text
                lblP5.Visible = True 'Show the Phrase Player
                txtName5.Visible = True 'Show Name text
                lblP6.Visible = True 'Show the Phrase Player
                txtName6.Visible = True 'Show Name text

                lblPlayer2.Visible = True 'Shows the players name in Score 
                lblScore2.Visible = True 'Show the score area for the player
                lblW2.Visible = True 'Show who is winner and losser

                lblPlayer3.Visible = True 'Shows the players name in Score 
                lblScore3.Visible = True 'Show the score area for the player
                lblW3.Visible = True 'Show who is winner and losser

                lblPlayer4.Visible = True 'Shows the players name in Score 
                lblScore4.Visible = True 'Show the score area for the player
                lblW4.Visible = True 'Show who is winner and losser

                lblPlayer5.Visible = True 'Shows the players name in Score 
                lblScore5.Visible = True 'Show the score area for the player
                lblW5.Visible = True 'Show who is winner and losser

                lblPlayer6.Visible = True 'Shows the players name in Score 
                lblScore6.Visible = True 'Show the score area for the player
                lblW6.Visible = True 'Show who is winner and losser

                lblCash2.Visible = True 'Show the Cash amounts
                lblRank2.Visible = True 'Show the Cash amounts

                lblCash3.Visible = True 'Show the Cash amounts
                lblRank3.Visible = True 'Show the Cash amounts

                lblCash4.Visible = True 'Show the Cash amounts
                lblRank4.Visible = True 'Show the Cash amounts

                lblCash5.Visible = True 'Show the Cash amounts
                lblRank5.Visible = True 'Show the Cash amounts

                lblCash6.Visible = True 'Show the Cash amounts
                lblRank6.Visible = True 'Show the Cash amounts

        End Select

    End Sub
    ''' <summary>
    ''' Compares every pair of positions 1 to 6 in DiceRolled whatever DiceCount is, so DiceRolled
    ''' must hold at least six digit characters. Mid returns a string that is converted to Integer
    ''' implicitly, so a non-digit character throws InvalidCastException. DC1 counts matching pairs,
    ''' so any repeated face makes it above zero. Example: "123456" gives 0 and scores 1500;
    ''' "123345" gives 1.
    ''' </summary>
    Private Sub Straight()
        Dim A, B, C, D As Integer
        Dim DC1 As Integer

        'Format a Straight
        DC1 = 0
        For B = 1 To 6
            C = Mid(DiceRolled, B, 1)
            For A = B + 1 To 6
                D = Mid(DiceRolled, A, 1)
                If D = C Then
                    DC1 = DC1 + 1
                End If
            Next
        Next

        If DC1 = 0 Then
            'if there are no duplicates then it is a straight
            Strt = True
            MD = 1500
            lblMatchDice.Text = MD
            btnKeep.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Each pass counts a face from position B to the end only, so E reaches 2 at the position
    ''' where exactly one later die matches. Pass two skips F1's face and pass three skips both F1
    ''' and F2, so three different faces must each form a pair. Example: "112233" gives F1 = 1, F2 =
    ''' 2, F3 = 3 and MD = 1000.
    ''' </summary>
    Private Sub ThreePairs()
        Dim A, B, C, D, E1, E2, E3, F1, F2, F3 As Integer

        'Format for Three Pairs   
        E1 = 0
        E2 = 0
        E3 = 0
        For B = 1 To DiceCount
            E1 = 1
            D = Mid(DiceRolled, B, 1)
            For C = B + 1 To DiceCount
                A = Mid(DiceRolled, C, 1)
                If A = D Then
                    F1 = D
                    E1 = E1 + 1
                End If
            Next
            ' If no position gives exactly 2, the loop ends with the count from the last position,
            ' which is 1, so the final test fails.
            If E1 = 2 Then
                Exit For
            End If
        Next

        For B = 1 To DiceCount
            E2 = 1
            D = Mid(DiceRolled, B, 1)
            For C = B + 1 To DiceCount
                A = Mid(DiceRolled, C, 1)
                If A = D And A <> F1 Then
                    F2 = D
                    E2 = E2 + 1
                End If
            Next
            If E2 = 2 Then
                Exit For
            End If
        Next

        For B = 1 To DiceCount
            E3 = 1
            D = Mid(DiceRolled, B, 1)
            For C = B + 1 To DiceCount
                A = Mid(DiceRolled, C, 1)
                If A = D And A <> F1 And A <> F2 Then
                    F3 = D
                    E3 = E3 + 1
                End If
            Next
            If E3 = 2 Then
                Exit For
            End If
        Next

        ' ThreeP is set here and is not cleared when the test fails.
        If E1 = 2 And E2 = 2 And E3 = 2 Then
            ThreeP = True
            MD = 1000
            lblMatchDice.Text = MD
            btnKeep.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Uses the same scan as ThreePairs but looks for a count of 3 from position B onward, and the
    ''' second pass skips F1's face. A triple of ones scores 1000 and any other triple scores face
    ''' times 100. Example: "222555" gives 200 + 500 = 700; "111666" gives 1000 + 600 = 1600.
    ''' </summary>
    Private Sub Two3ofKind()
        Dim A, B, C, D3, D4, D1, E1, E2, F1, F2 As Integer


        F1 = 0
        F2 = 0
        'Format for Two of Kind
        For B = 1 To DiceCount
            E1 = 1
            D1 = Mid(DiceRolled, B, 1)
            For C = B + 1 To DiceCount
                A = Mid(DiceRolled, C, 1)
                If A = D1 Then
                    F1 = D1
                    E1 = E1 + 1
                End If
            Next
            ' If no position gives exactly 3, E1 ends as 1 from the last position and no score is
            ' set.
            If E1 = 3 Then
                Exit For
            End If
        Next

        For B = 1 To DiceCount
            E2 = 1
            D1 = Mid(DiceRolled, B, 1)

            For C = B + 1 To DiceCount
                A = Mid(DiceRolled, C, 1)
                If A = D1 And A <> F1 Then
                    F2 = D1
                    E2 = E2 + 1
                End If
            Next
            If E2 = 3 Then
                Exit For
            End If
        Next

        If E1 = 3 And E2 = 3 Then
            'Two Sets of Three Kind
            Select Case F1
                Case 1
                    D3 = 1000
                Case 2
                    D3 = 200
                Case 3
                    D3 = 300
                Case 4
                    D3 = 400
                Case 5
                    D3 = 500
                Case 6
                    D3 = 600
            End Select

            Select Case F2
                Case 1
                    D4 = 1000
                Case 2
                    D4 = 200
                Case 3
                    D4 = 300
                Case 4
                    D4 = 400
                Case 5
                    D4 = 500
                Case 6
                    D4 = 600
            End Select
            ' Two3K is set here and is not cleared when the test fails.
            Two3K = True
            MD = D3 + D4
            lblMatchDice.Text = MD
            btnKeep.Enabled = True
        End If

    End Sub


    ''' <summary>
    ''' Every seat below 10000, including one at zero, is flagged out, so only seats at or above
    ''' 10000 go on. For example, scores of 10300, 10300 and 9500 leave seats one and two. The flags
    ''' are set before ResetTurn and IncrementPlayerTie run.
    ''' </summary>
    Public Sub TiedGame()
        'Resets controls for tied scores
        Tie = Tie + 1
        lblWinner.Visible = True
        lblWinner.ForeColor = Color.Red
        lblWinner.Text = T

        'Knocks losing players out of game
        If S1 < 10000 Then Out1 = 1
        If S2 < 10000 Then Out2 = 1
        If S3 < 10000 Then Out3 = 1
        If S4 < 10000 Then Out4 = 1
        If S5 < 10000 Then Out5 = 1
        If S6 < 10000 Then Out6 = 1

        ResetTurn()
        IncrementPlayerTie()

    End Sub


    ''' <summary>
    ''' Any change to player one's name enables Roll and rewrites the turn prompt, including when
    ''' the box is emptied.
    ''' </summary>
    Public Sub txtName1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName1.TextChanged
        lblPlayer1.Text = txtName1.Text
        lblPlayersTurn.Text = "Hraje " + lblPlayer1.Text + " - Vrhni kostky."
        btnRoll.Enabled = True
    End Sub

    Public Sub txtName2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName2.TextChanged
        lblPlayer2.Text = txtName2.Text
    End Sub

    Public Sub txtName3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName3.TextChanged
        lblPlayer3.Text = txtName3.Text
    End Sub

    Public Sub txtName4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName4.TextChanged
        lblPlayer4.Text = txtName4.Text
    End Sub

    Public Sub txtName5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName5.TextChanged
        lblPlayer5.Text = txtName5.Text
    End Sub

    Public Sub txtName6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName6.TextChanged
        lblPlayer6.Text = txtName6.Text
    End Sub
    ''' <summary>
    ''' A seat is named only when its rank is 1 and every other rank is above 1. A shared first
    ''' place, or any rank of 0 (which includes an unused seat left at 0), names no one and leaves
    ''' lblWinner as it was. Example: ranks 2, 1, 3, 4, 5, 6 name seat two. At most one case can
    ''' match.
    ''' </summary>
    Public Sub Winner()
        'Decides the Overall game winner and displays it on the board

        Dim R As Integer

        R = 1
        Do While R <= 6
            Select Case R
                Case 1
                    If R1 = 1 And R2 > 1 And R3 > 1 And R4 > 1 And R5 > 1 And R6 > 1 Then
                        lblWinner.Visible = True
                        lblWinner.ForeColor = Color.Red
                        lblWinner.Text = lblPlayer1.Text + W
                    End If
                Case 2
                    If R1 > 1 And R2 = 1 And R3 > 1 And R4 > 1 And R5 > 1 And R6 > 1 Then
                        lblWinner.Visible = True
                        lblWinner.ForeColor = Color.Red
                        lblWinner.Text = lblPlayer2.Text + W
                    End If
                Case 3
                    If R1 > 1 And R2 > 1 And R3 = 1 And R4 > 1 And R5 > 1 And R6 > 1 Then
                        lblWinner.Visible = True
                        lblWinner.ForeColor = Color.Red
                        lblWinner.Text = lblPlayer3.Text + W
                    End If
                Case 4
                    If R1 > 1 And R2 > 1 And R3 > 1 And R4 = 1 And R5 > 1 And R6 > 1 Then
                        lblWinner.Visible = True
                        lblWinner.ForeColor = Color.Red
                        lblWinner.Text = lblPlayer4.Text + W
                    End If
                Case 5
                    If R1 > 1 And R2 > 1 And R3 > 1 And R4 > 1 And R5 = 1 And R6 > 1 Then
                        lblWinner.Visible = True
                        lblWinner.ForeColor = Color.Red
                        lblWinner.Text = lblPlayer5.Text + W
                    End If
                Case 6
                    If R1 > 1 And R2 > 1 And R3 > 1 And R4 > 1 And R5 > 1 And R6 = 1 Then
                        lblWinner.Visible = True
                        lblWinner.ForeColor = Color.Red
                        lblWinner.Text = lblPlayer6.Text + W
                    End If
            End Select
            R = R + 1
        Loop

        lblPlayersTurn.Text = "Hra končí."
        ' Cash runs whether or not a winner was shown.
        Cash()

    End Sub

End Class

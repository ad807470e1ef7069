' Runs the final-round logic of a dice game. Each handler for lblScore2 through lblScore6 fires
' when that label's text changes. It first calls Rank, then stops if lblPlayersTurn reads "Hra
' končí.". An S value reaching 10000 sets LastTurn to 1 and shows lblWinner, and only then do the
' handlers compare S1 to S6 by PlayerNumber and R2 to R6. That comparison sets Out flags, writes
' lblWinner or calls Winner or TiedGame. The Out1 to Out6 flags are shared, so each handler tests
' flags that the others set. NewGame clears LastTurn, Tie and every flag before play restarts.
Partial Public Class Dice10k_5DiceForm
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Rank is called before any early return, so it runs on every change to this label, even after
    ''' the game has ended or before LastTurn is set.
    ''' </summary>
    Public Sub lblScore2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblScore2.TextChanged
        Rank()

        ' Once lblPlayersTurn reads "Hra končí." the handler stops right after Rank, so later
        ' changes to the score text cannot call Winner or TiedGame again.
        If lblPlayersTurn.Text = "Hra končí." Then
            Return
        End If

        ' Reaching 10000 or more starts the final round. LastTurn stays 1 until NewGame resets it,
        ' so every later change on any score label goes on to the comparisons below.
        If S2 >= 10000 Then
            LastTurn = 1
            lblWinner.Visible = True
        End If

        ' Until some value reaches 10000, the handler ends here.
        If LastTurn <> 1 Then
            Return
        End If

        ' With two players the result is decided at once: S2 either differs from S1, which calls
        ' Winner, or equals it, which calls TiedGame. For example, S1 = 9800 and S2 = 10150 calls
        ' Winner.
        If PlayerNumber = 2 Then

            If S2 <> S1 Then
                Winner()
                Return

            End If

            If S2 = S1 Then
                TiedGame()
                Return
            End If
        End If

        ' With more than two players, R2 chooses the branch. When R2 is 1, Winner waits until Out3
        ' to Out6 are all 1. When R2 is above 1, Out2 is set and Winner needs S1 above S2 with
        ' those same flags.
        If PlayerNumber > 2 Then

            If R2 = 1 Then

                If S2 > S1 = True Then
                    Out1 = 1

                End If

                ' lblWinner gets lblPlayer2's text joined with L only when S2 is strictly above
                ' all five other values. A tie with any of them leaves the label unchanged.
                If S2 > S1 And S2 > S3 And S2 > S4 And S2 > S5 And S2 > S6 = True Then
                    lblWinner.Text = lblPlayer2.Text & L

                End If

                If S2 > S1 And Out3 = 1 And Out4 = 1 And Out5 = 1 And Out6 = 1 Then
                    Winner()
                    Return

                End If

                ' An equal S1 and S2 writes T into lblWinner and returns without calling TiedGame.
                If S2 = S1 = True Then
                    lblWinner.Text = T
                    Return

                End If

            End If

            If R2 > 1 Then
                Out2 = 1

                If S1 > S2 And Out3 = 1 And Out4 = 1 And Out5 = 1 And Out6 = 1 = True Then
                    Winner()
                End If

            End If

        End If
    End Sub


    Public Sub lblScore3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblScore3.TextChanged
        Rank()

        If lblPlayersTurn.Text = "Hra končí." Then
            Return
        End If

        If S3 >= 10000 Then
            LastTurn = 1
            lblWinner.Visible = True
        End If

        If LastTurn <> 1 Then
            Return
        End If

        If PlayerNumber = 3 Then

            ' With three players, three different values call Winner at once, for example 10200,
            ' 9900 and 8700. Otherwise at least two are equal, and the R3 branches choose between
            ' TiedGame and Winner.
            If S1 <> S2 And S1 <> S3 And S2 <> S3 = True Then
                Winner()
                Return
            End If

            If R3 = 1 Then

                ' When S3 ties S1 above S2, the lower one gets its Out flag before TiedGame. For
                ' example, S1 = S3 = 10050 and S2 = 9000 sets Out2.
                If S3 = S1 And S2 < S3 Then
                    Out2 = 1
                    TiedGame()
                    Return
                End If

                If S3 = S2 And S1 < S3 Then
                    Out1 = 1
                    TiedGame()
                    Return
                End If

                If S3 = S1 And S3 = S2 And S1 = S2 = True Then
                    TiedGame()
                    Return
                End If

                If S3 > S1 And S3 > S2 = True Then
                    Winner()
                    Return
                End If

            End If

            ' This branch is reached only when two values are equal. If S1 equals S2 it calls
            ' TiedGame, and any other pairing calls Winner.
            If R3 > 1 Then

                If S1 = S2 Then
                    Out3 = 1
                    TiedGame()
                    Return
                End If

                If S1 <> S2 Then
                    Winner()
                    Return
                End If

            End If
        End If

        ' With more than three players, an Out flag is set for each earlier value that S3 beats,
        ' and Winner waits for Out4 to Out6.
        If PlayerNumber > 3 Then

            If R3 = 1 Then

                If S3 > S1 Then
                    Out1 = 1

                End If

                If S3 > S2 Then
                    Out2 = 1
                End If

                If S3 > S1 And S3 > S2 And S3 > S4 And S3 > S5 And S3 > S6 = True Then
                    lblWinner.Text = lblPlayer3.Text & L

                End If

                If S3 > S1 And S3 > S2 And Out4 = 1 And Out5 = 1 And Out6 = 1 Then
                    Winner()
                    Return

                End If

                ' An equality with S1 or S2 only writes T into lblWinner. TiedGame is not called
                ' here.
                If S3 = S1 Or S3 = S2 = True Then
                    lblWinner.Text = T
                    Return

                End If

            End If

            ' Out3 is set first. Winner then runs only when S1 or S2 strictly leads the first
            ' three and Out4 to Out6 are all 1.
            If R3 > 1 Then
                Out3 = 1

                If S1 = S2 = True Then
                    Out3 = 1
                    lblWinner.Text = T
                    Return

                End If

                If S1 > S2 And S1 > S3 And Out4 = 1 And Out5 = 1 And Out6 = 1 = True Then
                    Winner()
                    Return

                End If

                If S2 > S1 And S2 > S3 And Out4 = 1 And Out5 = 1 And Out6 = 1 = True Then
                    Winner()

                End If

            End If

        End If
    End Sub


    Public Sub lblScore4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblScore4.TextChanged
        Rank()
        If lblPlayersTurn.Text = "Hra končí." Then
            Return
        End If

        If S4 >= 10000 Then
            LastTurn = 1
            lblWinner.Visible = True
        End If

        If LastTurn <> 1 Then
            Return
        End If

        If PlayerNumber = 4 Then

            ' With four players, Winner is called when all six pairs differ.
            If S1 <> S2 And S1 <> S3 And S1 <> S4 And S2 <> S3 And S2 <> S4 And S3 <> S4 = True Then
                Winner()
                Return
            End If

            ' Out flags are set for each of S1 to S3 below S4 before the tie check, so they stay
            ' set even when TiedGame follows. For example, S4 = S1 = 10100 and S2 = 9000 sets
            ' Out2, then TiedGame runs.
            If R4 = 1 Then

                If S4 > S1 Then
                    Out1 = 1
                End If

                If S4 > S2 Then
                    Out2 = 1
                End If

                If S4 > S3 Then
                    Out3 = 1

                End If

                If S4 = S1 Or S4 = S2 Or S4 = S3 Then
                    TiedGame()
                    Return

                End If

                If S4 > S1 And S4 > S2 And S4 > S3 Then
                    Winner()
                    Return

                End If

            End If

            If R4 > 1 Then

                ' Winner is called unless two of S1, S2 and S3 tie at the top. The tie checks below
                ' then find that pair.
                If Not ((S1 = S2 And S1 >= S3) Or (S1 = S3 And S1 >= S2) Or (S2 = S3 And S2 >= S1)) Then
                    Winner()
                    Return
                End If


                ' Each tie check also needs S4 below the tied pair. For example, S1 = S2 = 10300,
                ' S3 = 9500 and S4 = 9900 passes the check above and then matches this one, which
                ' sets Out4.
                If S1 = S2 And S4 < S1 Then
                    Out4 = 1
                    TiedGame()
                    Return
                End If

                If S1 = S3 And S4 < S1 Then
                    Out4 = 1
                    TiedGame()
                    Return
                End If

                If S2 = S3 And S4 < S2 = True Then
                    Out4 = 1
                    TiedGame()
                    Return
                End If

            End If
        End If

        ' With more than four players, an Out flag is set for each of S1 to S3 that S4 beats, and
        ' a strict lead over S1 to S3 calls Winner once Out5 and Out6 are 1.
        If PlayerNumber > 4 Then

            If R4 = 1 Then

                If S4 > S1 = True Then
                    Out1 = 1
                End If

                If S4 > S2 = True Then
                    Out2 = 1
                End If

                If S4 > S3 = True Then
                    Out3 = 1
                End If

                If S4 > S1 And S4 > S2 And S4 > S3 And S4 > S5 And S4 > S6 = True Then
                    lblWinner.Text = lblPlayer4.Text & L
                End If

                If S4 > S1 And S4 > S2 And S4 > S3 And Out5 = 1 And Out6 = 1 Then
                    Winner()
                    Return
                End If

                If S4 = S1 Or S4 = S2 Or S4 = S3 Then
                    lblWinner.Text = T
                    Return
                End If

            End If

            ' Out4 is set first. Winner then runs when any one of S1 to S3 strictly leads the
            ' first four and Out5 and Out6 are 1.
            If R4 > 1 Then
                Out4 = 1

                If S1 > S2 And S1 > S3 And S1 > S4 And Out5 = 1 And Out6 = 1 Then
                    Winner()
                    Return
                End If

                If S2 > S1 And S2 > S3 And S2 > S4 And Out5 = 1 And Out6 = 1 Then
                    Winner()
                    Return
                End If

                If S3 > S1 And S3 > S2 And S3 > S4 And Out5 = 1 And Out6 = 1 = True Then
                    Winner()

                End If

            End If

        End If
    End Sub

    Public Sub lblScore5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblScore5.TextChanged
        Rank()

        If lblPlayersTurn.Text = "Hra končí." Then
            Return
        End If

        If S5 >= 10000 Then
            LastTurn = 1
            lblWinner.Visible = True
        End If

        If LastTurn <> 1 Then
            Return
        End If

        If PlayerNumber = 5 Then

            ' With five players, Winner is called when all ten pairs differ.
            If S1 <> S2 And S1 <> S3 And S1 <> S4 And S1 <> S5 And S2 <> S3 And S2 <> S4 And S2 <> S5 And S3 <> S4 And S3 <> S5 And S4 <> S5 = True Then
                Winner()
                Return
            End If

            ' When R5 is 1, any equality with an earlier value goes to TiedGame before the win
            ' check is reached.
            If R5 = 1 Then

                If S5 = S1 Or S5 = S2 Or S5 = S3 Or S5 = S4 Then
                    TiedGame()
                    Return

                End If

                If S5 > S1 And S5 > S2 And S5 > S3 And S5 > S4 Then
                    Winner()
                    Return

                End If

            End If

            If R5 > 1 Then


                ' A tie among S1 to S4 calls TiedGame. Otherwise the next check calls Winner.
                If S1 = S2 Or S1 = S3 Or S1 = S4 Or S2 = S3 Or S2 = S4 Or S3 = S4 Then
                    TiedGame()
                    Return
                End If

                If S1 <> S2 Or S1 <> S3 Or S1 <> S4 Or S2 <> S3 Or S2 <> S4 Then
                    Winner()
                    Return
                End If

            End If
        End If


        ' With six players, this branch sets Out1 to Out4 for each value S5 beats, and Winner then
        ' waits only on Out6.
        If PlayerNumber > 5 Then

            If R5 = 1 Then

                If S5 > S1 = True Then
                    Out1 = 1
                End If

                If S5 > S2 = True Then
                    Out2 = 1
                End If

                If S5 > S3 = True Then
                    Out3 = 1
                End If

                If S5 > S4 = True Then
                    Out4 = 1
                End If

                If S5 > S1 And S5 > S2 And S5 > S3 And S5 > S4 And S5 > S6 = True Then
                    lblWinner.Text = lblPlayer5.Text & L
                End If

                If S5 > S1 And S5 > S2 And S5 > S3 And S5 > S4 And Out6 = 1 Then
                    Winner()
                    Return

                End If

                If S5 = S1 Or S5 = S2 Or S5 = S3 Or S5 = S4 Then
                    lblWinner.Text = T
                    Return
                End If
            End If

            ' Out5 is set first. Winner then runs for whichever of S1 to S4 strictly leads the
            ' first five, once Out6 is 1.
            If R5 > 1 Then
                Out5 = 1

                If S1 > S2 And S1 > S3 And S1 > S4 And S1 > S5 And Out6 = 1 Then
                    Winner()
                    Return
                End If

                If S2 > S1 And S2 > S3 And S2 > S4 And S2 > S5 And Out6 = 1 Then
                    Winner()
                    Return
                End If

                If S3 > S1 And S3 > S2 And S3 > S4 And S3 > S5 And Out6 = 1 Then
                    Winner()
                    Return
                End If

                If S4 > S1 And S4 > S2 And S4 > S3 And S4 > S5 And Out6 = 1 = True Then
                    Winner()
                End If

            End If

        End If
    End Sub

    Public Sub lblScore6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblScore6.TextChanged
        Rank()

        If lblPlayersTurn.Text = "Hra končí." Then
            Return
        End If

        If S6 >= 10000 Then
            LastTurn = 1
            lblWinner.Visible = True
        End If

        If LastTurn <> 1 Then
            Return
        End If

        ' With fewer than six players this handler stops after the LastTurn check.
        If PlayerNumber <> 6 Then
            Return
        End If

        ' Winner is called when all fifteen pairs of the six values differ.
        If S1 <> S2 And S1 <> S3 And S1 <> S4 And S1 <> S5 And S1 <> S6 _
            And S2 <> S3 And S2 <> S4 And S2 <> S5 And S2 <> S6 _
            And S3 <> S4 And S3 <> S5 And S3 <> S6 _
            And S4 <> S5 And S4 <> S6 And S5 <> S6 = True Then
            Winner()
            Return
        End If

        ' When R6 is 1, S6 above all five others wins at once. Otherwise an Out flag is set for
        ' each value below S6, and any equality writes T into lblWinner.
        If R6 = 1 Then
            If S6 > S1 And S6 > S2 And S6 > S3 And S6 > S4 And S6 > S5 Then
                Winner()
                Return
            End If

            If S6 > S1 Then
                Out1 = 1
            End If

            If S6 > S2 Then
                Out2 = 1
            End If

            If S6 > S3 Then
                Out3 = 1
            End If

            If S6 > S4 Then
                Out4 = 1
            End If

            If S6 > S5 Then
                Out5 = 1
            End If

            If S6 = S1 Or S6 = S2 Or S6 = S3 Or S6 = S4 Or S6 = S5 Then
                lblWinner.Text = T
                Return
            End If


        End If

        ' Out6 is set first. Winner is called for whichever of S1 to S5 is strictly highest among
        ' those five. A tie at the top calls nothing.
        If R6 > 1 Then
            Out6 = 1

            If S1 > S2 And S1 > S3 And S1 > S4 And S1 > S5 Then
                Winner()
                Return
            End If

            If S2 > S1 And S2 > S3 And S2 > S4 And S2 > S5 Then
                Winner()
                Return
            End If

            If S3 > S1 And S3 > S2 And S3 > S4 And S3 > S5 Then
                Winner()
                Return
            End If

            If S4 > S1 And S4 > S2 And S4 > S3 And S4 > S5 Then
                Winner()
                Return
            End If

            If S5 > S1 And S5 > S2 And S5 > S3 And S5 > S4 Then
                Winner()

            End If


        End If

    End Sub

    Public Sub NewGame()
        ' G goes up by one on each call and is shown in lblGame, so a second call takes it from 1
        ' to 2.
        G = G + 1
        lblGame.Text = CStr(G)
        lblWinner.Visible = False
        ' From the second game on, the eight menu items stay disabled.
        If G > 1 Then
            ThousandMenu.Enabled = False
            HundredMenu.Enabled = False
            OneMenu.Enabled = False
            TwoMenu.Enabled = False
            ThreeMenu.Enabled = False
            FourMenu.Enabled = False
            FiveMenu.Enabled = False
            SixMenu.Enabled = False
        End If
        ' LastTurn returns to 0 before the scores are cleared. Each clear can fire a TextChanged
        ' handler, and while LastTurn is 0 those handlers only call Rank.
        LastTurn = 0
        ClearScores()

        CurrentTurn = 1
        ' Tie and all Out flags return to 0 so that no outcome from the last game carries over.
        Tie = 0
        Out1 = 0
        Out2 = 0
        Out3 = 0
        Out4 = 0
        Out5 = 0
        Out6 = 0

        ' ActivatePlayer(1) and ResetTurn run last, after LastTurn, Tie and every Out flag are
        ' back at 0.
        ActivatePlayer(1)

        ResetTurn()
    End Sub

End Class

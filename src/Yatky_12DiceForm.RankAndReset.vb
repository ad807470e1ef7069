Partial Public Class Yatky_12DiceForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each player's rank is one plus the number of other players with a strictly higher score.
    ''' Tied players share the better rank, and the rank numbers after them are skipped. Example:
    ''' scores 50, 40, 40, 30, 20, 10 give ranks 1, 2, 2, 4, 5, 6, and six equal scores all give
    ''' rank 1.
    ''' </summary>
    Public Sub Rank()            'Rank the players hands (which players hands are highest, second highest...)

        ' The loop only sets the order in which the six cases run. Case k tries every way of
        ' picking k-1 opponents who score strictly higher, with the rest scoring the same or
        ' lower. Every player meets at least one condition, so R1 to R6 are all overwritten on
        ' each call and no rank from an earlier call remains. Cases run from 1 up to 6, so if more
        ' than one condition holds for a player, the rank set by the later case is kept.
        For S As Integer = 1 To 6
            ' Select Case S sends each pass of the loop into the one branch whose number equals S.
            ' With S running from 1 to 6, every branch runs exactly once per call, rank 1 first
            ' and rank 6 last. The method only reads S1 to S6 and writes R1 to R6 and the rank
            ' labels, so calling it again with unchanged scores shows the same ranks.
            Select Case S
                ' Rank 1 means no opponent scores higher. Several players get rank 1 when they
                ' share the top score.
                Case 1
                    ' And, not AndAlso, evaluates every comparison. With plain comparisons that
                    ' changes only the work done, not the result.
                    If S1 >= S2 And S1 >= S3 And S1 >= S4 And S1 >= S5 And S1 >= S6 Then
                        ' Ties at the top all pass here because the tests use >= rather than >.
                        ' Example: scores 50, 50, 30, 20, 10, 0 set R1 = 1 and, through the next
                        ' test, R2 = 1. Player 3 then has two players strictly above it, so case 3
                        ' gives it rank 3 and rank 2 is never used.
                        R1 = 1
                    End If
                    ' These tests are separate Ifs, not ElseIf, so every player tied for the top
                    ' is given rank 1, not just the first one checked.
                    If S2 >= S1 And S2 >= S3 And S2 >= S4 And S2 >= S5 And S2 >= S6 Then
                        ' A player with the sole highest score is the only one that passes its
                        ' test in this case. Example: scores 10, 60, 30, 20, 50, 40 make only this
                        ' test true, since S2 is at least every other score, so R2 = 1 and no
                        ' other R gets 1.
                        R2 = 1
                    End If
                    If S3 >= S1 And S3 >= S2 And S3 >= S4 And S3 >= S5 And S3 >= S6 Then
                        R3 = 1
                    End If
                    If S4 >= S1 And S4 >= S2 And S4 >= S3 And S4 >= S5 And S4 >= S6 Then
                        R4 = 1
                    End If
                    If S5 >= S1 And S5 >= S2 And S5 >= S3 And S5 >= S4 And S5 >= S6 Then
                        R5 = 1
                    End If
                    If S6 >= S1 And S6 >= S2 And S6 >= S3 And S6 >= S4 And S6 >= S5 Then
                        R6 = 1
                    End If
                ' Rank 2 means exactly one named opponent is strictly higher and the other four
                ' are equal or lower. There are five tests per player, one for each possible
                ' higher opponent.
                Case 2
                    ' Player 1's five tests differ only in which opponent sits in the strict <
                    ' comparison. At most one of them can hold for a given set of scores: the test
                    ' naming player 2 as higher needs S1 < S2, while every other test needs S1 >=
                    ' S2. Example: scores 40, 50, 30, 20, 10, 0 pass only this first test.
                    If S1 < S2 And S1 >= S3 And S1 >= S4 And S1 >= S5 And S1 >= S6 Then
                        R1 = 2
                    End If
                    ' A tie with another player does not count as that player being higher.
                    ' Example: scores 40, 40, 50, 10, 20, 30 pass this test, as S1 < S3 and S1 >=
                    ' S2 since both are 40. Player 2 passes its own test naming player 3, so
                    ' players 1 and 2 both get rank 2.
                    If S1 < S3 And S1 >= S2 And S1 >= S4 And S1 >= S5 And S1 >= S6 Then
                        R1 = 2
                    End If
                    If S1 < S4 And S1 >= S2 And S1 >= S3 And S1 >= S5 And S1 >= S6 Then
                        R1 = 2
                    End If
                    If S1 < S5 And S1 >= S2 And S1 >= S3 And S1 >= S4 And S1 >= S6 Then
                        R1 = 2
                    End If
                    If S1 < S6 And S1 >= S2 And S1 >= S3 And S1 >= S4 And S1 >= S5 Then
                        R1 = 2
                    End If

                    ' Player 2's block follows the same pattern, with the strict opponent running
                    ' through players 1, 3, 4, 5 and 6 in turn. Example: scores 50, 40, 40, 30,
                    ' 20, 10 pass this test, because S2 < S1 and S2 >= S3 as both are 40, so R2 =
                    ' 2.
                    If S2 < S1 And S2 >= S3 And S2 >= S4 And S2 >= S5 And S2 >= S6 Then
                        R2 = 2
                    End If
                    If S2 < S3 And S2 >= S1 And S2 >= S4 And S2 >= S5 And S2 >= S6 Then
                        R2 = 2
                    End If
                    If S2 < S4 And S2 >= S1 And S2 >= S3 And S2 >= S5 And S2 >= S6 Then
                        R2 = 2
                    End If
                    If S2 < S5 And S2 >= S1 And S2 >= S3 And S2 >= S4 And S2 >= S6 Then
                        R2 = 2
                    End If
                    If S2 < S6 And S2 >= S1 And S2 >= S3 And S2 >= S4 And S2 >= S5 Then
                        R2 = 2
                    End If

                    ' With the same scores 50, 40, 40, 30, 20, 10, player 3 passes here: S3 < S1,
                    ' S3 >= S2 as both are 40, and S3 is above players 4 to 6. That is how the tie
                    ' for second gives both players rank 2.
                    If S3 < S1 And S3 >= S2 And S3 >= S4 And S3 >= S5 And S3 >= S6 Then
                        R3 = 2
                    End If
                    If S3 < S2 And S3 >= S1 And S3 >= S4 And S3 >= S5 And S3 >= S6 Then
                        R3 = 2
                    End If
                    If S3 < S4 And S3 >= S1 And S3 >= S2 And S3 >= S5 And S3 >= S6 Then
                        R3 = 2
                    End If
                    If S3 < S5 And S3 >= S1 And S3 >= S2 And S3 >= S4 And S3 >= S6 Then
                        R3 = 2
                    End If
                    If S3 < S6 And S3 >= S1 And S3 >= S2 And S3 >= S4 And S3 >= S5 Then
                        R3 = 2
                    End If

                    ' Example: scores 50, 20, 10, 45, 5, 0 pass this test, as player 1 alone is
                    ' above player 4, so R4 = 2.
                    If S4 < S1 And S4 >= S2 And S4 >= S3 And S4 >= S5 And S4 >= S6 Then
                        R4 = 2
                    End If
                    If S4 < S2 And S4 >= S1 And S4 >= S3 And S4 >= S5 And S4 >= S6 Then
                        R4 = 2
                    End If
                    If S4 < S3 And S4 >= S1 And S4 >= S2 And S4 >= S5 And S4 >= S6 Then
                        R4 = 2
                    End If
                    If S4 < S5 And S4 >= S1 And S4 >= S2 And S4 >= S3 And S4 >= S6 Then
                        R4 = 2
                    End If
                    If S4 < S6 And S4 >= S1 And S4 >= S2 And S4 >= S3 And S4 >= S5 Then
                        R4 = 2
                    End If

                    If S5 < S1 And S5 >= S2 And S5 >= S3 And S5 >= S4 And S5 >= S6 Then
                        R5 = 2
                    End If
                    If S5 < S2 And S5 >= S1 And S5 >= S3 And S5 >= S4 And S5 >= S6 Then
                        R5 = 2
                    End If
                    If S5 < S3 And S5 >= S1 And S5 >= S2 And S5 >= S4 And S5 >= S6 Then
                        R5 = 2
                    End If
                    If S5 < S4 And S5 >= S1 And S5 >= S2 And S5 >= S3 And S5 >= S6 Then
                        R5 = 2
                    End If
                    ' Example: scores 0, 10, 20, 30, 40, 50 pass this test, as only player 6 is
                    ' above player 5, so R5 = 2 while player 6 gets rank 1 in case 1.
                    If S5 < S6 And S5 >= S1 And S5 >= S2 And S5 >= S3 And S5 >= S4 Then
                        R5 = 2
                    End If

                    ' Player 6's five tests name players 1 to 5 in turn as the single higher
                    ' opponent. Example: scores 70, 10, 20, 30, 40, 60 pass this first test, so R6
                    ' = 2.
                    If S6 < S1 And S6 >= S2 And S6 >= S3 And S6 >= S4 And S6 >= S5 Then
                        R6 = 2
                    End If
                    If S6 < S2 And S6 >= S1 And S6 >= S3 And S6 >= S4 And S6 >= S5 Then
                        R6 = 2
                    End If
                    If S6 < S3 And S6 >= S1 And S6 >= S2 And S6 >= S4 And S6 >= S5 Then
                        R6 = 2
                    End If
                    If S6 < S4 And S6 >= S1 And S6 >= S2 And S6 >= S3 And S6 >= S5 Then
                        R6 = 2
                    End If
                    If S6 < S5 And S6 >= S1 And S6 >= S2 And S6 >= S3 And S6 >= S4 Then
                        R6 = 2
                    End If
                ' Rank 3 means two opponents are strictly higher. Five opponents give ten possible
                ' pairs, hence ten tests per player. Example: scores 30, 50, 40, 10, 20, 10 give
                ' player 1 rank 3 through the pair of players 2 and 3.
                Case 3
                    ' Player 1's ten tests take the pairs of strictly higher opponents in the
                    ' order (2,3), (2,4), (2,5), (2,6), (3,4), (3,5), (3,6), (4,5), (4,6), (5,6).
                    ' The three opponents outside the pair go in >= comparisons. A pair fixes
                    ' exactly which opponents are higher, so at most one of these ten can hold for
                    ' a given set of scores.
                    If S1 < S2 And S1 < S3 And S1 >= S4 And S1 >= S5 And S1 >= S6 Then
                        R1 = 3
                    End If
                    If S1 < S2 And S1 < S4 And S1 >= S3 And S1 >= S5 And S1 >= S6 Then
                        R1 = 3
                    End If
                    If S1 < S2 And S1 < S5 And S1 >= S3 And S1 >= S4 And S1 >= S6 Then
                        R1 = 3
                    End If
                    If S1 < S2 And S1 < S6 And S1 >= S3 And S1 >= S4 And S1 >= S5 Then
                        R1 = 3
                    End If
                    If S1 < S3 And S1 < S4 And S1 >= S2 And S1 >= S5 And S1 >= S6 Then
                        R1 = 3
                    End If
                    If S1 < S3 And S1 < S5 And S1 >= S2 And S1 >= S4 And S1 >= S6 Then
                        R1 = 3
                    End If
                    If S1 < S3 And S1 < S6 And S1 >= S2 And S1 >= S4 And S1 >= S5 Then
                        R1 = 3
                    End If
                    ' Example: scores 20, 10, 15, 30, 25, 5 pass only this test, through the pair
                    ' of players 4 and 5. S1 is below 30 and 25 and at least 10, 15 and 5, so R1 =
                    ' 3.
                    If S1 < S4 And S1 < S5 And S1 >= S2 And S1 >= S3 And S1 >= S6 Then
                        R1 = 3
                    End If
                    If S1 < S4 And S1 < S6 And S1 >= S2 And S1 >= S3 And S1 >= S5 Then
                        R1 = 3
                    End If
                    If S1 < S5 And S1 < S6 And S1 >= S2 And S1 >= S3 And S1 >= S4 Then
                        R1 = 3
                    End If

                    ' Player 2 uses the same ten pairs, drawn from players 1, 3, 4, 5 and 6.
                    ' Example: scores 50, 30, 40, 30, 10, 0 pass this test, since S2 is below 50
                    ' and 40 and S2 >= S4 as both are 30. Player 4 reaches rank 3 the same way and
                    ' player 5 then gets rank 5, giving ranks 1, 3, 2, 3, 5, 6.
                    If S2 < S1 And S2 < S3 And S2 >= S4 And S2 >= S5 And S2 >= S6 Then
                        R2 = 3
                    End If
                    If S2 < S1 And S2 < S4 And S2 >= S3 And S2 >= S5 And S2 >= S6 Then
                        R2 = 3
                    End If
                    If S2 < S1 And S2 < S5 And S2 >= S3 And S2 >= S4 And S2 >= S6 Then
                        R2 = 3
                    End If
                    If S2 < S1 And S2 < S6 And S2 >= S3 And S2 >= S4 And S2 >= S5 Then
                        R2 = 3
                    End If
                    If S2 < S3 And S2 < S4 And S2 >= S1 And S2 >= S5 And S2 >= S6 Then
                        R2 = 3
                    End If
                    If S2 < S3 And S2 < S5 And S2 >= S1 And S2 >= S4 And S2 >= S6 Then
                        R2 = 3
                    End If
                    If S2 < S3 And S2 < S6 And S2 >= S1 And S2 >= S4 And S2 >= S5 Then
                        R2 = 3
                    End If
                    If S2 < S4 And S2 < S5 And S2 >= S1 And S2 >= S3 And S2 >= S6 Then
                        R2 = 3
                    End If
                    If S2 < S4 And S2 < S6 And S2 >= S1 And S2 >= S3 And S2 >= S5 Then
                        R2 = 3
                    End If
                    If S2 < S5 And S2 < S6 And S2 >= S1 And S2 >= S3 And S2 >= S4 Then
                        R2 = 3
                    End If

                    ' Example: scores 60, 55, 50, 10, 20, 30 pass this test, as players 1 and 2
                    ' are the only ones above player 3, so R3 = 3.
                    If S3 < S1 And S3 < S2 And S3 >= S4 And S3 >= S5 And S3 >= S6 Then
                        R3 = 3
                    End If
                    If S3 < S1 And S3 < S4 And S3 >= S2 And S3 >= S5 And S3 >= S6 Then
                        R3 = 3
                    End If
                    If S3 < S1 And S3 < S5 And S3 >= S2 And S3 >= S4 And S3 >= S6 Then
                        R3 = 3
                    End If
                    If S3 < S1 And S3 < S6 And S3 >= S2 And S3 >= S4 And S3 >= S5 Then
                        R3 = 3
                    End If
                    If S3 < S2 And S3 < S4 And S3 >= S1 And S3 >= S5 And S3 >= S6 Then
                        R3 = 3
                    End If
                    If S3 < S2 And S3 < S5 And S3 >= S1 And S3 >= S4 And S3 >= S6 Then
                        R3 = 3
                    End If
                    If S3 < S2 And S3 < S6 And S3 >= S1 And S3 >= S4 And S3 >= S5 Then
                        R3 = 3
                    End If
                    If S3 < S4 And S3 < S5 And S3 >= S1 And S3 >= S2 And S3 >= S6 Then
                        R3 = 3
                    End If
                    If S3 < S4 And S3 < S6 And S3 >= S1 And S3 >= S2 And S3 >= S5 Then
                        R3 = 3
                    End If
                    If S3 < S5 And S3 < S6 And S3 >= S1 And S3 >= S2 And S3 >= S4 Then
                        R3 = 3
                    End If

                    If S4 < S1 And S4 < S2 And S4 >= S3 And S4 >= S5 And S4 >= S6 Then
                        R4 = 3
                    End If
                    ' With the scores 50, 30, 40, 30, 10, 0 from player 2's example, player 4
                    ' passes this test. S4 is below S1 and S3, S4 >= S2 because both are 30, and
                    ' S4 is above players 5 and 6.
                    If S4 < S1 And S4 < S3 And S4 >= S2 And S4 >= S5 And S4 >= S6 Then
                        R4 = 3
                    End If
                    If S4 < S1 And S4 < S5 And S4 >= S2 And S4 >= S3 And S4 >= S6 Then
                        R4 = 3
                    End If
                    If S4 < S1 And S4 < S6 And S4 >= S2 And S4 >= S3 And S4 >= S5 Then
                        R4 = 3
                    End If
                    If S4 < S2 And S4 < S3 And S4 >= S1 And S4 >= S5 And S4 >= S6 Then
                        R4 = 3
                    End If
                    If S4 < S2 And S4 < S5 And S4 >= S1 And S4 >= S3 And S4 >= S6 Then
                        R4 = 3
                    End If
                    If S4 < S2 And S4 < S6 And S4 >= S1 And S4 >= S3 And S4 >= S5 Then
                        R4 = 3
                    End If
                    If S4 < S3 And S4 < S5 And S4 >= S1 And S4 >= S2 And S4 >= S6 Then
                        R4 = 3
                    End If
                    If S4 < S3 And S4 < S6 And S4 >= S1 And S4 >= S2 And S4 >= S5 Then
                        R4 = 3
                    End If
                    If S4 < S5 And S4 < S6 And S4 >= S1 And S4 >= S2 And S4 >= S3 Then
                        R4 = 3
                    End If

                    ' Example: scores 50, 40, 20, 10, 30, 15 pass this test, as only players 1 and
                    ' 2 are above player 5, so R5 = 3.
                    If S5 < S1 And S5 < S2 And S5 >= S3 And S5 >= S4 And S5 >= S6 Then
                        R5 = 3
                    End If
                    If S5 < S1 And S5 < S3 And S5 >= S2 And S5 >= S4 And S5 >= S6 Then
                        R5 = 3
                    End If
                    If S5 < S1 And S5 < S4 And S5 >= S2 And S5 >= S3 And S5 >= S6 Then
                        R5 = 3
                    End If
                    If S5 < S1 And S5 < S6 And S5 >= S2 And S5 >= S3 And S5 >= S4 Then
                        R5 = 3
                    End If
                    If S5 < S2 And S5 < S3 And S5 >= S1 And S5 >= S4 And S5 >= S6 Then
                        R5 = 3
                    End If
                    If S5 < S2 And S5 < S4 And S5 >= S1 And S5 >= S3 And S5 >= S6 Then
                        R5 = 3
                    End If
                    If S5 < S2 And S5 < S6 And S5 >= S1 And S5 >= S3 And S5 >= S4 Then
                        R5 = 3
                    End If
                    If S5 < S3 And S5 < S4 And S5 >= S1 And S5 >= S2 And S5 >= S6 Then
                        R5 = 3
                    End If
                    If S5 < S3 And S5 < S6 And S5 >= S1 And S5 >= S2 And S5 >= S5 Then
                        R5 = 3
                    End If
                    If S5 < S4 And S5 < S6 And S5 >= S1 And S5 >= S2 And S5 >= S3 Then
                        R5 = 3
                    End If

                    ' Example: scores 50, 40, 30, 20, 10, 35 pass this test, as only players 1 and
                    ' 2 are above player 6, so R6 = 3.
                    If S6 < S1 And S6 < S2 And S6 >= S3 And S6 >= S4 And S6 >= S5 Then
                        R6 = 3
                    End If
                    If S6 < S1 And S6 < S3 And S6 >= S2 And S6 >= S4 And S6 >= S5 Then
                        R6 = 3
                    End If
                    If S6 < S1 And S6 < S4 And S6 >= S2 And S6 >= S3 And S6 >= S5 Then
                        R6 = 3
                    End If
                    If S6 < S1 And S6 < S5 And S6 >= S2 And S6 >= S3 And S6 >= S4 Then
                        R6 = 3
                    End If
                    If S6 < S2 And S6 < S3 And S6 >= S1 And S6 >= S4 And S6 >= S5 Then
                        R6 = 3
                    End If
                    If S6 < S2 And S6 < S4 And S6 >= S1 And S6 >= S3 And S6 >= S5 Then
                        R6 = 3
                    End If
                    If S6 < S2 And S6 < S5 And S6 >= S1 And S6 >= S3 And S6 >= S4 Then
                        R6 = 3
                    End If
                    If S6 < S3 And S6 < S4 And S6 >= S1 And S6 >= S2 And S6 >= S5 Then
                        R6 = 3
                    End If
                    If S6 < S3 And S6 < S5 And S6 >= S1 And S6 >= S2 And S6 >= S4 Then
                        R6 = 3
                    End If
                    If S6 < S4 And S6 < S5 And S6 >= S1 And S6 >= S2 And S6 >= S3 Then
                        R6 = 3
                    End If
                ' Rank 4 means three opponents are strictly higher. There are ten ways to choose
                ' three out of five.
                Case 4
                    ' Player 1's ten tests put three opponents in strict < comparisons and the
                    ' remaining two in >=. They take the groups of three in the order (2,3,4),
                    ' (2,3,5), (2,3,6), (2,4,5), (2,4,6), (2,5,6), (3,4,5), (3,4,6), (3,5,6),
                    ' (4,5,6). As in case 3, a group fixes which opponents are higher, so at most
                    ' one of these ten holds. Example: scores 20, 30, 40, 50, 10, 5 pass this
                    ' first test, so R1 = 4.
                    If S1 < S2 And S1 < S3 And S1 < S4 And S1 >= S5 And S1 >= S6 Then
                        R1 = 4
                    End If
                    If S1 < S2 And S1 < S3 And S1 < S5 And S1 >= S4 And S1 >= S6 Then
                        R1 = 4
                    End If
                    If S1 < S2 And S1 < S3 And S1 < S6 And S1 >= S4 And S1 >= S5 Then
                        R1 = 4
                    End If
                    If S1 < S2 And S1 < S4 And S1 < S5 And S1 >= S3 And S1 >= S6 Then
                        R1 = 4
                    End If
                    If S1 < S2 And S1 < S4 And S1 < S6 And S1 >= S3 And S1 >= S5 Then
                        R1 = 4
                    End If
                    If S1 < S2 And S1 < S5 And S1 < S6 And S1 >= S3 And S1 >= S4 Then
                        R1 = 4
                    End If
                    If S1 < S3 And S1 < S4 And S1 < S5 And S1 >= S2 And S1 >= S6 Then
                        R1 = 4
                    End If
                    If S1 < S3 And S1 < S4 And S1 < S6 And S1 >= S2 And S1 >= S5 Then
                        R1 = 4
                    End If
                    If S1 < S3 And S1 < S5 And S1 < S6 And S1 >= S2 And S1 >= S4 Then
                        R1 = 4
                    End If
                    If S1 < S4 And S1 < S5 And S1 < S6 And S1 >= S2 And S1 >= S3 Then
                        R1 = 4
                    End If

                    ' Example: scores 60, 20, 50, 40, 10, 15 pass this first test for player 2, as
                    ' players 1, 3 and 4 are above it and players 5 and 6 are not.
                    If S2 < S1 And S2 < S3 And S2 < S4 And S2 >= S5 And S2 >= S6 Then
                        R2 = 4
                    End If
                    If S2 < S1 And S2 < S3 And S2 < S5 And S2 >= S4 And S2 >= S6 Then
                        R2 = 4
                    End If
                    If S2 < S1 And S2 < S3 And S2 < S6 And S2 >= S4 And S2 >= S5 Then
                        R2 = 4
                    End If
                    If S2 < S1 And S2 < S4 And S2 < S5 And S2 >= S3 And S2 >= S6 Then
                        R2 = 4
                    End If
                    If S2 < S1 And S2 < S4 And S2 < S6 And S2 >= S3 And S2 >= S5 Then
                        R2 = 4
                    End If
                    If S2 < S1 And S2 < S5 And S2 < S6 And S2 >= S3 And S2 >= S4 Then
                        R2 = 4
                    End If
                    If S2 < S3 And S2 < S4 And S2 < S5 And S2 >= S1 And S2 >= S6 Then
                        R2 = 4
                    End If
                    If S2 < S3 And S2 < S4 And S2 < S6 And S2 >= S1 And S2 >= S5 Then
                        R2 = 4
                    End If
                    If S2 < S3 And S2 < S5 And S2 < S6 And S2 >= S1 And S2 >= S4 Then
                        R2 = 4
                    End If
                    If S2 < S4 And S2 < S5 And S2 < S6 And S2 >= S1 And S2 >= S3 Then
                        R2 = 4
                    End If

                    ' Example: scores 60, 50, 20, 40, 10, 5 pass this test, as players 1, 2 and 4
                    ' are above player 3, so R3 = 4.
                    If S3 < S1 And S3 < S2 And S3 < S4 And S3 >= S5 And S3 >= S6 Then
                        R3 = 4
                    End If
                    If S3 < S1 And S3 < S2 And S3 < S5 And S3 >= S4 And S3 >= S6 Then
                        R3 = 4
                    End If
                    If S3 < S1 And S3 < S2 And S3 < S6 And S3 >= S4 And S3 >= S5 Then
                        R3 = 4
                    End If
                    If S3 < S1 And S3 < S4 And S3 < S5 And S3 >= S2 And S3 >= S6 Then
                        R3 = 4
                    End If
                    If S3 < S1 And S3 < S4 And S3 < S6 And S3 >= S2 And S3 >= S5 Then
                        R3 = 4
                    End If
                    If S3 < S1 And S3 < S5 And S3 < S6 And S3 >= S2 And S3 >= S4 Then
                        R3 = 4
                    End If
                    If S3 < S2 And S3 < S4 And S3 < S5 And S3 >= S1 And S3 >= S6 Then
                        R3 = 4
                    End If
                    If S3 < S2 And S3 < S4 And S3 < S6 And S3 >= S1 And S3 >= S5 Then
                        R3 = 4
                    End If
                    If S3 < S2 And S3 < S5 And S3 < S6 And S3 >= S1 And S3 >= S4 Then
                        R3 = 4
                    End If
                    If S3 < S4 And S3 < S5 And S3 < S6 And S3 >= S1 And S3 >= S2 Then
                        R3 = 4
                    End If

                    ' With the scores 50, 40, 40, 30, 20, 10, player 4 passes this test: three
                    ' players score strictly more and two score less. This is why rank 3 is
                    ' skipped after the tie for second.
                    If S4 < S1 And S4 < S2 And S4 < S3 And S4 >= S5 And S4 >= S6 Then
                        R4 = 4
                    End If
                    If S4 < S1 And S4 < S2 And S4 < S5 And S4 >= S3 And S4 >= S6 Then
                        R4 = 4
                    End If
                    If S4 < S1 And S4 < S2 And S4 < S6 And S4 >= S3 And S4 >= S5 Then
                        R4 = 4
                    End If
                    If S4 < S1 And S4 < S3 And S4 < S5 And S4 >= S4 And S4 >= S6 Then
                        R4 = 4
                    End If
                    If S4 < S1 And S4 < S3 And S4 < S6 And S4 >= S4 And S4 >= S5 Then
                        R4 = 4
                    End If
                    If S4 < S1 And S4 < S5 And S4 < S6 And S4 >= S2 And S4 >= S3 Then
                        R4 = 4
                    End If
                    If S4 < S2 And S4 < S3 And S4 < S5 And S4 >= S1 And S4 >= S6 Then
                        R4 = 4
                    End If
                    If S4 < S2 And S4 < S3 And S4 < S6 And S4 >= S1 And S4 >= S5 Then
                        R4 = 4
                    End If
                    If S4 < S2 And S4 < S5 And S4 < S6 And S4 >= S1 And S4 >= S3 Then
                        R4 = 4
                    End If
                    If S4 < S3 And S4 < S5 And S4 < S6 And S4 >= S1 And S4 >= S2 Then
                        R4 = 4
                    End If

                    ' When three players tie for the lowest score, each of them has the same three
                    ' players above, so each passes one test here. Example: scores 50, 40, 30, 10,
                    ' 10, 10 pass this test for player 5, with S5 >= S4 and S5 >= S6 holding
                    ' through the ties. Players 4 and 6 pass their matching tests.
                    If S5 < S1 And S5 < S2 And S5 < S3 And S5 >= S4 And S5 >= S6 Then
                        R5 = 4
                    End If
                    If S5 < S1 And S5 < S2 And S5 < S4 And S5 >= S3 And S5 >= S6 Then
                        R5 = 4
                    End If
                    If S5 < S1 And S5 < S2 And S5 < S6 And S5 >= S3 And S5 >= S4 Then
                        R5 = 4
                    End If
                    If S5 < S1 And S5 < S3 And S5 < S4 And S5 >= S2 And S5 >= S6 Then
                        R5 = 4
                    End If
                    If S5 < S1 And S5 < S3 And S5 < S6 And S5 >= S2 And S5 >= S4 Then
                        R5 = 4
                    End If
                    If S5 < S1 And S5 < S4 And S5 < S6 And S5 >= S2 And S5 >= S3 Then
                        R5 = 4
                    End If
                    If S5 < S2 And S5 < S3 And S5 < S4 And S5 >= S1 And S5 >= S6 Then
                        R5 = 4
                    End If
                    If S5 < S2 And S5 < S3 And S5 < S6 And S5 >= S1 And S5 >= S5 Then
                        R5 = 4
                    End If
                    If S5 < S2 And S5 < S4 And S5 < S6 And S5 >= S1 And S5 >= S3 Then
                        R5 = 4
                    End If
                    If S5 < S3 And S5 < S4 And S5 < S6 And S5 >= S1 And S5 >= S2 Then
                        R5 = 4
                    End If

                    ' Example: scores 60, 50, 40, 10, 5, 20 pass this first test for player 6, as
                    ' players 1 to 3 are above it, so R6 = 4.
                    If S6 < S1 And S6 < S2 And S6 < S3 And S6 >= S4 And S6 >= S5 Then
                        R6 = 4
                    End If
                    If S6 < S1 And S6 < S2 And S6 < S4 And S6 >= S3 And S6 >= S5 Then
                        R6 = 4
                    End If
                    If S6 < S1 And S6 < S2 And S6 < S5 And S6 >= S3 And S6 >= S4 Then
                        R6 = 4
                    End If
                    If S6 < S1 And S6 < S3 And S6 < S4 And S6 >= S2 And S6 >= S5 Then
                        R6 = 4
                    End If
                    If S6 < S1 And S6 < S3 And S6 < S5 And S6 >= S2 And S6 >= S4 Then
                        R6 = 4
                    End If
                    If S6 < S1 And S6 < S4 And S6 < S5 And S6 >= S2 And S6 >= S3 Then
                        R6 = 4
                    End If
                    If S6 < S2 And S6 < S3 And S6 < S4 And S6 >= S1 And S6 >= S5 Then
                        R6 = 4
                    End If
                    If S6 < S2 And S6 < S3 And S6 < S5 And S6 >= S1 And S6 >= S4 Then
                        R6 = 4
                    End If
                    If S6 < S2 And S6 < S4 And S6 < S5 And S6 >= S1 And S6 >= S3 Then
                        R6 = 4
                    End If
                    If S6 < S3 And S6 < S4 And S6 < S5 And S6 >= S1 And S6 >= S2 Then
                        R6 = 4
                    End If
                ' Rank 5 means four opponents are strictly higher, so only the one opponent left
                ' out of the strict tests may be equal or lower. That gives five tests per player.
                Case 5
                    ' Player 1's five tests each leave out one opponent, who must be equal or
                    ' lower. Example: scores 20, 30, 40, 50, 60, 10 pass this first test, which
                    ' leaves out player 6, so R1 = 5; player 6 then gets rank 6 in case 6.
                    If S1 < S2 And S1 < S3 And S1 < S4 And S1 < S5 And S1 >= S6 Then
                        R1 = 5
                    End If
                    If S1 < S2 And S1 < S3 And S1 < S4 And S1 < S6 And S1 >= S5 Then
                        R1 = 5
                    End If
                    If S1 < S2 And S1 < S3 And S1 < S5 And S1 < S6 And S1 >= S4 Then
                        R1 = 5
                    End If
                    If S1 < S2 And S1 < S4 And S1 < S5 And S1 < S6 And S1 >= S3 Then
                        R1 = 5
                    End If
                    ' When two players tie for the lowest score, each is equal to the other, so
                    ' each passes a test here and neither passes case 6. Example: scores 10, 10,
                    ' 20, 30, 40, 50 pass this test because S1 >= S2. Player 2 passes its test
                    ' that leaves out player 1, so both get rank 5.
                    If S1 < S3 And S1 < S4 And S1 < S5 And S1 < S6 And S1 >= S2 Then
                        R1 = 5
                    End If
                    ' Player 2's tests begin here, with the left-out opponent running from player
                    ' 6 back to player 1. Example: scores 40, 10, 30, 20, 50, 5 pass this first
                    ' one, so R2 = 5.
                    If S2 < S1 And S2 < S3 And S2 < S4 And S2 < S5 And S2 >= S6 Then
                        R2 = 5
                    End If
                    If S2 < S1 And S2 < S3 And S2 < S4 And S2 < S6 And S2 >= S5 Then
                        R2 = 5
                    End If
                    If S2 < S1 And S2 < S3 And S2 < S5 And S2 < S6 And S2 >= S4 Then
                        R2 = 5
                    End If
                    If S2 < S1 And S2 < S4 And S2 < S5 And S2 < S6 And S2 >= S3 Then
                        R2 = 5
                    End If
                    If S2 < S3 And S2 < S4 And S2 < S5 And S2 < S6 And S2 >= S1 Then
                        R2 = 5
                    End If
                    ' Example: scores 40, 30, 10, 20, 50, 5 pass this test, as only player 6 is
                    ' below player 3, so R3 = 5.
                    If S3 < S1 And S3 < S2 And S3 < S4 And S3 < S5 And S3 >= S6 Then
                        R3 = 5
                    End If
                    If S3 < S1 And S3 < S2 And S3 < S4 And S3 < S6 And S3 >= S5 Then
                        R3 = 5
                    End If
                    If S3 < S1 And S3 < S2 And S3 < S5 And S3 < S6 And S3 >= S4 Then
                        R3 = 5
                    End If
                    If S3 < S1 And S3 < S4 And S3 < S5 And S3 < S6 And S3 >= S2 Then
                        R3 = 5
                    End If
                    If S3 < S2 And S3 < S4 And S3 < S5 And S3 < S6 And S3 >= S1 Then
                        R3 = 5
                    End If
                    ' Example: scores 50, 40, 30, 10, 20, 5 pass this test, as only player 6 is
                    ' below player 4, so R4 = 5.
                    If S4 < S1 And S4 < S2 And S4 < S3 And S4 < S5 And S4 >= S6 Then
                        R4 = 5
                    End If
                    If S4 < S1 And S4 < S2 And S4 < S3 And S4 < S6 And S4 >= S5 Then
                        R4 = 5
                    End If
                    If S4 < S1 And S4 < S2 And S4 < S5 And S4 < S6 And S4 >= S3 Then
                        R4 = 5
                    End If
                    If S4 < S1 And S4 < S3 And S4 < S5 And S4 < S6 And S4 >= S2 Then
                        R4 = 5
                    End If
                    If S4 < S2 And S4 < S3 And S4 < S5 And S4 < S6 And S4 >= S1 Then
                        R4 = 5
                    End If
                    If S5 < S1 And S5 < S2 And S5 < S3 And S5 < S4 And S5 >= S6 Then
                        R5 = 5
                    End If
                    If S5 < S1 And S5 < S2 And S5 < S3 And S5 < S6 And S5 >= S4 Then
                        R5 = 5
                    End If
                    If S5 < S1 And S5 < S2 And S5 < S4 And S5 < S6 And S5 >= S3 Then
                        R5 = 5
                    End If
                    If S5 < S1 And S5 < S3 And S5 < S4 And S5 < S6 And S5 >= S2 Then
                        R5 = 5
                    End If
                    If S5 < S2 And S5 < S3 And S5 < S4 And S5 < S6 And S5 >= S1 Then
                        R5 = 5
                    End If
                    ' Example: scores 30, 40, 50, 60, 5, 10 pass this first test for player 6, as
                    ' only player 5 is below it. That gives R6 = 5, and R5 becomes 6 in case 6.
                    If S6 < S1 And S6 < S2 And S6 < S3 And S6 < S4 And S6 >= S5 Then
                        R6 = 5
                    End If
                    If S6 < S1 And S6 < S2 And S6 < S3 And S6 < S5 And S6 >= S4 Then
                        R6 = 5
                    End If
                    If S6 < S1 And S6 < S2 And S6 < S4 And S6 < S5 And S6 >= S3 Then
                        R6 = 5
                    End If
                    If S6 < S1 And S6 < S3 And S6 < S4 And S6 < S5 And S6 >= S2 Then
                        R6 = 5
                    End If
                    If S6 < S2 And S6 < S3 And S6 < S4 And S6 < S5 And S6 >= S1 Then
                        R6 = 5
                    End If
                ' Rank 6 needs all five opponents strictly higher. Two players tied for the lowest
                ' score each get rank 5, and three tied for the lowest get rank 4.
                Case 6
                    ' All five comparisons are strict, so a player tied with anyone for the lowest
                    ' score fails here and keeps the rank it got in an earlier case. Example:
                    ' scores 5, 10, 20, 30, 40, 50 pass this test, so R1 = 6.
                    If S1 < S2 And S1 < S3 And S1 < S4 And S1 < S5 And S1 < S6 Then
                        R1 = 6
                    End If
                    If S2 < S1 And S2 < S3 And S2 < S4 And S2 < S5 And S2 < S6 Then
                        R2 = 6
                    End If
                    If S3 < S1 And S3 < S2 And S3 < S4 And S3 < S5 And S3 < S6 Then
                        R3 = 6
                    End If
                    If S4 < S1 And S4 < S2 And S4 < S3 And S4 < S5 And S4 < S6 Then
                        R4 = 6
                    End If
                    If S5 < S1 And S5 < S2 And S5 < S3 And S5 < S4 And S5 < S6 Then
                        R5 = 6
                    End If
                    ' At most one player can pass a test in this case, since two players cannot
                    ' each be strictly below the other.
                    If S6 < S1 And S6 < S2 And S6 < S3 And S6 < S4 And S6 < S5 Then
                        R6 = 6
                    End If

            End Select

        Next

        ' The rank numbers are turned into text for the labels. The labels are updated only after
        ' all six cases have run, so they show the final values.
        lblRank1.Text = R1
        lblRank2.Text = R2
        lblRank3.Text = R3
        lblRank4.Text = R4
        lblRank5.Text = R5
        lblRank6.Text = R6
    End Sub

    ''' <summary>
    ''' Puts the form back to a new game with six player slots. Cash goes back to 1000 each, and
    ''' names, scores and turn state are emptied. The stored high-score hands and names are blanked
    ''' and written out.
    ''' </summary>
    Public Sub ResetGame()

        ClearPlayerCheckmarks()
        ' The 6 matches the six sets of player fields (scores, ranks, cash and names) this file
        ' handles, so the reset starts from all six slots.
        SetPlayerNumber(6)
        Sound = 1
        ' Each player starts with 1000. The cash variable and its label are set together, so the
        ' label matches the value from the start.
        C1 = 1000 'Reset All Values
        ' Assigning the number to Text turns it into the text 1000, and the same pattern follows
        ' for players 2 to 6.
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
        ' Both the name entry box and the player label are emptied, so neither shows the previous
        ' game's name.
        txtName1.Text = ""
        lblPlayer1.Text = ""
        ' The cash text goes back to green for every player, whatever colour it had at the end of
        ' the last game.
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

        ClearScores()
        ButtonsOff()
        G = 0
        lblPlayersTurn.Text = ""
        ' The Roll button is left disabled when ResetGame ends, and nothing in this method turns
        ' it back on.
        btnRoll.Enabled = False
        LastTurn = 0 'If none of these players is Hiscore and no players turn has been completed the hiscore does not change
        ' The high-score hands and names are emptied before SaveHiScores and My.Settings.Save, so
        ' the values written out are the cleared ones.
        Hand1 = 0
        Hand2 = 0
        Hand3 = 0
        Hand4 = 0
        Hand5 = 0
        Hand6 = 0
        ' The six high-score names are blanked along with the six hands, so no name is left paired
        ' with a zeroed hand.
        Hname1 = ""
        Hname2 = ""
        Hname3 = ""
        Hname4 = ""
        Hname5 = ""
        Hname6 = ""
        SaveHiScores()
        ' Writes the user settings to the user's settings file now, rather than waiting for a save
        ' when the program closes.
        My.Settings.Save()
    End Sub

End Class

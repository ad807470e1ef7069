Partial Public Class Yatky_5DiceForm
    Inherits Form

    ''' <summary>
    ''' Sets R1 to R6 to each player's place from the scores S1 to S6 and shows the places in
    ''' lblRank1 to lblRank6. A higher score gives a smaller place number. Equal scores share a
    ''' place and the next place number is skipped: scores 50, 80, 80, 20, 50, 10 give places 3, 1,
    ''' 1, 5, 3, 6.
    ''' </summary>
    Sub Rank()
        ' A is only the loop counter that picks the Case block. The score tests never read it, so
        ' the place number written inside each block is a literal that matches the Case label, not
        ' a value computed from A.
        Dim A As Integer

        ' R1 to R6 are not cleared before this loop, so a player no test below matches keeps the
        ' place from the previous call. The loop only runs each Case block once, in order 1 to 6.
        ' A place set in a later block replaces one set earlier for the same player.
        For A = 1 To 6
            ' All six scores are compared as they stand when Rank starts, and nothing in the loop
            ' changes S1 to S6, so every block sees the same values. With all six scores equal,
            ' say 40 each, Case 1 gives every player 1 and no test in Cases 2 to 6 can pass,
            ' because each of those needs at least one strictly higher score.
            Select Case A
                ' Place 1 needs a score at least as high as each of the other five, so every
                ' player tied for the top score gets 1.
                Case 1
                    ' And evaluates every comparison even after one is False; for these
                    ' comparisons the result is the same as AndAlso.
                    If S1 >= S2 And S1 >= S3 And S1 >= S4 And S1 >= S5 And S1 >= S6 Then
                        ' Example: scores 90, 70, 70, 60, 50, 40. S1 is 90 and at least each of
                        ' the others, so R1 becomes 1. S2 fails its first comparison, 70 >= 90,
                        ' and gets nothing in this block.
                        R1 = 1
                    End If
                    ' With scores 85, 85, 60, 50, 40, 30 both this test and the one for S1 pass,
                    ' since >= allows the tie, and R1 and R2 both become 1.
                    If S2 >= S1 And S2 >= S3 And S2 >= S4 And S2 >= S5 And S2 >= S6 Then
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
                    ' S6 follows the same pattern: its own score is on the left of every
                    ' comparison and the other five are on the right, in player order with itself
                    ' left out.
                    If S6 >= S1 And S6 >= S2 And S6 >= S3 And S6 >= S4 And S6 >= S5 Then
                        R6 = 1
                    End If
                ' Place 2 needs exactly one other score strictly higher and this score at least as
                ' high as the remaining four. Each of the five tests per player names a different
                ' player as the one above. When the top score is shared, nobody has exactly one
                ' score above, so place 2 goes unused.
                Case 2
                    ' At most one of S1's five tests in this block can pass. Each one names a
                    ' different player as strictly above S1, and the other four tests then require
                    ' S1 to be at least that same player's score. Example: scores 70, 90, 60, 60,
                    ' 50, 40 pass only this test, so R1 becomes 2.
                    If S1 < S2 And S1 >= S3 And S1 >= S4 And S1 >= S5 And S1 >= S6 Then
                        R1 = 2
                    End If
                    If S1 < S3 And S1 >= S2 And S1 >= S4 And S1 >= S5 And S1 >= S6 Then
                        R1 = 2
                    End If
                    If S1 < S4 And S1 >= S2 And S1 >= S3 And S1 >= S5 And S1 >= S6 Then
                        R1 = 2
                    End If
                    If S1 < S5 And S1 >= S2 And S1 >= S3 And S1 >= S4 And S1 >= S6 Then
                        R1 = 2
                    End If
                    ' Example for this test: scores 75, 30, 40, 50, 60, 95 put only S6 above S1
                    ' and S1 at or above the rest, so R1 becomes 2 here.
                    If S1 < S6 And S1 >= S2 And S1 >= S3 And S1 >= S4 And S1 >= S5 Then
                        R1 = 2
                    End If
                    ' Ties for second share the place. With scores 90, 70, 70, 50, 40, 30, S2
                    ' passes this test and S3 passes its matching test below, each having only S1
                    ' above it, so R2 and R3 both become 2. The player at 50 has three scores
                    ' above and is placed in Case 4.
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
                    ' The S3 tests name the player above in the order S1, S2, S4, S5, S6, skipping
                    ' S3 itself, the same layout used for every player in this block.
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
                    ' Example: scores 90, 40, 30, 20, 80, 10. S5 at 80 has only S1 above it and is
                    ' at least each of the others, so this test sets R5 to 2.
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
                    If S5 < S6 And S5 >= S1 And S5 >= S2 And S5 >= S3 And S5 >= S4 Then
                        R5 = 2
                    End If
                    ' For the last player the tests name S1 to S5 in turn as the one above, each
                    ' time with S6 compared at or above the other four.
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
                ' Place 3 needs two scores strictly above and the rest lower or equal. Choosing 2
                ' of the other 5 players gives the 10 tests per player.
                Case 3
                    ' Example: scores 60, 90, 80, 60, 30, 20. S1 is below S2 and S3 and at least
                    ' S4, S5 and S6, so this first test passes and R1 becomes 3. S4 also scores 60
                    ' and gets 3 from its own test naming S2 and S3 as the players above.
                    If S1 < S2 And S1 < S3 And S1 >= S4 And S1 >= S5 And S1 >= S6 Then
                        R1 = 3
                    End If
                    ' Each player's tests walk the pairs of higher players in order: the first
                    ' player of the pair stays fixed while the second advances, then the first
                    ' moves on. For S1 that gives the pairs (2,3), (2,4), (2,5), (2,6), (3,4) and
                    ' onward to (5,6).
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
                    If S1 < S4 And S1 < S5 And S1 >= S2 And S1 >= S3 And S1 >= S6 Then
                        R1 = 3
                    End If
                    If S1 < S4 And S1 < S6 And S1 >= S2 And S1 >= S3 And S1 >= S5 Then
                        R1 = 3
                    End If
                    ' This is the last pair for S1, with S5 and S6 as the higher players. Example:
                    ' scores 40, 30, 20, 10, 70, 60 pass only this test, so R1 becomes 3.
                    If S1 < S5 And S1 < S6 And S1 >= S2 And S1 >= S3 And S1 >= S4 Then
                        R1 = 3
                    End If

                    ' S2's tests follow the same pair order with S2 removed from the candidates,
                    ' so the pairs start at (1,3) and end at (5,6).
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

                    ' When three or more players score strictly above a player, no test in this
                    ' block can pass for that player. Each test needs exactly two strictly higher
                    ' scores and the other three at or below, so such a player is placed in Case 4
                    ' or later.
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
                    ' Example: scores 10, 20, 50, 40, 60, 70 put S5 and S6 above S3 and S3 at or
                    ' above S1, S2 and S4, so this test sets R3 to 3.
                    If S3 < S5 And S3 < S6 And S3 >= S1 And S3 >= S2 And S3 >= S4 Then
                        R3 = 3
                    End If

                    ' Example: scores 90, 80, 20, 50, 30, 10. S4 at 50 sits below S1 and S2 and at
                    ' least S3, S5 and S6, so this test sets R4 to 3.
                    If S4 < S1 And S4 < S2 And S4 >= S3 And S4 >= S5 And S4 >= S6 Then
                        R4 = 3
                    End If
                    If S4 < S1 And S4 < S3 And S4 >= S2 And S4 >= S5 And S4 >= S6 Then
                        R4 = 3
                    End If
                    If S4 < S1 And S4 < S5 And S4 >= S2 And S4 >= S3 And S4 >= S6 Then
                        R4 = 3
                    End If
                    If S4 < S1 And S4 < S6 And S4 >= S2 And S4 >= S3 And S4 >= S5 Then
                        R4 = 3
                    End If

                    ' This is the test that gives S4 its 3 when the scores are 60, 90, 80, 60, 30,
                    ' 20. S4 ties S1 at 60, so S1 counts as not above S4.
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


                    ' Example: scores 95, 85, 40, 30, 20, 50. S6 at 50 is below S1 and S2 and at
                    ' least the other three, so this test sets R6 to 3.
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
                ' Place 4 needs three scores strictly above. Choosing 3 of the other 5 again gives
                ' 10 tests per player.
                Case 4
                    ' Here three of the five comparisons are strict and two allow equality.
                    ' Example: scores 40, 90, 80, 70, 30, 20 put S2, S3 and S4 above S1 and S1 at
                    ' or above S5 and S6, so R1 becomes 4.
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
                    ' From this test on, S2 is no longer one of S1's higher players. The remaining
                    ' four tests keep S2 in the group that must be at or below S1.
                    If S1 < S3 And S1 < S4 And S1 < S5 And S1 >= S2 And S1 >= S6 Then
                        R1 = 4
                    End If
                    If S1 < S3 And S1 < S4 And S1 < S6 And S1 >= S2 And S1 >= S5 Then
                        R1 = 4
                    End If
                    If S1 < S3 And S1 < S5 And S1 < S6 And S1 >= S2 And S1 >= S4 Then
                        R1 = 4
                    End If
                    ' In this test the two players allowed at or below S1 are S2 and S3. Example:
                    ' scores 50, 10, 50, 80, 70, 60. S3 ties S1 at 50, so it counts as not above
                    ' and R1 becomes 4. S3 gets 4 from its own matching test.
                    If S1 < S4 And S1 < S5 And S1 < S6 And S1 >= S2 And S1 >= S3 Then
                        R1 = 4
                    End If

                    ' Example: scores 90, 30, 60, 50, 20, 10. S2 at 30 is below S1, S3 and S4 and
                    ' at least S5 and S6, so this test sets R2 to 4.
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

                    ' Example: scores 70, 60, 40, 50, 40, 10. S3 at 40 is below S1, S2 and S4 and
                    ' ties S5, so it passes this test and R3 becomes 4. S5, also at 40, reaches 4
                    ' through its own test naming S1, S2 and S4.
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


                    ' Example: scores 90, 80, 70, 40, 30, 20 put S1, S2 and S3 above S4 and S4 at
                    ' or above S5 and S6, so this first test sets R4 to 4.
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


                    ' Example: scores 60, 70, 80, 10, 50, 50. S5 is below S1, S2 and S3 and at
                    ' least S4 and S6, so this test sets R5 to 4. S6 ties S5 and gets 4 from its
                    ' own test naming the same three players.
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

                    ' In the last four S6 tests, S1 is among the scores at or below S6. Example:
                    ' scores 10, 70, 80, 90, 30, 40. S6 at 40 is below S2, S3 and S4 and at least
                    ' S1 and S5, so this test sets R6 to 4.
                    If S6 < S2 And S6 < S3 And S6 < S4 And S6 >= S1 And S6 >= S5 Then
                        R6 = 4
                    End If
                    If S6 < S2 And S6 < S3 And S6 < S5 And S6 >= S1 And S6 >= S4 Then
                        R6 = 4
                    End If
                    If S6 < S2 And S6 < S4 And S6 < S5 And S6 >= S1 And S6 >= S3 Then
                        R6 = 4
                    End If
                    ' Example: scores 20, 30, 60, 70, 80, 40. S6 at 40 is below S3, S4 and S5 and
                    ' at least S1 and S2, so this test sets R6 to 4.
                    If S6 < S3 And S6 < S4 And S6 < S5 And S6 >= S1 And S6 >= S2 Then
                        R6 = 4
                    End If


                ' Place 5 needs four scores strictly above, one test for each player who may sit
                ' lower or equal, so 5 tests per player. Players tied for the lowest score land
                ' here rather than in place 6.
                Case 5
                    ' Example: scores 20, 90, 80, 70, 60, 20. S1 is below S2 to S5 and equal to
                    ' S6, so this test sets R1 to 5. S6 passes its own test that names S1 as the
                    ' player at or below, so R6 is also 5, and Case 6 then matches neither player.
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
                    If S1 < S3 And S1 < S4 And S1 < S5 And S1 < S6 And S1 >= S2 Then
                        R1 = 5
                    End If

                    ' These tests differ only in which single player may sit at or below the
                    ' tested one. For S2 that player is S6, S5, S4, S3 and then S1.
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

                    ' Example: scores 90, 80, 15, 70, 60, 15. S3 ties S6 at the bottom, so S3
                    ' passes this test and S6 passes its own test with S3 as the player at or
                    ' below. Both get 5.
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

                    ' Example: scores 50, 60, 70, 5, 80, 90 leave S4 strictly below all five, so
                    ' none of these S4 tests passes. Each needs S4 to be at least one other score,
                    ' and S4 gets its place in Case 6 instead.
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

                    ' Example: scores 60, 70, 80, 90, 30, 10. S5 is below S1 to S4 and above S6,
                    ' so this test sets R5 to 5, and S6 is left for Case 6.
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


                ' Place 6 needs all five other scores strictly higher, so nobody gets 6 when the
                ' lowest score is shared.
                Case 6
                    ' Example: scores 10, 50, 40, 30, 20, 60. S1 is strictly below all five
                    ' others, so R1 becomes 6. At most one player can pass a test in this block,
                    ' because two players cannot each be strictly below the other.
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
                    If S6 < S1 And S6 < S2 And S6 < S3 And S6 < S4 And S6 < S5 Then
                        R6 = 6
                    End If

            End Select
        Next A
        ' Writing a number straight into Text relies on implicit conversion, which compiles only
        ' with Option Strict Off. With it On, each line needs R1.ToString() and so on.
        lblRank1.Text = R1
        ' The labels are written only after all six blocks have run, so each shows the final place
        ' held in its R field, not a value from an earlier block.
        lblRank2.Text = R2
        lblRank3.Text = R3
        lblRank4.Text = R4
        lblRank5.Text = R5
        lblRank6.Text = R6
    End Sub

    ''' <summary>
    ''' Returns the form to a six-player start. Every cash value goes back to 1000, and names,
    ''' player labels, scores and turn state are cleared. Rolling is disabled, the high-score
    ''' holders are emptied and then saved, and the settings are written.
    ''' </summary>
    Public Sub ResetGame()

        ' ResetGame calls ClearPlayerCheckmarks and SetPlayerNumber(6) before it touches any
        ' per-player field. The lines after them reset all six rows of cash, names and labels
        ' regardless of the count, so players beyond a smaller earlier game are also reset.
        ClearPlayerCheckmarks()
        SetPlayerNumber(6)

        ' Sound is set back to 1 on each reset, separately from the player fields, so a value
        ' changed during the game does not survive into the next one.
        Sound = 1
        ' Each cash field is set before its label so the label shows the new 1000. Like the rank
        ' labels, this assignment to Text needs Option Strict Off.
        C1 = 1000
        ' Text gets the default string form of C1, so the label reads 1000 with no currency symbol
        ' or digit grouping.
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

        ' The name box and the player label are both blanked; clearing only one would leave the
        ' old name showing on the other.
        txtName1.Text = ""
        lblPlayer1.Text = ""
        ' The cash text colour goes back to green for each player, so a colour given to this label
        ' during play does not carry into the new game.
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

        ' Player 6 is reset the same way as players 1 to 5. Leaving out any of these three lines
        ' for one player would leave that player's old name or colour on the form.
        txtName6.Text = ""
        lblPlayer6.Text = ""
        lblCash6.ForeColor = Color.Green

        ' ResetGame itself never writes R1 to R6 or lblRank1 to lblRank6, and Rank is not called
        ' here. Any change they get during a reset comes from the methods called in this block.
        ClearScores()
        ButtonsOff()
        ' G and LastTurn both go back to 0, and the turn label is emptied between them, so none of
        ' these turn fields keeps a value from the finished game.
        G = 0
        lblPlayersTurn.Text = ""
        ' Nothing in this method enables btnRoll again, so a new round cannot be rolled until
        ' other code turns it back on.
        btnRoll.Enabled = False

        LastTurn = 0

        ' Hand1 to Hand6 and Hname1 to Hname6 are cleared before SaveHiScores is called. Moving
        ' these lines below that call would let it see the previous holders instead of the emptied
        ' ones.
        Hand1 = 0
        Hand2 = 0
        Hand3 = 0
        Hand4 = 0
        Hand5 = 0
        Hand6 = 0

        ' The holder names become an empty string rather than Nothing, so string members such as
        ' Length can be used on them after a reset without a null reference error.
        Hname1 = ""
        Hname2 = ""
        Hname3 = ""
        Hname4 = ""
        Hname5 = ""
        Hname6 = ""

        ' SaveHiScores is called once, after all twelve holder fields are set. Calling it between
        ' the Hand and Hname blocks would pair zero values with the previous names.
        SaveHiScores()

        ' My.Settings.Save writes user-scoped settings to the user's config file. Without it,
        ' changes made to My.Settings in this session are lost when the program exits.
        My.Settings.Save()

    End Sub


End Class

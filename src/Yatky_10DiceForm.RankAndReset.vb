' Ranks six values against each other and resets the form's game state for a new game. Rank
' compares S1–S6 through fixed If tests, writes a place number from 1 to 6 into R1–R6 and copies
' those into lblRank1–lblRank6, so it must run after S1–S6 hold the values to compare. ResetGame
' sets cash back to 1000 for all six slots, blanks names and player labels, and calls the form's
' clearing helpers. It then zeroes Hand1–Hand6 and Hname1–Hname6 and calls SaveHiScores before
' saving My.Settings. Option Strict On forbids implicit narrowing conversions, which is why each
' number shown in a label goes through CStr.
Option Strict On
Partial Public Class Yatky_10DiceForm
    Inherits Form

    ''' <summary>
    ''' Ranks by testing conditions rather than by sorting. For each value, Case k tests cases where
    ''' exactly k-1 of the other five are strictly greater and the value is at least each of the
    ''' rest, and writes k when one matches. Equal values therefore share a place, and the places
    ''' after them are skipped. Example: S = 120, 90, 120, 60, 90, 30 gives R = 1, 3, 1, 5, 3, 6.
    ''' The two 120s have nothing above them, each 90 has two values above, 60 has four and 30 has
    ''' five.
    ''' </summary>
    Sub Rank()
        Dim R As Integer

        ' The loop around the Select Case just runs the six blocks once each, in order from Case 1
        ' to Case 6. A place assigned in an earlier pass is replaced if a test in a later pass
        ' also matches, so on any overlap the higher place number wins.
        For R = 1 To 6

            Select Case R
                ' Place 1 means the value is at least each of the other five. The tests are
                ' separate Ifs, not ElseIf, so every tied maximum gets 1. If all six values are
                ' equal, all six get 1 and no later pass matches any of them, because each later
                ' pass needs a strictly greater rival.
                Case 1
                    'Ones ranked
                    If S1 >= S2 And S1 >= S3 And S1 >= S4 And S1 >= S5 And S1 >= S6 Then
                        ' Nothing else sets R1 in this pass. If some other value is above S1, R1
                        ' is left for Case 2 to Case 6 to set.
                        R1 = 1
                    End If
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
                    If S6 >= S1 And S6 >= S2 And S6 >= S3 And S6 >= S4 And S6 >= S5 Then
                        R6 = 1
                    End If

                ' Place 2 means exactly one other value is strictly greater and this value is at
                ' least the remaining four. Each value gets five tests, one for each choice of the
                ' single greater rival. Example: with S = 100, 80, 80, 70, 60, 50, S2 and S3 each
                ' have only S1 above them, so both get 2. S4 then gets 4, not 3.
                Case 2
                    'Ones ranked
                    If S1 < S2 And S1 >= S3 And S1 >= S4 And S1 >= S5 And S1 >= S6 Then
                        ' The five R1 tests exclude each other, since each names a different
                        ' single value above S1. So at most one of them fires for a given set of
                        ' values.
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
                    If S1 < S6 And S1 >= S2 And S1 >= S3 And S1 >= S4 And S1 >= S5 Then
                        R1 = 2
                    End If

                    'Twos ranked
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

                    ' S3's tests follow the same pattern as those for S1 and S2: one rival
                    ' strictly above, and S3 at least each of the other four.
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

                    ' S4, S5 and S6 use the same five single-rival tests. A value with two or more
                    ' others above it matches none of them and waits for Case 3 onward.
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
                    If S5 < S6 And S5 >= S1 And S5 >= S2 And S5 >= S3 And S5 >= S4 Then
                        R5 = 2
                    End If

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

                ' Place 3 means exactly two others are strictly greater and the remaining three
                ' are not. There are ten ways to choose two rivals from five, so each value gets
                ' ten tests. Example: with S = 9, 9, 7, 7, 7, 1, each of the three 7s has S1 and
                ' S2 above it, so all three get 3, and the 1 later gets 6.
                Case 3
                    'Ones ranked
                    If S1 < S2 And S1 < S3 And S1 >= S4 And S1 >= S5 And S1 >= S6 Then
                        ' S1 gets 3 when S2 and S3 are the pair strictly above it and S1 is at
                        ' least S4, S5 and S6. The nine Ifs that follow cover the other pairs in
                        ' index order.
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
                    If S1 < S4 And S1 < S5 And S1 >= S2 And S1 >= S3 And S1 >= S6 Then
                        R1 = 3
                    End If
                    If S1 < S4 And S1 < S6 And S1 >= S2 And S1 >= S3 And S1 >= S5 Then
                        R1 = 3
                    End If
                    If S1 < S5 And S1 < S6 And S1 >= S2 And S1 >= S3 And S1 >= S4 Then
                        R1 = 3
                    End If
                    'Twos ranked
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
                    'Threes ranked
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
                    'Fours ranked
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
                    'Fives ranked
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
                    'Sixes ranked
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
                ' Place 4 means three others are strictly greater and two are not, again ten
                ' combinations per value. With S = 50, 40, 30, 20, 20, 10, both 20s have 50, 40
                ' and 30 above them and so share 4. The 10 has five values above it and gets 6.
                Case 4
                    'Ones ranked
                    If S1 < S2 And S1 < S3 And S1 < S4 And S1 >= S5 And S1 >= S6 Then
                        ' R1 gets 4 when S1 trails exactly three of the others. The ten S1 tests
                        ' list those three by index, starting with S2, S3, S4 and ending with S4,
                        ' S5, S6.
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
                    'Twos ranked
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
                    'Threes ranked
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
                    'Fours ranked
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
                    'Fives ranked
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
                    'Sixes ranked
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
                ' Place 5 means four others are strictly greater, so only the one rival left out
                ' may equal or trail the value. There are five tests per value, one for each rival
                ' left out. When the two lowest values tie, both land here: S = 60, 50, 40, 30,
                ' 20, 20 gives 5 to each 20, and nothing gets 6.
                Case 5
                    'Ones ranked
                    If S1 < S2 And S1 < S3 And S1 < S4 And S1 < S5 And S1 >= S6 Then
                        ' In the first test S1 trails S2 through S5 and only S6 is not above it.
                        ' The next four tests leave out S5, S4, S3 and S2 in turn.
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
                    'Twos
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
                    'Threes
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
                    'Fours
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
                    'Fives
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

                    'Sixes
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
                ' Place 6 needs the value to be strictly below all five others, so it appears only
                ' for a unique minimum. A tied minimum keeps the place it got in an earlier pass.
                Case 6
                    'Ones ranked
                    If S1 < S2 And S1 < S3 And S1 < S4 And S1 < S5 And S1 < S6 Then
                        R1 = 6
                    End If
                    'Twos ranked
                    If S2 < S1 And S2 < S3 And S2 < S4 And S2 < S5 And S2 < S6 Then
                        R2 = 6
                    End If
                    'Threes ranked
                    If S3 < S1 And S3 < S2 And S3 < S4 And S3 < S5 And S3 < S6 Then
                        R3 = 6
                    End If
                    'Fours ranked
                    If S4 < S1 And S4 < S2 And S4 < S3 And S4 < S5 And S4 < S6 Then
                        R4 = 6
                    End If
                    'Fives 
                    If S5 < S1 And S5 < S2 And S5 < S3 And S5 < S4 And S5 < S6 Then
                        R5 = 6
                    End If
                    'Sixes
                    If S6 < S1 And S6 < S2 And S6 < S3 And S6 < S4 And S6 < S5 Then
                        R6 = 6
                    End If

            End Select

        Next R

        ' R1–R6 are not cleared at the start of Rank. So the labels show values from this call
        ' only for slots that some test matched, and any other slot shows what its R field held
        ' before. CStr turns each place into label text, as Option Strict requires.
        lblRank1.Text = CStr(R1)
        lblRank2.Text = CStr(R2)
        lblRank3.Text = CStr(R3)
        lblRank4.Text = CStr(R4)
        lblRank5.Text = CStr(R5)
        lblRank6.Text = CStr(R6)
    End Sub
    ''' <summary>
    ''' Restores the starting state for all six slots in a fixed order. Checkmarks and the player
    ''' count come first, then cash, names and colours, then scores and buttons, then the turn
    ''' fields and the Hand and Hname fields. Only after that do SaveHiScores and My.Settings.Save
    ''' run, so both persistence calls see the in-memory state already reset.
    ''' </summary>
    Sub ResetGame()
        'Clear players, scoes and methods of scoring in preparation for a new game.
        ClearPlayerCheckmarks()
        ' ResetGame passes 6 here, and the code below then resets every field for slots 1 to 6,
        ' whatever number of slots was in use before.
        SetPlayerNumber(6)
        Sound = 1
        ' Each slot starts with 1000D, a Decimal literal, and CStr of it puts the text 1000 in the
        ' cash label. The field and its label are set as a pair for each slot, so the shown cash
        ' matches the stored value right after a reset.
        C1 = 1000D
        lblCash1.Text = CStr(C1)
        C2 = 1000D
        lblCash2.Text = CStr(C2)
        C3 = 1000D
        lblCash3.Text = CStr(C3)
        C4 = 1000D
        lblCash4.Text = CStr(C4)
        C5 = 1000D
        lblCash5.Text = CStr(C5)
        C6 = 1000D
        lblCash6.Text = CStr(C6)

        ' Name boxes and player labels get empty text for all six slots, so no name from the
        ' previous game stays on screen.
        txtName1.Text = ""
        lblPlayer1.Text = ""
        ' Cash text goes back to green in every slot, replacing whatever colour the label had.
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
        ' Roll is left disabled after a reset, so no roll can be made until it is enabled again.
        btnRoll.Enabled = False
        LastTurn = 0
        ' Hand1–Hand6 are zeroed and Hname1–Hname6 are emptied here, before SaveHiScores, so that
        ' call runs with these fields already reset.
        Hand1 = 0
        Hand2 = 0
        Hand3 = 0
        Hand4 = 0
        Hand5 = 0
        Hand6 = 0
        Hname1 = ""
        Hname2 = ""
        Hname3 = ""
        Hname4 = ""
        Hname5 = ""
        Hname6 = ""
        ' SaveHiScores runs on every reset, after the in-memory fields above are reset and before
        ' My.Settings.Save. Anything it writes into My.Settings is therefore included in that
        ' save.
        SaveHiScores()
        ' My.Settings.Save writes the application's user-scoped settings to storage, so setting
        ' values changed up to this point carry over into the next run.
        My.Settings.Save()
    End Sub
End Class

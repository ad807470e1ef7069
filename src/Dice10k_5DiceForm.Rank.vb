' Ranks six values, S1 through S6, against one another and shows each result in a matching label.
' Rank compares every value with the other five and writes a place from 1 to 6 into the paired
' field, R1 through R6. Only after all six places have been worked out does it copy those fields
' into lblRank1 through lblRank6. The S and R fields are form state that Rank reads and writes but
' never clears, so S1 to S6 must hold current values before the call. Equal values share a place
' and the next place is skipped, so 40, 40, 30, 20, 10, 0 give 1, 1, 3, 4, 5, 6.
Partial Public Class Dice10k_5DiceForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Place k goes to a value that is strictly less than exactly k minus 1 of the others and at
    ''' least equal to all the rest, which is why each block adds one more strict less-than test per
    ''' place. A value that satisfies no line in any block keeps whatever its R field held before
    ''' the call, because nothing here resets R1 to R6 first.
    ''' </summary>
    Public Sub Rank()
        ' n only picks which Case block runs, so the six blocks execute once each, place 1 first
        ' and place 6 last. Any later block that also matches a value overwrites the place an
        ' earlier block gave it.
        For n As Integer = 1 To 6 Step 1
            Select Case n
                Case 1
                    ' Place 1 needs only at-least comparisons, so every value tied for the top
                    ' gets 1. If all six values are equal, all six R fields become 1, and no line
                    ' in the later blocks can match, since each of those needs some other value to
                    ' be strictly greater.
                    If S1 >= S2 And S1 >= S3 And S1 >= S4 And S1 >= S5 And S1 >= S6 Then R1 = 1
                    If S2 >= S1 And S2 >= S3 And S2 >= S4 And S2 >= S5 And S2 >= S6 Then R2 = 1
                    If S3 >= S1 And S3 >= S2 And S3 >= S4 And S3 >= S5 And S3 >= S6 Then R3 = 1
                    If S4 >= S1 And S4 >= S2 And S4 >= S3 And S4 >= S5 And S4 >= S6 Then R4 = 1
                    If S5 >= S1 And S5 >= S2 And S5 >= S3 And S5 >= S4 And S5 >= S6 Then R5 = 1
                    If S6 >= S1 And S6 >= S2 And S6 >= S3 And S6 >= S4 And S6 >= S5 Then R6 = 1
                Case 2
                    ' Each line names one other value that must be strictly greater and requires
                    ' at least equality with the remaining four, so the five lines per value cover
                    ' every choice of that single larger value. Example: S1 = 30, S2 = 50 and the
                    ' rest 20 or less, so only this line holds for S1 and R1 becomes 2.
                    If S1 < S2 And S1 >= S3 And S1 >= S4 And S1 >= S5 And S1 >= S6 Then R1 = 2
                    If S1 < S3 And S1 >= S2 And S1 >= S4 And S1 >= S5 And S1 >= S6 Then R1 = 2
                    If S1 < S4 And S1 >= S2 And S1 >= S3 And S1 >= S5 And S1 >= S6 Then R1 = 2
                    If S1 < S5 And S1 >= S2 And S1 >= S3 And S1 >= S4 And S1 >= S6 Then R1 = 2
                    If S1 < S6 And S1 >= S2 And S1 >= S3 And S1 >= S4 And S1 >= S5 Then R1 = 2
                    ' S2 follows the same pattern. With S = 50, 50, 30, 20, 10, 0, neither S1 nor
                    ' S2 matches in this block, because with a tie neither one is strictly below
                    ' the other, so both keep the 1 set by the first block.
                    If S2 < S1 And S2 >= S3 And S2 >= S4 And S2 >= S5 And S2 >= S6 Then R2 = 2
                    If S2 < S3 And S2 >= S1 And S2 >= S4 And S2 >= S5 And S2 >= S6 Then R2 = 2
                    If S2 < S4 And S2 >= S1 And S2 >= S3 And S2 >= S5 And S2 >= S6 Then R2 = 2
                    If S2 < S5 And S2 >= S1 And S2 >= S3 And S2 >= S4 And S2 >= S6 Then R2 = 2
                    If S2 < S6 And S2 >= S1 And S2 >= S3 And S2 >= S4 And S2 >= S5 Then R2 = 2
                    If S3 < S1 And S3 >= S2 And S3 >= S4 And S3 >= S5 And S3 >= S6 Then R3 = 2
                    If S3 < S2 And S3 >= S1 And S3 >= S4 And S3 >= S5 And S3 >= S6 Then R3 = 2
                    If S3 < S4 And S3 >= S1 And S3 >= S2 And S3 >= S5 And S3 >= S6 Then R3 = 2
                    If S3 < S5 And S3 >= S1 And S3 >= S2 And S3 >= S4 And S3 >= S6 Then R3 = 2
                    If S3 < S6 And S3 >= S1 And S3 >= S2 And S3 >= S4 And S3 >= S5 Then R3 = 2
                    If S4 < S1 And S4 >= S2 And S4 >= S3 And S4 >= S5 And S4 >= S6 Then R4 = 2
                    If S4 < S2 And S4 >= S1 And S4 >= S3 And S4 >= S5 And S4 >= S6 Then R4 = 2
                    If S4 < S3 And S4 >= S1 And S4 >= S2 And S4 >= S5 And S4 >= S6 Then R4 = 2
                    If S4 < S5 And S4 >= S1 And S4 >= S2 And S4 >= S3 And S4 >= S6 Then R4 = 2
                    If S4 < S6 And S4 >= S1 And S4 >= S2 And S4 >= S3 And S4 >= S5 Then R4 = 2
                    If S5 < S1 And S5 >= S2 And S5 >= S3 And S5 >= S4 And S5 >= S6 Then R5 = 2
                    If S5 < S2 And S5 >= S1 And S5 >= S3 And S5 >= S4 And S5 >= S6 Then R5 = 2
                    If S5 < S3 And S5 >= S1 And S5 >= S2 And S5 >= S4 And S5 >= S6 Then R5 = 2
                    If S5 < S4 And S5 >= S1 And S5 >= S2 And S5 >= S3 And S5 >= S6 Then R5 = 2
                    If S5 < S6 And S5 >= S1 And S5 >= S2 And S5 >= S3 And S5 >= S4 Then R5 = 2
                    If S6 < S1 And S6 >= S2 And S6 >= S3 And S6 >= S4 And S6 >= S5 Then R6 = 2
                    If S6 < S2 And S6 >= S1 And S6 >= S3 And S6 >= S4 And S6 >= S5 Then R6 = 2
                    If S6 < S3 And S6 >= S1 And S6 >= S2 And S6 >= S4 And S6 >= S5 Then R6 = 2
                    If S6 < S4 And S6 >= S1 And S6 >= S2 And S6 >= S3 And S6 >= S5 Then R6 = 2
                    If S6 < S5 And S6 >= S1 And S6 >= S2 And S6 >= S3 And S6 >= S4 Then R6 = 2
                Case 3
                    ' Place 3 needs exactly two strictly larger values, and the ten lines per
                    ' value are the ten ways to pick those two from the other five. With 50, 50,
                    ' 30, 20, 10, 0, no value has exactly one larger value above it, so place 2
                    ' goes to no one.
                    If S1 < S2 And S1 < S3 And S1 >= S4 And S1 >= S5 And S1 >= S6 Then R1 = 3
                    If S1 < S2 And S1 < S4 And S1 >= S3 And S1 >= S5 And S1 >= S6 Then R1 = 3
                    If S1 < S2 And S1 < S5 And S1 >= S3 And S1 >= S4 And S1 >= S6 Then R1 = 3
                    If S1 < S2 And S1 < S6 And S1 >= S3 And S1 >= S4 And S1 >= S5 Then R1 = 3
                    If S1 < S3 And S1 < S4 And S1 >= S2 And S1 >= S5 And S1 >= S6 Then R1 = 3
                    If S1 < S3 And S1 < S5 And S1 >= S2 And S1 >= S4 And S1 >= S6 Then R1 = 3
                    If S1 < S3 And S1 < S6 And S1 >= S2 And S1 >= S4 And S1 >= S5 Then R1 = 3
                    If S1 < S4 And S1 < S5 And S1 >= S2 And S1 >= S3 And S1 >= S6 Then R1 = 3
                    If S1 < S4 And S1 < S6 And S1 >= S2 And S1 >= S3 And S1 >= S5 Then R1 = 3
                    If S1 < S5 And S1 < S6 And S1 >= S2 And S1 >= S3 And S1 >= S4 Then R1 = 3
                    If S2 < S1 And S2 < S3 And S2 >= S4 And S2 >= S5 And S2 >= S6 Then R2 = 3
                    If S2 < S1 And S2 < S4 And S2 >= S3 And S2 >= S5 And S2 >= S6 Then R2 = 3
                    If S2 < S1 And S2 < S5 And S2 >= S3 And S2 >= S4 And S2 >= S6 Then R2 = 3
                    If S2 < S1 And S2 < S6 And S2 >= S3 And S2 >= S4 And S2 >= S5 Then R2 = 3
                    If S2 < S3 And S2 < S4 And S2 >= S1 And S2 >= S5 And S2 >= S6 Then R2 = 3
                    If S2 < S3 And S2 < S5 And S2 >= S1 And S2 >= S4 And S2 >= S6 Then R2 = 3
                    If S2 < S3 And S2 < S6 And S2 >= S1 And S2 >= S4 And S2 >= S5 Then R2 = 3
                    If S2 < S4 And S2 < S5 And S2 >= S1 And S2 >= S3 And S2 >= S6 Then R2 = 3
                    If S2 < S4 And S2 < S6 And S2 >= S1 And S2 >= S3 And S2 >= S5 Then R2 = 3
                    If S2 < S5 And S2 < S6 And S2 >= S1 And S2 >= S3 And S2 >= S4 Then R2 = 3
                    ' Example for S3: with S = 50, 50, 30, 20, 10, 0 this line holds, since S3 is
                    ' below S1 and S2 and at least S4, S5 and S6, so R3 becomes 3, which yields
                    ' the 1, 1, 3 ordering.
                    If S3 < S1 And S3 < S2 And S3 >= S4 And S3 >= S5 And S3 >= S6 Then R3 = 3
                    If S3 < S1 And S3 < S4 And S3 >= S2 And S3 >= S5 And S3 >= S6 Then R3 = 3
                    If S3 < S1 And S3 < S5 And S3 >= S2 And S3 >= S4 And S3 >= S6 Then R3 = 3
                    If S3 < S1 And S3 < S6 And S3 >= S2 And S3 >= S4 And S3 >= S5 Then R3 = 3
                    If S3 < S2 And S3 < S4 And S3 >= S1 And S3 >= S5 And S3 >= S6 Then R3 = 3
                    If S3 < S2 And S3 < S5 And S3 >= S1 And S3 >= S4 And S3 >= S6 Then R3 = 3
                    If S3 < S2 And S3 < S6 And S3 >= S1 And S3 >= S4 And S3 >= S5 Then R3 = 3
                    If S3 < S4 And S3 < S5 And S3 >= S1 And S3 >= S2 And S3 >= S6 Then R3 = 3
                    If S3 < S4 And S3 < S6 And S3 >= S1 And S3 >= S2 And S3 >= S5 Then R3 = 3
                    If S3 < S5 And S3 < S6 And S3 >= S1 And S3 >= S2 And S3 >= S4 Then R3 = 3
                    If S4 < S1 And S4 < S2 And S4 >= S3 And S4 >= S5 And S4 >= S6 Then R4 = 3
                    If S4 < S1 And S4 < S3 And S4 >= S2 And S4 >= S5 And S4 >= S6 Then R4 = 3
                    If S4 < S1 And S4 < S5 And S4 >= S2 And S4 >= S3 And S4 >= S6 Then R4 = 3
                    If S4 < S1 And S4 < S6 And S4 >= S2 And S4 >= S3 And S4 >= S5 Then R4 = 3
                    If S4 < S2 And S4 < S3 And S4 >= S1 And S4 >= S5 And S4 >= S6 Then R4 = 3
                    If S4 < S2 And S4 < S5 And S4 >= S1 And S4 >= S3 And S4 >= S6 Then R4 = 3
                    If S4 < S2 And S4 < S6 And S4 >= S1 And S4 >= S3 And S4 >= S5 Then R4 = 3
                    If S4 < S3 And S4 < S5 And S4 >= S1 And S4 >= S2 And S4 >= S6 Then R4 = 3
                    If S4 < S3 And S4 < S6 And S4 >= S1 And S4 >= S2 And S4 >= S5 Then R4 = 3
                    If S4 < S5 And S4 < S6 And S4 >= S1 And S4 >= S2 And S4 >= S3 Then R4 = 3
                    If S5 < S1 And S5 < S2 And S5 >= S3 And S5 >= S4 And S5 >= S6 Then R5 = 3
                    If S5 < S1 And S5 < S3 And S5 >= S2 And S5 >= S4 And S5 >= S6 Then R5 = 3
                    If S5 < S1 And S5 < S4 And S5 >= S2 And S5 >= S3 And S5 >= S6 Then R5 = 3
                    If S5 < S1 And S5 < S6 And S5 >= S2 And S5 >= S3 And S5 >= S4 Then R5 = 3
                    If S5 < S2 And S5 < S3 And S5 >= S1 And S5 >= S4 And S5 >= S6 Then R5 = 3
                    If S5 < S2 And S5 < S4 And S5 >= S1 And S5 >= S3 And S5 >= S6 Then R5 = 3
                    If S5 < S2 And S5 < S6 And S5 >= S1 And S5 >= S3 And S5 >= S4 Then R5 = 3
                    If S5 < S3 And S5 < S4 And S5 >= S1 And S5 >= S2 And S5 >= S6 Then R5 = 3
                    If S5 < S3 And S5 < S6 And S5 >= S1 And S5 >= S2 And S5 >= S5 Then R5 = 3
                    If S5 < S4 And S5 < S6 And S5 >= S1 And S5 >= S2 And S5 >= S3 Then R5 = 3
                    If S6 < S1 And S6 < S2 And S6 >= S3 And S6 >= S4 And S6 >= S5 Then R6 = 3
                    If S6 < S1 And S6 < S3 And S6 >= S2 And S6 >= S4 And S6 >= S5 Then R6 = 3
                    If S6 < S1 And S6 < S4 And S6 >= S2 And S6 >= S3 And S6 >= S5 Then R6 = 3
                    If S6 < S1 And S6 < S5 And S6 >= S2 And S6 >= S3 And S6 >= S4 Then R6 = 3
                    If S6 < S2 And S6 < S3 And S6 >= S1 And S6 >= S4 And S6 >= S5 Then R6 = 3
                    If S6 < S2 And S6 < S4 And S6 >= S1 And S6 >= S3 And S6 >= S5 Then R6 = 3
                    If S6 < S2 And S6 < S5 And S6 >= S1 And S6 >= S3 And S6 >= S4 Then R6 = 3
                    If S6 < S3 And S6 < S4 And S6 >= S1 And S6 >= S2 And S6 >= S5 Then R6 = 3
                    If S6 < S3 And S6 < S5 And S6 >= S1 And S6 >= S2 And S6 >= S4 Then R6 = 3
                    If S6 < S4 And S6 < S5 And S6 >= S1 And S6 >= S2 And S6 >= S3 Then R6 = 3
                Case 4
                    ' Place 4 needs three strictly larger values and two that are no larger, which
                    ' gives ten combinations per value. Example: S = 60, 50, 40, 30, 30, 10, where
                    ' S4 and S5 each sit below the three larger values and at least match the
                    ' rest, so both get 4 and place 5 is skipped.
                    If S1 < S2 And S1 < S3 And S1 < S4 And S1 >= S5 And S1 >= S6 Then R1 = 4
                    If S1 < S2 And S1 < S3 And S1 < S5 And S1 >= S4 And S1 >= S6 Then R1 = 4
                    If S1 < S2 And S1 < S3 And S1 < S6 And S1 >= S4 And S1 >= S5 Then R1 = 4
                    If S1 < S2 And S1 < S4 And S1 < S5 And S1 >= S3 And S1 >= S6 Then R1 = 4
                    If S1 < S2 And S1 < S4 And S1 < S6 And S1 >= S3 And S1 >= S5 Then R1 = 4
                    If S1 < S2 And S1 < S5 And S1 < S6 And S1 >= S3 And S1 >= S4 Then R1 = 4
                    If S1 < S3 And S1 < S4 And S1 < S5 And S1 >= S2 And S1 >= S6 Then R1 = 4
                    If S1 < S3 And S1 < S4 And S1 < S6 And S1 >= S2 And S1 >= S5 Then R1 = 4
                    If S1 < S3 And S1 < S5 And S1 < S6 And S1 >= S2 And S1 >= S4 Then R1 = 4
                    If S1 < S4 And S1 < S5 And S1 < S6 And S1 >= S2 And S1 >= S3 Then R1 = 4
                    If S2 < S1 And S2 < S3 And S2 < S4 And S2 >= S5 And S2 >= S6 Then R2 = 4
                    If S2 < S1 And S2 < S3 And S2 < S5 And S2 >= S4 And S2 >= S6 Then R2 = 4
                    If S2 < S1 And S2 < S3 And S2 < S6 And S2 >= S4 And S2 >= S5 Then R2 = 4
                    If S2 < S1 And S2 < S4 And S2 < S5 And S2 >= S3 And S2 >= S6 Then R2 = 4
                    If S2 < S1 And S2 < S4 And S2 < S6 And S2 >= S3 And S2 >= S5 Then R2 = 4
                    If S2 < S1 And S2 < S5 And S2 < S6 And S2 >= S3 And S2 >= S4 Then R2 = 4
                    If S2 < S3 And S2 < S4 And S2 < S5 And S2 >= S1 And S2 >= S6 Then R2 = 4
                    If S2 < S3 And S2 < S4 And S2 < S6 And S2 >= S1 And S2 >= S5 Then R2 = 4
                    If S2 < S3 And S2 < S5 And S2 < S6 And S2 >= S1 And S2 >= S4 Then R2 = 4
                    If S2 < S4 And S2 < S5 And S2 < S6 And S2 >= S1 And S2 >= S3 Then R2 = 4
                    If S3 < S1 And S3 < S2 And S3 < S4 And S3 >= S5 And S3 >= S6 Then R3 = 4
                    If S3 < S1 And S3 < S2 And S3 < S5 And S3 >= S4 And S3 >= S6 Then R3 = 4
                    If S3 < S1 And S3 < S2 And S3 < S6 And S3 >= S4 And S3 >= S5 Then R3 = 4
                    If S3 < S1 And S3 < S4 And S3 < S5 And S3 >= S2 And S3 >= S6 Then R3 = 4
                    If S3 < S1 And S3 < S4 And S3 < S6 And S3 >= S2 And S3 >= S5 Then R3 = 4
                    If S3 < S1 And S3 < S5 And S3 < S6 And S3 >= S2 And S3 >= S4 Then R3 = 4
                    If S3 < S2 And S3 < S4 And S3 < S5 And S3 >= S1 And S3 >= S6 Then R3 = 4
                    If S3 < S2 And S3 < S4 And S3 < S6 And S3 >= S1 And S3 >= S5 Then R3 = 4
                    If S3 < S2 And S3 < S5 And S3 < S6 And S3 >= S1 And S3 >= S4 Then R3 = 4
                    If S3 < S4 And S3 < S5 And S3 < S6 And S3 >= S1 And S3 >= S2 Then R3 = 4
                    ' In the example 60, 50, 40, 30, 30, 10 this is the line that holds for S4: it
                    ' is below S1, S2 and S3, equal to S5 and above S6.
                    If S4 < S1 And S4 < S2 And S4 < S3 And S4 >= S5 And S4 >= S6 Then R4 = 4
                    If S4 < S1 And S4 < S2 And S4 < S5 And S4 >= S3 And S4 >= S6 Then R4 = 4
                    If S4 < S1 And S4 < S2 And S4 < S6 And S4 >= S3 And S4 >= S5 Then R4 = 4
                    If S4 < S1 And S4 < S3 And S4 < S5 And S4 >= S4 And S4 >= S6 Then R4 = 4
                    If S4 < S1 And S4 < S3 And S4 < S6 And S4 >= S4 And S4 >= S5 Then R4 = 4
                    If S4 < S1 And S4 < S5 And S4 < S6 And S4 >= S2 And S4 >= S3 Then R4 = 4
                    If S4 < S2 And S4 < S3 And S4 < S5 And S4 >= S1 And S4 >= S6 Then R4 = 4
                    If S4 < S2 And S4 < S3 And S4 < S6 And S4 >= S1 And S4 >= S5 Then R4 = 4
                    If S4 < S2 And S4 < S5 And S4 < S6 And S4 >= S1 And S4 >= S3 Then R4 = 4
                    If S4 < S3 And S4 < S5 And S4 < S6 And S4 >= S1 And S4 >= S2 Then R4 = 4
                    If S5 < S1 And S5 < S2 And S5 < S3 And S5 >= S4 And S5 >= S6 Then R5 = 4
                    If S5 < S1 And S5 < S2 And S5 < S4 And S5 >= S3 And S5 >= S6 Then R5 = 4
                    If S5 < S1 And S5 < S2 And S5 < S6 And S5 >= S3 And S5 >= S4 Then R5 = 4
                    If S5 < S1 And S5 < S3 And S5 < S4 And S5 >= S2 And S5 >= S6 Then R5 = 4
                    If S5 < S1 And S5 < S3 And S5 < S6 And S5 >= S2 And S5 >= S4 Then R5 = 4
                    If S5 < S1 And S5 < S4 And S5 < S6 And S5 >= S2 And S5 >= S3 Then R5 = 4
                    If S5 < S2 And S5 < S3 And S5 < S4 And S5 >= S1 And S5 >= S6 Then R5 = 4
                    If S5 < S2 And S5 < S3 And S5 < S6 And S5 >= S1 And S5 >= S5 Then R5 = 4
                    If S5 < S2 And S5 < S4 And S5 < S6 And S5 >= S1 And S5 >= S3 Then R5 = 4
                    If S5 < S3 And S5 < S4 And S5 < S6 And S5 >= S1 And S5 >= S2 Then R5 = 4
                    If S6 < S1 And S6 < S2 And S6 < S3 And S6 >= S4 And S6 >= S5 Then R6 = 4
                    If S6 < S1 And S6 < S2 And S6 < S4 And S6 >= S3 And S6 >= S5 Then R6 = 4
                    If S6 < S1 And S6 < S2 And S6 < S5 And S6 >= S3 And S6 >= S4 Then R6 = 4
                    If S6 < S1 And S6 < S3 And S6 < S4 And S6 >= S2 And S6 >= S5 Then R6 = 4
                    If S6 < S1 And S6 < S3 And S6 < S5 And S6 >= S2 And S6 >= S4 Then R6 = 4
                    If S6 < S1 And S6 < S4 And S6 < S5 And S6 >= S2 And S6 >= S3 Then R6 = 4
                    If S6 < S2 And S6 < S3 And S6 < S4 And S6 >= S1 And S6 >= S5 Then R6 = 4
                    If S6 < S2 And S6 < S3 And S6 < S5 And S6 >= S1 And S6 >= S4 Then R6 = 4
                    If S6 < S2 And S6 < S4 And S6 < S5 And S6 >= S1 And S6 >= S3 Then R6 = 4
                    If S6 < S3 And S6 < S4 And S6 < S5 And S6 >= S1 And S6 >= S2 Then R6 = 4
                Case 5
                    ' Place 5 leaves only one other value that may be equal or smaller, and the
                    ' five lines per value pick which one. Example: S = 9, 8, 7, 6, 2, 2, where S5
                    ' and S6 each fall below the four larger values and equal each other, so both
                    ' get 5.
                    If S1 < S2 And S1 < S3 And S1 < S4 And S1 < S5 And S1 >= S6 Then R1 = 5
                    If S1 < S2 And S1 < S3 And S1 < S4 And S1 < S6 And S1 >= S5 Then R1 = 5
                    If S1 < S2 And S1 < S3 And S1 < S5 And S1 < S6 And S1 >= S4 Then R1 = 5
                    If S1 < S2 And S1 < S4 And S1 < S5 And S1 < S6 And S1 >= S3 Then R1 = 5
                    If S1 < S3 And S1 < S4 And S1 < S5 And S1 < S6 And S1 >= S2 Then R1 = 5
                    If S2 < S1 And S2 < S3 And S2 < S4 And S2 < S5 And S2 >= S6 Then R2 = 5
                    If S2 < S1 And S2 < S3 And S2 < S4 And S2 < S6 And S2 >= S5 Then R2 = 5
                    If S2 < S1 And S2 < S3 And S2 < S5 And S2 < S6 And S2 >= S4 Then R2 = 5
                    If S2 < S1 And S2 < S4 And S2 < S5 And S2 < S6 And S2 >= S3 Then R2 = 5
                    If S2 < S3 And S2 < S4 And S2 < S5 And S2 < S6 And S2 >= S1 Then R2 = 5
                    If S3 < S1 And S3 < S2 And S3 < S4 And S3 < S5 And S3 >= S6 Then R3 = 5
                    If S3 < S1 And S3 < S2 And S3 < S4 And S3 < S6 And S3 >= S5 Then R3 = 5
                    If S3 < S1 And S3 < S2 And S3 < S5 And S3 < S6 And S3 >= S4 Then R3 = 5
                    If S3 < S1 And S3 < S4 And S3 < S5 And S3 < S6 And S3 >= S2 Then R3 = 5
                    If S3 < S2 And S3 < S4 And S3 < S5 And S3 < S6 And S3 >= S1 Then R3 = 5
                    If S4 < S1 And S4 < S2 And S4 < S3 And S4 < S5 And S4 >= S6 Then R4 = 5
                    If S4 < S1 And S4 < S2 And S4 < S3 And S4 < S6 And S4 >= S5 Then R4 = 5
                    If S4 < S1 And S4 < S2 And S4 < S5 And S4 < S6 And S4 >= S3 Then R4 = 5
                    If S4 < S1 And S4 < S3 And S4 < S5 And S4 < S6 And S4 >= S2 Then R4 = 5
                    If S4 < S2 And S4 < S3 And S4 < S5 And S4 < S6 And S4 >= S1 Then R4 = 5
                    ' With S = 9, 8, 7, 6, 2, 2 this line holds for S5, because the equal S6
                    ' passes the at-least test while the first four are strictly larger.
                    If S5 < S1 And S5 < S2 And S5 < S3 And S5 < S4 And S5 >= S6 Then R5 = 5
                    If S5 < S1 And S5 < S2 And S5 < S3 And S5 < S6 And S5 >= S4 Then R5 = 5
                    If S5 < S1 And S5 < S2 And S5 < S4 And S5 < S6 And S5 >= S3 Then R5 = 5
                    If S5 < S1 And S5 < S3 And S5 < S4 And S5 < S6 And S5 >= S2 Then R5 = 5
                    If S5 < S2 And S5 < S3 And S5 < S4 And S5 < S6 And S5 >= S1 Then R5 = 5
                    If S6 < S1 And S6 < S2 And S6 < S3 And S6 < S4 And S6 >= S5 Then R6 = 5
                    If S6 < S1 And S6 < S2 And S6 < S3 And S6 < S5 And S6 >= S4 Then R6 = 5
                    If S6 < S1 And S6 < S2 And S6 < S4 And S6 < S5 And S6 >= S3 Then R6 = 5
                    If S6 < S1 And S6 < S3 And S6 < S4 And S6 < S5 And S6 >= S2 Then R6 = 5
                    If S6 < S2 And S6 < S3 And S6 < S4 And S6 < S5 And S6 >= S1 Then R6 = 5
                Case 6
                    ' Place 6 needs a value strictly below all five others, so it is given only
                    ' when the smallest value is unique. A tie at the bottom leaves place 6
                    ' unused, and the tied values keep the place set by an earlier block.
                    If S1 < S2 And S1 < S3 And S1 < S4 And S1 < S5 And S1 < S6 Then R1 = 6
                    If S2 < S1 And S2 < S3 And S2 < S4 And S2 < S5 And S2 < S6 Then R2 = 6
                    If S3 < S1 And S3 < S2 And S3 < S4 And S3 < S5 And S3 < S6 Then R3 = 6
                    If S4 < S1 And S4 < S2 And S4 < S3 And S4 < S5 And S4 < S6 Then R4 = 6
                    If S5 < S1 And S5 < S2 And S5 < S3 And S5 < S4 And S5 < S6 Then R5 = 6
                    ' In the example 9, 8, 7, 6, 2, 2 the equal S5 stops this test, so R6 keeps
                    ' the 5 set in the previous block. In 60, 50, 40, 30, 30, 10 it holds and R6
                    ' becomes 6.
                    If S6 < S1 And S6 < S2 And S6 < S3 And S6 < S4 And S6 < S5 Then R6 = 6
            End Select
        Next

        ' The labels are filled only after all six blocks have run, so each one shows the final
        ' value of its R field. That includes a value carried over from an earlier call when no
        ' line matched its S value this time.
        lblRank1.Text = R1
        lblRank2.Text = R2
        lblRank3.Text = R3
        lblRank4.Text = R4
        lblRank5.Text = R5
        lblRank6.Text = R6
    End Sub
End Class

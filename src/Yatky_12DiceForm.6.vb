' Ranks six values and shows the ranks in six labels, and resets form state for a new game or a
' new turn. Rank compares S1 to S6 pairwise and gives each one the rank 1 plus the number of other
' values strictly greater than it. It writes the results into R1 to R6 and then into lblRank1 to
' lblRank6. Each of the six lblScoreN TextChanged handlers calls Rank, so the ranking is
' recomputed whenever any score label's text changes. ResetGame restores cash, names, hand fields
' and controls to their opening values and saves settings, while ResetTurn turns the roll button
' on and the keep controls off for a fresh turn.
Partial Public Class Yatky_12DiceForm
    Inherits Form

    ''' <summary>
    ''' Works case by case instead of sorting. Case x holds, for each of the six values, one
    ''' condition per way of choosing which x of the other five are strictly greater, and a match
    ''' sets that value's rank to x+1. Ties therefore share the better rank and the next rank is
    ''' skipped: for S = 50, 80, 80, 20, 50, 10 the ranks come out 3, 1, 1, 5, 3, 6. Rank uses S1 to
    ''' S6 as they stand and never reads the score labels.
    ''' </summary>
    Sub Rank()
        ' i and x only drive the Select; Rank keeps no state of its own beyond what it writes into
        ' R1 to R6.
        Dim i, x As Integer
        i = 1
        ' i runs from 1 to 6, so x runs from 0 to 5 and the loop visits every Case exactly once,
        ' in increasing order; if two cases both match the same value, the assignment from the
        ' later case is the one that remains.
        Do While i < 7
            x = i - 1
            ' Each pass handles one rank level for all six values at once, not one value at a
            ' time.
            Select Case x
                ' Zero others strictly greater means the value is at least every other one, so
                ' every value tied for the top gets rank 1; with S1 = S2 = 80 and the rest lower,
                ' R1 and R2 are both 1.
                Case 0
                    If (S1 >= S2 And S1 >= S3 And S1 >= S4 And S1 >= S5 And S1 >= S6) Then R1 = 1
                    If (S2 >= S1 And S2 >= S3 And S2 >= S4 And S2 >= S5 And S2 >= S6) Then R2 = 1
                    If (S3 >= S1 And S3 >= S2 And S3 >= S4 And S3 >= S5 And S3 >= S6) Then R3 = 1
                    If (S4 >= S1 And S4 >= S2 And S4 >= S3 And S4 >= S5 And S4 >= S6) Then R4 = 1
                    If (S5 >= S1 And S5 >= S2 And S5 >= S3 And S5 >= S4 And S5 >= S6) Then R5 = 1
                    If (S6 >= S1 And S6 >= S2 And S6 >= S3 And S6 >= S4 And S6 >= S5) Then R6 = 1
                ' Rank 2 needs exactly one other value strictly above and the remaining four at or
                ' below; each value has five lines here, one for each choice of that single higher
                ' value.
                Case 1
                    ' Example: with S = 60, 70, 40, 40, 30, 20 this line matches (S1 is below S2
                    ' and at or above the rest), so R1 becomes 2. When two values tie at the top,
                    ' the next value down has two values above it, matches nothing here, and gets
                    ' 3 in Case 2.
                    If (S1 < S2 And S1 >= S3 And S1 >= S4 And S1 >= S5 And S1 >= S6) Then R1 = 2
                    If (S1 < S3 And S1 >= S2 And S1 >= S4 And S1 >= S5 And S1 >= S6) Then R1 = 2
                    If (S1 < S4 And S1 >= S2 And S1 >= S3 And S1 >= S5 And S1 >= S6) Then R1 = 2
                    If (S1 < S5 And S1 >= S2 And S1 >= S3 And S1 >= S4 And S1 >= S6) Then R1 = 2
                    If (S1 < S6 And S1 >= S2 And S1 >= S3 And S1 >= S4 And S1 >= S5) Then R1 = 2
                    If (S2 < S1 And S2 >= S3 And S2 >= S4 And S2 >= S5 And S2 >= S6) Then R2 = 2
                    If (S2 < S3 And S2 >= S1 And S2 >= S4 And S2 >= S5 And S2 >= S6) Then R2 = 2
                    If (S2 < S4 And S2 >= S1 And S2 >= S3 And S2 >= S5 And S2 >= S6) Then R2 = 2
                    If (S2 < S5 And S2 >= S1 And S2 >= S3 And S2 >= S4 And S2 >= S6) Then R2 = 2
                    If (S2 < S6 And S2 >= S1 And S2 >= S3 And S2 >= S4 And S2 >= S5) Then R2 = 2
                    If (S3 < S1 And S3 >= S2 And S3 >= S4 And S3 >= S5 And S3 >= S6) Then R3 = 2
                    If (S3 < S2 And S3 >= S1 And S3 >= S4 And S3 >= S5 And S3 >= S6) Then R3 = 2
                    If (S3 < S4 And S3 >= S1 And S3 >= S2 And S3 >= S5 And S3 >= S6) Then R3 = 2
                    If (S3 < S5 And S3 >= S1 And S3 >= S2 And S3 >= S4 And S3 >= S6) Then R3 = 2
                    If (S3 < S6 And S3 >= S1 And S3 >= S2 And S3 >= S4 And S3 >= S5) Then R3 = 2
                    If (S4 < S1 And S4 >= S2 And S4 >= S3 And S4 >= S5 And S4 >= S6) Then R4 = 2
                    If (S4 < S2 And S4 >= S1 And S4 >= S3 And S4 >= S5 And S4 >= S6) Then R4 = 2
                    If (S4 < S3 And S4 >= S1 And S4 >= S2 And S4 >= S5 And S4 >= S6) Then R4 = 2
                    If (S4 < S5 And S4 >= S1 And S4 >= S2 And S4 >= S3 And S4 >= S6) Then R4 = 2
                    If (S4 < S6 And S4 >= S1 And S4 >= S2 And S4 >= S3 And S4 >= S5) Then R4 = 2
                    If (S5 < S1 And S5 >= S2 And S5 >= S3 And S5 >= S4 And S5 >= S6) Then R5 = 2
                    If (S5 < S2 And S5 >= S1 And S5 >= S3 And S5 >= S4 And S5 >= S6) Then R5 = 2
                    If (S5 < S3 And S5 >= S1 And S5 >= S2 And S5 >= S4 And S5 >= S6) Then R5 = 2
                    If (S5 < S4 And S5 >= S1 And S5 >= S2 And S5 >= S3 And S5 >= S6) Then R5 = 2
                    If (S5 < S6 And S5 >= S1 And S5 >= S2 And S5 >= S3 And S5 >= S4) Then R5 = 2
                    If (S6 < S1 And S6 >= S2 And S6 >= S3 And S6 >= S4 And S6 >= S5) Then R6 = 2
                    If (S6 < S2 And S6 >= S1 And S6 >= S3 And S6 >= S4 And S6 >= S5) Then R6 = 2
                    If (S6 < S3 And S6 >= S1 And S6 >= S2 And S6 >= S4 And S6 >= S5) Then R6 = 2
                    If (S6 < S4 And S6 >= S1 And S6 >= S2 And S6 >= S3 And S6 >= S5) Then R6 = 2
                    If (S6 < S5 And S6 >= S1 And S6 >= S2 And S6 >= S3 And S6 >= S4) Then R6 = 2

                ' Rank 3 needs exactly two others strictly above; the ten lines per value are the
                ' ten ways to pick two of the other five as the higher pair, with the remaining
                ' three required to be at or below.
                Case 2
                    ' With S = 50, 80, 80, 20, 50, 10, S1 has exactly S2 and S3 above it and is at
                    ' or above S4, S5 and S6, so this line sets R1 to 3. S5, tied with S1, gets 3
                    ' the same way from its own group.
                    If (S1 < S2 And S1 < S3 And S1 >= S4 And S1 >= S5 And S1 >= S6) Then R1 = 3
                    If (S1 < S2 And S1 < S4 And S1 >= S3 And S1 >= S5 And S1 >= S6) Then R1 = 3
                    If (S1 < S2 And S1 < S5 And S1 >= S3 And S1 >= S4 And S1 >= S6) Then R1 = 3
                    If (S1 < S2 And S1 < S6 And S1 >= S3 And S1 >= S4 And S1 >= S5) Then R1 = 3
                    If (S1 < S3 And S1 < S4 And S1 >= S2 And S1 >= S5 And S1 >= S6) Then R1 = 3
                    If (S1 < S3 And S1 < S5 And S1 >= S2 And S1 >= S4 And S1 >= S6) Then R1 = 3
                    If (S1 < S3 And S1 < S6 And S1 >= S2 And S1 >= S4 And S1 >= S5) Then R1 = 3
                    If (S1 < S4 And S1 < S5 And S1 >= S2 And S1 >= S3 And S1 >= S6) Then R1 = 3
                    If (S1 < S4 And S1 < S6 And S1 >= S2 And S1 >= S3 And S1 >= S5) Then R1 = 3
                    If (S1 < S5 And S1 < S6 And S1 >= S2 And S1 >= S3 And S1 >= S4) Then R1 = 3
                    If (S2 < S1 And S2 < S3 And S2 >= S4 And S2 >= S5 And S2 >= S6) Then R2 = 3
                    If (S2 < S1 And S2 < S4 And S2 >= S3 And S2 >= S5 And S2 >= S6) Then R2 = 3
                    If (S2 < S1 And S2 < S5 And S2 >= S3 And S2 >= S4 And S2 >= S6) Then R2 = 3
                    If (S2 < S1 And S2 < S6 And S2 >= S3 And S2 >= S4 And S2 >= S5) Then R2 = 3
                    If (S2 < S3 And S2 < S4 And S2 >= S1 And S2 >= S5 And S2 >= S6) Then R2 = 3
                    If (S2 < S3 And S2 < S5 And S2 >= S1 And S2 >= S4 And S2 >= S6) Then R2 = 3
                    If (S2 < S3 And S2 < S6 And S2 >= S1 And S2 >= S4 And S2 >= S5) Then R2 = 3
                    If (S2 < S4 And S2 < S5 And S2 >= S1 And S2 >= S3 And S2 >= S6) Then R2 = 3
                    If (S2 < S4 And S2 < S6 And S2 >= S1 And S2 >= S3 And S2 >= S5) Then R2 = 3
                    If (S2 < S5 And S2 < S6 And S2 >= S1 And S2 >= S3 And S2 >= S4) Then R2 = 3
                    If (S3 < S1 And S3 < S2 And S3 >= S4 And S3 >= S5 And S3 >= S6) Then R3 = 3
                    If (S3 < S1 And S3 < S4 And S3 >= S2 And S3 >= S5 And S3 >= S6) Then R3 = 3
                    If (S3 < S1 And S3 < S5 And S3 >= S2 And S3 >= S4 And S3 >= S6) Then R3 = 3
                    If (S3 < S1 And S3 < S6 And S3 >= S2 And S3 >= S4 And S3 >= S5) Then R3 = 3
                    If (S3 < S2 And S3 < S4 And S3 >= S1 And S3 >= S5 And S3 >= S6) Then R3 = 3
                    If (S3 < S2 And S3 < S5 And S3 >= S1 And S3 >= S4 And S3 >= S6) Then R3 = 3
                    If (S3 < S2 And S3 < S6 And S3 >= S1 And S3 >= S4 And S3 >= S5) Then R3 = 3
                    If (S3 < S4 And S3 < S5 And S3 >= S1 And S3 >= S2 And S3 >= S6) Then R3 = 3
                    If (S3 < S4 And S3 < S6 And S3 >= S1 And S3 >= S2 And S3 >= S5) Then R3 = 3
                    If (S3 < S5 And S3 < S6 And S3 >= S1 And S3 >= S2 And S3 >= S4) Then R3 = 3
                    If (S4 < S1 And S4 < S2 And S4 >= S3 And S4 >= S5 And S4 >= S6) Then R4 = 3
                    If (S4 < S1 And S4 < S3 And S4 >= S2 And S4 >= S5 And S4 >= S6) Then R4 = 3
                    If (S4 < S1 And S4 < S5 And S4 >= S2 And S4 >= S3 And S4 >= S6) Then R4 = 3
                    If (S4 < S1 And S4 < S6 And S4 >= S2 And S4 >= S3 And S4 >= S5) Then R4 = 3
                    If (S4 < S2 And S4 < S3 And S4 >= S1 And S4 >= S5 And S4 >= S6) Then R4 = 3
                    If (S4 < S2 And S4 < S5 And S4 >= S1 And S4 >= S3 And S4 >= S6) Then R4 = 3
                    If (S4 < S2 And S4 < S6 And S4 >= S1 And S4 >= S3 And S4 >= S5) Then R4 = 3
                    If (S4 < S3 And S4 < S5 And S4 >= S1 And S4 >= S2 And S4 >= S6) Then R4 = 3
                    If (S4 < S3 And S4 < S6 And S4 >= S1 And S4 >= S2 And S4 >= S5) Then R4 = 3
                    If (S4 < S5 And S4 < S6 And S4 >= S1 And S4 >= S2 And S4 >= S3) Then R4 = 3
                    If (S5 < S1 And S5 < S2 And S5 >= S3 And S5 >= S4 And S5 >= S6) Then R5 = 3
                    If (S5 < S1 And S5 < S3 And S5 >= S2 And S5 >= S4 And S5 >= S6) Then R5 = 3
                    If (S5 < S1 And S5 < S4 And S5 >= S2 And S5 >= S3 And S5 >= S6) Then R5 = 3
                    If (S5 < S1 And S5 < S6 And S5 >= S2 And S5 >= S3 And S5 >= S4) Then R5 = 3
                    If (S5 < S2 And S5 < S3 And S5 >= S1 And S5 >= S4 And S5 >= S6) Then R5 = 3
                    If (S5 < S2 And S5 < S4 And S5 >= S1 And S5 >= S3 And S5 >= S6) Then R5 = 3
                    If (S5 < S2 And S5 < S6 And S5 >= S1 And S5 >= S3 And S5 >= S4) Then R5 = 3
                    If (S5 < S3 And S5 < S4 And S5 >= S1 And S5 >= S2 And S5 >= S6) Then R5 = 3
                    If (S5 < S3 And S5 < S6 And S5 >= S1 And S5 >= S2 And S5 >= S5) Then R5 = 3
                    If (S5 < S4 And S5 < S6 And S5 >= S1 And S5 >= S2 And S5 >= S3) Then R5 = 3
                    If (S6 < S1 And S6 < S2 And S6 >= S3 And S6 >= S4 And S6 >= S5) Then R6 = 3
                    If (S6 < S1 And S6 < S3 And S6 >= S2 And S6 >= S4 And S6 >= S5) Then R6 = 3
                    If (S6 < S1 And S6 < S4 And S6 >= S2 And S6 >= S3 And S6 >= S5) Then R6 = 3
                    If (S6 < S1 And S6 < S5 And S6 >= S2 And S6 >= S3 And S6 >= S4) Then R6 = 3
                    If (S6 < S2 And S6 < S3 And S6 >= S1 And S6 >= S4 And S6 >= S5) Then R6 = 3
                    If (S6 < S2 And S6 < S4 And S6 >= S1 And S6 >= S3 And S6 >= S5) Then R6 = 3
                    If (S6 < S2 And S6 < S5 And S6 >= S1 And S6 >= S3 And S6 >= S4) Then R6 = 3
                    If (S6 < S3 And S6 < S4 And S6 >= S1 And S6 >= S2 And S6 >= S5) Then R6 = 3
                    If (S6 < S3 And S6 < S5 And S6 >= S1 And S6 >= S2 And S6 >= S4) Then R6 = 3
                    If (S6 < S4 And S6 < S5 And S6 >= S1 And S6 >= S2 And S6 >= S3) Then R6 = 3

                ' Rank 4 needs exactly three others strictly above; ten lines per value, one per
                ' choice of three higher values out of five, with the other two at or below.
                Case 3
                    ' Example: with S = 30, 80, 70, 60, 20, 10, S1 is below S2, S3 and S4 and at
                    ' or above S5 and S6, so this line sets R1 to 4.
                    If (S1 < S2 And S1 < S3 And S1 < S4 And S1 >= S5 And S1 >= S6) Then R1 = 4
                    If (S1 < S2 And S1 < S3 And S1 < S5 And S1 >= S4 And S1 >= S6) Then R1 = 4
                    If (S1 < S2 And S1 < S3 And S1 < S6 And S1 >= S4 And S1 >= S5) Then R1 = 4
                    If (S1 < S2 And S1 < S4 And S1 < S5 And S1 >= S3 And S1 >= S6) Then R1 = 4
                    If (S1 < S2 And S1 < S4 And S1 < S6 And S1 >= S3 And S1 >= S5) Then R1 = 4
                    If (S1 < S2 And S1 < S5 And S1 < S6 And S1 >= S3 And S1 >= S4) Then R1 = 4
                    If (S1 < S3 And S1 < S4 And S1 < S5 And S1 >= S2 And S1 >= S6) Then R1 = 4
                    If (S1 < S3 And S1 < S4 And S1 < S6 And S1 >= S2 And S1 >= S5) Then R1 = 4
                    If (S1 < S3 And S1 < S5 And S1 < S6 And S1 >= S2 And S1 >= S4) Then R1 = 4
                    If (S1 < S4 And S1 < S5 And S1 < S6 And S1 >= S2 And S1 >= S3) Then R1 = 4
                    If (S2 < S1 And S2 < S3 And S2 < S4 And S2 >= S5 And S2 >= S6) Then R2 = 4
                    If (S2 < S1 And S2 < S3 And S2 < S5 And S2 >= S4 And S2 >= S6) Then R2 = 4
                    If (S2 < S1 And S2 < S3 And S2 < S6 And S2 >= S4 And S2 >= S5) Then R2 = 4
                    If (S2 < S1 And S2 < S4 And S2 < S5 And S2 >= S3 And S2 >= S6) Then R2 = 4
                    If (S2 < S1 And S2 < S4 And S2 < S6 And S2 >= S3 And S2 >= S5) Then R2 = 4
                    If (S2 < S1 And S2 < S5 And S2 < S6 And S2 >= S3 And S2 >= S4) Then R2 = 4
                    If (S2 < S3 And S2 < S4 And S2 < S5 And S2 >= S1 And S2 >= S6) Then R2 = 4
                    If (S2 < S3 And S2 < S4 And S2 < S6 And S2 >= S1 And S2 >= S5) Then R2 = 4
                    If (S2 < S3 And S2 < S5 And S2 < S6 And S2 >= S1 And S2 >= S4) Then R2 = 4
                    If (S2 < S4 And S2 < S5 And S2 < S6 And S2 >= S1 And S2 >= S3) Then R2 = 4
                    If (S3 < S1 And S3 < S2 And S3 < S4 And S3 >= S5 And S3 >= S6) Then R3 = 4
                    If (S3 < S1 And S3 < S2 And S3 < S5 And S3 >= S4 And S3 >= S6) Then R3 = 4
                    If (S3 < S1 And S3 < S2 And S3 < S6 And S3 >= S4 And S3 >= S5) Then R3 = 4
                    If (S3 < S1 And S3 < S4 And S3 < S5 And S3 >= S2 And S3 >= S6) Then R3 = 4
                    If (S3 < S1 And S3 < S4 And S3 < S6 And S3 >= S2 And S3 >= S5) Then R3 = 4
                    If (S3 < S1 And S3 < S5 And S3 < S6 And S3 >= S2 And S3 >= S4) Then R3 = 4
                    If (S3 < S2 And S3 < S4 And S3 < S5 And S3 >= S1 And S3 >= S6) Then R3 = 4
                    If (S3 < S2 And S3 < S4 And S3 < S6 And S3 >= S1 And S3 >= S5) Then R3 = 4
                    If (S3 < S2 And S3 < S5 And S3 < S6 And S3 >= S1 And S3 >= S4) Then R3 = 4
                    If (S3 < S4 And S3 < S5 And S3 < S6 And S3 >= S1 And S3 >= S2) Then R3 = 4
                    If (S4 < S1 And S4 < S2 And S4 < S3 And S4 >= S5 And S4 >= S6) Then R4 = 4
                    If (S4 < S1 And S4 < S2 And S4 < S5 And S4 >= S3 And S4 >= S6) Then R4 = 4
                    If (S4 < S1 And S4 < S2 And S4 < S6 And S4 >= S3 And S4 >= S5) Then R4 = 4
                    If (S4 < S1 And S4 < S3 And S4 < S5 And S4 >= S4 And S4 >= S6) Then R4 = 4
                    If (S4 < S1 And S4 < S3 And S4 < S6 And S4 >= S4 And S4 >= S5) Then R4 = 4
                    If (S4 < S1 And S4 < S5 And S4 < S6 And S4 >= S2 And S4 >= S3) Then R4 = 4
                    If (S4 < S2 And S4 < S3 And S4 < S5 And S4 >= S1 And S4 >= S6) Then R4 = 4
                    If (S4 < S2 And S4 < S3 And S4 < S6 And S4 >= S1 And S4 >= S5) Then R4 = 4
                    If (S4 < S2 And S4 < S5 And S4 < S6 And S4 >= S1 And S4 >= S3) Then R4 = 4
                    If (S4 < S3 And S4 < S5 And S4 < S6 And S4 >= S1 And S4 >= S2) Then R4 = 4
                    If (S5 < S1 And S5 < S2 And S5 < S3 And S5 >= S4 And S5 >= S6) Then R5 = 4
                    If (S5 < S1 And S5 < S2 And S5 < S4 And S5 >= S3 And S5 >= S6) Then R5 = 4
                    If (S5 < S1 And S5 < S2 And S5 < S6 And S5 >= S3 And S5 >= S4) Then R5 = 4
                    If (S5 < S1 And S5 < S3 And S5 < S4 And S5 >= S2 And S5 >= S6) Then R5 = 4
                    If (S5 < S1 And S5 < S3 And S5 < S6 And S5 >= S2 And S5 >= S4) Then R5 = 4
                    If (S5 < S1 And S5 < S4 And S5 < S6 And S5 >= S2 And S5 >= S3) Then R5 = 4
                    If (S5 < S2 And S5 < S3 And S5 < S4 And S5 >= S1 And S5 >= S6) Then R5 = 4
                    If (S5 < S2 And S5 < S3 And S5 < S6 And S5 >= S1 And S5 >= S5) Then R5 = 4
                    If (S5 < S2 And S5 < S4 And S5 < S6 And S5 >= S1 And S5 >= S3) Then R5 = 4
                    If (S5 < S3 And S5 < S4 And S5 < S6 And S5 >= S1 And S5 >= S2) Then R5 = 4
                    If (S6 < S1 And S6 < S2 And S6 < S3 And S6 >= S4 And S6 >= S5) Then R6 = 4
                    If (S6 < S1 And S6 < S2 And S6 < S4 And S6 >= S3 And S6 >= S5) Then R6 = 4
                    If (S6 < S1 And S6 < S2 And S6 < S5 And S6 >= S3 And S6 >= S4) Then R6 = 4
                    If (S6 < S1 And S6 < S3 And S6 < S4 And S6 >= S2 And S6 >= S5) Then R6 = 4
                    If (S6 < S1 And S6 < S3 And S6 < S5 And S6 >= S2 And S6 >= S4) Then R6 = 4
                    If (S6 < S1 And S6 < S4 And S6 < S5 And S6 >= S2 And S6 >= S3) Then R6 = 4
                    If (S6 < S2 And S6 < S3 And S6 < S4 And S6 >= S1 And S6 >= S5) Then R6 = 4
                    If (S6 < S2 And S6 < S3 And S6 < S5 And S6 >= S1 And S6 >= S4) Then R6 = 4
                    If (S6 < S2 And S6 < S4 And S6 < S5 And S6 >= S1 And S6 >= S3) Then R6 = 4
                    If (S6 < S3 And S6 < S4 And S6 < S5 And S6 >= S1 And S6 >= S2) Then R6 = 4

                ' Rank 5 needs four others strictly above, leaving exactly one other at or below;
                ' the five lines per value name which one that is. Two values tied for lowest both
                ' land here, so in that case no value gets rank 6.
                Case 4
                    ' With S = 50, 80, 80, 20, 50, 10, S4 = 20 is below S1, S2, S3 and S5 and at
                    ' or above S6, so the matching line in its group sets R4 to 5.
                    If (S1 < S2 And S1 < S3 And S1 < S4 And S1 < S5 And S1 >= S6) Then R1 = 5
                    If (S1 < S2 And S1 < S3 And S1 < S4 And S1 < S6 And S1 >= S5) Then R1 = 5
                    If (S1 < S2 And S1 < S3 And S1 < S5 And S1 < S6 And S1 >= S4) Then R1 = 5
                    If (S1 < S2 And S1 < S4 And S1 < S5 And S1 < S6 And S1 >= S3) Then R1 = 5
                    If (S1 < S3 And S1 < S4 And S1 < S5 And S1 < S6 And S1 >= S2) Then R1 = 5
                    If (S2 < S1 And S2 < S3 And S2 < S4 And S2 < S5 And S2 >= S6) Then R2 = 5
                    If (S2 < S1 And S2 < S3 And S2 < S4 And S2 < S6 And S2 >= S5) Then R2 = 5
                    If (S2 < S1 And S2 < S3 And S2 < S5 And S2 < S6 And S2 >= S4) Then R2 = 5
                    If (S2 < S1 And S2 < S4 And S2 < S5 And S2 < S6 And S2 >= S3) Then R2 = 5
                    If (S2 < S3 And S2 < S4 And S2 < S5 And S2 < S6 And S2 >= S1) Then R2 = 5
                    If (S3 < S1 And S3 < S2 And S3 < S4 And S3 < S5 And S3 >= S6) Then R3 = 5
                    If (S3 < S1 And S3 < S2 And S3 < S4 And S3 < S6 And S3 >= S5) Then R3 = 5
                    If (S3 < S1 And S3 < S2 And S3 < S5 And S3 < S6 And S3 >= S4) Then R3 = 5
                    If (S3 < S1 And S3 < S4 And S3 < S5 And S3 < S6 And S3 >= S2) Then R3 = 5
                    If (S3 < S2 And S3 < S4 And S3 < S5 And S3 < S6 And S3 >= S1) Then R3 = 5
                    If (S4 < S1 And S4 < S2 And S4 < S3 And S4 < S5 And S4 >= S6) Then R4 = 5
                    If (S4 < S1 And S4 < S2 And S4 < S3 And S4 < S6 And S4 >= S5) Then R4 = 5
                    If (S4 < S1 And S4 < S2 And S4 < S5 And S4 < S6 And S4 >= S3) Then R4 = 5
                    If (S4 < S1 And S4 < S3 And S4 < S5 And S4 < S6 And S4 >= S2) Then R4 = 5
                    If (S4 < S2 And S4 < S3 And S4 < S5 And S4 < S6 And S4 >= S1) Then R4 = 5
                    If (S5 < S1 And S5 < S2 And S5 < S3 And S5 < S4 And S5 >= S6) Then R5 = 5
                    If (S5 < S1 And S5 < S2 And S5 < S3 And S5 < S6 And S5 >= S4) Then R5 = 5
                    If (S5 < S1 And S5 < S2 And S5 < S4 And S5 < S6 And S5 >= S3) Then R5 = 5
                    If (S5 < S1 And S5 < S3 And S5 < S4 And S5 < S6 And S5 >= S2) Then R5 = 5
                    If (S5 < S2 And S5 < S3 And S5 < S4 And S5 < S6 And S5 >= S1) Then R5 = 5
                    If (S6 < S1 And S6 < S2 And S6 < S3 And S6 < S4 And S6 >= S5) Then R6 = 5
                    If (S6 < S1 And S6 < S2 And S6 < S3 And S6 < S5 And S6 >= S4) Then R6 = 5
                    If (S6 < S1 And S6 < S2 And S6 < S4 And S6 < S5 And S6 >= S3) Then R6 = 5
                    If (S6 < S1 And S6 < S3 And S6 < S4 And S6 < S5 And S6 >= S2) Then R6 = 5
                    If (S6 < S2 And S6 < S3 And S6 < S4 And S6 < S5 And S6 >= S1) Then R6 = 5

                ' Rank 6 goes only to a value strictly below all five others; if the lowest value
                ' is shared, none of these lines matches.
                Case 5
                    If (S1 < S2 And S1 < S3 And S1 < S4 And S1 < S5 And S1 < S6) Then R1 = 6
                    If (S2 < S1 And S2 < S3 And S2 < S4 And S2 < S5 And S2 < S6) Then R2 = 6
                    If (S3 < S1 And S3 < S2 And S3 < S4 And S3 < S5 And S3 < S6) Then R3 = 6
                    If (S4 < S1 And S4 < S2 And S4 < S3 And S4 < S5 And S4 < S6) Then R4 = 6
                    If (S5 < S1 And S5 < S2 And S5 < S3 And S5 < S4 And S5 < S6) Then R5 = 6
                    ' With S = 50, 80, 80, 20, 50, 10, S6 = 10 is below every other value, so R6
                    ' becomes 6.
                    If (S6 < S1 And S6 < S2 And S6 < S3 And S6 < S4 And S6 < S5) Then R6 = 6

            End Select
            i = i + 1
        Loop
        ' The labels are written only after all six cases have run, so they show the finished
        ' ranking rather than a partial one.
        lblRank1.Text = R1
        lblRank2.Text = R2
        lblRank3.Text = R3
        lblRank4.Text = R4
        lblRank5.Text = R5
        lblRank6.Text = R6
    End Sub

    ''' <summary>
    ''' Any change to this label's text, including one made from code, reruns the full ranking over
    ''' all six values, not just this one.
    ''' </summary>
    Public Sub lblScore1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblScore1.TextChanged
        Rank()
    End Sub

    ''' <summary>
    ''' sender and e are ignored because Rank recomputes everything from S1 to S6. Since Rank reads
    ''' those values rather than the label text, a score update must set them before changing the
    ''' label, or this run ranks the old values.
    ''' </summary>
    Public Sub lblScore2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblScore2.TextChanged
        Rank()
    End Sub

    Public Sub lblScore3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblScore3.TextChanged
        Rank()
    End Sub

    Public Sub lblScore4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblScore4.TextChanged
        Rank()
    End Sub

    Public Sub lblScore5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblScore5.TextChanged
        Rank()
    End Sub

    Public Sub lblScore6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblScore6.TextChanged
        Rank()
    End Sub

    ''' <summary>
    ''' ClearPlayerCheckmarks and SetPlayerNumber run before the per-player fields are reset.
    ''' </summary>
    Sub ResetGame()

        ClearPlayerCheckmarks()
        ' The argument 6 matches the six cash, name and player fields that the following lines
        ' reset.
        SetPlayerNumber(6)
        Sound = 1
        ' Each cash value C1 to C6 restarts at 1000 and is written to its label right away, so the
        ' label and the value agree from the start of the game.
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
        ' For each of the six, the name text box and the player label are emptied, and the cash
        ' label's colour is set back to green.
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

        ' If ClearScores changes any score label's text, that fires the TextChanged handlers above
        ' and reruns Rank.
        ClearScores()
        ButtonsOff()
        G = 0
        lblPlayersTurn.Text = ""
        ' The roll button is left disabled here; ResetTurn in this file is what sets it back to
        ' enabled.
        btnRoll.Enabled = False
        ' LastTurn and the six Hand values go to 0 and the six Hname strings are emptied together,
        ' so nothing stored from the previous game carries into the next.
        LastTurn = 0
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

        ' SaveHiScores runs before My.Settings.Save, so any settings it changes are included in
        ' the same write; My.Settings.Save persists the user-scoped application settings.
        SaveHiScores()
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' InitImages runs first, then rolling is allowed while the keep button and all six keep boxes
    ''' are disabled, so none of the keep controls can be used until other code enables them again.
    ''' </summary>
    Sub ResetTurn()
        InitImages()
        ' Unlike ResetGame, which leaves btnRoll disabled, a new turn starts with rolling
        ' available.
        btnRoll.Enabled = True
        btnKeep.Enabled = False
        chkKeep1.Enabled = False
        chkKeep2.Enabled = False
        chkKeep3.Enabled = False
        chkKeep4.Enabled = False
        chkKeep5.Enabled = False
        chkKeep6.Enabled = False
        ' KeepFlag is put back to 1 at the start of every turn.
        KeepFlag = 1
        ' The winner label is overwritten with "First round." and pbYatky is hidden, so neither
        ' keeps showing anything from before this reset.
        lblWinner.Text = "First round."
        pbYatky.Visible = False
    End Sub

End Class

' Ranks the six player slots by score and resets the form for a new six-player game. Rank reads
' the shared score fields S1 to S6, works out a place for each, stores it in R1 to R6 and copies
' those into the rank labels. ResetGame puts menus, name boxes, cash, counters, winner and turn
' labels, out markers and the sound setting back to their starting values. It hands score
' clearing, turn reset, checkmark clearing and the player count to ClearScores, ResetTurn,
' ClearPlayerCheckmarks and SetPlayerNumber. Neither method takes arguments or returns a value, so
' both act only on whatever the rest of the form last stored in these fields and controls.
Partial Public Class Dice10k_6DiceForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Computes each slot's place as one plus the number of other slots with a strictly higher
    ''' score, so tied scores share a place and the place after them is skipped. Case k holds the
    ''' tests for a slot that has k-1 slots strictly above it and is at least equal to the rest.
    ''' Example with S1 to S6 = 800, 500, 800, 200, 500, 0: S1 and S3 get 1, S2 and S5 get 3, S4
    ''' gets 5, S6 gets 6, and no slot gets 2 or 4.
    ''' </summary>
    Public Sub Rank()

        ' R1 to R6 are not cleared before the tests run. A field is written only when one of its
        ' own conditions holds, so a slot that matches no line keeps the rank it had from an
        ' earlier call.
        Dim a As Integer

        ' The counter only steps through the six Case blocks in order, from 1 to 6, and is used
        ' for nothing else. If one slot matched in two blocks, the later block's higher number
        ' would be the one left in its field.
        For a = 1 To 6 Step 1
            Select Case a
                Case 1
                    ' Rank 1 needs a score at least equal to all five others. With a tie at the
                    ' top, such as S1 = S3 = 800, both S1 and S3 pass and both show 1.
                    If S1 >= S2 And S1 >= S3 And S1 >= S4 And S1 >= S5 And S1 >= S6 Then R1 = 1
                    If S2 >= S1 And S2 >= S3 And S2 >= S4 And S2 >= S5 And S2 >= S6 Then R2 = 1
                    If S3 >= S1 And S3 >= S2 And S3 >= S4 And S3 >= S5 And S3 >= S6 Then R3 = 1
                    If S4 >= S1 And S4 >= S2 And S4 >= S3 And S4 >= S5 And S4 >= S6 Then R4 = 1
                    If S5 >= S1 And S5 >= S2 And S5 >= S3 And S5 >= S4 And S5 >= S6 Then R5 = 1
                    If S6 >= S1 And S6 >= S2 And S6 >= S3 And S6 >= S4 And S6 >= S5 Then R6 = 1
                Case 2
                    ' Rank 2 needs exactly one other score strictly above and the remaining four
                    ' at or below. The five lines per slot try each choice of which single slot is
                    ' higher. When two slots tie for first, every lower slot is below at least two
                    ' others, so nothing is ranked 2.
                    If S1 < S2 And S1 >= S3 And S1 >= S4 And S1 >= S5 And S1 >= S6 Then R1 = 2
                    If S1 < S3 And S1 >= S2 And S1 >= S4 And S1 >= S5 And S1 >= S6 Then R1 = 2
                    If S1 < S4 And S1 >= S2 And S1 >= S3 And S1 >= S5 And S1 >= S6 Then R1 = 2
                    If S1 < S5 And S1 >= S2 And S1 >= S3 And S1 >= S4 And S1 >= S6 Then R1 = 2
                    If S1 < S6 And S1 >= S2 And S1 >= S3 And S1 >= S4 And S1 >= S5 Then R1 = 2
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
                    ' Rank 3 lines name two slots that must be strictly higher and require the
                    ' other three to be no greater. Ten lines per slot cover the pairs drawn from
                    ' the five other slots. In the 800, 500, 800, 200, 500, 0 example, S2 passes
                    ' this first line because only S1 and S3 are above it.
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
                    ' S5 from the same example passes its own rank 3 test further down, the line
                    ' naming S1 and S3 as higher. As a result, S2 and S5, tied at 500, both show
                    ' 3.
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
                    ' Rank 4 lines name three slots that must be strictly higher and leave two
                    ' that the slot must be at least equal to. That again gives ten combinations
                    ' per slot, one for each pair of slots it may equal or beat.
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
                    ' Rank 5 needs four slots strictly above. Each line names the one remaining
                    ' slot that may be equal or lower, so there are five lines per slot. If two
                    ' slots tie at the bottom, for example S4 = S6 = 0 with every other score
                    ' higher, S4 passes its first line and S6 its second, and both show 5.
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
                    ' In the 800, 500, 800, 200, 500, 0 example, this line gives S4 rank 5. S1,
                    ' S2, S3 and S5 are all above 200, and S6 at 0 is below it.
                    If S4 < S1 And S4 < S2 And S4 < S3 And S4 < S5 And S4 >= S6 Then R4 = 5
                    If S4 < S1 And S4 < S2 And S4 < S3 And S4 < S6 And S4 >= S5 Then R4 = 5
                    If S4 < S1 And S4 < S2 And S4 < S5 And S4 < S6 And S4 >= S3 Then R4 = 5
                    If S4 < S1 And S4 < S3 And S4 < S5 And S4 < S6 And S4 >= S2 Then R4 = 5
                    If S4 < S2 And S4 < S3 And S4 < S5 And S4 < S6 And S4 >= S1 Then R4 = 5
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
                    ' Rank 6 needs a score strictly lower than all five others, so a slot is
                    ' placed last only when it is alone at the bottom. With a tie for last place,
                    ' no slot gets 6.
                    If S1 < S2 And S1 < S3 And S1 < S4 And S1 < S5 And S1 < S6 Then R1 = 6
                    If S2 < S1 And S2 < S3 And S2 < S4 And S2 < S5 And S2 < S6 Then R2 = 6
                    If S3 < S1 And S3 < S2 And S3 < S4 And S3 < S5 And S3 < S6 Then R3 = 6
                    If S4 < S1 And S4 < S2 And S4 < S3 And S4 < S5 And S4 < S6 Then R4 = 6
                    If S5 < S1 And S5 < S2 And S5 < S3 And S5 < S4 And S5 < S6 Then R5 = 6
                    ' In the worked example S6 at 0 is below every other score, so R6 becomes 6
                    ' here.
                    If S6 < S1 And S6 < S2 And S6 < S3 And S6 < S4 And S6 < S5 Then R6 = 6
            End Select
        Next a

        ' Finally shows the rank
        lblRank1.Text = R1
        ' The labels are filled only after all six Case blocks have run, so each shows the last
        ' value written to its R field during this pass, or the older value if nothing matched.
        lblRank2.Text = R2
        lblRank3.Text = R3
        lblRank4.Text = R4
        lblRank5.Text = R5
        lblRank6.Text = R6

    End Sub

    ''' <summary>
    ''' Returns the form to its starting state: each player's cash goes back to 1000 shown in green,
    ''' names and player labels are blanked, the game counter is 0, no winner is shown, rolling is
    ''' off, six players are selected and sound is on. Scores, turn order and checkmarks are handled
    ''' by the helper calls in the middle, so changes to those parts belong in ClearScores,
    ''' ResetTurn, ClearPlayerCheckmarks and SetPlayerNumber.
    ''' </summary>
    Public Sub ResetGame()
        ' All eight menu items are switched on, whatever their current Enabled state, from
        ' ThousandMenu and HundredMenu through OneMenu to SixMenu.
        ThousandMenu.Enabled = True
        HundredMenu.Enabled = True
        OneMenu.Enabled = True
        TwoMenu.Enabled = True
        ThreeMenu.Enabled = True
        FourMenu.Enabled = True
        FiveMenu.Enabled = True
        SixMenu.Enabled = True

        ' Each of the six slots gets the same treatment: the name box and player label are emptied
        ' and the cash label colour goes back to green. The cash text itself is written a few
        ' lines further down, together with the cash field.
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


        'Reset money back to 1,000
        C1 = 1000
        ' Each cash field is set before its label is filled, so the label shows the new 1000
        ' rather than the balance from the previous game.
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

        'Clears the scores and bust prices
        ClearScores()
        'sets to turn to player ones
        ResetTurn()
        'resets all the setting back to the default
        TS = 0
        ' MD and LA are zeroed together with TS on the line above. All three return to 0 before
        ' the game counter is reset.
        MD = 0
        LA = 0

        G = 0
        ' G is shown in lblGame straight after being set, so the display reads 0 as soon as the
        ' reset finishes.
        lblGame.Text = G

        ' The lost-amount text is blanked here, alongside the winner label that follows.
        lblLostAmount.Text = ""

        lblWinner.Text = ""
        ' lblWinner is both emptied and hidden, so no text from the last game can show even if it
        ' is made visible again before a new winner is written.
        lblWinner.Visible = False

        lblPlayersTurn.Text = ""
        ' The turn label is left blank, but its colour goes back to green, so the next text
        ' written there appears in green unless other code changes it.
        lblPlayersTurn.ForeColor = Color.Green

        ' Rolling stays disabled at the end of a reset. Nothing in this method switches btnRoll
        ' back on.
        btnRoll.Enabled = False

        ' LastTurn, Tie and the six Out fields all go back to 0, so no player starts the new game
        ' carrying a marker from the previous one.
        LastTurn = 0
        Tie = 0

        Out1 = 0
        Out2 = 0
        Out3 = 0
        Out4 = 0
        Out5 = 0
        Out6 = 0

        ' This call comes before SetPlayerNumber(6) and before SixMenu is checked, so any check
        ' those two steps set is applied after it.
        ClearPlayerCheckmarks()

        ' A reset always returns to six players, whatever count was chosen before. SixMenu is
        ' checked separately on the following line.
        SetPlayerNumber(6)

        SixMenu.Checked = True

        ' The sound setting is restored in two places: the menu pair shows On checked and Off
        ' unchecked, and the Sound field is set to 1 to match.
        OnMenu.Checked = True
        OffMenu.Checked = False
        Sound = 1

    End Sub

End Class

' Ranks six values and resets the form between games and turns. Rank compares S1 to S6 against
' each other and writes a rank from 1 to 6 into R1 to R6 and then into the lblRank labels.
' ResetGame puts C1 to C6, the name boxes, the hand fields and the controls back to their starting
' values, then calls SaveHiScores and saves My.Settings. ResetGame leaves btnRoll disabled, and
' ResetTurn is the method here that enables it again, along with setting the keep controls and the
' turn labels.
Partial Public Class Yatky_5DiceForm
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Ranks S1 to S6 so that the largest gets 1. In the pattern these lines follow, a value's rank
  ''' is one plus the number of values strictly greater than it, so tied values share a rank and the
  ''' ranks after them are skipped. Example: S1 to S6 = 40, 25, 40, 10, 25, 5 gives R1 = 1, R2 = 3,
  ''' R3 = 1, R4 = 5, R5 = 3, R6 = 6, and no variable gets 2 or 4.
  ''' </summary>
  Public Sub Rank()

    '6 individual columns mean that 1 is my first largest...6th largest.
    'In each column, compare each score with scores in all 5 others columns.
    'So we will compare them to see which is largest then they become ranked.

    Dim Count1 As Integer = 1

    ' Count1 runs from 1 to 6, so each Case block below runs exactly once, in order. The blocks do
    ' not read each other's results, because every block writes a different rank value and only
    ' tests the S values.
    Do While Count1 <= 6
      Select Case Count1
        ' Rank 1 only needs the value to be at least equal to all five others, so when two or more
        ' values tie for the top, each of them gets 1, not just the first one.
        Case 1
          If S1 >= S2 And S1 >= S3 And S1 >= S4 And S1 >= S5 And S1 >= S6 Then R1 = 1
          If S2 >= S1 And S2 >= S3 And S2 >= S4 And S2 >= S5 And S2 >= S6 Then R2 = 1
          If S3 >= S1 And S3 >= S2 And S3 >= S4 And S3 >= S5 And S3 >= S6 Then R3 = 1
          If S4 >= S1 And S4 >= S2 And S4 >= S3 And S4 >= S5 And S4 >= S6 Then R4 = 1
          If S5 >= S1 And S5 >= S2 And S5 >= S3 And S5 >= S4 And S5 >= S6 Then R5 = 1
          If S6 >= S1 And S6 >= S2 And S6 >= S3 And S6 >= S4 And S6 >= S5 Then R6 = 1

        ' Rank 2 gives each of S1 to S6 five lines, one for each other value that could be the
        ' single strictly larger one, and the remaining four must be equal or smaller. For S = 40,
        ' 50, 30, 30, 20, 10, the line with S1 < S2 matches, so R1 = 2.
        Case 2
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

        ' Rank 3 lists every pair of other values that could sit strictly above, which is ten
        ' lines per variable (5 choose 2), with the other three required to be equal or smaller.
        ' VB's And evaluates both sides, so every comparison on a line is computed, and the order
        ' of the comparisons does not change the result.
        Case 3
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

        ' Rank 4 has the same layout with three strictly larger values and two equal or smaller
        ' ones, again ten combinations per variable. For S = 60, 50, 40, 30, 30, 10, both S4 and
        ' S5 are below exactly three values, so R4 and R5 both become 4.
        Case 4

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

        ' Rank 5 needs four strictly larger values and the one remaining value equal or smaller,
        ' so there are five combinations per variable. If two values tie for lowest, for example
        ' S5 = S6 = 10 with all others larger, both get 5.
        Case 5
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

        ' Rank 6 requires the value to be strictly less than all five others. When the lowest
        ' value is shared, as in the rank 5 example, no variable is set to 6.
        Case 6
          If S1 < S2 And S1 < S3 And S1 < S4 And S1 < S5 And S1 < S6 Then R1 = 6
          If S2 < S1 And S2 < S3 And S2 < S4 And S2 < S5 And S2 < S6 Then R2 = 6
          If S3 < S1 And S3 < S2 And S3 < S4 And S3 < S5 And S3 < S6 Then R3 = 6
          If S4 < S1 And S4 < S2 And S4 < S3 And S4 < S5 And S4 < S6 Then R4 = 6
          If S5 < S1 And S5 < S2 And S5 < S3 And S5 < S4 And S5 < S6 Then R5 = 6
          If S6 < S1 And S6 < S2 And S6 < S3 And S6 < S4 And S6 < S5 Then R6 = 6
      End Select

      ' Moving to the next rank level. After the pass with Count1 = 6, the While test fails and
      ' the loop ends.
      Count1 += 1
    Loop

    ' The labels are written only after all six rank levels have been evaluated, so they show the
    ' final values of R1 to R6 from this call.
    lblRank1.Text = R1
    lblRank2.Text = R2
    lblRank3.Text = R3
    lblRank4.Text = R4
    lblRank5.Text = R5
    lblRank6.Text = R6

  End Sub

  ''' <summary>
  ''' Returns the form to its starting state for a new game. It calls SetPlayerNumber with 6, sets
  ''' C1 to C6 to 1000 in green labels, blanks the names, and zeroes G, LastTurn and the hand
  ''' fields. It disables btnRoll and finally saves hi scores and My.Settings.
  ''' </summary>
  Public Sub ResetGame()

    ClearPlayerCheckmarks()
    ' The 6 passed here matches the six sets of cash, name and player controls that this method
    ' resets below.
    SetPlayerNumber(6)

    Sound = 1

    ' Each of C1 to C6 is set to 1000 and copied straight into its lblCash label, so each label
    ' and its variable match when the new game starts.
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

    ' Both the editable name box and the matching lblPlayer label are emptied for every one of the
    ' six slots. Each cash label's ForeColor is set back to green, so whatever color it had in the
    ' previous game does not carry over.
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

    ClearScores()
    ButtonsOff()

    ' G goes back to 0 and the turn label is emptied. btnRoll is disabled here, and it stays
    ' disabled until ResetTurn enables it.
    G = 0
    lblPlayersTurn.Text = ""
    btnRoll.Enabled = False

    LastTurn = 0

    ' Hand1 to Hand6 return to 0, and Hname1 to Hname6 below return to empty strings, so none of
    ' their values from the previous game remain when the next one starts.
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

    ' SaveHiScores runs only after every field above has been reset. My.Settings.Save comes last,
    ' so any value written into My.Settings before this point, by this method or by the calls it
    ' makes, is written out by the settings system.
    SaveHiScores()

    My.Settings.Save()

  End Sub

  ''' <summary>
  ''' Prepares the controls for a new turn. It calls InitImages, enables btnRoll, and disables
  ''' btnKeep and the five keep check boxes. It sets KeepFlag to 1, sets lblWinner to "First round."
  ''' and hides pbYatky.
  ''' </summary>
  Public Sub ResetTurn()

    InitImages()
    btnRoll.Enabled = True
    ' btnKeep and all five chkKeep boxes are disabled together, so at the start of a turn btnRoll
    ' is the only one of these controls that can be used.
    btnKeep.Enabled = False
    chkKeep1.Enabled = False
    chkKeep2.Enabled = False
    chkKeep3.Enabled = False
    chkKeep4.Enabled = False
    chkKeep5.Enabled = False
    KeepFlag = 1
    lblWinner.Text = "First round."
    pbYatky.Visible = False

  End Sub

End Class

' Works out a place for each of six players from the values S1 to S6, shows the places in the rank
' labels, and resets form state between games and turns. Rank compares every value with the other
' five and writes each place into R1 to R6. Each of the six score-label TextChanged handlers calls
' it, so any change to a score label's text reranks all six players. ResetGame returns cash,
' names, hand data and controls to their starting values and then saves settings, while ResetTurn
' only readies the dice controls for a fresh turn. All of these read and write form-level fields
' shared with the rest of the partial class.
Imports System.Drawing.Drawing2D
Partial Public Class Yatky_6DiceForm
    Inherits Form


    ''' <summary>
    ''' Gives each player a place equal to one plus the number of other players whose value is
    ''' strictly higher, so tied players share the better place and the place after them is skipped.
    ''' Example: with S1=50, S2=40, S3=40, S4=10, S5=60 and S6=20, player 5 gets 1, player 1 gets 2
    ''' (only 60 above), players 2 and 3 both get 3 (60 and 50 above), no one gets 4, player 6 gets
    ''' 5 and player 4 gets 6.
    ''' </summary>
    Public Sub Rank()
        'ranks each player hand vs the others
        'ranking logic not yet fully racked and stacked.

        For X = 1 To 6
            ' The loop and the Select together run the six blocks once each, in order 1 to 6. If
            ' more than one block matches the same player, the place from the last matching block
            ' is the one that stays.
            Select Case X
                ' Place 1 needs a value at least as high as all five others, so every player tied
                ' for the top value gets 1. If all six values are equal, all six players get 1.
                Case 1
                    ' Each line tests one player against the other five and touches only that
                    ' player's place, so the six lines can run in any order within the block.
                    If S1 >= S2 And S1 >= S3 And S1 >= S4 And S1 >= S5 And S1 >= S6 Then R1 = 1
                    If S2 >= S1 And S2 >= S3 And S2 >= S4 And S2 >= S5 And S2 >= S6 Then R2 = 1
                    If S3 >= S1 And S3 >= S2 And S3 >= S4 And S3 >= S5 And S3 >= S6 Then R3 = 1
                    If S4 >= S1 And S4 >= S2 And S4 >= S3 And S4 >= S5 And S4 >= S6 Then R4 = 1
                    If S5 >= S1 And S5 >= S2 And S5 >= S3 And S5 >= S4 And S5 >= S6 Then R5 = 1
                    If S6 >= S1 And S6 >= S2 And S6 >= S3 And S6 >= S4 And S6 >= S5 Then R6 = 1

                ' Place 2 means exactly one other value is strictly higher and the remaining four
                ' are no higher. Each player has five lines, one for each choice of the single
                ' opponent above it. Example: S1=40 with S2=55 and every other value 40 or less
                ' matches the first line, giving R1 = 2.
                Case 2
                    If S1 < S2 And S1 >= S3 And S1 >= S4 And S1 >= S5 And S1 >= S6 Then R1 = 2
                    If S1 < S3 And S1 >= S2 And S1 >= S4 And S1 >= S5 And S1 >= S6 Then R1 = 2
                    If S1 < S4 And S1 >= S2 And S1 >= S3 And S1 >= S5 And S1 >= S6 Then R1 = 2
                    If S1 < S5 And S1 >= S2 And S1 >= S3 And S1 >= S4 And S1 >= S6 Then R1 = 2
                    If S1 < S6 And S1 >= S2 And S1 >= S3 And S1 >= S4 And S1 >= S5 Then R1 = 2

                    ' Same five patterns for player 2, with each of the other players in turn as
                    ' the single higher opponent.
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

                ' Place 3 means exactly two others are strictly higher, so each player has ten
                ' lines, one per pair of opponents taken from its five rivals. Example: S3=35 with
                ' S1=50 and S4=45 above it and the other values at most 35 matches the line that
                ' tests S3 < S1 And S3 < S4, giving R3 = 3.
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

                    ' Player 2's ten pairs of higher opponents are drawn from players 1, 3, 4, 5
                    ' and 6. Every pair appears once, so whichever two players sit above it, one
                    ' line matches.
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

                ' Place 4 means exactly three others are strictly higher and the remaining two are
                ' no higher. Each player again has ten lines, one per choice of three opponents
                ' above it. Example: S2=20 below S1=50, S3=45 and S4=30, with S5 and S6 at most
                ' 20, gives R2 = 4.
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

                    ' The player 4 lines cover all ten groups of three higher opponents out of
                    ' players 1, 2, 3, 5 and 6.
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

                ' Place 5 means four others are strictly higher. The five lines per player differ
                ' only in which single opponent the player must be at least equal to. Example:
                ' S6=20 against 50, 40, 40, 10 and 60 matches the line ending S6 >= S4, giving R6
                ' = 5.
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

                ' Place 6 needs a value strictly below all five others, so it is reached only when
                ' no one ties for the lowest value. Two players tied at the bottom each have four
                ' values above them and both get 5 instead.
                Case 6
                    ' With no ties at all, the six values get places 1 to 6 with none repeated.
                    If S1 < S2 And S1 < S3 And S1 < S4 And S1 < S5 And S1 < S6 Then R1 = 6
                    If S2 < S1 And S2 < S3 And S2 < S4 And S2 < S5 And S2 < S6 Then R2 = 6
                    If S3 < S1 And S3 < S2 And S3 < S4 And S3 < S5 And S3 < S6 Then R3 = 6
                    If S4 < S1 And S4 < S2 And S4 < S3 And S4 < S5 And S4 < S6 Then R4 = 6
                    If S5 < S1 And S5 < S2 And S5 < S3 And S5 < S4 And S5 < S6 Then R5 = 6
                    If S6 < S1 And S6 < S2 And S6 < S3 And S6 < S4 And S6 < S5 Then R6 = 6

            End Select
        Next

        ' The labels are written only after all six blocks have run, so they show the final
        ' places, not ones set by an earlier block.
        lblRank1.Text = R1
        lblRank2.Text = R2
        lblRank3.Text = R3
        lblRank4.Text = R4
        lblRank5.Text = R5
        lblRank6.Text = R6
    End Sub

    ''' <summary>
    ''' Every change to a score label ranks the players again, so R1 to R6 are current when
    ''' Winner, Hand and Cash read them.
    ''' </summary>
    Public Sub lblScore1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblScore1.TextChanged
        Rank()
    End Sub

    ''' <summary>
    ''' The other five score labels each have a handler doing the same thing. Setting several score
    ''' labels one after another therefore runs Rank once per change, and the labels show the places
    ''' from the last run.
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
    ''' Puts the form back to its state before a game: six players, every cash value at 1000 shown
    ''' in green, names and hand data blank, scores cleared, and action buttons and the roll button
    ''' off. It finishes by saving high scores and settings. Unlike ResetTurn, it leaves the roll
    ''' button disabled.
    ''' </summary>
    Public Sub ResetGame()
        'starts game over

        ClearPlayerCheckmarks()
        'reset player number
        SetPlayerNumber(6)

        'reset Sound
        Sound = 1

        'reset cash
        C1 = 1000
        ' Each cash value is set before its label is written, so the label shows the starting
        ' amount of 1000 that the field now holds.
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

        'reset names
        txtName1.Text = ""
        ' The name entry box and the displayed player name are both blanked, so no name carries
        ' over into the next game. The cash color goes back to green for the same player in the
        ' next line.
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

        ' Scores are cleared only after cash and names are reset. If ClearScores changes a score
        ' label's text, the TextChanged handlers rerun Rank at this point.
        ClearScores()

        ButtonsOff()

        G = 0
        ' The turn label is emptied, so after a reset the form shows no player's turn.
        lblPlayersTurn.Text = ""

        ' Rolling stays disabled after a game reset. ResetTurn is the method here that turns it
        ' back on.
        btnRoll.Enabled = False

        ' LastTurn, the six Hand values and the six Hname values return to zero or empty text, so
        ' nothing from the previous game stays in them.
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

        ' SaveHiScores runs before My.Settings.Save, so any setting it changes is included when
        ' the user settings are written out.
        SaveHiScores()
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Readies the form for a fresh turn: images are reset through InitImages, rolling is enabled,
    ''' keeping is disabled, KeepFlag is set to 1, and the winner label shows that this is the first
    ''' turn. Cash, names and scores are left as they are.
    ''' </summary>
    Public Sub ResetTurn()
        InitImages()
        'reset keep buttons and checkoxes
        btnRoll.Enabled = True
        ' The keep button and all six keep checkboxes start disabled, so rolling is the only
        ' action available at the start of a turn.
        btnKeep.Enabled = False
        chkKeep1.Enabled = False
        chkKeep2.Enabled = False
        chkKeep3.Enabled = False
        chkKeep4.Enabled = False
        chkKeep5.Enabled = False
        chkKeep6.Enabled = False

        'reset KeepFlag
        KeepFlag = 1
        ' The winner label doubles as a turn status line here. The picture box pbYatky is hidden
        ' at the start of every turn.
        lblWinner.Text = "First turn."
        pbYatky.Visible = False
    End Sub

End Class

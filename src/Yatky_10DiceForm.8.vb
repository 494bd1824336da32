' Ranks six players by score and shows each rank on the form, resets the whole game, and resets a
' single turn. Rank reads the scores S1 to S6 and writes the ranks R1 to R6 and the rank labels,
' so it has to run after the scores are up to date. ResetGame puts back the starting cash, clears
' names, scores and the high-score table, saves them, and leaves btnRoll disabled. ResetTurn is
' the step that turns btnRoll back on, with the keep controls off, KeepFlag at 1 and the winner
' label set to its first-round text. All three work on fields and controls the form shares with
' its other routines.
Partial Public Class Yatky_10DiceForm
    Inherits Form


    ''' <summary>
    ''' A player's place is one plus the number of players whose score is strictly higher. Tied
    ''' players therefore share the better place and the places after them are skipped. For example,
    ''' scores 50, 80, 80, 20, 50, 10 give ranks 3, 1, 1, 5, 3, 6, and no one gets place 2 or 4.
    ''' </summary>
    Sub Rank()
        'Ranks players
        For Cycle = 1 To 6

            ' Cycle k picks the tests for place k. For a given player, the set of players scoring
            ' above it is fixed, so exactly one test in exactly one case matches. Each of R1 to R6
            ' is therefore written exactly once per call, and values from an earlier call never
            ' survive even though they are not cleared first. The order of the cycles does not
            ' change the result.
            Select Case Cycle

                ' Place 1 means at least as high as every other score, so several players can
                ' share it. If all six scores are equal, all six get place 1.
                Case Is = 1
                    ' VB's And evaluates both sides with no short-circuit, so every comparison
                    ' runs; the comparisons have no side effects, so only the combined result
                    ' matters.
                    If S1 >= S2 And S1 >= S3 And S1 >= S4 And S1 >= S5 And S1 >= S6 Then R1 = 1
                    If S2 >= S1 And S2 >= S3 And S2 >= S4 And S2 >= S5 And S2 >= S6 Then R2 = 1
                    If S3 >= S1 And S3 >= S2 And S3 >= S4 And S3 >= S5 And S3 >= S6 Then R3 = 1
                    If S4 >= S1 And S4 >= S2 And S4 >= S3 And S4 >= S5 And S4 >= S6 Then R4 = 1
                    If S5 >= S1 And S5 >= S2 And S5 >= S3 And S5 >= S4 And S5 >= S6 Then R5 = 1
                    If S6 >= S1 And S6 >= S2 And S6 >= S3 And S6 >= S4 And S6 >= S5 Then R6 = 1
                ' Place 2 means exactly one other player is strictly higher and the other four are
                ' at or below. There is one test per possible higher player, five per player, and
                ' each R variable gets its own block of five.
                Case Is = 2
                    ' Each test lists the players that must be above with < and the rest with >=.
                    ' Adding or changing a player's tests means keeping that split complete across
                    ' all five other players.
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
                ' Place 3 means exactly two players are strictly higher, with one test for each of
                ' the ten pairs among the other five. In the example 50, 80, 80, 20, 50, 10,
                ' player 1 has S2 and S3 above and is at or above S4, S5 and S6, so this line sets
                ' R1 to 3.
                Case Is = 3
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
                    If S5 < S3 And S5 < S6 And S5 >= S1 And S5 >= S2 And S5 >= S4 Then R5 = 3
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
                ' Place 4 means exactly three players are strictly higher, giving ten tests per
                ' player. Each test also names the two remaining players, who must be at or below.
                Case Is = 4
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
                    If S4 < S1 And S4 < S3 And S4 < S5 And S4 >= S2 And S4 >= S6 Then R4 = 4
                    If S4 < S1 And S4 < S3 And S4 < S6 And S4 >= S2 And S4 >= S5 Then R4 = 4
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
                    If S5 < S2 And S5 < S3 And S5 < S6 And S5 >= S1 And S5 >= S4 Then R5 = 4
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
                ' Place 5 means four players are strictly higher, giving five tests per player,
                ' each named by the one player allowed to be at or below. With scores 40, 30, 20,
                ' 10, 10, 60, players 4 and 5 both have four players above them and both get place
                ' 5.
                Case Is = 5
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
                ' Place 6 needs all five others strictly higher, so a player tied for last with
                ' someone else lands on place 5 instead, as in the example above where no one gets
                ' place 6.
                Case Is = 6
                    If S1 < S2 And S1 < S3 And S1 < S4 And S1 < S5 And S1 < S6 Then R1 = 6
                    If S2 < S1 And S2 < S3 And S2 < S4 And S2 < S5 And S2 < S6 Then R2 = 6
                    If S3 < S1 And S3 < S2 And S3 < S4 And S3 < S5 And S3 < S6 Then R3 = 6
                    If S4 < S1 And S4 < S2 And S4 < S3 And S4 < S5 And S4 < S6 Then R4 = 6
                    If S5 < S1 And S5 < S2 And S5 < S3 And S5 < S4 And S5 < S6 Then R5 = 6
                    If S6 < S1 And S6 < S2 And S6 < S3 And S6 < S4 And S6 < S5 Then R6 = 6
            End Select

        Next

        ' The labels are filled only after all six cycles have run, so each shows the final rank
        ' for that player rather than an intermediate value.
        lblRank1.Text = R1
        lblRank2.Text = R2
        lblRank3.Text = R3
        lblRank4.Text = R4
        lblRank5.Text = R5
        lblRank6.Text = R6

    End Sub
    ''' <summary>
    ''' Puts the game back to its starting state: all six player slots available, each player's cash
    ''' at 1000, names and scores cleared, and the high-score table emptied and saved. btnRoll is
    ''' left disabled, so play cannot resume until btnRoll is enabled again, which ResetTurn does.
    ''' </summary>
    Sub ResetGame()

        ClearPlayerCheckmarks()                 'Clears Player controls.
        SetPlayerNumber(6)                      'Make all players available for play.

        ' Sound effects are switched on again on every reset, so an earlier choice to turn them
        ' off does not carry into the new game.
        Sound = 1                               'Turns sound effects on

        ' Each cash field is set together with its label so the screen matches the value. The
        ' starting amount is written six times, so changing it means editing all six assignments.
        C1 = 1000                               'Starting amount of cash per player.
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

        ' For each player, both the name entry box and the name display label are cleared, so no
        ' old name stays visible in either place.
        txtName1.Text = ""                      'Clears name boxes of names
        lblPlayer1.Text = ""
        ' Each cash label is set back to green whatever colour it had, so the colour from the
        ' previous game does not carry over to the new one.
        lblCash1.ForeColor = Color.Green        'Resets color back to green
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

        ' Scores are cleared after cash and names, before the buttons are turned off and the turn
        ' label is erased, so every player's display is blank when the reset ends.
        ClearScores()                           'Clears scores on the screen

        ButtonsOff()

        G = 0
        lblPlayersTurn.Text = ""                'Erases text
        ' With btnRoll disabled, nothing can be rolled from the reset state until btnRoll is
        ' enabled again, for example by ResetTurn.
        btnRoll.Enabled = False                 'Disallows rolls.

        'Reset high scores
        LastTurn = 0
        ' The high-score table has six entries: each Hand value has a matching Hname name. Both
        ' are cleared together, so no name is left paired with a zeroed value.
        Hand1 = 0                               'Highest Rolls
        Hand2 = 0
        Hand3 = 0
        Hand4 = 0
        Hand5 = 0
        Hand6 = 0
        Hname1 = "" 'Winners
        Hname2 = ""
        Hname3 = ""
        Hname4 = ""
        Hname5 = ""
        Hname6 = ""

        ' Clearing has to happen before these two calls, so SaveHiScores works from the zeroed
        ' Hand and Hname values. My.Settings.Save then writes the application's user-scoped
        ' settings, including anything SaveHiScores placed in them, to storage, so the wipe is
        ' still there after a restart.
        SaveHiScores()                              'Saves high scores
        My.Settings.Save()

    End Sub
    ''' <summary>
    ''' Gets the form ready for a fresh turn. Images are reset, Roll becomes the only enabled action
    ''' among these controls, the keep button and the five keep boxes are disabled, KeepFlag returns
    ''' to 1, the winner label is reset and pbYatky is hidden. This is what re-enables the Roll
    ''' button that ResetGame leaves off.
    ''' </summary>
    Sub ResetTurn()
        ' InitImages runs before btnRoll is enabled, so the images are already reset by the time a
        ' roll can be started.
        InitImages()
        btnRoll.Enabled = True                  'Enable rolls
        ' The keep button and the keep boxes stay disabled at the start of a turn, so nothing can
        ' be kept before the first roll of that turn.
        btnKeep.Enabled = False                 'Disable keep button
        chkKeep1.Enabled = False                'Disables all check boxes
        chkKeep2.Enabled = False
        chkKeep3.Enabled = False
        chkKeep4.Enabled = False
        chkKeep5.Enabled = False
        ' KeepFlag is put back to 1 on every turn reset, so any value left over from the previous
        ' turn is discarded.
        KeepFlag = 1
        ' The winner label is overwritten with the first-round text, so a result shown at the end
        ' of the previous turn does not stay on screen.
        lblWinner.Text = "First round."
        ' pbYatky is hidden at the start of each turn, so it does not stay visible from a previous
        ' turn.
        pbYatky.Visible = False

    End Sub
End Class

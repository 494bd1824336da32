Option Strict On
Option Explicit On
Option Infer Off

Partial Public Class Dice10k_5DiceForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gives each of six players a rank from 1 to 6 and shows it. A value's rank is one more than
    ''' the number of S values strictly above it, so tied values share a rank and the next rank is
    ''' skipped. For example, S1 to S6 = 900, 700, 700, 400, 0, 0 gives R1 to R6 = 1, 2, 2, 4, 5, 5.
    ''' </summary>
    Sub Rank()

        ' Each pass runs exactly one Case, so the loop runs Case 1 through Case 6 once each, in
        ' order. All six S values are always compared, whatever the current player count.
        For Count As Integer = 1 To 6 ' Compare each Result with the others
            ' Select Case on Count fixes the order of the passes: all rank 1 tests run first, then
            ' all rank 2 tests, and so on up to rank 6. Each case's tests are written for one
            ' exact count of higher values, so rank k is meant for a player with k - 1 values
            ' strictly above it.
            Select Case Count
                ' Rank 1 goes to every value that is at least each of the other five. When all six
                ' are equal, all six get rank 1 and nothing later in this loop assigns a rank.
                Case 1
                    ' Each condition joins its five comparisons with And, which in Visual Basic
                    ' evaluates every comparison even after one is False; AndAlso would stop early
                    ' with the same result. With S1 to S6 = 900, 700, 700, 400, 0, 0, this is the
                    ' only Case 1 test that passes.
                    If S1 >= S2 And S1 >= S3 And S1 >= S4 And S1 >= S5 And S1 >= S6 Then
                        R1 = 1
                    End If
                    ' A tie at the top gives two first places: with S1 = S2 = 900 and the rest
                    ' lower, this test and the one for S1 both pass, so R1 = R2 = 1. Case 2 then
                    ' skips both, since it needs a value strictly above.
                    If S2 >= S1 And S2 >= S3 And S2 >= S4 And S2 >= S5 And S2 >= S6 Then
                        R2 = 1
                    End If
                    ' The >= comparisons let equal values through, so only a strictly larger S
                    ' blocks rank 1 here. If all six S values are 0, every test in this case
                    ' passes.
                    If S3 >= S1 And S3 >= S2 And S3 >= S4 And S3 >= S5 And S3 >= S6 Then
                        R3 = 1
                    End If
                    If S4 >= S1 And S4 >= S2 And S4 >= S3 And S4 >= S5 And S4 >= S6 Then
                        R4 = 1
                    End If
                    ' In the example 900, 700, 700, 400, 0, 0, S5 = 0 fails S5 >= S1 straight
                    ' away, so rank 1 is not set here and R5 is left for the later case that
                    ' matches its count of higher values.
                    If S5 >= S1 And S5 >= S2 And S5 >= S3 And S5 >= S4 And S5 >= S6 Then
                        R5 = 1
                    End If
                    If S6 >= S1 And S6 >= S2 And S6 >= S3 And S6 >= S4 And S6 >= S5 Then
                        R6 = 1
                    End If
                ' Rank 2 needs exactly one value strictly above and the other four at or below.
                ' There are five tests per player, one for each opponent who could be the one
                ' above.
                Case 2
                    ' The single strict comparison names the one opponent above S1, and the four
                    ' >= comparisons confirm that no other opponent is above. With S1 to S6 = 700,
                    ' 900, 700, 400, 0, 0 this test passes, S2 being the one above, and R1 = 2.
                    If S1 < S2 And S1 >= S3 And S1 >= S4 And S1 >= S5 And S1 >= S6 Then
                        R1 = 2
                    End If
                    ' The five S1 tests in this case differ only in which opponent takes the
                    ' strict comparison, and each names every opponent exactly once, so for a
                    ' given set of values at most one of them passes.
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
                    'ROW
                    If S2 < S1 And S2 >= S3 And S2 >= S4 And S2 >= S5 And S2 >= S6 Then
                        ' In 900, 700, 700, 400, 0, 0, S2 = 700 has only S1 above it, and S2 >= S3
                        ' holds because 700 equals 700, so this assignment runs and R2 = 2.
                        R2 = 2
                    End If
                    If S2 < S3 And S2 >= S1 And S2 >= S4 And S2 >= S5 And S2 >= S6 Then
                        ' The same example fails this test because S2 < S3 is 700 < 700, which is
                        ' False. An equal value is never counted as above.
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
                    'ROW 
                    If S3 < S1 And S3 >= S2 And S3 >= S4 And S3 >= S5 And S3 >= S6 Then
                        ' With 900, 700, 700, 400, 0, 0, S3 = 700 also has only S1 above it, so it
                        ' gets 2 from its first test, the same rank as S2. No player gets 3 from
                        ' those values, since S4 = 400 has three values above it.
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
                    'ROW
                    If S4 < S1 And S4 >= S2 And S4 >= S3 And S4 >= S5 And S4 >= S6 Then
                        R4 = 2
                    End If
                    ' In the example, S4 = 400 is below S1, S2 and S3, so this and every other S4
                    ' test in this case fail and R4 is set later, in Case 4.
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
                    'ROW
                    If S5 < S1 And S5 >= S2 And S5 >= S3 And S5 >= S4 And S5 >= S6 Then
                        R5 = 2
                    End If
                    ' A value can only get 2 here when exactly one opponent is above it, so a 0
                    ' that sits below four others, as S5 does in the example, fails all five of
                    ' these tests.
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
                    'ROW
                    If S6 < S1 And S6 >= S2 And S6 >= S3 And S6 >= S4 And S6 >= S5 Then
                        R6 = 2
                    End If
                    ' These S6 tests mirror the S5 tests: the strict comparison moves across S1 to
                    ' S5 in order, and the >= comparisons cover the remaining four opponents.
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
                ' Rank 3 needs exactly two values strictly above. There are ten tests per player,
                ' one for each pair of opponents that could be above (5 choose 2 = 10).
                Case 3
                    ' Rank 3 tests use two strict comparisons for the pair above and three >=
                    ' comparisons for the rest. With 900, 800, 500, 500, 100, 0 neither S1 nor S2
                    ' is below two others, so the S1 and S2 tests here all fail.
                    If S1 < S2 And S1 < S3 And S1 >= S4 And S1 >= S5 And S1 >= S6 Then
                        R1 = 3
                    End If
                    ' Pairs are listed in the order (S2, S3), (S2, S4), (S2, S5), (S2, S6), (S3,
                    ' S4) and on to (S5, S6). A test describes exactly two values above only when
                    ' its five comparisons name all five opponents once, two with < and three with
                    ' >=; any edit to a row has to keep that.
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
                    ' The last S1 pair covers S5 and S6 as the two higher values, for example 300,
                    ' 200, 100, 100, 900, 800, where S1 = 300 is below 900 and 800 and at least
                    ' the rest, giving R1 = 3.
                    If S1 < S5 And S1 < S6 And S1 >= S2 And S1 >= S3 And S1 >= S4 Then
                        R1 = 3
                    End If
                    'ROW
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
                    'ROW 
                    If S3 < S1 And S3 < S2 And S3 >= S4 And S3 >= S5 And S3 >= S6 Then
                        ' With 900, 800, 500, 500, 100, 0, S3 = 500 is below S1 and S2 and at
                        ' least S4, S5 and S6 (500 >= 500), so its first pair test passes and R3 =
                        ' 3.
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
                    ' The later S3 tests fail for those values because each puts a strict
                    ' comparison on an opponent that is not above S3, such as S3 < S4, which is
                    ' 500 < 500.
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
                    'ROW
                    If S4 < S1 And S4 < S2 And S4 >= S3 And S4 >= S5 And S4 >= S6 Then
                        ' S4 = 500 in the same example passes its first test too, so R3 and R4 are
                        ' both 3 and rank 4 is skipped; S5 = 100 then has four values above it and
                        ' gets 5, and S6 = 0 gets 6.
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
                    'ROW
                    If S5 < S1 And S5 < S2 And S5 >= S3 And S5 >= S4 And S5 >= S6 Then
                        R5 = 3
                    End If
                    ' S5 = 100 in that example fails every Case 3 test, because each test here
                    ' needs three opponents at or below S5 and only S6 = 0 is.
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
                    'ROW
                    If S6 < S1 And S6 < S2 And S6 >= S3 And S6 >= S4 And S6 >= S5 Then
                        R6 = 3
                    End If
                    ' The S6 block lists the same ten pairs drawn from S1 to S5; for S6 = 0 in the
                    ' example all ten fail, since no opponent is at or below it.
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
                ' Rank 4 needs exactly three values strictly above. There are again ten tests per
                ' player, one for each set of three opponents (5 choose 3 = 10).
                Case 4
                    ' Rank 4 tests use three strict comparisons and two >=. With 900, 800, 700,
                    ' 300, 300, 100, only S4 and S5 have exactly three values above them, so only
                    ' their blocks in this case can pass for those values.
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
                    ' The last S1 row covers S4, S5 and S6 as the three higher values, for example
                    ' 300, 200, 100, 900, 800, 700, where S1 = 300 is below those three and at
                    ' least S2 and S3, giving R1 = 4.
                    If S1 < S4 And S1 < S5 And S1 < S6 And S1 >= S2 And S1 >= S3 Then
                        R1 = 4
                    End If
                    'ROW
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
                    'ROW
                    If S3 < S1 And S3 < S2 And S3 < S4 And S3 >= S5 And S3 >= S6 Then
                        R3 = 4
                    End If
                    ' S3 = 700 in the example 900, 800, 700, 300, 300, 100 has only two values
                    ' above it, so it was given 3 in the previous pass and fails every test here.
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
                    'ROW
                    If S4 < S1 And S4 < S2 And S4 < S3 And S4 >= S5 And S4 >= S6 Then
                        ' With 900, 800, 700, 300, 300, 100, the first S4 test passes: S4 = 300 is
                        ' below S1, S2 and S3 and at least S5 (equal) and S6, so R4 = 4.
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
                    'ROW
                    If S5 < S1 And S5 < S2 And S5 < S3 And S5 >= S4 And S5 >= S6 Then
                        ' S5 = 300 in the same example passes its first test, with S5 >= S4
                        ' holding on the tie, so R5 = 4 as well; the two 300s share rank 4 and
                        ' rank 5 is skipped.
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
                    'ROW
                    If S6 < S1 And S6 < S2 And S6 < S3 And S6 >= S4 And S6 >= S5 Then
                        R6 = 4
                    End If
                    ' S6 = 100 in that example has five values above it, so all ten S6 tests here
                    ' fail and R6 is set in Case 6.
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
                ' Rank 5 needs four values strictly above and the single remaining one at or
                ' below. There are five tests per player, one for each opponent that could be the
                ' lowest.
                Case 5
                    ' Rank 5 tests use four strict comparisons and one >=, the >= naming the only
                    ' opponent that may be at or below. With 900, 800, 700, 600, 100, 100, S5 and
                    ' S6 each have four values above and the other 100 equal.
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
                    ' This row is for S2 being the one opponent at or below S1, for example 100,
                    ' 100, 900, 800, 700, 600, which gives R1 = 5 through it.
                    If S1 < S3 And S1 < S4 And S1 < S5 And S1 < S6 And S1 >= S2 Then
                        R1 = 5
                    End If
                    'ROW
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
                    ' The same shape holds for S2: with 100, 100, 900, 800, 700, 600, S2 is below
                    ' S3 to S6 and S2 >= S1 holds on the tie, so R2 = 5 and the two 100s share it.
                    If S2 < S3 And S2 < S4 And S2 < S5 And S2 < S6 And S2 >= S1 Then
                        R2 = 5
                    End If
                    'ROW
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
                    'ROW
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
                    'ROW
                    If S5 < S1 And S5 < S2 And S5 < S3 And S5 < S4 And S5 >= S6 Then
                        ' In 900, 800, 700, 600, 100, 100, S5 = 100 is below S1 to S4 and S5 >= S6
                        ' holds on the tie, so R5 = 5.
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
                    'ROW
                    If S6 < S1 And S6 < S2 And S6 < S3 And S6 < S4 And S6 >= S5 Then
                        ' S6 = 100 passes its first test the same way, with S6 >= S5, so R6 = 5 as
                        ' well and no player in that example gets rank 6.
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
                ' Rank 6 needs a value strictly below all five others, so a tie for last place
                ' never gets rank 6. Across all six cases there are 1 + 5 + 10 + 10 + 5 + 1 = 32
                ' tests per player, one for each subset of the five opponents.
                Case 6
                    ' Case 6 is the only case whose tests use strict < against every opponent.
                    ' With 900, 800, 700, 600, 500, 100, S1 fails here because it is the largest,
                    ' and only the S6 test passes.
                    If S1 < S2 And S1 < S3 And S1 < S4 And S1 < S5 And S1 < S6 Then
                        R1 = 6
                    End If
                    'ROW
                    If S2 < S1 And S2 < S3 And S2 < S4 And S2 < S5 And S2 < S6 Then
                        R2 = 6
                    End If
                    'ROW
                    If S3 < S1 And S3 < S2 And S3 < S4 And S3 < S5 And S3 < S6 Then
                        R3 = 6
                    End If
                    'ROW
                    If S4 < S1 And S4 < S2 And S4 < S3 And S4 < S5 And S4 < S6 Then
                        R4 = 6
                    End If
                    'ROW
                    If S5 < S1 And S5 < S2 And S5 < S3 And S5 < S4 And S5 < S6 Then
                        R5 = 6
                    End If
                    'ROW
                    If S6 < S1 And S6 < S2 And S6 < S3 And S6 < S4 And S6 < S5 Then
                        ' In that example R6 = 6 is set here. Had S5 also been 100, both this test
                        ' and the S5 test would fail, and both players would keep the 5 they were
                        ' given in Case 5.
                        R6 = 6
                    End If
            End Select

        Next Count

        ' The labels show R1 to R6 as plain numbers. Tied players show the same digit, for example
        ' "2" on two labels with no "3" shown.
        lblRank1.Text = CStr(R1)
        ' Like lblRank1 above, each label is written only after all six passes of the loop, so the
        ' form never shows ranks from an unfinished pass; each label takes its R value through
        ' CStr.
        lblRank2.Text = CStr(R2)
        lblRank3.Text = CStr(R3)
        lblRank4.Text = CStr(R4)
        lblRank5.Text = CStr(R5)
        lblRank6.Text = CStr(R6)

    End Sub

    ''' <summary>
    ''' Puts the form back to the start of a new game. This covers menu states, names, cash, scores,
    ''' turn state, counters, per-player Out values, the player count and the sound setting.
    ''' </summary>
    Sub ResetGame()

        ' All eight menus are re-enabled, so whatever play left disabled becomes selectable again.
        ThousandMenu.Enabled = True
        HundredMenu.Enabled = True
        OneMenu.Enabled = True
        TwoMenu.Enabled = True
        ThreeMenu.Enabled = True
        FourMenu.Enabled = True
        FiveMenu.Enabled = True
        ' SixMenu is enabled here and later checked, after ClearPlayerCheckmarks and
        ' SetPlayerNumber(6), so it ends the reset both enabled and checked.
        SixMenu.Enabled = True

        ' Each name box is emptied and its cash label is turned back to green, whatever color play
        ' left on it.
        txtName1.Text = ""
        lblCash1.ForeColor = Color.Green
        ' Names and colors are reset one pair of lines per slot for all six slots, so slots beyond
        ' the current player count are cleared as well.
        txtName2.Text = ""
        lblCash2.ForeColor = Color.Green
        txtName3.Text = ""
        lblCash3.ForeColor = Color.Green
        txtName4.Text = ""
        lblCash4.ForeColor = Color.Green
        txtName5.Text = ""
        lblCash5.ForeColor = Color.Green
        txtName6.Text = ""
        lblCash6.ForeColor = Color.Green
        ' Each C value is set to 1000 before its label is refreshed from it. The label text always
        ' shows the value just assigned, so a player's value and display agree after a reset.
        C1 = 1000
        ' The same assignment-then-label pattern repeats for each slot, so all six players start
        ' at 1000 whatever player count is chosen afterwards.
        lblCash1.Text = CStr(C1)
        C2 = 1000
        lblCash2.Text = CStr(C2)
        C3 = 1000
        lblCash3.Text = CStr(C3)
        C4 = 1000
        lblCash4.Text = CStr(C4)
        C5 = 1000
        lblCash5.Text = CStr(C5)
        C6 = 1000
        lblCash6.Text = CStr(C6)
        ' ClearScores and ResetTurn are called after all six C values are 1000 and their labels
        ' refreshed, so both calls run with the reset cash already in place.
        ClearScores()
        ResetTurn()
        ' These game-wide values are zeroed here, after ClearScores and ResetTurn, so nothing from
        ' the last game carries into the next one.
        TS = 0
        MD = 0
        LA = 0
        ' G is set before lblGame is refreshed from it, so the label shows 0.
        G = 0
        lblGame.Text = CStr(G)
        ' lblLostAmount, lblPlayersTurn and lblWinner are set to the empty string rather than to a
        ' number, so each shows nothing until play writes to it.
        lblLostAmount.Text = ""
        lblPlayersTurn.Text = ""
        lblWinner.Text = ""
        ' The winner label is emptied and hidden, so no old winner shows until it is set and shown
        ' again.
        lblWinner.Visible = False
        ' lblPlayersTurn was emptied above; turning its color back to green here means the next
        ' text written to it starts green, whatever color it had when the last game ended.
        lblPlayersTurn.ForeColor = Color.Green
        ' Rolling is left disabled by the reset.
        btnRoll.Enabled = False

        ' LastTurn and Tie return to 0 along with the other game-wide values, so a new game starts
        ' with both cleared.
        LastTurn = 0
        Tie = 0

        ' All six Out values go back to 0 together, one for each player slot.
        Out1 = 0
        Out2 = 0
        Out3 = 0
        Out4 = 0
        Out5 = 0
        Out6 = 0

        ' ClearPlayerCheckmarks runs before SetPlayerNumber(6) and SixMenu.Checked = True, so
        ' whatever that call clears, the six-player check set just after it is the one left in
        ' place.
        ClearPlayerCheckmarks()

        ' The player count returns to six. SixMenu is checked alongside it so the menu matches the
        ' count just set.
        SetPlayerNumber(6)
        SixMenu.Checked = True

        ' The On and Off checks are set as an opposite pair and Sound is set to 1 with them.
        ' Changing one without the others would leave the menu showing a sound state that differs
        ' from Sound.
        OnMenu.Checked = True
        OffMenu.Checked = False
        Sound = 1

    End Sub

End Class

' Settles money between players at the end of a round and refreshes the balance display. Cash
' picks one of Cash2 to Cash6 by PlayerNumber, then switches off rolling, blanks the total-score
' label, zeroes TS and Tie and calls InitImages. Each CashN scales every player's S value down by
' 10 or 100 depending on ThousandMenu, forms the difference for each pair of players, and moves
' money between the C balances for the player or players flagged as rank "1". The lblW labels get
' each player's change for the round and the lblCash labels the new totals, red when negative and
' green otherwise. Cash reads the S fields and rank flags as they stand, so they must hold the
' round's final values before it runs.
Partial Public Class Dice10k_5DiceForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Dispatches on PlayerNumber. A value outside 2 to 6 matches no branch, so no money moves, but
    ''' the reset steps after the branches still run.
    ''' </summary>
    Public Sub Cash()
        If PlayerNumber = 6 Then
            Call Cash6()
        End If
        If PlayerNumber = 5 Then
            Call Cash5()
        End If
        If PlayerNumber = 4 Then
            Call Cash4()
        End If
        If PlayerNumber = 3 Then
            Call Cash3()
        End If
        If PlayerNumber = 2 Then
            Call Cash2()
        End If
        ' These reset steps follow the CashN call whichever branch was taken, and also when none
        ' was.
        btnRoll.Enabled = False
        lblTotalScore.Text = ""
        TS = 0
        Tie = 0
        InitImages()
    End Sub
    ''' <summary>
    ''' Two-player settlement with a single transfer, A3 = A1 − A2. For example, S1 = 4500 and S2 =
    ''' 6000 with ThousandMenu unchecked give A1 = 45, A2 = 60 and A3 = −15, so C1 drops by 15 and
    ''' C2 rises by 15.
    ''' </summary>
    Public Sub Cash2()
        ' Every CashN first sets all balance labels green. This lets a balance that has climbed
        ' back to zero or above lose an earlier red, and the checks at the end then turn only the
        ' negative ones red.
        Dim A1, A2, A3 As Decimal
        '--------Colors---------------
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        '-----------------------------
        If ThousandMenu.Checked = True Then
            ' With ThousandMenu checked the S values are divided by 10, otherwise by 100, so S1 =
            ' 2500 becomes 250 or 25.
            A1 = S1 / 10
            A2 = S2 / 10
        Else
            A1 = S1 / 100
            A2 = S2 / 100
        End If
        '---------Money------------------
        A3 = A1 - A2
        '-----------Add Money-----------------
        If R1 = 1 Then
            ' Both branches apply the same transfer: player 1 gains A3 and player 2 loses it, so
            ' the pair always nets to zero. R1 and R2 only choose which lblW label turns green. If
            ' both are 1 the transfer is applied twice, and if neither is, nothing moves.
            C1 = C1 + A3
            lblW1.Text = A3
            lblW1.ForeColor = Color.Green
            C2 = C2 - A3
            lblW2.Text = -A3
        End If
        If R2 = 1 Then
            C2 = C2 - A3
            lblW2.Text = -A3
            lblW2.ForeColor = Color.Green
            C1 = C1 + A3
            lblW1.Text = A3
        End If
        '-------------------------------------
        '--------Colors---------------
        If C1 < 0 Then
            ' Only a strictly negative balance turns red, so zero stays green.
            lblCash1.ForeColor = Color.Red
        End If
        If C2 < 0 Then
            lblCash2.ForeColor = Color.Red
        End If
        '-----------------------------
        lblCash1.Text = C1
        lblCash2.Text = C2
    End Sub
    ''' <summary>
    ''' Three-player settlement. A4, A5 and A6 are the differences for pairs 1−2, 1−3 and 2−3. Only
    ''' a player whose rank label reads "1" settles with each other player, and the others do not
    ''' settle among themselves. When several labels read "1", each matching block runs in turn: the
    ''' balances carry every transfer, while the lblW text shown is from the last block that ran.
    ''' </summary>
    Public Sub Cash3()
        Dim A1, A2, A3, A4, A5, A6 As Decimal
        '--------Colors---------------
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green
        '-----------------------------
        If ThousandMenu.Checked = True Then
            A1 = S1 / 10
            A2 = S2 / 10
            A3 = S3 / 10
        Else
            A1 = S1 / 100
            A2 = S2 / 100
            A3 = S3 / 100
        End If
        '---------Money------------------
        A4 = A1 - A2
        A5 = A1 - A3
        A6 = A2 - A3
        '-----------Add Money-----------------
        '-------------First-----------------------
        If lblRank1.Text = "1" Then
            ' Example with ThousandMenu unchecked and S1 = 5000, S2 = 3000, S3 = 2000: the scaled
            ' values are 50, 30 and 20, so A4 = 20, A5 = 30 and A6 = 10. Rank 1 for player 1 gives
            ' C1 +50, C2 −20 and C3 −30, which sums to zero, as the transfers in every block do.
            C1 = C1 + A4 + A5
            lblW1.Text = A4 + A5
            lblW1.ForeColor = Color.Green
            C2 = C2 - A4
            C3 = C3 - A5
            lblW2.Text = -A4
            lblW3.Text = -A5
        End If
        '----------------------------------
        '-------------Second-----------------------
        If lblRank2.Text = "1" Then
            ' Each difference is read from player 2's side. −A4 equals A2 − A1 and A6 equals A2 −
            ' A3, so wherever player 2's scaled value is lower than an opponent's, that part
            ' becomes a payment.
            C2 = C2 - A4 + A6
            lblW2.Text = -A4 + A6
            lblW2.ForeColor = Color.Green
            C1 = C1 + A4
            C3 = C3 - A6
            lblW1.Text = A4
            lblW3.Text = -A6
        End If
        '----------------------------------
        '-------------Third-----------------------
        If lblRank3.Text = "1" Then
            ' Player 3 is the second operand of both A5 and A6, so both are negated. With the
            ' example values, C3 would change by −30 − 10 = −40 here, while C1 gains 30 and C2
            ' gains 10.
            C3 = C3 - A5 - A6
            lblW3.Text = -A5 - A6
            lblW3.ForeColor = Color.Green
            C1 = C1 + A5
            C2 = C2 + A6
            lblW1.Text = A5
            lblW2.Text = A6
        End If
        '----------------------------------
        '--------Colors---------------
        If C1 < 0 Then
            lblCash1.ForeColor = Color.Red
        End If
        If C2 < 0 Then
            lblCash2.ForeColor = Color.Red
        End If
        If C3 < 0 Then
            lblCash3.ForeColor = Color.Red
        End If
        '-----------------------------
        lblCash1.Text = C1
        lblCash2.Text = C2
        lblCash3.Text = C3
    End Sub
    ''' <summary>
    ''' Four-player version of the same scheme. A5 to A10 cover pairs 1−2, 1−3, 1−4, 2−3, 2−4 and
    ''' 3−4. A rank-1 player's change is the sum of its differences against the other three, each
    ''' negated where that player is the second operand.
    ''' </summary>
    Public Sub Cash4()
        Dim A1, A2, A3, A4, A5, A6, A7, A8, A9, A10 As Decimal
        '--------Colors---------------
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green
        lblCash4.ForeColor = Color.Green
        '-----------------------------
        If ThousandMenu.Checked = True Then
            A1 = S1 / 10
            A2 = S2 / 10
            A3 = S3 / 10
            A4 = S4 / 10
        Else
            A1 = S1 / 100
            A2 = S2 / 100
            A3 = S3 / 100
            A4 = S4 / 100
        End If
        '---------Money------------------
        A5 = A1 - A2
        A6 = A1 - A3
        A7 = A1 - A4
        A8 = A2 - A3
        A9 = A2 - A4
        A10 = A3 - A4
        '-----------Add Money-----------------
        '-------------First-----------------------
        If lblRank1.Text = "1" Then
            C1 = C1 + A5 + A6 + A7
            lblW1.Text = A5 + A6 + A7
            lblW1.ForeColor = Color.Green
            C2 = C2 - A5
            C3 = C3 - A6
            lblW2.Text = -A5
            lblW3.Text = -A6
            C4 = C4 - A7
            lblW4.Text = -A7
        End If
        '----------------------------------
        '-------------Second-----------------------
        If lblRank2.Text = "1" Then
            ' Example with scaled values 40, 60, 30 and 20: A5 = −20, A8 = 30 and A9 = 40. Player
            ' 2 therefore gains 20 + 30 + 40 = 90, while players 1, 3 and 4 lose 20, 30 and 40.
            C2 = C2 - A5 + A8 + A9
            lblW2.Text = -A5 + A8 + A9
            lblW2.ForeColor = Color.Green
            C1 = C1 + A5
            C3 = C3 - A8
            lblW1.Text = A5
            lblW3.Text = -A8
            C4 = C4 - A9
            lblW4.Text = -A9
        End If
        '----------------------------------
        '-------------Third-----------------------
        If lblRank3.Text = "1" Then
            C3 = C3 - A6 - A8 + A10
            lblW3.Text = -A6 - A8 + A10
            lblW3.ForeColor = Color.Green
            C1 = C1 + A6
            C2 = C2 + A8
            lblW1.Text = A6
            lblW2.Text = A8
            C4 = C4 - A10
            lblW4.Text = -A10
        End If
        '----------------------------------
        '-------------Forth-----------------------
        If lblRank4.Text = "1" Then
            ' Player 4 is the second operand in all three of its differences, so every term is
            ' negated. When player 4 is ahead of the others, A7, A9 and A10 are negative and
            ' player 4 gains.
            C4 = C4 - A7 - A9 - A10
            lblW4.Text = -A7 - A9 - A10
            lblW4.ForeColor = Color.Green
            C1 = C1 + A7
            C2 = C2 + A9
            lblW1.Text = A7
            lblW2.Text = A9
            C3 = C3 + A10
            lblW3.Text = A10
        End If
        '----------------------------------
        '--------Colors---------------
        If C1 < 0 Then
            lblCash1.ForeColor = Color.Red
        End If
        If C2 < 0 Then
            lblCash2.ForeColor = Color.Red
        End If
        If C3 < 0 Then
            lblCash3.ForeColor = Color.Red
        End If
        If C4 < 0 Then
            lblCash4.ForeColor = Color.Red
        End If
        '-----------------------------
        lblCash1.Text = C1
        lblCash2.Text = C2
        lblCash3.Text = C3
        lblCash4.Text = C4
    End Sub
    ''' <summary>
    ''' Five-player version. A6 to A15 cover pairs 1−2, 1−3, 1−4, 1−5, 2−3, 2−4, 2−5, 3−4, 3−5 and
    ''' 4−5, in that order.
    ''' </summary>
    Public Sub Cash5()
        Dim A1, A2, A3, A4, A5, A6, A7, A8, A9, A10, A11, A12, A13, A14, A15 As Decimal
        '--------Colors---------------
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green
        lblCash4.ForeColor = Color.Green
        lblCash5.ForeColor = Color.Green
        '-----------------------------
        If ThousandMenu.Checked = True Then
            A1 = S1 / 10
            A2 = S2 / 10
            A3 = S3 / 10
            A4 = S4 / 10
            A5 = S5 / 10
        Else
            A1 = S1 / 100
            A2 = S2 / 100
            A3 = S3 / 100
            A4 = S4 / 100
            A5 = S5 / 100
        End If
        '---------Money------------------
        A6 = A1 - A2
        A7 = A1 - A3
        A8 = A1 - A4
        A9 = A1 - A5
        A10 = A2 - A3
        A11 = A2 - A4
        A12 = A2 - A5
        A13 = A3 - A4
        A14 = A3 - A5
        A15 = A4 - A5
        '-----------Add Money-----------------
        '-------------First-----------------------
        If lblRank1.Text = "1" Then
            C1 = C1 + A6 + A7 + A8 + A9
            lblW1.Text = A6 + A7 + A8 + A9
            lblW1.ForeColor = Color.Green
            C2 = C2 - A6
            C3 = C3 - A7
            lblW2.Text = -A6
            lblW3.Text = -A7
            C4 = C4 - A8
            C5 = C5 - A9
            lblW4.Text = -A8
            lblW5.Text = -A9
        End If
        '----------------------------------
        '-------------Second-----------------------
        If lblRank2.Text = "1" Then
            C2 = C2 - A6 + A10 + A11 + A12
            lblW2.Text = -A6 + A10 + A11 + A12
            lblW2.ForeColor = Color.Green
            C1 = C1 + A6
            C3 = C3 - A10
            lblW1.Text = A6
            lblW3.Text = -A10
            C4 = C4 - A11
            C5 = C5 - A12
            lblW4.Text = -A11
            lblW5.Text = -A12
        End If
        '----------------------------------
        '-------------Third-----------------------
        If lblRank3.Text = "1" Then
            ' For player 3, the terms against players 1 and 2 (A7, A10) are negated and those
            ' against players 4 and 5 (A13, A14) are kept, matching which side of each difference
            ' player 3 sits on. Each opponent's balance moves by the same term with the opposite
            ' sign.
            C3 = C3 - A7 - A10 + A13 + A14
            lblW3.Text = -A7 - A10 + A13 + A14
            lblW3.ForeColor = Color.Green
            C1 = C1 + A7
            C2 = C2 + A10
            lblW1.Text = A7
            lblW2.Text = A10
            C4 = C4 - A13
            C5 = C5 - A14
            lblW4.Text = -A13
            lblW5.Text = -A14
        End If
        '----------------------------------
        '-------------Forth-----------------------
        If lblRank4.Text = "1" Then
            ' Player 4 sits second in A8, A11 and A13 and first in A15, hence three negated terms
            ' and one kept.
            C4 = C4 - A8 - A11 - A13 + A15
            lblW4.Text = -A8 - A11 - A13 + A15
            lblW4.ForeColor = Color.Green
            C1 = C1 + A8
            C2 = C2 + A11
            lblW1.Text = A8
            lblW2.Text = A11
            C3 = C3 + A13
            C5 = C5 - A15
            lblW3.Text = A13
            lblW5.Text = -A15
        End If
        '-------------Fifth-----------------------
        If lblRank5.Text = "1" Then
            ' Player 5 is the second operand of all four of its differences, so the whole sum is
            ' negated and the other four balances move by the positive terms.
            C5 = C5 - A9 - A12 - A14 - A15
            lblW5.Text = -A9 - A12 - A14 - A15
            lblW5.ForeColor = Color.Green
            C1 = C1 + A9
            C2 = C2 + A12
            lblW1.Text = A9
            lblW2.Text = A12
            C3 = C3 + A14
            C4 = C4 + A15
            lblW3.Text = A14
            lblW4.Text = A15
        End If
        '----------------------------------
        '--------Colors---------------
        If C1 < 0 Then
            lblCash1.ForeColor = Color.Red
        End If
        If C2 < 0 Then
            lblCash2.ForeColor = Color.Red
        End If
        If C3 < 0 Then
            lblCash3.ForeColor = Color.Red
        End If
        If C4 < 0 Then
            lblCash4.ForeColor = Color.Red
        End If
        If C5 < 0 Then
            lblCash5.ForeColor = Color.Red
        End If
        '-----------------------------
        lblCash1.Text = C1
        lblCash2.Text = C2
        lblCash3.Text = C3
        lblCash4.Text = C4
        lblCash5.Text = C5
    End Sub
    ''' <summary>
    ''' Six-player version with fifteen differences, A7 to A21, all Decimal across the two Dim
    ''' lines. The order is 1−2 to 1−6 (A7–A11), 2−3 to 2−6 (A12–A15), 3−4 to 3−6 (A16–A18), 4−5 and
    ''' 4−6 (A19, A20), then 5−6 (A21).
    ''' </summary>
    Public Sub Cash6()
        Dim A1, A2, A3, A4, A5, A6, A7, A8, A9, A10 As Decimal
        Dim A11, A12, A13, A14, A15, A16, A17, A18, A19, A20, A21 As Decimal
        '--------Colors---------------
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green
        lblCash4.ForeColor = Color.Green
        lblCash5.ForeColor = Color.Green
        lblCash6.ForeColor = Color.Green
        '-----------------------------
        If ThousandMenu.Checked = True Then
            A1 = S1 / 10
            A2 = S2 / 10
            A3 = S3 / 10
            A4 = S4 / 10
            A5 = S5 / 10
            A6 = S6 / 10
        Else
            A1 = S1 / 100
            A2 = S2 / 100
            A3 = S3 / 100
            A4 = S4 / 100
            A5 = S5 / 100
            A6 = S6 / 100
        End If
        '---------Money------------------
        A7 = A1 - A2
        A8 = A1 - A3
        A9 = A1 - A4
        A10 = A1 - A5
        A11 = A1 - A6
        A12 = A2 - A3
        A13 = A2 - A4
        A14 = A2 - A5
        A15 = A2 - A6
        A16 = A3 - A4
        A17 = A3 - A5
        A18 = A3 - A6
        A19 = A4 - A5
        A20 = A4 - A6
        A21 = A5 - A6
        '-----------Add Money-----------------
        '-------------First-----------------------
        If lblRank1.Text = "1" Then
            ' Example with scaled values 100, 80, 60, 50, 40 and 30: A7 to A11 are 20, 40, 50, 60
            ' and 70. Player 1 therefore gains 240, and players 2 to 6 lose those five amounts in
            ' turn.
            C1 = C1 + A7 + A8 + A9 + A10 + A11
            lblW1.Text = A7 + A8 + A9 + A10 + A11
            lblW1.ForeColor = Color.Green
            C2 = C2 - A7
            C3 = C3 - A8
            lblW2.Text = -A7
            lblW3.Text = -A8
            C4 = C4 - A9
            C5 = C5 - A10
            lblW4.Text = -A9
            lblW5.Text = -A10
            C6 = C6 - A11
            lblW6.Text = -A11
        End If
        '----------------------------------
        '-------------Second-----------------------
        If lblRank2.Text = "1" Then
            C2 = C2 - A7 + A12 + A13 + A14 + A15
            lblW2.Text = -A7 + A12 + A13 + A14 + A15
            lblW2.ForeColor = Color.Green
            C1 = C1 + A7
            C3 = C3 - A12
            lblW1.Text = A7
            lblW3.Text = -A12
            C4 = C4 - A13
            C5 = C5 - A14
            lblW4.Text = -A13
            lblW5.Text = -A14
            C6 = C6 - A15
            lblW6.Text = -A15
        End If
        '----------------------------------
        '-------------Third-----------------------
        If lblRank3.Text = "1" Then
            C3 = C3 - A8 - A12 + A16 + A17 + A18
            lblW3.Text = -A8 - A12 + A16 + A17 + A18
            lblW3.ForeColor = Color.Green
            C1 = C1 + A8
            C2 = C2 + A12
            lblW1.Text = A8
            lblW2.Text = A12
            C4 = C4 - A16
            C5 = C5 - A17
            lblW4.Text = -A16
            lblW5.Text = -A17
            C6 = C6 - A18
            lblW6.Text = -A18
        End If
        '----------------------------------
        '-------------Forth-----------------------
        If lblRank4.Text = "1" Then
            C4 = C4 - A9 - A13 - A16 + A19 + A20
            lblW4.Text = -A9 - A13 - A16 + A19 + A20
            lblW4.ForeColor = Color.Green
            C1 = C1 + A9
            C2 = C2 + A13
            lblW1.Text = A9
            lblW2.Text = A13
            C3 = C3 + A16
            C5 = C5 - A19
            lblW3.Text = A16
            lblW5.Text = -A19
            C6 = C6 - A20
            lblW6.Text = -A20
        End If
        '----------------------------------
        '-------------Fifth-----------------------
        If lblRank5.Text = "1" Then
            ' Player 5 sits second in A10, A14, A17 and A19 and first only in A21, so four terms
            ' are negated and A21 is added. Player 6 pays A21 to player 5.
            C5 = C5 - A10 - A14 - A17 - A19 + A21
            lblW5.Text = -A10 - A14 - A17 - A19 + A21
            lblW5.ForeColor = Color.Green
            C1 = C1 + A10
            C2 = C2 + A14
            lblW1.Text = A10
            lblW2.Text = A14
            C3 = C3 + A17
            C4 = C4 + A19
            lblW3.Text = A17
            lblW4.Text = A19
            C6 = C6 - A21
            lblW6.Text = -A21
        End If
        '----------------------------------
        '-------------Sixed-----------------------
        If lblRank6.Text = "1" Then
            ' Player 6 is the second operand of every difference it appears in, so all five are
            ' subtracted, and each opponent gains the matching term.
            C6 = C6 - A11 - A15 - A18 - A20 - A21
            lblW6.Text = -A11 - A15 - A18 - A20 - A21
            lblW6.ForeColor = Color.Green
            C1 = C1 + A11
            C2 = C2 + A15
            lblW1.Text = A11
            lblW2.Text = A15
            C3 = C3 + A18
            C4 = C4 + A20
            lblW3.Text = A18
            lblW4.Text = A20
            C5 = C5 + A21
            lblW5.Text = A21
        End If
        '----------------------------------
        '--------Colors---------------
        If C1 < 0 Then
            ' All six balance labels were set green at the start, so only the negative ones change
            ' here before the totals are written out.
            lblCash1.ForeColor = Color.Red
        End If
        If C2 < 0 Then
            lblCash2.ForeColor = Color.Red
        End If
        If C3 < 0 Then
            lblCash3.ForeColor = Color.Red
        End If
        If C4 < 0 Then
            lblCash4.ForeColor = Color.Red
        End If
        If C5 < 0 Then
            lblCash5.ForeColor = Color.Red
        End If
        If C6 < 0 Then
            lblCash6.ForeColor = Color.Red
        End If
        '-----------------------------
        lblCash1.Text = C1
        lblCash2.Text = C2
        lblCash3.Text = C3
        lblCash4.Text = C4
        lblCash5.Text = C5
        lblCash6.Text = C6
    End Sub
End Class

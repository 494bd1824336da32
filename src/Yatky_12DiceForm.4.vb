' Settles money between players after a round, using the form-level scores S1..S6 and the running
' balances C1..C6. Cash picks Cash2 to Cash6 from the number of visible player labels. Each of
' those builds the pairwise score differences Si - Sj, divided by 10 unless ThousandMenu is
' checked. For each player ranked first, it moves every difference between that player and each
' other player into the balances. The lblW labels show this round's change and the lblCash labels
' the new totals, so scores and ranks must be set before Cash runs, and balances carry over from
' call to call.
Partial Public Class Yatky_12DiceForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each CashN adds to C1..Cn rather than resetting them, so calling Cash twice for the same
    ''' round settles it twice.
    ''' </summary>
    Sub Cash()
        ' Picks the settlement by the highest visible player label, so it assumes players are
        ' shown from 1 upward without gaps. With only player 1 visible no settlement runs.
        If lblPlayer6.Visible = True Then Cash6()
        If lblPlayer6.Visible = False And lblPlayer5.Visible = True Then Cash5()
        If lblPlayer5.Visible = False And lblPlayer4.Visible = True Then Cash4()
        If lblPlayer4.Visible = False And lblPlayer3.Visible = True Then Cash3()
        If lblPlayer3.Visible = False And lblPlayer2.Visible = True Then Cash2()
    End Sub
    ''' <summary>
    ''' Two-player settlement, ranked by the fields R1 and R2 rather than by the lblRank labels that
    ''' the larger settlements read.
    ''' </summary>
    Sub Cash2()
        ' Balances are reset to green on every call and turned red below only when negative, so a
        ' balance that climbs back to zero or above loses its red colour.
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        Dim temp As Decimal
        ' The checked menu settles the full score gap. Otherwise "/" does floating division, so
        ' fractions survive: a gap of 37 becomes 3.7.
        If ThousandMenu.Checked = True Then
            temp = S1 - S2
        Else
            temp = (S1 - S2) / 10
        End If
        ' temp is S1 - S2, so player 1 always gains temp and player 2 loses it. When player 1 won,
        ' temp is positive and money flows to player 1. Example: S1 = 250 and S2 = 180 with the
        ' menu unchecked gives temp = 7, so C1 rises by 7 and C2 falls by 7.
        If R1 = 1 Then
            C1 += temp
            lblW1.Text = CStr(temp)
            lblW1.ForeColor = Color.Green
            C2 -= temp
            lblW2.Text = CStr(-temp)
        End If
        ' This makes the same move as the block above. If player 2 won, S2 exceeds S1 and temp is
        ' negative, so C1 falls and C2 rises. When S1 equals S2, temp is zero and nothing moves.
        If R2 = 1 Then
            C2 -= temp
            lblW2.Text = CStr(-temp)
            lblW2.ForeColor = Color.Green
            C1 += temp
            lblW1.Text = CStr(temp)
        End If
        ' The check comes after both rank blocks, so the colour reflects the final balance of this
        ' round.
        If C1 < 0 Then lblCash1.ForeColor = Color.Red
        If C2 < 0 Then lblCash2.ForeColor = Color.Red
        lblCash1.Text = CStr(C1)
        lblCash2.Text = CStr(C2)
    End Sub
    ''' <summary>
    ''' The winner settles with each other player separately. Losers do not settle with one another,
    ''' so temp23 moves money only when player 2 or player 3 is ranked first.
    ''' </summary>
    Sub Cash3()
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green
        Dim temp12 As Decimal
        Dim temp13 As Decimal
        Dim temp23 As Decimal
        If ThousandMenu.Checked = True Then
            temp12 = S1 - S2
            temp13 = S1 - S3
            temp23 = S2 - S3
        Else
            temp12 = (S1 - S2) / 10
            temp13 = (S1 - S3) / 10
            temp23 = (S2 - S3) / 10
        End If
        ' Player 1 collects from everyone ranked below. The value shown in lblW1 is the sum of
        ' both pair differences, which matches the change to C1.
        If lblRank1.Text = "1" Then
            C1 = C1 + temp12 + temp13
            lblW1.Text = CStr(temp12 + temp13)
            lblW1.ForeColor = Color.Green
            C2 -= temp12
            C3 -= temp13
            lblW2.Text = CStr(-temp12)
            lblW3.Text = CStr(-temp13)
        End If
        ' Player 2 owes player 1 by the sign rule and is owed by player 3. Example: S1 = 150, S2 =
        ' 300, S3 = 200 with the menu unchecked gives temp12 = -15 and temp23 = 10, so C2 rises by
        ' 25, C1 falls by 15 and C3 falls by 10.
        If lblRank2.Text = "1" Then
            C2 = C2 - temp12 + temp23
            lblW2.Text = CStr(-temp12 + temp23)
            lblW2.ForeColor = Color.Green
            C1 += temp12
            C3 -= temp23
            ' When players 1 and 2 are both ranked "1", this keeps the total already written to
            ' lblW1 by the first block instead of replacing it with a single pair value.
            If lblRank1.Text <> "1" Then lblW1.Text = CStr(temp12)
            lblW3.Text = CStr(-temp23)
        End If
        ' Player 3 is last in the ordering, so both of its pair terms are subtracted. Because
        ' temp13 and temp23 are negative when player 3 outscored the others, subtracting them
        ' raises C3.
        If lblRank3.Text = "1" Then
            C3 = C3 - temp13 - temp23
            lblW3.Text = CStr(-temp13 - temp23)
            lblW3.ForeColor = Color.Green
            C1 += temp13
            C2 += temp23
            lblW1.Text = CStr(temp13)
            lblW2.Text = CStr(temp23)
        End If
        ' Only the colours depend on the sign. The text is always rewritten with the updated
        ' totals.
        If C1 < 0 Then lblCash1.ForeColor = Color.Red
        If C2 < 0 Then lblCash2.ForeColor = Color.Red
        If C3 < 0 Then lblCash3.ForeColor = Color.Red
        lblCash1.Text = CStr(C1)
        lblCash2.Text = CStr(C2)
        lblCash3.Text = CStr(C3)
    End Sub
    ''' <summary>
    ''' Same scheme as Cash3, widened to four players and six pair differences.
    ''' </summary>
    Sub Cash4()
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green
        lblCash4.ForeColor = Color.Green
        Dim temp12 As Decimal
        Dim temp13 As Decimal
        Dim temp14 As Decimal
        Dim temp23 As Decimal
        Dim temp24 As Decimal
        Dim temp34 As Decimal
        If ThousandMenu.Checked = True Then
            temp12 = S1 - S2
            temp13 = S1 - S3
            temp14 = S1 - S4
            temp23 = S2 - S3
            temp24 = S2 - S4
            temp34 = S3 - S4
        Else
            temp12 = (S1 - S2) / 10
            temp13 = (S1 - S3) / 10
            temp14 = (S1 - S4) / 10
            temp23 = (S2 - S3) / 10
            temp24 = (S2 - S4) / 10
            temp34 = (S3 - S4) / 10
        End If
        ' A winning player 1 is the lower index in all three of its pairs, so it adds all three
        ' values, and players 2, 3 and 4 each lose their own pair value with player 1.
        If lblRank1.Text = "1" Then
            C1 = C1 + temp12 + temp13 + temp14
            lblW1.Text = CStr(temp12 + temp13 + temp14)
            lblW1.ForeColor = Color.Green
            C2 -= temp12
            C3 -= temp13
            lblW2.Text = CStr(-temp12)
            lblW3.Text = CStr(-temp13)
            C4 -= temp14
            lblW4.Text = CStr(-temp14)
        End If
        If lblRank2.Text = "1" Then
            C2 = C2 - temp12 + temp23 + temp24
            lblW2.Text = CStr(-temp12 + temp23 + temp24)
            lblW2.ForeColor = Color.Green
            C1 += temp12
            C3 -= temp23
            ' Same guard as in Cash3, protecting player 1's total when players 1 and 2 share first
            ' place.
            If lblRank1.Text <> "1" Then lblW1.Text = CStr(temp12)
            lblW3.Text = CStr(-temp23)
            C4 -= temp24
            lblW4.Text = CStr(-temp24)
        End If
        ' Player 3 subtracts its pairs with 1 and 2, where it is the higher index, and adds its
        ' pair with 4, where it is the lower. Taken together, the winner gains what the other
        ' three lose.
        If lblRank3.Text = "1" Then
            C3 = C3 - temp13 - temp23 + temp34
            lblW3.Text = CStr(-temp13 - temp23 + temp34)
            lblW3.ForeColor = Color.Green
            C1 += temp13
            C2 += temp23
            lblW1.Text = CStr(temp13)
            lblW2.Text = CStr(temp23)
            C4 -= temp34
            lblW4.Text = CStr(-temp34)
        End If
        ' A winning player 4 is the higher index in every pair, so each term is subtracted. The
        ' other three players each receive their pair value, which is negative when they scored
        ' less.
        If lblRank4.Text = "1" Then
            C4 = C4 - temp14 - temp24 - temp34
            lblW4.Text = CStr(-temp14 - temp24 - temp34)
            lblW4.ForeColor = Color.Green
            C1 += temp14
            C2 += temp24
            lblW1.Text = CStr(temp14)
            lblW2.Text = CStr(temp24)
            C3 += temp34
            lblW3.Text = CStr(temp34)
        End If
        If C1 < 0 Then lblCash1.ForeColor = Color.Red
        If C2 < 0 Then lblCash2.ForeColor = Color.Red
        If C3 < 0 Then lblCash3.ForeColor = Color.Red
        If C4 < 0 Then lblCash4.ForeColor = Color.Red
        lblCash1.Text = CStr(C1)
        lblCash2.Text = CStr(C2)
        lblCash3.Text = CStr(C3)
        lblCash4.Text = CStr(C4)
    End Sub
    ''' <summary>
    ''' Same scheme for five players and ten pair differences. Each winner block uses the four pairs
    ''' that include the winner.
    ''' </summary>
    Sub Cash5()
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green
        lblCash4.ForeColor = Color.Green
        lblCash5.ForeColor = Color.Green
        Dim temp12 As Decimal
        Dim temp13 As Decimal
        Dim temp14 As Decimal
        Dim temp15 As Decimal
        Dim temp23 As Decimal
        Dim temp24 As Decimal
        Dim temp25 As Decimal
        Dim temp34 As Decimal
        Dim temp35 As Decimal
        Dim temp45 As Decimal
        If ThousandMenu.Checked = True Then
            temp12 = S1 - S2
            temp13 = S1 - S3
            temp14 = S1 - S4
            temp15 = S1 - S5
            temp23 = S2 - S3
            temp24 = S2 - S4
            temp25 = S2 - S5
            temp34 = S3 - S4
            temp35 = S3 - S5
            temp45 = S4 - S5
        Else
            temp12 = (S1 - S2) / 10
            temp13 = (S1 - S3) / 10
            temp14 = (S1 - S4) / 10
            temp15 = (S1 - S5) / 10
            temp23 = (S2 - S3) / 10
            temp24 = (S2 - S4) / 10
            temp25 = (S2 - S5) / 10
            temp34 = (S3 - S4) / 10
            temp35 = (S3 - S5) / 10
            temp45 = (S4 - S5) / 10
        End If
        ' The changes shown in lblW1..lblW5 add up to zero: player 1 shows the sum of its four
        ' pair values and each loser shows the negated matching pair.
        If lblRank1.Text = "1" Then
            C1 = C1 + temp12 + temp13 + temp14 + temp15
            lblW1.Text = CStr(temp12 + temp13 + temp14 + temp15)
            lblW1.ForeColor = Color.Green
            C2 -= temp12
            C3 -= temp13
            lblW2.Text = CStr(-temp12)
            lblW3.Text = CStr(-temp13)
            C4 -= temp14
            C5 -= temp15
            lblW4.Text = CStr(-temp14)
            lblW5.Text = CStr(-temp15)
        End If
        If lblRank2.Text = "1" Then
            C2 = C2 - temp12 + temp23 + temp24 + temp25
            lblW2.Text = CStr(-temp12 + temp23 + temp24 + temp25)
            lblW2.ForeColor = Color.Green
            C1 += temp12
            C3 -= temp23
            If lblRank1.Text <> "1" Then lblW1.Text = CStr(temp12)
            lblW3.Text = CStr(-temp23)
            C4 -= temp24
            C5 -= temp25
            lblW4.Text = CStr(-temp24)
            lblW5.Text = CStr(-temp25)
        End If
        If lblRank3.Text = "1" Then
            C3 = C3 - temp13 - temp23 + temp34 + temp35
            lblW3.Text = CStr(-temp13 - temp23 + temp34 + temp35)
            lblW3.ForeColor = Color.Green
            C1 += temp13
            C2 += temp23
            lblW1.Text = CStr(temp13)
            lblW2.Text = CStr(temp23)
            C4 -= temp34
            C5 -= temp35
            lblW4.Text = CStr(-temp34)
            lblW5.Text = CStr(-temp35)
        End If
        ' Player 4 sits between 1..3 and 5, so the first three of its pairs are subtracted and
        ' temp45 is added. Example: S1..S5 = 100, 120, 90, 200, 150 with the menu unchecked gives
        ' C4 a change of -(-10) - (-8) - (-11) + 5 = 34.
        If lblRank4.Text = "1" Then
            C4 = C4 - temp14 - temp24 - temp34 + temp45
            lblW4.Text = CStr(-temp14 - temp24 - temp34 + temp45)
            lblW4.ForeColor = Color.Green
            C1 += temp14
            C2 += temp24
            lblW1.Text = CStr(temp14)
            lblW2.Text = CStr(temp24)
            C3 += temp34
            C5 -= temp45
            lblW3.Text = CStr(temp34)
            lblW5.Text = CStr(-temp45)
        End If
        ' Player 5 is the highest index, so all four pair terms are subtracted. Each other player
        ' gains its pair value with player 5, which is negative when that player scored below
        ' player 5.
        If lblRank5.Text = "1" Then
            C5 = C5 - temp15 - temp25 - temp35 - temp45
            lblW5.Text = CStr(-temp15 - temp25 - temp35 - temp45)
            lblW5.ForeColor = Color.Green
            C1 += temp15
            C2 += temp25
            lblW1.Text = CStr(temp15)
            lblW2.Text = CStr(temp25)
            C3 += temp35
            C4 += temp45
            lblW3.Text = CStr(temp35)
            lblW4.Text = CStr(temp45)
        End If
        If C1 < 0 Then lblCash1.ForeColor = Color.Red
        If C2 < 0 Then lblCash2.ForeColor = Color.Red
        If C3 < 0 Then lblCash3.ForeColor = Color.Red
        If C4 < 0 Then lblCash4.ForeColor = Color.Red
        If C5 < 0 Then lblCash5.ForeColor = Color.Red
        lblCash1.Text = CStr(C1)
        lblCash2.Text = CStr(C2)
        lblCash3.Text = CStr(C3)
        lblCash4.Text = CStr(C4)
        lblCash5.Text = CStr(C5)
    End Sub
    ''' <summary>
    ''' Six-player version. The locals use underscores between the two player numbers, but the sign
    ''' rule is the same: temp_I_J = SI - SJ with I &lt; J.
    ''' </summary>
    Sub Cash6()
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green
        lblCash4.ForeColor = Color.Green
        lblCash5.ForeColor = Color.Green
        lblCash6.ForeColor = Color.Green
        Dim temp_1_2 As Decimal
        Dim temp_2_3 As Decimal
        Dim temp_3_4 As Decimal
        Dim temp_4_5 As Decimal
        Dim temp_5_6 As Decimal
        Dim temp_1_3 As Decimal
        Dim temp_1_4 As Decimal
        Dim temp_1_5 As Decimal
        Dim temp_1_6 As Decimal
        Dim temp_2_4 As Decimal
        Dim temp_2_5 As Decimal
        Dim temp_2_6 As Decimal
        Dim temp_3_5 As Decimal
        Dim temp_3_6 As Decimal
        Dim temp_4_6 As Decimal
        ' All fifteen pairs are computed whether or not they are used. Only the pairs that involve
        ' a rank-1 player reach the balances.
        If ThousandMenu.Checked = True Then
            temp_1_2 = S1 - S2
            temp_1_3 = S1 - S3
            temp_1_4 = S1 - S4
            temp_1_5 = S1 - S5
            temp_1_6 = S1 - S6
            temp_2_3 = S2 - S3
            temp_2_4 = S2 - S4
            temp_2_5 = S2 - S5
            temp_2_6 = S2 - S6
            temp_3_4 = S3 - S4
            temp_3_5 = S3 - S5
            temp_3_6 = S3 - S6
            temp_4_5 = S4 - S5
            temp_4_6 = S4 - S6
            temp_5_6 = S5 - S6
        Else
            temp_1_2 = (S1 - S2) / 10
            temp_1_3 = (S1 - S3) / 10
            temp_1_4 = (S1 - S4) / 10
            temp_1_5 = (S1 - S5) / 10
            temp_1_6 = (S1 - S6) / 10
            temp_2_3 = (S2 - S3) / 10
            temp_2_4 = (S2 - S4) / 10
            temp_2_5 = (S2 - S5) / 10
            temp_2_6 = (S2 - S6) / 10
            temp_3_4 = (S3 - S4) / 10
            temp_3_5 = (S3 - S5) / 10
            temp_3_6 = (S3 - S6) / 10
            temp_4_5 = (S4 - S5) / 10
            temp_4_6 = (S4 - S6) / 10
            temp_5_6 = (S5 - S6) / 10
        End If
        ' Player 1 gains all five of its pair values, and each other player loses exactly the
        ' amount credited to player 1 for that pair.
        If lblRank1.Text = "1" Then
            C1 = C1 + temp_1_2 + temp_1_3 + temp_1_4 + temp_1_5 + temp_1_6
            lblW1.Text = CStr(temp_1_2 + temp_1_3 + temp_1_4 + temp_1_5 + temp_1_6)
            lblW1.ForeColor = Color.Green
            C2 -= temp_1_2
            C3 -= temp_1_3
            lblW2.Text = CStr(-temp_1_2)
            lblW3.Text = CStr(-temp_1_3)
            C4 -= temp_1_4
            C5 -= temp_1_5
            lblW4.Text = CStr(-temp_1_4)
            lblW5.Text = CStr(-temp_1_5)
            C6 -= temp_1_6
            lblW6.Text = CStr(-temp_1_6)
        End If
        If lblRank2.Text = "1" Then
            C2 = C2 - temp_1_2 + temp_2_3 + temp_2_4 + temp_2_5 + temp_2_6
            lblW2.Text = CStr(-temp_1_2 + temp_2_3 + temp_2_4 + temp_2_5 + temp_2_6)
            lblW2.ForeColor = Color.Green
            C1 += temp_1_2
            C3 -= temp_2_3
            ' Keeps player 1's total when players 1 and 2 share first place. The blocks for
            ' players 3 to 6 have no such guard and write lblW1 directly.
            If lblRank1.Text <> "1" Then lblW1.Text = CStr(temp_1_2)
            lblW3.Text = CStr(-temp_2_3)
            C4 -= temp_2_4
            C5 -= temp_2_5
            lblW4.Text = CStr(-temp_2_4)
            lblW5.Text = CStr(-temp_2_5)
            C6 -= temp_2_6
            lblW6.Text = CStr(-temp_2_6)
        End If
        If lblRank3.Text = "1" Then
            C3 = C3 - temp_1_3 - temp_2_3 + temp_3_4 + temp_3_5 + temp_3_6
            lblW3.Text = CStr(-temp_1_3 - temp_2_3 + temp_3_4 + temp_3_5 + temp_3_6)
            lblW3.ForeColor = Color.Green
            C1 += temp_1_3
            C2 += temp_2_3
            lblW1.Text = CStr(temp_1_3)
            lblW2.Text = CStr(temp_2_3)
            C4 -= temp_3_4
            C5 -= temp_3_5
            lblW4.Text = CStr(-temp_3_4)
            lblW5.Text = CStr(-temp_3_5)
            C6 -= temp_3_6
            lblW6.Text = CStr(-temp_3_6)
        End If
        ' Player 4 subtracts the pairs in which it is the higher index (with 1, 2 and 3) and adds
        ' those in which it is the lower (with 5 and 6).
        If lblRank4.Text = "1" Then
            C4 = C4 - temp_1_4 - temp_2_4 - temp_3_4 + temp_4_5 + temp_4_6
            lblW4.Text = CStr(-temp_1_4 - temp_2_4 - temp_3_4 + temp_4_5 + temp_4_6)
            lblW4.ForeColor = Color.Green
            C1 += temp_1_4
            C2 += temp_2_4
            lblW1.Text = CStr(temp_1_4)
            lblW2.Text = CStr(temp_2_4)
            C3 += temp_3_4
            C5 -= temp_4_5
            lblW3.Text = CStr(temp_3_4)
            lblW5.Text = CStr(-temp_4_5)
            C6 -= temp_4_6
            lblW6.Text = CStr(-temp_4_6)
        End If
        If lblRank5.Text = "1" Then
            C5 = C5 - temp_1_5 - temp_2_5 - temp_3_5 - temp_4_5 + temp_5_6
            lblW5.Text = CStr(-temp_1_5 - temp_2_5 - temp_3_5 - temp_4_5 + temp_5_6)
            lblW5.ForeColor = Color.Green
            C1 += temp_1_5
            C2 += temp_2_5
            lblW1.Text = CStr(temp_1_5)
            lblW2.Text = CStr(temp_2_5)
            C3 += temp_3_5
            C4 += temp_4_5
            lblW3.Text = CStr(temp_3_5)
            lblW4.Text = CStr(temp_4_5)
            C6 -= temp_5_6
            lblW6.Text = CStr(-temp_5_6)
        End If
        ' Player 6 is the highest index, so every pair is subtracted. The five other balances each
        ' take their own pair value with player 6, which keeps the round's total change at zero.
        If lblRank6.Text = "1" Then
            C6 = C6 - temp_1_6 - temp_2_6 - temp_3_6 - temp_4_6 - temp_5_6
            lblW6.Text = CStr(-temp_1_6 - temp_2_6 - temp_3_6 - temp_4_6 - temp_5_6)
            lblW6.ForeColor = Color.Green
            C1 += temp_1_6
            C2 += temp_2_6
            lblW1.Text = CStr(temp_1_6)
            lblW2.Text = CStr(temp_2_6)
            C3 += temp_3_6
            C4 += temp_4_6
            lblW3.Text = CStr(temp_3_6)
            lblW4.Text = CStr(temp_4_6)
            C5 += temp_5_6
            lblW5.Text = CStr(temp_5_6)
        End If
        ' Colours are applied before the text is updated, but both depend only on C1..C6 after all
        ' rank blocks have run.
        If C1 < 0 Then lblCash1.ForeColor = Color.Red
        If C2 < 0 Then lblCash2.ForeColor = Color.Red
        If C3 < 0 Then lblCash3.ForeColor = Color.Red
        If C4 < 0 Then lblCash4.ForeColor = Color.Red
        If C5 < 0 Then lblCash5.ForeColor = Color.Red
        If C6 < 0 Then lblCash6.ForeColor = Color.Red
        lblCash1.Text = CStr(C1)
        lblCash2.Text = CStr(C2)
        lblCash3.Text = CStr(C3)
        lblCash4.Text = CStr(C4)
        lblCash5.Text = CStr(C5)
        lblCash6.Text = CStr(C6)
    End Sub
End Class

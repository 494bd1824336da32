' Settles money between players after a round and re-enables the scoring buttons still open in one
' player's column. Cash4, Cash5 and Cash6 handle four, five and six players. Each computes the
' score difference for every pair of players, then applies only the pairs that involve a player
' whose lblRank label reads "1". The running totals C1..C6 and the labels lblW*, lblCash* and
' lblRank* are shared form state, so the ranks must already be written before a Cash method runs.
' Check1 and Check2 turn buttons on for categories left blank in player 1's or player 2's column.
Partial Public Class Yatky_10DiceForm
    Inherits Form

    ''' <summary>
    ''' For four players, each player ranked "1" collects the score difference from each other
    ''' player, and that player pays it, so each settled pair sums to zero. For example, with tenths
    ''' in use and S1=250, S2=180, S3=300, S4=120, where player 3 is ranked "1": C3 gains
    ''' 5+12+18=35, while C1, C2 and C4 change by -5, -12 and -18.
    ''' </summary>
    Public Sub Cash4()

        ' Every cash label starts green, and only the ones that end below zero turn red further
        ' down, so colours from the previous round never carry over.
        lblCash1.ForeColor = Color.Green : lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green : lblCash4.ForeColor = Color.Green
        Dim DifScore1 As [Decimal], DifScore2 As [Decimal], DifScore3 As [Decimal], DifScore4 As [Decimal]
        Dim DifScore5 As [Decimal], DifScore6 As [Decimal]

        ' With ThousandMenu checked, money equals the raw score difference; otherwise it is a
        ' tenth of it.
        If ThousandMenu.Checked = True Then
            DifScore1 = CInt(S1 - S2) : DifScore2 = CInt(S1 - S3)
            DifScore3 = CInt(S1 - S4) : DifScore4 = CInt(S2 - S3)
            DifScore5 = CInt(S2 - S4) : DifScore6 = CInt(S3 - S4)
        Else
            ' The / operator is floating division, so odd differences keep a fraction: a
            ' difference of 35 pays 3.5, not 3.
            DifScore1 = CInt(S1 - S2) / 10 : DifScore2 = CInt(S1 - S3) / 10
            DifScore3 = CInt(S1 - S4) / 10 : DifScore4 = CInt(S2 - S3) / 10
            DifScore5 = CInt(S2 - S4) / 10 : DifScore6 = CInt(S3 - S4) / 10
        End If

        ' If no rank label reads "1", none of these blocks runs, no money moves, and the cash
        ' labels below are still recoloured and rewritten.
        If lblRank1.Text = "1" Then

            C1 = C1 + DifScore1 + DifScore2 + DifScore3 : lblW1.Text = DifScore1 + DifScore2 + DifScore3
            lblW1.ForeColor = Color.Green
            ' The losers pay the same pairwise amounts the winner collected, negated, which keeps
            ' the sum of all C values unchanged.
            C2 = C2 - DifScore1 : C3 = C3 - DifScore2 : lblW2.Text = -DifScore1 : lblW3.Text = -DifScore2
            C4 = C4 - DifScore3 : lblW4.Text = -DifScore3
        End If

        If lblRank2.Text = "1" Then

            ' DifScore1 is S1-S2, so player 2 collects its negation, S2-S1, and player 1's total
            ' moves by DifScore1, which is negative when player 2 scored more.
            C2 = C2 - DifScore1 + DifScore4 + DifScore5 : lblW2.Text = -DifScore1 + DifScore4 + DifScore5
            lblW2.ForeColor = Color.Green
            C1 = C1 + DifScore1 : C3 = C3 - DifScore4 : lblW3.Text = -DifScore4
            ' When players 1 and 2 are both ranked "1", this guard keeps player 1's own total in
            ' lblW1 from the earlier block; the later winner blocks have no such guard and
            ' overwrite the lblW labels they touch.
            If lblRank1.Text <> "1" Then lblW1.Text = DifScore1
            C4 = C4 - DifScore5 : lblW4.Text = -DifScore5
        End If

        If lblRank3.Text = "1" Then

            ' Player 3 gains S3-S1 and S3-S2, which are the negations of DifScore2 and DifScore4,
            ' and also gains S3-S4 directly.
            C3 = C3 - DifScore2 - DifScore4 + DifScore6 : lblW3.Text = -DifScore2 - DifScore4 + DifScore6
            lblW3.ForeColor = Color.Green
            C1 = C1 + DifScore2 : C2 = C2 + DifScore4 : lblW1.Text = DifScore2 : lblW2.Text = DifScore4
            C4 = C4 - DifScore6 : lblW4.Text = -DifScore6
        End If

        If lblRank4.Text = "1" Then

            ' As the last player, player 4 is on the right-hand side of every pair, so all three
            ' differences are subtracted.
            C4 = C4 - DifScore3 - DifScore5 - DifScore6 : lblW4.Text = -DifScore3 - DifScore5 - DifScore6
            lblW4.ForeColor = Color.Green
            C1 = C1 + DifScore3 : C2 = C2 + DifScore5 : lblW1.Text = DifScore3 : lblW2.Text = DifScore5
            C3 = C3 + DifScore6 : lblW3.Text = DifScore6
        End If

        ' The colour test runs after every winner block, so it reflects the cumulative total and
        ' not only this round's change.
        If C1 < 0 Then lblCash1.ForeColor = Color.Red
        If C2 < 0 Then lblCash2.ForeColor = Color.Red
        If C3 < 0 Then lblCash3.ForeColor = Color.Red
        If C4 < 0 Then lblCash4.ForeColor = Color.Red

        ' Decimal totals are converted implicitly to label text, so the decimal separator follows
        ' the current culture.
        lblCash1.Text = C1 : lblCash2.Text = C2 : lblCash3.Text = C3 : lblCash4.Text = C4

    End Sub

    ''' <summary>
    ''' Uses the same settlement scheme as Cash4 for five players. The difference variables are not
    ''' numbered in pair order: DifScore2 holds S4-S5, while DifScore3 to DifScore10 cover the other
    ''' pairs.
    ''' </summary>
    Public Sub Cash5()

        lblCash1.ForeColor = Color.Green : lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green : lblCash4.ForeColor = Color.Green
        lblCash5.ForeColor = Color.Green
        Dim DifScore1 As [Decimal], DifScore2 As [Decimal], DifScore3 As [Decimal], DifScore4 As [Decimal]
        Dim DifScore5 As [Decimal], DifScore6 As [Decimal], DifScore7 As [Decimal], DifScore8 As [Decimal]
        Dim DifScore9 As [Decimal], DifScore10 As [Decimal]

        If ThousandMenu.Checked = True Then
            DifScore1 = CInt(S1 - S2) : DifScore3 = CInt(S1 - S3) : DifScore4 = CInt(S1 - S4)
            DifScore5 = CInt(S1 - S5) : DifScore6 = CInt(S2 - S3) : DifScore7 = CInt(S2 - S4)
            DifScore8 = CInt(S2 - S5) : DifScore9 = CInt(S3 - S4) : DifScore10 = CInt(S3 - S5)
            ' Because DifScore2 is S4-S5, it is added for player 4 and subtracted for player 5 in
            ' the blocks below.
            DifScore2 = CInt(S4 - S5)
        Else
            ' The same tenth rule as in Cash4 applies, with fractions kept.
            DifScore1 = CInt(S1 - S2) / 10 : DifScore3 = CInt(S1 - S3) / 10 : DifScore4 = CInt(S1 - S4) / 10
            DifScore5 = CInt(S1 - S5) / 10 : DifScore6 = CInt(S2 - S3) / 10 : DifScore7 = CInt(S2 - S4) / 10
            DifScore8 = CInt(S2 - S5) / 10 : DifScore9 = CInt(S3 - S4) / 10 : DifScore10 = CInt(S3 - S5) / 10
            DifScore2 = CInt(S4 - S5) / 10
        End If

        If lblRank1.Text = "1" Then

            C1 = C1 + DifScore1 + DifScore3 + DifScore4 + DifScore5 
            lblW1.Text = DifScore1 + DifScore3 + DifScore4 + DifScore5
            lblW1.ForeColor = Color.Green
            C2 = C2 - DifScore1 : C3 = C3 - DifScore3 
            lblW2.Text = -DifScore1 : lblW3.Text = -DifScore3
            C4 = C4 - DifScore4 : C5 = C5 - DifScore5
            lblW4.Text = -DifScore4 : lblW5.Text = -DifScore5
        End If

        If lblRank2.Text = "1" Then

            C2 = C2 - DifScore1 + DifScore6 + DifScore7 + DifScore8 
            lblW2.Text = -DifScore1 + DifScore6 + DifScore7 + DifScore8
            lblW2.ForeColor = Color.Green
            C1 = C1 + DifScore1 : C3 = C3 - DifScore6
            lblW3.Text = -DifScore6
            ' This guard protects player 1's displayed total only against the player 2 block, as
            ' in Cash4.
            If lblRank1.Text <> "1" Then lblW1.Text = DifScore1
            C4 = C4 - DifScore7 : C5 = C5 - DifScore8
            lblW4.Text = -DifScore7 : lblW5.Text = -DifScore8
        End If

        If lblRank3.Text = "1" Then

            C3 = C3 - DifScore3 - DifScore6 + DifScore9 + DifScore10 
            lblW3.Text = -DifScore3 - DifScore6 + DifScore9 + DifScore10
            lblW3.ForeColor = Color.Green
            C1 = C1 + DifScore3 : C2 = C2 + DifScore6 
            lblW1.Text = DifScore3 : lblW2.Text = DifScore6
            C4 = C4 - DifScore9 : C5 = C5 - DifScore10 
            lblW4.Text = -DifScore9 : lblW5.Text = -DifScore10
        End If

        If lblRank4.Text = "1" Then

            ' Player 4 gains S4-S1, S4-S2 and S4-S3, which are the negations of DifScore4,
            ' DifScore7 and DifScore9, plus S4-S5, which is DifScore2 itself.
            C4 = C4 - DifScore4 - DifScore7 - DifScore9 + DifScore2 
            lblW4.Text = -DifScore4 - DifScore7 - DifScore9 + DifScore2
            lblW4.ForeColor = Color.Green
            C1 = C1 + DifScore4 : C2 = C2 + DifScore7
            lblW1.Text = DifScore4 : lblW2.Text = DifScore7
            C3 = C3 + DifScore9
            C5 = C5 - DifScore2 
            lblW3.Text = DifScore9 : lblW5.Text = -DifScore2
        End If

        If lblRank5.Text = "1" Then

            ' Player 5 is on the right-hand side of all four of its pairs, so every term,
            ' including DifScore2 (S4-S5), is subtracted.
            C5 = C5 - DifScore5 - DifScore8 - DifScore10 - DifScore2
            lblW5.Text = -DifScore5 - DifScore8 - DifScore10 - DifScore2
            lblW5.ForeColor = Color.Green
            C1 = C1 + DifScore5 : C2 = C2 + DifScore8 
            lblW1.Text = DifScore5 : lblW2.Text = DifScore8
            C3 = C3 + DifScore10
            C4 = C4 + DifScore2
            lblW3.Text = DifScore10
            lblW4.Text = DifScore2
        End If

        If C1 < 0 Then lblCash1.ForeColor = Color.Red
        If C2 < 0 Then lblCash2.ForeColor = Color.Red
        If C3 < 0 Then lblCash3.ForeColor = Color.Red
        If C4 < 0 Then lblCash4.ForeColor = Color.Red
        If C5 < 0 Then lblCash5.ForeColor = Color.Red

        lblCash1.Text = C1 : lblCash2.Text = C2 : lblCash3.Text = C3 : lblCash4.Text = C4
        lblCash5.Text = C5

    End Sub

    ''' <summary>
    ''' Six-player version of the same scheme. DifScore1 is S1-S2; DifScore8 to DifScore11 are S1
    ''' minus S3 to S6; DifScore12 to DifScore15 are S2 minus S3 to S6; DifScore2 to DifScore4 are
    ''' S3 minus S4 to S6; DifScore5 and DifScore6 are S4 minus S5 and S6; DifScore7 is S5-S6.
    ''' </summary>
    Public Sub Cash6()

        lblCash1.ForeColor = Color.Green : lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green : lblCash4.ForeColor = Color.Green
        lblCash5.ForeColor = Color.Green : lblCash6.ForeColor = Color.Green
        Dim DifScore1 As [Decimal], DifScore2 As [Decimal], DifScore3 As [Decimal], DifScore4 As [Decimal]
        Dim DifScore5 As [Decimal], DifScore6 As [Decimal], DifScore7 As [Decimal], DifScore8 As [Decimal]
        Dim DifScore9 As [Decimal], DifScore10 As [Decimal], DifScore11 As [Decimal], DifScore12 As [Decimal]
        Dim DifScore13 As [Decimal], DifScore14 As [Decimal], DifScore15 As [Decimal]

        If ThousandMenu.Checked = True Then
            DifScore1 = CInt(S1 - S2) : DifScore8 = CInt(S1 - S3) : DifScore9 = CInt(S1 - S4)
            DifScore10 = CInt(S1 - S5) : DifScore11 = CInt(S1 - S6) : DifScore12 = CInt(S2 - S3)
            DifScore13 = CInt(S2 - S4) : DifScore14 = CInt(S2 - S5) : DifScore15 = CInt(S2 - S6)
            DifScore2 = CInt(S3 - S4) : DifScore3 = CInt(S3 - S5) : DifScore4 = CInt(S3 - S6)
            DifScore5 = CInt(S4 - S5) : DifScore6 = CInt(S4 - S6) : DifScore7 = CInt(S5 - S6)
        Else
            DifScore1 = CInt(S1 - S2) / 10 : DifScore8 = CInt(S1 - S3) / 10 : DifScore9 = CInt(S1 - S4) / 10
            DifScore10 = CInt(S1 - S5) / 10 : DifScore11 = CInt(S1 - S6) / 10 : DifScore12 = CInt(S2 - S3) / 10
            DifScore13 = CInt(S2 - S4) / 10 : DifScore14 = CInt(S2 - S5) / 10 : DifScore15 = CInt(S2 - S6) / 10
            DifScore2 = CInt(S3 - S4) / 10 : DifScore3 = CInt(S3 - S5) / 10 : DifScore4 = CInt(S3 - S6) / 10
            DifScore5 = CInt(S4 - S5) / 10 : DifScore6 = CInt(S4 - S6) / 10 : DifScore7 = CInt(S5 - S6) / 10
        End If

        If lblRank1.Text = "1" Then

            C1 = C1 + DifScore1 + DifScore8 + DifScore9 + DifScore10 + DifScore11
            lblW1.Text = DifScore1 + DifScore8 + DifScore9 + DifScore10 + DifScore11
            lblW1.ForeColor = Color.Green
            C2 = C2 - DifScore1 : C3 = C3 - DifScore8 
            lblW2.Text = -DifScore1 : lblW3.Text = -DifScore8
            C4 = C4 - DifScore9 : C5 = C5 - DifScore10
            lblW4.Text = -DifScore9 : lblW5.Text = -DifScore10
            C6 = C6 - DifScore11 : lblW6.Text = -DifScore11
        End If

        If lblRank2.Text = "1" Then

            C2 = C2 - DifScore1 + DifScore12 + DifScore13 + DifScore14 + DifScore15
            lblW2.Text = -DifScore1 + DifScore12 + DifScore13 + DifScore14 + DifScore15
            lblW2.ForeColor = Color.Green
            C1 = C1 + DifScore1 : C3 = C3 - DifScore12
            lblW3.Text = -DifScore12
            If lblRank1.Text <> "1" Then lblW1.Text = DifScore1
            C4 = C4 - DifScore13 : C5 = C5 - DifScore14
            lblW4.Text = -DifScore13 : lblW5.Text = -DifScore14
            C6 = C6 - DifScore15 : lblW6.Text = -DifScore15
        End If

        If lblRank3.Text = "1" Then

            ' For each pair, a term is subtracted when player 3 is the left-hand player's opponent
            ' (DifScore8, DifScore12) and added when player 3 is on the left (DifScore2 to
            ' DifScore4).
            C3 = C3 - DifScore8 - DifScore12 + DifScore2 + DifScore3 + DifScore4
            lblW3.Text = -DifScore8 - DifScore12 + DifScore2 + DifScore3 + DifScore4
            lblW3.ForeColor = Color.Green
            C1 = C1 + DifScore8 : C2 = C2 + DifScore12
            lblW1.Text = DifScore8 : lblW2.Text = DifScore12
            C4 = C4 - DifScore2 : C5 = C5 - DifScore3
            lblW4.Text = -DifScore2 : lblW5.Text = -DifScore3
            C6 = C6 - DifScore4 : lblW6.Text = -DifScore4
        End If

        If lblRank4.Text = "1" Then

            ' Player 4 negates the three differences where it sits on the right (with players 1, 2
            ' and 3) and adds DifScore5 and DifScore6, where it sits on the left.
            C4 = C4 - DifScore9 - DifScore13 - DifScore2 + DifScore5 + DifScore6
            lblW4.Text = -DifScore9 - DifScore13 - DifScore2 + DifScore5 + DifScore6
            lblW4.ForeColor = Color.Green
            C1 = C1 + DifScore9 : C2 = C2 + DifScore13
            lblW1.Text = DifScore9 : lblW2.Text = DifScore13
            C3 = C3 + DifScore2
            C5 = C5 - DifScore5 
            lblW3.Text = DifScore2 : lblW5.Text = -DifScore5
            C6 = C6 - DifScore6 : lblW6.Text = -DifScore6
        End If

        If lblRank5.Text = "1" Then

            ' Only DifScore7 (S5-S6) has player 5 on the left, so it is the single added term.
            C5 = C5 - DifScore10 - DifScore14 - DifScore3 - DifScore5 + DifScore7
            lblW5.Text = -DifScore10 - DifScore14 - DifScore3 - DifScore5 + DifScore7
            lblW5.ForeColor = Color.Green
            C1 = C1 + DifScore10 : C2 = C2 + DifScore14
            lblW1.Text = DifScore10 : lblW2.Text = DifScore14
            C3 = C3 + DifScore3 : C4 = C4 + DifScore5
            lblW3.Text = DifScore3 : lblW4.Text = DifScore5
            C6 = C6 - DifScore7 : lblW6.Text = -DifScore7
        End If

        If lblRank6.Text = "1" Then

            ' Player 6 is on the right-hand side of all five of its pairs, so every term is
            ' subtracted, and each opponent gains the matching difference.
            C6 = C6 - DifScore11 - DifScore15 - DifScore4 - DifScore6 - DifScore7
            lblW6.Text = -DifScore11 - DifScore15 - DifScore4 - DifScore6 - DifScore7
            lblW6.ForeColor = Color.Green
            C1 = C1 + DifScore11 : C2 = C2 + DifScore15
            lblW1.Text = DifScore11 : lblW2.Text = DifScore15
            C3 = C3 + DifScore4 : C4 = C4 + DifScore6
            lblW3.Text = DifScore4 : lblW4.Text = DifScore6
            C5 = C5 + DifScore7
            lblW5.Text = DifScore7
        End If

        If C1 < 0 Then lblCash1.ForeColor = Color.Red
        If C2 < 0 Then lblCash2.ForeColor = Color.Red
        If C3 < 0 Then lblCash3.ForeColor = Color.Red
        If C4 < 0 Then lblCash4.ForeColor = Color.Red
        If C5 < 0 Then lblCash5.ForeColor = Color.Red
        If C6 < 0 Then lblCash6.ForeColor = Color.Red

        lblCash1.Text = C1 : lblCash2.Text = C2 : lblCash3.Text = C3 : lblCash4.Text = C4
        lblCash5.Text = C5 : lblCash6.Text = C6

    End Sub

    ''' <summary>
    ''' Enables the number buttons btn1 to btn6 and the combination buttons Button1 to Button9 for
    ''' each category whose score label in player 1's column is still empty. The method never
    ''' disables anything, so a button for a filled category keeps whatever state it already had.
    ''' </summary>
    Private Sub Check1()

        If lbl1_1.Text = "" Then btn1.Enabled = True
        If lbl1_2.Text = "" Then btn2.Enabled = True
        If lbl1_3.Text = "" Then btn3.Enabled = True
        If lbl1_4.Text = "" Then btn4.Enabled = True
        If lbl1_5.Text = "" Then btn5.Enabled = True
        If lbl1_6.Text = "" Then btn6.Enabled = True

        ' The same blank-label test applies to the combination rows, from one pair through yatky,
        ' each tied to its own numbered Button.
        If lbl1_1pair.Text = "" Then Button1.Enabled = True
        If lbl1_2pairs.Text = "" Then Button2.Enabled = True
        If lbl1_3kind.Text = "" Then Button3.Enabled = True
        If lbl1_4kind.Text = "" Then Button4.Enabled = True
        If lbl1_house.Text = "" Then Button5.Enabled = True
        If lbl1_sstraight.Text = "" Then Button6.Enabled = True
        If lbl1_straight.Text = "" Then Button7.Enabled = True
        If lbl1_chance.Text = "" Then Button8.Enabled = True
        If lbl1_yatky.Text = "" Then Button9.Enabled = True

    End Sub

    ''' <summary>
    ''' Same as Check1, but it reads player 2's score labels; both methods drive the same buttons,
    ''' so the result depends on which column is checked.
    ''' </summary>
    Public Sub Check2()

        If lbl2_1.Text = "" Then btn1.Enabled = True
        If lbl2_2.Text = "" Then btn2.Enabled = True
        If lbl2_3.Text = "" Then btn3.Enabled = True
        If lbl2_4.Text = "" Then btn4.Enabled = True
        If lbl2_5.Text = "" Then btn5.Enabled = True
        If lbl2_6.Text = "" Then btn6.Enabled = True

        ' The combination rows are handled the same way, using player 2's labels for pairs, kinds,
        ' house, straights, chance and yatky.
        If lbl2_1pair.Text = "" Then Button1.Enabled = True
        If lbl2_2pairs.Text = "" Then Button2.Enabled = True
        If lbl2_3kind.Text = "" Then Button3.Enabled = True
        If lbl2_4kind.Text = "" Then Button4.Enabled = True
        If lbl2_house.Text = "" Then Button5.Enabled = True
        If lbl2_sstraight.Text = "" Then Button6.Enabled = True
        If lbl2_straight.Text = "" Then Button7.Enabled = True
        If lbl2_chance.Text = "" Then Button8.Enabled = True
        If lbl2_yatky.Text = "" Then Button9.Enabled = True

    End Sub

End Class

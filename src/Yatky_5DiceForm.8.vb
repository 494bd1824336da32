' Settles money between players from their final scores and re-enables the scoring buttons for one
' player's column. Cash5 and Cash6 turn each pairwise score gap into a payment. The payment is the
' raw gap when ThousandMenu is checked and a tenth of it otherwise. Each player whose rank label
' reads "1" collects that gap from every other player, and the result is added to the balances
' C1..C6, which these methods never reset. Check1 to Check4 each read one player's column of score
' labels and enable the category button for every category that still has empty text.
Partial Public Class Yatky_5DiceForm
    Inherits Form

    ''' <summary>
    ''' Handles five players. lblW1..lblW5 show this call's gain or loss per player, and
    ''' lblCash1..lblCash5 show the running balances. The lblRankN labels must already hold the
    ''' ranks, because only a text of exactly "1" counts as a win. All cash labels are set green
    ''' first, so a balance that is no longer negative loses the red from an earlier call.
    ''' </summary>
    Public Sub Cash5()
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green
        lblCash4.ForeColor = Color.Green
        lblCash5.ForeColor = Color.Green

        ' dN is S1 minus player N's score, and dXY is SX minus SY. Each is positive when the
        ' lower-numbered player scored more, and one variable serves both players of a pair with
        ' opposite signs.
        Dim d2 As Decimal
        Dim d3 As Decimal
        Dim d4 As Decimal
        Dim d5 As Decimal
        Dim d23 As Decimal
        Dim d24 As Decimal
        Dim d25 As Decimal
        Dim d34 As Decimal
        Dim d35 As Decimal
        Dim d45 As Decimal

        If ThousandMenu.Checked Then
            d2 = S1 - S2
            d3 = S1 - S3
            d4 = S1 - S4
            d5 = S1 - S5
            d23 = S2 - S3
            d24 = S2 - S4
            d25 = S2 - S5
            d34 = S3 - S4
            d35 = S3 - S5
            d45 = S4 - S5
        Else
            ' Here the payment is a tenth of the gap. VB's / is not integer division, so a gap of
            ' 75 gives 7.5, and the Decimal keeps the fraction.
            d2 = (S1 - S2) / 10
            d3 = (S1 - S3) / 10
            d4 = (S1 - S4) / 10
            d5 = (S1 - S5) / 10
            d23 = (S2 - S3) / 10
            d24 = (S2 - S4) / 10
            d25 = (S2 - S5) / 10
            d34 = (S3 - S4) / 10
            d35 = (S3 - S5) / 10
            d45 = (S4 - S5) / 10
        End If

        ' Player 1 won and collects S1 - Sk from each other player k. Example with ThousandMenu
        ' unchecked and scores 250, 180, 200, 150, 210: d2=7, d3=5, d4=10, d5=4, so C1 gains 26
        ' while players 2 to 5 lose 7, 5, 10 and 4.
        If lblRank1.Text = "1" Then
            C1 = C1 + d2 + d3 + d4 + d5
            lblW1.Text = d2 + d3 + d4 + d5
            lblW1.ForeColor = Color.Green

            C2 = C2 - d2
            C3 = C3 - d3
            lblW2.Text = -(d2)
            lblW3.Text = -(d3)

            C4 = C4 - d4
            C5 = C5 - d5
            lblW4.Text = -(d4)
            lblW5.Text = -(d5)

        End If

        If lblRank2.Text = "1" Then
            ' Player 2's gap to player 1 is stored as d2 = S1 - S2, so it is subtracted to become
            ' S2 - S1. Gaps to higher-numbered players are added unchanged.
            C2 = C2 - d2 + d23 + d24 + d25
            lblW2.Text = -(d2) + d23 + d24 + d25
            lblW2.ForeColor = Color.Green

            ' Adding d2 lowers C1 when player 2 scored more, because d2 is negative then.
            C1 = C1 + d2
            C3 = C3 - d23

            ' Skipped when player 1 is also ranked 1, so that in a tie player 1's label keeps its
            ' own collected total instead of the single gap d2.
            If lblRank1.Text <> "1" Then lblW1.Text = d2
            lblW3.Text = -(d23)
            C4 = C4 - d24 ' slevu dostava 2. v poradi
            C5 = C5 - d25
            lblW4.Text = -(d24)
            lblW5.Text = -(d25)

        End If

        If lblRank3.Text = "1" Then
            ' Player 3 gains S3 - S1 and S3 - S2 by subtracting d3 and d23, plus d34 and d35 taken
            ' from players 4 and 5.
            C3 = C3 - d3 - d23 + d34 + d35 'sleva dostava 3. v poradi
            lblW3.Text = -(d3) - d23 + d34 + d35
            lblW3.ForeColor = Color.Green

            C1 = C1 + d3
            C2 = C2 + d23

            ' When several players are ranked 1, each later block overwrites the lblW texts set by
            ' earlier blocks, while the C balances accumulate the effect of every block that ran.
            lblW1.Text = d3
            lblW2.Text = d23
            C4 = C4 - d34 ' dostava 4.
            C5 = C5 - d35
            lblW4.Text = -(d34)
            lblW5.Text = -(d35)
        End If

        If lblRank4.Text = "1" Then
            ' Player 4 subtracts all three gaps to lower-numbered players and adds only d45, the
            ' gap to player 5.
            C4 = C4 - d4 - d24 - d34 + d45
            lblW4.Text = -(d4) - d24 - d34 + d45
            lblW4.ForeColor = Color.Green

            C1 = C1 + d4
            C2 = C2 + d24
            lblW1.Text = d4
            lblW2.Text = d24
            C3 = C3 + d34

            C5 = C5 - d45

            lblW3.Text = d34
            lblW5.Text = -(d45)
        End If

        If lblRank5.Text = "1" Then
            ' Player 5 is the highest-numbered player here, so all four of its gaps are
            ' subtracted. With S5=270 and S1=250 and ThousandMenu unchecked, d5 is -2: C5 gains 2
            ' and C1 loses 2.
            C5 = C5 - d5 - d25 - d35 - d45
            lblW5.Text = -(d5) - d25 - d35 - d45
            lblW5.ForeColor = Color.Green

            C1 = C1 + d5
            C2 = C2 + d25
            lblW1.Text = d5
            lblW2.Text = d25
            C3 = C3 + d35
            C4 = C4 + d45
            lblW3.Text = d35
            lblW4.Text = d45
        End If

        ' A balance of exactly zero stays green; only negative balances turn red.
        If C1 < 0 Then lblCash1.ForeColor = Color.Red
        If C2 < 0 Then lblCash2.ForeColor = Color.Red
        If C3 < 0 Then lblCash3.ForeColor = Color.Red
        If C4 < 0 Then lblCash4.ForeColor = Color.Red
        If C5 < 0 Then lblCash5.ForeColor = Color.Red

        ' The Decimal balances are converted to text implicitly, so the display follows the
        ' current culture's number format.
        lblCash1.Text = C1
        lblCash2.Text = C2
        lblCash3.Text = C3
        lblCash4.Text = C4
        lblCash5.Text = C5
    End Sub

    ''' <summary>
    ''' Six-player form of Cash5 with the same formulas extended by player 6. Each winner block
    ''' handles one more opponent, so the rank 5 block now also collects d56.
    ''' </summary>
    Public Sub Cash6()
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green
        lblCash4.ForeColor = Color.Green
        lblCash5.ForeColor = Color.Green
        lblCash6.ForeColor = Color.Green

        Dim d2 As Decimal
        Dim d3 As Decimal
        Dim d4 As Decimal
        Dim d5 As Decimal
        Dim d6 As Decimal
        Dim d23 As Decimal
        Dim d24 As Decimal
        Dim d25 As Decimal
        Dim d26 As Decimal
        Dim d34 As Decimal
        Dim d35 As Decimal
        Dim d36 As Decimal
        Dim d45 As Decimal
        Dim d46 As Decimal
        Dim d56 As Decimal

        ' Both scales produce fifteen gaps, one for each pair of six players.
        If ThousandMenu.Checked Then

            d2 = S1 - S2
            d3 = S1 - S3
            d4 = S1 - S4
            d5 = S1 - S5
            d6 = S1 - S6
            d23 = S2 - S3
            d24 = S2 - S4
            d25 = S2 - S5
            d26 = S2 - S6
            d34 = S3 - S4
            d35 = S3 - S5
            d36 = S3 - S6
            d45 = S4 - S5
            d46 = S4 - S6
            d56 = S5 - S6
        Else

            d2 = (S1 - S2) / 10
            d3 = (S1 - S3) / 10
            d4 = (S1 - S4) / 10
            d5 = (S1 - S5) / 10
            d6 = (S1 - S6) / 10
            d23 = (S2 - S3) / 10
            d24 = (S2 - S4) / 10
            d25 = (S2 - S5) / 10
            d26 = (S2 - S6) / 10
            d34 = (S3 - S4) / 10
            d35 = (S3 - S5) / 10
            d36 = (S3 - S6) / 10
            d45 = (S4 - S5) / 10
            d46 = (S4 - S6) / 10
            d56 = (S5 - S6) / 10
        End If

        ' Example with ThousandMenu checked and scores 300, 250, 280, 200, 260, 240: player 1
        ' collects 50+20+100+40+60 = 270, and each other player loses its own gap.
        If lblRank1.Text = "1" Then
            C1 = C1 + d2 + d3 + d4 + d5 + d6
            lblW1.Text = d2 + d3 + d4 + d5 + d6
            lblW1.ForeColor = Color.Green

            C2 = C2 - d2
            C3 = C3 - d3
            lblW2.Text = -(d2)
            lblW3.Text = -(d3)

            C4 = C4 - d4
            C5 = C5 - d5
            lblW4.Text = -(d4)
            lblW5.Text = -(d5)

            C6 = C6 - d6
            lblW6.Text = -(d6)
        End If

        If lblRank2.Text = "1" Then
            C2 = C2 - d2 + d23 + d24 + d25 + d26
            lblW2.Text = -(d2) + d23 + d24 + d25 + d26
            lblW2.ForeColor = Color.Green

            C1 = C1 + d2
            C3 = C3 - d23

            ' As in Cash5, a tie with player 1 leaves player 1's collected total on its label.
            If lblRank1.Text <> "1" Then lblW1.Text = d2
            lblW3.Text = -(d23)

            C4 = C4 - d24 ' slevu dostava 2. v poradi
            C5 = C5 - d25
            lblW4.Text = -(d24)
            lblW5.Text = -(d25)

            C6 = C6 - d26
            lblW6.Text = -(d26)
        End If

        If lblRank3.Text = "1" Then
            C3 = C3 - d3 - d23 + d34 + d35 + d36
            lblW3.Text = -(d3) - d23 + d34 + d35 + d36
            lblW3.ForeColor = Color.Green

            C1 = C1 + d3
            C2 = C2 + d23

            lblW1.Text = d3
            lblW2.Text = d23

            C4 = C4 - d34 ' dostava 4.
            C5 = C5 - d35
            lblW4.Text = -(d34)
            lblW5.Text = -(d35)

            C6 = C6 - d36
            lblW6.Text = -(d36)
        End If

        If lblRank4.Text = "1" Then
            ' Player 4 now also collects d46 from player 6 in addition to d45.
            C4 = C4 - d4 - d24 - d34 + d45 + d46 'dostava 5. v poradi
            lblW4.Text = -(d4) - d24 - d34 + d45 + d46
            lblW4.ForeColor = Color.Green

            C1 = C1 + d4
            C2 = C2 + d24

            lblW1.Text = d4
            lblW2.Text = d24

            C3 = C3 + d34

            C5 = C5 - d45

            lblW3.Text = d34
            lblW5.Text = -(d45)

            C6 = C6 - d46
            lblW6.Text = -(d46)
        End If

        If lblRank5.Text = "1" Then
            ' Player 5 is no longer the last player, so it adds d56 taken from player 6 on top of
            ' subtracting its four gaps to lower-numbered players.
            C5 = C5 - d5 - d25 - d35 - d45 + d56 'dostava 6. v poradi
            lblW5.Text = -(d5) - d25 - d35 - d45 + d56
            lblW5.ForeColor = Color.Green

            C1 = C1 + d5
            C2 = C2 + d25
            lblW1.Text = d5
            lblW2.Text = d25

            C3 = C3 + d35
            C4 = C4 + d45

            lblW3.Text = d35
            lblW4.Text = d45

            C6 = C6 - d56 'dostava 6. v poradi
            lblW6.Text = -(d56)

        End If


        ' Player 6 has no higher-numbered opponent, so all five of its gaps are subtracted. Each
        ' other player k receives dk6, which is negative when player 6 scored more.
        If lblRank6.Text = "1" Then
            C6 = C6 - d6 - d26 - d36 - d46 - d56
            lblW6.Text = -(d6) - d26 - d36 - d46 - d56
            lblW6.ForeColor = Color.Green

            C1 = C1 + d6
            C2 = C2 + d26
            lblW1.Text = d6
            lblW2.Text = d26
            C3 = C3 + d36
            C4 = C4 + d46
            lblW3.Text = d36
            lblW4.Text = d46
            C5 = C5 + d56
            lblW5.Text = d56
        End If

        ' Zero stays green, and only a negative balance turns red.
        If C1 < 0 Then lblCash1.ForeColor = Color.Red
        If C2 < 0 Then lblCash2.ForeColor = Color.Red
        If C3 < 0 Then lblCash3.ForeColor = Color.Red
        If C4 < 0 Then lblCash4.ForeColor = Color.Red
        If C5 < 0 Then lblCash5.ForeColor = Color.Red
        If C6 < 0 Then lblCash6.ForeColor = Color.Red

        lblCash1.Text = C1
        lblCash2.Text = C2
        lblCash3.Text = C3
        lblCash4.Text = C4
        lblCash5.Text = C5
        lblCash6.Text = C6
    End Sub

    ''' <summary>
    ''' Offers player 1 every category not yet filled. btn1..btn6 follow lbl1_1..lbl1_6.
    ''' Button1..Button9 follow the combination rows in order, from lbl1_1pair to lbl1_yatky. The
    ''' method only ever sets Enabled to True, so a button whose label already holds text keeps
    ''' whatever state it had.
    ''' </summary>
    Private Sub Check1()
        Dim a As Boolean

        ' a holds one label's emptiness test and is overwritten by the next test.
        a = (lbl1_1.Text = "")
        If (a) Then
            btn1.Enabled = True
        End If

        a = (lbl1_2.Text = "")
        If (a) Then
            btn2.Enabled = True
        End If

        a = (lbl1_3.Text = "")
        If (a) Then
            btn3.Enabled = True
        End If

        a = (lbl1_4.Text = "")
        If (a) Then
            btn4.Enabled = True
        End If

        a = (lbl1_5.Text = "")
        If (a) Then
            btn5.Enabled = True
        End If

        a = (lbl1_6.Text = "")
        If (a) Then
            btn6.Enabled = True
        End If

        ' From here the rows are the combination categories, and Button1 to Button9 pair with them
        ' in the order listed.
        a = (lbl1_1pair.Text = "")
        If (a) Then
            Button1.Enabled = True
        End If

        a = (lbl1_2pairs.Text = "")
        If (a) Then
            Button2.Enabled = True
        End If
        a = (lbl1_3kind.Text = "")
        If (a) Then
            Button3.Enabled = True
        End If
        a = (lbl1_4kind.Text = "")
        If (a) Then
            Button4.Enabled = True
        End If
        a = (lbl1_house.Text = "")
        If (a) Then
            Button5.Enabled = True
        End If
        a = (lbl1_sstraight.Text = "")
        If (a) Then
            Button6.Enabled = True
        End If
        a = (lbl1_straight.Text = "")
        If (a) Then
            Button7.Enabled = True
        End If
        a = (lbl1_chance.Text = "")
        If (a) Then
            Button8.Enabled = True
        End If
        a = (lbl1_yatky.Text = "")
        If (a) Then
            Button9.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Uses the same mapping as Check1 but reads player 2's labels. The btn and Button controls are
    ''' shared by every CheckN, and only the label prefix changes.
    ''' </summary>
    Public Sub Check2()
        Dim a As Boolean
        a = (lbl2_1.Text = "")
        If (a) Then
            btn1.Enabled = True
        End If

        a = (lbl2_2.Text = "")
        If (a) Then
            btn2.Enabled = True
        End If

        a = (lbl2_3.Text = "")
        If (a) Then
            btn3.Enabled = True
        End If

        a = (lbl2_4.Text = "")
        If (a) Then
            btn4.Enabled = True
        End If

        a = (lbl2_5.Text = "")
        If (a) Then
            btn5.Enabled = True
        End If

        a = (lbl2_6.Text = "")
        If (a) Then
            btn6.Enabled = True
        End If

        ' Button1 through Button9 map onto lbl2_1pair through lbl2_yatky in the same order as for
        ' player 1.
        a = (lbl2_1pair.Text = "")
        If (a) Then
            Button1.Enabled = True
        End If

        a = (lbl2_2pairs.Text = "")
        If (a) Then
            Button2.Enabled = True
        End If
        a = (lbl2_3kind.Text = "")
        If (a) Then
            Button3.Enabled = True
        End If
        a = (lbl2_4kind.Text = "")
        If (a) Then
            Button4.Enabled = True
        End If
        a = (lbl2_house.Text = "")
        If (a) Then
            Button5.Enabled = True
        End If
        a = (lbl2_sstraight.Text = "")
        If (a) Then
            Button6.Enabled = True
        End If
        a = (lbl2_straight.Text = "")
        If (a) Then
            Button7.Enabled = True
        End If
        a = (lbl2_chance.Text = "")
        If (a) Then
            Button8.Enabled = True
        End If
        a = (lbl2_yatky.Text = "")
        If (a) Then
            Button9.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Applies the same per-category test to player 3's column. When called after another CheckN
    ''' without a reset in between, the enabled buttons are the union of both players' empty
    ''' categories.
    ''' </summary>
    Public Sub Check3()
        Dim a As Boolean
        a = (lbl3_1.Text = "")
        If (a) Then
            btn1.Enabled = True
        End If

        a = (lbl3_2.Text = "")
        If (a) Then
            btn2.Enabled = True
        End If

        a = (lbl3_3.Text = "")
        If (a) Then
            btn3.Enabled = True
        End If

        a = (lbl3_4.Text = "")
        If (a) Then
            btn4.Enabled = True
        End If

        a = (lbl3_5.Text = "")
        If (a) Then
            btn5.Enabled = True
        End If

        a = (lbl3_6.Text = "")
        If (a) Then
            btn6.Enabled = True
        End If

        ' Same combination mapping, read from player 3's labels.
        a = (lbl3_1pair.Text = "")
        If (a) Then
            Button1.Enabled = True
        End If

        a = (lbl3_2pairs.Text = "")
        If (a) Then
            Button2.Enabled = True
        End If
        a = (lbl3_3kind.Text = "")
        If (a) Then
            Button3.Enabled = True
        End If
        a = (lbl3_4kind.Text = "")
        If (a) Then
            Button4.Enabled = True
        End If
        a = (lbl3_house.Text = "")
        If (a) Then
            Button5.Enabled = True
        End If
        a = (lbl3_sstraight.Text = "")
        If (a) Then
            Button6.Enabled = True
        End If
        a = (lbl3_straight.Text = "")
        If (a) Then
            Button7.Enabled = True
        End If
        a = (lbl3_chance.Text = "")
        If (a) Then
            Button8.Enabled = True
        End If
        a = (lbl3_yatky.Text = "")
        If (a) Then
            Button9.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Applies the same per-category test to player 4's column. A category filled for player 4
    ''' leaves its button untouched rather than disabling it.
    ''' </summary>
    Public Sub Check4()
        Dim a As Boolean
        a = (lbl4_1.Text = "")
        If (a) Then
            btn1.Enabled = True
        End If

        a = (lbl4_2.Text = "")
        If (a) Then
            btn2.Enabled = True
        End If

        a = (lbl4_3.Text = "")
        If (a) Then
            btn3.Enabled = True
        End If

        a = (lbl4_4.Text = "")
        If (a) Then
            btn4.Enabled = True
        End If

        a = (lbl4_5.Text = "")
        If (a) Then
            btn5.Enabled = True
        End If

        a = (lbl4_6.Text = "")
        If (a) Then
            btn6.Enabled = True
        End If

        ' Same combination mapping, read from player 4's labels.
        a = (lbl4_1pair.Text = "")
        If (a) Then
            Button1.Enabled = True
        End If

        a = (lbl4_2pairs.Text = "")
        If (a) Then
            Button2.Enabled = True
        End If
        a = (lbl4_3kind.Text = "")
        If (a) Then
            Button3.Enabled = True
        End If
        a = (lbl4_4kind.Text = "")
        If (a) Then
            Button4.Enabled = True
        End If
        a = (lbl4_house.Text = "")
        If (a) Then
            Button5.Enabled = True
        End If
        a = (lbl4_sstraight.Text = "")
        If (a) Then
            Button6.Enabled = True
        End If
        a = (lbl4_straight.Text = "")
        If (a) Then
            Button7.Enabled = True
        End If
        a = (lbl4_chance.Text = "")
        If (a) Then
            Button8.Enabled = True
        End If
        a = (lbl4_yatky.Text = "")
        If (a) Then
            Button9.Enabled = True
        End If
    End Sub

End Class

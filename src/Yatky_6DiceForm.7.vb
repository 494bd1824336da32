' Settles pairwise payments between four, five or six numbered positions, and re-enables scoring
' buttons for the empty score cells of column 1 or column 2. Each Cash routine takes the
' difference of the S values for every pair of positions, divided by ten unless ThousandMenu is
' checked. Every position whose lblRank label reads "1" collects that difference from each other
' position. Totals build up in C1 through C6, which are not reset here, and are written to the
' lblCash labels in green, or in red when below zero; the lblW labels show what this call moved.
' Check1 and Check2 only ever enable buttons.
Partial Public Class Yatky_6DiceForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the four-position case. Each pair's difference is added to one side and subtracted
    ''' from the other, so every block moves money without changing C1+C2+C3+C4. The lblRank labels
    ''' must already be filled, since they choose which blocks run; if no label reads "1", only the
    ''' colours and the lblCash texts change.
    ''' </summary>
    Sub Cash4()
        ' Colours start green on every call, so a total that has climbed back to zero or above
        ' loses the red set by an earlier call.
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green
        lblCash4.ForeColor = Color.Green

        ' soucetXY holds S of X minus S of Y, so it is positive when X's value is the higher one;
        ' a winner with the larger index uses it negated.
        Dim soucet12, soucet13, soucet14, soucet23, soucet24, soucet34 As Decimal

        ' When the menu item is checked, the raw difference is the amount moved; otherwise a tenth
        ' of it is moved, so a difference of 25 moves 2.5 instead of 25.
        If ThousandMenu.Checked = True Then
            soucet12 = S1 - S2
            soucet13 = S1 - S3
            soucet14 = S1 - S4
            soucet23 = S2 - S3
            soucet24 = S2 - S4
            soucet34 = S3 - S4
        Else
            soucet12 = (S1 - S2) / 10
            soucet13 = (S1 - S3) / 10
            soucet14 = (S1 - S4) / 10
            soucet23 = (S2 - S3) / 10
            soucet24 = (S2 - S4) / 10
            soucet34 = (S3 - S4) / 10
        End If

        ' Position 1 collects from each other position the amount by which its S exceeds theirs.
        ' Example, menu unchecked, S1=120, S2=80, S3=100, S4=60: soucet12=4, soucet13=2,
        ' soucet14=6, so C1 gains 12, C2, C3 and C4 lose 4, 2 and 6, and lblW1 shows 12. If
        ' another S is higher, that difference is negative and the money flows toward that
        ' position instead.
        If lblRank1.Text = "1" Then
            C1 = C1 + soucet12 + soucet13 + soucet14
            lblW1.Text = soucet12 + soucet13 + soucet14
            lblW1.ForeColor = Color.Green
            C2 = C2 - soucet12
            C3 = C3 - soucet13
            lblW2.Text = -soucet12
            lblW3.Text = -soucet13
            C4 = C4 - soucet14
            lblW4.Text = -soucet14
        End If
        ' For position 2, -soucet12 equals S2-S1, so the same rule applies from its side. If
        ' positions 1 and 2 both read "1" with equal S values, soucet12 is zero and each winner
        ' simply collects from the others.
        If lblRank2.Text = "1" Then
            C2 = C2 - soucet12 + soucet23 + soucet24
            lblW2.Text = -soucet12 + soucet23 + soucet24
            lblW2.ForeColor = Color.Green
            C1 = C1 + soucet12
            C3 = C3 - soucet23
            ' Leaves lblW1 unchanged when position 1 is also a winner, so it keeps showing the
            ' total from the first block rather than this single pairwise amount.
            If lblRank1.Text <> "1" Then lblW1.Text = soucet12
            lblW3.Text = -soucet23
            C4 = C4 - soucet24
            lblW4.Text = -soucet24
        End If
        ' Position 3 takes S3-S1 and S3-S2 through the negated soucet13 and soucet23, plus
        ' soucet34 directly from position 4.
        If lblRank3.Text = "1" Then
            C3 = C3 - soucet13 - soucet23 + soucet34
            lblW3.Text = -soucet13 - soucet23 + soucet34
            lblW3.ForeColor = Color.Green
            C1 = C1 + soucet13
            C2 = C2 + soucet23
            lblW1.Text = soucet13
            lblW2.Text = soucet23
            C4 = C4 - soucet34
            lblW4.Text = -soucet34
        End If
        ' As the last position here, every term is negated: C4 gains (S4-S1)+(S4-S2)+(S4-S3) in
        ' total.
        If lblRank4.Text = "1" Then
            C4 = C4 - soucet14 - soucet24 - soucet34
            lblW4.Text = -soucet14 - soucet24 - soucet34
            lblW4.ForeColor = Color.Green
            C1 = C1 + soucet14
            C2 = C2 + soucet24
            lblW1.Text = soucet14
            lblW2.Text = soucet24
            C3 = C3 + soucet34
            lblW3.Text = soucet34
        End If
        ' The sign test runs on the final totals after all winner blocks, so only a negative
        ' balance turns red; exactly zero stays green.
        If C1 < 0 Then lblCash1.ForeColor = Color.Red
        If C2 < 0 Then lblCash2.ForeColor = Color.Red
        If C3 < 0 Then lblCash3.ForeColor = Color.Red
        If C4 < 0 Then lblCash4.ForeColor = Color.Red

        ' Decimal values are converted to text implicitly, so a fractional amount such as 2.5 is
        ' shown with its decimal part.
        lblCash1.Text = C1
        lblCash2.Text = C2
        lblCash3.Text = C3
        lblCash4.Text = C4
    End Sub

    ''' <summary>
    ''' Same settlement for five positions; each winner block also moves the difference involving
    ''' position 5 between it and the winner.
    ''' </summary>
    Sub Cash5()
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green
        lblCash4.ForeColor = Color.Green
        lblCash5.ForeColor = Color.Green

        ' Ten differences, one for each unordered pair among five positions, always the lower
        ' index minus the higher.
        Dim soucet12, soucet13, soucet14, soucet15, soucet23, soucet24, soucet25, soucet34, soucet35, soucet45 As Decimal

        If ThousandMenu.Checked = True Then
            soucet12 = S1 - S2
            soucet13 = S1 - S3
            soucet14 = S1 - S4
            soucet15 = S1 - S5
            soucet23 = S2 - S3
            soucet24 = S2 - S4
            soucet25 = S2 - S5
            soucet34 = S3 - S4
            soucet35 = S3 - S5
            soucet45 = S4 - S5
        Else
            soucet12 = (S1 - S2) / 10
            soucet13 = (S1 - S3) / 10
            soucet14 = (S1 - S4) / 10
            soucet15 = (S1 - S5) / 10
            soucet23 = (S2 - S3) / 10
            soucet24 = (S2 - S4) / 10
            soucet25 = (S2 - S5) / 10
            soucet34 = (S3 - S4) / 10
            soucet35 = (S3 - S5) / 10
            soucet45 = (S4 - S5) / 10
        End If

        If lblRank1.Text = "1" Then
            C1 = C1 + soucet12 + soucet13 + soucet14 + soucet15
            lblW1.Text = soucet12 + soucet13 + soucet14 + soucet15
            lblW1.ForeColor = Color.Green
            C2 = C2 - soucet12
            C3 = C3 - soucet13
            lblW2.Text = -soucet12
            lblW3.Text = -soucet13
            C4 = C4 - soucet14
            C5 = C5 - soucet15
            lblW4.Text = -soucet14
            lblW5.Text = -soucet15
        End If
        If lblRank2.Text = "1" Then
            C2 = C2 - soucet12 + soucet23 + soucet24 + soucet25
            lblW2.Text = -soucet12 + soucet23 + soucet24 + soucet25
            lblW2.ForeColor = Color.Green
            C1 = C1 + soucet12
            C3 = C3 - soucet23
            If lblRank1.Text <> "1" Then lblW1.Text = soucet12
            lblW3.Text = -soucet23
            C4 = C4 - soucet24
            C5 = C5 - soucet25
            lblW4.Text = -soucet24
            lblW5.Text = -soucet25
        End If
        If lblRank3.Text = "1" Then
            C3 = C3 - soucet13 - soucet23 + soucet34 + soucet35
            lblW3.Text = -soucet13 - soucet23 + soucet34 + soucet35
            lblW3.ForeColor = Color.Green
            C1 = C1 + soucet13
            C2 = C2 + soucet23
            lblW1.Text = soucet13
            lblW2.Text = soucet23
            C4 = C4 - soucet34
            C5 = C5 - soucet35
            lblW4.Text = -soucet34
            lblW5.Text = -soucet35
        End If
        If lblRank4.Text = "1" Then
            ' Position 4 collects from positions 1 to 3 through negated terms and from position 5
            ' directly through soucet45. For example, S4=90 and S5=70 with the menu checked give
            ' C4 +20 and C5 -20 for that pair.
            C4 = C4 - soucet14 - soucet24 - soucet34 + soucet45
            lblW4.Text = -soucet14 - soucet24 - soucet34 + soucet45
            lblW4.ForeColor = Color.Green
            C1 = C1 + soucet14
            C2 = C2 + soucet24
            lblW1.Text = soucet14
            lblW2.Text = soucet24
            C3 = C3 + soucet34
            C5 = C5 - soucet45
            lblW3.Text = soucet34
            lblW5.Text = -soucet45
        End If
        ' Position 5 is last here, so all four of its terms are negated.
        If lblRank5.Text = "1" Then
            C5 = C5 - soucet15 - soucet25 - soucet35 - soucet45
            lblW5.Text = -soucet15 - soucet25 - soucet35 - soucet45
            lblW5.ForeColor = Color.Green
            C1 = C1 + soucet15
            C2 = C2 + soucet25
            lblW1.Text = soucet15
            lblW2.Text = soucet25
            C3 = C3 + soucet35
            C4 = C4 + soucet45
            lblW3.Text = soucet35
            lblW4.Text = soucet45
        End If
        If C1 < 0 Then lblCash1.ForeColor = Color.Red
        If C2 < 0 Then lblCash2.ForeColor = Color.Red
        If C3 < 0 Then lblCash3.ForeColor = Color.Red
        If C4 < 0 Then lblCash4.ForeColor = Color.Red
        If C5 < 0 Then lblCash5.ForeColor = Color.Red

        lblCash1.Text = C1
        lblCash2.Text = C2
        lblCash3.Text = C3
        lblCash4.Text = C4
        lblCash5.Text = C5
    End Sub

    ''' <summary>
    ''' Six-position settlement. The fifteen pair differences are split over two Dim lines but are
    ''' used exactly as in Cash4 and Cash5.
    ''' </summary>
    Sub Cash6()
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green
        lblCash4.ForeColor = Color.Green
        lblCash5.ForeColor = Color.Green
        lblCash6.ForeColor = Color.Green

        Dim soucet12, soucet13, soucet14, soucet15, soucet16, soucet23, soucet24, soucet25, soucet26, soucet34 As Decimal
        Dim soucet35, soucet36, soucet45, soucet46, soucet56 As Decimal

        If ThousandMenu.Checked = True Then
            soucet12 = S1 - S2
            soucet13 = S1 - S3
            soucet14 = S1 - S4
            soucet15 = S1 - S5
            soucet16 = S1 - S6
            soucet23 = S2 - S3
            soucet24 = S2 - S4
            soucet25 = S2 - S5
            soucet26 = S2 - S6
            soucet34 = S3 - S4
            soucet35 = S3 - S5
            soucet36 = S3 - S6
            soucet45 = S4 - S5
            soucet46 = S4 - S6
            soucet56 = S5 - S6
        Else
            soucet12 = (S1 - S2) / 10
            soucet13 = (S1 - S3) / 10
            soucet14 = (S1 - S4) / 10
            soucet15 = (S1 - S5) / 10
            soucet16 = (S1 - S6) / 10
            soucet23 = (S2 - S3) / 10
            soucet24 = (S2 - S4) / 10
            soucet25 = (S2 - S5) / 10
            soucet26 = (S2 - S6) / 10
            soucet34 = (S3 - S4) / 10
            soucet35 = (S3 - S5) / 10
            soucet36 = (S3 - S6) / 10
            soucet45 = (S4 - S5) / 10
            soucet46 = (S4 - S6) / 10
            soucet56 = (S5 - S6) / 10
        End If

        ' The same sign rule holds for all six winner blocks: terms where the winner is the first
        ' index are added, and terms where it is the second index are negated.
        If lblRank1.Text = "1" Then
            C1 = C1 + soucet12 + soucet13 + soucet14 + soucet15 + soucet16
            lblW1.Text = soucet12 + soucet13 + soucet14 + soucet15 + soucet16
            lblW1.ForeColor = Color.Green
            C2 = C2 - soucet12
            C3 = C3 - soucet13
            lblW2.Text = -soucet12
            lblW3.Text = -soucet13
            C4 = C4 - soucet14
            C5 = C5 - soucet15
            lblW4.Text = -soucet14
            lblW5.Text = -soucet15
            C6 = C6 - soucet16
            lblW6.Text = -soucet16
        End If
        If lblRank2.Text = "1" Then
            C2 = C2 - soucet12 + soucet23 + soucet24 + soucet25 + soucet26
            lblW2.Text = -soucet12 + soucet23 + soucet24 + soucet25 + soucet26
            lblW2.ForeColor = Color.Green
            C1 = C1 + soucet12
            C3 = C3 - soucet23
            If lblRank1.Text <> "1" Then lblW1.Text = soucet12
            lblW3.Text = -soucet23
            C4 = C4 - soucet24
            C5 = C5 - soucet25
            lblW4.Text = -soucet24
            lblW5.Text = -soucet25
            C6 = C6 - soucet26
            lblW6.Text = -soucet26
        End If
        If lblRank3.Text = "1" Then
            C3 = C3 - soucet13 - soucet23 + soucet34 + soucet35 + soucet36
            lblW3.Text = -soucet13 - soucet23 + soucet34 + soucet35 + soucet36
            lblW3.ForeColor = Color.Green
            C1 = C1 + soucet13
            C2 = C2 + soucet23
            lblW1.Text = soucet13
            lblW2.Text = soucet23
            C4 = C4 - soucet34
            C5 = C5 - soucet35
            lblW4.Text = -soucet34
            lblW5.Text = -soucet35
            C6 = C6 - soucet36
            lblW6.Text = -soucet36
        End If
        If lblRank4.Text = "1" Then
            C4 = C4 - soucet14 - soucet24 - soucet34 + soucet45 + soucet46
            lblW4.Text = -soucet14 - soucet24 - soucet34 + soucet45 + soucet46
            lblW4.ForeColor = Color.Green
            C1 = C1 + soucet14
            C2 = C2 + soucet24
            lblW1.Text = soucet14
            lblW2.Text = soucet24
            C3 = C3 + soucet34
            C5 = C5 - soucet45
            lblW3.Text = soucet34
            lblW5.Text = -soucet45
            C6 = C6 - soucet46
            lblW6.Text = -soucet46
        End If
        If lblRank5.Text = "1" Then
            ' Position 5 collects from positions 1 to 4 through negated terms and from position 6
            ' through soucet56.
            C5 = C5 - soucet15 - soucet25 - soucet35 - soucet45 + soucet56
            lblW5.Text = -soucet15 - soucet25 - soucet35 - soucet45 + soucet56
            lblW5.ForeColor = Color.Green
            C1 = C1 + soucet15
            C2 = C2 + soucet25
            lblW1.Text = soucet15
            lblW2.Text = soucet25
            C3 = C3 + soucet35
            C4 = C4 + soucet45
            lblW3.Text = soucet35
            lblW4.Text = soucet45
            C6 = C6 - soucet56
            lblW6.Text = -soucet56
        End If
        If lblRank6.Text = "1" Then
            ' Position 6 is last, so C6 gains the sum of S6 minus every other S.
            C6 = C6 - soucet16 - soucet26 - soucet36 - soucet46 - soucet56
            lblW6.Text = -soucet16 - soucet26 - soucet36 - soucet46 - soucet56
            lblW6.ForeColor = Color.Green
            C1 = C1 + soucet16
            C2 = C2 + soucet26
            lblW1.Text = soucet16
            lblW2.Text = soucet26
            C3 = C3 + soucet36
            C4 = C4 + soucet46
            lblW3.Text = soucet36
            lblW4.Text = soucet46
            C5 = C5 + soucet56
            lblW5.Text = soucet56
        End If

        ' Applied only after every winner block has run, so each colour reflects the final total.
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
    ''' Re-enables the scoring button for every column 1 score cell whose label is still empty.
    ''' Buttons for filled cells keep whatever Enabled state they already had, because this routine
    ''' never sets Enabled to False.
    ''' </summary>
    Private Sub Check1()
        If lbl1_1.Text = "" Then btn1.Enabled = True
        If lbl1_2.Text = "" Then btn2.Enabled = True
        If lbl1_3.Text = "" Then btn3.Enabled = True
        If lbl1_4.Text = "" Then btn4.Enabled = True
        If lbl1_5.Text = "" Then btn5.Enabled = True
        If lbl1_6.Text = "" Then btn6.Enabled = True
        ' Button1 to Button9 pair with the combination cells in this order: 1pair, 2pairs, 3kind,
        ' 4kind, house, sstraight, straight, chance, yatky. btn1 to btn6 pair with cells 1 to 6.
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
    ''' Same as Check1 but reads the column 2 labels while driving the same shared buttons, so the
    ''' routine that is called decides which column's empty cells unlock them. Unlike Check1 it is
    ''' Public.
    ''' </summary>
    Public Sub Check2()
        If lbl2_1.Text = "" Then btn1.Enabled = True
        If lbl2_2.Text = "" Then btn2.Enabled = True
        If lbl2_3.Text = "" Then btn3.Enabled = True
        If lbl2_4.Text = "" Then btn4.Enabled = True
        If lbl2_5.Text = "" Then btn5.Enabled = True
        If lbl2_6.Text = "" Then btn6.Enabled = True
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

Partial Public Class Yatky_10DiceForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enables the score buttons for the rows player 3 has not filled yet. An empty label means the
    ''' row is open. This only ever enables buttons, so any button for a used row must already be
    ''' disabled before it runs.
    ''' </summary>
    Sub Check3()
        If lbl3_1.Text = "" Then btn1.Enabled = True
        If lbl3_2.Text = "" Then btn2.Enabled = True
        If lbl3_3.Text = "" Then btn3.Enabled = True
        If lbl3_4.Text = "" Then btn4.Enabled = True
        If lbl3_5.Text = "" Then btn5.Enabled = True
        If lbl3_6.Text = "" Then btn6.Enabled = True
        ' Button1 to Button9 are the combination rows in sheet order: one pair, two pairs, three
        ' and four of a kind, house, small and large straight, chance and yatky.
        If lbl3_1pair.Text = "" Then Button1.Enabled = True
        If lbl3_2pairs.Text = "" Then Button2.Enabled = True
        If lbl3_3kind.Text = "" Then Button3.Enabled = True
        If lbl3_4kind.Text = "" Then Button4.Enabled = True
        If lbl3_house.Text = "" Then Button5.Enabled = True
        If lbl3_sstraight.Text = "" Then Button6.Enabled = True
        If lbl3_straight.Text = "" Then Button7.Enabled = True
        If lbl3_chance.Text = "" Then Button8.Enabled = True
        If lbl3_yatky.Text = "" Then Button9.Enabled = True
    End Sub

    Sub Check4()
        If lbl4_1.Text = "" Then btn1.Enabled = True
        If lbl4_2.Text = "" Then btn2.Enabled = True
        If lbl4_3.Text = "" Then btn3.Enabled = True
        If lbl4_4.Text = "" Then btn4.Enabled = True
        If lbl4_5.Text = "" Then btn5.Enabled = True
        If lbl4_6.Text = "" Then btn6.Enabled = True
        If lbl4_1pair.Text = "" Then Button1.Enabled = True
        If lbl4_2pairs.Text = "" Then Button2.Enabled = True
        If lbl4_3kind.Text = "" Then Button3.Enabled = True
        If lbl4_4kind.Text = "" Then Button4.Enabled = True
        If lbl4_house.Text = "" Then Button5.Enabled = True
        If lbl4_sstraight.Text = "" Then Button6.Enabled = True
        If lbl4_straight.Text = "" Then Button7.Enabled = True
        If lbl4_chance.Text = "" Then Button8.Enabled = True
        If lbl4_yatky.Text = "" Then Button9.Enabled = True
    End Sub

    Sub Check5()
        If lbl5_1.Text = "" Then btn1.Enabled = True
        If lbl5_2.Text = "" Then btn2.Enabled = True
        If lbl5_3.Text = "" Then btn3.Enabled = True
        If lbl5_4.Text = "" Then btn4.Enabled = True
        If lbl5_5.Text = "" Then btn5.Enabled = True
        If lbl5_6.Text = "" Then btn6.Enabled = True
        If lbl5_1pair.Text = "" Then Button1.Enabled = True
        If lbl5_2pairs.Text = "" Then Button2.Enabled = True
        If lbl5_3kind.Text = "" Then Button3.Enabled = True
        If lbl5_4kind.Text = "" Then Button4.Enabled = True
        If lbl5_house.Text = "" Then Button5.Enabled = True
        If lbl5_sstraight.Text = "" Then Button6.Enabled = True
        If lbl5_straight.Text = "" Then Button7.Enabled = True
        If lbl5_chance.Text = "" Then Button8.Enabled = True
        If lbl5_yatky.Text = "" Then Button9.Enabled = True
    End Sub

    Sub Check6()
        If lbl6_1.Text = "" Then btn1.Enabled = True
        If lbl6_2.Text = "" Then btn2.Enabled = True
        If lbl6_3.Text = "" Then btn3.Enabled = True
        If lbl6_4.Text = "" Then btn4.Enabled = True
        If lbl6_5.Text = "" Then btn5.Enabled = True
        If lbl6_6.Text = "" Then btn6.Enabled = True
        If lbl6_1pair.Text = "" Then Button1.Enabled = True
        If lbl6_2pairs.Text = "" Then Button2.Enabled = True
        If lbl6_3kind.Text = "" Then Button3.Enabled = True
        If lbl6_4kind.Text = "" Then Button4.Enabled = True
        If lbl6_house.Text = "" Then Button5.Enabled = True
        If lbl6_sstraight.Text = "" Then Button6.Enabled = True
        If lbl6_straight.Text = "" Then Button7.Enabled = True
        If lbl6_chance.Text = "" Then Button8.Enabled = True
        If lbl6_yatky.Text = "" Then Button9.Enabled = True
    End Sub

    ''' <summary>
    ''' Finds the first face that shows three or more times among the first DiceCount characters of
    ''' DiceRolled, then scores it. DiceRolled must hold at least DiceCount digit characters,
    ''' because Mid past the end returns an empty string and CInt would throw on it.
    ''' </summary>
    Sub CheckForDuplicates()

        Dim x, y, z, dice_count, dice_number, dice_match As Integer
        ' Each die is compared only with the dice after it, so the first occurrence of a face gets
        ' the full count. For example, "35353" stops at x = 1 with a count of 3 for face 3.
        For x = 1 To DiceCount
            ' The count restarts for every die, so after the loop it holds the count for the die
            ' where the loop stopped. When no face reaches three, that is the last die, which
            ' counts only itself.
            dice_count = 1
            dice_number = CInt(Mid(DiceRolled, x, 1))
            For y = x + 1 To DiceCount
                z = CInt(Mid(DiceRolled, y, 1))
                If z = dice_number Then
                    dice_match = dice_number
                    dice_count = dice_count + 1
                End If
            Next
            ' Stops at the first face that reaches three. Any later triple is not considered.
            If dice_count >= 3 Then
                Exit For
            End If
        Next

        If dice_count >= 3 Then
            ComputeDiceScore(dice_match, dice_count)
        End If

    End Sub

    ''' <summary>
    ''' Every player label that is enabled adds its open rows. If more than one label is enabled,
    ''' the union of their open rows is enabled.
    ''' </summary>
    Sub CheckHand()

        If lblPlayer1.Enabled = True Then
            Check1()
        End If

        If lblPlayer2.Enabled = True Then
            Check2()
        End If

        If lblPlayer3.Enabled = True Then
            Check3()
        End If

        If lblPlayer4.Enabled = True Then
            Check4()
        End If

        If lblPlayer5.Enabled = True Then
            Check5()
        End If

        If lblPlayer6.Enabled = True Then
            Check6()
        End If

    End Sub

    ''' <summary>
    ''' The handler runs on every click, both checking and unchecking, so KeepFlag counts clicks
    ''' rather than boxes currently checked.
    ''' </summary>
    Sub chkKeep1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKeep1.Click
        Dim Dice1Value As Integer
        ' While ClickFlag is 1 the click is ignored. KeepFlag is not incremented and
        ' AnalyzeCheckBoxes does not run.
        If ClickFlag = 1 Then Exit Sub
        Select Case Dice1Value
            Case 1
                imgDice1.Image = My.Resources.Dice1
                Dice1 = 1
            Case 2
                imgDice1.Image = My.Resources.Dice2
                Dice1 = 2
            Case 3
                imgDice1.Image = My.Resources.Dice3
                Dice1 = 3
            Case 4
                imgDice1.Image = My.Resources.Dice4
                Dice1 = 4
            Case 5
                imgDice1.Image = My.Resources.Dice5
                Dice1 = 5
        End Select
        KeepFlag += 1
        AnalyzeCheckBoxes()
    End Sub

    Sub chkKeep2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKeep2.Click
        Dim Dice2Value As Integer
        If ClickFlag = 1 Then Exit Sub
        Select Case Dice2Value
            Case 1
                imgDice2.Image = My.Resources.Dice1
                Dice2 = 1
            Case 2
                imgDice2.Image = My.Resources.Dice2
                Dice2 = 2
            Case 3
                imgDice2.Image = My.Resources.Dice3
                Dice2 = 3
            Case 4
                imgDice2.Image = My.Resources.Dice4
                Dice2 = 4
            Case 5
                imgDice2.Image = My.Resources.Dice5
                Dice2 = 5
        End Select
        KeepFlag += 1
        AnalyzeCheckBoxes()
    End Sub

    Sub chkKeep3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKeep3.Click
        Dim Dice3Value As Integer
        If ClickFlag = 1 Then Exit Sub
        Select Case Dice3Value
            Case 1
                imgDice3.Image = My.Resources.Dice1
                Dice3 = 1
            Case 2
                imgDice3.Image = My.Resources.Dice2
                Dice3 = 2
            Case 3
                imgDice3.Image = My.Resources.Dice3
                Dice3 = 3
            Case 4
                imgDice3.Image = My.Resources.Dice4
                Dice3 = 4
            Case 5
                imgDice3.Image = My.Resources.Dice5
                Dice3 = 5
        End Select
        KeepFlag += 1
        AnalyzeCheckBoxes()
    End Sub

    Sub chkKeep4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKeep4.Click
        Dim Dice4Value As Integer
        If ClickFlag = 1 Then Exit Sub
        Select Case Dice4Value
            Case 1
                imgDice4.Image = My.Resources.Dice1
                Dice4 = 1
            Case 2
                imgDice4.Image = My.Resources.Dice2
                Dice4 = 2
            Case 3
                imgDice4.Image = My.Resources.Dice3
                Dice4 = 3
            Case 4
                imgDice4.Image = My.Resources.Dice4
                Dice4 = 4
            Case 5
                imgDice4.Image = My.Resources.Dice5
                Dice4 = 5
        End Select
        KeepFlag += 1
        AnalyzeCheckBoxes()
    End Sub

    Sub chkKeep5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKeep5.Click
        Dim Dice5Value As Integer
        If ClickFlag = 1 Then Exit Sub
        Select Case Dice5Value
            Case 1
                imgDice5.Image = My.Resources.Dice1
                Dice5 = 1
            Case 2
                imgDice5.Image = My.Resources.Dice2
                Dice5 = 2
            Case 3
                imgDice5.Image = My.Resources.Dice3
                Dice5 = 3
            Case 4
                imgDice5.Image = My.Resources.Dice4
                Dice5 = 4
            Case 5
                imgDice5.Image = My.Resources.Dice5
                Dice5 = 5
        End Select
        KeepFlag += 1
        AnalyzeCheckBoxes()
    End Sub

    ''' <summary>
    ''' Unchecks all six player-count menu items.
    ''' </summary>
    Sub ClearPlayerCheckmarks()

        OneMenu.Checked = False
        TwoMenu.Checked = False
        ThreeMenu.Checked = False
        FourMenu.Checked = False
        FiveMenu.Checked = False
        SixMenu.Checked = False

    End Sub

    ''' <summary>
    ''' Resets the whole game: the turn, every player's sheet, totals, wins and ranks.
    ''' </summary>
    Sub ClearScores()

        lblGame.Text = G
        ' The win labels are set to red here so that the colour is already in place before any
        ' wins are shown.
        lblWinner.ForeColor = Color.Green

        ResetTurn()
        ClearTable()

        lblScore1.Text = ""
        lblW1.Text = ""
        lblW1.ForeColor = Color.Red

        lblScore2.Text = ""
        lblW2.Text = ""
        lblW2.ForeColor = Color.Red

        lblScore3.Text = ""
        lblW3.Text = ""
        lblW3.ForeColor = Color.Red

        lblScore4.Text = ""
        lblW4.Text = ""
        lblW4.ForeColor = Color.Red

        lblScore5.Text = ""
        lblW5.Text = ""
        lblW5.ForeColor = Color.Red

        lblScore6.Text = ""
        lblW6.Text = ""
        lblW6.ForeColor = Color.Red

        S1 = 0
        W1 = 0
        ' All ranks start at 1, so every player is shown as tied until scores are ranked again.
        R1 = 1
        lblRank1.Text = R1
        S2 = 0
        W2 = 0
        R2 = 1
        lblRank2.Text = R2
        S3 = 0
        W3 = 0
        R3 = 1
        lblRank3.Text = R3
        S4 = 0
        W4 = 0
        R4 = 1
        lblRank4.Text = R4
        S5 = 0
        W5 = 0
        R5 = 1
        lblRank5.Text = R5
        S6 = 0
        W6 = 0
        R6 = 1
        lblRank6.Text = R6

        Y1 = Y2 = Y3 = Y4 = Y5 = Y6 = 0

    End Sub

    ''' <summary>
    ''' Empties every cell for all six players. Afterwards the Check methods treat every row as open
    ''' again.
    ''' </summary>
    Sub ClearTable()

        lbl1_1.Text = ""
        lbl2_1.Text = ""
        lbl3_1.Text = ""
        lbl4_1.Text = ""
        lbl5_1.Text = ""
        lbl6_1.Text = ""

        lbl1_2.Text = ""
        lbl2_2.Text = ""
        lbl3_2.Text = ""
        lbl4_2.Text = ""
        lbl5_2.Text = ""
        lbl6_2.Text = ""

        lbl1_3.Text = ""
        lbl2_3.Text = ""
        lbl3_3.Text = ""
        lbl4_3.Text = ""
        lbl5_3.Text = ""
        lbl6_3.Text = ""

        lbl1_4.Text = ""
        lbl2_4.Text = ""
        lbl3_4.Text = ""
        lbl4_4.Text = ""
        lbl5_4.Text = ""
        lbl6_4.Text = ""

        lbl1_5.Text = ""
        lbl2_5.Text = ""
        lbl3_5.Text = ""
        lbl4_5.Text = ""
        lbl5_5.Text = ""
        lbl6_5.Text = ""

        lbl1_6.Text = ""
        lbl2_6.Text = ""
        lbl3_6.Text = ""
        lbl4_6.Text = ""
        lbl5_6.Text = ""
        lbl6_6.Text = ""

        lbl1_1pair.Text = ""
        lbl2_1pair.Text = ""
        lbl3_1pair.Text = ""
        lbl4_1pair.Text = ""
        lbl5_1pair.Text = ""
        lbl6_1pair.Text = ""

        lbl1_2pairs.Text = ""
        lbl2_2pairs.Text = ""
        lbl3_2pairs.Text = ""
        lbl4_2pairs.Text = ""
        lbl5_2pairs.Text = ""
        lbl6_2pairs.Text = ""

        lbl1_3kind.Text = ""
        lbl2_3kind.Text = ""
        lbl3_3kind.Text = ""
        lbl4_3kind.Text = ""
        lbl5_3kind.Text = ""
        lbl6_3kind.Text = ""

        lbl1_4kind.Text = ""
        lbl2_4kind.Text = ""
        lbl3_4kind.Text = ""
        lbl4_4kind.Text = ""
        lbl5_4kind.Text = ""
        lbl6_4kind.Text = ""

        lbl1_house.Text = ""
        lbl2_house.Text = ""
        lbl3_house.Text = ""
        lbl4_house.Text = ""
        lbl5_house.Text = ""
        lbl6_house.Text = ""

        lbl1_sstraight.Text = ""
        lbl2_sstraight.Text = ""
        lbl3_sstraight.Text = ""
        lbl4_sstraight.Text = ""
        lbl5_sstraight.Text = ""
        lbl6_sstraight.Text = ""

        lbl1_straight.Text = ""
        lbl2_straight.Text = ""
        lbl3_straight.Text = ""
        lbl4_straight.Text = ""
        lbl5_straight.Text = ""
        lbl6_straight.Text = ""

        lbl1_chance.Text = ""
        lbl2_chance.Text = ""
        lbl3_chance.Text = ""
        lbl4_chance.Text = ""
        lbl5_chance.Text = ""
        lbl6_chance.Text = ""

        lbl1_yatky.Text = ""
        lbl2_yatky.Text = ""
        lbl3_yatky.Text = ""
        lbl4_yatky.Text = ""
        lbl5_yatky.Text = ""
        lbl6_yatky.Text = ""

        lbl1_score1.Text = ""
        lbl2_score1.Text = ""
        lbl3_score1.Text = ""
        lbl4_score1.Text = ""
        lbl5_score1.Text = ""
        lbl6_score1.Text = ""

        lbl1_bonus.Text = ""
        lbl2_bonus.Text = ""
        lbl3_bonus.Text = ""
        lbl4_bonus.Text = ""
        lbl5_bonus.Text = ""
        lbl6_bonus.Text = ""

        lbl1_score2.Text = ""
        lbl2_score2.Text = ""
        lbl3_score2.Text = ""
        lbl4_score2.Text = ""
        lbl5_score2.Text = ""
        lbl6_score2.Text = ""

        lbl1_total.Text = ""
        lbl2_total.Text = ""
        lbl3_total.Text = ""
        lbl4_total.Text = ""
        lbl5_total.Text = ""
        lbl6_total.Text = ""

        ' Hand counters restart at 0. EndGame compares them with 15, which is one per score row.
        Hand1 = 0
        Hand2 = 0
        Hand3 = 0
        Hand4 = 0
        Hand5 = 0
        Hand6 = 0

        Y1 = 1
        Y2 = 1
        Y3 = 1
        Y4 = 1
        Y5 = 1
        Y6 = 1

    End Sub

    ''' <summary>
    ''' Scores a set of equal dice as count times face value. For example, four 5s give 20, and
    ''' three 2s give 6. Any face outside 1 to 6 leaves DiceScore unchanged, but btnKeep is still
    ''' enabled.
    ''' </summary>
    Sub ComputeDiceScore(ByVal dice_number As Integer, ByVal dice_count As Integer)

        Select Case dice_number
            Case 1
                DiceScore = dice_count
                Dice1 = 1
            Case 2
                DiceScore = dice_count * 2
                Dice2 = 2
            Case 3
                DiceScore = dice_count * 3
                Dice3 = 3
            Case 4
                DiceScore = dice_count * 4
                Dice4 = 4
            Case 5
                DiceScore = dice_count * 5
                Dice5 = 5
            Case 6
                DiceScore = dice_count * 6
                Dice6 = 6
        End Select
        btnKeep.Enabled = True

    End Sub

    ''' <summary>
    ''' Locks dice that are already kept for the rest of the turn.
    ''' </summary>
    Sub DisableCheckedBoxes()
        If chkKeep1.Checked = True Then
            chkKeep1.Enabled = False
        End If
        If chkKeep2.Checked = True Then
            chkKeep2.Enabled = False
        End If
        If chkKeep3.Checked = True Then
            chkKeep3.Enabled = False
        End If
        If chkKeep4.Checked = True Then
            chkKeep4.Enabled = False
        End If
        If chkKeep5.Checked = True Then
            chkKeep5.Enabled = False
        End If

        ' After the first block, a disabled box is unchecked only if something else disabled it.
        ' Those boxes are enabled again, so every unchecked die stays selectable.
        If chkKeep1.Enabled = False Then
            If chkKeep1.Checked = False Then
                chkKeep1.Enabled = True
            End If
        End If

        If chkKeep2.Enabled = False Then
            If chkKeep2.Checked = False Then
                chkKeep2.Enabled = True
            End If
        End If

        If chkKeep3.Enabled = False Then
            If chkKeep3.Checked = False Then
                chkKeep3.Enabled = True
            End If
        End If

        If chkKeep4.Enabled = False Then
            If chkKeep4.Checked = False Then
                chkKeep4.Enabled = True
            End If
        End If

        If chkKeep5.Enabled = False Then
            If chkKeep5.Checked = False Then
                chkKeep5.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' The game ends when the last seat has used all 15 rows. The seat is the highest-numbered one
    ''' whose count label is filled while the next label up is empty.
    ''' </summary>
    Sub EndGame()

        ' The count labels are compared as text. A label that holds anything other than its digit
        ' or an empty string matches no branch, and no winner is declared.
        If Label204.Text = "6" And Hand6 = 15 Then
            Winner()
        End If

        If Label227.Text = "5" And Label204.Text = "" And Hand5 = 15 Then
            Winner()
        End If

        If Label228.Text = "4" And Label227.Text = "" And Hand4 = 15 Then
            Winner()
        End If

        If Label229.Text = "3" And Label228.Text = "" And Hand3 = 15 Then
            Winner()
        End If

        If Label230.Text = "2" And Label229.Text = "" And Hand2 = 15 Then
            Winner()
        End If

        If Label231.Text = "1" And Label230.Text = "" And Hand1 = 15 Then
            Winner()
        End If

    End Sub

End Class

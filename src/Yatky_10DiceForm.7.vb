' Keeps the per-player score table and turn flow of a ten-dice game running on one form. A new
' game clears every column, resets the S, W and R fields, and zeroes the running sums before seat
' 1 is activated. During a turn, CheckForDuplicates reads the rolled digits in DiceRolled and
' passes the first face shown three or more times to ComputeDiceScore. The keep check boxes feed
' AnalyzeCheckBoxes, and ClickFlag mutes their handlers while InitImages resets them. CheckHand
' turns on the scoring buttons for every blank row of each enabled player. Between games, Hand
' copies scores and names into rank slots, and IncrementPlayer or IncrementPlayerTie moves
' CurrentTurn to the next seat.
Partial Public Class Yatky_10DiceForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enables the scoring button of every row that is still blank in column 3, the column
    ''' CheckHand links to lblPlayer3. btn1 to btn6 serve rows 1 to 6, and Button1 to Button9 serve
    ''' the nine combination rows, so fifteen rows are tested. It only ever sets Enabled to True, so
    ''' a button already on stays on and turning buttons off has to happen elsewhere.
    ''' </summary>
    Sub Check3()
        If lbl3_1.Text = "" Then btn1.Enabled = True
        If lbl3_2.Text = "" Then btn2.Enabled = True
        If lbl3_3.Text = "" Then btn3.Enabled = True
        If lbl3_4.Text = "" Then btn4.Enabled = True
        If lbl3_5.Text = "" Then btn5.Enabled = True
        If lbl3_6.Text = "" Then btn6.Enabled = True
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

    ''' <summary>
    ''' Same rule as Check3, applied to the lbl4_ column that CheckHand links to lblPlayer4.
    ''' </summary>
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

    ''' <summary>
    ''' Same rule as Check3, applied to the lbl5_ column that CheckHand links to lblPlayer5.
    ''' </summary>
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

    ''' <summary>
    ''' Same rule as Check3, applied to the lbl6_ column that CheckHand links to lblPlayer6.
    ''' </summary>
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
    ''' Scans DiceRolled, one digit per die, for the first face that appears at least three times,
    ''' then scores it. Example: with DiceRolled "25232" and DiceCount 5, x=1 reads 2 and finds 2
    ''' again at positions 3 and 5, giving a count of 3. The loop exits and ComputeDiceScore(2, 3)
    ''' runs. A character that is not a digit makes CInt throw.
    ''' </summary>
    Sub CheckForDuplicates()

        Dim x, y, z, dice_count, dice_number, dice_match As Integer
        For x = 1 To DiceCount
            ' The count starts at 1 so the die at position x counts itself.
            dice_count = 1
            dice_number = CInt(Mid(DiceRolled, x, 1))
            ' Only later positions are compared, so a face is counted from its first occurrence
            ' onward.
            For y = x + 1 To DiceCount
                z = CInt(Mid(DiceRolled, y, 1))
                If z = dice_number Then
                    dice_match = dice_number
                    dice_count = dice_count + 1
                End If
            Next
            If dice_count >= 3 Then
                Exit For
            End If
        Next

        ' If the outer loop ends without Exit For, dice_count holds the count for the last
        ' position, which has no later dice, so it is 1 and this test fails. With DiceCount 0 the
        ' loop never runs, dice_count stays 0, and nothing is scored.
        If dice_count >= 3 Then
            ComputeDiceScore(dice_match, dice_count)
        End If

    End Sub

    ''' <summary>
    ''' Each player whose name label is enabled gets its column checked. The tests are independent,
    ''' so two enabled labels re-enable buttons for both columns together.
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
    ''' Returns at once while ClickFlag is 1. Otherwise it adds one to KeepFlag and calls
    ''' AnalyzeCheckBoxes.
    ''' </summary>
    Sub chkKeep1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKeep1.Click
        Dim Dice1Value As Integer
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
        ' KeepFlag grows on every handled click, whether that click checked or unchecked the box.
        KeepFlag += 1
        AnalyzeCheckBoxes()
    End Sub

    ''' <summary>
    ''' Same pattern as chkKeep1_Click, for the second keep box.
    ''' </summary>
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

    ''' <summary>
    ''' Same pattern as chkKeep1_Click, for the third keep box.
    ''' </summary>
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

    ''' <summary>
    ''' Same pattern as chkKeep1_Click, for the fourth keep box.
    ''' </summary>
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

    ''' <summary>
    ''' Same pattern as chkKeep1_Click, for the fifth keep box.
    ''' </summary>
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
    ''' Unchecks the six player-count menu items so another one can be marked.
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
    ''' Resets everything shown for the current set of players. The game number in G is left as it
    ''' is and only shown again.
    ''' </summary>
    Sub ClearScores()

        lblGame.Text = G
        lblWinner.ForeColor = Color.Green

        ' ResetTurn runs before ClearTable, so the table is cleared after the turn state has been
        ' reset.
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

        ' Every rank starts at 1, so all players are level until ranks are worked out again. Hand
        ' would count this state as a tie.
        S1 = 0
        W1 = 0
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

        ' This runs after ClearTable has set Y1 to Y6 to 1, so ClearScores leaves them at 0.
        Y1 = 0 : Y2 = 0 : Y3 = 0 : Y4 = 0 : Y5 = 0 : Y6 = 0

    End Sub

    ''' <summary>
    ''' Blanks every scoring cell, subtotal, bonus and total for all six columns. Because CheckN
    ''' enables a button wherever the row label is empty, a cleared table makes every row selectable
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

        ' Hand1 to Hand6 are zeroed. EndGame compares them with 15, so no game can end straight
        ' after a clear.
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
    ''' Turns a face and its count into DiceScore as face times count. Example: (5, 4) gives 20 and
    ''' sets Dice5 to 5. A face outside 1 to 6 leaves DiceScore and the dice fields unchanged, but
    ''' btnKeep is still enabled.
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
    ''' Makes each keep box enabled exactly when it is unchecked. The first pass locks checked
    ''' boxes; the second unlocks unchecked ones.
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

        ' Once the first pass is done, a box that is disabled and unchecked must have been
        ' disabled before this call, so it is re-enabled here.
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
    ''' Calls Winner when the highest seat label showing its number has a Hand counter of 15, which
    ''' matches the fifteen rows CheckN tests. Example: with four seats, Label228 shows "4" and
    ''' Label227 is empty, so only Hand4 = 15 triggers Winner. The empty-label checks keep lower
    ''' seats from ending the game early.
    ''' </summary>
    Sub EndGame()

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

    ''' <summary>
    ''' Counts the players at rank 1 and, if there is more than one, reports a tie. It then copies
    ''' each ranked player's score and name into the slot for that rank: Hand1 and Hname1 for rank
    ''' 1, and so on.
    ''' </summary>
    Public Sub Hand()
        Tie = 0
        If R1 = 1 Then Tie = Tie + 1
        If R2 = 1 Then Tie = Tie + 1
        If R3 = 1 Then Tie = Tie + 1
        If R4 = 1 Then Tie = Tie + 1
        If R5 = 1 Then Tie = Tie + 1
        If R6 = 1 Then Tie = Tie + 1
        ' Tie is rebuilt from 0 on every call. A single player at rank 1 leaves lblWinner
        ' untouched.
        If Tie > 1 Then
            lblWinner.ForeColor = Color.Red
            lblWinner.Text = "Tied Game."
        End If

        ' The checks run from player 1 to player 6, so when ranks are shared the later player wins
        ' the slot. Example: if R1 and R3 are both 1, Hand1 ends as S3 and Hname1 as lblPlayer3's
        ' text.
        If R1 = 1 Then
            Hand1 = S1
            Hname1 = lblPlayer1.Text
        End If
        If R2 = 1 Then
            Hand1 = S2
            Hname1 = lblPlayer2.Text
        End If
        If R3 = 1 Then
            Hand1 = S3
            Hname1 = lblPlayer3.Text
        End If
        If R4 = 1 Then
            Hand1 = S4
            Hname1 = lblPlayer4.Text
        End If
        If R5 = 1 Then
            Hand1 = S5
            Hname1 = lblPlayer5.Text
        End If
        If R6 = 1 Then
            Hand1 = S6
            Hname1 = lblPlayer6.Text
        End If

        If R1 = 2 Then
            Hand2 = S1
            Hname2 = lblPlayer1.Text
        End If
        If R2 = 2 Then
            Hand2 = S2
            Hname2 = lblPlayer2.Text
        End If
        If R3 = 2 Then
            Hand2 = S3
            Hname2 = lblPlayer3.Text
        End If
        If R4 = 2 Then
            Hand2 = S4
            Hname2 = lblPlayer4.Text
        End If
        If R5 = 2 Then
            Hand2 = S5
            Hname2 = lblPlayer5.Text
        End If
        If R6 = 2 Then
            Hand2 = S6
            Hname2 = lblPlayer6.Text
        End If

        If R1 = 3 Then
            Hand3 = S1
            Hname3 = lblPlayer1.Text
        End If
        If R2 = 3 Then
            Hand3 = S2
            Hname3 = lblPlayer2.Text
        End If
        If R3 = 3 Then
            Hand3 = S3
            Hname3 = lblPlayer3.Text
        End If
        If R4 = 3 Then
            Hand3 = S4
            Hname3 = lblPlayer4.Text
        End If
        If R5 = 3 Then
            Hand3 = S5
            Hname3 = lblPlayer5.Text
        End If
        If R6 = 3 Then
            Hand3 = S6
            Hname3 = lblPlayer6.Text
        End If

        If R1 = 4 Then
            Hand4 = S1
            Hname4 = lblPlayer1.Text
        End If
        If R2 = 4 Then
            Hand4 = S2
            Hname4 = lblPlayer2.Text
        End If
        If R3 = 4 Then
            Hand4 = S3
            Hname4 = lblPlayer3.Text
        End If
        If R4 = 4 Then
            Hand4 = S4
            Hname4 = lblPlayer4.Text
        End If
        If R5 = 4 Then
            Hand4 = S5
            Hname4 = lblPlayer5.Text
        End If
        If R6 = 4 Then
            Hand4 = S6
            Hname4 = lblPlayer6.Text
        End If

        If R1 = 5 Then
            Hand5 = S1
            Hname5 = lblPlayer1.Text
        End If
        If R2 = 5 Then
            Hand5 = S2
            Hname5 = lblPlayer2.Text
        End If
        If R3 = 5 Then
            Hand5 = S3
            Hname5 = lblPlayer3.Text
        End If
        If R4 = 5 Then
            Hand5 = S4
            Hname5 = lblPlayer4.Text
        End If
        If R5 = 5 Then
            Hand5 = S5
            Hname5 = lblPlayer5.Text
        End If
        If R6 = 5 Then
            Hand5 = S6
            Hname5 = lblPlayer6.Text
        End If

        If R1 = 6 Then
            Hand6 = S1
            Hname6 = lblPlayer1.Text
        End If
        If R2 = 6 Then
            Hand6 = S2
            Hname6 = lblPlayer2.Text
        End If
        If R3 = 6 Then
            Hand6 = S3
            Hname6 = lblPlayer3.Text
        End If
        If R4 = 6 Then
            Hand6 = S4
            Hname6 = lblPlayer4.Text
        End If
        If R5 = 6 Then
            Hand6 = S5
            Hname6 = lblPlayer5.Text
        End If
        If R6 = 6 Then
            Hand6 = S6
            Hname6 = lblPlayer6.Text
        End If
    End Sub

    ''' <summary>
    ''' Moves CurrentTurn to the next seat and wraps after PlayerNumber. Example: with PlayerNumber
    ''' 4, turn 4 becomes 1 and turn 2 becomes 3.
    ''' </summary>
    Public Sub IncrementPlayer()
        If CurrentTurn = PlayerNumber Then
            CurrentTurn = 1
        Else
            CurrentTurn = CurrentTurn + 1
        End If

        ' Only values 1 to 6 activate a player, and any other value activates nobody.
        Select Case CurrentTurn
            Case 1
                ActivatePlayer(1)
            Case 2
                ActivatePlayer(2)
            Case 3
                ActivatePlayer(3)
            Case 4
                ActivatePlayer(4)
            Case 5
                ActivatePlayer(5)
            Case 6
                ActivatePlayer(6)
        End Select
    End Sub

    ''' <summary>
    ''' Moves to the next seat in the same way as IncrementPlayer, then skips seats whose Out flag
    ''' is 1.
    ''' </summary>
    Public Sub IncrementPlayerTie()
        If CurrentTurn = PlayerNumber Then
            CurrentTurn = 1
        Else
            CurrentTurn = CurrentTurn + 1
        End If

        ' Each test sees the value left by the one before it, so skips cascade forward. Example:
        ' starting at 1 with Out2 and Out3 set, the turn goes 2, then 3, then 4.
        If CurrentTurn = 1 And Out1 = 1 Then CurrentTurn = 2
        If CurrentTurn = 2 And Out2 = 1 Then CurrentTurn = 3
        If CurrentTurn = 3 And Out3 = 1 Then CurrentTurn = 4
        If CurrentTurn = 4 And Out4 = 1 Then CurrentTurn = 5
        If CurrentTurn = 5 And Out5 = 1 Then CurrentTurn = 6
        ' When the cascade lands on seat 6 and that seat is out, the turn wraps to 1 if seat 1 is
        ' in. Otherwise it goes to the seat just after the longest run of out seats starting at 1,
        ' up to seat 5.
        If CurrentTurn = 6 And Out6 = 1 Then
            If Out1 = 0 Then CurrentTurn = 1
            If Out1 = 1 Then CurrentTurn = 2
            If Out1 = 1 And Out2 = 1 Then CurrentTurn = 3
            If Out1 = 1 And Out2 = 1 And Out3 = 1 Then CurrentTurn = 4
            If Out1 = 1 And Out2 = 1 And Out3 = 1 And Out4 = 1 Then CurrentTurn = 5
        End If

        Select Case CurrentTurn
            Case 1
                ActivatePlayer(1)
            Case 2
                ActivatePlayer(2)
            Case 3
                ActivatePlayer(3)
            Case 4
                ActivatePlayer(4)
            Case 5
                ActivatePlayer(5)
            Case 6
                ActivatePlayer(6)
        End Select
    End Sub

    ''' <summary>
    ''' ClickFlag stays 1 while the keep boxes are reset. The keep handlers exit at once while it is
    ''' 1, so these changes are not counted in KeepFlag. The red dice go back to their blank image
    ''' together with the black ones.
    ''' </summary>
    Private Sub InitImages()
        ClickFlag = 1
        ' Emptying DiceRolled and setting DiceCount to 0 means CheckForDuplicates finds nothing
        ' until the next roll fills them.
        DiceMatched = 0
        DiceRolled = ""
        DiceCount = 0
        imgDice1.Image = My.Resources.Dice0
        imgDice2.Image = My.Resources.Dice0
        imgDice3.Image = My.Resources.Dice0
        imgDice4.Image = My.Resources.Dice0
        imgDice5.Image = My.Resources.Dice0
        imgDice1Red.Image = My.Resources.Dice0red
        imgDice2Red.Image = My.Resources.Dice0red
        imgDice3Red.Image = My.Resources.Dice0red
        imgDice4Red.Image = My.Resources.Dice0red
        imgDice5Red.Image = My.Resources.Dice0red
        chkKeep1.Checked = False
        chkKeep2.Checked = False
        chkKeep3.Checked = False
        chkKeep4.Checked = False
        chkKeep5.Checked = False
        chkKeep1.Enabled = True
        chkKeep2.Enabled = True
        chkKeep3.Enabled = True
        chkKeep4.Enabled = True
        chkKeep5.Enabled = True
        ClickFlag = 0
    End Sub

    ''' <summary>
    ''' KEEP ALL: keeps all ten dice by checking and locking the five keep boxes. Setting Checked
    ''' from code raises no Click, so AnalyzeCheckBoxes is called here. The dice and Joker are left
    ''' as they are, and a second call in the same turn changes nothing more.
    ''' </summary>
    Sub Keep()
        chkKeep1.Checked = True
        chkKeep2.Checked = True
        chkKeep3.Checked = True
        chkKeep4.Checked = True
        chkKeep5.Checked = True
        chkKeep1.Enabled = False
        chkKeep2.Enabled = False
        chkKeep3.Enabled = False
        chkKeep4.Enabled = False
        chkKeep5.Enabled = False
        AnalyzeCheckBoxes()
    End Sub

    ''' <summary>
    ''' Scores the "n of kind" rows: the sum of all ten dice when at least n matched pairs (black
    ''' die k equal to red die k+5) show the same face, otherwise 0. For example, pairs of 4, 4, 4
    ''' and 2 give Kind(3) the sum of the dice and Kind(4) 0. It only reads the dice, so it can be
    ''' called twice.
    ''' </summary>
    Function Kind(ByVal n As Integer) As Integer
        Dim face, count As Integer
        For face = 1 To 6
            count = 0
            If Dice1 = face And Dice6 = face Then count = count + 1
            If Dice2 = face And Dice7 = face Then count = count + 1
            If Dice3 = face And Dice8 = face Then count = count + 1
            If Dice4 = face And Dice9 = face Then count = count + 1
            If Dice5 = face And Dice10 = face Then count = count + 1
            If count >= n Then
                Return Dice1 + Dice2 + Dice3 + Dice4 + Dice5 + Dice6 + Dice7 + Dice8 + Dice9 + Dice10
            End If
        Next
        Return 0
    End Function

    ''' <summary>
    ''' Starts the next game, keeping the player count and the settings chosen before the first
    ''' game.
    ''' </summary>
    Public Sub NewGame()
        G = G + 1
        lblGame.Text = G
        ' From the second game on, the player-count menus and the Thousand and Hundred menus are
        ' locked, so the settings cannot change mid-series.
        If G > 1 Then
            ThousandMenu.Enabled = False
            HundredMenu.Enabled = False
            OneMenu.Enabled = False
            TwoMenu.Enabled = False
            ThreeMenu.Enabled = False
            FourMenu.Enabled = False
            FiveMenu.Enabled = False
            SixMenu.Enabled = False
        End If
        ClearScores()
        ' The running sums that TotalScore adds to start again at 0 for every player.
        Score11 = 0 : Score12 = 0
        Score21 = 0 : Score22 = 0
        Score31 = 0 : Score32 = 0
        Score41 = 0 : Score42 = 0
        Score51 = 0 : Score52 = 0
        Score61 = 0 : Score62 = 0
        CurrentTurn = 1
        ' These fields are zeroed so the new game starts outside the final round with no player
        ' marked out and no roll made.
        LastTurn = 0
        Roll = 0
        Tie = 0
        Out1 = 0
        Out2 = 0
        Out3 = 0
        Out4 = 0
        Out5 = 0
        Out6 = 0
        ' ActivatePlayer(1) runs before the final ResetTurn. ResetTurn therefore runs twice in a
        ' new game, once inside ClearScores and once here.
        ActivatePlayer(1)
        ResetTurn()
    End Sub

End Class

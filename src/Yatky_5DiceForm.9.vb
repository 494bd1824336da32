' Drives a dice game form for up to six players, each owning one column of score labels numbered 1
' to 6 in their names. A roll is held as digit characters in DiceRolled, and CheckForDuplicates
' scans it. Any face seen three or more times goes to ComputeDiceScore, which stores DiceScore and
' enables btnKeep. CheckHand enables the scoring buttons of rows still empty in the active column,
' and IncrementPlayer or IncrementPlayerTie moves CurrentTurn on and calls ActivatePlayer. Hand
' turns the ranks R1–R6 and scores S1–S6 into rank-ordered Hand and Hname fields, and EndGame
' reads them to decide when Winner runs, while InitImages holds ClickFlag at 1 during its resets
' so the chkKeep Click handlers return at once.
Partial Public Class Yatky_5DiceForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enables the scoring button of each row that is still empty in column 5. The same btn1–btn6
    ''' and Button1–Button9 serve every player, and each column's Check routine decides which of
    ''' them to offer. A row that already holds text leaves its button in whatever state it had, so
    ''' this routine never disables anything.
    ''' </summary>
    Public Sub Check5()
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
    ''' Works like Check5 but reads column 6. For example, if lbl6_house holds a score and
    ''' lbl6_chance is empty, Button8 is enabled and Button5 is left as it was.
    ''' </summary>
    Public Sub Check6()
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
    ''' Looks for a face shown at least three times in DiceRolled. Each of its first DiceCount
    ''' characters must be a digit, because CInt(Mid(...)) converts them one at a time.
    ''' </summary>
    Public Sub CheckForDuplicates()
        Dim MatchCount As Integer
        Dim MatchedDice As Integer
        Dim CurrentDice As Integer
        Dim FirstDice As Integer
        Dim i As Integer
        Dim j As Integer

        ' Each die i is compared only with the dice after it, so the first occurrence of a face
        ' sees that face's full count and later occurrences see fewer. The outer loop stops at the
        ' first i whose count reaches 3.
        For i = 1 To DiceCount
            ' The count starts at 1 to include die i itself, so a face with no later copy ends at
            ' 1.
            MatchCount = 1
            FirstDice = CInt(Mid(DiceRolled, i, 1))
            For j = i + 1 To DiceCount
                CurrentDice = CInt(Mid(DiceRolled, j, 1))
                If CurrentDice = FirstDice Then
                    ' MatchedDice is written only on a match, so it holds the face of the most
                    ' recent die that found a copy.
                    MatchedDice = FirstDice
                    MatchCount = MatchCount + 1
                End If
            Next
            ' Example with DiceRolled "25242" and DiceCount 5: at i = 1 the face 2 matches
            ' positions 3 and 5. MatchCount reaches 3, and the loop exits with MatchedDice at 2.
            If MatchCount >= 3 Then Exit For
        Next

        ' If no face reached three, MatchCount is left from the last pass, where the inner loop is
        ' empty and the count is 1, so nothing is scored. With DiceCount 0 the loop never runs and
        ' MatchCount stays 0. For "25242" this calls ComputeDiceScore(2, 3).
        If MatchCount >= 3 Then ComputeDiceScore(MatchedDice, MatchCount)
    End Sub

    ''' <summary>
    ''' Calls the column check of each enabled player label. No check disables anything, so when
    ''' several labels are enabled, the enabled buttons are the union of the empty rows across their
    ''' columns.
    ''' </summary>
    Public Sub CheckHand()
        If lblPlayer1.Enabled Then Check1()
        If lblPlayer2.Enabled Then Check2()
        If lblPlayer3.Enabled Then Check3()
        If lblPlayer4.Enabled Then Check4()
        If lblPlayer5.Enabled Then Check5()
        If lblPlayer6.Enabled Then Check6()
    End Sub

'Event Procedures

    Public Sub chkKeep1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkKeep1.Click
        Dim DiceValue As Integer
        ' While ClickFlag is 1 the handler returns at once. Box changes made by InitImages
        ' therefore neither count as a keep nor run AnalyzeCheckBoxes.
        If ClickFlag = 1 Then Exit Sub

        Select Case DiceValue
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

        ' KeepFlag rises on every Click. A check box raises Click both when it is ticked and when
        ' it is unticked, so this counts clicks rather than boxes currently checked.
        KeepFlag = KeepFlag + 1
        ' AnalyzeCheckBoxes runs after the increment, so it sees KeepFlag already updated for this
        ' click.
        AnalyzeCheckBoxes()
    End Sub

    Public Sub chkKeep2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkKeep2.Click
        Dim DiceValue As Integer
        ' Uses the same guard as chkKeep1, so changes made while ClickFlag is 1 are ignored.
        If ClickFlag = 1 Then Exit Sub

        Select Case DiceValue 'Dice 2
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

        ' Counts the click before calling AnalyzeCheckBoxes, in the same order as the other keep
        ' handlers.
        KeepFlag = KeepFlag + 1
        AnalyzeCheckBoxes()
    End Sub

    Public Sub chkKeep3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkKeep3.Click
        Dim DiceValue As Integer
        ' Returns at once while ClickFlag is 1, like the other keep handlers.
        If ClickFlag = 1 Then Exit Sub

        Select Case DiceValue 'Dice 3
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

        ' A click on die 3 adds to the same shared KeepFlag as clicks on any other die.
        KeepFlag = KeepFlag + 1
        AnalyzeCheckBoxes()
    End Sub

    Public Sub chkKeep4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkKeep4.Click
        Dim DiceValue As Integer
        ' Returns at once while ClickFlag is 1, like the other keep handlers.
        If ClickFlag = 1 Then Exit Sub

        Select Case DiceValue 'Dice 4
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

        KeepFlag = KeepFlag + 1
        AnalyzeCheckBoxes()
    End Sub

    Public Sub chkKeep5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkKeep5.Click
        Dim DiceValue As Integer
        ' Returns at once while ClickFlag is 1, like the other keep handlers.
        If ClickFlag = 1 Then Exit Sub

        Select Case DiceValue 'Dice 5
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

        ' Counts the click on die 5 in the shared KeepFlag before AnalyzeCheckBoxes runs.
        KeepFlag = KeepFlag + 1
        AnalyzeCheckBoxes()
    End Sub

    ''' <summary>
    ''' Unticks all six menu items OneMenu–SixMenu and leaves their Enabled state alone.
    ''' </summary>
    Public Sub ClearPlayerCheckmarks()
        OneMenu.Checked = False
        TwoMenu.Checked = False
        ThreeMenu.Checked = False
        FourMenu.Checked = False
        FiveMenu.Checked = False
        SixMenu.Checked = False
    End Sub

    ''' <summary>
    ''' Resets everything for a fresh game: the game number shown, the turn, the score table, and
    ''' each player's score, W value and rank. It also clears the rank-ordered Hand and Hname
    ''' fields.
    ''' </summary>
    Public Sub ClearScores()
        lblGame.Text = CStr(G)
        ' lblWinner goes back to green because Hand turns it red when it reports a tie.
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
        ' Every rank is set to 1, so right after this reset all six players count as tied for
        ' first. Hand would show "Tied Game." if it ran before the ranks are set again.
        S1 = 0
        W1 = 0
        R1 = 1
        lblRank1.Text = CStr(R1)
        S2 = 0
        W2 = 0
        R2 = 1
        lblRank2.Text = CStr(R2)
        S3 = 0
        W3 = 0
        R3 = 1
        lblRank3.Text = CStr(R3)
        S4 = 0
        W4 = 0
        R4 = 1
        lblRank4.Text = CStr(R4)
        S5 = 0
        W5 = 0
        R5 = 1
        lblRank5.Text = CStr(R5)
        S6 = 0
        W6 = 0
        R6 = 1
        lblRank6.Text = CStr(R6)
        ClearTable()
        ' ClearTable also zeroes the Hand and Y fields, but the Hname names are cleared only here.
        Y1 = 0
        Y2 = 0
        Y3 = 0
        Y4 = 0
        Y5 = 0
        Y6 = 0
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
    End Sub

    ''' <summary>
    ''' Blanks every cell of the six-column score table, including the score1, bonus, score2 and
    ''' total rows. It also zeroes the per-player Hand and Y fields and Joker. Check1–Check6 treat
    ''' an empty label as an open row, so this reopens every scoring row for every player.
    ''' </summary>
    Public Sub ClearTable()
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
        Hand1 = 0
        Hand2 = 0
        Hand3 = 0
        Hand4 = 0
        Hand5 = 0
        Hand6 = 0
        Y1 = 0
        Y2 = 0
        Y3 = 0
        Y4 = 0
        Y5 = 0
        Y6 = 0
        ' Joker is a single shared field, so one reset covers the whole table.
        Joker = 0
    End Sub

    ''' <summary>
    ''' Stores face × count in DiceScore: (1, 4) gives 4, (2, 3) gives 6, and (6, 5) gives 30. The
    ''' matching per-face field, Dice1 for face 1 through Dice6 for face 6, is set to that face's
    ''' value.
    ''' </summary>
    Public Sub ComputeDiceScore(ByVal dice_number As Integer, ByVal dice_count As Integer)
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
        ' btnKeep is enabled for any dice_number. A value outside 1–6 leaves DiceScore unchanged
        ' but still enables the button.
        btnKeep.Enabled = True
    End Sub

    ''' <summary>
    ''' Leaves each keep box enabled exactly when it is unchecked. The first pass locks checked
    ''' boxes, and the second unlocks unchecked boxes that were locked before.
    ''' </summary>
    Public Sub DisableCheckedBoxes()
        If chkKeep1.Checked Then chkKeep1.Enabled = False
        If chkKeep2.Checked Then chkKeep2.Enabled = False
        If chkKeep3.Checked Then chkKeep3.Enabled = False
        If chkKeep4.Checked Then chkKeep4.Enabled = False
        If chkKeep5.Checked Then chkKeep5.Enabled = False

        ' A box that is disabled and unchecked is enabled again here, whatever disabled it, so no
        ' unchecked die stays locked.
        If Not chkKeep1.Enabled Then
            If Not chkKeep1.Checked Then chkKeep1.Enabled = True
        End If
        If Not chkKeep2.Enabled Then
            If Not chkKeep2.Checked Then chkKeep2.Enabled = True
        End If
        If Not chkKeep3.Enabled Then
            If Not chkKeep3.Checked Then chkKeep3.Enabled = True
        End If
        If Not chkKeep4.Enabled Then
            If Not chkKeep4.Checked Then chkKeep4.Enabled = True
        End If
        If Not chkKeep5.Enabled Then
            If Not chkKeep5.Checked Then chkKeep5.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Tests Label204 and Label227–Label231 for the digits 6 down to 1. Winner is called when the
    ''' Hand field with the same number equals 15. Each line after the first also needs the label
    ''' tested on the line above to be empty, so Label227 holding "5" counts only while Label204 is
    ''' blank.
    ''' </summary>
    Public Sub EndGame()
        ' VB's And evaluates both sides, so every label and Hand value on a line is read.
        ' Conditions on different lines are not exclusive, so Winner can be called more than once
        ' in one pass.
        If Label204.Text = "6" And Hand6 = 15 Then Winner()
        If Label227.Text = "5" And Label204.Text = "" And Hand5 = 15 Then Winner()
        If Label228.Text = "4" And Label227.Text = "" And Hand4 = 15 Then Winner()
        If Label229.Text = "3" And Label228.Text = "" And Hand3 = 15 Then Winner()
        If Label230.Text = "2" And Label229.Text = "" And Hand2 = 15 Then Winner()
        If Label231.Text = "1" And Label230.Text = "" And Hand1 = 15 Then Winner()
    End Sub

    ''' <summary>
    ''' Counts the players ranked 1 into Tie and, when there is more than one, shows "Tied Game." in
    ''' red; otherwise lblWinner is not touched. Scores and names are then copied into slots by
    ''' rank: Hand1/Hname1 take the player with rank 1, Hand2/Hname2 rank 2, and so on up to 6.
    ''' </summary>
    Public Sub Hand()
        Tie = 0
        If R1 = 1 Then Tie = Tie + 1
        If R2 = 1 Then Tie = Tie + 1
        If R3 = 1 Then Tie = Tie + 1
        If R4 = 1 Then Tie = Tie + 1
        If R5 = 1 Then Tie = Tie + 1
        If R6 = 1 Then Tie = Tie + 1
        If Tie > 1 Then
            lblWinner.ForeColor = Color.Red
            lblWinner.Text = "Tied Game."
        End If

        ' Example: with R1 = 2, R2 = 1 and R3 = 3, Hand1 gets S2 and player 2's name, Hand2 gets
        ' S1, and Hand3 gets S3. When two players share a rank, the higher player number
        ' overwrites the lower one in that slot.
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

        ' A slot whose rank no player holds keeps its previous values, because nothing here clears
        ' it. ClearScores zeroes these slots between games.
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
    ''' Advances CurrentTurn around the PlayerNumber seats and activates that player; with
    ''' PlayerNumber 3, turns go 1, 2, 3, 1.
    ''' </summary>
    Public Sub IncrementPlayer()
        If CurrentTurn = PlayerNumber Then
            CurrentTurn = 1
        Else
            CurrentTurn = CurrentTurn + 1
        End If

        ' Only values 1 to 6 activate anyone, and ActivatePlayer always gets the same number as
        ' CurrentTurn.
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
    ''' Advances the turn the way IncrementPlayer does, then skips players whose Out flag is 1.
    ''' </summary>
    Public Sub IncrementPlayerTie()
        If CurrentTurn = PlayerNumber Then
            CurrentTurn = 1
        Else
            CurrentTurn = CurrentTurn + 1
        End If

        ' The tests run in rising order, and each one sees the value left by the line above, so a
        ' run of out players is skipped in one pass. With CurrentTurn 2, Out2 = 1 and Out3 = 1,
        ' the turn goes 2 → 3 → 4.
        If CurrentTurn = 1 And Out1 = 1 Then CurrentTurn = 2
        If CurrentTurn = 2 And Out2 = 1 Then CurrentTurn = 3
        If CurrentTurn = 3 And Out3 = 1 Then CurrentTurn = 4
        If CurrentTurn = 4 And Out4 = 1 Then CurrentTurn = 5
        If CurrentTurn = 5 And Out5 = 1 Then CurrentTurn = 6
        ' When the skip lands on player 6 and Out6 is 1, the turn wraps to the lowest of players
        ' 1–4 not marked out, or to 5 when players 1–4 are all out.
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
    ''' Clears the dice for a new roll. With DiceRolled empty and DiceCount 0, CheckForDuplicates
    ''' finds nothing until new dice are recorded. Every die shows the Dice0 image, and all keep
    ''' boxes are unticked and enabled.
    ''' </summary>
    Private Sub InitImages()
        ' ClickFlag stays 1 until the last box change, so the chkKeep Click handlers return at
        ' once for everything in between. It goes back to 0 at the end so user clicks count again.
        ClickFlag = 1
        DiceMatched = 0
        DiceRolled = ""
        DiceCount = 0
        imgDice1.Image = My.Resources.Dice0
        imgDice2.Image = My.Resources.Dice0
        imgDice3.Image = My.Resources.Dice0
        imgDice4.Image = My.Resources.Dice0
        imgDice5.Image = My.Resources.Dice0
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
    ''' KEEP ALL: every die is kept as it lies and its box is locked. Setting Checked from code
    ''' raises no Click, so AnalyzeCheckBoxes is called here to end the rolling. The dice and Joker
    ''' are left as they are, because the scoring buttons still read them.
    ''' </summary>
    Public Sub Keep()
        chkKeep1.Checked = True
        chkKeep1.Enabled = False
        chkKeep2.Checked = True
        chkKeep2.Enabled = False
        chkKeep3.Checked = True
        chkKeep3.Enabled = False
        chkKeep4.Checked = True
        chkKeep4.Enabled = False
        chkKeep5.Checked = True
        chkKeep5.Enabled = False
        AnalyzeCheckBoxes()
    End Sub

    ''' <summary>
    ''' Counts the game in G, resets the board through ClearScores, puts player 1 on turn, and
    ''' zeroes the end-of-game and running-sum fields.
    ''' </summary>
    Public Sub NewGame()
        G = G + 1
        ' From the second game on, ThousandMenu, HundredMenu and OneMenu–SixMenu are disabled, so
        ' they cannot be used once a second game starts.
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
        ' ClearScores also shows the new game number in lblGame.
        ClearScores()
        ' CurrentTurn is set to match the player that ActivatePlayer(1) activates, so
        ' IncrementPlayer next advances from 1.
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
        ' TotalScore adds to these running sums, so every player starts the new game at 0.
        Score11 = 0
        Score12 = 0
        Score21 = 0
        Score22 = 0
        Score31 = 0
        Score32 = 0
        Score41 = 0
        Score42 = 0
        Score51 = 0
        Score52 = 0
        Score61 = 0
        Score62 = 0
        ActivatePlayer(1)
        ' ResetTurn also runs inside ClearScores; this second call comes after ActivatePlayer(1),
        ' with player 1 now on turn.
        ResetTurn()
    End Sub

End Class

' Manages the bookkeeping around each dice turn on this form: it opens the score buttons for empty
' cells, finds three or more equal dice in DiceRolled, handles the keep check boxes, discards a
' white and red die pair, clears the table and scores, fills ranked high-score slots and passes
' the turn. All state lives in shared form fields. CheckForDuplicates reads DiceRolled and
' DiceCount and hands a face and a count to ComputeDiceScore, which sets DiceScore and enables
' btnKeep. Each white-die handler zeroes one die pair, locks all six white dice and btnKeep, and
' calls CheckHand to open the active player's unfilled rows. An empty label text marks an unfilled
' cell everywhere here, so ClearTable reopens every row for every player. ClickFlag gates the
' keep-box handlers while InitImages resets the boxes, and CurrentTurn with PlayerNumber drives
' the rotation through ActivatePlayer.
Partial Public Class Yatky_12DiceForm
    Inherits System.Windows.Forms.Form

#Region "Check Forms"

    ''' <summary>
    ''' Enables each score button whose cell in column 1 is still empty; it only ever sets Enabled
    ''' to True, so any button it should leave closed must already be disabled before the call.
    ''' </summary>
    Private Sub Check1()
        ' The six upper rows map lbl1_1 to lbl1_6 onto btn1 to btn6, one face value per row.
        If lbl1_1.Text = "" Then btn1.Enabled = True
        If lbl1_2.Text = "" Then btn2.Enabled = True
        If lbl1_3.Text = "" Then btn3.Enabled = True
        If lbl1_4.Text = "" Then btn4.Enabled = True
        If lbl1_5.Text = "" Then btn5.Enabled = True
        If lbl1_6.Text = "" Then btn6.Enabled = True

        ' The nine lower rows map 1pair, 2pairs, 3kind, 4kind, house, sstraight, straight, chance
        ' and yatky onto Button1 to Button9 in that order.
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
    ''' Same as Check1, but reads column 2 (the lbl2_ labels) and drives the same shared btn1 to
    ''' btn6 and Button1 to Button9.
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

    ''' <summary>
    ''' Same as Check1, but reads column 3 (the lbl3_ labels) and drives the same shared buttons.
    ''' </summary>
    Public Sub Check3()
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
    ''' Same as Check1, but reads column 4 (the lbl4_ labels) and drives the same shared buttons.
    ''' </summary>
    Public Sub Check4()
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
    ''' Same as Check1, but reads column 5 (the lbl5_ labels) and drives the same shared buttons.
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
    ''' Same as Check1, but reads column 6 (the lbl6_ labels) and drives the same shared buttons.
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
    ''' Scans DiceRolled one character per die, from position 1 to DiceCount, and finds the first
    ''' face that occurs at least three times from its own position onward. It then passes that face
    ''' and its count to ComputeDiceScore. Example: DiceRolled "253525" with DiceCount 6 gives the
    ''' face 2 only two copies, so the scan moves on; the face 5 at position 2 matches at positions
    ''' 4 and 6, so X is 3 and the call is ComputeDiceScore(5, 3).
    ''' </summary>
    Public Sub CheckForDuplicates()
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim X As Integer
        ' Test keeps the face of the latest match; when the scan stops with X at 3 or more, it
        ' equals the current Dice1.
        Dim Test As Integer = 0
        Dim Dice1 As Integer
        ' When DiceCount is 0 the loop never runs and X stays 0, so nothing is scored.
        For k = 1 To DiceCount
            ' X counts the die at position k itself plus every equal die after it, and it restarts
            ' at 1 for each k.
            X = 1
            ' This local Dice1 shadows the form's Dice1 field, so the scan never changes the
            ' field. Mid returns a one-character string, and it is converted to Integer here.
            Dice1 = Mid(DiceRolled, k, 1)
            ' Only later positions are compared, so each die is counted once for the first
            ' position that holds its face.
            For j = (k + 1) To DiceCount
                i = Mid(DiceRolled, j, 1)
                If i = Dice1 Then
                    Test = Dice1
                    X = X + 1
                End If
            Next
            ' Stops at the first face with three or more copies, so later faces are never counted,
            ' even if they occur more often.
            If X >= 3 Then Exit For
        Next
        ' If the loop runs to its end, X holds the count for the last position, which is 1 because
        ' its inner loop is empty, so ComputeDiceScore is not called.
        If X >= 3 Then ComputeDiceScore(Test, X)
    End Sub

    ''' <summary>
    ''' Opens the score buttons for every player whose name label is enabled. If more than one label
    ''' is enabled, a button opens when its row is empty in any of those columns.
    ''' </summary>
    Public Sub CheckHand()
        If lblPlayer1.Enabled = True Then Check1()
        If lblPlayer2.Enabled = True Then Check2()
        If lblPlayer3.Enabled = True Then Check3()
        If lblPlayer4.Enabled = True Then Check4()
        If lblPlayer5.Enabled = True Then Check5()
        If lblPlayer6.Enabled = True Then Check6()
    End Sub
#End Region

#Region "Check Boxes"

    ''' <summary>
    ''' Each click that passes the ClickFlag check adds 1 to KeepFlag and re-runs AnalyzeCheckBoxes,
    ''' whether the click checks or unchecks the box.
    ''' </summary>
    Public Sub chkKeep1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKeep1.Click
        Dim i As Integer
        ' InitImages holds ClickFlag at 1 while it resets the boxes, so a click in that window
        ' counts no keep and skips AnalyzeCheckBoxes.
        If ClickFlag = 1 Then Exit Sub
        Select Case i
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
            Case 6
                imgDice1.Image = My.Resources.Dice6
                Dice1 = 6
        End Select
        ' KeepFlag is shared by all six keep boxes, so it counts clicks across the boxes rather
        ' than per die.
        KeepFlag = KeepFlag + 1
        AnalyzeCheckBoxes()
    End Sub

    ''' <summary>
    ''' Same flow as chkKeep1_Click, for chkKeep2, imgDice2 and Dice2.
    ''' </summary>
    Public Sub chkKeep2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKeep2.Click
        Dim i As Integer
        If ClickFlag = 1 Then Exit Sub
        Select Case i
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
            Case 6
                imgDice2.Image = My.Resources.Dice6
                Dice2 = 6
        End Select
        KeepFlag = KeepFlag + 1
        AnalyzeCheckBoxes()
    End Sub

    ''' <summary>
    ''' Same flow as chkKeep1_Click, for chkKeep3, imgDice3 and Dice3.
    ''' </summary>
    Public Sub chkKeep3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKeep3.Click
        Dim i As Integer
        If ClickFlag = 1 Then Exit Sub
        Select Case i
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
            Case 6
                imgDice3.Image = My.Resources.Dice6
                Dice3 = 6
        End Select
        KeepFlag = KeepFlag + 1
        AnalyzeCheckBoxes()
    End Sub

    ''' <summary>
    ''' Same flow as chkKeep1_Click, for chkKeep4, imgDice4 and Dice4.
    ''' </summary>
    Public Sub chkKeep4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKeep4.Click
        Dim i As Integer
        If ClickFlag = 1 Then Exit Sub
        Select Case i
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
            Case 6
                imgDice4.Image = My.Resources.Dice6
                Dice4 = 6
        End Select
        KeepFlag = KeepFlag + 1
        AnalyzeCheckBoxes()
    End Sub

    ''' <summary>
    ''' Same flow as chkKeep1_Click, for chkKeep5, imgDice5 and Dice5.
    ''' </summary>
    Public Sub chkKeep5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKeep5.Click
        Dim i As Integer
        If ClickFlag = 1 Then Exit Sub
        Select Case i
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
            Case 6
                imgDice5.Image = My.Resources.Dice6
                Dice5 = 6
        End Select
        KeepFlag = KeepFlag + 1
        AnalyzeCheckBoxes()
    End Sub

    ''' <summary>
    ''' Same flow as chkKeep1_Click, for chkKeep6 and Dice6.
    ''' </summary>
    Public Sub chkKeep6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKeep6.Click
        Dim i As Integer
        If ClickFlag = 1 Then Exit Sub
        Select Case i
            Case 1
                imgDice6.Image = My.Resources.Dice1
                Dice6 = 1
            Case 2
                imgDice5.Image = My.Resources.Dice2
                Dice6 = 2
            Case 3
                imgDice5.Image = My.Resources.Dice3
                Dice6 = 3
            Case 4
                imgDice6.Image = My.Resources.Dice4
                Dice6 = 4
            Case 5
                imgDice6.Image = My.Resources.Dice5
                Dice6 = 5
            Case 6
                imgDice6.Image = My.Resources.Dice6
                Dice6 = 6
        End Select
        KeepFlag = KeepFlag + 1
        AnalyzeCheckBoxes()
    End Sub

    ''' <summary>
    ''' Locks the boxes already kept before a roll and frees every unchecked one, so each box is
    ''' enabled exactly when it is unchecked.
    ''' </summary>
    Sub DisableCheckedBoxes()
        ' First pass: every checked box is locked, so a die kept in an earlier roll cannot be
        ' unkept.
        If chkKeep1.Checked = True Then chkKeep1.Enabled = False
        If chkKeep2.Checked = True Then chkKeep2.Enabled = False
        If chkKeep3.Checked = True Then chkKeep3.Enabled = False
        If chkKeep4.Checked = True Then chkKeep4.Enabled = False
        If chkKeep5.Checked = True Then chkKeep5.Enabled = False
        If chkKeep6.Checked = True Then chkKeep6.Enabled = False
        ' Second pass: a box that is still disabled but unchecked is freed again; a checked box
        ' never passes this test, so the first pass is never undone.
        If chkKeep1.Enabled = False Then
            If chkKeep1.Checked = False Then chkKeep1.Enabled = True
        End If
        If chkKeep2.Enabled = False Then
            If chkKeep2.Checked = False Then chkKeep2.Enabled = True
        End If
        If chkKeep3.Enabled = False Then
            If chkKeep3.Checked = False Then chkKeep3.Enabled = True
        End If
        If chkKeep4.Enabled = False Then
            If chkKeep4.Checked = False Then chkKeep4.Enabled = True
        End If
        If chkKeep5.Enabled = False Then
            If chkKeep5.Checked = False Then chkKeep5.Enabled = True
        End If
        If chkKeep6.Enabled = False Then
            If chkKeep6.Checked = False Then chkKeep6.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' After a full keep, a click on white die k discards the pair k and k+6: neither die counts any
    ''' more, both pictures go back to blank and scoring starts.
    ''' </summary>
    Public Sub imgDice1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgDice1.Click
        Dice1 = 0
        Dice7 = 0
        imgDice1.Image = My.Resources.Dice0
        imgDice1Red.Image = My.Resources.Dice0red
        ' All six white dice are locked after one click, so only one pair can be discarded per
        ' turn.
        imgDice1.Enabled = False
        imgDice2.Enabled = False
        imgDice3.Enabled = False
        imgDice4.Enabled = False
        imgDice5.Enabled = False
        imgDice6.Enabled = False
        ' btnKeep is locked too, so the only way forward is a score button opened by CheckHand.
        btnKeep.Enabled = False
        lblPlayersTurn.Text = "Enter your points."
        lblWinner.Text = "Click button (1-6) or (1-9)."
        ' Runs last, after the pair is zeroed, so the opened score buttons follow the current die
        ' values.
        CheckHand()
    End Sub
    ''' <summary>
    ''' Same as imgDice1_Click, for the pair Dice2 and Dice8 and the images imgDice2 and
    ''' imgDice2Red.
    ''' </summary>
    Public Sub imgDice2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgDice2.Click
        Dice2 = 0
        Dice8 = 0
        imgDice2.Image = My.Resources.Dice0
        imgDice2Red.Image = My.Resources.Dice0red
        imgDice1.Enabled = False
        imgDice2.Enabled = False
        imgDice3.Enabled = False
        imgDice4.Enabled = False
        imgDice5.Enabled = False
        imgDice6.Enabled = False
        btnKeep.Enabled = False
        lblPlayersTurn.Text = "Enter your points."
        lblWinner.Text = "Click button (1-6) or (1-9)."
        CheckHand()
    End Sub
    ''' <summary>
    ''' Same as imgDice1_Click, for the pair Dice3 and Dice9 and the images imgDice3 and
    ''' imgDice3Red.
    ''' </summary>
    Public Sub imgDice3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgDice3.Click
        Dice3 = 0
        Dice9 = 0
        imgDice3.Image = My.Resources.Dice0
        imgDice3Red.Image = My.Resources.Dice0red
        imgDice1.Enabled = False
        imgDice2.Enabled = False
        imgDice3.Enabled = False
        imgDice4.Enabled = False
        imgDice5.Enabled = False
        imgDice6.Enabled = False
        btnKeep.Enabled = False
        lblPlayersTurn.Text = "Enter your points."
        lblWinner.Text = "Click button (1-6) or (1-9)."
        CheckHand()
    End Sub
    ''' <summary>
    ''' Same as imgDice1_Click, for the pair Dice4 and Dice10 and the images imgDice4 and
    ''' imgDice4Red.
    ''' </summary>
    Public Sub imgDice4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgDice4.Click
        Dice4 = 0
        Dice10 = 0
        imgDice4.Image = My.Resources.Dice0
        imgDice4Red.Image = My.Resources.Dice0red
        imgDice1.Enabled = False
        imgDice2.Enabled = False
        imgDice3.Enabled = False
        imgDice4.Enabled = False
        imgDice5.Enabled = False
        imgDice6.Enabled = False
        btnKeep.Enabled = False
        lblPlayersTurn.Text = "Enter your points."
        lblWinner.Text = "Click button (1-6) or (1-9)."
        CheckHand()
    End Sub
    ''' <summary>
    ''' Same as imgDice1_Click, for the pair Dice5 and Dice11 and the images imgDice5 and
    ''' imgDice5Red.
    ''' </summary>
    Public Sub imgDice5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgDice5.Click
        Dice5 = 0
        Dice11 = 0
        imgDice5.Image = My.Resources.Dice0
        imgDice5Red.Image = My.Resources.Dice0red
        imgDice1.Enabled = False
        imgDice2.Enabled = False
        imgDice3.Enabled = False
        imgDice4.Enabled = False
        imgDice5.Enabled = False
        imgDice6.Enabled = False
        btnKeep.Enabled = False
        lblPlayersTurn.Text = "Enter your points."
        lblWinner.Text = "Click button (1-6) or (1-9)."
        CheckHand()
    End Sub
    ''' <summary>
    ''' Same as imgDice1_Click, for the pair Dice6 and Dice12 and the images imgDice6 and
    ''' imgDice6Red.
    ''' </summary>
    Public Sub imgDice6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgDice6.Click
        Dice6 = 0
        Dice12 = 0
        imgDice6.Image = My.Resources.Dice0
        imgDice6Red.Image = My.Resources.Dice0red
        imgDice1.Enabled = False
        imgDice2.Enabled = False
        imgDice3.Enabled = False
        imgDice4.Enabled = False
        imgDice5.Enabled = False
        imgDice6.Enabled = False
        btnKeep.Enabled = False
        lblPlayersTurn.Text = "Enter your points."
        lblWinner.Text = "Click button (1-6) or (1-9)."
        CheckHand()
    End Sub
#End Region

#Region "ClearScores & ClearTable"
    ''' <summary>
    ''' Unchecks all six player-count menu entries, from OneMenu to SixMenu; it checks none of them
    ''' itself.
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
    ''' Resets a whole game: the turn state through ResetTurn, every table cell through ClearTable,
    ''' then each player's score label, W label and the S, W, R and Y fields.
    ''' </summary>
    Public Sub ClearScores()
        ' lblGame shows the value of G, which this method reads but does not change.
        lblGame.Text = G
        lblWinner.ForeColor = Color.Green
        ' ResetTurn runs before ClearTable, so the table blanking and the Hand and Y resets inside
        ' ClearTable come after any turn reset.
        ResetTurn()
        ClearTable()
        ' Each lblW label is blanked and its color set back to red, so any W label shown later
        ' starts out red.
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
        ' S is zeroed, W is zeroed and R is set to 1 for each seat.
        S1 = 0
        W1 = 0
        ' Every rank starts at 1, so a call to Hand right after this counts six players at rank 1
        ' and shows "Tied Game.".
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
        ' The Y fields are zeroed here as well as in ClearTable, so a table-only clear also resets
        ' them.
        Y1 = 0
        Y2 = 0
        Y3 = 0
        Y4 = 0
        Y5 = 0
        Y6 = 0
    End Sub

    ''' <summary>
    ''' Blanks every cell of all six columns, rows and totals alike. Since Check1 to Check6 treat an
    ''' empty text as an open row, every score button can open again after this.
    ''' </summary>
    Public Sub ClearTable()
        ' The upper rows are cleared row by row across columns 1 to 6, then the lower rows follow,
        ' then the score1, bonus, score2 and total lines.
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
        ' The subtotal, bonus and total lines have no buttons in Check1 to Check6, so blanking
        ' them opens nothing new.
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
        ' Hand1 to Hand6 are the fields EndGame compares with 15 and the high-score slots that
        ' Hand fills, so both start again at 0.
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
    End Sub

#End Region

#Region "ComputeDiceScore, EndGame, Hand & turns"
    ''' <summary>
    ''' Scores a set of equal dice as count times face value. For example, four 5s give 20. Any face
    ''' outside 1 to 6 leaves DiceScore unchanged, but btnKeep is still enabled.
    ''' </summary>
    Sub ComputeDiceScore(ByVal dice_number As Integer, ByVal dice_count As Integer)
        ' A face outside 1 to 6 matches no Case, so DiceScore and the Dice fields keep their
        ' earlier values.
        Select Case dice_number
            Case 1
                ' A face of 1 scores the count alone; for example, three 1s give 3.
                DiceScore = dice_count
                ' Besides the score, each branch sets the form field for that face, such as Dice5
                ' to 5 for fives, to the face value.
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
    ''' Calls Winner once the highest seat in use reaches 15 in its Hand field. Each test checks
    ''' that the seat label shows its own number, that the label for the next seat up is empty
    ''' (Label204 is seat 6 and Label231 is seat 1), and that the Hand field for that seat equals
    ''' 15.
    ''' </summary>
    Sub EndGame()
        ' Seat 6 has no higher seat, so only its own label and Hand6 are tested.
        If Label204.Text = "6" And Hand6 = 15 Then
            Winner()
        End If
        ' Example: with five seats, Label227 shows "5" and Label204 is empty, so Hand5 = 15 calls
        ' Winner.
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
        ' Seat 1 counts only when Label230 for seat 2 is empty.
        If Label231.Text = "1" And Label230.Text = "" And Hand1 = 15 Then
            Winner()
        End If
    End Sub

    ''' <summary>
    ''' Fills the high-score slots by rank: Hand1 and Hname1 take the player ranked 1, Hand2 and
    ''' Hname2 the player ranked 2, and so on.
    ''' </summary>
    Public Sub Hand()
        ' Tie counts the players whose rank R is 1.
        Tie = 0
        If R1 = 1 Then Tie = Tie + 1
        If R2 = 1 Then Tie = Tie + 1
        If R3 = 1 Then Tie = Tie + 1
        If R4 = 1 Then Tie = Tie + 1
        If R5 = 1 Then Tie = Tie + 1
        If R6 = 1 Then Tie = Tie + 1
        ' With two or more players at rank 1, for example R1 = 1 and R3 = 1 so Tie is 2, lblWinner
        ' turns red and reads "Tied Game."; the slots are still filled below.
        If Tie > 1 Then
            lblWinner.ForeColor = Color.Red
            lblWinner.Text = "Tied Game."
        End If

        ' Slot 1 is written once for each player at rank 1, so with a tie the last such player in
        ' the order 1 to 6 keeps it.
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

        ' If two players share a rank, the later player in the order 1 to 6 overwrites the earlier
        ' one in that slot.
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

        ' Slots 3 to 6 follow the same pattern as slots 1 and 2. A rank that no player holds
        ' leaves its slot with its earlier value.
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
    ''' Passes the turn to the next seat. PlayerNumber marks the last seat in the rotation.
    ''' </summary>
    Public Sub IncrementPlayer()
        ' Example: with PlayerNumber 4, turn 4 wraps to 1 and turn 2 moves to 3.
        If CurrentTurn = PlayerNumber Then
            CurrentTurn = 1
        Else
            CurrentTurn = CurrentTurn + 1
        End If

        ' Each case passes CurrentTurn on to ActivatePlayer; a value outside 1 to 6 activates no
        ' player.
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
    ''' Passes the turn as IncrementPlayer does, but skips the players whose Out flag is 1.
    ''' </summary>
    Public Sub IncrementPlayerTie()
        ' The first step matches IncrementPlayer: wrap after PlayerNumber, otherwise add 1.
        If CurrentTurn = PlayerNumber Then
            CurrentTurn = 1
        Else
            CurrentTurn = CurrentTurn + 1
        End If

        ' The checks run in ascending order, so a run of out players is passed in one sweep.
        If CurrentTurn = 1 And Out1 = 1 Then CurrentTurn = 2
        ' Example: CurrentTurn 2 with Out3 and Out4 both 1 moves to 3, then 4, then 5, and stops
        ' there if Out5 is 0.
        If CurrentTurn = 2 And Out2 = 1 Then CurrentTurn = 3
        If CurrentTurn = 3 And Out3 = 1 Then CurrentTurn = 4
        If CurrentTurn = 4 And Out4 = 1 Then CurrentTurn = 5
        If CurrentTurn = 5 And Out5 = 1 Then CurrentTurn = 6
        ' When seat 6 is out, the turn wraps to the lowest seat from 1 to 5 whose Out flag is 0.
        If CurrentTurn = 6 And Out6 = 1 Then
            ' The tests run in order and each can overwrite the last. Example: Out1 = 1, Out2 = 1
            ' and Out3 = 0 gives 2, then 3, so seat 3 plays.
            If Out1 = 0 Then CurrentTurn = 1
            If Out1 = 1 Then CurrentTurn = 2
            If Out1 = 1 And Out2 = 1 Then CurrentTurn = 3
            If Out1 = 1 And Out2 = 1 And Out3 = 1 Then CurrentTurn = 4
            If Out1 = 1 And Out2 = 1 And Out3 = 1 And Out4 = 1 Then CurrentTurn = 5
        End If

        ' Activation happens only after all the skipping, so ActivatePlayer receives the final
        ' seat.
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
    ''' Resets the dice area for a new roll: the dice text is emptied, all twelve pictures are
    ''' blanked, every keep box is unchecked and enabled, and the white dice are locked.
    ''' </summary>
    Private Sub InitImages()
        ' ClickFlag stays 1 until the end of the method, so the keep-box handlers ignore any click
        ' while the boxes are being reset.
        ClickFlag = 1
        DiceMatched = 0
        ' With DiceRolled empty and DiceCount 0, a call to CheckForDuplicates at this point finds
        ' nothing to score.
        DiceRolled = ""
        DiceCount = 0
        imgDice1.Image = My.Resources.Dice0
        imgDice2.Image = My.Resources.Dice0
        imgDice3.Image = My.Resources.Dice0
        imgDice4.Image = My.Resources.Dice0
        imgDice5.Image = My.Resources.Dice0
        imgDice6.Image = My.Resources.Dice0
        imgDice1Red.Image = My.Resources.Dice0red
        imgDice2Red.Image = My.Resources.Dice0red
        imgDice3Red.Image = My.Resources.Dice0red
        imgDice4Red.Image = My.Resources.Dice0red
        imgDice5Red.Image = My.Resources.Dice0red
        imgDice6Red.Image = My.Resources.Dice0red
        ' The keep boxes are unchecked before they are enabled, so all six end up enabled and
        ' unchecked, which is the state DisableCheckedBoxes keeps for unkept dice.
        chkKeep1.Checked = False
        chkKeep2.Checked = False
        chkKeep3.Checked = False
        chkKeep4.Checked = False
        chkKeep5.Checked = False
        chkKeep6.Checked = False
        chkKeep1.Enabled = True
        chkKeep2.Enabled = True
        chkKeep3.Enabled = True
        chkKeep4.Enabled = True
        chkKeep5.Enabled = True
        chkKeep6.Enabled = True
        ' AnalyzeCheckBoxes enables the white dice for the discard; they are disabled again here.
        imgDice1.Enabled = False
        imgDice2.Enabled = False
        imgDice3.Enabled = False
        imgDice4.Enabled = False
        imgDice5.Enabled = False
        imgDice6.Enabled = False
        ' Setting ClickFlag back to 0 as the last step lets the keep boxes count clicks again.
        ClickFlag = 0
    End Sub
#End Region

End Class

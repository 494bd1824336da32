' Scores a finished turn of a six-dice game into one of the lower-section boxes, rolls the dice,
' and settles money between players from their score differences. Each scoring handler reads the
' shared Dice1 to Dice6 fields, where a die may be 0. It derives a value into a shared
' per-category field and copies it to the label of each enabled player name. It then calls
' ButtonsOff, TotalScore and, while LastTurn is 0, ResetTurn and IncrementPlayer, in that order.
' ButtonsOff zeroes the dice and Joker, so each scoring handler finishes reading them before
' calling it. The roll handler fills the dice, calls Yatky after each roll and hands over to Keep
' on the third roll; Cash picks a settlement routine from how many player labels are visible.
Partial Public Class Yatky_6DiceForm
    Inherits System.Windows.Forms.Form

#Region " Button Click Event Handlers "
    ''' <summary>
    ''' Full house: looks for a face shown at least three times, then for a different face shown at
    ''' least twice, and scores 25 when both are found.
    ''' </summary>
    Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
'******************************************************************************************************************
        'LFH - full house
        'Purpose:  To check the dice selected for a full house and set corresponding variables
'******************************************************************************************************************
        Dim X As Integer
        Dim Y As Integer
        Dim Count As Integer
        Dim Count2 As Integer
        Dim CompareNumber As Integer
        Dim DiceNumber As Integer
        Dim DiceNumber2 As Integer
        Dim DiceNumber3 As Integer
        Dim DiceNumber4 As Integer
        Dim Number4OfAKind As Integer

        ' With each die a single digit, the string holds one character per die, so Mid(DiceRolled,
        ' X, 1) reads die X and the Integer variables take it by implicit conversion.
        DiceRolled = CStr(Dice1 & Dice2 & Dice3 & Dice4 & Dice5 & Dice6)

        X = 1

        ' First pass: for each position X, Count is the number of dice from X onward showing the
        ' face at X, and the scan stops at the first face reaching 3. Number4OfAKind takes the
        ' face of every match found, so on exit it holds the triple's face; if no face reaches 3,
        ' the loop runs out with Count at 1 from the last position.
        Do While X <= 6   'picks up the first number after the beginning of the string and stores it as DICEnumber
            Count = 1
            DiceNumber4 = Mid(DiceRolled, X, 1)
            Y = X + 1
            Do While Y <= 6
                DiceNumber3 = Mid(DiceRolled, Y, 1)
                If DiceNumber3 = DiceNumber4 Then
                    Number4OfAKind = DiceNumber4
                    Count = Count + 1
                End If
                Y = Y + 1
            Loop
            If Count >= 3 Then
                Exit Do
            End If
            X = X + 1   'starts the next character
        Loop

        X = 1

        ' Second pass: the same scan, but matches of the triple's face are skipped, so Count2
        ' reaches 2 only for a pair of some other face.
        Do While X <= 6   'picks up the first number after the beginning of the string and stores it as DICEnumber
            Count2 = 1
            DiceNumber = Mid(DiceRolled, X, 1)
            Y = X + 1
            Do While Y <= 6
                DiceNumber2 = Mid(DiceRolled, Y, 1)
                If DiceNumber2 = DiceNumber Then
                    If DiceNumber2 <> Number4OfAKind Then
                        CompareNumber = DiceNumber
                        Count2 = Count2 + 1
                    End If
                End If
                Y = Y + 1
            Loop
            If Count2 >= 2 Then
                Exit Do
            End If
            X = X + 1   'starts the next character
        Loop

        ' Example 2,2,3,3,3,1: the first pass stops at position 3 with Count 3 and Number4OfAKind
        ' 3, the second stops at position 1 with Count2 2 from the two 2s, so 25 is scored. With
        ' 4,4,4,4,1,2 the second pass skips every 4 and finds no other pair, so nothing is scored.
        If Count >= 3 And Count2 >= 2 Then
            DiceScore = 25
            LFH = 25
        End If

        ' A Joker sets the box to 25 whatever the dice show; no branch in this handler lowers LFH.
        If Joker > 0 Then
            LFH = 25
        End If

        ' The player whose turn it is, is found from the Enabled state of the name labels; the
        ' column of every enabled label receives the value.
        If lblPlayer1.Enabled = True Then
            lbl1_house.Text = LFH
        End If
        If lblPlayer2.Enabled = True Then
            lbl2_house.Text = LFH
        End If
        If lblPlayer3.Enabled = True Then
            lbl3_house.Text = LFH
        End If
        If lblPlayer4.Enabled = True Then
            lbl4_house.Text = LFH
        End If
        If lblPlayer5.Enabled = True Then
            lbl5_house.Text = LFH
        End If
        If lblPlayer6.Enabled = True Then
            lbl6_house.Text = LFH
        End If

        ' DiceScore is cleared so the 25 set above does not remain for later handlers.
        DiceScore = 0

        ' ButtonsOff locks every scoring button and zeroes the dice and Joker, so only one box can
        ' be filled per turn; TotalScore runs after the new box value is in place.
        ButtonsOff()
        TotalScore()

        ' The turn passes on only while LastTurn is 0; otherwise the player and turn state are
        ' left as they are after scoring.
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub

    ''' <summary>
    ''' Small straight: scores 30 when four consecutive faces are among the dice, using a count of
    ''' equal pairs and the dice sum instead of sorting.
    ''' </summary>
    Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
'******************************************************************************************************************
        'LSS - small straight
        'Purpose:  To check the dice selected for a small straight and set corresponding variables
'******************************************************************************************************************
        Dim X As Integer
        Dim Y As Integer
        Dim Count As Integer
        Dim X1 As Integer
        Dim X2 As Integer
        Dim SumDice As Integer

        DiceRolled = CStr(Dice1 & Dice2 & Dice3 & Dice4 & Dice5 & Dice6)

        ' Counts every pair of positions with equal faces. One duplicated face gives 1, two pairs
        ' give 2 and three of a kind gives 3, so only Count 0 or 1 can score below. SumDice keeps
        ' the face of the last pair found.
        X = 1   'initialises the string pointer
        Count = 0
        Do Until X = 7
            X1 = Mid(DiceRolled, X, 1)
            Y = X + 1
            Do Until Y = 7
                X2 = Mid(DiceRolled, Y, 1)
                If X1 = X2 Then
                    Count = Count + 1
                    SumDice = X1
                End If
                Y = Y + 1
            Loop
            X = X + 1
        Loop

        If Count = 1 Then
            ' Subtracting the duplicated face leaves the sum of the different faces, the discarded
            ' die counting 0. The runs 1-4, 2-5 and 3-6 sum to 10, 14 and 18. 1,3,4,6 and 1,2,5,6
            ' sum to 14 as well, so 14 counts only without a 1.
            SumDice = Dice1 + Dice2 + Dice3 + Dice4 + Dice5 + Dice6 - SumDice
            ' Example 3,4,5,6,6,0: Count is 1 with the pair of 6s, and 24 minus 6 leaves 18,
            ' scoring 30.
            If SumDice = 10 Or (SumDice = 14 And InStr(DiceRolled, "1") = 0) Then
                DiceScore = 30
                LSS = 30
            ElseIf SumDice = 18 Then
                DiceScore = 30
                LSS = 30
            End If
        ElseIf Count = 0 Then
            ' All six differ, which with faces 0 to 6 means exactly one face from 0 to 6 is absent
            ' and the sum is 21 minus it. 15 lacks 6 and holds 1-5; 20 lacks 1 and holds 2-6; 16
            ' lacks 5 and holds 1-4; 19 lacks 2 and holds 3-6. 21, 18 and 17 hold no run of four
            ' faces from 1 to 6.
            SumDice = Dice1 + Dice2 + Dice3 + Dice4 + Dice5 + Dice6
            If SumDice = 15 Or SumDice = 20 Then
                DiceScore = 30
                LSS = 30
            ElseIf SumDice = 16 Or SumDice = 19 Then
                DiceScore = 30
                LSS = 30
            End If
        End If

        ' A Joker forces 30 regardless of the dice.
        If Joker > 0 Then
            LSS = 30
        End If

        If lblPlayer1.Enabled = True Then
            lbl1_sstraight.Text = LSS
        End If
        If lblPlayer2.Enabled = True Then
            lbl2_sstraight.Text = LSS
        End If
        If lblPlayer3.Enabled = True Then
            lbl3_sstraight.Text = LSS
        End If
        If lblPlayer4.Enabled = True Then
            lbl4_sstraight.Text = LSS
        End If
        If lblPlayer5.Enabled = True Then
            lbl5_sstraight.Text = LSS
        End If
        If lblPlayer6.Enabled = True Then
            lbl6_sstraight.Text = LSS
        End If

        DiceScore = 0

        ButtonsOff()
        TotalScore()

        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub

    ''' <summary>
    ''' Large straight scores 40 when all six dice differ, the discarded one being 0, and the sum is
    ''' 15 or 20. A Joker forces 40.
    ''' </summary>
    Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
'******************************************************************************************************************
        'LS - large straight
        'Purpose:  To check the dice selected for a large straight and set corresponding variables
'******************************************************************************************************************
        Dim X As Integer
        Dim Y As Integer
        Dim Count As Integer
        Dim DiceNumber As Integer
        Dim DiceNumber2 As Integer
        Dim SumDice As Integer

        DiceRolled = CStr(Dice1 & Dice2 & Dice3 & Dice4 & Dice5 & Dice6)

        X = 1   'initialises the string pointer
        ' 6 - X is the number of positions after X, so Count falls short of it exactly when some
        ' later die equals die X.
        Do Until X = 7
            Count = 0
            DiceNumber = Mid(DiceRolled, X, 1)
            Y = X + 1
            Do Until Y = 7
                DiceNumber2 = Mid(DiceRolled, Y, 1)
                If DiceNumber2 <> DiceNumber Then
                    Count = Count + 1
                End If
                Y = Y + 1
            Loop
            ' Count is reset for each position and counts later dice that differ from die X. The
            ' loop stops at the first die that a later die equals, since a pair makes no straight.
            If Count < 6 - X Then
                Exit Do
            End If
            X = X + 1
        Loop

        ' Only when all six dice differ (the discarded die counts as 0) does the loop run out;
        ' otherwise SumDice stays 0 and cannot match below.
        If X = 7 Then
            SumDice = Dice1 + Dice2 + Dice3 + Dice4 + Dice5 + Dice6
        End If

        ' With the discarded 0, 1 to 5 sum to 15 and 2 to 6 to 20.
        If SumDice = 15 Or SumDice = 20 Then
            ' Example 1,2,3,4,5,0: no later die matches, X reaches 7 and the sum of 15 scores 40.
            ' Dice 1 to 6 with no 0 sum to 21 and do not score.
            DiceScore = 40
            LS = 40
        End If

        If Joker > 0 Then
            LS = 40
        End If

        If lblPlayer1.Enabled = True Then
            lbl1_straight.Text = LS
        End If
        If lblPlayer2.Enabled = True Then
            lbl2_straight.Text = LS
        End If
        If lblPlayer3.Enabled = True Then
            lbl3_straight.Text = LS
        End If
        If lblPlayer4.Enabled = True Then
            lbl4_straight.Text = LS
        End If
        If lblPlayer5.Enabled = True Then
            lbl5_straight.Text = LS
        End If
        If lblPlayer6.Enabled = True Then
            lbl6_straight.Text = LS
        End If

        DiceScore = 0

        ButtonsOff()
        TotalScore()

        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub

    ''' <summary>
    ''' Chance scores the plain sum of the six dice; a die at 0 adds nothing, and no Joker test is
    ''' made.
    ''' </summary>
    Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
'******************************************************************************************************************
        'LCH - chance
        'Purpose:  To check the dice selected for chance and set corresponding variables
'******************************************************************************************************************
        DiceScore = Dice1 + Dice2 + Dice3 + Dice4 + Dice5 + Dice6
        LCH = DiceScore

        If lblPlayer1.Enabled = True Then
            lbl1_chance.Text = LCH
        End If
        If lblPlayer2.Enabled = True Then
            lbl2_chance.Text = LCH
        End If
        If lblPlayer3.Enabled = True Then
            lbl3_chance.Text = LCH
        End If
        If lblPlayer4.Enabled = True Then
            lbl4_chance.Text = LCH
        End If
        If lblPlayer5.Enabled = True Then
            lbl5_chance.Text = LCH
        End If
        If lblPlayer6.Enabled = True Then
            lbl6_chance.Text = LCH
        End If

        DiceScore = 0

        ButtonsOff()
        TotalScore()

        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub

    ''' <summary>
    ''' The Yatky box scores from Joker alone, without reading the dice: 1 gives 50, 2 gives 100,
    ''' and anything else gives 0.
    ''' </summary>
    Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
'******************************************************************************************************************
        'Number of same dice face
        'Purpose:  To check the dice selected for number of same dice face and scores are added to the sum
'******************************************************************************************************************
        If Joker = 1 Then
            LY = 50
        ElseIf Joker = 2 Then
            LY = 100
        Else
            LY = 0
        End If

        ' Unlike the other boxes, only the first enabled player label from 1 to 6 is written, and
        ' LY is also copied into the like-numbered Y field.
        If lblPlayer1.Enabled = True Then
            Y1 = LY
            lbl1_yatky.Text = Y1
        ElseIf lblPlayer2.Enabled = True Then
            Y2 = LY
            lbl2_yatky.Text = Y2
        ElseIf lblPlayer3.Enabled = True Then
            Y3 = LY
            lbl3_yatky.Text = Y3
        ElseIf lblPlayer4.Enabled = True Then
            Y4 = LY
            lbl4_yatky.Text = Y4
        ElseIf lblPlayer5.Enabled = True Then
            Y5 = LY
            lbl5_yatky.Text = Y5
        ElseIf lblPlayer6.Enabled = True Then
            Y6 = LY
            lbl6_yatky.Text = Y6
        End If

        ButtonsOff()
        TotalScore()

        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Ends the scoring step. It disables every category button of both sets and zeroes the six
    ''' dice and Joker, so a later check on these fields sees no leftover roll or Joker. The roll
    ''' and keep buttons are not touched.
    ''' </summary>
    Sub ButtonsOff()
        Button1.Enabled = False
        btn1.Enabled = False
        Button2.Enabled = False
        btn2.Enabled = False
        Button3.Enabled = False
        btn3.Enabled = False
        Button4.Enabled = False
        btn4.Enabled = False
        Button5.Enabled = False
        btn5.Enabled = False
        Button6.Enabled = False
        btn6.Enabled = False
        Button7.Enabled = False
        Button8.Enabled = False
        Button9.Enabled = False
        Dice1 = 0
        Dice2 = 0
        Dice3 = 0
        Dice4 = 0
        Dice5 = 0
        Dice6 = 0
        Joker = 0
    End Sub

#Region " Defining and calling functions of roll button and keep button "

    ''' <summary>
    ''' Keep is the same routine that the third roll triggers automatically.
    ''' </summary>
    Private Sub btnKeep_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnKeep.Click
        Keep()
    End Sub

    ''' <summary>
    ''' Rolls every die whose keep box is unchecked, showing its face image and storing its value,
    ''' then re-enables the buttons and updates the turn text. DiceRolled is rebuilt here from the
    ''' newly rolled dice only, so kept dice add no character; the scoring handlers rebuild it from
    ''' all six.
    ''' </summary>
    Private Sub btnRoll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRoll.Click
        Dim X As Integer
        Dim RandomNumber As Integer

        ' ThousandMenu, among these, decides the money divisor in Cash, and nothing in this file
        ' enables these items again once a roll starts.
        ThousandMenu.Enabled = False
        HundredMenu.Enabled = False
        OneMenu.Enabled = False
        TwoMenu.Enabled = False
        ThreeMenu.Enabled = False
        FourMenu.Enabled = False
        FiveMenu.Enabled = False
        SixMenu.Enabled = False

        ' Roll counts rolls within the current turn; it goes back to 0 on the third roll below.
        Roll = Roll + 1
        DiceRolled = ""
        DiceCount = 0
        DisableCheckedBoxes()
        btnKeep.Enabled = False
        btnRoll.Enabled = False

        ' Each case repeats the same steps for one die: draw a number from RollDice, set the
        ' image, append the digit and store the value. A number outside 1 to 6 would leave that
        ' die and its image unchanged.
        For X = 1 To 6 Step 1
            Select Case X
                Case 1
                    If chkKeep1.Checked = False Then    ' if the check isn't checked then roll the dice

                        RandomNumber = RollDice()

                        Select Case RandomNumber
                            Case 1
                                imgDice1.Image = My.Resources.Dice1
                                DiceRolled = DiceRolled & "1"
                                Dice1 = 1
                            Case 2
                                imgDice1.Image = My.Resources.Dice2
                                DiceRolled = DiceRolled & "2"
                                Dice1 = 2
                            Case 3
                                imgDice1.Image = My.Resources.Dice3
                                DiceRolled = DiceRolled & "3"
                                Dice1 = 3
                            Case 4
                                imgDice1.Image = My.Resources.Dice4
                                DiceRolled = DiceRolled & "4"
                                Dice1 = 4
                            Case 5
                                imgDice1.Image = My.Resources.Dice5
                                DiceRolled = DiceRolled & "5"
                                Dice1 = 5
                            Case 6
                                imgDice1.Image = My.Resources.Dice6
                                DiceRolled = DiceRolled & "6"
                                Dice1 = 6
                        End Select     'end select case
                        ' Refresh repaints the image at once, so each die appears as it is rolled
                        ' rather than when the handler returns.
                        imgDice1.Refresh()
                    End If
                Case 2
                    If chkKeep2.Checked = False Then    ' if the check isn't checked then roll the dice

                        RandomNumber = RollDice()

                        Select Case RandomNumber
                            Case 1
                                imgDice2.Image = My.Resources.Dice1
                                DiceRolled = DiceRolled & "1"
                                Dice2 = 1
                            Case 2
                                imgDice2.Image = My.Resources.Dice2
                                DiceRolled = DiceRolled & "2"
                                Dice2 = 2
                            Case 3
                                imgDice2.Image = My.Resources.Dice3
                                DiceRolled = DiceRolled & "3"
                                Dice2 = 3
                            Case 4
                                imgDice2.Image = My.Resources.Dice4
                                DiceRolled = DiceRolled & "4"
                                Dice2 = 4
                            Case 5
                                imgDice2.Image = My.Resources.Dice5
                                DiceRolled = DiceRolled & "5"
                                Dice2 = 5
                            Case 6
                                imgDice2.Image = My.Resources.Dice6
                                DiceRolled = DiceRolled & "6"
                                Dice2 = 6
                        End Select     'end select case
                        imgDice2.Refresh()
                    End If
                Case 3
                    If chkKeep3.Checked = False Then    ' if the check isn't checked then roll the dice

                        RandomNumber = RollDice()

                        Select Case RandomNumber
                            Case 1
                                imgDice3.Image = My.Resources.Dice1
                                DiceRolled = DiceRolled & "1"
                                Dice3 = 1
                            Case 2
                                imgDice3.Image = My.Resources.Dice2
                                DiceRolled = DiceRolled & "2"
                                Dice3 = 2
                            Case 3
                                imgDice3.Image = My.Resources.Dice3
                                DiceRolled = DiceRolled & "3"
                                Dice3 = 3
                            Case 4
                                imgDice3.Image = My.Resources.Dice4
                                DiceRolled = DiceRolled & "4"
                                Dice3 = 4
                            Case 5
                                imgDice3.Image = My.Resources.Dice5
                                DiceRolled = DiceRolled & "5"
                                Dice3 = 5
                            Case 6
                                imgDice3.Image = My.Resources.Dice6
                                DiceRolled = DiceRolled & "6"
                                Dice3 = 6
                        End Select     'end select case
                        imgDice3.Refresh()
                    End If
                Case 4
                    If chkKeep4.Checked = False Then    ' if the check isn't checked then roll the dice

                        RandomNumber = RollDice()

                        Select Case RandomNumber
                            Case 1
                                imgDice4.Image = My.Resources.Dice1
                                DiceRolled = DiceRolled & "1"
                                Dice4 = 1
                            Case 2
                                imgDice4.Image = My.Resources.Dice2
                                DiceRolled = DiceRolled & "2"
                                Dice4 = 2
                            Case 3
                                imgDice4.Image = My.Resources.Dice3
                                DiceRolled = DiceRolled & "3"
                                Dice4 = 3
                            Case 4
                                imgDice4.Image = My.Resources.Dice4
                                DiceRolled = DiceRolled & "4"
                                Dice4 = 4
                            Case 5
                                imgDice4.Image = My.Resources.Dice5
                                DiceRolled = DiceRolled & "5"
                                Dice4 = 5
                            Case 6
                                imgDice4.Image = My.Resources.Dice6
                                DiceRolled = DiceRolled & "6"
                                Dice4 = 6
                        End Select     'end select case
                        imgDice4.Refresh()
                    End If
                Case 5
                    If chkKeep5.Checked = False Then    ' if the check isn't checked then roll the dice

                        RandomNumber = RollDice()

                        Select Case RandomNumber
                            Case 1
                                imgDice5.Image = My.Resources.Dice1
                                DiceRolled = DiceRolled & "1"
                                Dice5 = 1
                            Case 2
                                imgDice5.Image = My.Resources.Dice2
                                DiceRolled = DiceRolled & "2"
                                Dice5 = 2
                            Case 3
                                imgDice5.Image = My.Resources.Dice3
                                DiceRolled = DiceRolled & "3"
                                Dice5 = 3
                            Case 4
                                imgDice5.Image = My.Resources.Dice4
                                DiceRolled = DiceRolled & "4"
                                Dice5 = 4
                            Case 5
                                imgDice5.Image = My.Resources.Dice5
                                DiceRolled = DiceRolled & "5"
                                Dice5 = 5
                            Case 6
                                imgDice5.Image = My.Resources.Dice6
                                DiceRolled = DiceRolled & "6"
                                Dice5 = 6
                        End Select     'end select case
                        imgDice5.Refresh()
                    End If
                Case 6
                    If chkKeep6.Checked = False Then    ' if the check isn't checked then roll the dice

                        RandomNumber = RollDice()

                        Select Case RandomNumber
                            Case 1
                                imgDice6.Image = My.Resources.Dice1
                                DiceRolled = DiceRolled & "1"
                                Dice6 = 1
                            Case 2
                                imgDice6.Image = My.Resources.Dice2
                                DiceRolled = DiceRolled & "2"
                                Dice6 = 2
                            Case 3
                                imgDice6.Image = My.Resources.Dice3
                                DiceRolled = DiceRolled & "3"
                                Dice6 = 3
                            Case 4
                                imgDice6.Image = My.Resources.Dice4
                                DiceRolled = DiceRolled & "4"
                                Dice6 = 4
                            Case 5
                                imgDice6.Image = My.Resources.Dice5
                                DiceRolled = DiceRolled & "5"
                                Dice6 = 5
                            Case 6
                                imgDice6.Image = My.Resources.Dice6
                                DiceRolled = DiceRolled & "6"
                                Dice6 = 6
                        End Select     'end select case
                        imgDice6.Refresh()
                    End If
            End Select         ' end select case
        Next   'next x

        ' Background play returns at once, so the sound does not hold up the rest of the handler.
        If Sound = 1 Then
            ' -- Play a sound --------------
            My.Computer.Audio.Play(My.Resources.dice, AudioPlayMode.Background)
            ' -----------------------------------
        End If

        btnRoll.Enabled = True
        btnKeep.Enabled = True

        ' One character was appended per rolled die, so DiceCount is the number of dice rolled
        ' this time, not six.
        DiceCount = Len(DiceRolled)

        ' Yatky runs after every roll, with the dice fields already updated.
        Yatky()

        If Roll = 1 Then
            lblWinner.Text = "First turn."
        End If
        If Roll = 2 Then
            lblWinner.Text = "Second turn."
        End If
        ' The third roll ends rolling: Roll returns to 0 for the next turn, the roll button is
        ' disabled and Keep runs as if the player had pressed it.
        If Roll = 3 Then
            Roll = 0
            btnRoll.Enabled = False
            Keep()
        End If
        ' KeepFlag is cleared after every roll, including after the Keep call on the third.
        KeepFlag = 0

    End Sub

#End Region

#Region " Assign Cash And Display To The Screen "
    ''' <summary>
    ''' Chooses a settlement routine from the highest-numbered visible player label. Each test also
    ''' needs the next label up hidden, so with labels shown from player 1 upward only one routine
    ''' runs, and with only player 1 shown none runs.
    ''' </summary>
    Sub Cash()
        If lblPlayer6.Visible = True Then
            Cash6()
        End If

        If lblPlayer6.Visible = False And lblPlayer5.Visible = True Then
            Cash5()
        End If

        If lblPlayer5.Visible = False And lblPlayer4.Visible = True Then
            Cash4()
        End If

        If lblPlayer4.Visible = False And lblPlayer3.Visible = True Then
            Cash3()
        End If

        If lblPlayer3.Visible = False And lblPlayer2.Visible = True Then
            Cash2()
        End If
    End Sub

    ''' <summary>
    ''' Two-player settlement. W1 is S1 minus S2, taken whole when ThousandMenu is checked and
    ''' divided by 10 otherwise. Example S1 230, S2 180: W1 is 5, or 50 when checked. The Decimal
    ''' keeps fractions, so a difference of 55 gives 5.5.
    ''' </summary>
    Sub Cash2()
        Dim W1 As Decimal
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green

        If ThousandMenu.Checked = True Then
            W1 = S1 - S2 'Monetary difference
        Else
            W1 = (S1 - S2) / 10 'Monetary difference
        End If

        ' Both branches move W1 the same way, C1 up and C2 down; which branch runs decides only
        ' whose gain label turns green. A negative W1 moves money from C1 to C2.
        If R1 = 1 Then
            C1 = C1 + W1
            lblW1.Text = W1
            lblW1.ForeColor = Color.Green
            C2 = C2 - W1
            lblW2.Text = -W1
        End If

        If R2 = 1 Then
            C2 = C2 - W1
            lblW2.Text = -W1
            lblW2.ForeColor = Color.Green
            C1 = C1 + W1
            lblW1.Text = W1
        End If

        ' Both balances are set green at the start and turn red here once negative; the labels are
        ' written last.
        If C1 < 0 Then
            lblCash1.ForeColor = Color.Red
        End If
        If C2 < 0 Then
            lblCash2.ForeColor = Color.Red
        End If

        lblCash1.Text = C1
        lblCash2.Text = C2
    End Sub

    ''' <summary>
    ''' Three-player settlement from pairwise differences: W1 is S1 minus S2, W2 is S1 minus S3 and
    ''' W3 is S2 minus S3, each divided by 10 unless ThousandMenu is checked. Only the differences
    ''' against each column ranked 1 move money.
    ''' </summary>
    Sub Cash3()
        Dim W1 As Decimal
        Dim W2 As Decimal
        Dim W3 As Decimal
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green

        If ThousandMenu.Checked = True Then
            W1 = S1 - S2 'Monetary difference
            W2 = S1 - S3 'Monetary difference
            W3 = S2 - S3 'Monetary difference
        Else
            W1 = (S1 - S2) / 10 'Monetary difference
            W2 = (S1 - S3) / 10 'Monetary difference
            W3 = (S2 - S3) / 10 'Monetary difference
        End If

        ' Example S1 300, S2 250, S3 200, unchecked: W1 is 5, W2 is 10 and W3 is 5. With lblRank1
        ' at 1, C1 gains 15, C2 pays 5 and C3 pays 10, and the difference between C2 and C3 is not
        ' settled.
        If lblRank1.Text = "1" Then
            C1 = C1 + W1 + W2
            lblW1.Text = W1 + W2
            lblW1.ForeColor = Color.Green
            C2 = C2 - W1
            C3 = C3 - W2
            lblW2.Text = -W1
            lblW3.Text = -W2
        End If

        ' -W1 + W3 equals (S2 - S1) + (S2 - S3), scaled: the second column's margin over the other
        ' two.
        If lblRank2.Text = "1" Then
            C2 = C2 - W1 + W3
            lblW2.Text = -W1 + W3
            lblW2.ForeColor = Color.Green
            C1 = C1 + W1
            C3 = C3 - W3
            ' When the first column also shows rank 1, the gain text set for it above is kept.
            If lblRank1.Text <> "1" Then lblW1.Text = W1
            lblW3.Text = -W3
        End If

        ' -W2 - W3 works the same way for the third column: (S3 - S1) + (S3 - S2), scaled.
        If lblRank3.Text = "1" Then
            C3 = C3 - W2 - W3
            lblW3.Text = -W2 - W3
            lblW3.ForeColor = Color.Green
            C1 = C1 + W2
            C2 = C2 + W3
            lblW1.Text = W2
            lblW2.Text = W3
        End If

        If C1 < 0 Then
            lblCash1.ForeColor = Color.Red
        End If
        If C2 < 0 Then
            lblCash2.ForeColor = Color.Red
        End If
        If C3 < 0 Then
            lblCash3.ForeColor = Color.Red
        End If

        lblCash1.Text = C1
        lblCash2.Text = C2
        lblCash3.Text = C3
    End Sub
#End Region

End Class

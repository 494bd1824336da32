' Scores the straight, chance and Yatky boxes for the enabled player labels, rolls the dice whose
' keep boxes are unchecked, and settles money between players from their final scores. Each
' scoring handler reads the shared Dice1 to Dice5 and Joker fields and writes a box value. It then
' calls ButtonsOff, which zeroes the dice and Joker and disables the scoring buttons, followed by
' TotalScore, and ResetTurn and IncrementPlayer when LastTurn is 0, so any use of the dice or
' Joker must come before ButtonsOff. btnRoll_Click fills the dice fields and puts only the newly
' rolled dice in DiceRolled, and on the third roll it resets the roll count and calls Keep. Cash
' picks a settlement routine by the highest visible player label, and each routine moves pairwise
' score differences, in full or divided by 10, between the C balances.
Partial Public Class Yatky_5DiceForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Scores 30 in the LSS box when the dice hold four consecutive values, or whenever Joker is
    ''' set. DiceRolled is rebuilt from the fields because btnRoll_Click leaves only the newly
    ''' rolled dice in it; each die is one digit, so character n of the string is die n.
    ''' </summary>
    Public Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        'Large Straight
        Dim b, X, X2, CountFinal, CountFinal2, Loop1, Loop2 As Integer

        DiceRolled = Dice1 & Dice2 & Dice3 & Dice4 & Dice5

        ' The nested loops compare each die with every die after it, ten pairs in all, so
        ' CountFinal ends as the number of equal pairs: 0 when all five differ, 1 when exactly one
        ' value appears twice, 2 for two pairs, and 3 or more once a value appears three times. X
        ' keeps the value of the last equal pair found.
        CountFinal = 0
        Loop1 = 1
        Do
            ' Mid gives a one-character string, which converts to the die's number when assigned
            ' to the Integer.
            CountFinal2 = Mid(DiceRolled, Loop1, 1)
            Loop2 = Loop1 + 1

            Do Until Loop2 > 5
                X2 = Mid(DiceRolled, Loop2, 1)

                If X2 = CountFinal2 Then
                    CountFinal = CountFinal + 1
                    X = CountFinal2
                End If

                Loop2 = Loop2 + 1
            Loop

            Loop1 = Loop1 + 1
        Loop Until Loop1 > 5

        ' Two or more equal pairs leave at most three different values, too few for four in a row,
        ' so only CountFinal values of 1 and 0 are tested.
        If CountFinal = 1 Then
            ' Dropping one copy of the repeated value leaves four different values. The runs 1-4,
            ' 2-5 and 3-6 sum to 10, 14 and 18. 1,3,4,6 and 1,2,5,6 sum to 14 as well, so 14 counts
            ' only without a 1.
            b = Dice1 + Dice2 + Dice3 + Dice4 + Dice5 - X
            If b = 10 Or (b = 14 And InStr(DiceRolled, "1") = 0) Then
                DiceScore = 30
                LSS = 30
            ElseIf b = 18 Then
                ' Only 3,4,5,6 give four different values summing to 18; for example 3,4,4,5,6
                ' sums to 22, and removing the repeated 4 leaves 18.
                DiceScore = 30
                LSS = 30
            End If
        ElseIf CountFinal = 0 Then
            ' All five differ, so exactly one value from 1 to 6 is missing and the sum is 21 minus
            ' it. Sums 15 and 20 are the runs 1-5 and 2-6; 16 misses the 5 and 19 misses the 2,
            ' which still leave the runs 1-4 and 3-6. Sums 17 and 18 miss a middle value and break
            ' every run of four.
            b = Dice1 + Dice2 + Dice3 + Dice4 + Dice5
            If b = 15 Or b = 20 Then
                DiceScore = 30
                LSS = 30
            ElseIf b = 16 Or b = 19 Then
                DiceScore = 30
                LSS = 30
            End If
        End If

        ' A Joker sets LSS to 30 without looking at the dice; this test has to run before
        ' ButtonsOff, which clears Joker.
        If Joker >= 1 Then
            LSS = 30
        End If

        ' Each player label is tested on its own, so every enabled one gets the box value.
        If lblPlayer1.Enabled = True Then lbl1_sstraight.Text = LSS
        If lblPlayer2.Enabled = True Then lbl2_sstraight.Text = LSS
        If lblPlayer3.Enabled = True Then lbl3_sstraight.Text = LSS
        If lblPlayer4.Enabled = True Then lbl4_sstraight.Text = LSS
        If lblPlayer5.Enabled = True Then lbl5_sstraight.Text = LSS
        If lblPlayer6.Enabled = True Then lbl6_sstraight.Text = LSS

        ' DiceScore goes back to 0 before ButtonsOff and TotalScore run, so the 30 set above lasts
        ' only within this handler.
        DiceScore = 0

        ButtonsOff()
        TotalScore()

        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If

    End Sub

    ''' <summary>
    ''' Scores 40 in the LS box when the five dice are 1-5 or 2-6, or whenever Joker is set. Five
    ''' different values from 1 to 6 miss exactly one and sum to 21 minus it, so the sums 15 and 20
    ''' can only be those two runs.
    ''' </summary>
    Public Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        'Straight (20 is a True Straight; 15 is a standard straight, where the low differential between any dice is equal to 1)
        DiceRolled = Dice1 & Dice2 & Dice3 & Dice4 & Dice5
        Dim B, X2, CountFinal, CountFinal2, Loop1, Loop2 As Integer

        ' Each pass compares one die with the dice after it and counts how many differ. Pass Loop1
        ' has 5 - Loop1 later dice, so a smaller count means a later die equals this one.
        Loop1 = 1
        Do
            ' CountFinal restarts on each pass, so after the loop it holds the last pass's count.
            CountFinal = 0
            CountFinal2 = Mid(DiceRolled, Loop1, 1)
            Loop2 = Loop1 + 1

            Do Until Loop2 > 5
                X2 = Mid(DiceRolled, Loop2, 1)

                If X2 <> CountFinal2 Then
                    CountFinal = CountFinal + 1
                End If

                Loop2 = Loop2 + 1
            Loop

            'Stop at the first pass that finds a pair, since if there is a pair, we can't make a standard straight.
            If CountFinal < 5 - Loop1 Then
                ' For 2,5,3,5,6 the first pass finds all 4 later dice different, but the second
                ' pass, for the 5, counts 2 of 3, so the loop stops with Loop1 at 2.
                Exit Do
            End If

            Loop1 = Loop1 + 1
        Loop Until Loop1 > 5

        ' B stays 0 when a pass found a pair, and then only a Joker scores 40.
        If Loop1 > 5 Then
            ' For 6,2,4,3,5 the sum is 20 and the dice score 40; for 1,2,3,5,6 the sum is 17 and
            ' they don't.
            B = Dice1 + Dice2 + Dice3 + Dice4 + Dice5
        End If

        If B = 15 Or B = 20 Or Joker >= 1 Then
            DiceScore = 40
            LS = 40
        End If

        If lblPlayer1.Enabled = True Then lbl1_straight.Text = LS
        If lblPlayer2.Enabled = True Then lbl2_straight.Text = LS
        If lblPlayer3.Enabled = True Then lbl3_straight.Text = LS
        If lblPlayer4.Enabled = True Then lbl4_straight.Text = LS
        If lblPlayer5.Enabled = True Then lbl5_straight.Text = LS
        If lblPlayer6.Enabled = True Then lbl6_straight.Text = LS

        DiceScore = 0

        ButtonsOff()
        TotalScore()

        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If

    End Sub

    ''' <summary>
    ''' Scores Chance as the plain sum of the five dice fields, for example 3+3+4+6+6 = 22; there is
    ''' no pattern test and no Joker case.
    ''' </summary>
    Public Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        'Chance
        DiceScore = Dice1 + Dice2 + Dice3 + Dice4 + Dice5
        LCH = DiceScore

        If lblPlayer1.Enabled = True Then lbl1_chance.Text = LCH
        If lblPlayer2.Enabled = True Then lbl2_chance.Text = LCH
        If lblPlayer3.Enabled = True Then lbl3_chance.Text = LCH
        If lblPlayer4.Enabled = True Then lbl4_chance.Text = LCH
        If lblPlayer5.Enabled = True Then lbl5_chance.Text = LCH
        If lblPlayer6.Enabled = True Then lbl6_chance.Text = LCH

        DiceScore = 0

        ButtonsOff()
        TotalScore()

        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If

    End Sub

    ''' <summary>
    ''' Writes 50 to the Yatky box when Joker is exactly 1 and 0 otherwise, storing it in one
    ''' player's Y field and label. Unlike the other handlers, the ElseIf chain stops at the first
    ''' enabled player label, so only the lowest-numbered enabled player gets the value.
    ''' </summary>
    Public Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        'Yatky
        If Joker = 1 Then
            LY = 50
        Else
            LY = 0
        End If

        If lblPlayer1.Enabled = True Then
            Y1 = LY
            lbl1_yatky.Text = LY
        ElseIf lblPlayer2.Enabled = True Then
            Y2 = LY
            lbl2_yatky.Text = LY
        ElseIf lblPlayer3.Enabled = True Then
            Y3 = LY
            lbl3_yatky.Text = LY
        ElseIf lblPlayer4.Enabled = True Then
            Y4 = LY
            lbl4_yatky.Text = LY
        ElseIf lblPlayer5.Enabled = True Then
            Y5 = LY
            lbl5_yatky.Text = LY
        ElseIf lblPlayer6.Enabled = True Then
            Y6 = LY
            lbl6_yatky.Text = LY
        End If

        ButtonsOff()
        TotalScore()

        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If

    End Sub

    ''' <summary>
    ''' Ends the scoring step of a turn by disabling all fifteen scoring buttons, Button1 to Button9
    ''' and btn1 to btn6, and zeroing Dice1 to Dice5 and Joker. After it runs, a DiceRolled rebuilt
    ''' from the fields would be 00000, which neither straight check accepts.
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
        Joker = 0

    End Sub

    ''' <summary>
    ''' Passes straight to Keep, which btnRoll_Click also calls on the third roll.
    ''' </summary>
    Private Sub btnKeep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeep.Click
        Keep()
    End Sub

    Private Sub btnRoll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRoll.Click
        Dim loop1 As Integer

        ' Rolling locks the option menus; nothing in this handler enables them again.
        ThousandMenu.Enabled = False
        HundredMenu.Enabled = False
        OneMenu.Enabled = False
        TwoMenu.Enabled = False
        ThreeMenu.Enabled = False
        FourMenu.Enabled = False
        FiveMenu.Enabled = False
        SixMenu.Enabled = False

        Roll = Roll + 1
        ' DiceRolled restarts empty and gets a digit only for each die rolled now, so after the
        ' loop DiceCount is the number of dice rolled this time; with two dice kept it is 3. The
        ' scoring handlers rebuild DiceRolled from all five fields instead.
        DiceRolled = ""
        DiceCount = 0

        DisableCheckedBoxes()

        ' Keep and Roll are off while the dice are drawn and come back on afterwards, except that
        ' the third roll leaves Roll off.
        btnKeep.Enabled = False
        btnRoll.Enabled = False

        ' Each pass handles one die: a kept die keeps its image and Dice value, while an unkept
        ' one takes the value from RollDice and the matching face image.
        For loop1 = 1 To 5
            Select Case loop1
                Case 1
                    If chkKeep1.Checked = False Then
                        Select Case RollDice()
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
                        End Select
                        ' Refresh repaints the die at once instead of waiting for the handler to
                        ' finish.
                        imgDice1.Refresh()
                    End If

                Case 2
                    If chkKeep2.Checked = False Then
                        Select Case RollDice()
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
                        End Select
                        imgDice2.Refresh()
                    End If

                Case 3
                    If chkKeep3.Checked = False Then
                        Select Case RollDice()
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
                        End Select
                        imgDice3.Refresh()
                    End If

                Case 4
                    If chkKeep4.Checked = False Then
                        Select Case RollDice()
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
                        End Select
                        imgDice4.Refresh()
                    End If

                Case 5
                    If chkKeep5.Checked = False Then
                        Select Case RollDice()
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
                        End Select
                        imgDice5.Refresh()
                    End If
            End Select

        Next loop1

        ' The dice sound plays in the background, so the handler doesn't wait for it.
        If Sound = 1 Then
            My.Computer.Audio.Play(My.Resources.dice, AudioPlayMode.Background)
        End If

        btnRoll.Enabled = True
        btnKeep.Enabled = True

        DiceCount = Len(DiceRolled)

        Yatky()

        ' Roll counts rolls in the current turn; on the first and second it only sets a message.
        If Roll = 1 Then lblWinner.Text = "First round."
        If Roll = 2 Then lblWinner.Text = "Second round."

        ' The third roll ends rolling: Roll goes back to 0 for the next turn, the Roll button
        ' stays disabled, and Keep runs as if the player had pressed it.
        If Roll = 3 Then
            Roll = 0
            btnRoll.Enabled = False
            Keep()
        End If

        ' KeepFlag is cleared after every roll, including after the Keep call on the third roll.
        KeepFlag = 0

    End Sub

    'Cash
    Sub Cash()
        ' The tests run from the top down and each needs the label above to be hidden, so with
        ' player labels shown from 1 upward exactly one routine runs, picked by the highest shown
        ' player; with only player 1 shown none runs.
        If lblPlayer6.Visible = True Then Cash6()
        If lblPlayer6.Visible = False And lblPlayer5.Visible = True Then Cash5()
        If lblPlayer5.Visible = False And lblPlayer4.Visible = True Then Cash4()
        If lblPlayer4.Visible = False And lblPlayer3.Visible = True Then Cash3()
        If lblPlayer3.Visible = False And lblPlayer2.Visible = True Then Cash2()
    End Sub
    ''' <summary>
    ''' Settles money between two players from their final scores S1 and S2. Win is their
    ''' difference, used in full when ThousandMenu is checked and divided by 10 otherwise; as a
    ''' Decimal it keeps the fraction, so S1 = 250 and S2 = 213 give 37 or 3.7.
    ''' </summary>
    Sub Cash2()
        Dim Win As Decimal

        ' Balances start green and turn red below only when negative.
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green

        If ThousandMenu.Checked = True Then
            Win = S1 - S2
        Else
            Win = (S1 - S2) / 10
        End If

        ' Player 1 gains Win and player 2 loses it. Win is negative when player 2 scored more, so
        ' the same lines also move money the other way: S1 = 200 and S2 = 260 give Win = -60, C1
        ' down 60 and C2 up 60.
        If R1 = 1 Then
            C1 = C1 + Win
            lblW1.Text = Win
            lblW1.ForeColor = Color.Green
            C2 = C2 - Win
            lblW2.Text = Win * -1
        End If

        ' When R2 is 1 the same transfer is made, but lblW2 is the label colored green.
        If R2 = 1 Then
            C2 = C2 - Win
            lblW2.Text = Win * -1
            lblW2.ForeColor = Color.Green
            C1 = C1 + Win
            lblW1.Text = Win
        End If

        If C1 < 0 Then lblCash1.ForeColor = Color.Red
        If C2 < 0 Then lblCash2.ForeColor = Color.Red

        lblCash1.Text = C1
        lblCash2.Text = C2

    End Sub

    ''' <summary>
    ''' Settles three players: each Win value is the difference for one pair of players, and only
    ''' the player whose rank label reads "1" trades with the other two, who don't settle with each
    ''' other.
    ''' </summary>
    Sub Cash3()
        Dim Win1, Win2, Win3 As Decimal

        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green

        If ThousandMenu.Checked = True Then
            Win1 = S1 - S2
            Win2 = S1 - S3
            Win3 = S2 - S3
        Else
            Win1 = (S1 - S2) / 10
            Win2 = (S1 - S3) / 10
            Win3 = (S2 - S3) / 10
        End If

        ' With S1 = 300, S2 = 250, S3 = 200, ThousandMenu unchecked and player 1 ranked first,
        ' Win1 = 5 and Win2 = 10, so C1 rises 15, C2 falls 5 and C3 falls 10.
        If lblRank1.Text = "1" Then
            C1 = C1 + Win1 + Win2
            lblW1.Text = Win1 + Win2
            lblW1.ForeColor = Color.Green
            C2 = C2 - Win1
            C3 = C3 - Win2
            lblW2.Text = Win1 * -1
            lblW3.Text = Win2 * -1
        End If

        ' Player 2's pairs are Win1 and Win3; Win1 is S1 - S2, so subtracting it adds S2 - S1 to
        ' C2. lblW1 is written only when player 1 isn't also ranked "1", so a total written by the
        ' block above stays.
        If lblRank2.Text = "1" Then
            C2 = C2 - Win1 + Win3
            lblW2.Text = (Win1 * -1) + Win3
            lblW2.ForeColor = Color.Green
            C1 = C1 + Win1
            C3 = C3 - Win3
            If lblRank1.Text <> "1" Then lblW1.Text = Win1
            lblW3.Text = Win3 * -1
        End If

        ' Player 3 is the second player in both of its pairs, so both differences are subtracted
        ' from C3 and added to the others; this block writes lblW1 and lblW2 without checking
        ' their ranks.
        If lblRank3.Text = "1" Then
            C3 = C3 - Win2 - Win3
            lblW3.Text = (Win2 * -1) - Win3
            lblW3.ForeColor = Color.Green
            C1 = C1 + Win2
            C2 = C2 + Win3
            lblW1.Text = Win2
            lblW2.Text = Win3
        End If

        If C1 < 0 Then lblCash1.ForeColor = Color.Red
        If C2 < 0 Then lblCash2.ForeColor = Color.Red
        If C3 < 0 Then lblCash3.ForeColor = Color.Red

        lblCash1.Text = C1
        lblCash2.Text = C2
        lblCash3.Text = C3

    End Sub

    ''' <summary>
    ''' Settles four players the same way as Cash3, over six pairs: Win1 to Win3 pair player 1 with
    ''' players 2, 3 and 4, Win4 and Win5 pair player 2 with players 3 and 4, and Win6 pairs players
    ''' 3 and 4.
    ''' </summary>
    Sub Cash4()
        Dim Win1, Win2, Win3, Win4, Win5, Win6 As Decimal

        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green
        lblCash4.ForeColor = Color.Green

        If ThousandMenu.Checked = True Then
            Win1 = S1 - S2
            Win2 = S1 - S3
            Win3 = S1 - S4
            Win4 = S2 - S3
            Win5 = S2 - S4
            Win6 = S3 - S4
        Else
            Win1 = (S1 - S2) / 10
            Win2 = (S1 - S3) / 10
            Win3 = (S1 - S4) / 10
            Win4 = (S2 - S3) / 10
            Win5 = (S2 - S4) / 10
            Win6 = (S3 - S4) / 10
        End If

        ' The first-ranked player takes its three pair differences, and each other player pays
        ' only its difference with that player. For example, scores 400, 300, 350 and 100 in full
        ' with player 1 first give C1 a rise of 100 + 50 + 300 = 450.
        If lblRank1.Text = "1" Then
            C1 = C1 + Win1 + Win2 + Win3
            lblW1.Text = Win1 + Win2 + Win3
            lblW1.ForeColor = Color.Green
            C2 = C2 - Win1
            C3 = C3 - Win2
            lblW2.Text = Win1 * -1
            lblW3.Text = Win2 * -1
            C4 = C4 - Win3
            lblW4.Text = Win3 * -1
        End If

        If lblRank2.Text = "1" Then
            C2 = C2 - Win1 + Win4 + Win5
            lblW2.Text = (Win1 * -1) + Win4 + Win5
            lblW2.ForeColor = Color.Green
            C1 = C1 + Win1
            C3 = C3 - Win4
            If lblRank1.Text <> "1" Then lblW1.Text = Win1
            lblW3.Text = Win4 * -1
            C4 = C4 - Win5
            lblW4.Text = Win5 * -1
        End If

        ' Player 3 is the second player in its pairs with players 1 and 2 and the first in its
        ' pair with player 4, so Win2 and Win4 are subtracted and Win6 added.
        If lblRank3.Text = "1" Then
            C3 = C3 - Win2 - Win4 + Win6
            lblW3.Text = (Win2 * -1) - Win4 + Win6
            lblW3.ForeColor = Color.Green
            C1 = C1 + Win2
            C2 = C2 + Win4
            lblW1.Text = Win2
            lblW2.Text = Win4
            C4 = C4 - Win6
            lblW4.Text = Win6 * -1
        End If

        ' Player 4 is the second player in all three of its pairs, so all three differences are
        ' subtracted from C4 and credited to the others.
        If lblRank4.Text = "1" Then
            C4 = C4 - Win3 - Win5 - Win6
            lblW4.Text = (Win3 * -1) - Win5 - Win6
            lblW4.ForeColor = Color.Green
            C1 = C1 + Win3
            C2 = C2 + Win5
            lblW1.Text = Win3
            lblW2.Text = Win5
            C3 = C3 + Win6
            lblW3.Text = Win6
        End If

        ' Colors are set after all transfers, so they follow the final balances.
        If C1 < 0 Then lblCash1.ForeColor = Color.Red
        If C2 < 0 Then lblCash2.ForeColor = Color.Red
        If C3 < 0 Then lblCash3.ForeColor = Color.Red
        If C4 < 0 Then lblCash4.ForeColor = Color.Red

        lblCash1.Text = C1
        lblCash2.Text = C2
        lblCash3.Text = C3
        lblCash4.Text = C4

    End Sub

End Class

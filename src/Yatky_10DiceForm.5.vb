' Drives the scoring, rolling and money-settlement parts of the ten-dice game form. Each scoring
' button writes a value to the score label of the enabled player and calls ButtonsOff and
' TotalScore. Unless LastTurn is set, it then resets the turn and moves to the next player. The
' roll button rerolls every black and red die whose keep box is clear, records their digits in
' DiceRolled and DiceRolledRed and their values in Dice1–Dice10, then calls Yatky, and after the
' fifth roll it forces Keep. Cash chooses a settlement routine from how many player labels are
' visible, and Cash2 and Cash3 turn score differences into transfers between the running balances.
Partial Public Class Yatky_10DiceForm
    Inherits System.Windows.Forms.Form

#Region "BUTTONS"

#Region "BUTTON - TURNS"

    ''' <summary>
    ''' Scores Kind(3) into the sstraight row. The Button7 handler below does the same with Kind(4)
    ''' and the straight row.
    ''' </summary>
    Public Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        ' The value returned here is discarded. LSS takes its value from the separate call on the
        ' next line.
        Kind(3)

        LSS = Kind(3)
        ' These Ifs are independent, so every player label that is enabled receives the value.
        ' Button9 uses an ElseIf chain, which writes only to the first enabled player.
        If lblPlayer1.Enabled = True Then lbl1_sstraight.Text = LSS
        If lblPlayer2.Enabled = True Then lbl2_sstraight.Text = LSS
        If lblPlayer3.Enabled = True Then lbl3_sstraight.Text = LSS
        If lblPlayer4.Enabled = True Then lbl4_sstraight.Text = LSS
        If lblPlayer5.Enabled = True Then lbl5_sstraight.Text = LSS
        If lblPlayer6.Enabled = True Then lbl6_sstraight.Text = LSS
        ' Joker and DiceScore are cleared so the next scoring action starts from zero.
        Joker = 0
        DiceScore = 0
        ' ButtonsOff runs right after a score is written, so the same roll cannot be scored a
        ' second time.
        ButtonsOff()
        TotalScore()

        'CHECK FOR LAST TURN
        If LastTurn = 0 Then
            ' ResetTurn and IncrementPlayer run only when LastTurn equals 0. For any other value
            ' the handler ends after scoring and the current player is not advanced.
            ResetTurn()
            IncrementPlayer()
        End If

    End Sub

    Public Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        Kind(4)

        ' Same flow as Button6, but with Kind(4) stored in LS and written to the straight row.
        LS = Kind(4)
        If lblPlayer1.Enabled = True Then lbl1_straight.Text = LS
        If lblPlayer2.Enabled = True Then lbl2_straight.Text = LS
        If lblPlayer3.Enabled = True Then lbl3_straight.Text = LS
        If lblPlayer4.Enabled = True Then lbl4_straight.Text = LS
        If lblPlayer5.Enabled = True Then lbl5_straight.Text = LS
        If lblPlayer6.Enabled = True Then lbl6_straight.Text = LS
        Joker = 0
        DiceScore = 0
        ButtonsOff()
        TotalScore()

        'CHECK FOR LAST TURN
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If

    End Sub

    ''' <summary>
    ''' Scores the sum of all ten dice, black and red, into the chance row. For example, black
    ''' 1,2,3,4,5 and red 6,6,6,6,6 give 15 + 30 = 45.
    ''' </summary>
    Public Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        Dim a As Integer = Dice1 + Dice2 + Dice3 + Dice4 + Dice5
        Dim b As Integer = Dice6 + Dice7 + Dice8 + Dice9 + Dice10
        ' The sum is built in two Integer halves and then added. DiceScore holds it only long
        ' enough to fill the labels and LCH, and is then cleared.
        DiceScore = a + b

        'CHANCE
        If lblPlayer1.Enabled = True Then lbl1_chance.Text = DiceScore
        If lblPlayer2.Enabled = True Then lbl2_chance.Text = DiceScore
        If lblPlayer3.Enabled = True Then lbl3_chance.Text = DiceScore
        If lblPlayer4.Enabled = True Then lbl4_chance.Text = DiceScore
        If lblPlayer5.Enabled = True Then lbl5_chance.Text = DiceScore
        If lblPlayer6.Enabled = True Then lbl6_chance.Text = DiceScore

        'LAST CHANCE
        LCH = DiceScore
        DiceScore = 0
        ButtonsOff()
        TotalScore()

        'CHECK FOR LAST TURN
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If

    End Sub

    ''' <summary>
    ''' Yatky row: LY is 100 only when Joker is exactly 1, and any other value scores 0.
    ''' </summary>
    Public Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        If Joker = 1 Then LY = 100 Else LY = 0

        ' An ElseIf chain, so only the first enabled player label is written. The value is also
        ' kept in that player's Y1–Y6 field as well as in the label.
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

        ' Unlike the other scoring handlers, this one leaves Joker and DiceScore as they are
        ' before switching buttons off.
        ButtonsOff()
        TotalScore()

        'CHECK FOR LAST TURN
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If

    End Sub

#End Region 'BUTTON - TURNS

#Region "BUTTON - HELP"

    ''' <summary>
    ''' Called after every scoring action, and is public so other parts of the class can use it too.
    ''' </summary>
    Public Sub ButtonsOff()

        ' Disables all nine Button scoring controls and btn1–btn6. They stay off until other code
        ' enables them again.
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
        ' Zeroes the stored values of the black dice, Dice1–Dice5.
        Dice1 = 0
        Dice2 = 0
        Dice3 = 0
        Dice4 = 0
        Dice5 = 0


    End Sub

#End Region 'BUTTON - HELP

#Region "BUTTON - MAIN"

#Region "BUTTON - MAIN - KEEP"

    'Keep
    Private Sub btnKeep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeep.Click

        ' Delegates to Keep(). The roll handler also calls Keep() itself after the fifth roll, so
        ' both paths share one routine.
        Keep()

    End Sub

#End Region 'BUTTON - MAIN - KEEP

#Region "BUTTON - MAIN - ROLL"

    'ROLL
    Private Sub btnRoll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRoll.Click

        'DISABLE MENU BUTTONS
        ThousandMenu.Enabled = False
        ' The menu items are disabled once rolling starts, so the menu settings cannot change in
        ' the middle of a turn.
        HundredMenu.Enabled = False
        OneMenu.Enabled = False
        TwoMenu.Enabled = False
        ThreeMenu.Enabled = False
        FourMenu.Enabled = False
        FiveMenu.Enabled = False
        SixMenu.Enabled = False

        ' Roll is incremented before any die is drawn, so the round-label tests further down see 1
        ' on the first roll of a turn.
        Roll += 1
        DiceRolled = "" 'blank value needed to re-calculate score
        DiceRolledRed = ""
        ' DiceCount is rebuilt from DiceRolled after both loops finish.
        DiceCount = 0
        DisableCheckedBoxes()
        ' Keep and Roll stay disabled while the dice are drawn and repainted, and are enabled
        ' again after the sound is started.
        btnKeep.Enabled = False
        btnRoll.Enabled = False

        'BLACK DICE
        For i As Integer = 1 To 5
            ' Select Case on the loop index runs exactly one die block per pass, so the loop runs
            ' die 1 to die 5 in order. That order fixes the digit order in DiceRolled.
            Select Case i
                Case 1
                    Dim diceresult As Integer
                    ' A checked keep box skips the die: its value stays in Dice1, its image stays
                    ' the same, and no digit is added. As a result, DiceRolled lists only the dice
                    ' rerolled this time.
                    If chkKeep1.Checked = False Then
                        diceresult = RollDice()
                        ' A RollDice result outside 1–6 matches no Case, so the die and DiceRolled
                        ' stay unchanged, though Refresh still runs.
                        Select Case diceresult
                            Case 1
                                imgDice1.Image = My.Resources.Dice1
                                DiceRolled &= "1"
                                Dice1 = 1
                            Case 2
                                imgDice1.Image = My.Resources.Dice2
                                DiceRolled &= "2"
                                Dice1 = 2
                            Case 3
                                imgDice1.Image = My.Resources.Dice3
                                DiceRolled &= "3"
                                Dice1 = 3
                            Case 4
                                imgDice1.Image = My.Resources.Dice4
                                DiceRolled &= "4"
                                Dice1 = 4
                            Case 5
                                imgDice1.Image = My.Resources.Dice5
                                DiceRolled &= "5"
                                Dice1 = 5
                            Case 6
                                imgDice1.Image = My.Resources.Dice6
                                DiceRolled &= "6"
                                Dice1 = 6
                        End Select
                        ' Refresh repaints the picture box at once instead of waiting for the
                        ' message loop, so each die appears as it is rolled inside this one
                        ' handler.
                        imgDice1.Refresh()
                    End If
                Case 2
                    Dim diceresult As Integer
                    If chkKeep2.Checked = False Then
                        diceresult = RollDice()
                        Select Case diceresult
                            Case 1
                                imgDice2.Image = My.Resources.Dice1
                                DiceRolled &= "1"
                                Dice2 = 1
                            Case 2
                                imgDice2.Image = My.Resources.Dice2
                                DiceRolled &= "2"
                                Dice2 = 2
                            Case 3
                                imgDice2.Image = My.Resources.Dice3
                                DiceRolled &= "3"
                                Dice2 = 3
                            Case 4
                                imgDice2.Image = My.Resources.Dice4
                                DiceRolled &= "4"
                                Dice2 = 4
                            Case 5
                                imgDice2.Image = My.Resources.Dice5
                                DiceRolled &= "5"
                                Dice2 = 5
                            Case 6
                                imgDice2.Image = My.Resources.Dice6
                                DiceRolled &= "6"
                                Dice2 = 6
                        End Select
                        imgDice2.Refresh()
                    End If
                Case 3
                    Dim diceresult As Integer
                    If chkKeep3.Checked = False Then
                        diceresult = RollDice()
                        Select Case diceresult
                            Case 1
                                imgDice3.Image = My.Resources.Dice1
                                DiceRolled &= "1"
                                Dice3 = 1
                            Case 2
                                imgDice3.Image = My.Resources.Dice2
                                DiceRolled &= "2"
                                Dice3 = 2
                            Case 3
                                imgDice3.Image = My.Resources.Dice3
                                DiceRolled &= "3"
                                Dice3 = 3
                            Case 4
                                imgDice3.Image = My.Resources.Dice4
                                DiceRolled &= "4"
                                Dice3 = 4
                            Case 5
                                imgDice3.Image = My.Resources.Dice5
                                DiceRolled &= "5"
                                Dice3 = 5
                            Case 6
                                imgDice3.Image = My.Resources.Dice6
                                DiceRolled &= "6"
                                Dice3 = 6
                        End Select
                        imgDice3.Refresh()
                    End If
                Case 4
                    Dim diceresult As Integer
                    If chkKeep4.Checked = False Then
                        diceresult = RollDice()
                        Select Case diceresult
                            Case 1
                                imgDice4.Image = My.Resources.Dice1
                                DiceRolled &= "1"
                                Dice4 = 1
                            Case 2
                                imgDice4.Image = My.Resources.Dice2
                                DiceRolled &= "2"
                                Dice4 = 2
                            Case 3
                                imgDice4.Image = My.Resources.Dice3
                                DiceRolled &= "3"
                                Dice4 = 3
                            Case 4
                                imgDice4.Image = My.Resources.Dice4
                                DiceRolled &= "4"
                                Dice4 = 4
                            Case 5
                                imgDice4.Image = My.Resources.Dice5
                                DiceRolled &= "5"
                                Dice4 = 5
                            Case 6
                                imgDice4.Image = My.Resources.Dice6
                                DiceRolled &= "6"
                                Dice4 = 6
                        End Select
                        imgDice4.Refresh()
                    End If
                Case 5
                    Dim diceresult As Integer
                    If chkKeep5.Checked = False Then
                        diceresult = RollDice()
                        Select Case diceresult
                            Case 1
                                imgDice5.Image = My.Resources.Dice1
                                DiceRolled &= "1"
                                Dice5 = 1
                            Case 2
                                imgDice5.Image = My.Resources.Dice2
                                DiceRolled &= "2"
                                Dice5 = 2
                            Case 3
                                imgDice5.Image = My.Resources.Dice3
                                DiceRolled &= "3"
                                Dice5 = 3
                            Case 4
                                imgDice5.Image = My.Resources.Dice4
                                DiceRolled &= "4"
                                Dice5 = 4
                            Case 5
                                imgDice5.Image = My.Resources.Dice5
                                DiceRolled &= "5"
                                Dice5 = 5
                            Case 6
                                imgDice5.Image = My.Resources.Dice6
                                DiceRolled &= "6"
                                Dice5 = 6
                        End Select
                        imgDice5.Refresh()
                    End If
            End Select
        Next

        'RED DICE
        For i As Integer = 1 To 5
            ' Red dice follow the same pattern, using RollDiceRed, the red images, and
            ' DiceRolledRed for the digits.
            Select Case i
                Case 1
                    Dim diceresult As Integer
                    ' The red dice read the same keep boxes as the black dice. Keeping position n
                    ' holds both the black and the red die at that position, for example chkKeep1
                    ' covers both Dice1 and Dice6.
                    If chkKeep1.Checked = False Then
                        diceresult = RollDiceRed()
                        Select Case diceresult
                            Case 1
                                imgDice1Red.Image = My.Resources.Dice1red
                                DiceRolledRed &= "1"
                                ' Red positions 1–5 store their values in Dice6–Dice10.
                                Dice6 = 1
                            Case 2
                                imgDice1Red.Image = My.Resources.Dice2red
                                DiceRolledRed &= "2"
                                Dice6 = 2
                            Case 3
                                imgDice1Red.Image = My.Resources.Dice3red
                                DiceRolledRed &= "3"
                                Dice6 = 3
                            Case 4
                                imgDice1Red.Image = My.Resources.Dice4red
                                DiceRolledRed &= "4"
                                Dice6 = 4
                            Case 5
                                imgDice1Red.Image = My.Resources.Dice5red
                                DiceRolledRed &= "5"
                                Dice6 = 5
                            Case 6
                                imgDice1Red.Image = My.Resources.Dice6red
                                DiceRolledRed &= "6"
                                Dice6 = 6
                        End Select
                        imgDice1Red.Refresh()
                    End If
                Case 2
                    Dim diceresult As Integer
                    If chkKeep2.Checked = False Then
                        diceresult = RollDiceRed()
                        Select Case diceresult
                            Case 1
                                imgDice2Red.Image = My.Resources.Dice1red
                                DiceRolledRed &= "1"
                                Dice7 = 1
                            Case 2
                                imgDice2Red.Image = My.Resources.Dice2red
                                DiceRolledRed &= "2"
                                Dice7 = 2
                            Case 3
                                imgDice2Red.Image = My.Resources.Dice3red
                                DiceRolledRed &= "3"
                                Dice7 = 3
                            Case 4
                                imgDice2Red.Image = My.Resources.Dice4red
                                DiceRolledRed &= "4"
                                Dice7 = 4
                            Case 5
                                imgDice2Red.Image = My.Resources.Dice5red
                                DiceRolledRed &= "5"
                                Dice7 = 5
                            Case 6
                                imgDice2Red.Image = My.Resources.Dice6red
                                DiceRolledRed &= "6"
                                Dice7 = 6
                        End Select
                        imgDice2Red.Refresh()
                    End If
                Case 3
                    Dim diceresult As Integer
                    If chkKeep3.Checked = False Then
                        diceresult = RollDiceRed()
                        Select Case diceresult
                            Case 1
                                imgDice3Red.Image = My.Resources.Dice1red
                                DiceRolledRed &= "1"
                                Dice8 = 1
                            Case 2
                                imgDice3Red.Image = My.Resources.Dice2red
                                DiceRolledRed &= "2"
                                Dice8 = 2
                            Case 3
                                imgDice3Red.Image = My.Resources.Dice3red
                                DiceRolledRed &= "3"
                                Dice8 = 3
                            Case 4
                                imgDice3Red.Image = My.Resources.Dice4red
                                DiceRolledRed &= "4"
                                Dice8 = 4
                            Case 5
                                imgDice3Red.Image = My.Resources.Dice5red
                                DiceRolledRed &= "5"
                                Dice8 = 5
                            Case 6
                                imgDice3Red.Image = My.Resources.Dice6red
                                DiceRolledRed &= "6"
                                Dice8 = 6
                        End Select
                        imgDice3Red.Refresh()
                    End If
                Case 4
                    Dim diceresult As Integer
                    If chkKeep4.Checked = False Then
                        diceresult = RollDiceRed()
                        Select Case diceresult
                            Case 1
                                imgDice4Red.Image = My.Resources.Dice1red
                                DiceRolledRed &= "1"
                                Dice9 = 1
                            Case 2
                                imgDice4Red.Image = My.Resources.Dice2red
                                DiceRolledRed &= "2"
                                Dice9 = 2
                            Case 3
                                imgDice4Red.Image = My.Resources.Dice3red
                                DiceRolledRed &= "3"
                                Dice9 = 3
                            Case 4
                                imgDice4Red.Image = My.Resources.Dice4red
                                DiceRolledRed &= "4"
                                Dice9 = 4
                            Case 5
                                imgDice4Red.Image = My.Resources.Dice5red
                                DiceRolledRed &= "5"
                                Dice9 = 5
                            Case 6
                                imgDice4Red.Image = My.Resources.Dice6red
                                DiceRolledRed &= "6"
                                Dice9 = 6
                        End Select
                        imgDice4Red.Refresh()
                    End If
                Case 5
                    Dim diceresult As Integer
                    If chkKeep5.Checked = False Then
                        diceresult = RollDiceRed()
                        Select Case diceresult
                            Case 1
                                imgDice5Red.Image = My.Resources.Dice1red
                                DiceRolledRed &= "1"
                                Dice10 = 1
                            Case 2
                                imgDice5Red.Image = My.Resources.Dice2red
                                DiceRolledRed &= "2"
                                Dice10 = 2
                            Case 3
                                imgDice5Red.Image = My.Resources.Dice3red
                                DiceRolledRed &= "3"
                                Dice10 = 3
                            Case 4
                                imgDice5Red.Image = My.Resources.Dice4red
                                DiceRolledRed &= "4"
                                Dice10 = 4
                            Case 5
                                imgDice5Red.Image = My.Resources.Dice5red
                                DiceRolledRed &= "5"
                                Dice10 = 5
                            Case 6
                                imgDice5Red.Image = My.Resources.Dice6red
                                DiceRolledRed &= "6"
                                Dice10 = 6
                        End Select
                        imgDice5Red.Refresh()
                    End If
            End Select
        Next

        'SOUND FILE
        If Sound = 1 Then My.Computer.Audio.Play(My.Resources.dice, AudioPlayMode.Background)

        ' Roll and Keep are enabled again before the fifth-roll check below, which can switch Roll
        ' back off.
        btnRoll.Enabled = True
        btnKeep.Enabled = True

        'GET NUMBER OF DICE
        DiceCount = Len(DiceRolled)

        ' DiceCount, set just above from the length of DiceRolled, counts the black dice rerolled
        ' this time. With boxes 1 and 3 checked and rolls of 4, 2 and 6, DiceRolled is "426" and
        ' DiceCount is 3. Yatky runs only after these fields and DiceRolledRed are filled.
        Yatky()

        'UPDATE ROUND COUNT AND SHUT DOWN AFTER 5th ROLL
        If Roll = 1 Then lblWinner.Text = "First round."
        If Roll = 2 Then lblWinner.Text = "Second round."
        If Roll = 3 Then lblWinner.Text = "Third round."
        If Roll = 4 Then lblWinner.Text = "Fourth round."
        ' On the fifth roll, Roll goes back to 0 for the next turn, the Roll button that was just
        ' enabled is disabled again, and Keep is forced. No round text is set for this roll.
        If Roll = 5 Then
            Roll = 0
            btnRoll.Enabled = False
            Keep()
        End If

        ' KeepFlag is cleared at the end of every roll, including after the forced Keep on the
        ' fifth roll.
        KeepFlag = 0

    End Sub

#End Region 'BUTTON - MAIN - ROLL

#End Region 'BUTTON - MAIN

#End Region 'BUTTONS

#Region "CASH"

#Region "CASH - FULL"

    ''' <summary>
    ''' Picks one settlement routine from the highest visible player label, assuming labels are
    ''' visible from player 1 upward. With players 1–4 visible, only the Cash4 test is true. With
    ''' only player 1 visible, nothing runs.
    ''' </summary>
    Public Sub Cash()

        ' When player 6 is visible, the later tests fail as long as player 5 is also visible, so
        ' only Cash6 runs.
        If lblPlayer6.Visible = True Then Cash6()
        If lblPlayer6.Visible = False And lblPlayer5.Visible = True Then Cash5()
        If lblPlayer5.Visible = False And lblPlayer4.Visible = True Then Cash4()
        If lblPlayer4.Visible = False And lblPlayer3.Visible = True Then Cash3()
        If lblPlayer3.Visible = False And lblPlayer2.Visible = True Then Cash2()

    End Sub

#End Region 'CASH - FULL

#Region "CASH - 2"

    ''' <summary>
    ''' Two-player settlement. The whole score difference between S1 and S2 moves between balances
    ''' C1 and C2.
    ''' </summary>
    Public Sub Cash2()

        ' Both balance labels are reset to green first, so a balance that is back at zero or above
        ' no longer shows the red from an earlier round.
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green

        ' aa is Decimal, so the division in hundred mode keeps fractions, for example a difference
        ' of 35 gives 3.5.
        Dim aa As Decimal
        If ThousandMenu.Checked = True Then
            aa = S1 - S2
        Else 'HUNDRED
            aa = (S1 - S2) / 10
        End If

        ' aa is signed and positive when player 1 scored more. Both blocks move the same amount in
        ' the same direction and differ only in which W label turns green. In hundred mode, S1=250
        ' and S2=180 give aa=7, so C1 gains 7 and C2 loses 7.
        If R1 = 1 Then
            C1 += aa
            lblW1.Text = aa
            lblW1.ForeColor = Color.Green
            C2 -= aa
            lblW2.Text = -aa
        End If

        ' If player 2 won, aa is negative. For example, S1=150 and S2=210 give aa=-6, so C1 drops
        ' by 6 and C2 rises by 6. When both R1 and R2 are 1, both blocks run. If neither is 1, no
        ' money moves.
        If R2 = 1 Then
            C2 -= aa
            lblW2.Text = -aa
            lblW2.ForeColor = Color.Green
            C1 += aa
            lblW1.Text = aa
        End If

        ' Only a balance below zero turns red, and a balance of exactly zero stays green.
        If C1 < 0 Then lblCash1.ForeColor = Color.Red
        If C2 < 0 Then lblCash2.ForeColor = Color.Red

        lblCash1.Text = C1
        lblCash2.Text = C2

    End Sub

#End Region 'CASH - 2

#Region "CASH - 3"

    ''' <summary>
    ''' Three-player settlement driven by the text of the rank labels. Each player ranked "1"
    ''' settles with each of the other two players.
    ''' </summary>
    Public Sub Cash3()

        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green

        ' These are the three pairwise differences. Each is positive when the lower-numbered
        ' player of the pair scored more.
        Dim aa, ab, ac As Decimal
        If ThousandMenu.Checked = True Then

            aa = S1 - S2
            ab = S1 - S3
            ac = S2 - S3

        Else 'HUNDRED
            aa = (S1 - S2) / 10
            ab = (S1 - S3) / 10
            ac = (S2 - S3) / 10
        End If

        ' Player 1 collects aa from player 2 and ab from player 3, and those two do not settle
        ' with each other. In thousand mode, S1=200, S2=150 and S3=100 give C1 +150, C2 -50 and C3
        ' -100, which sum to zero.
        If lblRank1.Text = "1" Then
            C1 += aa + ab
            lblW1.Text = aa + ab
            lblW1.ForeColor = Color.Green
            C2 -= aa
            C3 -= ab
            lblW2.Text = -aa
            lblW3.Text = -ab
        End If

        ' -aa + ac equals (S2-S1) + (S2-S3). In hundred mode, S1=120, S2=200 and S3=170 give aa=-8
        ' and ac=3, so C2 gains 11, C1 loses 8 and C3 loses 3.
        If lblRank2.Text = "1" Then
            C2 += -aa + ac
            lblW2.Text = -aa + ac
            lblW2.ForeColor = Color.Green
            C1 += aa
            C3 -= ac
            ' If player 1 was also ranked "1", the W1 amount written by the block above is kept
            ' instead of being replaced.
            If lblRank1.Text <> "1" Then lblW1.Text = aa
            lblW3.Text = -ac
        End If

        ' When player 3 wins, ab and ac are normally negative, so C1 and C2 fall while C3 rises by
        ' the same total. This block writes W1 and W2 without any check, replacing earlier values.
        If lblRank3.Text = "1" Then
            C3 += -ab - ac
            lblW3.Text = -ab - ac
            lblW3.ForeColor = Color.Green
            C1 += ab
            C2 += ac
            lblW1.Text = ab
            lblW2.Text = ac
        End If

        ' The same coloring rule as in Cash2, applied after all rank blocks have changed the
        ' balances.
        If C1 < 0 Then lblCash1.ForeColor = Color.Red
        If C2 < 0 Then lblCash2.ForeColor = Color.Red
        If C3 < 0 Then lblCash3.ForeColor = Color.Red

        lblCash1.Text = C1
        lblCash2.Text = C2
        lblCash3.Text = C3

    End Sub

#End Region 'CASH - 3

#End Region 'CASH

End Class

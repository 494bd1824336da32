' Handles the Roll button of a six-dice game form and settles cash between players when a game is
' paid out. btnRoll_Click rerolls every die whose keep box is unchecked, storing each face in the
' shared fields Dice1 to Dice6 and as a digit in DiceRolled. It then tests six-dice patterns,
' calls CheckForDuplicates, and decides whether the roll scored; a roll with no match and no 1 or
' 5 moves the running total into lblLostAmount. KeepFlag is cleared after every completed roll, so
' it must be set again before the next roll is accepted. Cash picks a CashN routine from
' PlayerNumber; it converts scores S1 to Sn into money, moves pairwise differences into the
' running balances C1 to Cn, then clears the turn state.
Option Explicit On
Partial Public Class Dice10k_6DiceForm
    Inherits System.Windows.Forms.Form

    Private Sub btnRoll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRoll.Click
        ' The menus are locked once rolling starts; ThousandMenu's checked state later picks the
        ' score divisor (10 or 100) in the Cash routines.
        ThousandMenu.Enabled = False
        HundredMenu.Enabled = False
        OneMenu.Enabled = False
        TwoMenu.Enabled = False
        ThreeMenu.Enabled = False
        FourMenu.Enabled = False
        FiveMenu.Enabled = False
        SixMenu.Enabled = False
        ThousandMenu.Enabled = False
        HundredMenu.Enabled = False
        lblPlayersTurn.Text = "ROLL DICE or PASS."
        ' lblLostAmount is filled only by the no-score branch further down, so a value still shown
        ' there means the last roll lost the turn; the turn is reset and the next player chosen
        ' before anything is rolled.
        If lblLostAmount.Text <> "" Then
            ResetTurn()
            IncrementPlayer()
            lblLostAmount.Text = ""
            LA = 0
        End If
        Dim DRN As Integer
        Dim DN1, DN2, DN3, DN4, DN5, DN6 As Integer
        Dim R As Integer
        Dim Cnt As Integer
        Dim TL As Integer
        ' DiceRolled gets one digit per die rolled on this press and none for kept dice, so its
        ' length is the number of dice actually rolled.
        DiceRolled = ""
        DiceCount = 0
        ' This check runs after the menus are locked, the lost turn is advanced and DiceRolled and
        ' DiceCount are cleared, so those steps take effect even when the roll is refused.
        If KeepFlag = 0 Then
            MessageBox.Show("You have to keep at least one die.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        If Sound = 1 Then My.Computer.Audio.Play(My.Resources.dice, AudioPlayMode.Background)
        DisableCheckedBoxes()
        lblMatchDice.Text = ""
        MD = 0
        btnKeep.Enabled = False
        btnRoll.Enabled = False

        ' The loop visits dice 1 to 6 in order; only unchecked dice get a new RollDice value,
        ' which sets the picture, the DiceN field and the next digit of DiceRolled. A value
        ' outside 1 to 6 matches no case and leaves that die unchanged.
        For i = 1 To 6
            Select Case i
                Case 1
                    If chkKeep1.Checked = False Then
                        DRN = RollDice()
                        Select Case DRN
                            Case 1
                                imgDice1.Image = My.Resources.Dice1
                                Dice1 = 1
                                DiceRolled = DiceRolled & "1"
                            Case 2
                                imgDice1.Image = My.Resources.Dice2
                                Dice1 = 2
                                DiceRolled = DiceRolled & "2"
                            Case 3
                                imgDice1.Image = My.Resources.Dice3
                                Dice1 = 3
                                DiceRolled = DiceRolled & "3"
                            Case 4
                                imgDice1.Image = My.Resources.Dice4
                                Dice1 = 4
                                DiceRolled = DiceRolled & "4"
                            Case 5
                                imgDice1.Image = My.Resources.Dice5
                                Dice1 = 5
                                DiceRolled = DiceRolled & "5"
                            Case 6
                                imgDice1.Image = My.Resources.Dice6
                                Dice1 = 6
                                DiceRolled = DiceRolled & "6"
                        End Select
                        ' Refresh repaints the picture box at once, so each die appears as it is
                        ' rolled instead of after the handler returns.
                        imgDice1.Refresh()
                    End If
                Case 2
                    If chkKeep2.Checked = False Then
                        DRN = RollDice()
                        Select Case DRN
                            Case 1
                                imgDice2.Image = My.Resources.Dice1
                                Dice2 = 1
                                ' The & operator turns the integer into its digit, so this appends
                                ' the same character as the quoted "1" used for the first die.
                                DiceRolled = DiceRolled & 1
                            Case 2
                                imgDice2.Image = My.Resources.Dice2
                                Dice2 = 2
                                DiceRolled = DiceRolled & 2
                            Case 3
                                imgDice2.Image = My.Resources.Dice3
                                Dice2 = 3
                                DiceRolled = DiceRolled & 3
                            Case 4
                                imgDice2.Image = My.Resources.Dice4
                                Dice2 = 4
                                DiceRolled = DiceRolled & 4
                            Case 5
                                imgDice2.Image = My.Resources.Dice5
                                Dice2 = 5
                                DiceRolled = DiceRolled & 5
                            Case 6
                                imgDice2.Image = My.Resources.Dice6
                                Dice2 = 6
                                DiceRolled = DiceRolled & 6
                        End Select
                        imgDice2.Refresh()
                    End If
                Case 3
                    If chkKeep3.Checked = False Then
                        DRN = RollDice()
                        Select Case DRN
                            Case 1
                                imgDice3.Image = My.Resources.Dice1
                                Dice3 = 1
                                DiceRolled = DiceRolled & 1
                            Case 2
                                imgDice3.Image = My.Resources.Dice2
                                Dice3 = 2
                                DiceRolled = DiceRolled & 2
                            Case 3
                                imgDice3.Image = My.Resources.Dice3
                                Dice3 = 3
                                DiceRolled = DiceRolled & 3
                            Case 4
                                imgDice3.Image = My.Resources.Dice4
                                Dice3 = 4
                                DiceRolled = DiceRolled & 4
                            Case 5
                                imgDice3.Image = My.Resources.Dice5
                                Dice3 = 5
                                DiceRolled = DiceRolled & 5
                            Case 6
                                imgDice3.Image = My.Resources.Dice6
                                Dice3 = 6
                                DiceRolled = DiceRolled & 6
                        End Select
                        imgDice3.Refresh()
                    End If
                Case 4
                    If chkKeep4.Checked = False Then
                        DRN = RollDice()
                        Select Case DRN
                            Case 1
                                imgDice4.Image = My.Resources.Dice1
                                Dice4 = 1
                                DiceRolled = DiceRolled & 1
                            Case 2
                                imgDice4.Image = My.Resources.Dice2
                                Dice4 = 2
                                DiceRolled = DiceRolled & 2
                            Case 3
                                imgDice4.Image = My.Resources.Dice3
                                Dice4 = 3
                                DiceRolled = DiceRolled & 3
                            Case 4
                                imgDice4.Image = My.Resources.Dice4
                                Dice4 = 4
                                DiceRolled = DiceRolled & 4
                            Case 5
                                imgDice4.Image = My.Resources.Dice5
                                Dice4 = 5
                                DiceRolled = DiceRolled & 5
                            Case 6
                                imgDice4.Image = My.Resources.Dice6
                                Dice4 = 6
                                DiceRolled = DiceRolled & 6
                        End Select
                        imgDice4.Refresh()
                    End If
                Case 5
                    If chkKeep5.Checked = False Then
                        DRN = RollDice()
                        Select Case DRN
                            Case 1
                                imgDice5.Image = My.Resources.Dice1
                                Dice5 = 1
                                DiceRolled = DiceRolled & 1
                            Case 2
                                imgDice5.Image = My.Resources.Dice2
                                Dice5 = 2
                                DiceRolled = DiceRolled & 2
                            Case 3
                                imgDice5.Image = My.Resources.Dice3
                                Dice5 = 3
                                DiceRolled = DiceRolled & 3
                            Case 4
                                imgDice5.Image = My.Resources.Dice4
                                Dice5 = 4
                                DiceRolled = DiceRolled & 4
                            Case 5
                                imgDice5.Image = My.Resources.Dice5
                                Dice5 = 5
                                DiceRolled = DiceRolled & 5
                            Case 6
                                imgDice5.Image = My.Resources.Dice6
                                Dice5 = 6
                                DiceRolled = DiceRolled & 6
                        End Select
                        imgDice5.Refresh()
                    End If
                Case 6
                    If chkKeep6.Checked = False Then
                        DRN = RollDice()
                        Select Case DRN
                            Case 1
                                imgDice6.Image = My.Resources.Dice1
                                Dice6 = 1
                                DiceRolled = DiceRolled & 1
                            Case 2
                                imgDice6.Image = My.Resources.Dice2
                                Dice6 = 2
                                DiceRolled = DiceRolled & 2
                            Case 3
                                imgDice6.Image = My.Resources.Dice3
                                Dice6 = 3
                                DiceRolled = DiceRolled & 3
                            Case 4
                                imgDice6.Image = My.Resources.Dice4
                                Dice6 = 4
                                DiceRolled = DiceRolled & 4
                            Case 5
                                imgDice6.Image = My.Resources.Dice5
                                Dice6 = 5
                                DiceRolled = DiceRolled & 5
                            Case 6
                                imgDice6.Image = My.Resources.Dice6
                                Dice6 = 6
                                DiceRolled = DiceRolled & 6
                        End Select
                        imgDice6.Refresh()
                    End If
            End Select
        Next i
        ' Roll is re-enabled here but may be disabled again below by a special pattern or a roll
        ' that scores nothing.
        btnRoll.Enabled = True

        DiceCount = Len(DiceRolled)

        ' The six-dice patterns are tested only when all six dice were rolled on this press. Strt,
        ' ThreeP and Two3K are read next but are not reset anywhere in this method.
        If DiceCount = 6 Then
            Straight()
            ThreePairs()
            Two3ofKind()
        End If
        ' When any of the three patterns is present, every die is marked kept and locked, and both
        ' Roll and Pass are disabled.
        If Strt = True Or ThreeP = True Or Two3K = True Then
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
            chkKeep6.Checked = True
            chkKeep6.Enabled = False
            btnRoll.Enabled = False
            btnPass.Enabled = False
        End If
        ' Matching is checked only when three or more dice were rolled and no special pattern was
        ' found. lblMatchDice was cleared earlier in this handler, so any text it holds at the
        ' next test was written by the calls made since then.
        If DiceCount > 2 And Strt = False And ThreeP = False And Two3K = False Then
            CheckForDuplicates()
        End If
        Cnt = 0
        ' With no match, the roll scores only if a rolled die is a 1 or a 5. Mid returns a
        ' one-character string, which the assignment turns into an integer. For example, "2346"
        ' leaves Cnt at 0 and the turn is lost, while "2356" finds the 5 at position 3 and stops
        ' looking.
        If lblMatchDice.Text = "" Then
            TL = Len(DiceRolled)
            For i = 1 To TL
                R = Mid(DiceRolled, i, 1)
                If R = 1 Or R = 5 Then
                    Cnt = 1
                    Exit For
                End If
            Next i
            If Cnt = 0 Then
                ' An empty running total loses nothing, so the lost amount shows 0; otherwise the
                ' whole running total moves into lblLostAmount and TS becomes 0. In both cases
                ' only Pass stays enabled.
                If lblTotalScore.Text = "" Then
                    lblLostAmount.Text = "0"
                    LA = 0
                    lblPlayersTurn.Text = "No score - click PASS."
                    btnRoll.Enabled = False
                    btnPass.Enabled = True
                    Label1.Focus()
                Else
                    lblLostAmount.Text = lblTotalScore.Text
                    lblTotalScore.Text = "0"
                    TS = 0
                    lblPlayersTurn.Text = "No score - click PASS."
                    btnRoll.Enabled = False
                    btnPass.Enabled = True
                End If
                ' Every keep box is locked after a roll that scores nothing, so no die can be kept
                ' before passing.
                chkKeep1.Enabled = False
                chkKeep2.Enabled = False
                chkKeep3.Enabled = False
                chkKeep4.Enabled = False
                chkKeep5.Enabled = False
                chkKeep6.Enabled = False
            End If
        Else
            ' When a match was found, each unkept die whose face ReturnDiceNumber gives as equal
            ' to DiceMatched has its keep box disabled; the box stays unchecked and the other dice
            ' are not touched.
            For i = 1 To 6
                Select Case i
                    Case 1
                        If chkKeep1.Checked = False Then
                            DN1 = ReturnDiceNumber(1)
                            If DN1 = DiceMatched Then
                                chkKeep1.Enabled = False
                            End If
                        End If
                    Case 2
                        If chkKeep2.Checked = False Then
                            DN2 = ReturnDiceNumber(2)
                            If DN2 = DiceMatched Then
                                chkKeep2.Enabled = False
                            End If
                        End If
                    Case 3
                        If chkKeep3.Checked = False Then
                            DN3 = ReturnDiceNumber(3)
                            If DN3 = DiceMatched Then
                                chkKeep3.Enabled = False
                            End If
                        End If
                    Case 4
                        If chkKeep4.Checked = False Then
                            DN4 = ReturnDiceNumber(4)
                            If DN4 = DiceMatched Then
                                chkKeep4.Enabled = False
                            End If
                        End If
                    Case 5
                        If chkKeep5.Checked = False Then
                            DN5 = ReturnDiceNumber(5)
                            If DN5 = DiceMatched Then
                                chkKeep5.Enabled = False
                            End If
                        End If
                    Case 6
                        If chkKeep6.Checked = False Then
                            DN6 = ReturnDiceNumber(6)
                            If DN6 = DiceMatched Then
                                chkKeep6.Enabled = False
                            End If
                        End If
                End Select
            Next i
        End If
        ' Cleared after every roll that gets this far, including busts and special patterns, so
        ' the next press is refused until KeepFlag is set again.
        KeepFlag = 0
    End Sub

    ''' <summary>
    ''' Only PlayerNumber values 2 to 6 trigger a payout; any other value skips it but still clears
    ''' the running total, TS and Tie and calls InitImages.
    ''' </summary>
    Public Sub Cash()
        If PlayerNumber = 6 Then Cash6()
        If PlayerNumber = 5 Then Cash5()
        If PlayerNumber = 4 Then Cash4()
        If PlayerNumber = 3 Then Cash3()
        If PlayerNumber = 2 Then Cash2()
        btnRoll.Enabled = False
        lblTotalScore.Text = ""
        TS = 0
        Tie = 0
        InitImages()
    End Sub
    ''' <summary>
    ''' Each score becomes money by dividing by 10 when ThousandMenu is checked and by 100
    ''' otherwise; CALC3 is player 1's money minus player 2's. For example, S1 = 10500 and S2 = 7200
    ''' with ThousandMenu checked give 1050 - 720 = 330.
    ''' </summary>
    Public Sub Cash2()
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        Dim CALC1 As Decimal
        Dim CALC2 As Decimal
        Dim CALC3 As Decimal
        If ThousandMenu.Checked = True Then
            CALC1 = S1 / 10
            CALC2 = S2 / 10
        Else
            CALC1 = S1 / 100
            CALC2 = S2 / 100
        End If
        CALC3 = CALC1 - CALC2
        ' R1 and R2 mark the winner. With R1 = 1 and CALC3 = 330, C1 gains 330 and C2 loses 330.
        ' If player 2 is ahead, CALC3 is negative (for example -330), and with R2 = 1 the
        ' subtraction gives C2 +330 and C1 -330. The total of the two balances is unchanged, and
        ' lblW1 and lblW2 show opposite amounts.
        If R1 = 1 Then
            C1 = C1 + CALC3
            lblW1.Text = CALC3
            lblW1.ForeColor = Color.Green
            C2 = C2 - CALC3
            lblW2.Text = CALC3 * -1
        End If
        If R2 = 1 Then
            C2 = C2 - CALC3
            lblW2.Text = CALC3 * -1
            lblW2.ForeColor = Color.Green
            C1 = C1 + CALC3
            lblW1.Text = CALC3
        End If
        ' Every balance label is reset to green at the start of the call, so only balances that
        ' are negative after this payout turn red.
        If C1 < 0 Then
            lblCash1.ForeColor = Color.Red
        End If
        If C2 < 0 Then
            lblCash2.ForeColor = Color.Red
        End If
        lblCash1.Text = C1
        lblCash2.Text = C2
    End Sub
    Public Sub Cash3()
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green
        Dim CALC1 As Decimal
        Dim CALC2 As Decimal
        Dim CALC3 As Decimal
        Dim CALC4 As Decimal
        Dim CALC5 As Decimal
        Dim CALC6 As Decimal
        If ThousandMenu.Checked = True Then
            CALC1 = S1 / 10
            CALC2 = S2 / 10
            CALC3 = S3 / 10
        Else
            CALC1 = S1 / 100
            CALC2 = S2 / 100
            CALC3 = S3 / 100
        End If
        ' CALC4, CALC5 and CALC6 are the money differences for the pairs 1-2, 1-3 and 2-3, each as
        ' the lower-numbered player minus the higher. Only the player whose lblRank shows "1" is
        ' paid, by each of the others. The other players settle nothing among themselves.
        CALC4 = CALC1 - CALC2
        CALC5 = CALC1 - CALC3
        CALC6 = CALC2 - CALC3
        ' Example: money 100, 60 and 40 give CALC4 = 40 and CALC5 = 60, so player 1 gains 100
        ' while players 2 and 3 lose 40 and 60.
        If lblRank1.Text = "1" Then
            C1 = C1 + CALC4 + CALC5
            lblW1.Text = CALC4 + CALC5
            lblW1.ForeColor = Color.Green
            C2 = C2 - CALC4
            C3 = C3 - CALC5
            lblW2.Text = CALC4 * -1
            lblW3.Text = CALC5 * -1
        End If
        ' Player 2 is second in pair 1-2 and first in pair 2-3, so CALC4 is negated and CALC6 is
        ' added. With money 60, 100 and 40, CALC4 = -40 and CALC6 = 60, so C2 gains 100.
        If lblRank2.Text = "1" Then
            C2 = C2 - CALC4 + CALC6
            lblW2.Text = (CALC4 * -1) + CALC6
            lblW2.ForeColor = Color.Green
            C1 = C1 + CALC4
            C3 = C3 - CALC6
            lblW1.Text = CALC4
            lblW3.Text = CALC6 * -1
        End If
        ' Player 3 is second in both of its pairs, so both differences are negated. The loser side
        ' of CALC6 goes to C2 with its sign unchanged.
        If lblRank3.Text = "1" Then
            C3 = C3 - CALC5 - CALC6
            lblW3.Text = (CALC5 * -1) - CALC6
            lblW3.ForeColor = Color.Green
            C1 = C1 + CALC5
            C2 = C2 + CALC6
            lblW1.Text = CALC5
            lblW2.Text = CALC6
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
    Public Sub Cash4()
        lblCash1.ForeColor = Color.Green
        lblCash2.ForeColor = Color.Green
        lblCash3.ForeColor = Color.Green
        lblCash4.ForeColor = Color.Green
        Dim CALC1 As Decimal
        Dim CALC2 As Decimal
        Dim CALC3 As Decimal
        Dim CALC4 As Decimal
        Dim CALC5 As Decimal
        Dim CALC6 As Decimal
        Dim CALC7 As Decimal
        Dim CALC8 As Decimal
        Dim CALC9 As Decimal
        Dim CALC10 As Decimal
        If ThousandMenu.Checked = True Then
            CALC1 = S1 / 10
            CALC2 = S2 / 10
            CALC3 = S3 / 10
            CALC4 = S4 / 10
        Else
            CALC1 = S1 / 100
            CALC2 = S2 / 100
            CALC3 = S3 / 100
            CALC4 = S4 / 100
        End If
        ' The six pairwise differences follow the same lower-minus-higher order as Cash3: CALC5 is
        ' 1-2, CALC6 is 1-3, CALC7 is 1-4, CALC8 is 2-3, CALC9 is 2-4 and CALC10 is 3-4.
        CALC5 = CALC1 - CALC2
        CALC6 = CALC1 - CALC3
        CALC7 = CALC1 - CALC4
        CALC8 = CALC2 - CALC3
        CALC9 = CALC2 - CALC4
        CALC10 = CALC3 - CALC4
        If lblRank1.Text = "1" Then
            C1 = C1 + CALC5 + CALC6 + CALC7
            lblW1.Text = CALC5 + CALC6 + CALC7
            lblW1.ForeColor = Color.Green
            C2 = C2 - CALC5
            C3 = C3 - CALC6
            lblW2.Text = CALC5 * -1
            lblW3.Text = CALC6 * -1
            C4 = C4 - CALC7
            lblW4.Text = CALC7 * -1
        End If
        If lblRank2.Text = "1" Then
            C2 = C2 - CALC5 + CALC8 + CALC9
            lblW2.Text = (CALC5 * -1) + CALC8 + CALC9
            lblW2.ForeColor = Color.Green
            C1 = C1 + CALC5
            C3 = C3 - CALC8
            lblW1.Text = CALC5
            lblW3.Text = CALC8 * -1
            C4 = C4 - CALC9
            lblW4.Text = CALC9 * -1
        End If
        ' Player 3 is second in pairs 1-3 and 2-3 and first in pair 3-4, so CALC6 and CALC8 are
        ' subtracted and CALC10 is added. Each other player's balance moves by the matching amount
        ' with the opposite sign, so the four balances still sum to the same total.
        If lblRank3.Text = "1" Then
            C3 = C3 - CALC6 - CALC8 + CALC10
            lblW3.Text = (CALC6 * -1) - CALC8 + CALC10
            lblW3.ForeColor = Color.Green
            C1 = C1 + CALC6
            C2 = C2 + CALC8
            lblW1.Text = CALC6
            lblW2.Text = CALC8
            C4 = C4 - CALC10
            lblW4.Text = CALC10 * -1
        End If
        ' Player 4 is second in all three of its pairs, so all three differences are negated. With
        ' money 10, 20, 30 and 100, player 4 gains 90 + 80 + 70 = 240.
        If lblRank4.Text = "1" Then
            C4 = C4 - CALC7 - CALC9 - CALC10
            lblW4.Text = (CALC7 * -1) - CALC9 - CALC10
            lblW4.ForeColor = Color.Green
            C1 = C1 + CALC7
            C2 = C2 + CALC9
            lblW1.Text = CALC7
            lblW2.Text = CALC9
            C3 = C3 + CALC10
            lblW3.Text = CALC10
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
        If C4 < 0 Then
            lblCash4.ForeColor = Color.Red
        End If
        lblCash1.Text = C1
        lblCash2.Text = C2
        lblCash3.Text = C3
        lblCash4.Text = C4
    End Sub
End Class

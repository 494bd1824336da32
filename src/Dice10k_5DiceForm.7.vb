' Part of a Windows Forms dice game that resets a turn, rolls dice, saves the game to My.Settings,
' shows the controls for the chosen number of players and announces a tie or a single winner. Most
' methods work on fields and controls that the form's other parts share, such as D1 to D5, R1 to
' R6, S1 to S6, Out1 to Out6 and the button states. TiedGame must call ResetTurn before
' IncrementPlayerTie. Winner sets the winner label and then calls Cash. The name text boxes copy
' their text into the matching player labels as the user types.
Partial Public Class Dice10k_5DiceForm
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Calls InitImages first, then leaves Roll as the only enabled button. It clears three labels,
    ''' setting each paired field to 0 and each label to an empty string. It disables all five keep
    ''' check boxes, so no die can be kept from the fresh state. KeepFlag is set to 1 as the last
    ''' step.
    ''' </summary>
    Public Sub ResetTurn()

        InitImages()

        btnRoll.Enabled = True
        btnPass.Enabled = False
        btnKeep.Enabled = False

        lblMatchDice.Text = ""
        MD = 0
        lblTotalScore.Text = ""
        TS = 0
        lblLostAmount.Text = ""
        LA = 0
        chkKeep1.Enabled = False
        chkKeep2.Enabled = False
        chkKeep3.Enabled = False
        chkKeep4.Enabled = False
        chkKeep5.Enabled = False


        KeepFlag = 1


    End Sub


    ''' <summary>
    ''' Takes a column from 1 to 5 and reads D1 to D5 for that column. It returns the value only if
    ''' that value is a whole number from 0 to 6, and returns 0 otherwise. For example, column 3
    ''' with D3 = 4 returns 4. Column 7, or D2 = 9 in column 2, falls through every case, so
    ''' DiceNumber stays at its starting 0.
    ''' </summary>
    Private Function ReturnDiceNumber(ByVal dice_column As Integer) As Integer

        Dim DiceNumber As Integer = 0
        Select Case dice_column
            Case 1 : Select Case D1
                    Case 0 : DiceNumber = 0
                    Case 1 : DiceNumber = 1
                    Case 2 : DiceNumber = 2
                    Case 3 : DiceNumber = 3
                    Case 4 : DiceNumber = 4
                    Case 5 : DiceNumber = 5
                    Case 6 : DiceNumber = 6
                End Select
            Case 2 : Select Case D2
                    Case 0 : DiceNumber = 0
                    Case 1 : DiceNumber = 1
                    Case 2 : DiceNumber = 2
                    Case 3 : DiceNumber = 3
                    Case 4 : DiceNumber = 4
                    Case 5 : DiceNumber = 5
                    Case 6 : DiceNumber = 6
                End Select
            Case 3 : Select Case D3
                    Case 0 : DiceNumber = 0
                    Case 1 : DiceNumber = 1
                    Case 2 : DiceNumber = 2
                    Case 3 : DiceNumber = 3
                    Case 4 : DiceNumber = 4
                    Case 5 : DiceNumber = 5
                    Case 6 : DiceNumber = 6
                End Select
            Case 4 : Select Case D4
                    Case 0 : DiceNumber = 0
                    Case 1 : DiceNumber = 1
                    Case 2 : DiceNumber = 2
                    Case 3 : DiceNumber = 3
                    Case 4 : DiceNumber = 4
                    Case 5 : DiceNumber = 5
                    Case 6 : DiceNumber = 6
                End Select
            Case 5 : Select Case D5
                    Case 0 : DiceNumber = 0
                    Case 1 : DiceNumber = 1
                    Case 2 : DiceNumber = 2
                    Case 3 : DiceNumber = 3
                    Case 4 : DiceNumber = 4
                    Case 5 : DiceNumber = 5
                    Case 6 : DiceNumber = 6
                End Select
        End Select
        Return DiceNumber
    End Function 'returns dice number value

    ''' <summary>
    ''' The Static flag keeps its value between calls, so Randomize seeds Rnd from the timer once
    ''' per form instance, not on every roll.
    ''' </summary>
    Public Function RollDice() As Integer

        ' Randomize seeds from the system timer on the first roll only.
        Static seeded As Boolean
        If Not seeded Then
            Randomize()
            seeded = True
        End If
        ' Rnd gives a value from 0 up to but not including 1, so 6 * Rnd() + 1 lies from 1 up to 7
        ' and Int truncates it to 1 through 6. For example, Rnd = 0.52 gives 3.12 + 1 = 4.12,
        ' which becomes 4, and Rnd = 0.999 gives 6.994, which becomes 6.
        Return Int((6 * Rnd()) + 1)

    End Function 'rolling dice

    ''' <summary>
    ''' Writes the game number as a string, PlayerNumber, C, all six cash labels and all six names
    ''' into My.Settings. All six slots are written even when fewer players are shown, so hidden
    ''' slots keep whatever text they hold. The method only assigns the values and does not call
    ''' My.Settings.Save itself.
    ''' </summary>
    Sub SaveGame()
        My.Settings.D5GameNo = CStr(G)
        My.Settings.D5PlayerNo = PlayerNumber
        My.Settings.D5Cash = C
        My.Settings.D5Cash1 = lblCash1.Text
        My.Settings.D5Cash2 = lblCash2.Text
        My.Settings.D5Cash3 = lblCash3.Text
        My.Settings.D5Cash4 = lblCash4.Text
        My.Settings.D5Cash5 = lblCash5.Text
        My.Settings.D5Cash6 = lblCash6.Text
        My.Settings.D5Name1 = txtName1.Text
        My.Settings.D5Name2 = txtName2.Text
        My.Settings.D5Name3 = txtName3.Text
        My.Settings.D5Name4 = txtName4.Text
        My.Settings.D5Name5 = txtName5.Text
        My.Settings.D5Name6 = txtName6.Text
        Exit Sub
    End Sub

    ''' <summary>
    ''' Stores count in PlayerNumber, then hides every slot 2 to 6 control before showing any.
    ''' Because of this, a smaller count after a larger one leaves no extra slots visible. Slot 1
    ''' controls are never hidden here.
    ''' </summary>
    Sub SetPlayerNumber(ByVal count As Integer)
        PlayerNumber = count
        Me.lblP2.Visible = False
        Me.txtName2.Visible = False
        Me.lblP3.Visible = False
        Me.txtName3.Visible = False
        Me.lblP4.Visible = False
        Me.txtName4.Visible = False
        Me.lblP5.Visible = False
        Me.txtName5.Visible = False
        Me.lblP6.Visible = False
        Me.txtName6.Visible = False
        Me.lblPlayer2.Visible = False
        Me.lblScore2.Visible = False
        Me.lblPlayer3.Visible = False
        Me.lblScore3.Visible = False
        Me.lblPlayer4.Visible = False
        Me.lblScore4.Visible = False
        Me.lblPlayer5.Visible = False
        Me.lblScore5.Visible = False
        Me.lblPlayer6.Visible = False
        Me.lblScore6.Visible = False
        Me.lblCash2.Visible = False
        Me.lblRank2.Visible = False
        Me.lblW2.Visible = False
        Me.lblCash3.Visible = False
        Me.lblRank3.Visible = False
        Me.lblW3.Visible = False
        Me.lblCash4.Visible = False
        Me.lblRank4.Visible = False
        Me.lblW4.Visible = False
        Me.lblCash5.Visible = False
        Me.lblRank5.Visible = False
        Me.lblW5.Visible = False
        Me.lblCash6.Visible = False
        Me.lblRank6.Visible = False
        Me.lblW6.Visible = False

        ' Each case shows slots 2 up to count, so the cases build on each other. For example,
        ' count = 3 shows the name box, labels, cash, rank and W label for slots 2 and 3, and
        ' slots 4 to 6 stay hidden. A count outside 1 to 6 matches no case, so only slot 1 stays
        ' visible and lblCash1 keeps its text.
        Select Case count

            Case 1
                ' Only a one-player game clears lblCash1. No other count touches slot 1's cash
                ' text.
                Me.lblCash1.Text = ""

            Case 2
                Me.lblP2.Visible = True
                Me.txtName2.Visible = True
                Me.lblPlayer2.Visible = True
                Me.lblScore2.Visible = True
                Me.lblW2.Visible = True
                Me.lblCash2.Visible = True
                Me.lblRank2.Visible = True

            Case 3
                Me.lblP2.Visible = True
                Me.txtName2.Visible = True
                Me.lblP3.Visible = True
                Me.txtName3.Visible = True
                Me.lblPlayer2.Visible = True
                Me.lblScore2.Visible = True
                Me.lblW2.Visible = True
                Me.lblPlayer3.Visible = True
                Me.lblScore3.Visible = True
                Me.lblW3.Visible = True
                Me.lblCash2.Visible = True
                Me.lblRank2.Visible = True
                Me.lblCash3.Visible = True
                Me.lblRank3.Visible = True

            Case 4
                Me.lblP2.Visible = True
                Me.txtName2.Visible = True
                Me.lblP3.Visible = True
                Me.txtName3.Visible = True
                Me.lblP4.Visible = True
                Me.txtName4.Visible = True
                Me.lblPlayer2.Visible = True
                Me.lblScore2.Visible = True
                Me.lblW2.Visible = True
                Me.lblPlayer3.Visible = True
                Me.lblScore3.Visible = True
                Me.lblW3.Visible = True
                Me.lblPlayer4.Visible = True
                Me.lblScore4.Visible = True
                Me.lblW4.Visible = True
                Me.lblCash2.Visible = True
                Me.lblRank2.Visible = True
                Me.lblCash3.Visible = True
                Me.lblRank3.Visible = True
                Me.lblCash4.Visible = True
                Me.lblRank4.Visible = True

            Case 5
                Me.lblP2.Visible = True
                Me.txtName2.Visible = True
                Me.lblP3.Visible = True
                Me.txtName3.Visible = True
                Me.lblP4.Visible = True
                Me.txtName4.Visible = True
                Me.lblP5.Visible = True
                Me.txtName5.Visible = True
                Me.lblPlayer2.Visible = True
                Me.lblScore2.Visible = True
                Me.lblW2.Visible = True
                Me.lblPlayer3.Visible = True
                Me.lblScore3.Visible = True
                Me.lblW3.Visible = True
                Me.lblPlayer4.Visible = True
                Me.lblScore4.Visible = True
                Me.lblW4.Visible = True
                Me.lblPlayer5.Visible = True
                Me.lblScore5.Visible = True
                Me.lblW5.Visible = True
                Me.lblCash2.Visible = True
                Me.lblRank2.Visible = True
                Me.lblCash3.Visible = True
                Me.lblRank3.Visible = True
                Me.lblCash4.Visible = True
                Me.lblRank4.Visible = True
                Me.lblCash5.Visible = True
                Me.lblRank5.Visible = True

            Case 6
                Me.lblP2.Visible = True
                Me.txtName2.Visible = True
                Me.lblP3.Visible = True
                Me.txtName3.Visible = True
                Me.lblP4.Visible = True
                Me.txtName4.Visible = True
                Me.lblP5.Visible = True
                Me.txtName5.Visible = True
                Me.lblP6.Visible = True
                Me.txtName6.Visible = True
                Me.lblPlayer2.Visible = True
                Me.lblScore2.Visible = True
                Me.lblW2.Visible = True
                Me.lblPlayer3.Visible = True
                Me.lblScore3.Visible = True
                Me.lblW3.Visible = True
                Me.lblPlayer4.Visible = True
                Me.lblScore4.Visible = True
                Me.lblW4.Visible = True
                Me.lblPlayer5.Visible = True
                Me.lblScore5.Visible = True
                Me.lblW5.Visible = True
                Me.lblPlayer6.Visible = True
                Me.lblScore6.Visible = True
                Me.lblW6.Visible = True
                Me.lblCash2.Visible = True
                Me.lblRank2.Visible = True
                Me.lblCash3.Visible = True
                Me.lblRank3.Visible = True
                Me.lblCash4.Visible = True
                Me.lblRank4.Visible = True
                Me.lblCash5.Visible = True
                Me.lblRank5.Visible = True
                Me.lblCash6.Visible = True
                Me.lblRank6.Visible = True

        End Select

    End Sub 'set number of players
    ''' <summary>
    ''' Increments Tie and shows T in red in the winner label. It then sets the Out flag to 1 for
    ''' every score below 10000. For example, with S1 = 10200, S2 = 10200 and S3 = 8500, only Out3
    ''' is set, and Out1 and Out2 keep their values. These flags are only ever set here, never
    ''' cleared. ResetTurn runs before IncrementPlayerTie, so the turn controls are back in their
    ''' starting state when that call runs.
    ''' </summary>
    Public Sub TiedGame()
        Tie += 1
        Me.lblWinner.Visible = True
        Me.lblWinner.ForeColor = System.Drawing.Color.Red
        Me.lblWinner.Text = T
        If S1 < 10000 Then Out1 = 1
        If S2 < 10000 Then Out2 = 1
        If S3 < 10000 Then Out3 = 1
        If S4 < 10000 Then Out4 = 1
        If S5 < 10000 Then Out5 = 1
        If S6 < 10000 Then Out6 = 1

        ResetTurn()
        IncrementPlayerTie()

        Exit Sub
    End Sub

    ''' <summary>
    ''' Handles txtName1 despite its name. Every change to player 1's name re-enables Roll and
    ''' rebuilds the turn prompt from the copied label. For example, typing P1 makes the prompt read
    ''' "P1 - ROLL DICE." None of the other name boxes touch Roll or the prompt.
    ''' </summary>
    Sub lblPlayer1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName1.TextChanged
        Me.btnRoll.Enabled = True
        Me.lblPlayer1.Text() = Me.txtName1.Text
        Me.lblPlayersTurn.Text() = Me.lblPlayer1.Text &
            " - ROLL DICE."

        Exit Sub
    End Sub

    ''' <summary>
    ''' Only copies the name into the player label. Roll and the turn prompt are left as they are.
    ''' </summary>
    Sub txtName2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName2.TextChanged
        lblPlayer2.Text = txtName2.Text
        Exit Sub
    End Sub

    Sub txtName3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName3.TextChanged
        lblPlayer3.Text = txtName3.Text
        Exit Sub
    End Sub

    Sub txtName4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName4.TextChanged
        lblPlayer4.Text = txtName4.Text
        Exit Sub
    End Sub

    Sub txtName5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName5.TextChanged
        lblPlayer5.Text = txtName5.Text
        Exit Sub
    End Sub

    Sub txtName6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName6.TextChanged
        lblPlayer6.Text = txtName6.Text
        Exit Sub
    End Sub

    ''' <summary>
    ''' Each case requires exactly one of R1 to R6 to equal 1 while all the others are greater than
    ''' 1. These conditions exclude each other, so at most one case writes the label. For example, R
    ''' = 2, 1, 3, 4, 5, 6 matches only case 2 and shows lblPlayer2's text followed by W. If R1 and
    ''' R2 both equal 1, or any R is 0, nothing matches and the winner label is left unchanged. The
    ''' loop with Select is the same as six checks made in order.
    ''' </summary>
    Public Sub Winner()
        Dim i As Integer
        For i = 1 To 6
            Select Case i
                Case 1
                    If R1 = 1 And R2 > 1 And R3 > 1 And R4 > 1 And R5 > 1 And R6 > 1 Then
                        Me.lblWinner.Visible = True
                        Me.lblWinner.ForeColor = System.Drawing.Color.Red
                        Me.lblWinner.Text() = lblPlayer1.Text & W
                    End If
                Case 2
                    If R1 > 1 And R2 = 1 And R3 > 1 And R4 > 1 And R5 > 1 And R6 > 1 Then
                        Me.lblWinner.Visible = True
                        Me.lblWinner.ForeColor = System.Drawing.Color.Red
                        Me.lblWinner.Text() = lblPlayer2.Text & W
                    End If
                Case 3
                    If R1 > 1 And R2 > 1 And R3 = 1 And R4 > 1 And R5 > 1 And R6 > 1 Then
                        Me.lblWinner.Visible = True
                        Me.lblWinner.ForeColor = System.Drawing.Color.Red
                        Me.lblWinner.Text() = lblPlayer3.Text & W
                    End If
                Case 4
                    If R1 > 1 And R2 > 1 And R3 > 1 And R4 = 1 And R5 > 1 And R6 > 1 Then
                        Me.lblWinner.Visible = True
                        Me.lblWinner.ForeColor = System.Drawing.Color.Red
                        Me.lblWinner.Text() = lblPlayer4.Text & W
                    End If
                Case 5
                    If R1 > 1 And R2 > 1 And R3 > 1 And R4 > 1 And R5 = 1 And R6 > 1 Then
                        Me.lblWinner.Visible = True
                        Me.lblWinner.ForeColor = System.Drawing.Color.Red
                        Me.lblWinner.Text() = lblPlayer5.Text & W
                    End If
                Case 6
                    If R1 > 1 And R2 > 1 And R3 > 1 And R4 > 1 And R5 > 1 And R6 = 1 Then
                        Me.lblWinner.Visible = True
                        Me.lblWinner.ForeColor = System.Drawing.Color.Red
                        Me.lblWinner.Text() = lblPlayer6.Text & W
                    End If
            End Select
        Next
        ' The end prompt and Cash run every time, whether or not a single winner was found above.
        Me.lblPlayersTurn.Text() = "Game ends."
        Cash()
        Exit Sub
    End Sub

End Class

' Runs the dice, scoring and end-of-game steps of a form that holds ten dice fields (Dice1 to
' Dice10) and up to six players. Scoring and the special both work through shared fields: Yatky
' sets the pending LY and Joker values, and TotalScore adds all pending category values into each
' player's running totals, then zeroes them and calls EndGame. TiedGame reads the rank fields R1
' to R6 and either handles a shared first rank or calls Winner, which announces a sole winner,
' calls Cash, disables rolling and calls the Fill routine for the current player count.
' SetPlayerNumber shows only the controls for the chosen count. SaveGame copies counters, cash,
' names and labels on Yatky_Form into application settings.
Partial Public Class Yatky_10DiceForm
    Inherits System.Windows.Forms.Form

#Region "Method ReturnDiceNumber"
    ''' <summary>
    ''' Maps column 1 to 5 onto Dice1 to Dice5 and returns that die's face. A column outside 1 to 5,
    ''' or a face outside 0 to 6, falls through every case and returns the initial 0. Dice6 to
    ''' Dice10 cannot be read this way.
    ''' </summary>
    Private Function ReturnDiceNumber(ByVal dice_column As Integer) As Integer
        'BASED ON THE NUMBER IT WILL RETURN THE VALUE OF A SPECIFIC DICE
        'I KNOW THAT NUMBER AND THE DICE NUMBER COULD HAVE BEEN EQUAL BUT
        'SOMETIMES WHEN YOU CODE A LOT YOU TEND TO MISS THINGS.
        Dim num As Integer = 0
        Select Case dice_column
            Case 1
                Select Case Dice1
                    Case 0
                        num = 0
                    Case 1
                        num = 1
                    Case 2
                        num = 2
                    Case 3
                        num = 3
                    Case 4
                        num = 4
                    Case 5
                        num = 5
                    Case 6
                        num = 6
                End Select
            Case 2
                Select Case Dice2
                    Case 0
                        num = 0
                    Case 1
                        num = 1
                    Case 2
                        num = 2
                    Case 3
                        num = 3
                    Case 4
                        num = 4
                    Case 5
                        num = 5
                    Case 6
                        num = 6
                End Select
            Case 3
                Select Case Dice3
                    Case 0
                        num = 0
                    Case 1
                        num = 1
                    Case 2
                        num = 2
                    Case 3
                        num = 3
                    Case 4
                        num = 4
                    Case 5
                        num = 5
                    Case 6
                        num = 6
                End Select
            Case 4
                Select Case Dice4
                    Case 0
                        num = 0
                    Case 1
                        num = 1
                    Case 2
                        num = 2
                    Case 3
                        num = 3
                    Case 4
                        num = 4
                    Case 5
                        num = 5
                    Case 6
                        num = 6
                End Select
            Case 5
                Select Case Dice5
                    Case 0
                        num = 0
                    Case 1
                        num = 1
                    Case 2
                        num = 2
                    Case 3
                        num = 3
                    Case 4
                        num = 4
                    Case 5
                        num = 5
                    Case 6
                        num = 6
                End Select
        End Select
        Return num
    End Function

#End Region

#Region "Dice, saving, scoring, names and winner"

    ''' <summary>
    ''' Plays the clip only when Sound is 1. WaitToComplete blocks the calling thread until the clip
    ''' ends, so the form does not respond meanwhile, and callers such as Winner and Yatky continue
    ''' only afterwards.
    ''' </summary>
    Public Sub Reville()
        If Sound = 1 Then
            My.Computer.Audio.Play(My.Resources.reville, AudioPlayMode.WaitToComplete)
        End If
    End Sub

    Public Function RollDice() As Integer
        ' Randomize seeds from the system timer on the first call only.
        Static seeded As Boolean
        If Not seeded Then
            Randomize()
            seeded = True
        End If
        ' Rnd returns a value in [0, 1), so 6 * Rnd() + 1 lies in [1, 7) and Int truncates it to a
        ' whole face. For example, Rnd of 0.99 gives 6.94, which truncates to 6, and Rnd of 0
        ' gives exactly 1.
        Return Int((6 * Rnd()) + 1) 'THIS WILL RETURN A VALUE BETWEEN 1 AND 6
    End Function
    ''' <summary>
    ''' Same roll as RollDice but with its own Static flag, so its first call reseeds the shared Rnd
    ''' generator from the timer once more, whether or not RollDice has already run.
    ''' </summary>
    Public Function RollDiceRed() As Integer
        Static seeded As Boolean
        If Not seeded Then
            Randomize()
            seeded = True
        End If
        Return Int((6 * Rnd()) + 1)
    End Function

    ''' <summary>
    ''' Copies the game counter, the player count, seven cash values, six typed names and eighteen
    ''' labels of Yatky_Form into My.Settings; nothing is read back here.
    ''' </summary>
    Public Sub SaveGame()
        My.Settings.Y10GameNo = G
        My.Settings.Y10PlayerNo = PlayerNumber
        My.Settings.Y10Cash = C
        My.Settings.Y10Cash1 = C1
        My.Settings.Y10Cash2 = C2
        My.Settings.Y10Cash3 = C3
        My.Settings.Y10Cash4 = C4
        My.Settings.Y10Cash5 = C5
        My.Settings.Y10Cash6 = C6
        My.Settings.Y10Name1 = txtName1.Text
        My.Settings.Y10Name2 = txtName2.Text
        My.Settings.Y10Name3 = txtName3.Text
        My.Settings.Y10Name4 = txtName4.Text
        My.Settings.Y10Name5 = txtName5.Text
        My.Settings.Y10Name6 = txtName6.Text
        My.Settings.Y10N1 = Yatky_Form.Y10N1.Text
        My.Settings.Y10N2 = Yatky_Form.Y10N2.Text
        My.Settings.Y10N3 = Yatky_Form.Y10N3.Text
        My.Settings.Y10N4 = Yatky_Form.Y10N4.Text
        My.Settings.Y10N5 = Yatky_Form.Y10N5.Text
        My.Settings.Y10N6 = Yatky_Form.Y10N6.Text
        My.Settings.Y10S1 = Yatky_Form.Y10S1.Text
        My.Settings.Y10S2 = Yatky_Form.Y10S2.Text
        My.Settings.Y10S3 = Yatky_Form.Y10S3.Text
        My.Settings.Y10S4 = Yatky_Form.Y10S4.Text
        My.Settings.Y10S5 = Yatky_Form.Y10S5.Text
        My.Settings.Y10S6 = Yatky_Form.Y10S6.Text
        My.Settings.Y10D1 = Yatky_Form.Y10D1.Text
        My.Settings.Y10D2 = Yatky_Form.Y10D2.Text
        My.Settings.Y10D3 = Yatky_Form.Y10D3.Text
        My.Settings.Y10D4 = Yatky_Form.Y10D4.Text
        My.Settings.Y10D5 = Yatky_Form.Y10D5.Text
        My.Settings.Y10D6 = Yatky_Form.Y10D6.Text
    End Sub 'ok GameSaved

    ''' <summary>
    ''' Each player whose name label is enabled gets the same pending category values added. Upper
    ''' values L1 to L6 go into ScoreX1 and the lower ones into ScoreX2, and the shown total is
    ''' upper plus Bonus plus lower.
    ''' </summary>
    Public Sub TotalScore()
        Dim i As Integer
        ' Select Case inside the loop visits players 1 to 6 in order, one block each, so the order
        ' of updates is fixed by player number.
        For i = 1 To 6
            Select Case i
                Case 1
                    If lblPlayer1.Enabled = True Then
                        ' For example, Score11 of 50 plus pending upper values summing to 15 gives
                        ' 65, which reaches 63 and sets Bonus to 35. With Score12 at 40, S1
                        ' becomes 65 + 35 + 40 = 140.
                        Score11 = Score11 + L1 + L2 + L3 + L4 + L5 + L6
                        lbl1_score1.Text = Score11
                        If Score11 >= 63 Then
                            ' Bonus is one shared field, not one per player, and is only raised
                            ' here. Once set in this loop it stays 35 for the totals of later
                            ' players in the same pass, until it is zeroed after the loop.
                            Bonus = 35
                            lbl1_bonus.Text = Bonus
                        End If
                        ' The lower sum includes LY, which holds the 100 that Yatky puts there
                        ' when both dice sets are five of a kind.
                        Score12 = Score12 + L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        lbl1_score2.Text = Score12
                        S1 = Score11 + Bonus + Score12
                        lbl1_total.Text = S1
                        lblScore1.Text = S1
                        ' Counts how many scoring passes this player has received.
                        Hand1 = Hand1 + 1
                    End If
                Case 2
                    If lblPlayer2.Enabled = True Then
                        Score21 = Score21 + L1 + L2 + L3 + L4 + L5 + L6
                        lbl2_score1.Text = Score21
                        If Score21 >= 63 Then
                            Bonus = 35
                            lbl2_bonus.Text = Bonus
                        End If
                        Score22 = Score22 + L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        lbl2_score2.Text = Score22
                        S2 = Score21 + Bonus + Score22
                        lbl2_total.Text = S2
                        lblScore2.Text = S2
                        Hand2 = Hand2 + 1
                    End If
                Case 3
                    If lblPlayer3.Enabled = True Then
                        Score31 = Score31 + L1 + L2 + L3 + L4 + L5 + L6
                        lbl3_score1.Text = Score31
                        If Score31 >= 63 Then
                            Bonus = 35
                            lbl3_bonus.Text = Bonus
                        End If
                        Score32 = Score32 + L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        lbl3_score2.Text = Score32
                        S3 = Score31 + Bonus + Score32
                        lbl3_total.Text = S3
                        lblScore3.Text = S3
                        Hand3 = Hand3 + 1
                    End If
                Case 4
                    If lblPlayer4.Enabled = True Then
                        Score41 = Score41 + L1 + L2 + L3 + L4 + L5 + L6
                        lbl4_score1.Text = Score41
                        If Score41 >= 63 Then
                            Bonus = 35
                            lbl4_bonus.Text = Bonus
                        End If
                        Score42 = Score42 + L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        lbl4_score2.Text = Score42
                        S4 = Score41 + Bonus + Score42
                        lbl4_total.Text = S4
                        lblScore4.Text = S4
                        Hand4 = Hand4 + 1
                    End If
                Case 5
                    If lblPlayer5.Enabled = True Then
                        Score51 = Score51 + L1 + L2 + L3 + L4 + L5 + L6
                        lbl5_score1.Text = Score51
                        If Score51 >= 63 Then
                            Bonus = 35
                            lbl5_bonus.Text = Bonus
                        End If
                        Score52 = Score52 + L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        lbl5_score2.Text = Score52
                        S5 = Score51 + Bonus + Score52
                        lbl5_total.Text = S5
                        lblScore5.Text = S5
                        Hand5 = Hand5 + 1
                    End If
                Case 6
                    If lblPlayer6.Enabled = True Then
                        Score61 = Score61 + L1 + L2 + L3 + L4 + L5 + L6
                        lbl6_score1.Text = Score61
                        If Score61 >= 63 Then
                            Bonus = 35
                            lbl6_bonus.Text = Bonus
                        End If
                        Score62 = Score62 + L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        lbl6_score2.Text = Score62
                        S6 = Score61 + Bonus + Score62
                        lbl6_total.Text = S6
                        lblScore6.Text = S6
                        Hand6 = Hand6 + 1
                    End If
            End Select
        Next i

        ' Pending values are cleared so the next turn starts from zero; without this, the next
        ' call would add the same values again.
        L1 = 0 : L2 = 0 : L3 = 0 : L4 = 0 : L5 = 0 : L6 = 0
        L1P = 0 : L2P = 0 : L3K = 0 : L4K = 0 : LFH = 0 : LSS = 0 : LS = 0 : LCH = 0 : LY = 0
        Bonus = 0
        ' Joker, set by Yatky, is cleared together with the pending values.
        Joker = 0
        ' EndGame runs after every scoring pass, with the pending values already zeroed.
        EndGame()
    End Sub 'ok  Total all scores

    ''' <summary>
    ''' Hides every control for players 2 to 6, then shows those for players 2 up to count. Player
    ''' 1's controls are never hidden.
    ''' </summary>
    Public Sub SetPlayerNumber(ByVal count As Integer)
        PlayerNumber = count

        lblP2.Visible = False : txtName2.Visible = False
        lblP3.Visible = False : txtName3.Visible = False
        lblP4.Visible = False : txtName4.Visible = False
        lblP5.Visible = False : txtName5.Visible = False
        lblP6.Visible = False : txtName6.Visible = False

        lblPlayer2.Visible = False : lblScore2.Visible = False
        lblPlayer3.Visible = False : lblScore3.Visible = False
        lblPlayer4.Visible = False : lblScore4.Visible = False
        lblPlayer5.Visible = False : lblScore5.Visible = False
        lblPlayer6.Visible = False : lblScore6.Visible = False

        lblCash2.Visible = False : lblRank2.Visible = False : lblW2.Visible = False
        lblCash3.Visible = False : lblRank3.Visible = False : lblW3.Visible = False
        lblCash4.Visible = False : lblRank4.Visible = False : lblW4.Visible = False
        lblCash5.Visible = False : lblRank5.Visible = False : lblW5.Visible = False
        lblCash6.Visible = False : lblRank6.Visible = False : lblW6.Visible = False

        ' These five labels are blanked and then given the numbers 2 up to count: Label230 for 2,
        ' Label229 for 3, Label228 for 4, Label227 for 5 and Label204 for 6.
        Label204.Text = ""
        Label227.Text = ""
        Label228.Text = ""
        Label229.Text = ""
        Label230.Text = ""
        ' Every count other than 1 sets player 1's cash text to 1000, including counts outside 1
        ' to 6, which leave players 2 to 6 hidden. A single player gets an empty cash text
        ' instead.
        If Not count = 1 Then : lblCash1.Text = "1000" : End If

        ' Each case lists the full set of controls for players 2 to count rather than building on
        ' the previous case. A new per-player control must therefore be added to every case from
        ' that player's number up to 6.
        Select Case count
            Case 1
                lblCash1.Text = ""
            Case 2
                lblP2.Visible = True : txtName2.Visible = True
                lblPlayer2.Visible = True : lblScore2.Visible = True
                lblW2.Visible = True : lblCash2.Visible = True : lblRank2.Visible = True
                Label230.Text = "2"
            Case 3
                lblP2.Visible = True : txtName2.Visible = True : lblP3.Visible = True : txtName3.Visible = True
                lblPlayer2.Visible = True : lblScore2.Visible = True : lblW2.Visible = True
                lblPlayer3.Visible = True : lblScore3.Visible = True : lblW3.Visible = True
                lblCash2.Visible = True : lblRank2.Visible = True
                lblCash3.Visible = True : lblRank3.Visible = True
                Label230.Text = "2" : Label229.Text = "3"
            Case 4
                lblP2.Visible = True : txtName2.Visible = True : lblP3.Visible = True : txtName3.Visible = True : lblP4.Visible = True : txtName4.Visible = True
                lblPlayer2.Visible = True : lblScore2.Visible = True : lblW2.Visible = True
                lblPlayer3.Visible = True : lblScore3.Visible = True : lblW3.Visible = True
                lblPlayer4.Visible = True : lblScore4.Visible = True : lblW4.Visible = True
                lblCash2.Visible = True : lblRank2.Visible = True
                lblCash3.Visible = True : lblRank3.Visible = True
                lblCash4.Visible = True : lblRank4.Visible = True
                Label230.Text = "2" : Label229.Text = "3" : Label228.Text = "4"
            Case 5
                lblP2.Visible = True : txtName2.Visible = True : lblP3.Visible = True : txtName3.Visible = True : lblP4.Visible = True : txtName4.Visible = True : lblP5.Visible = True : txtName5.Visible = True
                lblPlayer2.Visible = True : lblScore2.Visible = True : lblW2.Visible = True
                lblPlayer3.Visible = True : lblScore3.Visible = True : lblW3.Visible = True
                lblPlayer4.Visible = True : lblScore4.Visible = True : lblW4.Visible = True
                lblPlayer5.Visible = True : lblScore5.Visible = True : lblW5.Visible = True
                lblCash2.Visible = True : lblRank2.Visible = True
                lblCash3.Visible = True : lblRank3.Visible = True
                lblCash4.Visible = True : lblRank4.Visible = True
                lblCash5.Visible = True : lblRank5.Visible = True
                Label230.Text = "2" : Label229.Text = "3" : Label228.Text = "4" : Label227.Text = "5"
            Case 6
                lblP2.Visible = True : txtName2.Visible = True : lblP3.Visible = True : txtName3.Visible = True : lblP4.Visible = True : txtName4.Visible = True : lblP5.Visible = True : txtName5.Visible = True : lblP6.Visible = True : txtName6.Visible = True
                lblPlayer2.Visible = True : lblScore2.Visible = True : lblW2.Visible = True
                lblPlayer3.Visible = True : lblScore3.Visible = True : lblW3.Visible = True
                lblPlayer4.Visible = True : lblScore4.Visible = True : lblW4.Visible = True
                lblPlayer5.Visible = True : lblScore5.Visible = True : lblW5.Visible = True
                lblPlayer6.Visible = True : lblScore6.Visible = True : lblW6.Visible = True
                lblCash2.Visible = True : lblRank2.Visible = True
                lblCash3.Visible = True : lblRank3.Visible = True
                lblCash4.Visible = True : lblRank4.Visible = True
                lblCash5.Visible = True : lblRank5.Visible = True
                lblCash6.Visible = True : lblRank6.Visible = True
                Label230.Text = "2" : Label229.Text = "3" : Label228.Text = "4" : Label227.Text = "5" : Label204.Text = "6"
        End Select
    End Sub 'ok SetPlayerNumber

    ''' <summary>
    ''' Marks each player whose rank is above 1 as out, including seats not in play. Tie is then set
    ''' when rank 1 appears more than once. Each Ri equal to 1 is compared only with later ranks,
    ''' which still finds any pair; for example, R2 = 1 with R5 = 1 is caught by the R2 test.
    ''' </summary>
    Public Sub TiedGame()

        If R1 > 1 Then Out1 = 1
        If R2 > 1 Then Out2 = 1
        If R3 > 1 Then Out3 = 1
        If R4 > 1 Then Out4 = 1
        If R5 > 1 Then Out5 = 1
        If R6 > 1 Then Out6 = 1


        If R1 = 1 Then : If R1 = R2 Or R1 = R3 Or R1 = R4 Or R1 = R5 Or R1 = R6 Then : Tie = 1 : End If : End If
        If R2 = 1 Then
            If R2 = R3 Or R2 = R4 Or R2 = R5 Or R2 = R6 Then Tie = 1
        End If

        If R3 = 1 Then
            If R3 = R4 Or R3 = R5 Or R3 = R6 Then Tie = 1
        End If

        If R4 = 1 Then
            If R4 = R5 Or R4 = R6 Then Tie = 1
        End If

        ' R6 needs no test of its own, because R6 = 1 paired with any other rank 1 is already
        ' caught by that other player's test.
        If R5 = 1 And R5 = R6 Then Tie = 1

        ' Tie and the Out flags are only ever set to 1 here, never cleared. A Tie left at 1 from
        ' an earlier call makes this branch run again.
        If Tie = 1 Then

            lblWinner.Visible = True
            lblWinner.ForeColor = Color.Red
            lblWinner.Text = T

            ' On a tie the winner label shows T in red, and IncrementPlayerTie runs instead of
            ' Winner.
            InitImages()
            IncrementPlayerTie() ' ok in class 4
        End If

        ' Winner is reached only when no two ranks share the value 1.
        If Tie = 0 Then
            Winner()
        End If
    End Sub

    ''' <summary>
    ''' Typing player 1's name mirrors it to the score label, builds the turn prompt from it and
    ''' enables the Roll button. The other name boxes only mirror their text.
    ''' </summary>
    Private Sub txtName1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName1.TextChanged
        lblPlayer1.Text = txtName1.Text
        lblPlayersTurn.Text = lblPlayer1.Text & " - ROLL DICE."
        btnRoll.Enabled = True
    End Sub

    Private Sub txtName2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName2.TextChanged
        lblPlayer2.Text = txtName2.Text
    End Sub

    Private Sub txtName3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName3.TextChanged
        lblPlayer3.Text = txtName3.Text
    End Sub

    Private Sub txtName4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName4.TextChanged
        lblPlayer4.Text = txtName4.Text
    End Sub

    Private Sub txtName5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName5.TextChanged
        lblPlayer5.Text = txtName5.Text
    End Sub

    Private Sub txtName6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName6.TextChanged
        lblPlayer6.Text = txtName6.Text
    End Sub

    ''' <summary>
    ''' Calls Hand before reading the ranks R1 to R6.
    ''' </summary>
    Public Sub Winner()
        Hand()

        Dim A As Integer
        For A = 1 To 6
            Select Case A
                Case 1
                    ' A player is announced only when their rank is exactly 1 and all five other
                    ' ranks are above 1, seats not in play included. At most one of the six tests
                    ' can pass, and if none passes the winner label keeps its earlier state.
                    If R1 = 1 And R2 > 1 And R3 > 1 And R4 > 1 And R5 > 1 And R6 > 1 Then
                        lblWinner.Visible = True
                        lblWinner.ForeColor = Color.Red
                        lblWinner.Text = lblPlayer1.Text & W
                    End If
                Case 2
                    If R1 > 1 And R2 = 1 And R3 > 1 And R4 > 1 And R5 > 1 And R6 > 1 Then
                        lblWinner.Visible = True
                        lblWinner.ForeColor = Color.Red
                        lblWinner.Text = lblPlayer2.Text & W
                    End If
                Case 3
                    If R1 > 1 And R2 > 1 And R3 = 1 And R4 > 1 And R5 > 1 And R6 > 1 Then
                        lblWinner.Visible = True
                        lblWinner.ForeColor = Color.Red
                        lblWinner.Text = lblPlayer3.Text & W
                    End If
                Case 4
                    If R1 > 1 And R2 > 1 And R3 > 1 And R4 = 1 And R5 > 1 And R6 > 1 Then
                        lblWinner.Visible = True
                        lblWinner.ForeColor = Color.Red
                        lblWinner.Text = lblPlayer4.Text & W
                    End If
                Case 5
                    If R1 > 1 And R2 > 1 And R3 > 1 And R4 > 1 And R5 = 1 And R6 > 1 Then
                        lblWinner.Visible = True
                        lblWinner.ForeColor = Color.Red
                        lblWinner.Text = lblPlayer5.Text & W
                    End If
                Case 6
                    If R1 > 1 And R2 > 1 And R3 > 1 And R4 > 1 And R5 > 1 And R6 = 1 Then
                        lblWinner.Visible = True
                        lblWinner.ForeColor = Color.Red
                        lblWinner.Text = lblPlayer6.Text & W
                    End If
            End Select
        Next A
        ' After the announcement Cash runs, LastTurn becomes 1 and the Roll button is disabled, so
        ' no further rolls can start.
        Cash()
        LastTurn = 1

        lblPlayersTurn.Text = "Game ends."
        btnRoll.Enabled = False


        ' Only the Fill routine matching PlayerNumber runs; a value outside 1 to 6 calls none.
        If PlayerNumber = 1 Then : Fill1() : End If
        If PlayerNumber = 2 Then : Fill2() : End If
        If PlayerNumber = 3 Then : Fill3() : End If
        If PlayerNumber = 4 Then : Fill4() : End If
        If PlayerNumber = 5 Then : Fill5() : End If
        If PlayerNumber = 6 Then : Fill6() : End If

        InitImages()
        ' Reville blocks until its clip ends, so the message box appears only after the sound.
        Reville()
        Dim showcase As MsgBoxResult
        ' With vbOKOnly the box offers a single button and Winner waits here until the user closes
        ' it.
        showcase = MsgBox("CONGRATULATION TO THE WINNER!", vbOKOnly, "Greeting")
        If showcase = vbOK Then
        End If
    End Sub

    Public Sub Yatky() 'you must include ALL 10 dice for the special
        Dim X1, X2, X1Red, X2Red, dY1, dY2, Count, CountRed, Yes, YesRed, Y, YRed As Integer
        ' The white string comes from Dice1 to Dice5 and the red one from Dice6 to Dice10. The
        ' position-based reads below rely on every die being a single digit; otherwise Mid would
        ' read across two dice.
        DiceRolled = CStr(Dice1) & CStr(Dice2) & CStr(Dice3) & CStr(Dice4) & CStr(Dice5)
        DiceRolledRed = CStr(Dice6) & CStr(Dice7) & CStr(Dice8) & CStr(Dice9) & CStr(Dice10)
        Count = 1
        ' For each position, the loop counts how many later positions hold the same face, with Yes
        ' starting at 1 for the die itself. Only position 1 has four later dice, so Yes reaches 5
        ' only there and only when all five match. For 33333 the loop exits at once; for 33334
        ' Count runs on to 5, whose inner loop is empty, so Yes ends at 1.
        Do
            Yes = 1
            X1 = CInt(Mid(DiceRolled, Count, 1))
            dY1 = Count + 1
            Do Until dY1 > 5
                X2 = CInt(Mid(DiceRolled, dY1, 1))
                If X2 = X1 Then
                    Y = X1
                    Yes = Yes + 1
                End If

                dY1 = dY1 + 1
            Loop
            If Yes = 5 Then Exit Do
            Count = Count + 1
        Loop Until Count > 5

        'Red Dice
        CountRed = 1
        Do
            YesRed = 1
            X1Red = CInt(Mid(DiceRolledRed, CountRed, 1))
            dY2 = CountRed + 1

            Do Until dY2 > 5
                X2Red = CInt(Mid(DiceRolledRed, dY2, 1))

                If X2Red = X1Red Then
                    YRed = X1Red
                    YesRed = YesRed + 1
                End If
                dY2 = dY2 + 1
            Loop
            ' The exit test reads Yes from the white pass. When the white dice all matched, the
            ' red pass stops after position 1, where YesRed is 5 only if all five red dice match.
            ' Otherwise the red pass runs to position 5 and the check below fails on Yes anyway.
            If Yes = 5 Then Exit Do
            CountRed = CountRed + 1


        Loop Until CountRed > 5

        ' Both colours must be five of a kind, for example white 33333 and red 66666. The 100 in
        ' LY is then added to the lower section at the next TotalScore, which also clears LY and
        ' Joker.
        If Yes = 5 And YesRed = 5 Then
            DiceScore = 100
            LY = 100
            Joker = 1
            pbYatky.Visible = True
            Reville()
            YatkyPlus()
            Keep()
        End If
    End Sub ' OK
#End Region
End Class

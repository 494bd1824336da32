' Game logic for a twelve-die form: reading die values, rolling, storing game state in application
' settings, adding scores into each player's totals, setting which player controls are shown, and
' choosing between a tie and a single winner. Scoring works through shared form fields. The
' pending category values (L1 to LY, Bonus, Joker) are filled in elsewhere, added by TotalScore
' and then cleared before EndGame runs. The rank fields R1 to R6 drive TiedGame, which either
' shows the tie message or hands off to Winner. Winner then settles cash, fills the result display
' and plays the fanfare. Yatky compares the six regular dice with the six red dice and, on a
' matching set, sets LY and Joker for the next TotalScore.
Partial Public Class Yatky_12DiceForm
    Inherits System.Windows.Forms.Form

#Region "Method ReturnDiceNumber"
    ''' <summary>
    ''' Maps a die column to its current value. Columns 1 to 5 read Dice1 to Dice5, and values 0 to
    ''' 6 pass through unchanged. Any other column, including 6, or any die value outside 0 to 6
    ''' falls through to the default 0. For example, column 3 with Dice3 = 4 returns 4, while column
    ''' 6 returns 0 whatever Dice6 holds.
    ''' </summary>
    Private Function ReturnDiceNumber(ByVal dice_column As Integer) As Integer

        ' Starting at 0 means every case not matched by the Select blocks below returns 0.
        Dim returned_number As Integer = 0

        Select Case dice_column

            Case 1
                Select Case Dice1
                    Case 0
                        returned_number = 0
                    Case 1
                        returned_number = 1
                    Case 2
                        returned_number = 2
                    Case 3
                        returned_number = 3
                    Case 4
                        returned_number = 4
                    Case 5
                        returned_number = 5
                    Case 6
                        returned_number = 6
                End Select

            Case 2
                Select Case Dice2
                    Case 0
                        returned_number = 0
                    Case 1
                        returned_number = 1
                    Case 2
                        returned_number = 2
                    Case 3
                        returned_number = 3
                    Case 4
                        returned_number = 4
                    Case 5
                        returned_number = 5
                    Case 6
                        returned_number = 6
                End Select

            Case 3
                Select Case Dice3
                    Case 0
                        returned_number = 0
                    Case 1
                        returned_number = 1
                    Case 2
                        returned_number = 2
                    Case 3
                        returned_number = 3
                    Case 4
                        returned_number = 4
                    Case 5
                        returned_number = 5
                    Case 6
                        returned_number = 6
                End Select

            Case 4
                Select Case Dice4
                    Case 0
                        returned_number = 0
                    Case 1
                        returned_number = 1
                    Case 2
                        returned_number = 2
                    Case 3
                        returned_number = 3
                    Case 4
                        returned_number = 4
                    Case 5
                        returned_number = 5
                    Case 6
                        returned_number = 6
                End Select

            Case 5
                Select Case Dice5
                    Case 0
                        returned_number = 0
                    Case 1
                        returned_number = 1
                    Case 2
                        returned_number = 2
                    Case 3
                        returned_number = 3
                    Case 4
                        returned_number = 4
                    Case 5
                        returned_number = 5
                    Case 6
                        returned_number = 6
                End Select

        End Select

        Return returned_number

    End Function
#End Region

#Region "Method Reville"
    ''' <summary>
    ''' Plays the embedded fanfare only when Sound is 1. WaitToComplete blocks the calling thread
    ''' until playback ends, so callers such as Winner and Yatky pause here before their next step.
    ''' </summary>
    Public Sub Reville()
        If Sound = 1 Then
            My.Computer.Audio.Play(My.Resources.reville, AudioPlayMode.WaitToComplete)
        End If
    End Sub 'Reville
#End Region

#Region "Method RollDice"
    ''' <summary>
    ''' The Static flag keeps its value between calls on this form instance, so Randomize seeds the
    ''' generator only on the first call rather than on every roll.
    ''' </summary>
    Public Function RollDice() As Integer

        'Generate a random integer between 1 and 6.
        Static seeded As Boolean
        If Not seeded Then
            Randomize()
            seeded = True
        End If
        ' Rnd returns a value in [0, 1), so 6 * Rnd() lies in [0, 6), and Int of that plus 1 gives
        ' 1 to 6. For example, Rnd() = 0.999 gives 6.994, which becomes 6, and Rnd() = 0 gives 1.
        Return Int((6 * Rnd()) + 1)

    End Function 'RollDice

#End Region

#Region "Method RollDiceRed"
    ''' <summary>
    ''' Works like RollDice but has its own Static flag, so its first call runs Randomize again and
    ''' reseeds the single generator that Rnd shares with RollDice.
    ''' </summary>
    Public Function RollDiceRed() As Integer

        'Generate a random integer between 1 and 6.
        Static seeded As Boolean
        If Not seeded Then
            Randomize()
            seeded = True
        End If
        ' Uses the same 1 to 6 mapping as RollDice: Int(6 * Rnd() + 1).
        Return Int((6 * Rnd()) + 1)

    End Function 'RollDiceRed
#End Region

#Region "Method SaveGame"
    ''' <summary>
    ''' Copies game number, player count, cash and bet fields, the six name boxes, and the cash,
    ''' score and result text boxes on Yatky_Form into My.Settings. This method only assigns the
    ''' settings values and does not call My.Settings.Save itself.
    ''' </summary>
    Public Sub SaveGame()

        'Save game game No.
        My.Settings.Y12GameNo = G

        'Save number of players
        My.Settings.Y12PlayerNo = PlayerNumber

        'Save the amount of cash
        My.Settings.Y12Cash = C

        'Save amount of bet
        My.Settings.Y12Cash1 = C1 'Cash
        ' Bets for players 2 to 6 follow the same pattern as C1, one setting per player slot.
        My.Settings.Y12Cash2 = C2 'Cash
        My.Settings.Y12Cash3 = C3 'Cash
        My.Settings.Y12Cash4 = C4 'Cash
        My.Settings.Y12Cash5 = C5 'Cash
        My.Settings.Y12Cash6 = C6 'Cash

        'Save players names
        My.Settings.Y12Name1 = txtName1.Text
        ' All six names are stored whether or not those players are in the game, so hidden boxes
        ' save whatever text they still hold.
        My.Settings.Y12Name2 = txtName2.Text
        My.Settings.Y12Name3 = txtName3.Text
        My.Settings.Y12Name4 = txtName4.Text
        My.Settings.Y12Name5 = txtName5.Text
        My.Settings.Y12Name6 = txtName6.Text

        'Save cash
        My.Settings.Y12N1 = Yatky_Form.Y12N1.Text 'Textbox 1
        ' These values come from text boxes on Yatky_Form, not this form, so that form's controls
        ' must exist when SaveGame runs.
        My.Settings.Y12N2 = Yatky_Form.Y12N2.Text 'Textbox 2
        My.Settings.Y12N3 = Yatky_Form.Y12N3.Text 'Textbox 3
        My.Settings.Y12N4 = Yatky_Form.Y12N4.Text 'Textbox 4
        My.Settings.Y12N5 = Yatky_Form.Y12N5.Text 'Textbox 5
        My.Settings.Y12N6 = Yatky_Form.Y12N6.Text 'Textbox 6

        'Save scores
        My.Settings.Y12S1 = Yatky_Form.Y12S1.Text
        ' Scores are stored as text exactly as shown on Yatky_Form.
        My.Settings.Y12S2 = Yatky_Form.Y12S2.Text
        My.Settings.Y12S3 = Yatky_Form.Y12S3.Text
        My.Settings.Y12S4 = Yatky_Form.Y12S4.Text
        My.Settings.Y12S5 = Yatky_Form.Y12S5.Text
        My.Settings.Y12S6 = Yatky_Form.Y12S6.Text

        'Save game results
        My.Settings.Y12D1 = Yatky_Form.Y12D1.Text 'Textbox 1
        ' Results follow the same one-setting-per-player layout as the cash and score fields.
        My.Settings.Y12D2 = Yatky_Form.Y12D2.Text 'Textbox 2
        My.Settings.Y12D3 = Yatky_Form.Y12D3.Text 'Textbox 3
        My.Settings.Y12D4 = Yatky_Form.Y12D4.Text 'Textbox 4
        My.Settings.Y12D5 = Yatky_Form.Y12D5.Text 'Textbox 5
        My.Settings.Y12D6 = Yatky_Form.Y12D6.Text 'Textbox 6

    End Sub 'SaveGame
#End Region

#Region "Method TotalScore"
    ''' <summary>
    ''' Runs once per scored turn. For each of the six player slots whose lblPlayerN is enabled, it
    ''' adds the pending upper values (L1 to L6) and lower values (L1P to LY) into that player's
    ''' running sums and refreshes the labels. Only after the loop does it clear the pending values
    ''' and call EndGame.
    ''' </summary>
    Public Sub TotalScore()

        ' Purpose: Calculate score for each player

        For Player = 1 To 6
            ' The Select maps the loop counter to that player's own score fields and labels; the
            ' six branches differ only in which fields they use.
            Select Case Player

                Case 1
                    ' A disabled player label means that slot takes no points this turn, and its
                    ' hand count does not grow.
                    If lblPlayer1.Enabled = True Then

                        ' Upper-section sum. Once it reaches 63, Bonus becomes 35. For example, a
                        ' running 60 plus a pending L3 of 9 gives 69, which is at least 63, so the
                        ' bonus is 35.
                        Score11 = Score11 + L1 + L2 + L3 + L4 + L5 + L6
                        lbl1_score1.Text = Score11
                        If Score11 >= 63 Then
                            Bonus = 35
                            lbl1_bonus.Text = Bonus
                        End If

                        ' Lower-section sum from the pair, kind, full house, straight, chance and
                        ' Yatky categories.
                        Score12 = Score12 + L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        lbl1_score2.Text = Score12

                        ' Total is upper + Bonus + lower; with upper 69, bonus 35 and lower 40
                        ' this gives 144. It is shown both in the score sheet and in the summary
                        ' label.
                        S1 = Score11 + Bonus + Score12 'Total
                        lbl1_total.Text = S1 'Total
                        lblScore1.Text = S1 'Total
                        ' Counts the hands this player has been scored for.
                        Hand1 = Hand1 + 1
                    End If

                Case 2
                    If lblPlayer2.Enabled = True Then

                        ' Same scoring steps as player 1, applied to player 2's fields and labels.
                        Score21 = Score21 + L1 + L2 + L3 + L4 + L5 + L6
                        lbl2_score1.Text = Score21
                        If Score21 >= 63 Then
                            Bonus = 35
                            lbl2_bonus.Text = Bonus
                        End If

                        Score22 = Score22 + L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        lbl2_score2.Text = Score22

                        S2 = Score21 + Bonus + Score22 'Total
                        lbl2_total.Text = S2 'Total
                        lblScore2.Text = S2 'Total
                        Hand2 = Hand2 + 1
                    End If

                Case 3
                    If lblPlayer3.Enabled = True Then

                        ' Same scoring steps as player 1, applied to player 3's fields and labels.
                        Score31 = Score31 + L1 + L2 + L3 + L4 + L5 + L6
                        lbl3_score1.Text = Score31
                        If Score31 >= 63 Then
                            Bonus = 35
                            lbl3_bonus.Text = Bonus
                        End If

                        Score32 = Score32 + L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        lbl3_score2.Text = Score32

                        S3 = Score31 + Bonus + Score32 'Total
                        lbl3_total.Text = S3 'Total
                        lblScore3.Text = S3 'Total
                        Hand3 = Hand3 + 1
                    End If

                Case 4
                    If lblPlayer4.Enabled = True Then

                        ' Same scoring steps as player 1, applied to player 4's fields and labels.
                        Score41 = Score41 + L1 + L2 + L3 + L4 + L5 + L6
                        lbl4_score1.Text = Score41
                        If Score41 >= 63 Then
                            Bonus = 35
                            lbl4_bonus.Text = Bonus
                        End If

                        Score42 = Score42 + L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        lbl4_score2.Text = Score42

                        S4 = Score41 + Bonus + Score42 'Total
                        lbl4_total.Text = S4 'Total
                        lblScore4.Text = S4 'Total
                        Hand4 = Hand4 + 1
                    End If

                Case 5
                    If lblPlayer5.Enabled = True Then

                        ' Same scoring steps as player 1, applied to player 5's fields and labels.
                        Score51 = Score51 + L1 + L2 + L3 + L4 + L5 + L6
                        lbl5_score1.Text = Score51
                        If Score51 >= 63 Then
                            Bonus = 35
                            lbl5_bonus.Text = Bonus
                        End If

                        Score52 = Score52 + L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        lbl5_score2.Text = Score52

                        S5 = Score51 + Bonus + Score52 'Total
                        lbl5_total.Text = S5 'Total
                        lblScore5.Text = S5 'Total
                        Hand5 = Hand5 + 1
                    End If

                Case 6
                    If lblPlayer6.Enabled = True Then

                        ' Same scoring steps as player 1, applied to player 6's fields and labels.
                        Score61 = Score61 + L1 + L2 + L3 + L4 + L5 + L6
                        lbl6_score1.Text = Score61
                        If Score61 >= 63 Then
                            Bonus = 35
                            lbl6_bonus.Text = Bonus
                        End If

                        Score62 = Score62 + L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        lbl6_score2.Text = Score62

                        S6 = Score61 + Bonus + Score62 'Total
                        lbl6_total.Text = S6 'Total
                        lblScore6.Text = S6 'Total
                        Hand6 = Hand6 + 1
                    End If
            End Select
        Next Player

        ' The pending values are cleared only after every player slot has been processed, so each
        ' enabled slot in the loop sees the same values. Clearing them stops the next call from
        ' adding them again.
        L1 = 0 'Score 1
        L2 = 0 'Score 2
        L3 = 0 'Score 3
        L4 = 0 'Score 4
        L5 = 0 'Score 5
        L6 = 0 'Score 6
        L1P = 0 'Lebian 1 - pair
        L2P = 0 'Lebian 2 - pair
        L3K = 0 'Lebian 3 - kvita
        L4K = 0 'Lebian 4 - kvita
        LFH = 0 'Lebian Full House
        LSS = 0 'Lebian small street
        LS = 0 ' Lebian street
        LCH = 0 'Lebian chans
        LY = 0 'Lebian Yatky

        ' Bonus and Joker are shared fields, so they go back to 0 before the next turn is scored.
        Bonus = 0 'Bonus
        Joker = 0 'Joker

        ' EndGame runs last so it sees the updated totals and hand counts.
        EndGame()

    End Sub 'TotalScore
#End Region

#Region "Method SetPlayerNumber"
    ''' <summary>
    ''' Sets how many player slots are active. It first hides every control for players 2 to 6, then
    ''' shows those up to count. Lowering the count therefore hides the extra slots, and a count
    ''' outside 1 to 6 leaves only player 1 showing.
    ''' </summary>
    Public Sub SetPlayerNumber(ByVal count As Integer)

        ' Other methods branch on PlayerNumber, for example Winner when it picks which Fill
        ' routine to call.
        PlayerNumber = count

        lblP2.Visible = False
        txtName2.Visible = False
        lblP3.Visible = False
        txtName3.Visible = False
        lblP4.Visible = False
        txtName4.Visible = False
        lblP5.Visible = False
        txtName5.Visible = False
        lblP6.Visible = False
        txtName6.Visible = False

        lblPlayer2.Visible = False
        lblScore2.Visible = False
        lblPlayer3.Visible = False
        lblScore3.Visible = False
        lblPlayer4.Visible = False
        lblScore4.Visible = False
        lblPlayer5.Visible = False
        lblScore5.Visible = False
        lblPlayer6.Visible = False
        lblScore6.Visible = False

        lblCash2.Visible = False
        lblRank2.Visible = False
        lblW2.Visible = False
        lblCash3.Visible = False
        lblRank3.Visible = False
        lblW3.Visible = False
        lblCash4.Visible = False
        lblRank4.Visible = False
        lblW4.Visible = False
        lblCash5.Visible = False
        lblRank5.Visible = False
        lblW5.Visible = False
        lblCash6.Visible = False
        lblRank6.Visible = False
        lblW6.Visible = False

        ' The five numbered labels are blanked here and refilled below: Label230 shows 2, Label229
        ' shows 3, Label228 shows 4, Label227 shows 5 and Label204 shows 6.
        Label204.Text = "" 'Hand count
        Label227.Text = "" 'Hand count
        Label228.Text = "" 'Hand count
        Label229.Text = "" 'Hand count
        Label230.Text = "" 'Hand count

        ' Any count other than 1, including one outside 1 to 6, resets player 1's cash display to
        ' 1000. A single player gets a blank cash label in Case 1 below.
        If count <> 1 Then lblCash1.Text = "1000" 'Cash Remaining

        ' Each case repeats the steps of the case before it and adds one more slot, so case N
        ' shows the name box, labels and numbered label for players 2 to N.
        Select Case count

            Case 1

                lblCash1.Text = ""

            Case 2

                ' Two players: shows only slot 2's controls on top of player 1's.
                lblP2.Visible = True
                txtName2.Visible = True

                lblPlayer2.Visible = True
                lblScore2.Visible = True

                lblW2.Visible = True
                lblCash2.Visible = True
                lblRank2.Visible = True

                Label230.Text = "2"

            Case 3

                ' Three players: shows slots 2 and 3.
                lblP2.Visible = True
                txtName2.Visible = True

                lblP3.Visible = True
                txtName3.Visible = True

                lblPlayer2.Visible = True
                lblScore2.Visible = True
                lblW2.Visible = True
                lblPlayer3.Visible = True
                lblScore3.Visible = True
                lblW3.Visible = True

                lblCash2.Visible = True
                lblRank2.Visible = True
                lblCash3.Visible = True
                lblRank3.Visible = True

                Label230.Text = "2"
                Label229.Text = "3"

            Case 4

                ' Four players: shows slots 2 to 4.
                lblP2.Visible = True
                txtName2.Visible = True

                lblP3.Visible = True
                txtName3.Visible = True

                lblP4.Visible = True
                txtName4.Visible = True

                lblPlayer2.Visible = True
                lblScore2.Visible = True
                lblW2.Visible = True
                lblPlayer3.Visible = True
                lblScore3.Visible = True
                lblW3.Visible = True
                lblPlayer4.Visible = True
                lblScore4.Visible = True
                lblW4.Visible = True

                lblCash2.Visible = True
                lblRank2.Visible = True
                lblCash3.Visible = True
                lblRank3.Visible = True
                lblCash4.Visible = True
                lblRank4.Visible = True

                Label230.Text = "2"
                Label229.Text = "3"
                Label228.Text = "4"

            Case 5

                ' Five players: shows slots 2 to 5.
                lblP2.Visible = True
                txtName2.Visible = True

                lblP3.Visible = True
                txtName3.Visible = True

                lblP4.Visible = True
                txtName4.Visible = True

                lblP5.Visible = True
                txtName5.Visible = True

                lblPlayer2.Visible = True
                lblScore2.Visible = True
                lblW2.Visible = True
                lblPlayer3.Visible = True
                lblScore3.Visible = True
                lblW3.Visible = True
                lblPlayer4.Visible = True
                lblScore4.Visible = True
                lblW4.Visible = True
                lblPlayer5.Visible = True
                lblScore5.Visible = True
                lblW5.Visible = True

                lblCash2.Visible = True
                lblRank2.Visible = True
                lblCash3.Visible = True
                lblRank3.Visible = True
                lblCash4.Visible = True
                lblRank4.Visible = True
                lblCash5.Visible = True
                lblRank5.Visible = True

                Label230.Text = "2"
                Label229.Text = "3"
                Label228.Text = "4"
                Label227.Text = "5"

            Case 6

                ' Six players: shows every slot.
                lblP2.Visible = True
                txtName2.Visible = True

                lblP3.Visible = True
                txtName3.Visible = True

                lblP4.Visible = True
                txtName4.Visible = True

                lblP5.Visible = True
                txtName5.Visible = True

                lblP6.Visible = True
                txtName6.Visible = True

                lblPlayer2.Visible = True
                lblScore2.Visible = True
                lblW2.Visible = True
                lblPlayer3.Visible = True
                lblScore3.Visible = True
                lblW3.Visible = True
                lblPlayer4.Visible = True
                lblScore4.Visible = True
                lblW4.Visible = True
                lblPlayer5.Visible = True
                lblScore5.Visible = True
                lblW5.Visible = True
                lblPlayer6.Visible = True
                lblScore6.Visible = True
                lblW6.Visible = True

                lblCash2.Visible = True
                lblRank2.Visible = True
                lblCash3.Visible = True
                lblRank3.Visible = True
                lblCash4.Visible = True
                lblRank4.Visible = True
                lblCash5.Visible = True
                lblRank5.Visible = True
                lblCash6.Visible = True
                lblRank6.Visible = True

                Label230.Text = "2"
                Label229.Text = "3"
                Label228.Text = "4"
                Label227.Text = "5"
                Label204.Text = "6"

        End Select

    End Sub 'SetPlayerNumber
#End Region

#Region "Method TiedGame"
    ''' <summary>
    ''' Reads the ranks R1 to R6, where 1 means first place. Every player ranked below first is
    ''' marked out. Tie is set when two or more players share rank 1. Tie is only ever set to 1 here
    ''' and never cleared, so it must already be 0 for the Winner path to run.
    ''' </summary>
    Public Sub TiedGame()

        ' Out flags are set but never cleared here, so a player marked out stays marked.
        If R1 > 1 Then Out1 = 1
        If R2 > 1 Then Out2 = 1
        If R3 > 1 Then Out3 = 1
        If R4 > 1 Then Out4 = 1
        If R5 > 1 Then Out5 = 1
        If R6 > 1 Then Out6 = 1

        'First tie combination 1, 2, 3
        If R1 = 1 Then 'Check only one winner
            ' Each check compares one rank-1 player only against players with a higher index, so
            ' every pair is tested once. For example, R2 = 1 and R5 = 1 is caught by the second
            ' check.
            If R1 = R2 Or R1 = R3 Or R1 = R4 Or R1 = R5 Or R1 = R6 Then Tie = 1
        End If

        'Second tie combination 2, 3, 4
        If R2 = 1 Then
            If R2 = R3 Or R2 = R4 Or R2 = R5 Or R2 = R6 Then Tie = 1
        End If

        'Third tie combination 3, 4, 5
        If R3 = 1 Then
            If R3 = R4 Or R3 = R5 Or R3 = R6 Then Tie = 1
        End If

        'Fourth tie combination 4, 5, 6
        If R4 = 1 Then
            If R4 = R5 Or R4 = R6 Then Tie = 1
        End If

        'Fifth tie combination 5 and 6
        If R5 = 1 And R5 = R6 Then Tie = 1

        ' On a tie, the text in T is shown in red, the images are reset and the tie counter is
        ' advanced, and Winner is not called.
        If Tie = 1 Then
            lblWinner.Visible = True
            lblWinner.ForeColor = Color.Red
            lblWinner.Text = T
            InitImages()
            IncrementPlayerTie()
        End If

        ' A single first place goes to Winner, which settles the game.
        If Tie = 0 Then
            Winner()
        End If

    End Sub 'TiedGame

#End Region

#Region "Method txtName1"
    ''' <summary>
    ''' Fires on every edit, including clearing the box. Player 1's name is mirrored into the score
    ''' label and the turn prompt, and the Roll button is enabled, so typing a name is what allows
    ''' play to start.
    ''' </summary>
    Private Sub txtName1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName1.TextChanged

        lblPlayer1.Text = txtName1.Text
        lblPlayersTurn.Text = lblPlayer1.Text & " - ROLL DICE."
        btnRoll.Enabled = True

    End Sub 'txtName1_TextChanged
#End Region

#Region "Method txtName2"
    ''' <summary>
    ''' Players 2 to 6 only mirror their name into the score label and do not touch the prompt or
    ''' the Roll button.
    ''' </summary>
    Private Sub txtName2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName2.TextChanged

        lblPlayer2.Text = txtName2.Text

    End Sub 'txtName2_TextChanged
#End Region

#Region "Method txtName3"
    Private Sub txtName3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName3.TextChanged

        lblPlayer3.Text = txtName3.Text

    End Sub 'txtName3_TextChanged
#End Region

#Region "Method txtName4"
    Private Sub txtName4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName4.TextChanged

        lblPlayer4.Text = txtName4.Text

    End Sub 'txtName4_TextChanged
#End Region

#Region "Method txtName5"
    Private Sub txtName5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName5.TextChanged

        lblPlayer5.Text = txtName5.Text

    End Sub 'txtName5_TextChanged
#End Region

#Region "Method txtName6"
    Private Sub txtName6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName6.TextChanged

        lblPlayer6.Text = txtName6.Text

    End Sub 'txtName6_TextChanged
#End Region

#Region "Method Winner"
    ''' <summary>
    ''' Called from TiedGame when no tie exists. It runs Hand first and then names the player who
    ''' alone holds rank 1. After that it settles cash, ends the game and disables rolling, fills
    ''' the result display for the current player count, resets the images and plays the fanfare
    ''' before showing the message box.
    ''' </summary>
    Public Sub Winner()

        Dim decide1 As MsgBoxResult
        Call Hand()

        ' A player's name is shown only when their rank is 1 and all five other ranks are above 1.
        ' This includes unused slots, so their R values must also be above 1 or no name appears.
        For Player = 1 To 6

            Select Case Player

                Case 1 'First player
                    If R1 = 1 And R2 > 1 And R3 > 1 And R4 > 1 And R5 > 1 And R6 > 1 Then

                        lblWinner.Visible = True
                        lblWinner.ForeColor = Color.Red
                        lblWinner.Text = lblPlayer1.Text & W

                    End If

                Case 2 'Second player
                    If R1 > 1 And R2 = 1 And R3 > 1 And R4 > 1 And R5 > 1 And R6 > 1 Then

                        lblWinner.Visible = True
                        lblWinner.ForeColor = Color.Red
                        lblWinner.Text = lblPlayer2.Text & W

                    End If

                Case 3 'Third player
                    If R1 > 1 And R2 > 1 And R3 = 1 And R4 > 1 And R5 > 1 And R6 > 1 Then

                        lblWinner.Visible = True
                        lblWinner.ForeColor = Color.Red
                        lblWinner.Text = lblPlayer3.Text & W

                    End If

                Case 4 'Fourth player
                    If R1 > 1 And R2 > 1 And R3 > 1 And R4 = 1 And R5 > 1 And R6 > 1 Then

                        lblWinner.Visible = True
                        lblWinner.ForeColor = Color.Red
                        lblWinner.Text = lblPlayer4.Text & W

                    End If

                Case 5 'Fifth player
                    If R1 > 1 And R2 > 1 And R3 > 1 And R4 > 1 And R5 = 1 And R6 > 1 Then

                        lblWinner.Visible = True
                        lblWinner.ForeColor = Color.Red
                        lblWinner.Text = lblPlayer5.Text & W

                    End If

                Case 6 'Sixth player
                    If R1 > 1 And R2 > 1 And R3 > 1 And R4 > 1 And R5 > 1 And R6 = 1 Then

                        lblWinner.Visible = True
                        lblWinner.ForeColor = Color.Red
                        lblWinner.Text = lblPlayer6.Text & W

                    End If

            End Select
        Next Player

        ' Cash runs after the winner label is set and before LastTurn marks the game as finished.
        Call Cash()

        LastTurn = 1

        lblPlayersTurn.Text = "Game ends."
        btnRoll.Enabled = False

        ' Picks the Fill routine that matches the active player count. A PlayerNumber outside 1 to
        ' 6 calls none.
        If PlayerNumber = 1 Then Fill1()
        If PlayerNumber = 2 Then Fill2()
        If PlayerNumber = 3 Then Fill3()
        If PlayerNumber = 4 Then Fill4()
        If PlayerNumber = 5 Then Fill5()
        If PlayerNumber = 6 Then Fill6()

        Call InitImages()
        ' With sound on, the fanfare plays to the end before the message box appears.
        Call Reville()

        decide1 = MsgBox("CONGRATULATION TO THE WINNER!", vbOKOnly, "Greeting")

        Select Case decide1

            Case vbOK

        End Select

    End Sub 'winner
#End Region

#Region "Method Yatky"
    ''' <summary>
    ''' Checks whether the regular dice (Dice1 to Dice6) and the red dice (Dice7 to Dice12) each
    ''' hold a large set of one value. Both groups must match: both six of a kind scores 200, and
    ''' both exactly five of a kind scores 100.
    ''' </summary>
    Public Sub Yatky()

        Dim n, nRed, X, Y, XRed, YRed, SameDice, SameDiceRed, Dice, DiceRed, j, jRed As Integer
        ' Joining the six values into a string relies on each die being a single digit, so
        ' Mid(DiceRolled, X, 1) returns the Xth die.
        DiceRolled = Dice1 & Dice2 & Dice3 & Dice4 & Dice5 & Dice6
        DiceRolledRed = Dice7 & Dice8 & Dice9 & Dice10 & Dice11 & Dice12

        ' For each position X, SameDice counts how often that die's value appears in positions X
        ' to 6. For example, "444414" gives 5 at X = 1, because positions 2, 3, 4 and 6 match.
        For X = 1 To 6
            SameDice = 1
            j = Mid(DiceRolled, X, 1)

            For Y = (X + 1) To 6
                n = Mid(DiceRolled, Y, 1)
                If n = j Then
                    Dice = j
                    SameDice = SameDice + 1
                End If
            Next Y

            ' Stops at the first position with at least five matches so that count is kept.
            ' Otherwise each later X resets SameDice, and a full pass ends with 1 from X = 6.
            If SameDice >= 5 Then
                Exit For
            End If
        Next X

        ' Same counting as above, applied to the red dice string.
        For XRed = 1 To 6
            SameDiceRed = 1
            jRed = Mid(DiceRolledRed, XRed, 1)

            For YRed = (XRed + 1) To 6
                nRed = Mid(DiceRolledRed, YRed, 1)
                If nRed = jRed Then

                    DiceRed = jRed
                    SameDiceRed = SameDiceRed + 1
                End If
            Next YRed

            If SameDiceRed >= 5 Then
                Exit For
            End If
        Next XRed

        ' Six of a kind in both groups sets the Yatky category to 200 and Joker to 2. Mixed
        ' results, such as six in one group and five in the other, match neither branch and score
        ' nothing here.
        If SameDice = 6 And SameDiceRed = 6 Then
            DiceScore = 200
            LY = 200
            Joker = 2

            ' After a match, the Yatky picture is shown and the fanfare plays (blocking if sound
            ' is on), then YatkyPlus and Keep run in that order.
            Me.pbYatky.Visible = True
            Reville()
            YatkyPlus()
            Keep()

        ElseIf SameDice = 5 And SameDiceRed = 5 Then
            ' Exactly five of a kind in both groups sets the category to 100 and Joker to 1.
            DiceScore = 100
            LY = 100
            Joker = 1

            Me.pbYatky.Visible = True
            Reville()
            YatkyPlus()
            Keep()
        End If

    End Sub 'Yatky()
#End Region

End Class

' Game form logic for a five-dice game for one to six players. It rolls dice, spots five of a
' kind, adds each finished hand into per-player upper and lower totals, and decides the winner or
' a tie from the ranks R1..R6. Writing a player's total into a lblScore label raises TextChanged,
' which re-ranks every player. TotalScore then clears the per-hand fields (L1..L6, L1P..LY, Bonus,
' Joker) before EndGame runs. TiedGame either shows the tie text or hands off to Winner, which
' settles cash, locks the roll button and plays the closing sound. Other code here sets up the
' player slots, copies game state into My.Settings, and wipes the stored high-score table.
Partial Public Class Yatky_5DiceForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the face of die 1 to 5 chosen by dice_column, read from Dice1..Dice5. Only the
    ''' values 0 to 6 pass through. Any other stored value, or a column outside 1 to 5, returns the
    ''' initial 0. For example, column 3 with Dice3 = 4 gives 4, and column 7 gives 0.
    ''' </summary>
    Private Function ReturnDiceNumber(ByVal dice_column As Integer) As Integer
        Dim ua As Integer
        Dim ub As Integer
        Dim uc As Integer
        Dim ud As Integer
        Dim ue As Integer
        Dim uf As Integer
        Dim DiceN As Integer = 0

        ' Each outer case reads one die field. The inner Select keeps only the values 0 to 6.
        Select Case dice_column
            'Dice 1
            Case Is = 1
                Select Case Me.Dice1
                    Case Is = 0
                        DiceN = 0
                    Case Is = 1
                        DiceN = 1
                    Case Is = 2
                        DiceN = 2
                    Case Is = 3
                        DiceN = 3
                    Case Is = 4
                        DiceN = 4
                    Case Is = 5
                        DiceN = 5
                    Case Is = 6
                        DiceN = 6
                End Select
                'Dice 2
            Case Is = 2
                Select Case Me.Dice2
                    Case Is = 0
                        DiceN = 0
                    Case Is = 1
                        DiceN = 1
                    Case Is = 2
                        DiceN = 2
                    Case Is = 3
                        DiceN = 3
                    Case Is = 4
                        DiceN = 4
                    Case Is = 5
                        DiceN = 5
                    Case Is = 6
                        DiceN = 6
                End Select
                'Dice 3
            Case Is = 3
                Select Case Me.Dice3
                    Case Is = 0
                        DiceN = 0
                    Case Is = 1
                        DiceN = 1
                    Case Is = 2
                        DiceN = 2
                    Case Is = 3
                        DiceN = 3
                    Case Is = 4
                        DiceN = 4
                    Case Is = 5
                        DiceN = 5
                    Case Is = 6
                        DiceN = 6
                End Select
                'Dice 4
            Case Is = 4
                Select Case Me.Dice4
                    Case Is = 0
                        DiceN = 0
                    Case Is = 1
                        DiceN = 1
                    Case Is = 2
                        DiceN = 2
                    Case Is = 3
                        DiceN = 3
                    Case Is = 4
                        DiceN = 4
                    Case Is = 5
                        DiceN = 5
                    Case Is = 6
                        DiceN = 6
                End Select
                'Dice 5
            Case Is = 5
                Select Case Me.Dice5
                    Case Is = 0
                        DiceN = 0
                    Case Is = 1
                        DiceN = 1
                    Case Is = 2
                        DiceN = 2
                    Case Is = 3
                        DiceN = 3
                    Case Is = 4
                        DiceN = 4
                    Case Is = 5
                        DiceN = 5
                    Case Is = 6
                        DiceN = 6
                End Select
        End Select
        Return DiceN
    End Function
    ''' <summary>
    ''' Plays the embedded sound only when Sound = 1. WaitToComplete blocks the calling (UI) thread
    ''' until the sound ends, so whatever follows the call waits for it.
    ''' </summary>
    Public Sub Reville()
        If Me.Sound = 1 Then
            My.Computer.Audio.Play(My.Resources.reville, AudioPlayMode.WaitToComplete)
        End If
    End Sub


    ''' <summary>
    ''' Returns a whole number from 1 to 6. Rnd yields a value in [0, 1), so 6 * Rnd() + 1 lies in
    ''' [1, 7), and Int truncates it to 1 through 6. For example, Rnd = 0.95 gives 5.7 + 1 = 6.7,
    ''' which becomes 6.
    ''' </summary>
    Public Function RollDice() As Integer
        ' Randomize seeds from the system timer on the first roll only.
        Static seeded As Boolean
        If Not seeded Then
            Randomize()
            seeded = True
        End If
        RollDice = Int((6 * Rnd()) + 1)
    End Function

    ''' <summary>
    ''' Copies the game number, player count, the seven cash values and the six name boxes into
    ''' My.Settings. Nothing here calls My.Settings.Save, so these assignments are not written to
    ''' disk by this method.
    ''' </summary>
    Public Sub SaveGame()
        My.Settings.Y5GameNo = Me.G
        My.Settings.Y5PlayerNo = Me.PlayerNumber
        My.Settings.Y5Cash = Me.C
        My.Settings.Y5Cash1 = Me.C1
        My.Settings.Y5Cash2 = Me.C2
        My.Settings.Y5Cash3 = Me.C3
        My.Settings.Y5Cash4 = Me.C4
        My.Settings.Y5Cash5 = Me.C5
        My.Settings.Y5Cash6 = Me.C6
        My.Settings.Y5Name1 = Me.txtName1.Text
        My.Settings.Y5Name2 = Me.txtName2.Text
        My.Settings.Y5Name3 = Me.txtName3.Text
        My.Settings.Y5Name4 = Me.txtName4.Text
        My.Settings.Y5Name5 = Me.txtName5.Text
        My.Settings.Y5Name6 = Me.txtName6.Text
    End Sub


    ''' <summary>
    ''' Folds the current hand's values into each active player's running totals and refreshes their
    ''' labels. It then clears all per-hand fields and calls EndGame. Every player whose lblPlayerN
    ''' is enabled gets the same L* values added in the same pass.
    ''' </summary>
    Public Sub TotalScore()
        Dim Hh, i As Integer

        ' Hh runs from 1 to 6 and i = Hh - 1 picks the player slot, 0 for player 1 through 5 for
        ' player 6.
        For Hh = 1 To 6
            i = Hh - 1
            Select Case i
                Case Is = 0
                    ' Only an enabled player label takes the hand, so disabled slots keep their
                    ' totals and hand count unchanged.
                    If Me.lblPlayer1.Enabled Then
                        Score11 = Score11 + L1 + L2 + L3 + L4 + L5 + L6
                        Me.lbl1_score1.Text = Score11

                        ' Upper-section bonus: 35 points once the running upper score reaches 63.
                        ' For example, an upper score of 58 plus a hand of 6 gives 64, which is at
                        ' least 63, so Bonus = 35. Because Bonus is cleared at the end of this
                        ' method, it only counts in totals computed in the call that set it.
                        If Score11 >= 63 Then
                            Bonus = 35
                            Me.lbl1_bonus.Text = Bonus
                        End If

                        ' The lower-section sum adds every lower-category field for the hand,
                        ' including LY, which YatkyPlus may have set to 100.
                        Score12 = Score12 + L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        Me.lbl1_score2.Text = Score12

                        ' Grand total = upper + Bonus + lower. For example, 64 + 35 + 120 = 219,
                        ' written to both the score-sheet total and lblScore1.
                        S1 = Score11 + Bonus + Score12
                        Me.lbl1_total.Text = S1
                        ' Setting this text raises lblScore1_TextChanged, which re-ranks every
                        ' player before the loop moves on.
                        Me.lblScore1.Text = S1
                        Hand1 = Hand1 + 1

                    End If

                Case Is = 1
                    If Me.lblPlayer2.Enabled Then
                        Score21 = Score21 + L1 + L2 + L3 + L4 + L5 + L6
                        Me.lbl2_score1.Text = Score21

                        If Score21 >= 63 Then
                            Bonus = 35
                            Me.lbl2_bonus.Text = Bonus
                        End If

                        Score22 = Score22 + L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        Me.lbl2_score2.Text = Score22

                        S2 = Score21 + Bonus + Score22
                        Me.lbl2_total.Text = S2
                        Me.lblScore2.Text = S2
                        Hand2 = Hand2 + 1
                    End If
                Case Is = 2
                    If Me.lblPlayer3.Enabled Then
                        Score31 = Score31 + L1 + L2 + L3 + L4 + L5 + L6
                        Me.lbl3_score1.Text = Score31

                        If Score31 >= 63 Then
                            Bonus = 35
                            Me.lbl3_bonus.Text = Bonus
                        End If

                        Score32 = Score32 + L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        Me.lbl3_score2.Text = Score32

                        S3 = Score31 + Bonus + Score32
                        Me.lbl3_total.Text = S3
                        Me.lblScore3.Text = S3
                        Hand3 = Hand3 + 1
                    End If
                Case Is = 3
                    If Me.lblPlayer4.Enabled Then
                        Score41 = Score41 + L1 + L2 + L3 + L4 + L5 + L6
                        Me.lbl4_score1.Text = Score41

                        If Score41 >= 63 Then
                            Bonus = 35
                            Me.lbl4_bonus.Text = Bonus
                        End If

                        Score42 = Score42 + L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        Me.lbl4_score2.Text = Score42

                        S4 = Score41 + Bonus + Score42
                        Me.lbl4_total.Text = S4
                        Me.lblScore4.Text = S4

                        Hand4 = Hand4 + 1
                    End If
                Case Is = 4
                    If Me.lblPlayer5.Enabled Then
                        Score51 = Score51 + L1 + L2 + L3 + L4 + L5 + L6
                        Me.lbl5_score1.Text = Score51

                        If Score51 >= 63 Then
                            Bonus = 35
                            Me.lbl5_bonus.Text = Bonus
                        End If

                        Score52 = Score52 + L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        Me.lbl5_score2.Text = Score52

                        S5 = Score51 + Bonus + Score52
                        Me.lbl5_total.Text = S5
                        Me.lblScore5.Text = S5

                        Hand5 = Hand5 + 1
                    End If
                Case Is = 5
                    If Me.lblPlayer6.Enabled Then
                        Score61 = Score61 + L1 + L2 + L3 + L4 + L5 + L6
                        Me.lbl6_score1.Text = Score61

                        If Score61 >= 63 Then
                            Bonus = 35
                            Me.lbl6_bonus.Text = Bonus
                        End If

                        Score62 = Score62 + L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        Me.lbl6_score2.Text = Score62

                        S6 = Score61 + Bonus + Score62
                        Me.lbl6_total.Text = S6
                        Me.lblScore6.Text = S6

                        Hand6 = Hand6 + 1
                    End If
            End Select
        Next Hh

        ' Clearing the hand fields and Bonus here keeps the next call from adding this hand's
        ' values again.
        L1 = 0 : L2 = 0 : L3 = 0 : L4 = 0 : L5 = 0 : L6 = 0
        L1P = 0 : L2P = 0 : L3K = 0 : L4K = 0 : LFH = 0 : LSS = 0 : LS = 0 : LCH = 0 : LY = 0 : Bonus = 0
        Joker = 0
        ' EndGame runs only after the totals and ranks above are current and the per-hand fields
        ' are zero.
        Me.EndGame()
    End Sub

    ''' <summary>
    ''' Stores the player count and shows the name box, labels, cash, rank and W labels for players
    ''' 2 up to count. Player 1's controls are never hidden here. A count outside 1 to 6 leaves
    ''' players 2 to 6 hidden.
    ''' </summary>
    Public Sub SetPlayerNumber(ByVal count As Integer)
        Dim ua As Integer
        Me.PlayerNumber = count

        ' Everything for players 2 to 6 is hidden first, so the Select below only has to turn on
        ' the slots in use. Calling this again with a smaller count also hides the extra slots.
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

        ' These five labels are cleared, then filled with the slot numbers in use: Label230 = "2",
        ' Label229 = "3", Label228 = "4", Label227 = "5", Label204 = "6".
        Me.Label204.Text = ""
        Me.Label227.Text = ""
        Me.Label228.Text = ""
        Me.Label229.Text = ""
        Me.Label230.Text = ""

        ' Any count other than 1 starts player 1's cash at "1000". Case 1 below blanks it instead,
        ' so a solo game shows no cash.
        If count <> 1 Then
            Me.lblCash1.Text = "1000"
        End If

        ' Each case repeats the lower cases and adds its own slot. For example, count = 3 shows
        ' players 2 and 3 and sets Label230 = "2" and Label229 = "3".
        Select Case count
            Case Is = 1
                Me.lblCash1.Text = ""
            Case Is = 2
                Me.lblP2.Visible = True
                Me.txtName2.Visible = True
                Me.lblPlayer2.Visible = True
                Me.lblScore2.Visible = True
                Me.lblW2.Visible = True
                Me.lblCash2.Visible = True
                Me.lblRank2.Visible = True
                Me.Label230.Text = "2"
            Case Is = 3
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
                Me.Label230.Text = "2"
                Me.Label229.Text = "3"
            Case Is = 4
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
                Me.Label230.Text = "2"
                Me.Label229.Text = "3"
                Me.Label228.Text = "4"
            Case Is = 5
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
                Me.Label230.Text = "2"
                Me.Label229.Text = "3"
                Me.Label228.Text = "4"
                Me.Label227.Text = "5"
            Case Is = 6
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
                Me.Label230.Text = "2"
                Me.Label229.Text = "3"
                Me.Label228.Text = "4"
                Me.Label227.Text = "5"
                Me.Label204.Text = "6"
        End Select

    End Sub

    ''' <summary>
    ''' Decides the end-of-game result from the ranks R1..R6. Every player ranked below first gets
    ''' OutN = 1. If two or more players share rank 1, Tie becomes 1 and the tie text is shown;
    ''' otherwise Winner is called. Tie is only ever set to 1 here and never cleared, so a Tie
    ''' already equal to 1 also leads to the tie branch.
    ''' </summary>
    Public Sub TiedGame()
        ' A rank above 1 means that player is not first, so the matching OutN flag is raised.
        If Me.R1 > 1 Then
            Me.Out1 = 1
        End If
        If Me.R2 > 1 Then
            Me.Out2 = 1
        End If
        If Me.R3 > 1 Then
            Me.Out3 = 1
        End If
        If Me.R4 > 1 Then
            Me.Out4 = 1
        End If
        If Me.R5 > 1 Then
            Me.Out5 = 1
        End If
        If Me.R6 > 1 Then
            Me.Out6 = 1
        End If


        ' Each player at rank 1 is compared only with the later players. Together these checks
        ' cover every pair once. For example, R2 = 1 and R5 = 1 is caught by the R2 test.
        If Me.R1 = 1 Then
            If Me.R1 = Me.R2 Or Me.R1 = Me.R3 Or Me.R1 = Me.R4 Or Me.R1 = Me.R5 Or Me.R1 = Me.R6 Then
                Me.Tie = 1
            End If
        End If
        If Me.R2 = 1 Then
            If Me.R2 = Me.R3 Or Me.R2 = Me.R4 Or Me.R2 = Me.R5 Or Me.R2 = Me.R6 Then
                Me.Tie = 1
            End If
        End If
        If Me.R3 = 1 Then
            If Me.R3 = Me.R4 Or Me.R3 = Me.R5 Or Me.R3 = Me.R6 Then
                Me.Tie = 1
            End If
        End If
        If Me.R4 = 1 Then
            If Me.R4 = Me.R5 Or Me.R4 = Me.R6 Then
                Me.Tie = 1
            End If
        End If
        ' Last pair: player 5 tied for first with player 6.
        If Me.R5 = 1 And Me.R5 = Me.R6 Then
            Me.Tie = 1
        End If

        ' A tie shows text T in red, resets the dice images and passes control to
        ' IncrementPlayerTie instead of Winner.
        If Me.Tie = 1 Then
            Me.lblWinner.Visible = True
            Me.lblWinner.ForeColor = Color.Red
            Me.lblWinner.Text = Me.T
            Me.InitImages()
            Me.IncrementPlayerTie()
        End If

        ' Only an untied result reaches Winner, which plays the closing sound and then shows the
        ' message box.
        If Me.Tie = 0 Then
            Me.Winner()
        End If
    End Sub

    ''' <summary>
    ''' Typing player 1's name copies it to lblPlayer1, shows the roll prompt and enables the Roll
    ''' button, so rolling becomes possible once a name is entered.
    ''' </summary>
    Private Sub txtName1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName1.TextChanged
        Me.lblPlayer1.Text = Me.txtName1.Text
        Me.lblPlayersTurn.Text = Me.lblPlayer1.Text & " - ROLL DICE."
        Me.btnRoll.Enabled = True
    End Sub

    ''' <summary>
    ''' Players 2 to 6 only mirror their name into the player label. The Roll button and prompt are
    ''' unaffected.
    ''' </summary>
    Private Sub txtName2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName2.TextChanged
        Me.lblPlayer2.Text = Me.txtName2.Text
    End Sub

    Private Sub txtName3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName3.TextChanged
        Me.lblPlayer3.Text = Me.txtName3.Text
    End Sub

    Private Sub txtName4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName4.TextChanged
        Me.lblPlayer4.Text = Me.txtName4.Text
    End Sub

    Private Sub txtName5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName5.TextChanged
        Me.lblPlayer5.Text = Me.txtName5.Text
    End Sub

    Private Sub txtName6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName6.TextChanged
        Me.lblPlayer6.Text = Me.txtName6.Text
    End Sub

    ''' <summary>
    ''' Every change to a player's score text ranks all players again, so R1..R6 and the rank labels
    ''' are current when Winner, Hand and Cash read them.
    ''' </summary>
    Public Sub lblScore1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblScore1.TextChanged
        Me.Rank()
    End Sub

    Public Sub lblScore2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblScore2.TextChanged
        Me.Rank()
    End Sub

    Public Sub lblScore3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblScore3.TextChanged
        Me.Rank()
    End Sub

    Public Sub lblScore4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblScore4.TextChanged
        Me.Rank()
    End Sub

    Public Sub lblScore5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblScore5.TextChanged
        Me.Rank()
    End Sub

    Public Sub lblScore6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblScore6.TextChanged
        Me.Rank()
    End Sub

    ''' <summary>
    ''' Finishes the game for a single leader. It calls Hand first, then shows the winner's name
    ''' with W in red, settles cash, marks the last turn, disables rolling, fills the table for the
    ''' current player count, resets the images, plays the sound and shows the modal greeting.
    ''' </summary>
    Public Sub Winner()
        Dim ua As Integer
        Dim Hh As Integer
        Dim i As Integer
        ' Hand runs before the rank checks below, and Cash runs after them.
        Me.Hand()
        ' Each slot's test requires that player to be at rank 1 and all five others above 1, so at
        ' most one slot can match. If several players are at rank 1, none match and lblWinner is
        ' left unchanged.
        For Hh = 1 To 6
            i = Hh - 1
            Select Case i
                Case Is = 0
                    If Me.R1 = 1 And Me.R2 > 1 And Me.R3 > 1 And Me.R4 > 1 And Me.R5 > 1 And Me.R6 > 1 Then
                        Me.lblWinner.Visible = True
                        Me.lblWinner.ForeColor = Color.Red
                        Me.lblWinner.Text = Me.lblPlayer1.Text & Me.W
                    End If
                Case Is = 1
                    If Me.R1 > 1 And Me.R2 = 1 And Me.R3 > 1 And Me.R4 > 1 And Me.R5 > 1 And Me.R6 > 1 Then
                        Me.lblWinner.Visible = True
                        Me.lblWinner.ForeColor = Color.Red
                        Me.lblWinner.Text = Me.lblPlayer2.Text & Me.W
                    End If
                Case Is = 2
                    If Me.R1 > 1 And Me.R2 > 1 And Me.R3 = 1 And Me.R4 > 1 And Me.R5 > 1 And Me.R6 > 1 Then
                        Me.lblWinner.Visible = True
                        Me.lblWinner.ForeColor = Color.Red
                        Me.lblWinner.Text = Me.lblPlayer3.Text & Me.W
                    End If
                Case Is = 3
                    If Me.R1 > 1 And Me.R2 > 1 And Me.R3 > 1 And Me.R4 = 1 And Me.R5 > 1 And Me.R6 > 1 Then
                        Me.lblWinner.Visible = True
                        Me.lblWinner.ForeColor = Color.Red
                        Me.lblWinner.Text = Me.lblPlayer4.Text & Me.W
                    End If
                Case Is = 4
                    If Me.R1 > 1 And Me.R2 > 1 And Me.R3 > 1 And Me.R4 > 1 And Me.R5 = 1 And Me.R6 > 1 Then
                        Me.lblWinner.Visible = True
                        Me.lblWinner.ForeColor = Color.Red
                        Me.lblWinner.Text = Me.lblPlayer5.Text & Me.W
                    End If
                Case Is = 5
                    If Me.R1 > 1 And Me.R2 > 1 And Me.R3 > 1 And Me.R4 > 1 And Me.R5 > 1 And Me.R6 = 1 Then
                        Me.lblWinner.Visible = True
                        Me.lblWinner.ForeColor = Color.Red
                        Me.lblWinner.Text = Me.lblPlayer6.Text & Me.W
                    End If
            End Select

        Next Hh

        ' Cash runs after the winner text is set, and after Hand, so it sees the final ranks.
        Me.Cash()
        ' LastTurn = 1 and a disabled Roll button stop further play until something re-enables
        ' them.
        Me.LastTurn = 1
        Me.lblPlayersTurn.Text = "Game ends."
        Me.btnRoll.Enabled = False

        ' Exactly one of Fill1..Fill6 runs, chosen by PlayerNumber. A value outside 1 to 6 runs
        ' none.
        If Me.PlayerNumber = 1 Then
            Me.Fill1()
        End If
        If Me.PlayerNumber = 2 Then
            Me.Fill2()
        End If
        If Me.PlayerNumber = 3 Then
            Me.Fill3()
        End If
        If Me.PlayerNumber = 4 Then
            Me.Fill4()
        End If
        If Me.PlayerNumber = 5 Then
            Me.Fill5()
        End If
        If Me.PlayerNumber = 6 Then
            Me.Fill6()
        End If
        Me.InitImages()
        ' When Sound = 1, Reville blocks until the sound ends, so the greeting box appears
        ' afterwards.
        Me.Reville()
        MsgBox("CONGRATULATION TO THE WINNER!", MsgBoxStyle.Information, "Greeting")
    End Sub

    ''' <summary>
    ''' Detects five of a kind in the current dice. The dice are joined into one string and compared
    ''' with the six all-equal patterns. A match sets Joker = 1, shows pbYatky, plays the sound,
    ''' adds the bonus through YatkyPlus and then calls Keep.
    ''' </summary>
    Public Sub Yatky()
        ' The leading "" makes & join the Integer fields as digits. For example, dice 3, 3, 3, 3,
        ' 3 give "33333", and 2, 2, 5, 2, 2 give "22522", which matches nothing.
        Me.DiceRolled = "" & Me.Dice1 & Me.Dice2 & Me.Dice3 & Me.Dice4 & Me.Dice5 & ""
        ' Only the faces 1 to 6 count. Five zeros, "00000", match neither branch.
        If Me.DiceRolled = "11111" Or Me.DiceRolled = "22222" Or Me.DiceRolled = "33333" Then
            Me.Joker = 1 : Me.pbYatky.Visible = True : Me.Reville()
            Me.YatkyPlus()
            Me.Keep()
        ElseIf Me.DiceRolled = "44444" Or Me.DiceRolled = "55555" Or Me.DiceRolled = "66666" Then
            Me.Joker = 1 : Me.pbYatky.Visible = True : Me.Reville()
            Me.YatkyPlus()
            Me.Keep()
        End If
    End Sub

    ''' <summary>
    ''' For each enabled player whose yatky box already holds a non-empty, non-zero score, it adds
    ''' 100 to that box. It needs Joker = 1, which Yatky sets just before the call. LY is also left
    ''' at 100, so the next TotalScore adds it into the lower sum.
    ''' </summary>
    Public Sub YatkyPlus()
        ' The box must already hold a score other than "0", so a first five of a kind, or a
        ' category scored as zero, gets no bonus here.
        If Me.lblPlayer1.Enabled = True And Me.Joker = 1 And Me.lbl1_yatky.Text <> "" And Me.lbl1_yatky.Text <> "0" Then
            Me.LY = 100
            ' CInt parses the current label text, so the text must be numeric or the conversion
            ' throws.
            Me.Y1 = CInt(Me.lbl1_yatky.Text)
            ' Adds 100 to the parsed value. For example, "50" becomes 100 + 50 = 150, written back
            ' as "150".
            Me.lbl1_yatky.Text = Me.LY + Me.Y1
        End If

        If Me.lblPlayer2.Enabled = True And Me.Joker = 1 And Me.lbl2_yatky.Text <> "" And Me.lbl2_yatky.Text <> "0" Then
            Me.LY = 100
            Me.Y2 = CInt(Me.lbl2_yatky.Text)
            Me.lbl2_yatky.Text = Me.LY + Me.Y2
        End If

        If Me.lblPlayer3.Enabled = True And Me.Joker = 1 And Me.lbl3_yatky.Text <> "" And Me.lbl3_yatky.Text <> "0" Then
            Me.LY = 100
            Me.Y3 = CInt(Me.lbl3_yatky.Text)
            Me.lbl3_yatky.Text = Me.LY + Me.Y3
        End If

        If Me.lblPlayer4.Enabled = True And Me.Joker = 1 And Me.lbl4_yatky.Text <> "" And Me.lbl4_yatky.Text <> "0" Then
            Me.LY = 100
            Me.Y4 = CInt(Me.lbl4_yatky.Text)
            Me.lbl4_yatky.Text = Me.LY + Me.Y4
        End If

        If Me.lblPlayer5.Enabled = True And Me.Joker = 1 And Me.lbl5_yatky.Text <> "" And Me.lbl5_yatky.Text <> "0" Then
            Me.LY = 100
            Me.Y5 = CInt(Me.lbl5_yatky.Text)
            Me.lbl5_yatky.Text = Me.LY + Me.Y5
        End If

        If Me.lblPlayer6.Enabled = True And Me.Joker = 1 And Me.lbl6_yatky.Text <> "" And Me.lbl6_yatky.Text <> "0" Then
            Me.LY = 100
            Me.Y6 = CInt(Me.lbl6_yatky.Text)
            Me.lbl6_yatky.Text = Me.LY + Me.Y6
        End If

    End Sub

    ''' <summary>
    ''' Asks through Dialog1 before wiping the high-score table. On OK it empties the grid, blanks
    ''' the matching labels on Yatky_Form and the stored setting values, then saves the settings.
    ''' </summary>
    Public Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        With Dialog1
            .Text = "Reset?"
            .Label1.Text = "Are you sure you want to clear the high scores?"
            .ShowDialog()
            ' The result is read from the dialog's DialogResult property after ShowDialog returns.
            ' Any result other than OK leaves the grid, labels and settings untouched.
            If .DialogResult = Windows.Forms.DialogResult.OK Then

                Me.DataGridView1.Rows.Clear()
                ' After Clear, RowCount = 7 gives the grid seven empty rows again instead of none.
                Me.DataGridView1.RowCount = 7

                ' Yatky_Form here is the project's default form instance, so its labels are
                ' cleared even when that form isn't open.
                With Yatky_Form
                    .Y5N1.Text = "" : .Y5S1.Text = "" : .Y5D1.Text = ""
                    .Y5N2.Text = "" : .Y5S2.Text = "" : .Y5D2.Text = ""
                    .Y5N3.Text = "" : .Y5S3.Text = "" : .Y5D3.Text = ""
                    .Y5N4.Text = "" : .Y5S4.Text = "" : .Y5D4.Text = ""
                    .Y5N5.Text = "" : .Y5S5.Text = "" : .Y5D5.Text = ""
                    .Y5N6.Text = "" : .Y5S6.Text = "" : .Y5D6.Text = ""

                End With

                ' The eighteen name, score and D values for the high-score table are blanked,
                ' matching the labels cleared above.
                With My.Settings
                    .Y5N1 = "" : .Y5S1 = "" : .Y5D1 = ""
                    .Y5N2 = "" : .Y5S2 = "" : .Y5D2 = ""
                    .Y5N3 = "" : .Y5S3 = "" : .Y5D3 = ""
                    .Y5N4 = "" : .Y5S4 = "" : .Y5D4 = ""
                    .Y5N5 = "" : .Y5S5 = "" : .Y5D5 = ""
                    .Y5N6 = "" : .Y5S6 = "" : .Y5D6 = ""

                End With

                ' Save writes the blanked values to disk, so the cleared table is kept after the
                ' program restarts.
                My.Settings.Save()
            End If
        End With
    End Sub
End Class

' Runs the per-turn and end-of-game logic of a six-dice scoring game for one to six players,
' working on form-level fields such as Dice1 to Dice6, the L line values, the R values and the
' per-player score fields. RollDice produces die faces, Yatky checks the six faces for five or six
' of a kind, and TotalScore adds the turn's line values to each enabled player's totals, clears
' them, then calls EndGame. TiedGame treats an R value of 1 as first place and either handles a
' shared first place or passes control to Winner. SetPlayerNumber shows only the seats in play,
' and SaveGame copies game state into My.Settings.
Partial Public Class Yatky_6DiceForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the current face of die dice_column, where 1 to 6 select Dice1 to Dice6. Only faces
    ''' 0 to 6 are passed through; any other face, or a column outside 1 to 6, leaves y at 0.
    ''' Example: dice_column 4 with Dice4 = 5 returns 5, and dice_column 7 returns 0.
    ''' </summary>
    Private Function ReturnDiceNumber(ByVal dice_column As Integer) As Integer
        Dim y As Integer = 0
        Select Case dice_column
            Case 1
                Select Case Dice1
                    Case 0
                        y = 0
                    Case 1
                        y = 1
                    Case 2
                        y = 2
                    Case 3
                        y = 3
                    Case 4
                        y = 4
                    Case 5
                        y = 5
                    Case 6
                        y = 6
                End Select
            Case 2
                Select Case Dice2
                    Case 0
                        y = 0
                    Case 1
                        y = 1
                    Case 2
                        y = 2
                    Case 3
                        y = 3
                    Case 4
                        y = 4
                    Case 5
                        y = 5
                    Case 6
                        y = 6
                End Select
            Case 3
                Select Case Dice3
                    Case 0
                        y = 0
                    Case 1
                        y = 1
                    Case 2
                        y = 2
                    Case 3
                        y = 3
                    Case 4
                        y = 4
                    Case 5
                        y = 5
                    Case 6
                        y = 6
                End Select
            Case 4
                Select Case Dice4
                    Case 0
                        y = 0
                    Case 1
                        y = 1
                    Case 2
                        y = 2
                    Case 3
                        y = 3
                    Case 4
                        y = 4
                    Case 5
                        y = 5
                    Case 6
                        y = 6
                End Select
            Case 5
                Select Case Dice5
                    Case 0
                        y = 0
                    Case 1
                        y = 1
                    Case 2
                        y = 2
                    Case 3
                        y = 3
                    Case 4
                        y = 4
                    Case 5
                        y = 5
                    Case 6
                        y = 6
                End Select
            Case 6
                Select Case Dice6
                    Case 0
                        y = 0
                    Case 1
                        y = 1
                    Case 2
                        y = 2
                    Case 3
                        y = 3
                    Case 4
                        y = 4
                    Case 5
                        y = 5
                    Case 6
                        y = 6
                End Select
        End Select

        Return y

    End Function

    ''' <summary>
    ''' Plays the reville resource only when Sound is 1. WaitToComplete makes the call block until
    ''' the sound ends, so callers such as Winner and Yatky reach their next step, including any
    ''' message box, only afterwards.
    ''' </summary>
    Public Sub Reville()
        If Sound = 1 Then
            My.Computer.Audio.Play(My.Resources.reville, AudioPlayMode.WaitToComplete)
        End If
    End Sub

    ''' <summary>
    ''' Rnd returns a value in [0, 1), so the result is always 1 to 6. Example: Rnd = 0.99 gives
    ''' 5.94 + 1 = 6.94, and Int makes it 6. Randomize seeds from the system timer on the first
    ''' call only.
    ''' </summary>
    Public Function RollDice() As Integer
        ' Static locals in an instance method are kept per form instance, so a second instance of
        ' this form would seed again on its own first roll.
        Static seeded As Boolean
        If Not seeded Then
            Randomize()
            seeded = True
        End If
        Return Int((6 * Rnd()) + 1)
    End Function

    ''' <summary>
    ''' Copies the game number, player count, each seat's cash and name, and the texts of the Y6N,
    ''' Y6S and Y6D labels on Yatky_Form into My.Settings. Assigning to My.Settings changes only the
    ''' in-memory values; they are written to disk when the settings are saved.
    ''' </summary>
    Public Sub SaveGame()
        My.Settings.Y6GameNo = G
        My.Settings.Y6PlayerNo = PlayerNumber
        My.Settings.Y6Cash = C
        My.Settings.Y6Cash1 = C1
        My.Settings.Y6Cash2 = C2
        My.Settings.Y6Cash3 = C3
        My.Settings.Y6Cash4 = C4
        My.Settings.Y6Cash5 = C5
        My.Settings.Y6Cash6 = C6
        My.Settings.Y6Name1 = txtName1.Text
        My.Settings.Y6Name2 = txtName2.Text
        My.Settings.Y6Name3 = txtName3.Text
        My.Settings.Y6Name4 = txtName4.Text
        My.Settings.Y6Name5 = txtName5.Text
        My.Settings.Y6Name6 = txtName6.Text
        My.Settings.Y6N1 = Yatky_Form.Y6N1.Text
        My.Settings.Y6N2 = Yatky_Form.Y6N2.Text
        My.Settings.Y6N3 = Yatky_Form.Y6N3.Text
        My.Settings.Y6N4 = Yatky_Form.Y6N4.Text
        My.Settings.Y6N5 = Yatky_Form.Y6N5.Text
        My.Settings.Y6N6 = Yatky_Form.Y6N6.Text
        My.Settings.Y6S1 = Yatky_Form.Y6S1.Text
        My.Settings.Y6S2 = Yatky_Form.Y6S2.Text
        My.Settings.Y6S3 = Yatky_Form.Y6S3.Text
        My.Settings.Y6S4 = Yatky_Form.Y6S4.Text
        My.Settings.Y6S5 = Yatky_Form.Y6S5.Text
        My.Settings.Y6S6 = Yatky_Form.Y6S6.Text
        My.Settings.Y6D1 = Yatky_Form.Y6D1.Text
        My.Settings.Y6D2 = Yatky_Form.Y6D2.Text
        My.Settings.Y6D3 = Yatky_Form.Y6D3.Text
        My.Settings.Y6D4 = Yatky_Form.Y6D4.Text
        My.Settings.Y6D5 = Yatky_Form.Y6D5.Text
        My.Settings.Y6D6 = Yatky_Form.Y6D6.Text

    End Sub

    ''' <summary>
    ''' Adds this turn's line values to the running totals of every player whose lblPlayerN is
    ''' enabled, so which players gain points depends on which of those labels are enabled on entry.
    ''' The upper sum is L1 to L6, the lower sum is the nine other L fields, and a player's total is
    ''' upper plus Bonus plus lower.
    ''' </summary>
    Public Sub TotalScore()
        Dim i As Integer
        For i = 1 To 6
            Select Case i
                Case 1
                    If lblPlayer1.Enabled = True Then
                        Score11 += L1 + L2 + L3 + L4 + L5 + L6
                        lbl1_score1.Text = Score11
                        ' Example: Score11 at 55 plus a turn with L4 = 8 gives 63, which meets the
                        ' threshold, so Bonus becomes 35 and S1 = 63 + 35 + Score12. At 62 no
                        ' bonus is set here.
                        If Score11 >= 63 Then
                            Bonus = 35
                            lbl1_bonus.Text = Bonus
                        End If
                        Score12 += L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        lbl1_score2.Text = Score12
                        S1 = Score11 + Bonus + Score12
                        lbl1_total.Text = S1
                        lblScore1.Text = S1
                        ' Hand1 counts the turns scored for this player; one is added on each call
                        ' in which lblPlayer1 is enabled.
                        Hand1 += 1
                    End If
                Case 2
                    If lblPlayer2.Enabled = True Then
                        Score21 += L1 + L2 + L3 + L4 + L5 + L6
                        lbl2_score1.Text = Score21
                        If Score21 >= 63 Then
                            Bonus = 35
                            lbl2_bonus.Text = Bonus
                        End If
                        Score22 += L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        lbl2_score2.Text = Score22
                        S2 = Score21 + Bonus + Score22
                        lbl2_total.Text = S2
                        lblScore2.Text = S2
                        Hand2 += 1
                    End If
                Case 3
                    If lblPlayer3.Enabled = True Then
                        Score31 += L1 + L2 + L3 + L4 + L5 + L6
                        lbl3_score1.Text = Score31
                        If Score31 >= 63 Then
                            Bonus = 35
                            lbl3_bonus.Text = Bonus
                        End If
                        Score32 += L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        lbl3_score2.Text = Score32
                        S3 = Score31 + Bonus + Score32
                        lbl3_total.Text = S3
                        lblScore3.Text = S3
                        Hand3 += 1
                    End If
                Case 4
                    If lblPlayer4.Enabled = True Then
                        Score41 += L1 + L2 + L3 + L4 + L5 + L6
                        lbl4_score1.Text = Score41
                        If Score41 >= 63 Then
                            Bonus = 35
                            lbl4_bonus.Text = Bonus
                        End If
                        Score42 += L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        lbl4_score2.Text = Score42
                        S4 = Score41 + Bonus + Score42
                        lbl4_total.Text = S4
                        lblScore4.Text = S4
                        Hand4 += 1
                    End If
                Case 5
                    If lblPlayer5.Enabled = True Then
                        Score51 += L1 + L2 + L3 + L4 + L5 + L6
                        lbl5_score1.Text = Score51
                        If Score51 >= 63 Then
                            Bonus = 35
                            lbl5_bonus.Text = Bonus
                        End If
                        Score52 += L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        lbl5_score2.Text = Score52
                        S5 = Score51 + Bonus + Score52
                        lbl5_total.Text = S5
                        lblScore5.Text = S5
                        Hand5 += 1
                    End If
                Case 6
                    If lblPlayer6.Enabled = True Then
                        Score61 += L1 + L2 + L3 + L4 + L5 + L6
                        lbl6_score1.Text = Score61
                        If Score61 >= 63 Then
                            Bonus = 35
                            lbl6_bonus.Text = Bonus
                        End If
                        Score62 += L1P + L2P + L3K + L4K + LFH + LSS + LS + LCH + LY
                        lbl6_score2.Text = Score62
                        S6 = Score61 + Bonus + Score62
                        lbl6_total.Text = S6
                        lblScore6.Text = S6
                        Hand6 += 1
                    End If
            End Select
        Next i

        ' Clearing the line values after the loop means a later TotalScore call cannot add the
        ' same turn twice. Bonus and Joker are reset as well, so on each call a bonus comes only
        ' from the threshold test.
        L1 = 0
        L2 = 0
        L3 = 0
        L4 = 0
        L5 = 0
        L6 = 0
        L1P = 0
        L2P = 0
        L3K = 0
        L4K = 0
        LFH = 0
        LSS = 0
        LS = 0
        LCH = 0
        LY = 0
        Bonus = 0
        Joker = 0
        ' EndGame runs only after every total and label has been updated and the turn values have
        ' been cleared.
        EndGame()

    End Sub

    ''' <summary>
    ''' Shows the controls for seats 1 to count and hides the rest. Everything for seats 2 to 6 is
    ''' hidden first, and the Select Case then shows seats 2 to count again, so going from more
    ''' players to fewer leaves no old seat visible. A count outside 1 to 6 leaves only seat 1
    ''' shown.
    ''' </summary>
    Public Sub SetPlayerNumber(ByVal count As Integer)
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

        ' These five labels are cleared and then given seat numbers in descending label order:
        ' Label230 gets "2", Label229 "3", Label228 "4", Label227 "5" and Label204 "6". Example:
        ' count 3 fills only Label230 and Label229.
        Label204.Text = ""
        Label227.Text = ""
        Label228.Text = ""
        Label229.Text = ""
        Label230.Text = ""

        ' Any count other than 1 sets seat 1's cash text to 1000; the Case 1 branch empties it
        ' instead.
        If count <> 1 Then
            lblCash1.Text = "1000"
        End If

        Select Case count
            Case 1
                lblCash1.Text = ""
            Case 2
                lblP2.Visible = True
                txtName2.Visible = True
                lblPlayer2.Visible = True
                lblScore2.Visible = True
                lblW2.Visible = True
                lblCash2.Visible = True
                lblRank2.Visible = True
                Label230.Text = "2"
            Case 3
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

    End Sub

    ''' <summary>
    ''' Every seat whose R value is above 1 gets its Out flag set. This method sets Tie only to 1
    ''' and never clears it, so a Tie value of 1 left from an earlier call still counts.
    ''' </summary>
    Public Sub TiedGame()
        If R1 > 1 Then
            Out1 = 1
        End If
        If R2 > 1 Then
            Out2 = 1
        End If
        If R3 > 1 Then
            Out3 = 1
        End If
        If R4 > 1 Then
            Out4 = 1
        End If
        If R5 > 1 Then
            Out5 = 1
        End If
        If R6 > 1 Then
            Out6 = 1
        End If
        ' Each pair of seats is compared once, starting from the lower-numbered seat: seat 1
        ' against seats 2 to 6, seat 2 against seats 3 to 6, and so on, and only when that lower
        ' seat has R = 1. Example: R2 = 1 and R5 = 1 is caught by the R2 test, while R5 = 1 with
        ' R6 = 3 sets nothing.
        If R1 = 1 Then
            If R1 = R2 Or R1 = R3 Or R1 = R4 Or
                R1 = R5 Or R1 = R6 Then
                Tie = 1
            End If
        End If
        If R2 = 1 Then
            If R2 = R3 Or R2 = R4 Or R2 = R5 Or R2 = R6 Then
                Tie = 1
            End If
        End If
        If R3 = 1 Then
            If R3 = R4 Or R3 = R5 Or R3 = R6 Then
                Tie = 1
            End If
        End If
        If R4 = 1 Then
            If R4 = R5 Or R4 = R6 Then
                Tie = 1
            End If
        End If
        If R5 = 1 And R5 = R6 Then
            Tie = 1
        End If
        ' A shared first place shows T in lblWinner, resets the images and calls
        ' IncrementPlayerTie; on this path the method does not call Winner.
        If Tie = 1 Then
            lblWinner.Visible = True
            lblWinner.ForeColor = Color.Red
            lblWinner.Text = T
            InitImages()
            IncrementPlayerTie()
        End If

        If Tie = 0 Then
            Winner()
        End If

    End Sub

    ''' <summary>
    ''' Editing seat 1's name also updates the turn prompt and enables btnRoll, so rolling becomes
    ''' possible once that name changes; the other seats only copy their names into their labels.
    ''' </summary>
    Private Sub txtName1_TextChanged(sender As Object, e As EventArgs) Handles txtName1.TextChanged
        lblPlayer1.Text = txtName1.Text
        lblPlayersTurn.Text = lblPlayer1.Text + " - ROLL DICE."
        btnRoll.Enabled = True
    End Sub

    Private Sub txtName2_TextChanged(sender As Object, e As EventArgs) Handles txtName2.TextChanged
        lblPlayer2.Text = txtName2.Text
    End Sub

    Private Sub txtName3_TextChanged(sender As Object, e As EventArgs) Handles txtName3.TextChanged
        lblPlayer3.Text = txtName3.Text
    End Sub

    Private Sub txtName4_TextChanged(sender As Object, e As EventArgs) Handles txtName4.TextChanged
        lblPlayer4.Text = txtName4.Text
    End Sub

    Private Sub txtName5_TextChanged(sender As Object, e As EventArgs) Handles txtName5.TextChanged
        lblPlayer5.Text = txtName5.Text
    End Sub

    Private Sub txtName6_TextChanged(sender As Object, e As EventArgs) Handles txtName6.TextChanged
        lblPlayer6.Text = txtName6.Text
    End Sub

    ''' <summary>
    ''' Hand runs before any winner is shown. The loop shows a name only for a seat whose R is 1
    ''' while all five other R values are above 1, including those of seats not in play; when no
    ''' seat qualifies, lblWinner is left as it was.
    ''' </summary>
    Public Sub Winner()
        Hand()
        Dim i As Integer
        For i = 1 To 6
            Select Case i
                Case 1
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

        Next i

        ' After Cash, LastTurn is set to 1 and btnRoll is disabled, then the Fill routine matching
        ' PlayerNumber runs; a PlayerNumber outside 1 to 6 calls none of them.
        Cash()

        LastTurn = 1 ' GAME ENDS

        lblPlayersTurn.Text = "Game ends."
        btnRoll.Enabled = False

        If PlayerNumber = 1 Then
            Fill1()
        End If
        If PlayerNumber = 2 Then
            Fill2()
        End If
        If PlayerNumber = 3 Then
            Fill3()
        End If
        If PlayerNumber = 4 Then
            Fill4()
        End If
        If PlayerNumber = 5 Then
            Fill5()
        End If
        If PlayerNumber = 6 Then
            Fill6()
        End If

        InitImages()
        ' Reville blocks while its sound plays, so the congratulation box appears only after the
        ' sound ends.
        Reville()
        Dim response As MsgBoxResult = MsgBox("CONGRATULATION TO THE WINNER!", MsgBoxStyle.OkOnly, "Greeting")
        If response = MsgBoxResult.Ok Then
        End If

    End Sub

    ''' <summary>
    ''' Detects six or five equal faces among Dice1 to Dice6 and sets Joker to 2 or 1. Each die adds
    ''' one character to DiceRolled, so character i is die i for faces 0 to 9.
    ''' </summary>
    Public Sub Yatky()
        DiceRolled = CStr(Dice1) & CStr(Dice2) & CStr(Dice3) & CStr(Dice4) & CStr(Dice5) & CStr(Dice6)

        ' strings to check
        'Yatky with "Joker"
        If DiceRolled = "111111" Or DiceRolled = "222222" Or
            DiceRolled = "333333" Then
            ' Six of a kind: Joker becomes 2, pbYatky is shown, the sound plays, YatkyPlus and
            ' Keep run, and the method exits before the five-of-a-kind scan.
            Joker = 2
            pbYatky.Visible = True
            Reville()
            YatkyPlus()
            Keep()
            Exit Sub
        End If
        'Yatky with "Joker"
        If DiceRolled = "444444" Or DiceRolled = "555555" Or
            DiceRolled = "666666" Then
            ' Same handling as the block above, for six of a kind in faces 4 to 6.
            Joker = 2
            pbYatky.Visible = True
            Reville()
            YatkyPlus()
            Keep()
            Exit Sub
        End If

        Dim n As Integer
        Dim nextn As Integer
        Dim i As Integer
        Dim i2 As Integer
        Dim next_i As Integer
        Dim rowCount As Integer
        ' For each position, rowCount is 1 plus the number of later positions with the same face.
        ' Counting only later positions is enough: if five of the six faces match, the first of
        ' them has the other four after it. Example: "343333" gives rowCount 5 at i = 1, and
        ' "433333" gives 1 at i = 1 and 5 at i = 2.
        For i = 1 To 6
            rowCount = 1
            n = CInt(Mid(DiceRolled, i, 1))
            For next_i = i + 1 To 6
                nextn = CInt(Mid(DiceRolled, next_i, 1))
                If nextn = n Then
                    i2 = n
                    rowCount += 1
                End If
            Next
            If rowCount = 5 Then
                Exit For
            End If
        Next

        ' rowCount is 5 only when the scan stopped early; a full pass ends with the value from
        ' position 6, which is 1. Six of a kind exits before this point, so 6 cannot occur here.
        If rowCount = 5 Then
            Joker = 1
            pbYatky.Visible = True
            Reville()
            YatkyPlus()
            Keep()
        End If

    End Sub

End Class

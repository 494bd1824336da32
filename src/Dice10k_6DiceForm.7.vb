' Handles turn-level and game-level bookkeeping for a six-dice game form with up to six players.
' Rolls come from RollDice. The scoring checks Straight, ThreePairs and Two3ofKind read the rolled
' faces from the digit string DiceRolled; when a check finds its pattern, it sets its own flag,
' puts the score in MD and the match label, and enables btnKeep. ResetTurn clears the per-turn
' totals MD, TS and LA and puts the buttons and keep boxes back in their start-of-turn state,
' while TiedGame and Winner end a game using the shared scores S1–S6 and ranks R1–R6.
' SetPlayerNumber shows only the controls for the chosen player count, and SaveGame copies the
' game number, player count, cash and names into My.Settings.
Partial Public Class Dice10k_6DiceForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Called at the start of a turn and from TiedGame; Roll is left as the only enabled button,
    ''' and Keep stays off until one of the scoring checks below enables it again.
    ''' </summary>
    Sub ResetTurn()
        InitImages()         'Reset images

        btnRoll.Enabled = True
        btnPass.Enabled = False
        btnKeep.Enabled = False
        ' Each label is cleared together with its numeric partner (MD, TS, LA), so the shown text
        ' and the stored total both start the turn empty or at zero.
        lblMatchDice.Text = ""
        MD = 0
        lblTotalScore.Text = ""
        TS = 0
        lblLostAmount.Text = ""
        LA = 0
        ' All six keep boxes are disabled here, so no die can be marked as kept before the next
        ' roll.
        chkKeep1.Enabled = False
        chkKeep2.Enabled = False
        chkKeep3.Enabled = False
        chkKeep4.Enabled = False
        chkKeep5.Enabled = False
        chkKeep6.Enabled = False
        KeepFlag = 1
    End Sub

    ''' <summary>
    ''' Returns the face stored in Dice1 to Dice6 for columns 1 to 6. Only faces 0 through 6 are
    ''' passed through; any other face, or a column outside 1 to 6, matches no case and leaves the
    ''' return value at its Integer default of 0.
    ''' </summary>
    Private Function ReturnDiceNumber(ByVal dice_column As Integer) As Integer
        Select Case dice_column
            Case 1
                Select Case Dice1
                    Case 0
                        ReturnDiceNumber = 0
                    Case 1
                        ReturnDiceNumber = 1
                    Case 2
                        ReturnDiceNumber = 2
                    Case 3
                        ReturnDiceNumber = 3
                    Case 4
                        ReturnDiceNumber = 4
                    Case 5
                        ReturnDiceNumber = 5
                    Case 6
                        ReturnDiceNumber = 6
                End Select
            Case 2
                Select Case Dice2
                    Case 0
                        ReturnDiceNumber = 0
                    Case 1
                        ReturnDiceNumber = 1
                    Case 2
                        ReturnDiceNumber = 2
                    Case 3
                        ReturnDiceNumber = 3
                    Case 4
                        ReturnDiceNumber = 4
                    Case 5
                        ReturnDiceNumber = 5
                    Case 6
                        ReturnDiceNumber = 6
                End Select
            Case 3
                Select Case Dice3
                    Case 0
                        ReturnDiceNumber = 0
                    Case 1
                        ReturnDiceNumber = 1
                    Case 2
                        ReturnDiceNumber = 2
                    Case 3
                        ReturnDiceNumber = 3
                    Case 4
                        ReturnDiceNumber = 4
                    Case 5
                        ReturnDiceNumber = 5
                    Case 6
                        ReturnDiceNumber = 6
                End Select
            Case 4
                Select Case Dice4
                    Case 0
                        ReturnDiceNumber = 0
                    Case 1
                        ReturnDiceNumber = 1
                    Case 2
                        ReturnDiceNumber = 2
                    Case 3
                        ReturnDiceNumber = 3
                    Case 4
                        ReturnDiceNumber = 4
                    Case 5
                        ReturnDiceNumber = 5
                    Case 6
                        ReturnDiceNumber = 6
                End Select
            Case 5
                Select Case Dice5
                    Case 0
                        ReturnDiceNumber = 0
                    Case 1
                        ReturnDiceNumber = 1
                    Case 2
                        ReturnDiceNumber = 2
                    Case 3
                        ReturnDiceNumber = 3
                    Case 4
                        ReturnDiceNumber = 4
                    Case 5
                        ReturnDiceNumber = 5
                    Case 6
                        ReturnDiceNumber = 6
                End Select
            Case 6
                Select Case Dice6
                    Case 0
                        ReturnDiceNumber = 0
                    Case 1
                        ReturnDiceNumber = 1
                    Case 2
                        ReturnDiceNumber = 2
                    Case 3
                        ReturnDiceNumber = 3
                    Case 4
                        ReturnDiceNumber = 4
                    Case 5
                        ReturnDiceNumber = 5
                    Case 6
                        ReturnDiceNumber = 6
                End Select
        End Select
    End Function
    ''' <summary>
    ''' Returns a face from 1 to 6: Rnd yields a value in [0, 1), so 6 * Rnd() lies in [0, 6) and
    ''' adding 1 before Int gives 1 to 6; for example Rnd() = 0.73 gives Int(5.38) = 5.
    ''' </summary>
    Function RollDice() As Integer
        ' The Static flag keeps its value between calls, so Randomize seeds the generator from the
        ' system timer on the first roll only, not on every call.
        Static seeded As Boolean
        If Not seeded Then
            Randomize()
            seeded = True
        End If
        Return Int((6 * Rnd()) + 1)
    End Function

    ''' <summary>
    ''' Copies game number G, PlayerNumber and cash C, plus each player's cash label text and name,
    ''' into the D6 settings; the per-player cash is stored as the label text as shown, not as a
    ''' number.
    ''' </summary>
    Sub SaveGame()
        My.Settings.D6GameNo = G
        My.Settings.D6PlayerNo = PlayerNumber
        My.Settings.D6Cash = C
        My.Settings.D6Cash1 = lblCash1.Text
        My.Settings.D6Cash2 = lblCash2.Text
        My.Settings.D6Cash3 = lblCash3.Text
        My.Settings.D6Cash4 = lblCash4.Text
        My.Settings.D6Cash5 = lblCash5.Text
        My.Settings.D6Cash6 = lblCash6.Text
        My.Settings.D6Name1 = txtName1.Text
        My.Settings.D6Name2 = txtName2.Text
        My.Settings.D6Name3 = txtName3.Text
        My.Settings.D6Name4 = txtName4.Text
        My.Settings.D6Name5 = txtName5.Text
        My.Settings.D6Name6 = txtName6.Text
    End Sub
    ''' <summary>
    ''' Hides every control for slots 2 to 6 first and then shows slots 2 through count again, so a
    ''' second call with a smaller count also hides slots that a larger count had shown. Slot 1
    ''' controls are never hidden here. A count outside 1 to 6 matches no case, which leaves only
    ''' slot 1 visible with its cash set to 1000.
    ''' </summary>
    Sub SetPlayerNumber(ByVal count As Integer)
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

        ' Every multi-player game starts player 1 with 1000 cash; a one-player game clears that
        ' label instead (Case 1 below), so no cash is shown for a single player.
        If count <> 1 Then lblCash1.Text = "1000"
        Select Case count
            Case 1
                lblCash1.Text = ""
            ' Each case shows the name box, the player and score labels, the W label, and the cash
            ' and rank labels for slots 2 through count; for example count = 3 shows slots 2 and 3
            ' and leaves 4 to 6 hidden.
            Case 2
                lblP2.Visible = True
                txtName2.Visible = True
                lblPlayer2.Visible = True
                lblScore2.Visible = True
                lblW2.Visible = True
                lblCash2.Visible = True
                lblRank2.Visible = True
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
        End Select
    End Sub

    ''' <summary>
    ''' Detects a straight by counting how many pairs of positions in DiceRolled hold the same face.
    ''' A face is one digit from 1 to 6, so six positions with no equal pair must hold each face
    ''' exactly once. For example "315264" gives StrtCount = 0 and scores 1500, while "112345" gives
    ''' StrtCount = 1 and leaves MD untouched.
    ''' </summary>
    Private Sub Straight()
        Dim PrevRoll As Integer
        Dim ThisRoll As Integer
        Dim RollIndex As Integer
        Dim StrtCount As Integer
        Dim StartRoll As Integer
        Dim DuplicateFound As Boolean
        StrtCount = 0
        ' Reads six characters whatever DiceCount is, so this check assumes DiceRolled holds a
        ' full six-dice roll.
        For StartRoll = 1 To 6
            ' Mid returns a one-character string, which is converted to Integer when it is
            ' assigned.
            PrevRoll = Mid(DiceRolled, StartRoll, 1)
            For RollIndex = StartRoll + 1 To 6
                ThisRoll = Mid(DiceRolled, RollIndex, 1)
                DuplicateFound = ThisRoll = PrevRoll
                If DuplicateFound = True Then StrtCount = StrtCount + 1
            Next
        Next
        ' DuplicateFound is reused here to mean that no equal pair was found anywhere in the roll.
        DuplicateFound = StrtCount = 0
        If DuplicateFound = True Then
            Strt = True
            MD = 1500
            lblMatchDice.Text = MD.ToString
            btnKeep.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Finds three different faces that each appear exactly twice in the first DiceCount characters
    ''' of DiceRolled, and scores 1000 if it finds them. Each of the three passes counts, for each
    ''' start position, how often that face appears from there to the end. A pass stops at the first
    ''' start whose count is exactly 2, and later passes ignore faces already claimed by earlier
    ''' passes.
    ''' </summary>
    Private Sub ThreePairs()
        Dim PrevRoll As Integer
        Dim ThisRoll As Integer
        Dim RollIndex As Integer
        Dim P1Count As Integer
        Dim P1 As Integer
        Dim P2Count As Integer
        Dim P2 As Integer
        Dim P3Count As Integer
        Dim P3 As Integer
        Dim StartRoll As Integer
        Dim DuplicateFound As Boolean
        P1Count = 0
        ' Pass 1: for "225533", start 1 (face 2) matches position 2, so P1Count = 2 and P1 = 2. If
        ' DiceCount is 0, no pass runs and the counts stay 0, so nothing is scored.
        For StartRoll = 1 To CInt(DiceCount)
            P1Count = 1
            PrevRoll = Mid(DiceRolled, StartRoll, 1)
            For RollIndex = StartRoll + 1 To CInt(DiceCount)
                ThisRoll = Mid(DiceRolled, RollIndex, 1)
                DuplicateFound = ThisRoll = PrevRoll
                If DuplicateFound = True Then
                    P1 = PrevRoll
                    P1Count = P1Count + 1
                End If
            Next
            ' Counting from the start position onward means a face that appears four times is
            ' counted 4, 3 and then 2 as the start moves along, so this pass can still stop on it;
            ' for "222255" it stops at start 3 with P1 = 2.
            DuplicateFound = P1Count = 2
            If DuplicateFound = True Then Exit For
        Next
        P2Count = 0
        ' Pass 2 skips face P1, so for "225533" starts 1 and 2 count only 1, and start 3 (face 5)
        ' reaches 2, giving P2 = 5.
        For StartRoll = 1 To CInt(DiceCount)
            P2Count = 1
            PrevRoll = Mid(DiceRolled, StartRoll, 1)
            For RollIndex = StartRoll + 1 To CInt(DiceCount)
                ThisRoll = Mid(DiceRolled, RollIndex, 1)
                DuplicateFound = ThisRoll = PrevRoll And ThisRoll <> P1
                If DuplicateFound = True Then
                    P2 = PrevRoll
                    P2Count = P2Count + 1
                End If
            Next
            DuplicateFound = P2Count = 2
            If DuplicateFound = True Then Exit For
        Next
        P3Count = 0
        ' Pass 3 skips both P1 and P2; for "225533" it reaches 2 at start 5 with P3 = 3. For
        ' "222255" only faces 2 and 5 exist, so every start in this pass ends at 1.
        For StartRoll = 1 To CInt(DiceCount)
            P3Count = 1
            PrevRoll = Mid(DiceRolled, StartRoll, 1)
            For RollIndex = StartRoll + 1 To CInt(DiceCount)
                ThisRoll = Mid(DiceRolled, RollIndex, 1)
                DuplicateFound = ThisRoll = PrevRoll And ThisRoll <> P1 And ThisRoll <> P2
                If DuplicateFound = True Then
                    P3 = PrevRoll
                    P3Count = P3Count + 1
                End If
            Next
            DuplicateFound = P3Count = 2
            If DuplicateFound = True Then Exit For
        Next
        ' A pass that never stops ends holding the count from the last start position, which is 1,
        ' so this test passes only when all three passes stopped at exactly 2.
        DuplicateFound = P1Count = 2 And P2Count = 2 And P3Count = 2
        If DuplicateFound = True Then
            ThreeP = True
            MD = 1000
            lblMatchDice.Text = MD.ToString
            btnKeep.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Finds two different faces that each appear exactly three times and scores both triples
    ''' together. It uses the same forward counting as ThreePairs, with a target count of 3 and two
    ''' passes.
    ''' </summary>
    Private Sub Two3ofKind()
        Dim LD1 As Integer
        Dim LD1Count As Integer
        Dim LD2 As Integer
        Dim LD2Count As Integer
        Dim PrevRoll As Integer
        Dim ThisRoll As Integer
        Dim RollIndex As Integer
        Dim StartRoll As Integer
        Dim DuplicateFound As Boolean
        LD1Count = 0
        ' Pass 1: for "444222", start 1 (face 4) matches positions 2 and 3, so LD1Count = 3 and
        ' LD1 = 4.
        For StartRoll = 1 To CInt(DiceCount)
            LD1Count = 1
            PrevRoll = Mid(DiceRolled, StartRoll, 1)
            For RollIndex = StartRoll + 1 To CInt(DiceCount)
                ThisRoll = Mid(DiceRolled, RollIndex, 1)
                DuplicateFound = ThisRoll = PrevRoll
                If DuplicateFound = True Then
                    LD1 = PrevRoll
                    LD1Count = LD1Count + 1
                End If
            Next
            DuplicateFound = LD1Count = 3
            If DuplicateFound = True Then Exit For
        Next
        LD2Count = 0
        ' Pass 2 ignores LD1; for "444222", start 4 (face 2) reaches 3 with LD2 = 2. For "444444"
        ' every start in this pass counts 1, so six of a kind is not scored as two triples.
        For StartRoll = 1 To CInt(DiceCount)
            LD2Count = 1
            PrevRoll = Mid(DiceRolled, StartRoll, 1)
            For RollIndex = StartRoll + 1 To CInt(DiceCount)
                ThisRoll = Mid(DiceRolled, RollIndex, 1)
                DuplicateFound = ThisRoll = PrevRoll And ThisRoll <> LD1
                If DuplicateFound = True Then
                    LD2 = PrevRoll
                    LD2Count = LD2Count + 1
                End If
            Next
            DuplicateFound = LD2Count = 3
            If DuplicateFound = True Then Exit For
        Next
        DuplicateFound = LD1Count = 3 And LD2Count = 3
        Dim X1 As Integer
        Dim X2 As Integer
        If DuplicateFound = True Then
            ' Triple values: three 1s are worth 1000 and any other face is worth 100 times the
            ' face, so "111555" gives 1000 + 500 = 1500 and "444222" gives 400 + 200 = 600.
            Select Case LD1
                Case 1
                    X1 = 1000
                Case 2
                    X1 = 200
                Case 3
                    X1 = 300
                Case 4
                    X1 = 400
                Case 5
                    X1 = 500
                Case 6
                    X1 = 600
            End Select
            Select Case LD2
                Case 1
                    X2 = 1000
                Case 2
                    X2 = 200
                Case 3
                    X2 = 300
                Case 4
                    X2 = 400
                Case 5
                    X2 = 500
                Case 6
                    X2 = 600
            End Select
            Two3K = True
            MD = X1 + X2
            lblMatchDice.Text = MD.ToString
            btnKeep.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Records a tie and shows the tie message T in red in the winner label, then marks players as
    ''' out before resetting the turn and calling IncrementPlayerTie.
    ''' </summary>
    Sub TiedGame()
        Tie += 1
        lblWinner.Visible = True
        lblWinner.ForeColor = Color.Red
        lblWinner.Text = T

        ' Each player whose score is below 10000 gets an Out flag of 1; a player at or above 10000
        ' keeps whatever flag they already had.
        If S1 < 10000 Then Out1 = 1
        If S2 < 10000 Then Out2 = 1
        If S3 < 10000 Then Out3 = 1
        If S4 < 10000 Then Out4 = 1
        If S5 < 10000 Then Out5 = 1
        If S6 < 10000 Then Out6 = 1

        ResetTurn()
        IncrementPlayerTie()
    End Sub


    ''' <summary>
    ''' Besides copying the name into the scoreboard label, editing player 1's name writes the roll
    ''' prompt with that name and enables Roll, so typing into the first name box is what turns
    ''' rolling on.
    ''' </summary>
    Public Sub txtName1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName1.TextChanged
        lblPlayer1.Text = txtName1.Text
        lblPlayersTurn.Text = lblPlayer1.Text & " - ROLL DICE."
        btnRoll.Enabled = True
    End Sub

    ''' <summary>
    ''' Slots 2 to 6 only copy the name into their scoreboard label and leave the prompt and buttons
    ''' alone.
    ''' </summary>
    Public Sub txtName2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName2.TextChanged
        lblPlayer2.Text = txtName2.Text
    End Sub

    Public Sub txtName3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName3.TextChanged
        lblPlayer3.Text = txtName3.Text
    End Sub

    Public Sub txtName4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName4.TextChanged
        lblPlayer4.Text = txtName4.Text
    End Sub

    Public Sub txtName5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName5.TextChanged
        lblPlayer5.Text = txtName5.Text
    End Sub

    Public Sub txtName6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName6.TextChanged
        lblPlayer6.Text = txtName6.Text
    End Sub

    ''' <summary>
    ''' Looks for a player whose rank is 1 while every other rank is greater than 1, and shows that
    ''' player's name followed by W in red. The test covers all six rank values, including those of
    ''' hidden slots, so a winner appears only when each of the other five ranks is above 1. If two
    ''' ranks equal 1, no case matches and the label is left unchanged.
    ''' </summary>
    Sub Winner()
        Dim X As Integer
        ' Y = X - 1 runs from 0 to 5 and selects the case for player Y + 1; at most one case can
        ' match, because each case requires every other rank to be above 1.
        For X = 1 To 6
            Dim Y As Integer = X - 1
            Select Case Y
                Case 0
                    If R1 = 1 And R2 > 1 And R3 > 1 And R4 > 1 And R5 > 1 And R6 > 1 Then
                        lblWinner.Visible = True
                        lblWinner.ForeColor = Color.Red
                        lblWinner.Text = lblPlayer1.Text & W
                    End If
                Case 1
                    If R1 > 1 And R2 = 1 And R3 > 1 And R4 > 1 And R5 > 1 And R6 > 1 Then
                        lblWinner.Visible = True
                        lblWinner.ForeColor = Color.Red
                        lblWinner.Text = lblPlayer2.Text & W
                    End If
                Case 2
                    If R1 > 1 And R2 > 1 And R3 = 1 And R4 > 1 And R5 > 1 And R6 > 1 Then
                        lblWinner.Visible = True
                        lblWinner.ForeColor = Color.Red
                        lblWinner.Text = lblPlayer3.Text & W
                    End If
                Case 3
                    If R1 > 1 And R2 > 1 And R3 > 1 And R4 = 1 And R5 > 1 And R6 > 1 Then
                        lblWinner.Visible = True
                        lblWinner.ForeColor = Color.Red
                        lblWinner.Text = lblPlayer4.Text & W
                    End If
                Case 4
                    If R1 > 1 And R2 > 1 And R3 > 1 And R4 > 1 And R5 = 1 And R6 > 1 Then
                        lblWinner.Visible = True
                        lblWinner.ForeColor = Color.Red
                        lblWinner.Text = lblPlayer5.Text & W
                    End If
                Case 5
                    If R1 > 1 And R2 > 1 And R3 > 1 And R4 > 1 And R5 > 1 And R6 = 1 Then
                        lblWinner.Visible = True
                        lblWinner.ForeColor = Color.Red
                        lblWinner.Text = lblPlayer6.Text & W
                    End If
            End Select
        Next

        ' The game-end text and the Cash call run whether or not a winner was found above.
        lblPlayersTurn.Text = "Game ends."
        Cash()
    End Sub


End Class

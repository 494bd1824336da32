' Runs the turn order and end-of-game judging of a six-dice game played to 10000 points by one to
' six seats. Clicking a die picture toggles its keep box, DisableCheckedBoxes locks the kept dice,
' and InitImages blanks the dice area. When a seat passes, its PlayerN method adds TS to that
' seat's total SN and writes it to lblScoreN. That label's TextChanged handler reranks and, once
' LastTurn is set, calls Winner or TiedGame or rules seats out through Out1..Out6. IncrementPlayer
' rotates CurrentTurn through seats 1 to PlayerNumber, and IncrementPlayerTie also skips seats
' that are out. The text "Game ends." in lblPlayersTurn acts as the shared stop signal, and
' NewGame clears all of this state and gives seat 1 the turn.
Partial Public Class Dice10k_6DiceForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Two passes leave every keep box with Enabled equal to Not Checked. The first pass locks each
    ''' ticked box so a kept die cannot be released. The second pass reopens any box that is
    ''' disabled but unticked. Boxes that are already enabled and unticked are left alone.
    ''' </summary>
    Public Sub DisableCheckedBoxes()
        If chkKeep1.Checked Then
            chkKeep1.Enabled = False
        End If
        If chkKeep2.Checked Then
            chkKeep2.Enabled = False
        End If
        If chkKeep3.Checked Then
            chkKeep3.Enabled = False
        End If
        If chkKeep4.Checked Then
            chkKeep4.Enabled = False
        End If
        If chkKeep5.Checked Then
            chkKeep5.Enabled = False
        End If
        If chkKeep6.Checked Then
            chkKeep6.Enabled = False
        End If
        ' A box unticked while it was disabled, for example by clicking its die picture, becomes
        ' usable again here.
        If Not chkKeep1.Enabled Then
            If Not chkKeep1.Checked Then
                chkKeep1.Enabled = True
            End If
        End If
        If Not chkKeep2.Enabled Then
            If Not chkKeep2.Checked Then
                chkKeep2.Enabled = True
            End If
        End If
        If Not chkKeep3.Enabled Then
            If Not chkKeep3.Checked Then
                chkKeep3.Enabled = True
            End If
        End If
        If Not chkKeep4.Enabled Then
            If Not chkKeep4.Checked Then
                chkKeep4.Enabled = True
            End If
        End If
        If Not chkKeep5.Enabled Then
            If Not chkKeep5.Checked Then
                chkKeep5.Enabled = True
            End If
        End If
        If Not chkKeep6.Enabled Then
            If Not chkKeep6.Checked Then
                chkKeep6.Enabled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' The fanfare plays only when Sound is exactly 1 and runs in the background, so the modal
    ''' message box shows at once and blocks until it is closed.
    ''' </summary>
    Public Sub EndGame()
        If Sound = 1 Then
            My.Computer.Audio.Play(My.Resources.reville, AudioPlayMode.Background)
        End If
        MsgBox("CONGRATULATION TO THE WINNER!", , "Greeting")
    End Sub
    ''' <summary>
    ''' Each of the six picture handlers toggles the keep box with the same number, so clicking a
    ''' die acts like clicking its box. Setting Checked in code raises that box's CheckedChanged
    ''' event, even when the box is disabled.
    ''' </summary>
    Public Sub imgDice1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgDice1.Click
        chkKeep1.Checked = Not chkKeep1.Checked
    End Sub
    Public Sub imgDice2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgDice2.Click
        chkKeep2.Checked = Not chkKeep2.Checked
    End Sub
    Public Sub imgDice3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgDice3.Click
        chkKeep3.Checked = Not chkKeep3.Checked
    End Sub
    Public Sub imgDice4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgDice4.Click
        chkKeep4.Checked = Not chkKeep4.Checked
    End Sub
    Public Sub imgDice5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgDice5.Click
        chkKeep5.Checked = Not chkKeep5.Checked
    End Sub
    Public Sub imgDice6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgDice6.Click
        chkKeep6.Checked = Not chkKeep6.Checked
    End Sub
    ''' <summary>
    ''' Advances CurrentTurn by one and wraps to seat 1 after seat PlayerNumber. For example, with
    ''' PlayerNumber 3 the turns run 1, 2, 3, 1. Out flags are ignored here. The Select activates
    ''' the seat with the matching number, so a CurrentTurn outside 1 to 6 activates nobody.
    ''' </summary>
    Public Sub IncrementPlayer()
        If Me.CurrentTurn = Me.PlayerNumber Then
            Me.CurrentTurn = 1
        Else
            Me.CurrentTurn = Me.CurrentTurn + 1
        End If
        Select Case Me.CurrentTurn
            Case 1
                Me.ActivatePlayer(1)
            Case 2
                Me.ActivatePlayer(2)
            Case 3
                Me.ActivatePlayer(3)
            Case 4
                Me.ActivatePlayer(4)
            Case 5
                Me.ActivatePlayer(5)
            Case 6
                Me.ActivatePlayer(6)
        End Select
    End Sub
    ''' <summary>
    ''' Rotates like IncrementPlayer, then skips seats whose Out flag is 1, so one call can pass
    ''' over several seats. Example: with PlayerNumber 6 and CurrentTurn 6 the turn wraps to 1. With
    ''' Out1 and Out2 at 1 and Out3 at 0, the chain moves 1 to 2 to 3, and seat 3 is activated.
    ''' </summary>
    Public Sub IncrementPlayerTie()
        If Me.CurrentTurn = Me.PlayerNumber Then
            Me.CurrentTurn = 1
        Else
            Me.CurrentTurn = Me.CurrentTurn + 1
        End If
        ' The checks run in ascending seat order, so a seat reached by a skip is tested again by
        ' the next If.
        If Me.CurrentTurn = 1 And Me.Out1 = 1 Then
            Me.CurrentTurn = 2
        End If
        If Me.CurrentTurn = 2 And Me.Out2 = 1 Then
            Me.CurrentTurn = 3
        End If
        If Me.CurrentTurn = 3 And Me.Out3 = 1 Then
            Me.CurrentTurn = 4
        End If
        If Me.CurrentTurn = 4 And Me.Out4 = 1 Then
            Me.CurrentTurn = 5
        End If
        If Me.CurrentTurn = 5 And Me.Out5 = 1 Then
            Me.CurrentTurn = 6
        End If
        ' From seat 6 the turn cannot move forward, so it goes back to the lowest of seats 1 to 5
        ' not ruled out by Out1..Out4, with each later If overriding the one before. Example: Out1
        ' 1 and Out2 0 gives seat 2. Out5 is not read, so with seats 1 to 4 all out the turn goes
        ' to seat 5.
        If Me.CurrentTurn = 6 And Me.Out6 = 1 Then
            If Me.Out1 = 0 Then
                Me.CurrentTurn = 1
            End If
            If Me.Out1 = 1 Then
                Me.CurrentTurn = 2
            End If
            If Me.Out1 = 1 And Me.Out2 = 1 Then
                Me.CurrentTurn = 3
            End If
            If Me.Out1 = 1 And Me.Out2 = 1 And Me.Out3 = 1 Then
                Me.CurrentTurn = 4
            End If
            If Me.Out1 = 1 And Me.Out2 = 1 And Me.Out3 = 1 And Me.Out4 = 1 Then
                Me.CurrentTurn = 5
            End If
        End If
        Select Case Me.CurrentTurn
            Case 1
                Me.ActivatePlayer(1)
            Case 2
                Me.ActivatePlayer(2)
            Case 3
                Me.ActivatePlayer(3)
            Case 4
                Me.ActivatePlayer(4)
            Case 5
                Me.ActivatePlayer(5)
            Case 6
                Me.ActivatePlayer(6)
        End Select
    End Sub

    ''' <summary>
    ''' Puts the dice area back to its pre-roll state: blank Dice0 pictures, die values at 0, an
    ''' empty DiceRolled, zero DiceMatched and DiceCount, and every keep box unticked and enabled.
    ''' </summary>
    Private Sub InitImages()
        ' Unticking a box raises its CheckedChanged event, so any handler run by the changes below
        ' sees ClickFlag at 1. The flag returns to 0 only after all six boxes are done.
        Me.ClickFlag = 1
        Me.DiceMatched = 0
        Me.DiceRolled = ""
        Me.DiceCount = 0
        Me.imgDice1.Image = My.Resources.Dice0
        Me.imgDice2.Image = My.Resources.Dice0
        Me.imgDice3.Image = My.Resources.Dice0
        Me.imgDice4.Image = My.Resources.Dice0
        Me.imgDice5.Image = My.Resources.Dice0
        Me.imgDice6.Image = My.Resources.Dice0
        Me.Dice1 = 0
        Me.Dice2 = 0
        Me.Dice3 = 0
        Me.Dice4 = 0
        Me.Dice5 = 0
        Me.Dice6 = 0
        Me.chkKeep1.Checked = False
        Me.chkKeep2.Checked = False
        Me.chkKeep3.Checked = False
        Me.chkKeep4.Checked = False
        Me.chkKeep5.Checked = False
        Me.chkKeep6.Checked = False
        Me.chkKeep1.Enabled = True
        Me.chkKeep2.Enabled = True
        Me.chkKeep3.Enabled = True
        Me.chkKeep4.Enabled = True
        Me.chkKeep5.Enabled = True
        Me.chkKeep6.Enabled = True
        Me.ClickFlag = 0
    End Sub
    ''' <summary>
    ''' Runs on every text change but acts only when the text is exactly "0". It then zeroes LA and
    ''' tells the player that passing is the only move left. Any other value leaves LA unchanged.
    ''' </summary>
    Public Sub lblLostAmount_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblLostAmount.TextChanged
        If Me.lblLostAmount.Text = "0" Then
            Me.LA = 0
            Me.lblPlayersTurn.Text = "No score - click PASS."
        End If
    End Sub

    ''' <summary>
    ''' Banks seat 1's turn. Nothing happens while Roll is disabled, which is how a finished game
    ''' blocks further passes. With an empty lblTotalScore the method also does nothing, so the turn
    ''' is not passed. Otherwise TS is added to S1, the score label is updated, and the turn moves
    ''' to the next seat.
    ''' </summary>
    Public Sub Player1()
        If Not Me.btnRoll.Enabled Then
            Return
        End If
        If Not Me.lblTotalScore.Text = "" Then
            Me.S1 = Me.S1 + Me.TS
            ' Setting Text raises lblScore1.TextChanged during this assignment, so the LastTurn
            ' and "Game ends." checks below already see what that handler did. When a TS of 0 leaves
            ' the text as it is, the handler is called first instead.
            If Me.lblScore1.Text = CStr(Me.S1) Then
                Me.lblScore1_TextChanged(Me.lblScore1, EventArgs.Empty)
            End If
            Me.lblScore1.Text = CStr(Me.S1)
            ' In a one-seat game with LastTurn set, the score handler has just closed the game, so
            ' there is no next seat to hand to.
            If Me.PlayerNumber = 1 And Me.LastTurn = 1 Then
                Return
            End If
            ' Once a score handler has set the stop text, the pass has decided the game and the
            ' turn is not handed on.
            If Me.lblPlayersTurn.Text = "Game ends." Then
                Return
            End If
            ' When the following seat, 2, is flagged out, the tie-aware rotation is used so that
            ' out seats are skipped. With PlayerNumber 1 this test is false and the plain rotation
            ' runs.
            If Me.PlayerNumber > 1 And Me.Out2 = 1 Then
                Me.ResetTurn()
                Me.IncrementPlayerTie()
                Return
            End If
            Me.ResetTurn()
            Me.IncrementPlayer()
            Return
        End If
    End Sub
    ''' <summary>
    ''' Same flow as Player1 for seat 2, including the direct handler call when the total text would
    ''' not change. The tie-aware rotation is chosen when the following seat, 3, is flagged out.
    ''' </summary>
    Public Sub Player2()
        If Not Me.btnRoll.Enabled Then
            Return
        End If
        If Not Me.lblTotalScore.Text = "" Then
            Me.S2 = Me.S2 + Me.TS
            If Me.lblScore2.Text = CStr(Me.S2) Then
                Me.lblScore2_TextChanged(Me.lblScore2, EventArgs.Empty)
            End If
            Me.lblScore2.Text = CStr(Me.S2)
            If Me.PlayerNumber = 2 And Me.LastTurn = 1 Then
                Return
            End If
            If Me.lblPlayersTurn.Text = "Game ends." Then
                Return
            End If
            If Me.PlayerNumber > 2 And Me.Out3 = 1 Then
                Me.ResetTurn()
                Me.IncrementPlayerTie()
                Return
            End If
            Me.ResetTurn()
            Me.IncrementPlayer()
            Return
        End If
    End Sub
    ''' <summary>
    ''' Same flow as Player1 for seat 3. The tie-aware rotation is chosen when seat 4 is flagged
    ''' out.
    ''' </summary>
    Public Sub Player3()
        If Not Me.btnRoll.Enabled Then
            Return
        End If
        If Not Me.lblTotalScore.Text = "" Then
            Me.S3 = Me.S3 + Me.TS
            If Me.lblScore3.Text = CStr(Me.S3) Then
                Me.lblScore3_TextChanged(Me.lblScore3, EventArgs.Empty)
            End If
            Me.lblScore3.Text = CStr(Me.S3)
            If Me.PlayerNumber = 3 And Me.LastTurn = 1 Then
                Return
            End If
            If Me.lblPlayersTurn.Text = "Game ends." Then
                Return
            End If
            If Me.PlayerNumber > 3 And Me.Out4 = 1 Then
                Me.ResetTurn()
                Me.IncrementPlayerTie()
                Return
            End If
            Me.ResetTurn()
            Me.IncrementPlayer()
            Return
        End If
    End Sub
    ''' <summary>
    ''' Same flow as Player1 for seat 4. The tie-aware rotation is chosen when seat 5 is flagged
    ''' out.
    ''' </summary>
    Public Sub Player4()
        If Not Me.btnRoll.Enabled Then
            Return
        End If
        If Not Me.lblTotalScore.Text = "" Then
            Me.S4 = Me.S4 + Me.TS
            If Me.lblScore4.Text = CStr(Me.S4) Then
                Me.lblScore4_TextChanged(Me.lblScore4, EventArgs.Empty)
            End If
            Me.lblScore4.Text = CStr(Me.S4)
            If Me.PlayerNumber = 4 And Me.LastTurn = 1 Then
                Return
            End If
            If Me.lblPlayersTurn.Text = "Game ends." Then
                Return
            End If
            If Me.PlayerNumber > 4 And Me.Out5 = 1 Then
                Me.ResetTurn()
                Me.IncrementPlayerTie()
                Return
            End If
            Me.ResetTurn()
            Me.IncrementPlayer()
            Return
        End If
    End Sub
    ''' <summary>
    ''' Same flow as Player1 for seat 5. The tie-aware rotation is chosen when seat 6 is flagged
    ''' out.
    ''' </summary>
    Public Sub Player5()
        If Not Me.btnRoll.Enabled Then
            Return
        End If
        If Not Me.lblTotalScore.Text = "" Then
            Me.S5 = Me.S5 + Me.TS
            If Me.lblScore5.Text = CStr(Me.S5) Then
                Me.lblScore5_TextChanged(Me.lblScore5, EventArgs.Empty)
            End If
            Me.lblScore5.Text = CStr(Me.S5)
            If Me.PlayerNumber = 5 And Me.LastTurn = 1 Then
                Return
            End If
            If Me.lblPlayersTurn.Text = "Game ends." Then
                Return
            End If
            If Me.PlayerNumber > 5 And Me.Out6 = 1 Then
                Me.ResetTurn()
                Me.IncrementPlayerTie()
                Return
            End If
            Me.ResetTurn()
            Me.IncrementPlayer()
            Return
        End If
    End Sub
    ''' <summary>
    ''' Follows Player1 with three differences. It sets LastTurn itself when S6 reaches 10000. It
    ''' uses the tie-aware rotation whenever LastTurn is 1 in a six-seat game. It also hands on the
    ''' turn when lblTotalScore is empty, because the final ResetTurn and IncrementPlayer sit
    ''' outside the total check.
    ''' </summary>
    Public Sub Player6()
        If Not Me.btnRoll.Enabled Then
            Return
        End If
        If Not Me.lblTotalScore.Text = "" Then
            Me.S6 = Me.S6 + Me.TS
            If Me.lblScore6.Text = CStr(Me.S6) Then
                Me.lblScore6_TextChanged(Me.lblScore6, EventArgs.Empty)
            End If
            Me.lblScore6.Text = CStr(Me.S6)
            If Me.S6 >= 10000 Then
                Me.LastTurn = 1
            End If
            If Me.lblPlayersTurn.Text = "Game ends." Then
                Return
            End If
            ' Seat 6 closes each round of a six-seat game, so once LastTurn is set the next turn
            ' skips the seats the handler has just ruled out.
            If Me.LastTurn = 1 And Me.PlayerNumber = 6 Then
                Me.ResetTurn()
                Me.IncrementPlayerTie()
                Return
            End If
        End If
        ' Reached from every path that did not return, including an empty turn total.
        Me.ResetTurn()
        Me.IncrementPlayer()
    End Sub
    ''' <summary>
    ''' Rank runs on every change, even after the game has ended. The rest runs only while play is
    ''' open. Seat 1 reaching 10000 sets LastTurn and shows the winner label, and from then on each
    ''' change to seat 1's total is judged.
    ''' </summary>
    Public Sub lblScore1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblScore1.TextChanged
        Me.Rank()
        If Me.lblPlayersTurn.Text = "Game ends." Then
            Return
        End If
        If Me.S1 >= 10000 Then
            Me.LastTurn = 1
            Me.lblWinner.Visible = True
        End If
        If Me.LastTurn <> 1 Then
            Return
        End If
        ' A solo game ends as soon as LastTurn is set. The message turns red, Roll is disabled so
        ' every PlayerN returns at once, the turn total text is cleared and the dice are blanked.
        If Me.PlayerNumber = 1 Then
            Me.lblWinner.ForeColor = Color.Red
            Me.lblWinner.Text = "You have 10000 points."
            Me.btnRoll.Enabled = False
            Me.lblPlayersTurn.Text = "Game ends."
            Me.lblTotalScore.Text = ""
            Me.InitImages()
            Return
        End If
        ' Seat 1 is named as leader only while R1 is 1 and S1 is strictly above all five other
        ' totals, including seats beyond PlayerNumber. Any tie leaves the label as it was.
        If Me.PlayerNumber > 1 AndAlso (Me.R1 = 1 And Me.S1 > Me.S2 And Me.S1 > Me.S3 And Me.S1 > Me.S4 And Me.S1 > Me.S5 And Me.S1 > Me.S6) Then
            Me.lblWinner.Text = Me.lblPlayer1.Text & Me.L
        End If
    End Sub

    ''' <summary>
    ''' Judges seat 2's total once LastTurn is set. In a two-seat game seat 2 moves last, so any
    ''' difference from S1 goes to Winner and equal totals go to TiedGame. With more seats the
    ''' handler marks outcomes and defers Winner until the later seats are out.
    ''' </summary>
    Public Sub lblScore2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblScore2.TextChanged
        Me.Rank()
        If Me.lblPlayersTurn.Text = "Game ends." Then
            Return
        End If
        If Me.S2 >= 10000 Then
            Me.LastTurn = 1
            Me.lblWinner.Visible = True
        End If
        If Me.LastTurn <> 1 Then
            Return
        End If
        If Me.PlayerNumber = 2 Then
            If Not Me.S2 = Me.S1 Then
                Me.Winner()
                Return
            End If
            If Me.S2 = Me.S1 Then
                Me.TiedGame()
            End If
            Return
        End If
        If Me.PlayerNumber > 2 Then
            ' Example: PlayerNumber 4, R2 1, S1 9800, S2 10200, with S3 to S6 lower. Out1 becomes
            ' 1 and the label shows player 2's name plus L. Winner waits because Out3 and Out4 are
            ' still 0.
            If Me.R2 = 1 Then
                If Me.S2 > Me.S1 Then
                    Me.Out1 = 1
                End If
                If Me.S2 > Me.S1 And Me.S2 > Me.S3 And Me.S2 > Me.S4 And Me.S2 > Me.S5 And Me.S2 > Me.S6 Then
                    Me.lblWinner.Text = Me.lblPlayer2.Text & Me.L
                End If
                If Me.S2 > Me.S1 And Me.Out3 = 1 And Me.Out4 = 1 And Me.Out5 = 1 And Me.Out6 = 1 Then
                    Me.Winner()
                    Return
                End If
                ' A total level with seat 1 shows the tie text T instead. Out1 stays 0 here,
                ' because S2 is not above S1.
                If Me.S2 = Me.S1 Then
                    Me.lblWinner.Text = Me.T
                    Return
                End If
            End If
            ' With R2 above 1, seat 2 is ruled out at once. Winner follows only if seat 1 leads it
            ' and seats 3 to 6 are already out.
            If Me.R2 > 1 Then
                Me.Out2 = 1
                If Me.S1 > Me.S2 And Me.Out3 = 1 And Me.Out4 = 1 And Me.Out5 = 1 And Me.Out6 = 1 Then
                    Me.Winner()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same structure as the seat 2 handler, with three totals to compare.
    ''' </summary>
    Public Sub lblScore3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblScore3.TextChanged
        Me.Rank()
        If Me.lblPlayersTurn.Text = "Game ends." Then
            Return
        End If
        If Me.S3 >= 10000 Then
            Me.LastTurn = 1
            Me.lblWinner.Visible = True
        End If
        If Me.LastTurn <> 1 Then
            Return
        End If
        ' In a three-seat game seat 3 moves last, so three distinct totals go straight to Winner.
        ' Otherwise R3 and which totals are level decide between a tie and a win.
        If Me.PlayerNumber = 3 Then
            If Not Me.S1 = Me.S2 And Not Me.S1 = Me.S3 And Not Me.S2 = Me.S3 Then
                Me.Winner()
                Return
            End If
            ' With R3 1, a seat below a shared top score is ruled out before TiedGame, so only the
            ' tied seats play on. Example: S1 10200, S2 9700, S3 10200 sets Out2 and calls
            ' TiedGame.
            If Me.R3 = 1 Then
                If Me.S3 = Me.S1 And Me.S2 < Me.S3 Then
                    Me.Out2 = 1
                    Me.TiedGame()
                    Return
                End If
                If Me.S3 = Me.S2 And Me.S1 < Me.S3 Then
                    Me.Out1 = 1
                    Me.TiedGame()
                    Return
                End If
                If Me.S3 = Me.S1 And Me.S3 = Me.S2 And Me.S1 = Me.S2 Then
                    Me.TiedGame()
                    Return
                End If
                ' Reached when seats 1 and 2 share a lower total, as with S1 9500, S2 9500, S3
                ' 10100. Seat 3 is above both and wins.
                If Me.S3 > Me.S1 And Me.S3 > Me.S2 Then
                    Me.Winner()
                    Return
                End If
            End If
            ' With R3 above 1, a level S1 and S2 rules seat 3 out and leaves those two to tie. Any
            ' other pair of totals goes to Winner.
            If Me.R3 > 1 Then
                If Me.S1 = Me.S2 Then
                    Me.Out3 = 1
                    Me.TiedGame()
                    Return
                End If
                If Not Me.S1 = Me.S2 Then
                    Me.Winner()
                End If
            End If
            Return
        End If
        ' With more seats, earlier seats below S3 are ruled out, and seat 3 is named leader if
        ' strictly top. Winner waits until seats 4 to 6 are all out, and T shows when S3 equals S1
        ' or S2.
        If Me.PlayerNumber > 3 Then
            If Me.R3 = 1 Then
                If Me.S3 > Me.S1 Then
                    Me.Out1 = 1
                End If
                If Me.S3 > Me.S2 Then
                    Me.Out2 = 1
                End If
                If Me.S3 > Me.S1 And Me.S3 > Me.S2 And Me.S3 > Me.S4 And Me.S3 > Me.S5 And Me.S3 > Me.S6 Then
                    Me.lblWinner.Text = Me.lblPlayer3.Text & Me.L
                End If
                If Me.S3 > Me.S1 And Me.S3 > Me.S2 And Me.Out4 = 1 And Me.Out5 = 1 And Me.Out6 = 1 Then
                    Me.Winner()
                    Return
                End If
                If Me.S3 = Me.S1 Or Me.S3 = Me.S2 Then
                    Me.lblWinner.Text = Me.T
                    Return
                End If
            End If
            ' With R3 above 1, seat 3 is out. A level S1 and S2 shows T. Otherwise whichever of
            ' seats 1 and 2 is strictly top among the first three wins once seats 4 to 6 are out.
            If Me.R3 > 1 Then
                Me.Out3 = 1
                If Me.S1 = Me.S2 Then
                    Me.Out3 = 1
                    Me.lblWinner.Text = Me.T
                    Return
                End If
                If Me.S1 > Me.S2 And Me.S1 > Me.S3 And Me.Out4 = 1 And Me.Out5 = 1 And Me.Out6 = 1 Then
                    Me.Winner()
                    Return
                End If
                If Me.S2 > Me.S1 And Me.S2 > Me.S3 And Me.Out4 = 1 And Me.Out5 = 1 And Me.Out6 = 1 Then
                    Me.Winner()
                End If
            End If
        End If
    End Sub

    Public Sub lblScore4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblScore4.TextChanged
        Me.Rank()
        If Me.lblPlayersTurn.Text = "Game ends." Then
            Return
        End If
        If Me.S4 >= 10000 Then
            Me.LastTurn = 1
            Me.lblWinner.Visible = True
        End If
        If Me.LastTurn <> 1 Then
            Return
        End If
        ' In a four-seat game seat 4 moves last. When all six pairwise tests show distinct totals,
        ' Winner runs at once.
        If Me.PlayerNumber = 4 Then
            If Not Me.S1 = Me.S2 And Not Me.S1 = Me.S3 And Not Me.S1 = Me.S4 And Not Me.S2 = Me.S3 And Not Me.S2 = Me.S4 And Not Me.S3 = Me.S4 Then
                Me.Winner()
                Return
            End If
            ' With R4 1, seat 3 is ruled out when it is below S4. A total equal to any earlier
            ' seat goes to TiedGame, and a strict lead goes to Winner.
            If Me.R4 = 1 Then
                If Me.S4 > Me.S3 Then
                    Me.Out3 = 1
                End If
                If Me.S4 = Me.S1 Or Me.S4 = Me.S2 Or Me.S4 = Me.S3 Then
                    Me.TiedGame()
                    Return
                End If
                If Me.S4 > Me.S1 And Me.S4 > Me.S2 And Me.S4 > Me.S3 Then
                    Me.Winner()
                    Return
                End If
            End If
            ' With R4 above 1, distinct S1, S2 and S3 give Winner even if S4 equals one of them.
            ' When two of them are level above S4, seat 4 is ruled out and TiedGame runs. Example:
            ' S1 10300, S2 10300, S3 9900, S4 9800 sets Out4.
            If Me.R4 > 1 Then
                If Not Me.S1 = Me.S2 And Not Me.S1 = Me.S3 And Not Me.S2 = Me.S3 Then
                    Me.Winner()
                    Return
                End If
                If Me.S1 = Me.S2 And Me.S4 < Me.S1 Then
                    Me.Out4 = 1
                    Me.TiedGame()
                    Return
                End If
                If Me.S1 = Me.S3 And Me.S4 < Me.S1 Then
                    Me.Out4 = 1
                    Me.TiedGame()
                    Return
                End If
                If Me.S2 = Me.S3 And Me.S4 < Me.S2 Then
                    Me.Out4 = 1
                    Me.TiedGame()
                End If
            End If
            Return
        End If
        ' With more seats, seats 1 to 3 below S4 are ruled out, and seat 4 is named leader when
        ' strictly top. Winner waits until seats 5 and 6 are out, and T shows on any level total.
        If Me.PlayerNumber > 4 Then
            If Me.R4 = 1 Then
                If Me.S4 > Me.S1 Then
                    Me.Out1 = 1
                End If
                If Me.S4 > Me.S2 Then
                    Me.Out2 = 1
                End If
                If Me.S4 > Me.S3 Then
                    Me.Out3 = 1
                End If
                If Me.S4 > Me.S1 And Me.S4 > Me.S2 And Me.S4 > Me.S3 And Me.S4 > Me.S5 And Me.S4 > Me.S6 Then
                    Me.lblWinner.Text = Me.lblPlayer4.Text & Me.L
                End If
                If Me.S4 > Me.S1 And Me.S4 > Me.S2 And Me.S4 > Me.S3 And Me.Out5 = 1 And Me.Out6 = 1 Then
                    Me.Winner()
                    Return
                End If
                If Me.S4 = Me.S1 Or Me.S4 = Me.S2 Or Me.S4 = Me.S3 Then
                    Me.lblWinner.Text = Me.T
                    Return
                End If
            End If
            ' With R4 above 1, seat 4 is out. Whichever of seats 1 to 3 is strictly above the
            ' other three and S4 wins once seats 5 and 6 are out.
            If Me.R4 > 1 Then
                Me.Out4 = 1
                If Me.S1 > Me.S2 And Me.S1 > Me.S3 And Me.S1 > Me.S4 And Me.Out5 = 1 And Me.Out6 = 1 Then
                    Me.Winner()
                    Return
                End If
                If Me.S2 > Me.S1 And Me.S2 > Me.S3 And Me.S2 > Me.S4 And Me.Out5 = 1 And Me.Out6 = 1 Then
                    Me.Winner()
                    Return
                End If
                If Me.S3 > Me.S1 And Me.S3 > Me.S2 And Me.S3 > Me.S4 And Me.Out5 = 1 And Me.Out6 = 1 Then
                    Me.Winner()
                End If
            End If
        End If
    End Sub

    Public Sub lblScore5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblScore5.TextChanged
        Me.Rank()
        If Me.lblPlayersTurn.Text = "Game ends." Then
            Return
        End If
        If Me.S5 >= 10000 Then
            Me.LastTurn = 1
            Me.lblWinner.Visible = True
        End If
        If Me.LastTurn <> 1 Then
            Return
        End If
        ' In a five-seat game, the ten pairwise tests are split over two Ifs, and distinct totals
        ' go to Winner.
        If Me.PlayerNumber = 5 Then
            If Not Me.S1 = Me.S2 And Not Me.S1 = Me.S3 And Not Me.S1 = Me.S4 And Not Me.S1 = Me.S5 And Not Me.S2 = Me.S3 And Not Me.S2 = Me.S4 And Not Me.S2 = Me.S5 And Not Me.S3 = Me.S4 Then
                If Not Me.S3 = Me.S5 And Not Me.S4 = Me.S5 Then
                    Me.Winner()
                    Return
                End If
            End If
            ' With R5 1, a total equal to any earlier seat ties, and one strictly above all wins.
            If Me.R5 = 1 Then
                If Me.S5 = Me.S1 Or Me.S5 = Me.S2 Or Me.S5 = Me.S3 Or Me.S5 = Me.S4 Then
                    Me.TiedGame()
                    Return
                End If
                If Me.S5 > Me.S1 And Me.S5 > Me.S2 And Me.S5 > Me.S3 And Me.S5 > Me.S4 Then
                    Me.Winner()
                    Return
                End If
            End If
            ' With R5 above 1, any level pair among seats 1 to 4 ties. When no such pair is level,
            ' the second test holds, so Winner runs.
            If Me.R5 > 1 Then
                If Me.S1 = Me.S2 Or Me.S1 = Me.S3 Or Me.S1 = Me.S4 Or Me.S2 = Me.S3 Or Me.S2 = Me.S4 Or Me.S3 = Me.S4 Then
                    Me.TiedGame()
                    Return
                End If
                If Not Me.S1 = Me.S2 Or Not Me.S1 = Me.S3 Or Not Me.S1 = Me.S4 Or Not Me.S2 = Me.S3 Or Not Me.S2 = Me.S4 Then
                    Me.Winner()
                End If
            End If
            Return
        End If
        ' With more seats, seats 1 to 4 below S5 are ruled out, and seat 5 is named leader when
        ' strictly top. Winner waits until seat 6 is out.
        If Me.PlayerNumber > 5 Then
            If Me.R5 = 1 Then
                If Me.S5 > Me.S1 Then
                    Me.Out1 = 1
                End If
                If Me.S5 > Me.S2 Then
                    Me.Out2 = 1
                End If
                If Me.S5 > Me.S3 Then
                    Me.Out3 = 1
                End If
                If Me.S5 > Me.S4 Then
                    Me.Out4 = 1
                End If
                If Me.S5 > Me.S1 And Me.S5 > Me.S2 And Me.S5 > Me.S3 And Me.S5 > Me.S4 And Me.S5 > Me.S6 Then
                    Me.lblWinner.Text = Me.lblPlayer5.Text & Me.L
                End If
                If Me.S5 > Me.S1 And Me.S5 > Me.S2 And Me.S5 > Me.S3 And Me.S5 > Me.S4 And Me.Out6 = 1 Then
                    Me.Winner()
                    Return
                End If
                If Me.S5 = Me.S1 Or Me.S5 = Me.S2 Or Me.S5 = Me.S3 Or Me.S5 = Me.S4 Then
                    Me.lblWinner.Text = Me.T
                    Return
                End If
            End If
            ' With R5 above 1, seat 5 is out. The seat among 1 to 4 that is strictly above the
            ' rest wins once seat 6 is out.
            If Me.R5 > 1 Then
                Me.Out5 = 1
                If Me.S1 > Me.S2 And Me.S1 > Me.S3 And Me.S1 > Me.S4 And Me.S1 > Me.S5 And Me.Out6 = 1 Then
                    Me.Winner()
                    Return
                End If
                If Me.S2 > Me.S1 And Me.S2 > Me.S3 And Me.S2 > Me.S4 And Me.S2 > Me.S5 And Me.Out6 = 1 Then
                    Me.Winner()
                    Return
                End If
                If Me.S3 > Me.S1 And Me.S3 > Me.S2 And Me.S3 > Me.S4 And Me.S3 > Me.S5 And Me.Out6 = 1 Then
                    Me.Winner()
                    Return
                End If
                If Me.S4 > Me.S1 And Me.S4 > Me.S2 And Me.S4 > Me.S3 And Me.S4 > Me.S5 And Me.Out6 = 1 Then
                    Me.Winner()
                End If
            End If
        End If
    End Sub

    Public Sub lblScore6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblScore6.TextChanged
        Me.Rank()
        If Me.lblPlayersTurn.Text = "Game ends." Then
            Return
        End If
        If Me.S6 >= 10000 Then
            Me.LastTurn = 1
            Me.lblWinner.Visible = True
        End If
        If Me.LastTurn <> 1 Then
            Return
        End If
        ' Beyond the LastTurn update, only six-seat games are judged here, since seat 6 then
        ' closes the round.
        If Me.PlayerNumber <> 6 Then
            Return
        End If
        ' When all fifteen pairs are distinct, split over two Ifs, Winner runs.
        If Not Me.S1 = Me.S2 And Not Me.S1 = Me.S3 And Not Me.S1 = Me.S4 And Not Me.S1 = Me.S5 And Not Me.S1 = Me.S6 And Not Me.S2 = Me.S3 And Not Me.S2 = Me.S4 And Not Me.S2 = Me.S5 Then
            If Not Me.S2 = Me.S6 And Not Me.S3 = Me.S4 And Not Me.S3 = Me.S5 And Not Me.S3 = Me.S6 And Not Me.S4 = Me.S5 And Not Me.S4 = Me.S6 And Not Me.S5 = Me.S6 Then
                Me.Winner()
                Return
            End If
        End If
        ' With R6 1, a strict lead wins at once. Otherwise lower seats are ruled out and a level
        ' total shows T. Example: S6 and S1 both 10400 with the others lower sets Out2 to Out5.
        ' Player6's tie rotation then wraps 6 to 1, and seat 1 plays.
        If Me.R6 = 1 Then
            If Me.S6 > Me.S1 And Me.S6 > Me.S2 And Me.S6 > Me.S3 And Me.S6 > Me.S4 And Me.S6 > Me.S5 Then
                Me.Winner()
                Return
            End If
            If Me.S6 > Me.S1 Then
                Me.Out1 = 1
            End If
            If Me.S6 > Me.S2 Then
                Me.Out2 = 1
            End If
            If Me.S6 > Me.S3 Then
                Me.Out3 = 1
            End If
            If Me.S6 > Me.S4 Then
                Me.Out4 = 1
            End If
            If Me.S6 > Me.S5 Then
                Me.Out5 = 1
            End If
            If Me.S6 = Me.S1 Or Me.S6 = Me.S2 Or Me.S6 = Me.S3 Or Me.S6 = Me.S4 Or Me.S6 = Me.S5 Then
                Me.lblWinner.Text = Me.T
                Return
            End If
        End If
        ' With R6 above 1, seat 6 is out, and any one of seats 1 to 5 strictly above the other
        ' four wins. A level top leaves the game open.
        If Me.R6 > 1 Then
            Me.Out6 = 1
            If Me.S1 > Me.S2 And Me.S1 > Me.S3 And Me.S1 > Me.S4 And Me.S1 > Me.S5 Then
                Me.Winner()
                Return
            End If
            If Me.S2 > Me.S1 And Me.S2 > Me.S3 And Me.S2 > Me.S4 And Me.S2 > Me.S5 Then
                Me.Winner()
                Return
            End If
            If Me.S3 > Me.S1 And Me.S3 > Me.S2 And Me.S3 > Me.S4 And Me.S3 > Me.S5 Then
                Me.Winner()
                Return
            End If
            If Me.S4 > Me.S1 And Me.S4 > Me.S2 And Me.S4 > Me.S3 And Me.S4 > Me.S5 Then
                Me.Winner()
                Return
            End If
            If Me.S5 > Me.S1 And Me.S5 > Me.S2 And Me.S5 > Me.S3 And Me.S5 > Me.S4 Then
                Me.Winner()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Starts a game. It bumps and shows the game counter, hides the winner label, clears the
    ''' totals, and resets all turn and tie state before seat 1 gets the turn.
    ''' </summary>
    Public Sub NewGame()
        Me.G += 1
        Me.lblGame.Text = CStr(Me.G)
        Me.lblWinner.Visible = False
        ' From the second game on, the eight menu items are disabled. This method never re-enables
        ' them, so those settings are fixed after the first game.
        If Me.G > 1 Then
            Me.ThousandMenu.Enabled = False
            Me.HundredMenu.Enabled = False
            Me.OneMenu.Enabled = False
            Me.TwoMenu.Enabled = False
            Me.ThreeMenu.Enabled = False
            Me.FourMenu.Enabled = False
            Me.FiveMenu.Enabled = False
            Me.SixMenu.Enabled = False
        End If
        Me.ClearScores()
        Me.CurrentTurn = 1
        ' LastTurn 0 makes the score handlers return right after their 10000 check, and the
        ' cleared Out flags mean no seat starts out ruled out.
        Me.LastTurn = 0
        Me.Tie = 0
        Me.Out1 = 0
        Me.Out2 = 0
        Me.Out3 = 0
        Me.Out4 = 0
        Me.Out5 = 0
        Me.Out6 = 0
        Me.ActivatePlayer(1)
        Me.ResetTurn()
    End Sub
End Class

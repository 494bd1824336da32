' Scoring and turn flow for a five-dice game with up to six players, all driven by form-level
' fields rather than parameters. CheckForDuplicates scans DiceRolled for three or more equal faces
' and hands the face and count to ComputeDiceScore, while the five keep-box click handlers add 100
' for a 1 or 50 for a 5 to TS, or take it back. Player1 to Player6 add TS to that player's total
' and write it into lblScoreN, which runs the matching lblScoreN_TextChanged handler. Those
' handlers call Rank, set LastTurn once a total reaches 10000, and then call Winner or TiedGame or
' set Out flags. The next player is chosen by IncrementPlayer, or by IncrementPlayerTie when Out
' flags must be skipped.
Partial Public Class Dice10k_5DiceForm
    Inherits Form

    ''' <summary>
    ''' Counts how many later positions repeat the face at each position, and stops at the first
    ''' face seen three or more times. For example, with DiceRolled "25525", the first pass finds
    ''' face 2 twice; the second pass finds face 5 at positions 2, 3 and 5, so it calls
    ''' ComputeDiceScore(5, 3). Counting from the first position of a face covers all its copies. If
    ''' DiceCount is 0, the loop never runs and nothing is scored.
    ''' </summary>
    Public Sub CheckForDuplicates()
        Dim DiceNumber As Integer
        Dim Matched As Integer
        Dim Count As Integer
        Dim I As Integer
        Dim J As Integer
        Dim K As Integer

        For I = 1 To DiceCount
            DiceNumber = 1
            ' Mid returns a one-character string, which is implicitly converted to Integer here
            ' and on the compare below.
            J = Mid(DiceRolled, I, 1)
            For K = I + 1 To DiceCount
                Count = Mid(DiceRolled, K, 1)
                If Count = J Then
                    Matched = J
                    DiceNumber = DiceNumber + 1
                End If
            Next K
            ' Leaves the loop at the first triple or better, so only one matched set is ever
            ' passed on, even if the roll holds more.
            If DiceNumber >= 3 Then
                Exit For
            End If
        Next I
        If DiceNumber >= 3 Then
            ComputeDiceScore(Matched, DiceNumber)
        End If
    End Sub

    ''' <summary>
    ''' CheckBox toggles Checked before raising Click, so inside this handler Checked already shows
    ''' the state the user just chose. Only a die showing 1 or 5 may be kept.
    ''' </summary>
    Public Sub chkKeep1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles chkKeep1.Click
        Dim score As Integer
        Dim temp As Integer

        ' Runs before the ClickFlag guard, so Pass becomes enabled even for a click that is then
        ' ignored or rejected.
        btnPass.Enabled = True
        If ClickFlag = 1 Then
            Exit Sub
        End If
        ' The score value is only used to reject faces other than 1 and 5; temp is the amount that
        ' moves TS.
        If D1 = 1 Then
            score = 1
            temp = 100
        ElseIf D1 = 5 Then
            score = 5
            temp = 50
        Else
            score = 0
        End If
        If score = 0 Then
            ' A die that cannot score is unchecked at once, and TS and KeepFlag stay unchanged.
            chkKeep1.Checked = False
            Exit Sub
        End If
        ' An unchecked box means the player took the die back, so its points come off TS and one
        ' is taken off KeepFlag, the count of kept boxes.
        If chkKeep1.Checked = False Then
            TS = TS - temp
            lblTotalScore.Text = TS
            KeepFlag = KeepFlag - 1
        Else
            TS = TS + temp
            lblTotalScore.Text = TS
            KeepFlag = KeepFlag + 1
        End If
        AnalyzeCheckBoxes()
    End Sub

    ''' <summary>
    ''' Same logic as chkKeep1_Click, applied to D2 and chkKeep2.
    ''' </summary>
    Public Sub chkKeep2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles chkKeep2.Click
        Dim score As Integer
        Dim temp As Integer

        btnPass.Enabled = True
        If ClickFlag = 1 Then
            Exit Sub
        End If
        If D2 = 1 Then
            score = 1
            temp = 100
        ElseIf D2 = 5 Then
            score = 5
            temp = 50
        Else
            score = 0
        End If
        If score = 0 Then
            chkKeep2.Checked = False
            Exit Sub
        End If
        If chkKeep2.Checked = False Then
            TS = TS - temp
            lblTotalScore.Text = TS
            KeepFlag = KeepFlag - 1
        Else
            TS = TS + temp
            lblTotalScore.Text = TS
            KeepFlag = KeepFlag + 1
        End If
        AnalyzeCheckBoxes()
    End Sub

    ''' <summary>
    ''' Same logic as chkKeep1_Click, applied to D3 and chkKeep3.
    ''' </summary>
    Public Sub chkKeep3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles chkKeep3.Click
        Dim score As Integer
        Dim temp As Integer

        btnPass.Enabled = True
        If ClickFlag = 1 Then
            Exit Sub
        End If
        If D3 = 1 Then
            score = 1
            temp = 100
        ElseIf D3 = 5 Then
            score = 5
            temp = 50
        Else
            score = 0
        End If
        If score = 0 Then
            chkKeep3.Checked = False
            Exit Sub
        End If
        If chkKeep3.Checked = False Then
            TS = TS - temp
            lblTotalScore.Text = TS
            KeepFlag = KeepFlag - 1
        Else
            TS = TS + temp
            lblTotalScore.Text = TS
            KeepFlag = KeepFlag + 1
        End If
        AnalyzeCheckBoxes()
    End Sub

    ''' <summary>
    ''' Same logic as chkKeep1_Click, applied to D4 and chkKeep4.
    ''' </summary>
    Public Sub chkKeep4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles chkKeep4.Click
        Dim score As Integer
        Dim temp As Integer

        btnPass.Enabled = True
        If ClickFlag = 1 Then
            Exit Sub
        End If
        If D4 = 1 Then
            score = 1
            temp = 100
        ElseIf D4 = 5 Then
            score = 5
            temp = 50
        Else
            score = 0
        End If
        If score = 0 Then
            chkKeep4.Checked = False
            Exit Sub
        End If
        If chkKeep4.Checked = False Then
            TS = TS - temp
            lblTotalScore.Text = TS
            KeepFlag = KeepFlag - 1
        Else
            TS = TS + temp
            lblTotalScore.Text = TS
            KeepFlag = KeepFlag + 1
        End If
        AnalyzeCheckBoxes()
    End Sub

    ''' <summary>
    ''' Same logic as chkKeep1_Click, applied to D5 and chkKeep5.
    ''' </summary>
    Public Sub chkKeep5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles chkKeep5.Click
        Dim score As Integer
        Dim temp As Integer

        btnPass.Enabled = True
        If ClickFlag = 1 Then
            Exit Sub
        End If
        If D5 = 1 Then
            score = 1
            temp = 100
        ElseIf D5 = 5 Then
            score = 5
            temp = 50
        Else
            score = 0
        End If
        If score = 0 Then
            chkKeep5.Checked = False
            Exit Sub
        End If
        If chkKeep5.Checked = False Then
            TS = TS - temp
            lblTotalScore.Text = TS
            KeepFlag = KeepFlag - 1
        Else
            TS = TS + temp
            lblTotalScore.Text = TS
            KeepFlag = KeepFlag + 1
        End If
        AnalyzeCheckBoxes()
    End Sub

    ''' <summary>
    ''' Leaves none of the six player-count menu entries checked.
    ''' </summary>
    Public Sub ClearPlayerCheckmarks()
        OneMenu.Checked = False
        TwoMenu.Checked = False
        ThreeMenu.Checked = False
        FourMenu.Checked = False
        FiveMenu.Checked = False
        SixMenu.Checked = False
    End Sub

    ''' <summary>
    ''' Resets every player slot: the score and W labels are blanked, the W labels' colour is set
    ''' back to red, the S and W fields go to 0, and every rank goes to 1 so all players start
    ''' level.
    ''' </summary>
    Public Sub ClearScores()

        lblScore1.Text = ""
        lblW1.Text = ""
        lblW1.ForeColor = Color.Red
        lblScore2.Text = ""
        lblW2.Text = ""
        lblW2.ForeColor = Color.Red
        lblScore3.Text = ""
        lblW3.Text = ""
        lblW3.ForeColor = Color.Red
        lblScore4.Text = ""
        lblW4.Text = ""
        lblW4.ForeColor = Color.Red
        lblScore5.Text = ""
        lblW5.Text = ""
        lblW5.ForeColor = Color.Red
        lblScore6.Text = ""
        lblW6.Text = ""
        lblW6.ForeColor = Color.Red
        S1 = 0
        W1 = 0
        R1 = 1
        lblRank1.Text = R1
        S2 = 0
        W2 = 0
        R2 = 1
        lblRank2.Text = R2
        S3 = 0
        W3 = 0
        R3 = 1
        lblRank3.Text = R3
        S4 = 0
        W4 = 0
        R4 = 1
        lblRank4.Text = R4
        S5 = 0
        W5 = 0
        R5 = 1
        lblRank5.Text = R5
        S6 = 0
        W6 = 0
        R6 = 1
        lblRank6.Text = R6
    End Sub

    ''' <summary>
    ''' The score for three of a face is 100 times the face, except for 1s, which give 1000. A
    ''' fourth die doubles that score, and a fifth doubles it again. For example, four 3s give 600
    ''' and five 1s give 4000. Any count other than 3 to 5 leaves score at 0.
    ''' </summary>
    Public Sub ComputeDiceScore(ByVal dice_number As Integer, ByVal dice_count As Integer)
        Dim score As Integer


        Select Case dice_number
            Case 1
                If dice_count = 3 Then
                    score = 1000
                ElseIf dice_count = 4 Then
                    score = 2000
                ElseIf dice_count = 5 Then
                    score = 4000
                End If
            Case 2
                If dice_count = 3 Then
                    score = 200
                ElseIf dice_count = 4 Then
                    score = 400
                ElseIf dice_count = 5 Then
                    score = 800
                End If
            Case 3
                If dice_count = 3 Then
                    score = 300
                ElseIf dice_count = 4 Then
                    score = 600
                ElseIf dice_count = 5 Then
                    score = 1200
                End If
            Case 4
                If dice_count = 3 Then
                    score = 400
                ElseIf dice_count = 4 Then
                    score = 800
                ElseIf dice_count = 5 Then
                    score = 1600
                End If
            Case 5
                If dice_count = 3 Then
                    score = 500
                ElseIf dice_count = 4 Then
                    score = 1000
                ElseIf dice_count = 5 Then
                    score = 2000
                End If
            Case 6
                If dice_count = 3 Then
                    score = 600
                ElseIf dice_count = 4 Then
                    score = 1200
                ElseIf dice_count = 5 Then
                    score = 2400
                End If
        End Select
        ' Stores and shows the result, enables Keep, and records the face in DiceMatched for later
        ' use.
        MD = score
        lblMatchDice.Text = MD
        btnKeep.Enabled = True
        DiceMatched = dice_number

    End Sub

    ''' <summary>
    ''' Disables each checked box in the first pass. The second pass re-enables any disabled box
    ''' that is unchecked, so afterwards each box is enabled exactly when it is unchecked.
    ''' </summary>
    Public Sub DisableCheckedBoxes()
        If chkKeep1.Checked = True Then chkKeep1.Enabled = False
        If chkKeep2.Checked = True Then chkKeep2.Enabled = False
        If chkKeep3.Checked = True Then chkKeep3.Enabled = False
        If chkKeep4.Checked = True Then chkKeep4.Enabled = False
        If chkKeep5.Checked = True Then chkKeep5.Enabled = False
        If chkKeep1.Enabled = False Then
            If chkKeep1.Checked = False Then chkKeep1.Enabled = True
        End If
        If chkKeep2.Enabled = False Then
            If chkKeep2.Checked = False Then chkKeep2.Enabled = True
        End If
        If chkKeep3.Enabled = False Then
            If chkKeep3.Checked = False Then chkKeep3.Enabled = True
        End If
        If chkKeep4.Enabled = False Then
            If chkKeep4.Checked = False Then chkKeep4.Enabled = True
        End If
        If chkKeep5.Enabled = False Then
            If chkKeep5.Checked = False Then chkKeep5.Enabled = True
        End If
    End Sub

    Public Sub EndGame()
        ' Background play lets the message box appear while the sound is still playing; no sound
        ' is played unless Sound is 1.
        If Sound = 1 Then My.Computer.Audio.Play(My.Resources.reville, AudioPlayMode.Background)
        MsgBox("CONGRATULATION TO THE WINNER!", , "Greeting")
    End Sub

    ''' <summary>
    ''' Moves CurrentTurn to the next seat and wraps from PlayerNumber back to 1; for example, with
    ''' 4 players, turn 4 goes to 1. Only values 1 to 6 activate anyone.
    ''' </summary>
    Public Sub IncrementPlayer()

        If CurrentTurn = PlayerNumber Then
            CurrentTurn = 1
        Else
            CurrentTurn = CurrentTurn + 1
        End If
        Select Case CurrentTurn
            Case 1
                ActivatePlayer(1)
            Case 2
                ActivatePlayer(2)
            Case 3
                ActivatePlayer(3)
            Case 4
                ActivatePlayer(4)
            Case 5
                ActivatePlayer(5)
            Case 6
                ActivatePlayer(6)
        End Select
    End Sub

    ''' <summary>
    ''' Advances like IncrementPlayer, then skips seats whose Out flag is 1.
    ''' </summary>
    Public Sub IncrementPlayerTie()

        If CurrentTurn = PlayerNumber Then
            CurrentTurn = 1
        Else
            CurrentTurn = CurrentTurn + 1
        End If
        ' The checks run in seat order, so one call can skip several seats in a row. For example,
        ' if CurrentTurn becomes 2 and Out2 and Out3 are both 1, it moves 2 to 3 to 4.
        If CurrentTurn = 1 And Out1 = 1 Then CurrentTurn = 2
        If CurrentTurn = 2 And Out2 = 1 Then CurrentTurn = 3
        If CurrentTurn = 3 And Out3 = 1 Then CurrentTurn = 4
        If CurrentTurn = 4 And Out4 = 1 Then CurrentTurn = 5
        If CurrentTurn = 5 And Out5 = 1 Then CurrentTurn = 6
        ' Landing on an out seat 6 wraps back to the first seat among 1 to 5 that the chain below
        ' finds not out. For example, with Out1 and Out2 set, it goes to 3.
        If CurrentTurn = 6 And Out6 = 1 Then
            If Out1 = 0 Then CurrentTurn = 1
            If Out1 = 1 Then CurrentTurn = 2
            If Out1 = 1 And Out2 = 1 Then CurrentTurn = 3
            If Out1 = 1 And Out2 = 1 And Out3 = 1 Then CurrentTurn = 4
            If Out1 = 1 And Out2 = 1 And Out3 = 1 And Out4 = 1 Then
                CurrentTurn = 5
            End If
        End If
        Select Case CurrentTurn
            Case 1
                ActivatePlayer(1)
            Case 2
                ActivatePlayer(2)
            Case 3
                ActivatePlayer(3)
            Case 4
                ActivatePlayer(4)
            Case 5
                ActivatePlayer(5)
            Case 6
                ActivatePlayer(6)
        End Select
    End Sub

    ''' <summary>
    ''' ClickFlag is 1 for the whole reset, so any keep-box click handler entered during it returns
    ''' at once. The routine clears the dice string, count, match and values, shows the blank die
    ''' image, and unchecks and enables every keep box.
    ''' </summary>
    Private Sub InitImages()
        ClickFlag = 1
        DiceMatched = 0 'clear matched
        DiceRolled = "" 'clear dice string
        DiceCount = 0 'clear dice count
        imgDice1.Image = My.Resources.Dice0
        D1 = 0
        imgDice2.Image = My.Resources.Dice0
        D2 = 0
        imgDice3.Image = My.Resources.Dice0
        D3 = 0
        imgDice4.Image = My.Resources.Dice0
        D4 = 0
        imgDice5.Image = My.Resources.Dice0
        D5 = 0
        chkKeep1.Checked = False
        chkKeep2.Checked = False
        chkKeep3.Checked = False
        chkKeep4.Checked = False
        chkKeep5.Checked = False
        chkKeep1.Enabled = True
        chkKeep2.Enabled = True
        chkKeep3.Enabled = True
        chkKeep4.Enabled = True
        chkKeep5.Enabled = True
        ClickFlag = 0
    End Sub

    ''' <summary>
    ''' Reacts only when the text is exactly "0".
    ''' </summary>
    Public Sub lblLostAmount_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblLostAmount.TextChanged
        If lblLostAmount.Text = "0" Then
            LA = 0
            lblPlayersTurn.Text = "No score - click PASS."
        End If
    End Sub

    Public Sub Player1()
        ' Banks only while Roll is enabled and the turn total label is not blank.
        ' lblScore1_TextChanged blanks that label when a one-player game ends, which stops further
        ' banking.
        If btnRoll.Enabled = True Then
            If lblTotalScore.Text <> "" Then
                ' Assigning lblScore1.Text raises lblScore1_TextChanged when the text changes, and
                ' that handler finishes before the next line runs. When a turn that banks 0 leaves
                ' the text as it is, the handler is called first instead. So the LastTurn and "Game
                ' ends." checks below already see this new score.
                S1 = S1 + TS
                If lblScore1.Text = CStr(S1) Then lblScore1_TextChanged(lblScore1, EventArgs.Empty)
                lblScore1.Text = S1
                ' In a one-player game with LastTurn set, the handler has already ended the game,
                ' so the turn is not passed.
                If PlayerNumber = 1 And LastTurn = 1 Then Exit Sub
                If lblPlayersTurn.Text = "Game ends." Then Exit Sub
                ' If the next seat is out, the turn goes through IncrementPlayerTie so that out
                ' seats are skipped; ResetTurn always runs first.
                If PlayerNumber > 1 And Out2 = 1 Then
                    ResetTurn()
                    IncrementPlayerTie()
                Else
                    ResetTurn()
                    IncrementPlayer()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same banking and turn passing as Player1, for seat 2; the tie path is taken when seat 3 is
    ''' out.
    ''' </summary>
    Public Sub Player2()
        If btnRoll.Enabled = True Then
            If lblTotalScore.Text <> "" Then
                S2 = S2 + TS
                If lblScore2.Text = CStr(S2) Then lblScore2_TextChanged(lblScore2, EventArgs.Empty)
                lblScore2.Text = S2
                If PlayerNumber = 2 And LastTurn = 1 Then Exit Sub
                If lblPlayersTurn.Text = "Game ends." Then Exit Sub
                If PlayerNumber > 2 And Out3 = 1 Then
                    ResetTurn()
                    IncrementPlayerTie()
                Else
                    ResetTurn()
                    IncrementPlayer()
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same banking and turn passing as Player1, for seat 3; the tie path is taken when seat 4 is
    ''' out.
    ''' </summary>
    Public Sub Player3()
        If btnRoll.Enabled = True Then
            If lblTotalScore.Text <> "" Then
                S3 = S3 + TS
                If lblScore3.Text = CStr(S3) Then lblScore3_TextChanged(lblScore3, EventArgs.Empty)
                lblScore3.Text = S3
                If PlayerNumber = 3 And LastTurn = 1 Then Exit Sub
                If lblPlayersTurn.Text = "Game ends." Then Exit Sub
                If PlayerNumber > 3 And Out4 = 1 Then
                    ResetTurn()
                    IncrementPlayerTie()
                Else
                    ResetTurn()
                    IncrementPlayer()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same banking and turn passing as Player1, for seat 4; the tie path is taken when seat 5 is
    ''' out.
    ''' </summary>
    Public Sub Player4()
        If btnRoll.Enabled = True Then
            If lblTotalScore.Text <> "" Then
                S4 = S4 + TS
                If lblScore4.Text = CStr(S4) Then lblScore4_TextChanged(lblScore4, EventArgs.Empty)
                lblScore4.Text = S4
                If PlayerNumber = 4 And LastTurn = 1 Then Exit Sub
                If lblPlayersTurn.Text = "Game ends." Then Exit Sub
                If PlayerNumber > 4 And Out5 = 1 Then
                    ResetTurn()
                    IncrementPlayerTie()
                Else
                    ResetTurn()
                    IncrementPlayer()
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same banking and turn passing as Player1, for seat 5; the tie path is taken when seat 6 is
    ''' out.
    ''' </summary>
    Public Sub Player5()
        If btnRoll.Enabled = True Then
            If lblTotalScore.Text <> "" Then
                S5 = S5 + TS
                If lblScore5.Text = CStr(S5) Then lblScore5_TextChanged(lblScore5, EventArgs.Empty)
                lblScore5.Text = S5
                If PlayerNumber = 5 And LastTurn = 1 Then Exit Sub
                If lblPlayersTurn.Text = "Game ends." Then Exit Sub
                If PlayerNumber > 5 And Out6 = 1 Then
                    ResetTurn()
                    IncrementPlayerTie()
                Else
                    ResetTurn()
                    IncrementPlayer()
                End If
            End If
        End If

    End Sub

    Public Sub Player6()
        If btnRoll.Enabled = True Then
            If lblTotalScore.Text <> "" Then
                S6 = S6 + TS
                If lblScore6.Text = CStr(S6) Then lblScore6_TextChanged(lblScore6, EventArgs.Empty)
                lblScore6.Text = S6
                ' Also sets LastTurn here, after the score handler has run.
                If S6 >= 10000 Then LastTurn = 1
                If lblPlayersTurn.Text = "Game ends." Then Exit Sub
                ' With six players and LastTurn set, seat 6 passes play on through the tie-aware
                ' advance instead of the plain one.
                If LastTurn = 1 And PlayerNumber = 6 Then
                    ResetTurn()
                    IncrementPlayerTie()
                    Exit Sub
                End If
            End If
            ' Unlike in Player1 to Player5, this advance sits outside the lblTotalScore check, so
            ' the turn passes even when that label is blank.
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub

    ''' <summary>
    ''' Rank runs first so that R1 and the other ranks match the new total before any decision. Once
    ''' lblPlayersTurn says "Game ends.", nothing else here runs.
    ''' </summary>
    Public Sub lblScore1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblScore1.TextChanged
        Rank()
        If lblPlayersTurn.Text = "Game ends." Then Exit Sub
        If S1 >= 10000 Then
            LastTurn = 1
            lblWinner.Visible = True
        End If

        If LastTurn = 1 Then
            ' A lone player wins on reaching 10000. Roll is disabled, the "Game ends." text stops
            ' later handlers, and the turn total is blanked so the Player methods stop banking.
            If PlayerNumber = 1 Then
                lblWinner.ForeColor = Color.Red
                lblWinner.Text = "You have 10000 points."
                btnRoll.Enabled = False
                lblPlayersTurn.Text = "Game ends."
                lblTotalScore.Text = ""
                InitImages() 'display first image

            ElseIf PlayerNumber > 1 Then
                ' In a multi-player game, player 1 is only named as leader if strictly above every
                ' other total; the game continues so that later seats get their last turns.
                If R1 = 1 And S1 > S2 And S1 > S3 And S1 > S4 And _
                    S1 > S5 And S1 > S6 Then
                    lblWinner.Text = lblPlayer1.Text & L
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles player 2's new total after Rank has updated the ranks.
    ''' </summary>
    Public Sub lblScore2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblScore2.TextChanged
        Rank()
        If lblPlayersTurn.Text = "Game ends." Then Exit Sub
        If S2 >= 10000 Then
            LastTurn = 1
            lblWinner.Visible = True
        End If

        If LastTurn = 1 Then
            ' When seat 2 is the last seat, the final outcome is decided now: unequal totals give
            ' a winner, and equal totals give a tie.
            If PlayerNumber = 2 Then
                If S2 <> S1 Then
                    Winner()
                    Exit Sub
                End If
                If S2 = S1 Then TiedGame() : Exit Sub
            ElseIf PlayerNumber > 2 Then
                ' If seat 2 leads, it names itself only when strictly above all others. It calls
                ' Winner only if it also beats player 1 and seats 3 to 6 are all out. A tie with
                ' player 1 shows the T text and stops.
                If R2 = 1 Then

                    If S2 > S1 Then Out1 = 1 'unranked more
                    If S2 > S1 And S2 > S3 And S2 > S4 And _
                    S2 > S5 And S2 > S6 Then lblWinner.Text = lblPlayer2.Text & L
                    If S2 > S1 And Out3 = 1 And Out4 = 1 And _
                        Out5 = 1 And Out6 = 1 Then Winner() : Exit Sub
                    If S2 = S1 Then lblWinner.Text = T : Exit Sub
                End If
                ' If seat 2 is not first, it marks itself out; Winner is called if player 1 leads
                ' and every later seat is out.
                If R2 > 1 Then
                    Out2 = 1
                    If S1 > S2 And Out3 = 1 And Out4 = 1 And _
                        Out5 = 1 And Out6 = 1 Then Winner()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as lblScore2_TextChanged, extended to three leading seats.
    ''' </summary>
    Public Sub lblScore3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblScore3.TextChanged
        Rank()
        If lblPlayersTurn.Text = "Game ends." Then Exit Sub
        If S3 >= 10000 Then
            LastTurn = 1
            lblWinner.Visible = True
        End If

        If LastTurn = 1 Then
            ' When seat 3 is the last seat, three distinct totals end the game at once. For
            ' example, 10100, 9500 and 10050 call Winner without looking at ranks.
            If PlayerNumber = 3 Then
                If S1 <> S2 And S1 <> S3 And S2 <> S3 Then
                    Winner()
                    Exit Sub
                End If
                If R3 = 1 Then
                    ' A two-way tie for the lead marks the third player out before TiedGame. Here
                    ' player 1 ties with seat 3, so player 2 is out; the next check does the same
                    ' for player 2.
                    If S3 = S1 And S2 < S3 Then
                        Out2 = 1 : TiedGame() : Exit Sub
                    End If
                    If S3 = S2 And S1 < S3 Then
                        Out1 = 1 : TiedGame() : Exit Sub
                    End If
                    If S3 = S1 And S3 = S2 And S1 = S2 Then
                        TiedGame() : Exit Sub
                    End If
                    If S3 > S1 And S3 > S2 Then Winner() : Exit Sub
                End If
                ' Seat 3 behind with players 1 and 2 level means seat 3 is out and the other two
                ' play off; otherwise Winner is called.
                If R3 > 1 Then
                    If S1 = S2 Then
                        Out3 = 1 : TiedGame() : Exit Sub
                    ElseIf S1 <> S2 Then
                        Winner() : Exit Sub
                    End If
                End If
            ElseIf PlayerNumber > 3 Then
                ' Before the last seat, a leading seat 3 marks each lower earlier seat out and
                ' calls Winner only once seats 4 to 6 are all out. A tie with player 1 or 2 shows
                ' the T text instead.
                If R3 = 1 Then

                    If S3 > S1 Then Out1 = 1 'unranked more
                    If S3 > S2 Then Out2 = 1 'unranked more
                    If S3 > S1 And S3 > S2 And S3 > S4 And _
                    S3 > S5 And S3 > S6 Then lblWinner.Text = lblPlayer3.Text & L
                    If S3 > S1 And S3 > S2 And Out4 = 1 And Out5 = 1 And Out6 = 1 Then Winner() : Exit Sub
                    If S3 = S1 Or S3 = S2 Then lblWinner.Text = T : Exit Sub
                End If
                ' A trailing seat 3 is out. If players 1 and 2 are level, the T text is shown.
                ' Otherwise, whichever of them is strictly top wins once seats 4 to 6 are out.
                If R3 > 1 Then
                    Out3 = 1
                    If S1 = S2 Then Out3 = 1 : lblWinner.Text = T : Exit Sub
                    If S1 > S2 And S1 > S3 And Out4 = 1 And Out5 = 1 And _
                        Out6 = 1 Then Winner() : Exit Sub
                    If S2 > S1 And S2 > S3 And Out4 = 1 And Out5 = 1 And _
                        Out6 = 1 Then Winner() : Exit Sub
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as lblScore3_TextChanged, extended to four seats.
    ''' </summary>
    Public Sub lblScore4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblScore4.TextChanged
        Rank()
        If lblPlayersTurn.Text = "Game ends." Then Exit Sub
        If S4 >= 10000 Then
            LastTurn = 1
            lblWinner.Visible = True
        End If

        If LastTurn = 1 Then
            ' When seat 4 is the last seat, four distinct totals end the game at once.
            If PlayerNumber = 4 Then
                If S1 <> S2 And S1 <> S3 And S1 <> S4 And S2 <> S3 And S2 <> S4 _
                    And S3 <> S4 Then
                    Winner()
                    Exit Sub
                End If
                ' If seat 4 leads, any tie with an earlier seat starts TiedGame, and a strict lead
                ' calls Winner.
                If R4 = 1 Then
                    If S4 > S3 Then Out3 = 1 'unranked more
                    If S4 = S1 Or S4 = S2 Or S4 = S3 Then TiedGame() : Exit Sub
                    If S4 > S1 And S4 > S2 And S4 > S3 Then Winner() : Exit Sub
                End If
                ' If seat 4 trails and the first three totals are distinct, Winner is called; if
                ' two of them tie above seat 4, seat 4 is marked out before TiedGame.
                If R4 > 1 Then
                    If S1 <> S2 And S1 <> S3 And S2 <> S3 Then Winner() : Exit Sub
                    If S1 = S2 And S4 < S1 Then Out4 = 1 : TiedGame() : Exit Sub
                    If S1 = S3 And S4 < S1 Then Out4 = 1 : TiedGame() : Exit Sub
                    If S2 = S3 And S4 < S2 Then Out4 = 1 : TiedGame() : Exit Sub
                End If
            ElseIf PlayerNumber > 4 Then
                ' Before the last seat, a leading seat 4 marks each lower earlier seat out. It
                ' shows its name only when strictly top, and calls Winner only once seats 5 and 6
                ' are out.
                If R4 = 1 Then
                    If S4 > S1 Then Out1 = 1 'unranked more
                    If S4 > S2 Then Out2 = 1 'unranked more
                    If S4 > S3 Then Out3 = 1 'unranked more
                    If S4 > S1 And S4 > S2 And S4 > S3 And S4 > S5 And _
                        S4 > S6 Then lblWinner.Text = lblPlayer4.Text & L
                    If S4 > S1 And S4 > S2 And S4 > S3 And Out5 = 1 _
                        And Out6 = 1 Then Winner() : Exit Sub
                    If S4 = S1 Or S4 = S2 Or S4 = S3 Then lblWinner.Text = T : Exit Sub
                End If
                ' A trailing seat 4 is out; whichever of seats 1 to 3 is strictly top wins once
                ' seats 5 and 6 are also out.
                If R4 > 1 Then
                    Out4 = 1
                    If S1 > S2 And S1 > S3 And S1 > S4 And Out5 = 1 And _
                        Out6 = 1 Then Winner() : Exit Sub
                    If S2 > S1 And S2 > S3 And S2 > S4 And Out5 = 1 And _
                        Out6 = 1 Then Winner() : Exit Sub
                    If S3 > S1 And S3 > S2 And S3 > S4 And Out5 = 1 And _
                        Out6 = 1 Then Winner()
                End If
            End If
        End If
    End Sub

End Class

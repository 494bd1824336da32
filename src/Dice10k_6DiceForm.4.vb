' Settles cash between players after a game, scores dice during a turn, and resets the per-game
' displays. Cash5 and Cash6 scale each score S1–S6 down to a stake, then move the gap between the
' rank-1 player's stake and each other player's stake from that player to the leader. The running
' balances are in C1–C6, and the per-player changes are shown in lblW1–lblW6. CheckForDuplicates
' scans the digits in DiceRolled for a value rolled three or more times and hands it to
' ComputeDiceScore, which sets MD, lblMatchDice and DiceMatched and enables btnKeep. The six keep
' handlers add or remove a single 1 or 5 from the turn total TS and the KeepFlag count, then call
' AnalyzeCheckBoxes.
Partial Public Class Dice10k_6DiceForm
    Inherits Form

    ''' <summary>
    ''' Five-player settlement: every player whose rank label reads "1" collects, from each other
    ''' player, the difference between their two stakes, and that player pays the same amount. A
    ''' negative difference reverses the direction, because the same sum is simply added or
    ''' subtracted.
    ''' </summary>
    Public Sub Cash5()
        ' Every cash label starts green here, and only labels whose balance ends below zero turn
        ' red at the end, so the colours always match the final balances.
        lblCash1.ForeColor = Color.Green : lblCash2.ForeColor = Color.Green : lblCash3.ForeColor = Color.Green : lblCash4.ForeColor = Color.Green : lblCash5.ForeColor = Color.Green
        Dim W1 As Decimal, W2 As Decimal, W3 As Decimal, W4 As Decimal, W5 As Decimal
        ' A1–A10 are the ten pairwise gaps Wi − Wj with i < j. A gap is negative when the later
        ' player is ahead, which is why the blocks below negate a gap when the later player is the
        ' leader.
        Dim A1 As Decimal, A2 As Decimal, A3 As Decimal, A4 As Decimal, A5 As Decimal, A6 As Decimal, A7 As Decimal, A8 As Decimal, A9 As Decimal, A10 As Decimal
        If ThousandMenu.Checked = True Then
            ' For example, S1 = 1000 and S2 = 600 give W1 = 100 and W2 = 60 with ThousandMenu
            ' checked, but W1 = 10 and W2 = 6 otherwise, so A1 is 40 or 4.
            W1 = S1 / 10 : W2 = S2 / 10 : W3 = S3 / 10 : W4 = S4 / 10 : W5 = S5 / 10
        Else
            W1 = S1 / 100 : W2 = S2 / 100 : W3 = S3 / 100 : W4 = S4 / 100 : W5 = S5 / 100

        End If
        'Option A
        A1 = CDec(W1 - W2) : A2 = CDec(W1 - W3) : A3 = CDec(W1 - W4) : A4 = CDec(W1 - W5)
        'Option B
        A5 = CDec(W2 - W3) : A6 = CDec(W2 - W4) : A7 = CDec(W2 - W5)
        'Option C
        A8 = CDec(W3 - W4) : A9 = CDec(W3 - W5)
        'Choice D
        A10 = CDec(W4 - W5)
        'Find Player 1
        If lblRank1.Text = "1" Then
            ' If player 1 leads with W1 = 100 against W2 = 60, W3 = 80, W4 = 50 and W5 = 70, the
            ' gaps are 40 + 20 + 50 + 30, so C1 gains 140, C2 loses 40, and so on. The net change
            ' across all five players is zero.
            C1 = C1 + A1 + A2 + A3 + A4 : lblW1.Text = CStr(A1 + A2 + A3 + A4) : lblW1.ForeColor = Color.Green
            C2 -= A1 : C3 -= A2 : lblW2.Text = CStr(-A1) : lblW3.Text = CStr(-A2)
            C4 -= A3 : C5 -= A4 : lblW4.Text = CStr(-A3) : lblW5.Text = CStr(-A4)
        End If
        'Find Player 2
        If lblRank2.Text = "1" Then
            ' −A1 equals W2 − W1, so player 2 collects its lead over player 1 through the same gap
            ' that player 1 would have collected.
            C2 = C2 - A1 + A5 + A6 + A7 : lblW2.Text = CStr(-A1 + A5 + A6 + A7) : lblW2.ForeColor = Color.Green
            C1 += A1 : C3 -= A5 : lblW1.Text = CStr(A1) : lblW3.Text = CStr(-A5)
            C4 -= A6 : C5 -= A7 : lblW4.Text = CStr(-A6) : lblW5.Text = CStr(-A7)
        End If
        'Find Player 3
        If lblRank3.Text = "1" Then
            C3 = C3 - A2 - A5 + A8 + A9 : lblW3.Text = CStr(-A2 - A5 + A8 + A9) : lblW3.ForeColor = Color.Green
            C1 += A2 : C2 += A5 : lblW1.Text = CStr(A2) : lblW2.Text = CStr(A5)
            C4 -= A8 : C5 -= A9 : lblW4.Text = CStr(-A8) : lblW5.Text = CStr(-A9)
        End If
        'Find Player 4
        If lblRank4.Text = "1" Then
            ' If several rank labels read "1", as they all do right after ClearScores, each of
            ' those blocks runs in turn: cash moves once per block, and lblW texts set by a later
            ' block replace those set by an earlier one.
            C4 = C4 - A3 - A6 - A8 + A10 : lblW4.Text = CStr(-A3 - A6 - A8 + A10) : lblW4.ForeColor = Color.Green
            C1 += A3 : C2 += A6 : lblW1.Text = CStr(A3) : lblW2.Text = CStr(A6)
            C3 += A8 : C5 -= A10 : lblW3.Text = CStr(A8) : lblW5.Text = CStr(-A10)
        End If

        'Find Player 5
        If lblRank5.Text = "1" Then
            ' Every gap here has player 5 as the second term, so all of them are subtracted. For
            ' example, W5 = 90 and W4 = 70 give A10 = −20, so C5 rises by 20 and C4 drops by 20.
            C5 = C5 - A4 - A7 - A9 - A10 : lblW5.Text = CStr(-A4 - A7 - A9 - A10) : lblW5.ForeColor = Color.Green
            C1 += A4 : C2 += A7 : lblW1.Text = CStr(A4) : lblW2.Text = CStr(A7)
            C3 += A9 : C4 += A10 : lblW3.Text = CStr(A9) : lblW4.Text = CStr(A10)
        End If
        'Update player cash
        If C1 < 0 Then lblCash1.ForeColor = Color.Red
        If C2 < 0 Then lblCash2.ForeColor = Color.Red
        If C3 < 0 Then lblCash3.ForeColor = Color.Red
        If C4 < 0 Then lblCash4.ForeColor = Color.Red
        If C5 < 0 Then lblCash5.ForeColor = Color.Red
        ' C1–C5 are not declared in this method, so each call builds on the balances they already
        ' hold. The Decimal values are converted to label text implicitly.
        lblCash1.Text = C1 : lblCash2.Text = C2 : lblCash3.Text = C3 : lblCash4.Text = C4 : lblCash5.Text = C5
    End Sub
    ''' <summary>
    ''' Six-player settlement, the same as Cash5 with fifteen gaps. Player k's block negates every
    ''' gap where k is the second player and adds every gap where k is the first player.
    ''' </summary>
    Public Sub Cash6()
        lblCash1.ForeColor = Color.Green : lblCash2.ForeColor = Color.Green : lblCash3.ForeColor = Color.Green : lblCash4.ForeColor = Color.Green : lblCash5.ForeColor = Color.Green : lblCash6.ForeColor = Color.Green
        ' These local W1–W6 hide the W1–W6 names that ClearScores sets to zero, so this method
        ' neither reads nor changes those.
        Dim W1 As Decimal, W2 As Decimal, W3 As Decimal, W4 As Decimal, W5 As Decimal, W6 As Decimal
        Dim A1 As Decimal, A2 As Decimal, A3 As Decimal, A4 As Decimal, A5 As Decimal, A6 As Decimal, A7 As Decimal, A8 As Decimal, A9 As Decimal, A10 As Decimal, A11 As Decimal, A12 As Decimal, A13 As Decimal, A14 As Decimal, A15 As Decimal
        If ThousandMenu.Checked = True Then
            ' The scale is the same as in Cash5: one tenth of the score with ThousandMenu checked,
            ' and one hundredth otherwise.
            W1 = S1 / 10 : W2 = S2 / 10 : W3 = S3 / 10 : W4 = S4 / 10 : W5 = S5 / 10 : W6 = S6 / 10
        Else
            W1 = S1 / 100 : W2 = S2 / 100 : W3 = S3 / 100 : W4 = S4 / 100 : W5 = S5 / 100 : W6 = S6 / 100
        End If
        'Option A
        A1 = CDec(W1 - W2) : A2 = CDec(W1 - W3) : A3 = CDec(W1 - W4) : A4 = CDec(W1 - W5) : A5 = CDec(W1 - W6)
        'Option B
        A6 = CDec(W2 - W3) : A7 = CDec(W2 - W4) : A8 = CDec(W2 - W5) : A9 = CDec(W2 - W6)
        'Option C
        A10 = CDec(W3 - W4) : A11 = CDec(W3 - W5) : A12 = CDec(W3 - W6)
        'Option D
        A13 = CDec(W4 - W5) : A14 = CDec(W4 - W6)
        'Option E
        A15 = CDec(W5 - W6)
        'Find Player 1
        If lblRank1.Text = "1" Then
            ' The five gaps for player 1 use the same stakes that each other player is charged
            ' below, so the six changes always add up to zero.
            C1 = C1 + A1 + A2 + A3 + A4 + A5 : lblW1.Text = CStr(A1 + A2 + A3 + A4 + A5) : lblW1.ForeColor = Color.Green
            C2 -= A1 : C3 -= A2 : lblW2.Text = CStr(-A1) : lblW3.Text = CStr(-A2)
            C4 -= A3 : C5 -= A4 : lblW4.Text = CStr(-A3) : lblW5.Text = CStr(-A4)
            C6 -= A5 : lblW6.Text = CStr(-A5)
        End If
        'Find Player 2
        If lblRank2.Text = "1" Then
            C2 = C2 - A1 + A6 + A7 + A8 + A9 : lblW2.Text = CStr(-A1 + A6 + A7 + A8 + A9) : lblW2.ForeColor = Color.Green
            C1 += A1 : C3 -= A6 : lblW1.Text = CStr(A1) : lblW3.Text = CStr(-A6)
            C4 -= A7 : C5 -= A8 : lblW4.Text = CStr(-A7) : lblW5.Text = CStr(-A8)
            C6 -= A9 : lblW6.Text = CStr(-A9)
        End If
        'Find Player 3
        If lblRank3.Text = "1" Then
            C3 = C3 - A2 - A6 + A10 + A11 + A12 : lblW3.Text = CStr(-A2 - A6 + A10 + A11 + A12) : lblW3.ForeColor = Color.Green
            C1 += A2 : C2 += A6 : lblW1.Text = CStr(A2) : lblW2.Text = CStr(A6)
            C4 -= A10 : C5 -= A11 : lblW4.Text = CStr(-A10) : lblW5.Text = CStr(-A11)
            C6 -= A12 : lblW6.Text = CStr(-A12)
        End If
        'Find Player 4
        If lblRank4.Text = "1" Then
            ' Player 4 is the second player in A3, A7 and A10, and the first player in A13 and
            ' A14, which gives the mix of minus and plus signs here.
            C4 = C4 - A3 - A7 - A10 + A13 + A14 : lblW4.Text = CStr(-A3 - A7 - A10 + A13 + A14) : lblW4.ForeColor = Color.Green
            C1 += A3 : C2 += A7 : lblW1.Text = CStr(A3) : lblW2.Text = CStr(A7)
            C3 += A10 : C5 -= A13 : lblW3.Text = CStr(A10) : lblW5.Text = CStr(-A13)
            C6 -= A14 : lblW6.Text = CStr(-A14)
        End If
        'Find Player 5
        If lblRank5.Text = "1" Then
            C5 = C5 - A4 - A8 - A11 - A13 + A15 : lblW5.Text = CStr(-A4 - A8 - A11 - A13 + A15) : lblW5.ForeColor = Color.Green
            C1 += A4 : C2 += A8 : lblW1.Text = CStr(A4) : lblW2.Text = CStr(A8)
            C3 += A11 : C4 += A13 : lblW3.Text = CStr(A11) : lblW4.Text = CStr(A13)
            C6 -= A15 : lblW6.Text = CStr(-A15)
        End If
        'Find Player 6
        If lblRank6.Text = "1" Then
            ' Player 6 is always the second player in its gaps, so all five are subtracted from
            ' C6. A gap is negative when player 6 is ahead, so subtracting it adds to C6.
            C6 = C6 - A5 - A9 - A12 - A14 - A15 : lblW6.Text = CStr(-A5 - A9 - A12 - A14 - A15) : lblW6.ForeColor = Color.Green
            C1 += A5 : C2 += A9 : lblW1.Text = CStr(A5) : lblW2.Text = CStr(A9)
            C3 += A12 : C4 += A14 : lblW3.Text = CStr(A12) : lblW4.Text = CStr(A14)
            C5 += A15 : lblW5.Text = CStr(A15)
        End If
        'Update player cash
        If C1 < 0 Then lblCash1.ForeColor = Color.Red
        If C2 < 0 Then lblCash2.ForeColor = Color.Red
        If C3 < 0 Then lblCash3.ForeColor = Color.Red
        If C4 < 0 Then lblCash4.ForeColor = Color.Red
        If C5 < 0 Then lblCash5.ForeColor = Color.Red
        If C6 < 0 Then lblCash6.ForeColor = Color.Red
        ' The red marks above were set from these same C values, so the text and the colour agree
        ' for every player.
        lblCash1.Text = C1 : lblCash2.Text = C2 : lblCash3.Text = C3 : lblCash4.Text = C4 : lblCash5.Text = C5 : lblCash6.Text = C6
    End Sub
    ''' <summary>
    ''' Looks for any die value that occurs at least three times among the first DiceCount
    ''' characters of DiceRolled, and scores the first such value found. For "252325", position 1
    ''' holds 2, and matches at positions 3 and 5 give a count of 3, so ComputeDiceScore(2, 3) is
    ''' called.
    ''' </summary>
    Public Sub CheckForDuplicates()
        ' This local DiceMatched hides the DiceMatched that ComputeDiceScore sets, and it only
        ' records which value reached the count.
        Dim I As Integer, J As Integer, CheckNumber As Integer, DiceCheck As Integer, KeepNumber As Integer, DiceMatched As Integer

        For DiceCheck = 1 To DiceCount   'Step Through Each Die
            CheckNumber = 1
            ' Mid is 1-based. DiceRolled must hold at least DiceCount digit characters, or CInt
            ' fails on an empty or non-numeric character.
            KeepNumber = CInt(Mid(DiceRolled, DiceCheck, 1))
            ' Only later dice are compared, so the first occurrence of a value sees all of its
            ' matches, while later occurrences count fewer and never exceed the first one's count.
            For J = DiceCheck + 1 To DiceCount  'Step Through subsequent dice
                I = CInt(Mid(DiceRolled, J, 1))
                If I = KeepNumber Then  'Only count if matches previous dice
                    CheckNumber = CheckNumber + 1
                    DiceMatched = KeepNumber
                End If
            Next J
            ' The scan stops at the first qualifying value. With "222333", only the twos are
            ' passed on, and the threes are not scored by this call.
            If CheckNumber >= 3 Then Exit For
        Next
        ' If the loop ends without exiting, CheckNumber holds the last die's count of 1, and it
        ' stays 0 when DiceCount is below 1, so no score is computed.
        If CheckNumber >= 3 Then    'There is an available keepable number
            ComputeDiceScore(DiceMatched, CheckNumber)
        End If
    End Sub

    ''' <summary>
    ''' Adds or removes die 1 as a single scoring die worth 100 for a 1 or 50 for a 5. Other values
    ''' cannot be kept this way.
    ''' </summary>
    Public Sub chkKeep1_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles chkKeep1.Click
        Dim TotalScore As Integer, NewDice As Object
        ' Pass is enabled even when the ClickFlag guard below ignores the click.
        btnPass.Enabled = True
        ' While ClickFlag is 1, the box keeps whatever state the click gave it, and neither TS nor
        ' KeepFlag changes.
        If ClickFlag = 1 Then Exit Sub
        Select Case Dice1
            Case Is = 1
                NewDice = 1
                TotalScore = 100
            Case Is = 5
                NewDice = 5
                TotalScore = 50
            Case Else
                NewDice = 0
        End Select
        ' A die that is neither 1 nor 5 is unchecked again and leaves TS and KeepFlag unchanged.
        If NewDice = 0 Then
            chkKeep1.Checked = 0 'Clear the checkbox
            Exit Sub
        End If
        ' Checked is read as the state the click left. With TS = 300 and die 1 showing 5, checking
        ' the box gives TS = 350 and KeepFlag + 1, and unchecking it gives 300 and KeepFlag − 1
        ' again.
        If chkKeep1.Checked = 0 Then
            TS = TS - TotalScore
            lblTotalScore.Text = TS
            KeepFlag = KeepFlag - 1
        Else
            TS = TS + TotalScore
            lblTotalScore.Text = TS
            KeepFlag = KeepFlag + 1
        End If
        AnalyzeCheckBoxes()
    End Sub
    ''' <summary>
    ''' Same keep logic as chkKeep1_Click, applied to Dice2 and chkKeep2.
    ''' </summary>
    Public Sub chkKeep2_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles chkKeep2.Click
        Dim TotalScore As Integer, NewDice As Object
        btnPass.Enabled = True
        If ClickFlag = 1 Then Exit Sub
        Select Case Dice2
            Case Is = 1
                NewDice = 1
                TotalScore = 100
            Case Is = 5
                NewDice = 5
                TotalScore = 50
            Case Else
                NewDice = 0
        End Select
        ' For example, a 3 on die 2 clears the box at once and exits before TS or KeepFlag is
        ' touched.
        If NewDice = 0 Then
            chkKeep2.Checked = 0 'Clear the checkbox
            Exit Sub
        End If
        If chkKeep2.Checked = 0 Then
            TS = TS - TotalScore
            lblTotalScore.Text = TS
            KeepFlag = KeepFlag - 1
        Else
            TS = TS + TotalScore
            lblTotalScore.Text = TS
            KeepFlag = KeepFlag + 1
        End If
        AnalyzeCheckBoxes()
    End Sub
    ''' <summary>
    ''' Same keep logic, applied to Dice3 and chkKeep3.
    ''' </summary>
    Public Sub chkKeep3_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles chkKeep3.Click
        Dim TotalScore As Integer, NewDice As Object
        btnPass.Enabled = True
        If ClickFlag = 1 Then Exit Sub
        Select Case Dice3
            Case Is = 1
                NewDice = 1
                TotalScore = 100
            Case Is = 5
                NewDice = 5
                TotalScore = 50
            Case Else
                NewDice = 0
        End Select
        If NewDice = 0 Then
            chkKeep3.Checked = 0 'Clear the checkbox
            Exit Sub
        End If
        ' The add and subtract branches use the same TotalScore, so checking and unchecking an
        ' unchanged die restores TS exactly.
        If chkKeep3.Checked = 0 Then
            TS = TS - TotalScore
            lblTotalScore.Text = TS
            KeepFlag = KeepFlag - 1
        Else
            TS = TS + TotalScore
            lblTotalScore.Text = TS
            KeepFlag = KeepFlag + 1
        End If
        AnalyzeCheckBoxes()
    End Sub
    ''' <summary>
    ''' Same keep logic, applied to Dice4 and chkKeep4.
    ''' </summary>
    Public Sub chkKeep4_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles chkKeep4.Click
        Dim TotalScore As Integer, NewDice As Object
        btnPass.Enabled = True
        If ClickFlag = 1 Then Exit Sub
        Select Case Dice4
            Case Is = 1
                NewDice = 1
                TotalScore = 100
            Case Is = 5
                NewDice = 5
                TotalScore = 50
            Case Else
                NewDice = 0
        End Select
        If NewDice = 0 Then
            chkKeep4.Checked = 0 'Clear the checkbox
            Exit Sub
        End If
        If chkKeep4.Checked = 0 Then
            TS = TS - TotalScore
            lblTotalScore.Text = TS
            KeepFlag = KeepFlag - 1
        Else
            TS = TS + TotalScore
            lblTotalScore.Text = TS
            KeepFlag = KeepFlag + 1
        End If
        AnalyzeCheckBoxes()
    End Sub
    ''' <summary>
    ''' Same keep logic, applied to Dice5 and chkKeep5.
    ''' </summary>
    Public Sub chkKeep5_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles chkKeep5.Click
        Dim TotalScore As Integer, NewDice As Object
        btnPass.Enabled = True
        If ClickFlag = 1 Then Exit Sub
        Select Case Dice5
            Case Is = 1
                NewDice = 1
                TotalScore = 100
            Case Is = 5
                NewDice = 5
                TotalScore = 50
            Case Else
                NewDice = 0
        End Select
        If NewDice = 0 Then
            chkKeep5.Checked = 0 'Clear the checkbox
            Exit Sub
        End If
        If chkKeep5.Checked = 0 Then
            TS = TS - TotalScore
            lblTotalScore.Text = TS
            KeepFlag = KeepFlag - 1
        Else
            TS = TS + TotalScore
            lblTotalScore.Text = TS
            KeepFlag = KeepFlag + 1
        End If
        AnalyzeCheckBoxes()
    End Sub
    ''' <summary>
    ''' Same keep logic, applied to Dice6 and chkKeep6.
    ''' </summary>
    Private Sub chkKeep6_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles chkKeep6.Click
        Dim TotalScore As Integer, NewDice As Object
        btnPass.Enabled = True
        If ClickFlag = 1 Then Exit Sub
        Select Case Dice6
            Case Is = 1
                NewDice = 1
                TotalScore = 100
            Case Is = 5
                NewDice = 5
                TotalScore = 50
            Case Else
                NewDice = 0
        End Select
        If NewDice = 0 Then
            chkKeep6.Checked = 0 'Clear the checkbox
            Exit Sub
        End If
        If chkKeep6.Checked = 0 Then
            TS = TS - TotalScore
            lblTotalScore.Text = TS
            KeepFlag = KeepFlag - 1
        Else
            TS = TS + TotalScore
            lblTotalScore.Text = TS
            KeepFlag = KeepFlag + 1
        End If
        AnalyzeCheckBoxes()
    End Sub
    ''' <summary>
    ''' Leaves none of the six player-count menu items checked.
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
    ''' Blanks each player's score and win labels and returns the win labels to red.
    ''' </summary>
    Public Sub ClearScores()
        lblScore1.Text = "" : lblW1.Text = "" : lblW1.ForeColor = Color.Red
        lblScore2.Text = "" : lblW2.Text = "" : lblW2.ForeColor = Color.Red
        lblScore3.Text = "" : lblW3.Text = "" : lblW3.ForeColor = Color.Red
        lblScore4.Text = "" : lblW4.Text = "" : lblW4.ForeColor = Color.Red
        lblScore5.Text = "" : lblW5.Text = "" : lblW5.ForeColor = Color.Red
        lblScore6.Text = "" : lblW6.Text = "" : lblW6.ForeColor = Color.Red


        ' Every rank is set back to 1, so every rank label reads "1" until the ranks change. A
        ' Cash5 or Cash6 call at this point runs every player's block, but with all scores at 0
        ' every gap is 0, so no cash moves.
        S1 = 0 : W1 = 0 : R1 = 1 : lblRank1.Text = R1
        S2 = 0 : W2 = 0 : R2 = 1 : lblRank2.Text = R2
        S3 = 0 : W3 = 0 : R3 = 1 : lblRank3.Text = R3
        S4 = 0 : W4 = 0 : R4 = 1 : lblRank4.Text = R4
        S5 = 0 : W5 = 0 : R5 = 1 : lblRank5.Text = R5
        S6 = 0 : W6 = 0 : R6 = 1 : lblRank6.Text = R6
    End Sub
    ''' <summary>
    ''' Scores a set of dice_count equal dice showing dice_number. A triple is worth 1000 for ones
    ''' and 100 × the face value otherwise, and each extra die doubles the score. For example, four
    ''' 5s give 500 × 2 = 1000, and six 3s give 300 × 8 = 2400.
    ''' </summary>
    Public Sub ComputeDiceScore(ByVal dice_number As Integer, ByVal dice_count As Integer)
        Dim TotalScore As Integer
        ' A face outside 1–6 or a count outside 3–6 matches no case and leaves TotalScore at 0.
        ' That 0 is still displayed, and Keep is still enabled.
        Select Case dice_number
            Case Is = 1
                If dice_count = 3 Then
                    TotalScore = 1000
                ElseIf dice_count = 4 Then
                    TotalScore = 2000
                ElseIf dice_count = 5 Then
                    TotalScore = 4000
                ElseIf dice_count = 6 Then
                    TotalScore = 8000
                End If
            Case Is = 2
                If dice_count = 3 Then
                    TotalScore = 200
                ElseIf dice_count = 4 Then
                    TotalScore = 400
                ElseIf dice_count = 5 Then
                    TotalScore = 800
                ElseIf dice_count = 6 Then
                    TotalScore = 1600
                End If
            Case Is = 3
                If dice_count = 3 Then
                    TotalScore = 300
                ElseIf dice_count = 4 Then
                    TotalScore = 600
                ElseIf dice_count = 5 Then
                    TotalScore = 1200
                ElseIf dice_count = 6 Then
                    TotalScore = 2400
                End If
            Case Is = 4
                If dice_count = 3 Then
                    TotalScore = 400
                ElseIf dice_count = 4 Then
                    TotalScore = 800
                ElseIf dice_count = 5 Then
                    TotalScore = 1600
                ElseIf dice_count = 6 Then
                    TotalScore = 3200
                End If
            Case Is = 5
                If dice_count = 3 Then
                    TotalScore = 500
                ElseIf dice_count = 4 Then
                    TotalScore = 1000
                ElseIf dice_count = 5 Then
                    TotalScore = 2000
                ElseIf dice_count = 6 Then
                    TotalScore = 4000
                End If
            Case Is = 6
                If dice_count = 3 Then
                    TotalScore = 600
                ElseIf dice_count = 4 Then
                    TotalScore = 1200
                ElseIf dice_count = 5 Then
                    TotalScore = 2400
                ElseIf dice_count = 6 Then
                    TotalScore = 4800
                End If
        End Select
        ' MD keeps the set's value alongside the label that shows it, and DiceMatched records
        ' which face the set used.
        lblMatchDice.Text = TotalScore : MD = TotalScore
        btnKeep.Enabled = True
        DiceMatched = dice_number
    End Sub

End Class

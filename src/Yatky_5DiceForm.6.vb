' Handles the menu commands and the scoring buttons of a five-dice game form with up to six
' players. The form marks the current player by enabling only that player's lblPlayerN label, as
' ActivatePlayer does, and every scoring handler uses that flag to choose which player's score
' label to fill. Each scoring handler reads the shared Dice1–Dice5 values and stores a result in a
' shared category field (L1–L6, L1P, L2P, L3K, L4K or LFH). It then writes that field to the
' player's label and calls ButtonsOff and TotalScore, in that order. Unless LastTurn is nonzero,
' it then calls ResetTurn and IncrementPlayer to pass play on. AnalyzeCheckBoxes ends the rolling
' phase once all five keep boxes are checked.
Partial Public Class Yatky_5DiceForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets all six per-player cash fields and their labels to 100, and sets C to the same value.
    ''' </summary>
    Private Sub HundredMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HundredMenu.Click
        ' The two stake menu items act as a pair, so the other item is unchecked explicitly.
        ThousandMenu.Checked = False
        HundredMenu.Checked = True
        C1 = 100
        lblCash1.Text = C1
        C2 = 100
        lblCash2.Text = C2
        C3 = 100
        lblCash3.Text = C3
        C4 = 100
        lblCash4.Text = C4
        C5 = 100
        lblCash5.Text = C5
        C6 = 100
        lblCash6.Text = C6
        C = 100
    End Sub

    Private Sub ContentsMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContentsMenu.Click
        ' Opens the help file named by DG2Help's HelpNamespace, with this form as the owner.
        Help.ShowHelp(Me, DG2Help.HelpNamespace)
    End Sub

    Private Sub AboutMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutMenu.Click
        About.Show()
    End Sub
    ''' <summary>
    ''' Disables all six player labels first, so at most one stays enabled afterwards. The scoring
    ''' handlers depend on that, because they write to every column whose label is enabled.
    ''' </summary>
    Public Sub ActivatePlayer(ByVal count As Integer)
        lblPlayer1.Enabled = False
        lblPlayer2.Enabled = False
        lblPlayer3.Enabled = False
        lblPlayer4.Enabled = False
        lblPlayer5.Enabled = False
        lblPlayer6.Enabled = False
        ' A count outside 1–6 leaves every player label disabled and lblPlayersTurn unchanged, so
        ' a later scoring click writes to no column.
        Select Case count
            Case 1
                lblPlayer1.Enabled = True
                lblPlayersTurn.Text = lblPlayer1.Text & " - ROLL DICE."
            Case 2
                lblPlayer2.Enabled = True
                lblPlayersTurn.Text = lblPlayer2.Text & " - ROLL DICE."
            Case 3
                lblPlayer3.Enabled = True
                lblPlayersTurn.Text = lblPlayer3.Text & " - ROLL DICE."
            Case 4
                lblPlayer4.Enabled = True
                lblPlayersTurn.Text = lblPlayer4.Text & " - ROLL DICE."
            Case 5
                lblPlayer5.Enabled = True
                lblPlayersTurn.Text = lblPlayer5.Text & " - ROLL DICE."
            Case 6
                lblPlayer6.Enabled = True
                lblPlayersTurn.Text = lblPlayer6.Text & " - ROLL DICE."
        End Select
    End Sub
    ''' <summary>
    ''' Does nothing unless all five keep boxes are checked. In that case it stops further rolling
    ''' and switches the prompt to choosing a scoring box.
    ''' </summary>
    Private Sub AnalyzeCheckBoxes()
        If chkKeep1.Checked = True And chkKeep2.Checked = True And chkKeep3.Checked = True Then
            If chkKeep4.Checked = True And chkKeep5.Checked = True Then
                ' ClickFlag, KeepFlag and Roll are shared with other handlers on this form. They
                ' are set before CheckHand runs, so CheckHand sees the finished-rolling state.
                ClickFlag = 1
                KeepFlag = 1
                Roll = 0
                btnRoll.Enabled = False
                lblPlayersTurn.Text = "Enter your points."
                lblWinner.Text = "Click button (1-6) or (1-9)."
                CheckHand()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Scores the ones box as the number of dice showing 1. For example, dice 1,1,3,1,6 give 3.
    ''' </summary>
    Public Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        Dim count As Integer = 0
        If Dice1 = 1 Then count = count + 1
        If Dice2 = 1 Then count = count + 1
        If Dice3 = 1 Then count = count + 1
        If Dice4 = 1 Then count = count + 1
        If Dice5 = 1 Then count = count + 1
        DiceScore = count
        L1 = DiceScore
        ' Only the enabled player's label receives the value, so the same handler serves all six
        ' columns.
        If lblPlayer1.Enabled = True Then lbl1_1.Text = L1
        If lblPlayer2.Enabled = True Then lbl2_1.Text = L1
        If lblPlayer3.Enabled = True Then lbl3_1.Text = L1
        If lblPlayer4.Enabled = True Then lbl4_1.Text = L1
        If lblPlayer5.Enabled = True Then lbl5_1.Text = L1
        If lblPlayer6.Enabled = True Then lbl6_1.Text = L1
        ' DiceScore is cleared so that the next scoring handler does not start with this value.
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        ' A nonzero LastTurn keeps the turn from advancing after the score is written.
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    ''' <summary>
    ''' Scores the twos box as the count of 2s times 2. For example, dice 2,5,2,2,1 give 6.
    ''' </summary>
    Public Sub btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.Click
        Dim count As Integer = 0
        If Dice1 = 2 Then count = count + 1
        If Dice2 = 2 Then count = count + 1
        If Dice3 = 2 Then count = count + 1
        If Dice4 = 2 Then count = count + 1
        If Dice5 = 2 Then count = count + 1
        ' With five dice the result is 0 through 10, in steps of 2.
        DiceScore = count * 2
        L2 = DiceScore
        If lblPlayer1.Enabled = True Then lbl1_2.Text = L2
        If lblPlayer2.Enabled = True Then lbl2_2.Text = L2
        If lblPlayer3.Enabled = True Then lbl3_2.Text = L2
        If lblPlayer4.Enabled = True Then lbl4_2.Text = L2
        If lblPlayer5.Enabled = True Then lbl5_2.Text = L2
        If lblPlayer6.Enabled = True Then lbl6_2.Text = L2
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    ''' <summary>
    ''' Scores the threes box as the count of 3s times 3. For example, dice 3,3,6,1,4 give 6.
    ''' </summary>
    Public Sub btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3.Click
        Dim count As Integer = 0
        If Dice1 = 3 Then count = count + 1
        If Dice2 = 3 Then count = count + 1
        If Dice3 = 3 Then count = count + 1
        If Dice4 = 3 Then count = count + 1
        If Dice5 = 3 Then count = count + 1
        ' With five dice the result is 0 through 15, in steps of 3.
        DiceScore = count * 3
        L3 = DiceScore
        If lblPlayer1.Enabled = True Then lbl1_3.Text = L3
        If lblPlayer2.Enabled = True Then lbl2_3.Text = L3
        If lblPlayer3.Enabled = True Then lbl3_3.Text = L3
        If lblPlayer4.Enabled = True Then lbl4_3.Text = L3
        If lblPlayer5.Enabled = True Then lbl5_3.Text = L3
        If lblPlayer6.Enabled = True Then lbl6_3.Text = L3
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    ''' <summary>
    ''' Scores the fours box as the count of 4s times 4. For example, dice 4,4,4,4,2 give 16.
    ''' </summary>
    Public Sub btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.Click
        Dim count As Integer = 0
        If Dice1 = 4 Then count = count + 1
        If Dice2 = 4 Then count = count + 1
        If Dice3 = 4 Then count = count + 1
        If Dice4 = 4 Then count = count + 1
        If Dice5 = 4 Then count = count + 1
        ' With five dice the result is 0 through 20, in steps of 4.
        DiceScore = count * 4
        L4 = DiceScore
        If lblPlayer1.Enabled = True Then lbl1_4.Text = L4
        If lblPlayer2.Enabled = True Then lbl2_4.Text = L4
        If lblPlayer3.Enabled = True Then lbl3_4.Text = L4
        If lblPlayer4.Enabled = True Then lbl4_4.Text = L4
        If lblPlayer5.Enabled = True Then lbl5_4.Text = L4
        If lblPlayer6.Enabled = True Then lbl6_4.Text = L4
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    ''' <summary>
    ''' Scores the fives box as the count of 5s times 5. For example, dice 5,5,2,5,4 give 15.
    ''' </summary>
    Private Sub btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5.Click
        Dim count As Integer = 0
        If Dice1 = 5 Then count = count + 1
        If Dice2 = 5 Then count = count + 1
        If Dice3 = 5 Then count = count + 1
        If Dice4 = 5 Then count = count + 1
        If Dice5 = 5 Then count = count + 1
        ' With five dice the result is 0 through 25, in steps of 5.
        DiceScore = count * 5
        L5 = DiceScore
        If lblPlayer1.Enabled = True Then lbl1_5.Text = L5
        If lblPlayer2.Enabled = True Then lbl2_5.Text = L5
        If lblPlayer3.Enabled = True Then lbl3_5.Text = L5
        If lblPlayer4.Enabled = True Then lbl4_5.Text = L5
        If lblPlayer5.Enabled = True Then lbl5_5.Text = L5
        If lblPlayer6.Enabled = True Then lbl6_5.Text = L5
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    ''' <summary>
    ''' Scores the sixes box as the count of 6s times 6. For example, dice 6,1,6,3,2 give 12.
    ''' </summary>
    Private Sub btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn6.Click
        Dim count As Integer = 0
        If Dice1 = 6 Then count = count + 1
        If Dice2 = 6 Then count = count + 1
        If Dice3 = 6 Then count = count + 1
        If Dice4 = 6 Then count = count + 1
        If Dice5 = 6 Then count = count + 1
        ' With five dice the result is 0 through 30, in steps of 6.
        DiceScore = count * 6
        L6 = DiceScore
        If lblPlayer1.Enabled = True Then lbl1_6.Text = L6
        If lblPlayer2.Enabled = True Then lbl2_6.Text = L6
        If lblPlayer3.Enabled = True Then lbl3_6.Text = L6
        If lblPlayer4.Enabled = True Then lbl4_6.Text = L6
        If lblPlayer5.Enabled = True Then lbl5_6.Text = L6
        If lblPlayer6.Enabled = True Then lbl6_6.Text = L6
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    ''' <summary>
    ''' Scores the one-pair box as the sum of all five dice when any value appears at least twice.
    ''' For example, dice 3,5,2,5,1 find the 5s at positions 2 and 4, which gives 16.
    ''' </summary>
    Public Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim i, j, k, MatchCount, Duplicate, number As Integer
        ' The five values are joined into a string and read back one character at a time with Mid.
        ' This works because each die is a single digit.
        DiceRolled = Dice1 & Dice2 & Dice3 & Dice4 & Dice5
        ' Each position counts only equal values at later positions. The first occurrence of a
        ' value is always scanned before its later copies, so that pass sees every copy of the
        ' value.
        For i = 1 To 5
            MatchCount = 1
            number = CInt(Mid(DiceRolled, i, 1))
            For j = i + 1 To 5
                k = CInt(Mid(DiceRolled, j, 1))
                If k = number Then
                    Duplicate = number
                    MatchCount = MatchCount + 1
                End If
            Next j
            ' The loop stops at the first value that qualifies, so later positions with fewer
            ' matches cannot overwrite MatchCount.
            If MatchCount >= 2 Then Exit For
        Next i
        ' If no value repeats, the last pass (position 5) leaves MatchCount at 1, and no score is
        ' computed.
        If MatchCount >= 2 Then
            DiceScore = Dice1 + Dice2 + Dice3 + Dice4 + Dice5
            L1P = DiceScore
        End If
        If lblPlayer1.Enabled = True Then lbl1_1pair.Text = L1P
        If lblPlayer2.Enabled = True Then lbl2_1pair.Text = L1P
        If lblPlayer3.Enabled = True Then lbl3_1pair.Text = L1P
        If lblPlayer4.Enabled = True Then lbl4_1pair.Text = L1P
        If lblPlayer5.Enabled = True Then lbl5_1pair.Text = L1P
        If lblPlayer6.Enabled = True Then lbl6_1pair.Text = L1P
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    ''' <summary>
    ''' Scores the two-pairs box as the dice sum when two different values each appear at least
    ''' twice. For example, dice 2,4,2,4,6 give Duplicate1=2, then the 4s form the second pair, for
    ''' a score of 18.
    ''' </summary>
    Public Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim i, j, k, MatchCount1, MatchCount2, Duplicate1, Duplicate2, number As Integer
        DiceRolled = Dice1 & Dice2 & Dice3 & Dice4 & Dice5
        For i = 1 To 5
            MatchCount1 = 1
            number = CInt(Mid(DiceRolled, i, 1))
            For j = i + 1 To 5
                k = CInt(Mid(DiceRolled, j, 1))
                If k = number Then
                    Duplicate1 = number
                    MatchCount1 = MatchCount1 + 1
                End If
            Next j
            If MatchCount1 >= 2 Then Exit For
        Next i
        ' This second scan repeats the first one but skips matches equal to Duplicate1. Without
        ' that, the first pair would be counted twice.
        For i = 1 To 5
            MatchCount2 = 1
            number = CInt(Mid(DiceRolled, i, 1))
            For j = i + 1 To 5
                k = CInt(Mid(DiceRolled, j, 1))
                If k = number Then
                    ' Because the first pair's value is excluded, three of a kind plus a pair also
                    ' qualifies. For example, 3,3,3,5,5 sets Duplicate1=3, then finds the 5s.
                    If k <> Duplicate1 Then
                        Duplicate2 = number
                        MatchCount2 = MatchCount2 + 1
                    End If
                End If
            Next j
            If MatchCount2 >= 2 Then Exit For
        Next i
        ' Both counts must reach 2. A single pair, such as 2,2,1,4,6, fails the second scan and
        ' scores nothing here.
        If MatchCount1 >= 2 And MatchCount2 >= 2 Then
            DiceScore = Dice1 + Dice2 + Dice3 + Dice4 + Dice5
            L2P = DiceScore
        End If
        ' When Joker is at least 1, L2P takes DiceScore. That is the dice sum if two pairs were
        ' found, and otherwise whatever DiceScore held on entry.
        If Joker >= 1 Then L2P = DiceScore
        If lblPlayer1.Enabled = True Then lbl1_2pairs.Text = L2P
        If lblPlayer2.Enabled = True Then lbl2_2pairs.Text = L2P
        If lblPlayer3.Enabled = True Then lbl3_2pairs.Text = L2P
        If lblPlayer4.Enabled = True Then lbl4_2pairs.Text = L2P
        If lblPlayer5.Enabled = True Then lbl5_2pairs.Text = L2P
        If lblPlayer6.Enabled = True Then lbl6_2pairs.Text = L2P
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    ''' <summary>
    ''' Scores the three-of-a-kind box as the dice sum when some value appears three or more times.
    ''' For example, dice 6,2,6,6,1 find three 6s at position 1, which gives 21.
    ''' </summary>
    Public Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim i, j, k, MatchCount, Duplicate, number As Integer
        DiceRolled = Dice1 & Dice2 & Dice3 & Dice4 & Dice5
        ' A pair found first does not stop the scan. Only a count of 3 or more exits the loop, so
        ' 2,2,5,5,5 goes on to the 5s.
        For i = 1 To 5
            MatchCount = 1
            number = CInt(Mid(DiceRolled, i, 1))
            For j = i + 1 To 5
                k = CInt(Mid(DiceRolled, j, 1))
                If k = number Then
                    Duplicate = number
                    MatchCount = MatchCount + 1
                End If
            Next j
            If MatchCount >= 3 Then Exit For
        Next i
        ' Four or five of a kind also pass this test, since the condition is at least 3.
        If MatchCount >= 3 Then
            DiceScore = Dice1 + Dice2 + Dice3 + Dice4 + Dice5
            L3K = DiceScore
        End If
        If lblPlayer1.Enabled = True Then lbl1_3kind.Text = L3K
        If lblPlayer2.Enabled = True Then lbl2_3kind.Text = L3K
        If lblPlayer3.Enabled = True Then lbl3_3kind.Text = L3K
        If lblPlayer4.Enabled = True Then lbl4_3kind.Text = L3K
        If lblPlayer5.Enabled = True Then lbl5_3kind.Text = L3K
        If lblPlayer6.Enabled = True Then lbl6_3kind.Text = L3K
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    ''' <summary>
    ''' Scores the four-of-a-kind box as the dice sum when some value appears four or more times.
    ''' For example, dice 5,5,5,2,5 reach a count of 4 at position 1, which gives 22.
    ''' </summary>
    Public Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim i, j, k, MatchCount, Duplicate, number As Integer
        DiceRolled = Dice1 & Dice2 & Dice3 & Dice4 & Dice5
        For i = 1 To 5
            MatchCount = 1
            number = CInt(Mid(DiceRolled, i, 1))
            For j = i + 1 To 5
                k = CInt(Mid(DiceRolled, j, 1))
                If k = number Then
                    Duplicate = number
                    MatchCount = MatchCount + 1
                End If
            Next j
            If MatchCount >= 4 Then Exit For
        Next i
        ' Five of a kind also passes, and the sum includes the fifth die.
        If MatchCount >= 4 Then
            DiceScore = Dice1 + Dice2 + Dice3 + Dice4 + Dice5
            L4K = DiceScore
        End If
        If lblPlayer1.Enabled = True Then lbl1_4kind.Text = L4K
        If lblPlayer2.Enabled = True Then lbl2_4kind.Text = L4K
        If lblPlayer3.Enabled = True Then lbl3_4kind.Text = L4K
        If lblPlayer4.Enabled = True Then lbl4_4kind.Text = L4K
        If lblPlayer5.Enabled = True Then lbl5_4kind.Text = L4K
        If lblPlayer6.Enabled = True Then lbl6_4kind.Text = L4K
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    ''' <summary>
    ''' Scores the full-house box as a fixed 25 when one value appears three times and a different
    ''' value appears twice. For example, 4,1,4,1,4 sets Duplicate1=4, then finds the 1s.
    ''' </summary>
    Public Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim i, j, k, MatchCount1, MatchCount2, Duplicate1, Duplicate2, number As Integer
        DiceRolled = Dice1 & Dice2 & Dice3 & Dice4 & Dice5
        For i = 1 To 5
            MatchCount1 = 1
            number = CInt(Mid(DiceRolled, i, 1))
            For j = i + 1 To 5
                k = CInt(Mid(DiceRolled, j, 1))
                If k = number Then
                    Duplicate1 = number
                    MatchCount1 = MatchCount1 + 1
                End If
            Next j
            If MatchCount1 >= 3 Then Exit For
        Next i
        ' Matches equal to the triple's value are skipped, so five of a kind finds no second value
        ' and does not pass this check.
        For i = 1 To 5
            MatchCount2 = 1
            number = CInt(Mid(DiceRolled, i, 1))
            For j = i + 1 To 5
                k = CInt(Mid(DiceRolled, j, 1))
                If k = number Then
                    If k <> Duplicate1 Then
                        Duplicate2 = number
                        MatchCount2 = MatchCount2 + 1
                    End If
                End If
            Next j
            If MatchCount2 >= 2 Then Exit For
        Next i
        ' A triple alone, such as 3,3,3,1,6, fails because MatchCount2 ends at 1.
        If MatchCount1 >= 3 And MatchCount2 >= 2 Then
            DiceScore = 25
            LFH = 25
        End If
        ' A Joker of 1 or more gives 25 whatever the dice show, including five of a kind.
        If Joker >= 1 Then LFH = 25
        If lblPlayer1.Enabled = True Then lbl1_house.Text = LFH
        If lblPlayer2.Enabled = True Then lbl2_house.Text = LFH
        If lblPlayer3.Enabled = True Then lbl3_house.Text = LFH
        If lblPlayer4.Enabled = True Then lbl4_house.Text = LFH
        If lblPlayer5.Enabled = True Then lbl5_house.Text = LFH
        If lblPlayer6.Enabled = True Then lbl6_house.Text = LFH
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub

End Class

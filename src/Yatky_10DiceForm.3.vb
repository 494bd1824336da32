Partial Class Yatky_10DiceForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Store works as a flag: 1 saves without asking, 0 shows Dialog1, and any other value closes
    ''' without saving or resetting. If the dialog returns neither OK nor Cancel, nothing is saved
    ''' or reset and the form still closes.
    ''' </summary>
    Private Sub ExitMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitMenu.Click
        ' Store = 1 saves silently; Store = 0 asks first, and Cancel resets the game and settings.
        If Store = 1 Then
            SaveGame()
            My.Settings.Save()
        End If
        If Store = 0 Then
            With Dialog1
                .Text = "Save game?"
                .Label1.Text = "Would you like to save the game before closing?"
                ' ShowDialog is modal, so the checks below run only after the user has closed
                ' Dialog1, and they read the choice back from the dialog's own DialogResult
                ' property.
                .ShowDialog()
                If .DialogResult = Windows.Forms.DialogResult.Cancel Then
                    ' Nothing is saved on this path: the game is reset first and the settings
                    ' after it.
                    ResetGame()
                    ' My.Settings.Reset puts every user setting back to its default value, so
                    ' choices made this session are not kept.
                    My.Settings.Reset()
                ElseIf .DialogResult = Windows.Forms.DialogResult.OK Then
                    SaveGame()
                    My.Settings.Save()
                End If
            End With
        End If
        ' Only Sound = 1, set by OnMenu_Click, plays the clip. Background mode returns at once, so
        ' Close runs without waiting for the clip to finish.
        If Sound = 1 Then My.Computer.Audio.Play(My.Resources.goodbye, AudioPlayMode.Background)
        Close()
    End Sub

    ''' <summary>
    ''' Each of the six player-count handlers clears the checkmarks, passes its own count to
    ''' SetPlayerNumber and checks itself last, so the clicked item is checked after
    ''' ClearPlayerCheckmarks has run.
    ''' </summary>
    Private Sub OneMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OneMenu.Click
        ClearPlayerCheckmarks()
        SetPlayerNumber(1)
        OneMenu.Checked = True
    End Sub

    Private Sub TwoMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TwoMenu.Click
        ClearPlayerCheckmarks()
        SetPlayerNumber(2)
        TwoMenu.Checked = True
    End Sub

    Private Sub ThreeMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThreeMenu.Click
        ClearPlayerCheckmarks()
        SetPlayerNumber(3)
        ThreeMenu.Checked = True
    End Sub

    Private Sub FourMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FourMenu.Click
        ClearPlayerCheckmarks()
        SetPlayerNumber(4)
        FourMenu.Checked = True
    End Sub

    Private Sub FiveMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FiveMenu.Click
        ClearPlayerCheckmarks()
        SetPlayerNumber(5)
        FiveMenu.Checked = True
    End Sub

    Private Sub SixMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SixMenu.Click
        ClearPlayerCheckmarks()
        SetPlayerNumber(6)
        SixMenu.Checked = True
    End Sub

    ''' <summary>
    ''' OnMenu and OffMenu work as a pair: each checks itself, unchecks the other and sets Sound,
    ''' which ExitMenu_Click tests against 1 before playing its goodbye clip.
    ''' </summary>
    Private Sub OnMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnMenu.Click
        OnMenu.Checked = True
        OffMenu.Checked = False
        Sound = 1
    End Sub

    Private Sub OffMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OffMenu.Click
        OnMenu.Checked = False
        OffMenu.Checked = True
        Sound = 0
    End Sub

    ''' <summary>
    ''' Choosing a starting stake unchecks the other stake item and overwrites the cash of all six
    ''' seats at once, whatever the number of players and whether or not a game is under way.
    ''' </summary>
    Private Sub ThousandMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThousandMenu.Click
        ThousandMenu.Checked = True
        HundredMenu.Checked = False
        ' Every seat's balance starts again at 1000.
        C1 = 1000 : lblCash1.Text = C1
        C2 = 1000 : lblCash2.Text = C2
        C3 = 1000 : lblCash3.Text = C3
        C4 = 1000 : lblCash4.Text = C4
        C5 = 1000 : lblCash5.Text = C5
        C6 = 1000 : lblCash6.Text = C6
        ' C gets the same amount as the six seats.
        C = 1000
    End Sub

    ''' <summary>
    ''' This works like ThousandMenu_Click, with 100 in place of 1000.
    ''' </summary>
    Private Sub HundredMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HundredMenu.Click
        ThousandMenu.Checked = False
        HundredMenu.Checked = True
        C1 = 100 : lblCash1.Text = C1
        C2 = 100 : lblCash2.Text = C2
        C3 = 100 : lblCash3.Text = C3
        C4 = 100 : lblCash4.Text = C4
        C5 = 100 : lblCash5.Text = C5
        C6 = 100 : lblCash6.Text = C6
        C = 100
    End Sub

    Private Sub ContentsMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContentsMenu.Click
        ' Help.ShowHelp opens the file or URL held in DG2Help.HelpNamespace, with this form as the
        ' parent of the help window.
        Help.ShowHelp(Me, DG2Help.HelpNamespace)
    End Sub

    Private Sub AboutMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutMenu.Click
        ' Show is modeless, so the game form stays usable while About is open.
        About.Show()
    End Sub

    ''' <summary>
    ''' The rows One to Six: black die k is paired with red die k+5, and each pair showing the face
    ''' scores it for both of its dice. A face on only one die of a pair scores nothing.
    ''' </summary>
    Public Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        ' Count counts dice, not pairs, because each matched pair adds 2. For face 1 the dice sum
        ' equals the count, so no multiplier is needed. With black 1,1,4,2,1 and red 1,3,4,5,1,
        ' positions 1 and 5 match on ones, which gives 4.
        Dim Count As Integer = 0
        If Dice1 = 1 And Dice6 = 1 Then Count = Count + 2
        If Dice2 = 1 And Dice7 = 1 Then Count = Count + 2
        If Dice3 = 1 And Dice8 = 1 Then Count = Count + 2
        If Dice4 = 1 And Dice9 = 1 Then Count = Count + 2
        If Dice5 = 1 And Dice10 = 1 Then Count = Count + 2
        ' DiceScore is a shared scratch value: it carries the result into L1 and is cleared again
        ' once the labels are written.
        DiceScore = Count
        L1 = DiceScore
        ' The value lands in the row of each player whose name label is enabled, so the column
        ' that receives it depends on the enabled state of lblPlayer1 to lblPlayer6 at this
        ' moment.
        If lblPlayer1.Enabled = True Then lbl1_1.Text = L1
        If lblPlayer2.Enabled = True Then lbl2_1.Text = L1
        If lblPlayer3.Enabled = True Then lbl3_1.Text = L1
        If lblPlayer4.Enabled = True Then lbl4_1.Text = L1
        If lblPlayer5.Enabled = True Then lbl5_1.Text = L1
        If lblPlayer6.Enabled = True Then lbl6_1.Text = L1
        DiceScore = 0
        ' The order matters: the buttons are switched off and the totals recomputed before the
        ' turn passes. When LastTurn is not 0, the turn is neither reset nor handed to the next
        ' player.
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub

    Public Sub btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.Click
        Dim Count As Integer = 0
        If Dice1 = 2 And Dice6 = 2 Then Count = Count + 2
        If Dice2 = 2 And Dice7 = 2 Then Count = Count + 2
        If Dice3 = 2 And Dice8 = 2 Then Count = Count + 2
        If Dice4 = 2 And Dice9 = 2 Then Count = Count + 2
        If Dice5 = 2 And Dice10 = 2 Then Count = Count + 2
        ' Multiplying the dice count by the face gives the sum of the scoring dice. For example,
        ' two matched pairs of twos make Count 4 and DiceScore 8.
        DiceScore = Count * 2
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

    Public Sub btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3.Click
        Dim Count As Integer = 0
        If Dice1 = 3 And Dice6 = 3 Then Count = Count + 2
        If Dice2 = 3 And Dice7 = 3 Then Count = Count + 2
        If Dice3 = 3 And Dice8 = 3 Then Count = Count + 2
        If Dice4 = 3 And Dice9 = 3 Then Count = Count + 2
        If Dice5 = 3 And Dice10 = 3 Then Count = Count + 2
        ' The same pattern applies to threes: one matched pair of threes gives Count 2 and 6
        ' points.
        DiceScore = Count * 3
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

    Public Sub btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.Click
        Dim Count As Integer = 0
        If Dice1 = 4 And Dice6 = 4 Then Count = Count + 2
        If Dice2 = 4 And Dice7 = 4 Then Count = Count + 2
        If Dice3 = 4 And Dice8 = 4 Then Count = Count + 2
        If Dice4 = 4 And Dice9 = 4 Then Count = Count + 2
        If Dice5 = 4 And Dice10 = 4 Then Count = Count + 2
        DiceScore = Count * 4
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

    Private Sub btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5.Click
        Dim Count As Integer = 0
        If Dice1 = 5 And Dice6 = 5 Then Count = Count + 2
        If Dice2 = 5 And Dice7 = 5 Then Count = Count + 2
        If Dice3 = 5 And Dice8 = 5 Then Count = Count + 2
        If Dice4 = 5 And Dice9 = 5 Then Count = Count + 2
        If Dice5 = 5 And Dice10 = 5 Then Count = Count + 2
        DiceScore = Count * 5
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

    Private Sub btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn6.Click
        Dim Count As Integer = 0
        If Dice1 = 6 And Dice6 = 6 Then Count = Count + 2
        If Dice2 = 6 And Dice7 = 6 Then Count = Count + 2
        If Dice3 = 6 And Dice8 = 6 Then Count = Count + 2
        If Dice4 = 6 And Dice9 = 6 Then Count = Count + 2
        If Dice5 = 6 And Dice10 = 6 Then Count = Count + 2
        ' If all five positions hold a pair of sixes, Count is 10 and the row reaches its maximum
        ' of 60.
        DiceScore = Count * 6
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
    ''' Counts the matched pairs: the positions k from 1 to 5 where black die k and red die k+5 show
    ''' the same face from 1 to 6, so the result runs from 0 to 5.
    ''' </summary>
    Function Pairs() As Integer
        ' count starts at the Integer default of 0. A position can match at most one face, so the
        ' loop over faces counts it once, and dice holding values outside 1 to 6 never count. For
        ' example, black 3,5,2,2,6 and red 3,1,2,4,6 match at positions 1, 3 and 5, which gives 3.
        Dim face, count As Integer
        For face = 1 To 6
            If Dice1 = face And Dice6 = face Then count = count + 1
            If Dice2 = face And Dice7 = face Then count = count + 1
            If Dice3 = face And Dice8 = face Then count = count + 1
            If Dice4 = face And Dice9 = face Then count = count + 1
            If Dice5 = face And Dice10 = face Then count = count + 1
        Next
        Return count
    End Function

    ' Score 2 PAIRS: the sum of all ten dice with at least two matched pairs, or a Joker.
    Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Or does not short-circuit, so Pairs runs even when a Joker is held, but a Joker alone
        ' lets the score through. If neither condition holds, L1P is not assigned and the labels
        ' below show the value it already had.
        If Pairs() >= 2 Or Joker > 0 Then
            ' The score is the sum of all ten dice, not only the paired ones: black 3,5,2,2,6 with
            ' red 3,1,2,4,6 gives 18 + 16 = 34.
            DiceScore = Dice1 + Dice2 + Dice3 + Dice4 + Dice5 + Dice6 + Dice7 + Dice8 + Dice9 + Dice10
            L1P = DiceScore
        End If
        If lblPlayer1.Enabled = True Then lbl1_1pair.Text = L1P
        If lblPlayer2.Enabled = True Then lbl2_1pair.Text = L1P
        If lblPlayer3.Enabled = True Then lbl3_1pair.Text = L1P
        If lblPlayer4.Enabled = True Then lbl4_1pair.Text = L1P
        If lblPlayer5.Enabled = True Then lbl5_1pair.Text = L1P
        If lblPlayer6.Enabled = True Then lbl6_1pair.Text = L1P
        ' Joker is cleared whether or not it was needed, so a held Joker serves only one
        ' combination. The One to Six rows leave it untouched.
        Joker = 0
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub

    ' Score 3 PAIRS
    Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' This is the same test with a threshold of three matched pairs. The result goes into L2P
        ' and the 2pairs labels, and the earlier value stays if the test fails.
        If Pairs() >= 3 Or Joker > 0 Then
            DiceScore = Dice1 + Dice2 + Dice3 + Dice4 + Dice5 + Dice6 + Dice7 + Dice8 + Dice9 + Dice10
            L2P = DiceScore
        End If
        If lblPlayer1.Enabled = True Then lbl1_2pairs.Text = L2P
        If lblPlayer2.Enabled = True Then lbl2_2pairs.Text = L2P
        If lblPlayer3.Enabled = True Then lbl3_2pairs.Text = L2P
        If lblPlayer4.Enabled = True Then lbl4_2pairs.Text = L2P
        If lblPlayer5.Enabled = True Then lbl5_2pairs.Text = L2P
        If lblPlayer6.Enabled = True Then lbl6_2pairs.Text = L2P
        Joker = 0
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub

    ' Score 4 PAIRS
    Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Four or more matched pairs, or a Joker, score into L3K. Otherwise L3K keeps its earlier
        ' value.
        If Pairs() >= 4 Or Joker > 0 Then
            DiceScore = Dice1 + Dice2 + Dice3 + Dice4 + Dice5 + Dice6 + Dice7 + Dice8 + Dice9 + Dice10
            L3K = DiceScore
        End If
        If lblPlayer1.Enabled = True Then lbl1_3kind.Text = L3K
        If lblPlayer2.Enabled = True Then lbl2_3kind.Text = L3K
        If lblPlayer3.Enabled = True Then lbl3_3kind.Text = L3K
        If lblPlayer4.Enabled = True Then lbl4_3kind.Text = L3K
        If lblPlayer5.Enabled = True Then lbl5_3kind.Text = L3K
        If lblPlayer6.Enabled = True Then lbl6_3kind.Text = L3K
        Joker = 0
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub

    ' Score 5 PAIRS
    Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Pairs never exceeds 5, so = 5 here works the same as >= 5: every black die must match
        ' its red partner.
        If Pairs() = 5 Or Joker > 0 Then
            DiceScore = Dice1 + Dice2 + Dice3 + Dice4 + Dice5 + Dice6 + Dice7 + Dice8 + Dice9 + Dice10
            L4K = DiceScore
        End If
        If lblPlayer1.Enabled = True Then lbl1_4kind.Text = L4K
        If lblPlayer2.Enabled = True Then lbl2_4kind.Text = L4K
        If lblPlayer3.Enabled = True Then lbl3_4kind.Text = L4K
        If lblPlayer4.Enabled = True Then lbl4_4kind.Text = L4K
        If lblPlayer5.Enabled = True Then lbl5_4kind.Text = L4K
        If lblPlayer6.Enabled = True Then lbl6_4kind.Text = L4K
        Joker = 0
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub

    ' Score 2 OF KIND
    Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Kind is called twice with 2, and only the second result is stored in LFH, which feeds
        ' the house labels. Unlike the pair buttons, LFH is assigned on every click.
        Kind(2)
        LFH = Kind(2)
        If lblPlayer1.Enabled = True Then lbl1_house.Text = LFH
        If lblPlayer2.Enabled = True Then lbl2_house.Text = LFH
        If lblPlayer3.Enabled = True Then lbl3_house.Text = LFH
        If lblPlayer4.Enabled = True Then lbl4_house.Text = LFH
        If lblPlayer5.Enabled = True Then lbl5_house.Text = LFH
        If lblPlayer6.Enabled = True Then lbl6_house.Text = LFH
        Joker = 0
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub

    ' Every score change ranks the players again.
    Private Sub lblScore1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblScore1.TextChanged
        ' Rank runs on each text change of any of the six score labels, whichever code writes
        ' them, so the ranking needs no separate call after a score label is updated.
        Rank()
    End Sub

    Private Sub lblScore2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblScore2.TextChanged
        Rank()
    End Sub

    Private Sub lblScore3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblScore3.TextChanged
        Rank()
    End Sub

    Private Sub lblScore4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblScore4.TextChanged
        Rank()
    End Sub

    Private Sub lblScore5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblScore5.TextChanged
        Rank()
    End Sub

    Private Sub lblScore6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblScore6.TextChanged
        Rank()
    End Sub

    ' A click on black die k works its keep box.
    Public Sub imgDice1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgDice1.Click
        ' Setting Checked from code raises the check box's CheckedChanged event, just as a click
        ' on the box would, so clicking the die and clicking the box both reach the same keep
        ' logic.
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

End Class

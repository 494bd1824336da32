Imports System.Reflection
Imports ValvoRo.My

''' <summary>
''' Yatky with five dice, played through the form's own handlers by two players, Ann and Bob.
''' The dice are set by the test (five digits, die 1 first) wherever the roll would decide them.
''' </summary>
Public Class Yatky5Tests
    Implements IDisposable

    ''' <summary>
    ''' The order in which PlayGame plays the categories, one per round for each player: the six
    ''' number buttons, then Button1 to Button9. The straights tests read Button6 into the
    ''' small-straight cells and Button7 into the straight cells.
    ''' </summary>
    Private Shared ReadOnly Categories As String() = {"btn1", "btn2", "btn3", "btn4", "btn5", "btn6",
        "Button1", "Button2", "Button3", "Button4", "Button5", "Button6", "Button7", "Button8", "Button9"}
    ''' <summary>
    ''' The form under test; each call to Open replaces it with a new default instance.
    ''' </summary>
    Private f As Yatky_5DiceForm

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test. Each test therefore starts from
    ''' fresh settings and a new two-player game named Ann and Bob, with Ann to move.
    ''' </summary>
    Public Sub New()
        FreshSettings()
        Open()
        Raise(f, "TwoMenu_Click")
        f.txtName1.Text = "Ann"
        f.txtName2.Text = "Bob"
        Raise(f, "NewGameMenu_Click")
    End Sub

    ''' <summary>
    ''' Setting the My.Forms default instances to Nothing disposes them. The next test's access to
    ''' either form then builds a new one and carries over none of this test's state.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        MyProject.Forms.Yatky_5DiceForm = Nothing
        MyProject.Forms.Yatky_Form = Nothing
    End Sub

    ''' <summary>Opens the form as Main_Form does, with the sound off.</summary>
    Private Sub Open()
        ' The default instance is cleared first so that a second call, as in the stake test,
        ' builds a new form. That form has to read the saved settings again rather than keep the
        ' old menu checks.
        MyProject.Forms.Yatky_5DiceForm = Nothing
        f = MyProject.Forms.Yatky_5DiceForm
        f.Show()
        f.Go()
        Raise(f, "OffMenu_Click")
    End Sub

    Private Function Field(ByVal name As String) As FieldInfo
        ' Reads private instance fields by name. If the name doesn't match, GetField returns
        ' Nothing and the later SetValue or GetValue fails.
        Return GetType(Yatky_5DiceForm).GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic)
    End Function

    Private Sub SetDice(ByVal dice As String)
        ' Mid is 1-based, so "33355" sets Dice1 to Dice3 to 3 and Dice4 and Dice5 to 5. The string
        ' must hold five digits.
        For i = 1 To 5
            Field("Dice" & i).SetValue(f, CInt(Mid(dice, i, 1)))
        Next
    End Sub

    ''' <summary>KEEP ALL on the dice given, then the category's button.</summary>
    Private Sub Turn(ByVal dice As String, ByVal category As String)
        ' The dice are set before KEEP ALL so that the keep and the scoring both act on the test's
        ' values instead of a roll.
        SetDice(dice)
        Raise(f, "btnKeep_Click")
        Raise(f, category)
    End Sub

    ''' <summary>Plays all fifteen categories in turn; Winner's greeting box is closed when it shows.</summary>
    Private Sub PlayGame(ByVal ann As String(), ByVal bob As String)
        ' A Windows Forms timer ticks through the message loop, and a modal box keeps that loop
        ' running. So the timer can close the winner's box while the click handler that showed it
        ' is still waiting.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each w In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                   w.Close()
                                   ' Disposing the timer stops further ticks once a modal form has
                                   ' been closed.
                                   t.Dispose()
                               Next
                           End Sub
        t.Start()
        ' ann needs fifteen entries, one per category, while bob is the same dice for every one of
        ' Bob's turns. Ann moves first in each round.
        For i = 0 To 14
            Turn(ann(i), Categories(i) & "_Click")
            Turn(bob, Categories(i) & "_Click")
        Next
        t.Dispose()
    End Sub

    <Fact>
    Public Sub TurnScoresIntoThePlayersCellsRanksAndPassesTheTurn()
        Raise(f, "btnRoll_Click")
        Raise(f, "NewGameMenu_Click")
        Raise(f, "btnRoll_Click")
        ' A roll made before New Game isn't carried over: after New Game, the first roll still
        ' reads as the first round.
        Assert.Equal("First round.", f.lblWinner.Text)
        SetDice("33355")
        Raise(f, "btnKeep_Click")
        Raise(f, "btn3_Click")
        ' Three 3s score 9, and that 9 shows in the threes cell, the upper subtotal, the total and
        ' the score.
        Assert.Equal({"9", "9", "9", "9"}, {f.lbl1_3.Text, f.lbl1_score1.Text, f.lbl1_total.Text, f.lblScore1.Text})
        Assert.Equal({"1", "2"}, {f.lblRank1.Text, f.lblRank2.Text})
        ' Once Ann has scored, Bob's label is enabled, Ann's is not, and Roll is open again for
        ' Bob.
        Assert.True(f.lblPlayer2.Enabled And Not f.lblPlayer1.Enabled And f.btnRoll.Enabled)
        Assert.Equal("Bob - ROLL DICE.", f.lblPlayersTurn.Text)
    End Sub

    <Fact>
    Public Sub StraightsScoreOnlyARunOfDice()
        ' 1, 3, 4 and 6 add up to 14 as 2 to 5 do; 1, 2, 2, 5 and 5 add up to 15 as 1 to 5 do.
        Turn("13466", "Button6_Click") : Turn("23455", "Button6_Click")
        Turn("12255", "Button7_Click") : Turn("15432", "Button7_Click")
        Assert.Equal({"0", "30", "0", "40"}, {f.lbl1_sstraight.Text, f.lbl2_sstraight.Text, f.lbl1_straight.Text, f.lbl2_straight.Text})
    End Sub

    <Fact>
    Public Sub GameEndAddsTheBonusRanksNamesTheWinnerPaysAndEntersTheHighScores()
        ' Ann: five of a kind in each number (105, so the 35 bonus), then 6,6,6,5,5 below (137).
        ' Bob: 1,1,2,2,3 throughout (9 above, 27 below).
        PlayGame({"11111", "22222", "33333", "44444", "55555", "66666", "66655", "66655", "66655",
                  "66655", "66655", "66655", "66655", "66655", "66655"}, "11223")
        ' Ann's 105 above reaches the bonus: 105 + 35 + 137 = 277.
        Assert.Equal({"105", "35", "137", "277"}, {f.lbl1_score1.Text, f.lbl1_bonus.Text, f.lbl1_score2.Text, f.lbl1_total.Text})
        ' Bob's 9 above earns no bonus, so his bonus cell stays empty: 9 + 27 = 36.
        Assert.Equal({"9", "", "27", "36"}, {f.lbl2_score1.Text, f.lbl2_bonus.Text, f.lbl2_score2.Text, f.lbl2_total.Text})
        Assert.Equal({"1", "2"}, {f.lblRank1.Text, f.lblRank2.Text})
        Assert.Equal("Ann is the winner!", f.lblWinner.Text)
        Assert.Equal("Game ends.", f.lblPlayersTurn.Text)
        ' Both players start at 1000. The 241 that Ann gains and Bob loses equals 277 minus 36.
        Assert.Equal({"1241", "759"}, {f.lblCash1.Text, f.lblCash2.Text})
        Assert.Equal({"Ann", "277", "Bob", "36"}, {MySettings.Default.Y5N1, MySettings.Default.Y5S1, MySettings.Default.Y5N2, MySettings.Default.Y5S2})
    End Sub

    <Fact>
    Public Sub EqualScoresShareFirstRankAndTheGameEndsTied()
        ' 66655 in every category scores 28 above (fives 10, sixes 18), which is short of a bonus,
        ' plus 137 below, giving 165 for each player.
        PlayGame(Enumerable.Repeat("66655", 15).ToArray(), "66655")
        Assert.Equal({"165", "165"}, {f.lblScore1.Text, f.lblScore2.Text})
        Assert.Equal({"1", "1"}, {f.lblRank1.Text, f.lblRank2.Text})
        Assert.Equal("Tied Game.", f.lblWinner.Text)
        ' On a tie, neither player's cash moves from 1000.
        Assert.Equal({"1000", "1000"}, {f.lblCash1.Text, f.lblCash2.Text})
    End Sub

    <Fact>
    Public Sub CashStakeIsSavedAndCheckedAgainWhenTheGameIsOpened()
        Raise(f, "HundredMenu_Click")
        Raise(f, "SaveMenu_Click")
        Open()
        ' The new form built by Open shows the stake that was saved, not the default.
        Assert.True(f.HundredMenu.Checked And Not f.ThousandMenu.Checked)
        Raise(f, "ThousandMenu_Click")
        Raise(f, "SaveMenu_Click")
        Open()
        Assert.True(f.ThousandMenu.Checked And Not f.HundredMenu.Checked)
    End Sub

    <Fact>
    Public Sub NewGameStartsAtZeroAndKeepAllKeepsEveryDieAndEnablesTheOpenCategories()
        PlayGame(Enumerable.Repeat("66655", 15).ToArray(), "11223")
        Raise(f, "NewGameMenu_Click")
        Assert.Equal({"", "", ""}, {f.lbl1_6.Text, f.lbl1_total.Text, f.lblScore1.Text})
        Assert.Equal("Ann - ROLL DICE.", f.lblPlayersTurn.Text)
        Raise(f, "btnRoll_Click")
        ' The dice are read through reflection before the keep, so the comparison after it shows
        ' that KEEP ALL changed no die.
        Dim rolled = Enumerable.Range(1, 5).Select(Function(i) Field("Dice" & i).GetValue(f)).ToArray()
        Raise(f, "btnKeep_Click")
        Assert.Equal(rolled, Enumerable.Range(1, 5).Select(Function(i) Field("Dice" & i).GetValue(f)).ToArray())
        Dim boxes = {f.chkKeep1, f.chkKeep2, f.chkKeep3, f.chkKeep4, f.chkKeep5}
        ' After KEEP ALL, every keep box is checked and locked and Roll is closed; in a new game
        ' all fifteen categories are open.
        Assert.True(boxes.All(Function(b) b.Checked And Not b.Enabled) And Not f.btnRoll.Enabled)
        Assert.True({f.btn1, f.btn2, f.btn3, f.btn4, f.btn5, f.btn6, f.Button1, f.Button2, f.Button3, f.Button4,
                     f.Button5, f.Button6, f.Button7, f.Button8, f.Button9}.All(Function(b) b.Enabled))
        SetDice("66655")
        Raise(f, "btn6_Click")
        ' Three 6s score 18 in the sixes row.
        Assert.Equal({"18", "18"}, {f.lbl1_score1.Text, f.lbl1_total.Text})
        Turn("11223", "btn1_Click")
        Raise(f, "btnRoll_Click")
        Raise(f, "btnKeep_Click")
        ' On Ann's next turn, ones are still open for her but sixes, which she has used, are
        ' closed; Bob's ones don't affect her buttons.
        Assert.True(f.btn1.Enabled And Not f.btn6.Enabled)
    End Sub

End Class

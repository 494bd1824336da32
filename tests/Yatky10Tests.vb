Imports System.Reflection
Imports ValvoRo.My

''' <summary>
''' Yatky with ten dice, played through the form's own handlers by Ann and Bob. The dice are set by
''' the test as ten digits: black dice 1 to 5, then red dice 6 to 10 (black die k pairs with red k+5).
''' </summary>
Public Class Yatky10Tests
    Implements IDisposable

    ''' <summary>
    ''' The fifteen score rows, in the order PlayGame fills them; with Ann and Bob each scoring
    ''' every row once, the last click ends the game.
    ''' </summary>
    Private Shared ReadOnly Rows As String() = {"btn1", "btn2", "btn3", "btn4", "btn5", "btn6",
        "Button1", "Button2", "Button3", "Button4", "Button5", "Button6", "Button7", "Button8", "Button9"}
    Private f As Yatky_10DiceForm

    ''' <summary>
    ''' Runs before each test: it clears saved settings and drops the old default form so that
    ''' Main_Form's Button5 opens a new one. It then turns sound off and starts a two-player game
    ''' for Ann and Bob.
    ''' </summary>
    Public Sub New()
        FreshSettings()
        MyProject.Forms.Yatky_10DiceForm = Nothing
        Raise(MyProject.Forms.Main_Form, "Button5_Click")
        f = MyProject.Forms.Yatky_10DiceForm
        Raise(f, "OffMenu_Click")
        Raise(f, "TwoMenu_Click")
        f.txtName1.Text = "Ann"
        f.txtName2.Text = "Bob"
        Raise(f, "NewGameMenu_Click")
    End Sub

    ''' <summary>
    ''' Drops the default forms the test may have opened, so the next constructor starts from new
    ''' instances.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        MyProject.Forms.Yatky_10DiceForm = Nothing
        MyProject.Forms.Main_Form = Nothing
        MyProject.Forms.Yatky_Form = Nothing
    End Sub

    ''' <summary>
    ''' The dice and Sound are private fields, reached by name through reflection.
    ''' </summary>
    Private Function Field(ByVal name As String) As FieldInfo
        Return GetType(Yatky_10DiceForm).GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic)
    End Function

    ''' <summary>
    ''' Digit i becomes die i, so the text needs ten digits; for example, 4424143244 gives black
    ''' 4,4,2,4,1 and red 4,3,2,4,4.
    ''' </summary>
    Private Sub SetDice(ByVal dice As String)
        For i = 1 To 10
            Field("Dice" & i).SetValue(f, CInt(Mid(dice, i, 1)))
        Next
    End Sub

    ''' <summary>KEEP ALL on the dice given, then the row's button.</summary>
    Private Sub Turn(ByVal dice As String, ByVal row As String)
        ' The dice must be set before KEEP ALL, which takes them as they stand; the row click then
        ' scores them and passes the turn.
        SetDice(dice)
        Raise(f, "btnKeep_Click")
        Raise(f, row & "_Click")
    End Sub

    ''' <summary>Plays all fifteen rows in turn; Winner's greeting box is closed when it shows.</summary>
    Private Sub PlayGame(ByVal ann As String, ByVal bob As String)
        ' A WinForms timer still ticks while a modal dialog runs its message loop, so every 100 ms
        ' it closes any modal form and lets the final turn's dialog return.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each w In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                   w.Close()
                               Next
                           End Sub
        t.Start()
        For Each row In Rows
            Turn(ann, row)
            Turn(bob, row)
        Next
        ' Stopped here so it cannot close dialogs in later tests.
        t.Dispose()
    End Sub

    <Fact>
    Public Sub UpperRowScoresEveryMatchedPairOfTheFaceRanksAndPassesTheTurn()
        ' Fours matched at pairs 1 and 4; the other fours have no partner showing 4.
        Raise(f, "btnRoll_Click")
        ' A new game between the two rolls resets the turn, so the second roll counts as the first
        ' round again.
        Raise(f, "NewGameMenu_Click")
        Raise(f, "btnRoll_Click")
        Assert.Equal("First round.", f.lblWinner.Text)
        ' Pairs are (4,4), (4,3), (2,2), (4,4) and (1,4), so only pairs 1 and 4 match on 4.
        SetDice("4424143244")
        Raise(f, "btnKeep_Click")
        Assert.True(f.btn4.Enabled And f.Button1.Enabled And Not f.btnRoll.Enabled)
        Raise(f, "btn4_Click")
        ' 16 is the four dice of 4 from the two matched pairs, shown in the row, the row score and
        ' the total.
        Assert.Equal({"16", "16", "16"}, {f.lbl1_4.Text, f.lbl1_score1.Text, f.lblScore1.Text})
        Assert.Equal({"1", "2"}, {f.lblRank1.Text, f.lblRank2.Text})
        Assert.True(f.lblPlayer2.Enabled And Not f.lblPlayer1.Enabled And f.btnRoll.Enabled)
        Assert.Equal("Bob - ROLL DICE.", f.lblPlayersTurn.Text)
    End Sub

    <Fact>
    Public Sub PairsRowTurnScoresAllTenDice()
        Raise(f, "btnRoll_Click")
        ' Pairs 1 to 3 match on 4, pair 5 on 1 and pair 4 not at all, yet the row takes all ten
        ' dice: 4+4+4+2+1+4+4+4+3+1 = 31.
        Turn("4442144431", "Button1")
        Assert.Equal({"31", "31", "31"}, {f.lbl1_1pair.Text, f.lbl1_score2.Text, f.lblScore1.Text})
        Assert.True(f.lblPlayer2.Enabled)
    End Sub

    <Fact>
    Public Sub PairsAndKindCountOnlyMatchedPairsOfOneFace()
        ' Ann: pairs 4,4,4,-,1 (four pairs, three of one face). Bob: five pairs of five faces, then
        ' no die matching its partner.
        Turn("4442144431", "Button3") : Turn("1234512345", "Button3")
        Turn("4442144431", "Button4") : Turn("1234512345", "Button4")
        Turn("4442144431", "Button6") : Turn("1234512345", "Button5")
        Turn("4442144431", "Button7") : Turn("1234523451", "Button1")
        ' Ann's 31 is the sum of her ten dice; she gets it in the rows behind Button3 and Button6,
        ' and 0 in those behind Button4 and Button7.
        Assert.Equal({"31", "0", "31", "0"}, {f.lbl1_3kind.Text, f.lbl1_4kind.Text, f.lbl1_sstraight.Text, f.lbl1_straight.Text})
        ' Bob's 30 is 1 to 5 twice. His last hand, 1234523451, pairs 1 with 2, 2 with 3 and so on,
        ' so no pair matches and the pair row gives 0.
        Assert.Equal({"30", "30", "0", "0"}, {f.lbl2_3kind.Text, f.lbl2_4kind.Text, f.lbl2_house.Text, f.lbl2_1pair.Text})
    End Sub

    <Fact>
    Public Sub YatkyNeedsEachColourAllAlikeAndScoresPairsRowsAndTheYatkyRow()
        SetDice("3333355555")
        ' Yatky runs directly on the dice set here; no KEEP ALL is clicked in this test.
        f.Yatky()
        ' Ann's four-of-a-kind row: five 3s and five 5s sum to 40.
        Raise(f, "Button4_Click")
        SetDice("3333355555")
        f.Yatky()
        ' Bob: each colour is all alike, so the YATKY row gives 100.
        Raise(f, "Button9_Click")
        ' Ann again: one red 6 breaks the red set, so her YATKY row gives 0.
        SetDice("3333355556")
        f.Yatky()
        Raise(f, "Button9_Click")
        Assert.Equal({"40", "100", "0"}, {f.lbl1_4kind.Text, f.lbl2_yatky.Text, f.lbl1_yatky.Text})
    End Sub

    <Fact>
    Public Sub MenusSetPlayersSoundAndStake()
        Raise(f, "ThreeMenu_Click")
        Assert.True(f.ThreeMenu.Checked And Not f.TwoMenu.Checked)
        Assert.True(f.lblPlayer3.Visible And f.lblScore3.Visible And Not f.lblPlayer4.Visible)
        Raise(f, "OnMenu_Click")
        Assert.Equal(1, Field("Sound").GetValue(f))
        Raise(f, "OffMenu_Click")
        Assert.Equal(0, Field("Sound").GetValue(f))
        Assert.True(f.OffMenu.Checked And Not f.OnMenu.Checked)
        Raise(f, "HundredMenu_Click")
        Assert.True(f.HundredMenu.Checked And Not f.ThousandMenu.Checked)
        ' The stake sets each shown player's cash to it.
        Assert.Equal({"100", "100", "100"}, {f.lblCash1.Text, f.lblCash2.Text, f.lblCash3.Text})
        Raise(f, "ThousandMenu_Click")
        Assert.True(f.ThousandMenu.Checked And Not f.HundredMenu.Checked)
        Assert.Equal({"1000", "1000", "1000"}, {f.lblCash1.Text, f.lblCash2.Text, f.lblCash3.Text})
    End Sub

    <Fact>
    Public Sub DieClickChecksItsKeepBox()
        Raise(f, "imgDice3_Click")
        Assert.Equal({False, False, True, False, False}, {f.chkKeep1.Checked, f.chkKeep2.Checked,
            f.chkKeep3.Checked, f.chkKeep4.Checked, f.chkKeep5.Checked})
    End Sub

    <Fact>
    Public Sub GameEndRanksNamesTheWinnerPaysAndEntersTheHighScores()
        ' Ann: all ten dice 1 (10 in One and in the eight rows scored "All", 90). Bob: only Chance, 35.
        PlayGame("1111111111", "1234523456")
        Assert.Equal({"90", "35"}, {f.lbl1_total.Text, f.lbl2_total.Text})
        Assert.Equal({"1", "2"}, {f.lblRank1.Text, f.lblRank2.Text})
        Assert.Equal("Ann is the winner!", f.lblWinner.Text)
        Assert.Equal("Game ends.", f.lblPlayersTurn.Text)
        ' The 55-point gap, 90 - 35, moves from Bob's 1000 to Ann's, giving 1055 and 945.
        Assert.Equal({"55", "1055", "-55", "945"}, {f.lblW1.Text, f.lblCash1.Text, f.lblW2.Text, f.lblCash2.Text})
        With f.DataGridView1
            Assert.Equal({"Ann", "90", "Bob", "35"}, {CStr(.Rows(0).Cells(0).Value), CStr(.Rows(0).Cells(1).Value),
                CStr(.Rows(1).Cells(0).Value), CStr(.Rows(1).Cells(1).Value)})
        End With
    End Sub

    <Fact>
    Public Sub EqualScoresShareFirstRankAndTheGameEndsTied()
        ' Both hands give 35, so both ranks are 1 and no cash moves.
        PlayGame("1234523456", "1234523456")
        Assert.Equal({"1", "1"}, {f.lblRank1.Text, f.lblRank2.Text})
        Assert.Equal("Tied Game.", f.lblWinner.Text)
        Assert.Equal({"1000", "1000"}, {f.lblCash1.Text, f.lblCash2.Text})
    End Sub

    <Fact>
    Public Sub HighScoreResetClearsTheTenDiceTableOnly()
        MySettings.Default.Y10N1 = "Ann"
        MySettings.Default.Y5N1 = "Cy"
        MyProject.Forms.Dialog1 = Nothing ' Shown is raised only at a dialog's first showing.
        ' Clicks OK as soon as the confirmation shows, so the reset goes ahead without a user; the
        ' handler is removed afterwards so it does not fire on a later showing.
        Dim ok As EventHandler = Sub() MyProject.Forms.Dialog1.OK_Button.PerformClick()
        AddHandler MyProject.Forms.Dialog1.Shown, ok
        Raise(f, "btnReset_Click")
        RemoveHandler MyProject.Forms.Dialog1.Shown, ok
        Assert.Equal({"", "Cy"}, {MySettings.Default.Y10N1, MySettings.Default.Y5N1})
    End Sub

    <Fact>
    Public Sub CashStakeIsSavedAndCheckedAgainWhenTheGameIsOpened()
        Raise(f, "HundredMenu_Click")
        Raise(f, "SaveMenu_Click")
        ' Dropping the form and reopening it through Main_Form makes the new instance read the
        ' saved stake.
        MyProject.Forms.Yatky_10DiceForm = Nothing
        Raise(MyProject.Forms.Main_Form, "Button5_Click")
        f = MyProject.Forms.Yatky_10DiceForm
        Assert.True(f.HundredMenu.Checked And Not f.ThousandMenu.Checked)
    End Sub

End Class

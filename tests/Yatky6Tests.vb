Imports System.Reflection

''' <summary>
''' Yatky, 6 dice: a turn, the discard, the end of a two-player game, the high-score RESET and the
''' stake a saved game keeps. The roll is random, so each test sets the dice after rolling.
''' </summary>
Public Class Yatky6Tests

    ''' <summary>Opens the game as Main_Form does, sound off, with the players named.</summary>
    Private Shared Function Start(ParamArray names() As String) As Yatky_6DiceForm
        FreshSettings()
        Dim f = ValvoRo.My.MyProject.Forms.Yatky_6DiceForm
        f.Show()
        f.Go()
        Raise(f, "OffMenu_Click")
        ' One name selects the one-player menu and any more the two-player menu. Only the first
        ' two names are used.
        Raise(f, If(names.Length = 1, "OneMenu_Click", "TwoMenu_Click"))
        f.txtName1.Text = names(0)
        If names.Length > 1 Then f.txtName2.Text = names(1)
        Return f
    End Function

    ''' <summary>Rolls, then puts the dice the test wants in place of the random ones.</summary>
    Private Shared Sub Roll(f As Yatky_6DiceForm, ParamArray dice() As Integer)
        Raise(f, "btnRoll_Click")
        For i = 1 To 6
            ' dice must hold at least six values; each one replaces the rolled die with the same
            ' number.
            GetType(Yatky_6DiceForm).GetField("Dice" & i, BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(f, dice(i - 1))
        Next
        ' Joker is zeroed on every roll as well, so its value is the same in each test.
        GetType(Yatky_6DiceForm).GetField("Joker", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(f, 0)
    End Sub

    ''' <summary>Presses OK on Dialog1 and on the greeting box while the test waits on them.</summary>
    Private Shared Function AnswerOK() As Timer
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               ' Each tick clicks the AcceptButton of the first modal form found,
                               ' so every box shown must have one. Exit For leaves after one
                               ' click, and a second box is answered on a later tick.
                               For Each w As Form In Application.OpenForms
                                   If w.Modal Then CType(w.AcceptButton, Button).PerformClick() : Exit For
                               Next
                           End Sub
        t.Start()
        ' The caller stops the returned timer after the call that shows the boxes has returned.
        Return t
    End Function

    Public Sub New()
        ' Clearing the default instance for each test makes Start build a new form every time.
        ValvoRo.My.MyProject.Forms.Yatky_6DiceForm = Nothing
    End Sub

    <Fact>
    Public Sub ATurnScoresIntoThePlayersCellsAndPassesTheTurn()
        Dim f = Start("Ann", "Bob")
        Raise(f, "btnRoll_Click")
        Raise(f, "NewGameMenu_Click")
        Roll(f, 4, 4, 4, 4, 4, 4)
        Assert.Equal("First turn.", f.lblWinner.Text)
        Raise(f, "btnKeep_Click")
        ' With six equal dice, KEEP ALL goes straight to scoring with no discard asked, and fours
        ' is open.
        Assert.True(f.btn4.Enabled)
        Raise(f, "btn4_Click")
        ' Six 4s score 24 in every cell, while Bob's fours cell stays empty.
        Assert.Equal({"24", "24", "24", "24"}, {f.lbl1_4.Text, f.lbl1_score1.Text, f.lbl1_total.Text, f.lblScore1.Text})
        Assert.Equal("", f.lbl2_4.Text)
        Assert.True(f.lblPlayer2.Enabled)
        Assert.False(f.lblPlayer1.Enabled)
        Assert.Equal("Bob - ROLL DICE.", f.lblPlayersTurn.Text)
        Assert.Equal({"1", "2"}, {f.lblRank1.Text, f.lblRank2.Text})
    End Sub

    <Fact>
    Public Sub ClickingADieAfterAKeepWithUnequalDiceDiscardsItAndOpensTheScoring()
        Dim f = Start("Ann", "Bob")
        Roll(f, 3, 3, 3, 2, 2, 5)
        Raise(f, "btnKeep_Click")
        Assert.Equal("Discard one die.", f.lblPlayersTurn.Text)
        ' Control.OnClick is protected, so it is invoked through reflection to raise the die
        ' image's Click as a user's click would.
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f.imgDice6, {EventArgs.Empty})
        Assert.False(f.imgDice1.Enabled Or f.imgDice6.Enabled Or f.btnKeep.Enabled)
        Assert.Equal("Enter your points.", f.lblPlayersTurn.Text)
        Assert.True(f.Button8.Enabled)
        Raise(f, "Button8_Click")
        ' Chance adds the five dice that remain, 3+3+3+2+2 = 13, leaving out the discarded 5.
        Assert.Equal("13", f.lbl1_chance.Text)
    End Sub

    <Fact>
    Public Sub StraightsAfterTheDiscardScoreOnlyARunOfDice()
        Dim f = Start("Ann", "Bob")
        Dim turn = Sub(dice As Integer(), category As String)
                       Roll(f, dice)
                       Raise(f, "btnKeep_Click")
                       GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f.imgDice6, {EventArgs.Empty})
                       Raise(f, category)
                   End Sub
        ' The sixth die is discarded. 1, 3, 4 and 6 add up to 14 as 2 to 5 do; 1, 1, 3, 5 and 5 add up to 15 as 1 to 5 do.
        turn({1, 3, 4, 6, 6, 2}, "Button6_Click") : turn({1, 1, 3, 5, 5, 2}, "Button7_Click")
        ' Turns alternate Ann, Bob, Ann, Bob. Ann's 2 to 6 scores 40 as a straight, and Bob's 2,
        ' 3, 4, 5, 5 scores 30 as a small straight.
        turn({2, 3, 4, 5, 6, 6}, "Button7_Click") : turn({2, 3, 4, 5, 5, 1}, "Button6_Click")
        Assert.Equal({"0", "0", "40", "30"}, {f.lbl1_sstraight.Text, f.lbl2_straight.Text, f.lbl1_straight.Text, f.lbl2_sstraight.Text})
    End Sub

    <Fact>
    Public Sub TheUpperSectionReaching63AddsTheBonus()
        Dim f = Start("Ann")
        ' With one player every turn is Ann's: 24, 30 and 36 make 90, which is at least 63, so the
        ' 35 bonus brings the total to 125.
        For Each face In {4, 5, 6}
            Roll(f, face, face, face, face, face, face)
            Raise(f, "btnKeep_Click")
            Raise(f, "btn" & face & "_Click")
        Next
        Assert.Equal({"90", "35", "125"}, {f.lbl1_score1.Text, f.lbl1_bonus.Text, f.lbl1_total.Text})
    End Sub

    <Fact>
    Public Sub TheEndOfATwoPlayerGameRanksThePlayersAndNamesTheHigherScoreTheWinner()
        Dim f = Start("Ann", "Bob")
        Dim t = AnswerOK()
        For Each category In {"btn1", "btn2", "btn3", "btn4", "btn5", "btn6", "Button1", "Button2", "Button3",
                              "Button4", "Button5", "Button6", "Button7", "Button8", "Button9"}
            ' In each category Ann rolls six 1s and Bob then rolls six 6s.
            For Each face In {1, 6}
                Roll(f, face, face, face, face, face, face)
                Raise(f, "btnKeep_Click")
                Raise(f, category & "_Click")
            Next
        Next
        t.Stop()
        Assert.Equal({"30", "180"}, {f.lbl1_total.Text, f.lbl2_total.Text})
        Assert.Equal({"2", "1"}, {f.lblRank1.Text, f.lblRank2.Text})
        Assert.Equal("Bob is the winner!", f.lblWinner.Text)
        ' Both players start from 1000. The 150 that Ann loses and Bob gains equals 180 minus 30.
        Assert.Equal({"850", "1150"}, {f.lblCash1.Text, f.lblCash2.Text})
        ' Bob's 180 is entered as the first row of the high-score grid.
        Assert.Equal({"Bob", "180"}, {f.DataGridView1.Rows(0).Cells(0).Value, f.DataGridView1.Rows(0).Cells(1).Value})
        Assert.Equal("Game ends.", f.lblPlayersTurn.Text)
    End Sub

    <Fact>
    Public Sub ResetClearsTheSixDiceHighScoresOnly()
        Dim f = Start("Ann", "Bob")
        ' Both the five-dice and the six-dice high scores are filled in, in the settings and on
        ' Yatky_Form, so the test can tell which set RESET clears.
        ValvoRo.My.MySettings.Default.Y5N1 = "Five"
        ValvoRo.My.MySettings.Default.Y6N1 = "Six"
        ValvoRo.My.MyProject.Forms.Yatky_Form.Y5S1.Text = "50"
        ValvoRo.My.MyProject.Forms.Yatky_Form.Y6S1.Text = "60"
        ' The timer answers the OK boxes that RESET shows while its handler waits.
        Dim t = AnswerOK()
        Raise(f, "btnReset_Click")
        t.Stop()
        Assert.Equal({"", ""}, {ValvoRo.My.MySettings.Default.Y6N1, ValvoRo.My.MyProject.Forms.Yatky_Form.Y6S1.Text})
        Assert.Equal({"Five", "50"}, {ValvoRo.My.MySettings.Default.Y5N1, ValvoRo.My.MyProject.Forms.Yatky_Form.Y5S1.Text})
    End Sub

    <Fact>
    Public Sub ASavedGameComesBackWithTheStakeChosen()
        Dim f = Start("Ann", "Bob")
        Raise(f, "HundredMenu_Click")
        Raise(f, "SaveMenu_Click")
        ' Closing the default instance disposes it, so the next access builds a new form. That
        ' form's Go then has to read the stake back from the saved game.
        f.Close()
        f = ValvoRo.My.MyProject.Forms.Yatky_6DiceForm
        f.Go()
        Assert.True(f.HundredMenu.Checked)
        Assert.False(f.ThousandMenu.Checked)
    End Sub

End Class

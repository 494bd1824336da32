Imports System.Reflection
Imports ValvoRo.My

''' <summary>
''' Yatky with twelve dice, played through the form's own handlers by Ann and Bob. The dice are set
''' by the test as twelve digits: white dice 1 to 6, then red dice 7 to 12 (white die k pairs with
''' red k+6).
''' </summary>
Public Class Yatky12Tests
    Implements IDisposable

    ''' <summary>
    ''' Fifteen rows, in the order PlayGame fills them; each player scores each row once, so the
    ''' last click ends the game.
    ''' </summary>
    Private Shared ReadOnly Rows As String() = {"btn1", "btn2", "btn3", "btn4", "btn5", "btn6",
        "Button1", "Button2", "Button3", "Button4", "Button5", "Button6", "Button7", "Button8", "Button9"}
    Private f As Yatky_12DiceForm

    ''' <summary>
    ''' Same setup as the ten-dice tests, but opened through Main_Form's Button6.
    ''' </summary>
    Public Sub New()
        FreshSettings()
        MyProject.Forms.Yatky_12DiceForm = Nothing
        Raise(MyProject.Forms.Main_Form, "Button6_Click")
        f = MyProject.Forms.Yatky_12DiceForm
        Raise(f, "OffMenu_Click")
        Raise(f, "TwoMenu_Click")
        f.txtName1.Text = "Ann"
        f.txtName2.Text = "Bob"
        Raise(f, "NewGameMenu_Click")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        MyProject.Forms.Yatky_12DiceForm = Nothing
        MyProject.Forms.Main_Form = Nothing
        MyProject.Forms.Yatky_Form = Nothing
    End Sub

    Private Function Field(ByVal name As String) As FieldInfo
        Return GetType(Yatky_12DiceForm).GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic)
    End Function

    ''' <summary>
    ''' Reads the twelve dice back as digits, white first and then red; a discarded pair reads 0.
    ''' </summary>
    Private Function Dice() As String
        Dim s As String = ""
        For i = 1 To 12
            s &= Field("Dice" & i).GetValue(f)
        Next
        Return s
    End Function

    Private Sub SetDice(ByVal dice As String)
        For i = 1 To 12
            Field("Dice" & i).SetValue(f, CInt(Mid(dice, i, 1)))
        Next
    End Sub

    ''' <summary>KEEP ALL on the dice given, the white die that discards its pair, then the row's button.</summary>
    Private Sub Turn(ByVal dice As String, ByVal discard As Integer, ByVal row As String)
        ' Order matters: dice set, KEEP ALL, then the white die click discards that pair, and only
        ' then are the row buttons live.
        SetDice(dice)
        Raise(f, "btnKeep_Click")
        Raise(f, "imgDice" & discard & "_Click")
        Raise(f, row & "_Click")
    End Sub

    ''' <summary>Plays all fifteen rows in turn, discarding pair 6; Winner's greeting box is closed when it shows.</summary>
    Private Sub PlayGame(ByVal ann As String, ByVal bob As String)
        ' Closes the modal greeting every 100 ms; a WinForms timer keeps ticking inside the
        ' dialog's message loop.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each w In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                   w.Close()
                               Next
                           End Sub
        t.Start()
        For Each row In Rows
            Turn(ann, 6, row)
            Turn(bob, 6, row)
        Next
        t.Dispose()
    End Sub

    <Fact>
    Public Sub RollChangesOnlyTheDiceNotKeptAndTheFifthRollKeepsAll()
        Raise(f, "btnRoll_Click")
        Raise(f, "NewGameMenu_Click")
        Raise(f, "btnRoll_Click")
        ' All zeros, so any die the roll changes shows a nonzero face.
        SetDice("000000000000")
        ' Keep boxes 2 and 5 hold white dice 2 and 5 and their red partners, dice 8 and 11.
        f.chkKeep2.Checked = True
        f.chkKeep5.Checked = True
        Raise(f, "btnRoll_Click")
        Dim d As String = Dice()
        ' Zero-based positions 1, 4, 7 and 10 are dice 2, 5, 8 and 11; the kept ones stay 0.
        Assert.Equal("0000", d(1) & d(4) & d(7) & d(10))
        ' Removing from the highest position down keeps the lower positions in place; every other
        ' die must have been rolled.
        Assert.DoesNotContain("0", d.Remove(10, 1).Remove(7, 1).Remove(4, 1).Remove(1, 1))
        ' Kept boxes lock after the roll, while the others stay free.
        Assert.True(f.chkKeep1.Enabled And Not f.chkKeep2.Enabled And Not f.chkKeep5.Enabled And f.chkKeep6.Enabled)
        Assert.Equal("Second round.", f.lblWinner.Text)
        ' Rolls three, four and five. After the fifth, every box is checked, rolling stops and the
        ' white dice wait for the discard.
        Raise(f, "btnRoll_Click")
        Raise(f, "btnRoll_Click")
        Raise(f, "btnRoll_Click")
        Assert.True(f.chkKeep1.Checked And f.chkKeep6.Checked And Not f.btnRoll.Enabled And f.imgDice1.Enabled)
        Assert.Equal({"Discard one pair.", "Click on the white die."}, {f.lblPlayersTurn.Text, f.lblWinner.Text})
    End Sub

    <Fact>
    Public Sub ClickedWhiteDieDiscardsItsPairAndScoringStarts()
        ' Pairs 1 to 4 match; pair 5 (5 and 6) is discarded, so Chance adds the other ten dice.
        Raise(f, "btnRoll_Click")
        ' Pairs 5 (5,6) and 6 (6,5) do not match.
        SetDice("123456123465")
        Raise(f, "btnKeep_Click")
        Assert.True(f.imgDice5.Enabled And Not f.Button8.Enabled)
        Raise(f, "imgDice5_Click")
        ' Pair 5, white die 5 and red die 11, now reads 0.
        Assert.Equal("123406123405", Dice())
        Assert.False(f.imgDice1.Enabled Or f.imgDice5.Enabled Or f.imgDice6.Enabled Or f.btnKeep.Enabled)
        Assert.True(f.Button8.Enabled And f.btn1.Enabled)
        Assert.Equal("Enter your points.", f.lblPlayersTurn.Text)
        Raise(f, "Button8_Click")
        ' Chance adds the ten dice left: 1+2+3+4+6 + 1+2+3+4+5 = 31.
        Assert.Equal({"31", "31", "1", "2"}, {f.lbl1_chance.Text, f.lblScore1.Text, f.lblRank1.Text, f.lblRank2.Text})
        Assert.Equal("Bob - ROLL DICE.", f.lblPlayersTurn.Text)
    End Sub

    <Fact>
    Public Sub KindNeedsThatManyMatchedPairsOfOneFace()
        ' Ann: three pairs of 4 for 3 of kind, then four pairs of 4; Bob: two pairs of 4, then three.
        Turn("444123444321", 4, "Button6") : Turn("443123444321", 4, "Button6")
        ' Ann's second hand discards pair 5 and keeps four pairs of 4 and a pair of 3s, for 38.
        ' Bob's three pairs of 4 fall short of this row and score 0.
        Turn("444423444453", 5, "Button7") : Turn("444123444321", 4, "Button7")
        Assert.Equal({"32", "38"}, {f.lbl1_sstraight.Text, f.lbl1_straight.Text})
        Assert.Equal({"0", "0"}, {f.lbl2_sstraight.Text, f.lbl2_straight.Text})
    End Sub

    <Fact>
    Public Sub YatkyScores200ForSixAlike100ForFiveAlikeInEachColour()
        Raise(f, "ThreeMenu_Click")
        ' Yatky runs on the full twelve dice before KEEP ALL and the discard of pair 1; each of
        ' the three players takes one hand.
        For Each hand In {"333333555555", "333334555556", "333333555556"}
            SetDice(hand)
            f.Yatky()
            Raise(f, "btnKeep_Click")
            Raise(f, "imgDice1_Click")
            Raise(f, "Button9_Click")
        Next
        Assert.Equal({"200", "100", "0"}, {f.lbl1_yatky.Text, f.lbl2_yatky.Text, f.lbl3_yatky.Text})
    End Sub

    <Fact>
    Public Sub GameEndRanksNamesTheWinnerPaysAndEntersTheHighScores()
        ' Ann: five pairs of 6 after the discard (60 in Six and in every row scored "All" but YATKY).
        ' Bob: no pair, so only Chance, 35.
        PlayGame("666666666665", "123456234561")
        ' Ann: pairs 1 to 5 are 6s and pair 6 is discarded, so each row gives 60 and nine rows
        ' make 540. Bob: 1+2+3+4+5 + 2+3+4+5+6 = 35 in Chance.
        Assert.Equal({"540", "35"}, {f.lbl1_total.Text, f.lbl2_total.Text})
        Assert.Equal({"1", "2"}, {f.lblRank1.Text, f.lblRank2.Text})
        Assert.Equal("Ann is the winner!", f.lblWinner.Text)
        Assert.Equal("Game ends.", f.lblPlayersTurn.Text)
        ' The 505-point gap, 540 - 35, moves from Bob's 1000 to Ann's.
        Assert.Equal({"505", "1505", "-505", "495"}, {f.lblW1.Text, f.lblCash1.Text, f.lblW2.Text, f.lblCash2.Text})
        With f.DataGridView1
            Assert.Equal({"Ann", "540", "Bob", "35"}, {CStr(.Rows(0).Cells(0).Value), CStr(.Rows(0).Cells(1).Value),
                CStr(.Rows(1).Cells(0).Value), CStr(.Rows(1).Cells(1).Value)})
        End With
    End Sub

    <Fact>
    Public Sub EqualScoresShareFirstRankAndTheGameEndsTied()
        ' Both score 35, so the ranks tie at 1 and the cash stays at 1000.
        PlayGame("123456234561", "123456234561")
        Assert.Equal({"1", "1"}, {f.lblRank1.Text, f.lblRank2.Text})
        Assert.Equal("Tied Game.", f.lblWinner.Text)
        Assert.Equal({"1000", "1000"}, {f.lblCash1.Text, f.lblCash2.Text})
    End Sub

    <Fact>
    Public Sub NextTurnLocksAllSixKeepBoxesUntilItsRoll()
        Raise(f, "btnRoll_Click")
        ' After a full turn for Ann, Bob's keep boxes must all stay locked until his first roll.
        Turn("123456123456", 1, "btn1")
        Assert.Equal({False, False, False, False, False, False}, {f.chkKeep1.Enabled, f.chkKeep2.Enabled,
            f.chkKeep3.Enabled, f.chkKeep4.Enabled, f.chkKeep5.Enabled, f.chkKeep6.Enabled})
    End Sub

    <Fact>
    Public Sub HighScoreResetClearsTheTwelveDiceTableOnly()
        MySettings.Default.Y12N1 = "Ann"
        MySettings.Default.Y5N1 = "Cy"
        MyProject.Forms.Dialog1 = Nothing ' Shown is raised only at a dialog's first showing.
        ' Clicks OK when the confirmation shows, then is removed so it does not fire on later
        ' showings.
        Dim ok As EventHandler = Sub() MyProject.Forms.Dialog1.OK_Button.PerformClick()
        AddHandler MyProject.Forms.Dialog1.Shown, ok
        Raise(f, "btnReset_Click")
        RemoveHandler MyProject.Forms.Dialog1.Shown, ok
        Assert.Equal({"", "Cy"}, {MySettings.Default.Y12N1, MySettings.Default.Y5N1})
    End Sub

    <Fact>
    Public Sub CashStakeIsSavedAndCheckedAgainWhenTheGameIsOpened()
        Raise(f, "HundredMenu_Click")
        Raise(f, "SaveMenu_Click")
        ' Reopened through Main_Form, the new form must show the saved stake checked.
        MyProject.Forms.Yatky_12DiceForm = Nothing
        Raise(MyProject.Forms.Main_Form, "Button6_Click")
        f = MyProject.Forms.Yatky_12DiceForm
        Assert.True(f.HundredMenu.Checked And Not f.ThousandMenu.Checked)
    End Sub

End Class

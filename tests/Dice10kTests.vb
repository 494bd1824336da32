Imports System.Reflection
Imports System.Text.RegularExpressions
Imports ValvoRo.My

''' <summary>
''' Dice 10K with five and with six dice, played through each form's own handlers by Ann and Bob.
''' Where the roll would decide the dice, the test sets them (one digit per die, die 1 first, "-"
''' for a kept die) and scores them with the form's CheckForDuplicates, as the roll does.
''' </summary>
Public Class Dice10kTests
    Implements IDisposable

    Private game As String
    Private f As Object

    Public Sub Dispose() Implements IDisposable.Dispose
        MyProject.Forms.Dice10k_5DiceForm = Nothing
        MyProject.Forms.Dice10k_6DiceForm = Nothing
    End Sub

    ''' <summary>A new default instance of the game, the one Main_Form opens, shown.</summary>
    Private Function Shown(ByVal name As String) As Form
        Dim instance = MyProject.Forms.GetType().GetProperty(name)
        instance.SetValue(MyProject.Forms, Nothing)
        Shown = instance.GetValue(MyProject.Forms)
        Shown.Show()
    End Function

    ''' <summary>Opens the game as Main_Form does, with the sound off.</summary>
    Private Sub Open()
        f = Shown(game)
        f.Go()
        Raise(f, "OffMenu_Click")
    End Sub

    ''' <summary>Fresh settings, then a new game for Ann and Bob.</summary>
    Private Sub Start(ByVal name As String)
        game = name
        FreshSettings()
        Open()
        Raise(f, "TwoMenu_Click")
        Ctl("txtName1").Text = "Ann"
        Ctl("txtName2").Text = "Bob"
        Raise(f, "NewGameMenu_Click")
    End Sub

    Private Function Ctl(ByVal name As String) As Control
        Return f.Controls.Find(name, True)(0)
    End Function

    Private Function Txt(ByVal ParamArray names As String()) As String()
        Return names.Select(Function(n) Ctl(n).Text).ToArray()
    End Function

    Private Function Menu(ByVal name As String) As ToolStripMenuItem
        Return f.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)
    End Function

    Private Sub SetField(ByVal name As String, ByVal value As Object)
        f.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(f, value)
    End Sub

    ''' <summary>
    ''' The dice thrown, written for five dice; the six-dice form throws a sixth die showing the
    ''' same as the fifth. Kept boxes are locked and the others freed first, as the roll does.
    ''' </summary>
    Private Sub Roll(ByVal dice As String)
        Dim six = game = "Dice10k_6DiceForm"
        If six Then dice &= Right(dice, 1)
        f.DisableCheckedBoxes()
        Dim thrown = ""
        For i = 1 To dice.Length
            If Mid(dice, i, 1) <> "-" Then
                SetField(If(six, "Dice", "D") & i, CInt(Mid(dice, i, 1)))
                thrown &= Mid(dice, i, 1)
            End If
        Next
        SetField("DiceRolled", thrown)
        SetField("DiceCount", thrown.Length)
        If thrown.Length > 2 Then f.CheckForDuplicates()
    End Sub

    ''' <summary>A click on the die's keep box.</summary>
    Private Sub KeepBox(ByVal die As Integer)
        CType(Ctl("chkKeep" & die), CheckBox).Checked = True
        Raise(f, "chkKeep" & die & "_Click")
    End Sub

    ''' <summary>Runs the action, closing the message box or dialog it opens.</summary>
    Private Sub ClosingModal(ByVal action As Action)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each w In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                   w.Close()
                               Next
                           End Sub
        t.Start()
        action()
        t.Dispose()
    End Sub

    <Theory>
    <InlineData("Dice10k_5DiceForm")>
    <InlineData("Dice10k_6DiceForm")>
    Public Sub ThreeOfAKindAndASingleOneKeptThenPassedBankTheTurnForTheNextPlayer(ByVal name As String)
        Start(name)
        Roll("33326")
        Assert.Equal({"300"}, Txt("lblMatchDice"))
        Raise(f, "btnKeep_Click")
        Assert.True({1, 2, 3}.All(Function(i) CType(Ctl("chkKeep" & i), CheckBox).Checked))
        Roll("---14")
        KeepBox(4)
        Assert.Equal({"400"}, Txt("lblTotalScore"))
        Raise(f, "btnPass_Click")
        Assert.Equal({"400", "", ""}, Txt("lblScore1", "lblScore2", "lblTotalScore"))
        Assert.True(Ctl("lblPlayer2").Enabled And Not Ctl("lblPlayer1").Enabled)
        Assert.Equal({"Bob - ROLL DICE."}, Txt("lblPlayersTurn"))
    End Sub

    ''' <summary>
    ''' The roll decides at once whether it scores, so the dice after the kept three 3s are rolled
    ''' for real until they show no 1, no 5 and no set.
    ''' </summary>
    <Theory>
    <InlineData("Dice10k_5DiceForm")>
    <InlineData("Dice10k_6DiceForm")>
    Public Sub RollThatScoresNothingLosesTheTurnsTotal(ByVal name As String)
        Start(name)
        For tries = 1 To 100
            f.ResetTurn()
            Roll("33326")
            Raise(f, "btnKeep_Click")
            Raise(f, "btnRoll_Click")
            If Txt("lblPlayersTurn")(0) = "No score - click PASS." Then Exit For
        Next
        Assert.Equal({"0", "300"}, Txt("lblTotalScore", "lblLostAmount"))
        Assert.True(Ctl("btnPass").Enabled And Not Ctl("btnRoll").Enabled)
        Raise(f, "btnPass_Click")
        Assert.Equal({"0", ""}, Txt("lblScore1", "lblScore2"))
        Assert.Equal({"Bob - ROLL DICE."}, Txt("lblPlayersTurn"))
    End Sub

    ''' <summary>
    ''' Ann keeps all her dice as sets of 1s until her turn passes 10000 (12000 with five dice,
    ''' 16000 with six); Bob has his last turn and banks 300. At the thousand stake a point is worth
    ''' a tenth, so Bob pays Ann the difference.
    ''' </summary>
    <Theory>
    <InlineData("Dice10k_5DiceForm", "2170", "-170")>
    <InlineData("Dice10k_6DiceForm", "2570", "-570")>
    Public Sub ReachingTenThousandGivesTheOthersALastTurnThenNamesTheWinnerAndSettlesTheCash(ByVal name As String, ByVal ann As String, ByVal bob As String)
        Start(name)
        Do
            Roll("11111")
            Raise(f, "btnKeep_Click")
        Loop Until CInt(Txt("lblTotalScore")(0)) >= 10000
        ' All dice were kept, so they show blank: ticking one scores nothing.
        Dim total = Txt("lblTotalScore")
        KeepBox(1)
        Assert.Equal(total, Txt("lblTotalScore"))
        Raise(f, "btnPass_Click")
        Assert.Equal({"Ann is the leader.", "Bob - ROLL DICE."}, Txt("lblWinner", "lblPlayersTurn"))
        Roll("33326")
        Raise(f, "btnKeep_Click")
        ClosingModal(Sub() Raise(f, "btnPass_Click"))
        Assert.Equal({"Ann is the winner!", "Game ends.", "300"}, Txt("lblWinner", "lblPlayersTurn", "lblScore2"))
        Assert.Equal({ann, bob}, Txt("lblCash1", "lblCash2"))
        Assert.False(Ctl("btnRoll").Enabled)
    End Sub

    ''' <summary>
    ''' Both bank 300, then Ann passes 10000 and Bob's last turn scores nothing, so his score text
    ''' stays "300": the game still ends with Ann the winner and the cash settled.
    ''' </summary>
    <Theory>
    <InlineData("Dice10k_5DiceForm", "2200", "-200")>
    <InlineData("Dice10k_6DiceForm", "2600", "-600")>
    Public Sub LastPlayerScoringNothingInTheFinalRoundStillEndsTheGame(ByVal name As String, ByVal ann As String, ByVal bob As String)
        Start(name)
        For Each player In {"Ann", "Bob"}
            Roll("33326")
            Raise(f, "btnKeep_Click")
            Raise(f, "btnPass_Click")
        Next
        Do
            Roll("11111")
            Raise(f, "btnKeep_Click")
        Loop Until CInt(Txt("lblTotalScore")(0)) >= 10000
        Raise(f, "btnPass_Click")
        For tries = 1 To 1000
            f.ResetTurn()
            Raise(f, "btnRoll_Click")
            If Txt("lblPlayersTurn")(0) = "No score - click PASS." Then Exit For
        Next
        ClosingModal(Sub() Raise(f, "btnPass_Click"))
        Assert.Equal({"Ann is the winner!", "Game ends.", "300"}, Txt("lblWinner", "lblPlayersTurn", "lblScore2"))
        Assert.Equal({ann, bob}, Txt("lblCash1", "lblCash2"))
    End Sub

    ''' <summary>
    ''' Four players: Ann and Bob pass 10000 with the same total, Cy banks 300 and Dee 100, so Dee's
    ''' last turn leaves the lead tied and Ann and Bob play it off.
    ''' </summary>
    <Theory>
    <InlineData("Dice10k_5DiceForm")>
    <InlineData("Dice10k_6DiceForm")>
    Public Sub LeadersLevelAtTheEndOfTheFinalRoundPlayATieBreak(ByVal name As String)
        Start(name)
        Raise(f, "FourMenu_Click")
        Raise(f, "NewGameMenu_Click")
        For Each player In {"Ann", "Bob"}
            Do
                Roll("11111")
                Raise(f, "btnKeep_Click")
            Loop Until CInt(Txt("lblTotalScore")(0)) >= 10000
            Raise(f, "btnPass_Click")
        Next
        Roll("33326")
        Raise(f, "btnKeep_Click")
        Raise(f, "btnPass_Click")
        Roll("12346")
        KeepBox(1)
        ClosingModal(Sub() Raise(f, "btnPass_Click"))
        Assert.Equal({"300", "100"}, Txt("lblScore3", "lblScore4"))
        Assert.Equal({"Tied game.", "Ann - ROLL DICE."}, Txt("lblWinner", "lblPlayersTurn"))
    End Sub

    <Theory>
    <InlineData("Dice10k_5DiceForm")>
    <InlineData("Dice10k_6DiceForm")>
    Public Sub SavedGameOpensAgainWithItsPlayersStakeAndCashEvenForOnePlayer(ByVal name As String)
        Start(name)
        Raise(f, "HundredMenu_Click")
        Raise(f, "SaveMenu_Click")
        Open()
        Assert.True(Menu("TwoMenu").Checked And Menu("HundredMenu").Checked And Not Menu("ThousandMenu").Checked)
        Assert.Equal({"100", "100"}, Txt("lblCash1", "lblCash2"))
        Assert.True(Ctl("lblPlayer2").Visible And Not Ctl("lblPlayer3").Visible)
        Raise(f, "OneMenu_Click")
        Raise(f, "SaveMenu_Click")
        Open()
        Assert.True(Menu("OneMenu").Checked And Not Ctl("lblPlayer2").Visible)
        Assert.Equal({""}, Txt("lblCash1"))
    End Sub

    ''' <summary>
    ''' The five-dice form takes its layout from its resources: every control it shares with the
    ''' six-dice form sits where that one does, with its size and text, but for the dice, their
    ''' boxes, the title, the scoring chart and two labels whose least size the designer sets
    ''' otherwise.
    ''' </summary>
    <Fact>
    Public Sub FiveDiceFormHasTheSixDiceLayoutWithFiveDiceSpreadOverThePanel()
        FreshSettings()
        Dim six = Shown("Dice10k_6DiceForm")
        f = Shown("Dice10k_5DiceForm")
        Dim own As New Regex("^(imgDice|chkKeep|Label(71|8[1-9]|9\d|1[01]\d)$|TableLayoutPanel1$|lblGuide$|lblMatchDice$)")
        For Each c In All(six).Where(Function(x) x.Name <> "" And Not own.IsMatch(x.Name))
            Dim same = If(c.Name = "Label80", Ctl("Copyright"), Ctl(c.Name))
            Assert.Equal(c.Name & c.Bounds.ToString() & c.Text, c.Name & same.Bounds.ToString() & same.Text)
        Next
        Assert.Equal({"Dice 10K - 5 Dice Game", "DICE 10K - 5 DICE GAME"}, {f.Text, Ctl("Label71").Text})
        For i = 1 To 5
            Dim die = Ctl("imgDice" & i).Bounds, box = Ctl("chkKeep" & i).Bounds
            Assert.True(box.Left > die.Left And box.Right < die.Right And box.Top > die.Bottom)
            If i < 5 Then Assert.True(die.Right < Ctl("imgDice" & i + 1).Left)
        Next
        Assert.True(Ctl("imgDice5").Right < Ctl("GroupBox7").Width)
    End Sub

    Private Function All(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(All(c)))
    End Function

End Class

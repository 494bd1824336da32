' Runs the five-dice game from this form. Menu handlers set the player count, starting cash,
' sound, saving and exit, and the Roll, Keep and Pass buttons play each turn. A turn goes Roll,
' then Keep, then either Roll again or Pass. KeepFlag ties these together: it is cleared at the
' end of every roll that happens and set again by Keep or by AnalyzeCheckBoxes, so Roll will not
' roll until something is kept. The current player is read back from whichever lblPlayer label
' ActivatePlayer left enabled, and Store decides whether Exit saves silently or asks first.
Option Explicit On
Imports System.Drawing
Imports System.Windows.Forms

Partial Public Class Dice10k_5DiceForm
    Inherits System.Windows.Forms.Form

#Region " Menus "

#End Region

#Region " Subs and Functions "

    ''' <summary>
    ''' Brings the menus and cash labels in line with state that is already set. The player-count
    ''' item matching PlayerNumber is checked after all checkmarks are cleared, and the bet item
    ''' matching C is checked. A PlayerNumber outside 1 to 6 leaves every count item cleared, and a
    ''' C other than 1000 or 100 leaves both bet items unchanged.
    ''' </summary>
    Public Sub Go()

        Call ClearPlayerCheckmarks()

        If PlayerNumber = 1 Then
            Call SetPlayerNumber(1)
            OneMenu.Checked = True
        End If

        If PlayerNumber = 2 Then
            Call SetPlayerNumber(2)
            TwoMenu.Checked = True
        End If

        If PlayerNumber = 3 Then
            Call SetPlayerNumber(3)
            ThreeMenu.Checked = True
        End If

        If PlayerNumber = 4 Then
            Call SetPlayerNumber(4)
            FourMenu.Checked = True
        End If

        If PlayerNumber = 5 Then
            Call SetPlayerNumber(5)
            FiveMenu.Checked = True
        End If

        If PlayerNumber = 6 Then
            Call SetPlayerNumber(6)
            SixMenu.Checked = True
        End If

        If C = 1000 Then
            ThousandMenu.Checked = True
            HundredMenu.Checked = False
        End If

        If C = 100 Then
            ThousandMenu.Checked = False
            HundredMenu.Checked = True
        End If

        ' The cash labels come from the D5Cash settings, not from C1 to C6, so they show the
        ' stored values even if those variables hold something else.
        lblCash1.Text = My.Settings.D5Cash1
        lblCash2.Text = My.Settings.D5Cash2
        lblCash3.Text = My.Settings.D5Cash3
        lblCash4.Text = My.Settings.D5Cash4
        lblCash5.Text = My.Settings.D5Cash5
        lblCash6.Text = My.Settings.D5Cash6

        ' Focus moves to the first name box only while that box is empty.
        If txtName1.Text = "" Then txtName1.Focus()

    End Sub

    Private Sub NewGameMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewGameMenu.Click

        NewGame()

    End Sub

    Private Sub ResetMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResetMenu.Click

        ' Only an OK answer resets anything. Store returns to 0, so a later Exit asks about saving
        ' again instead of saving silently.
        With Dialog1
            .Text = "Reset game?"
            .Label1.Text = "Are you sure you want to reset the game?"

            .ShowDialog()

            If .DialogResult = Windows.Forms.DialogResult.OK Then
                Store = 0
                Call ResetGame()
                My.Settings.Save()
                Call ResetGame()
            End If
        End With

    End Sub

    Private Sub SaveMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveMenu.Click

        ' Store = 1 marks the game as saved on purpose, which makes Exit save again without
        ' asking.
        Store = 1
        Call SaveGame()
        My.Settings.Save()

    End Sub

    Public Sub ExitMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitMenu.Click

        ' With Store = 1 the game is saved without a prompt, and with Store = 0 the user is asked.
        ' Any other Store value skips both branches and closes without saving.
        If Store = 1 Then
            Call SaveGame()
            My.Settings.Save()
        End If

        If Store = 0 Then

            With Dialog1
                .Text = "Save game?"
                .Label1.Text = "Would you like to save the game before closing?"

                .ShowDialog()

                ' Cancel discards the game and also restores stored settings to their defaults
                ' through My.Settings.Reset, and OK saves. Any other dialog result closes without
                ' saving or resetting.
                If .DialogResult = Windows.Forms.DialogResult.Cancel Then
                    Call ResetGame()
                    My.Settings.Reset()
                Else
                    If .DialogResult = Windows.Forms.DialogResult.OK Then
                        Call SaveGame()
                        My.Settings.Save()
                    End If
                End If

            End With

        End If

        ' Background play returns at once, so Close runs while the clip is starting.
        If Sound = 1 Then
            My.Computer.Audio.Play(My.Resources.goodbye, AudioPlayMode.Background)
        End If

        Me.Close()

    End Sub

    ''' <summary>
    ''' Each player-count item clears the checkmarks, passes its count to SetPlayerNumber and then
    ''' checks itself, so the clicked item ends up checked. The five handlers below follow the same
    ''' steps with their own count.
    ''' </summary>
    Private Sub OneMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OneMenu.Click

        Call ClearPlayerCheckmarks()
        Call SetPlayerNumber(1)
        OneMenu.Checked = True

    End Sub

    Private Sub TwoMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TwoMenu.Click

        Call ClearPlayerCheckmarks()
        Call SetPlayerNumber(2)
        TwoMenu.Checked = True

    End Sub

    Private Sub ThreeMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ThreeMenu.Click

        Call ClearPlayerCheckmarks()
        Call SetPlayerNumber(3)
        ThreeMenu.Checked = True

    End Sub

    Private Sub FourMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FourMenu.Click

        Call ClearPlayerCheckmarks()
        Call SetPlayerNumber(4)
        FourMenu.Checked = True

    End Sub

    Private Sub FiveMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FiveMenu.Click

        Call ClearPlayerCheckmarks()
        Call SetPlayerNumber(5)
        FiveMenu.Checked = True

    End Sub

    Private Sub SixMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SixMenu.Click

        Call ClearPlayerCheckmarks()
        Call SetPlayerNumber(6)
        SixMenu.Checked = True

    End Sub

    Private Sub OnMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OnMenu.Click

        ' Sound is 1 for on and 0 for off, and the two items always carry opposite checkmarks.
        ' Every clip in this form plays only when Sound = 1.
        OnMenu.Checked = True
        OffMenu.Checked = False
        Sound = 1

    End Sub

    Private Sub OffMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OffMenu.Click

        OnMenu.Checked = False
        OffMenu.Checked = True
        Sound = 0

    End Sub

    Private Sub ThousandMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ThousandMenu.Click

        'set a default cash amount for each player

        ThousandMenu.Checked = True
        ' With one player chosen, only C1 is set to 0 and its label is blanked. Otherwise all six
        ' of C1 to C6 and their labels become 1000, whatever the player count is. For example,
        ' three players still leave lblCash4 to lblCash6 reading "1000". C is set last, and Go
        ' reads it to restore the checkmark.
        HundredMenu.Checked = False

        If OneMenu.Checked = True Then
            C1 = 0
            lblCash1.Text = ""
        Else
            C1 = 1000
            lblCash1.Text = C1
            C2 = 1000
            lblCash2.Text = C2
            C3 = 1000
            lblCash3.Text = C3
            C4 = 1000
            lblCash4.Text = C4
            C5 = 1000
            lblCash5.Text = C5
            C6 = 1000
            lblCash6.Text = C6
        End If

        C = 1000

    End Sub

    Private Sub HundredMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HundredMenu.Click

        'set a default cash amount for each player

        ThousandMenu.Checked = False
        ' Same steps as the 1000 item but with 100. With two players, all six labels read "100";
        ' with one player, lblCash1 is blanked and the others are left as they were.
        HundredMenu.Checked = True

        If OneMenu.Checked = True Then
            C1 = 0
            lblCash1.Text = ""
        Else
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
        End If

        C = 100

    End Sub

    Private Sub ContentsMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContentsMenu.Click

        ' Opens the help file named by DG2Help.HelpNamespace, with this form as its owner.
        Help.ShowHelp(Me, DG2Help.HelpNamespace)

    End Sub

    Private Sub AboutMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AboutMenu.Click

        About.Show()

    End Sub

    'in order to activate a player

    Public Sub ActivatePlayer(ByVal count As Integer)

        ' All six labels are disabled first so that at most one is enabled afterward.
        ' btnPass_Click finds the current player from this Enabled state. A count outside 1 to 6
        ' leaves all six disabled and the turn text unchanged, and in that state btnPass_Click
        ' falls through to Player6.
        lblPlayer1.Enabled = False
        lblPlayer2.Enabled = False
        lblPlayer3.Enabled = False
        lblPlayer4.Enabled = False
        lblPlayer5.Enabled = False
        lblPlayer6.Enabled = False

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

    'analyze the checked boxes - the dice have to keep!

    Private Sub AnalyzeCheckBoxes()

        ' Acts only when all five boxes are checked; if even one die is unkept, nothing happens.
        ' Once every die is held, InitImages runs with ClickFlag held at 1, and Roll is re-enabled
        ' with KeepFlag set so another roll is allowed.
        If chkKeep1.Checked = True Then
            If chkKeep2.Checked = True Then
                If chkKeep3.Checked = True Then
                    If chkKeep4.Checked = True Then
                        If chkKeep5.Checked = True Then
                            ClickFlag = 1
                            Call InitImages()
                            ClickFlag = 0
                            btnRoll.Enabled = True
                            KeepFlag = 1
                        End If
                    End If
                End If
            End If
        End If

    End Sub

#Region " Game Code "

    Private Sub btnKeep_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnKeep.Click

        Dim i, j As Integer

        ' Pass becomes available as soon as something has been kept.
        btnPass.Enabled = True

        If Sound = 1 Then
            My.Computer.Audio.Play(My.Resources.pop, AudioPlayMode.Background)
        End If

        ' MD is added to TS and then cleared, so a second Keep before the next roll adds nothing.
        ' For example, TS 300 and MD 200 give a total of 500 and MD 0.
        TS = TS + MD
        lblTotalScore.Text = TS
        lblMatchDice.Text = ""
        MD = 0
        ' ClickFlag stays 1 while the boxes below are checked from code and goes back to 0
        ' afterward. Keep any new check-box changes inside this bracket.
        ClickFlag = 1

        ' Each unchecked die whose face, read through ReturnDiceNumber, equals DiceMatched is
        ' checked and locked, so the whole matched group is held together. For example, faces
        ' 3,3,5,3,2 with DiceMatched 3 hold dice 1, 2 and 4, and dice that were already checked
        ' are skipped.
        For j = 1 To 5
            Select Case j
                Case 1
                    If chkKeep1.Checked = False Then
                        i = ReturnDiceNumber(1)
                        If i = DiceMatched Then
                            chkKeep1.Checked = True
                            chkKeep1.Enabled = False
                        End If
                    End If
                Case 2
                    If chkKeep2.Checked = False Then
                        i = ReturnDiceNumber(2)
                        If i = DiceMatched Then
                            chkKeep2.Checked = True
                            chkKeep2.Enabled = False
                        End If
                    End If
                Case 3
                    If chkKeep3.Checked = False Then
                        i = ReturnDiceNumber(3)
                        If i = DiceMatched Then
                            chkKeep3.Checked = True
                            chkKeep3.Enabled = False
                        End If
                    End If
                Case 4
                    If chkKeep4.Checked = False Then
                        i = ReturnDiceNumber(4)
                        If i = DiceMatched Then
                            chkKeep4.Checked = True
                            chkKeep4.Enabled = False
                        End If
                    End If
                Case 5
                    If chkKeep5.Checked = False Then
                        i = ReturnDiceNumber(5)
                        If i = DiceMatched Then
                            chkKeep5.Checked = True
                            chkKeep5.Enabled = False
                        End If
                    End If
            End Select
        Next

        ClickFlag = 0
        btnKeep.Enabled = False

        ' If this keep leaves all five dice held, AnalyzeCheckBoxes re-enables Roll.
        Call AnalyzeCheckBoxes()

        ' KeepFlag is set here in every case, and that is what lets btnRoll_Click roll again.
        KeepFlag = 1

        lblPlayersTurn.Text = "ROLL DICE or PASS."

    End Sub

    Private Sub btnPass_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPass.Click

        'reset those things which have to be reset

        Label1.Focus()

        ' A lost amount of exactly "0" is written by btnRoll_Click when a roll scores nothing
        ' while the total label is empty. In that case Pass forces the total to 0. Any other lost
        ' amount leaves TS and the total label as they are.
        If lblLostAmount.Text = "0" Then
            lblTotalScore.Text = "0"
            TS = 0
        End If

        ' The lost amount is cleared before the turn moves on, so the next Roll does not treat it
        ' as an unpassed bust.
        lblLostAmount.Text = ""
        LA = 0
        btnRoll.Enabled = True
        btnPass.Enabled = False

        'determine which player is playing

        If lblPlayer1.Enabled = True Then
            ' The first enabled player label decides which Player routine runs. If labels 1 to 5
            ' are all disabled, Player6 runs by default, so ActivatePlayer must leave exactly one
            ' label enabled.
            Player1()
        Else
            If lblPlayer2.Enabled = True Then
                Player2()
            Else
                If lblPlayer3.Enabled = True Then
                    Player3()
                Else
                    If lblPlayer4.Enabled = True Then
                        Player4()
                    Else
                        If lblPlayer5.Enabled = True Then
                            Player5()
                        Else
                            Player6()
                        End If
                    End If
                End If
            End If
        End If

        'the game ends when the player goes broke or has $10000

        If lblPlayersTurn.Text = "Game ends." Then
            ' EndGame runs only when the turn text reads exactly "Game ends." after the Player
            ' call above, so that wording must match wherever it is set.
            EndGame()
        End If

    End Sub

    Private Sub btnRoll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRoll.Click

        Dim PreviousScore, i, DiceNumber, x, y, z, Past, DiceNumberMatched As Integer

        'you immediately forfeit the right to change the bet amount

        ThousandMenu.Enabled = False
        ' The bet and player-count menus lock from the first roll onward and are not re-enabled in
        ' this form.
        HundredMenu.Enabled = False
        OneMenu.Enabled = False
        TwoMenu.Enabled = False
        ThreeMenu.Enabled = False
        FourMenu.Enabled = False
        FiveMenu.Enabled = False
        SixMenu.Enabled = False

        lblPlayersTurn.Text = "ROLL DICE or PASS."

        'if you start the roll from $0, then the next player rolls

        If lblLostAmount.Text <> "" Then
            ' A lost amount is left only by a roll that scored nothing. When one is present,
            ' ResetTurn and IncrementPlayer run and the amount is cleared before the new roll
            ' starts.
            ResetTurn()
            IncrementPlayer()
            lblLostAmount.Text = ""
            LA = 0
        End If

        ' DiceRolled collects one digit per die rolled this time, in die order, and held dice add
        ' nothing.
        DiceRolled = ""
        DiceCount = 0

        ' KeepFlag is 0 after every roll until Keep, or holding all five dice, sets it. Without
        ' that, Roll only shows this message and rolls nothing, although the turn text and
        ' lost-amount handling above have already run.
        If KeepFlag = 0 Then
            MessageBox.Show("You have to keep at least one die.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else

            If Sound = 1 Then
                My.Computer.Audio.Play(My.Resources.dice, AudioPlayMode.Background)
            End If

            'the unchecked boxes have to be enabled before a roll and disabled if checked

            Call DisableCheckedBoxes()

            'certain form items - before each roll

            lblMatchDice.Text = ""
            ' The previous match and its value are cleared, so a match shown after this roll comes
            ' only from these dice.
            MD = 0
            btnKeep.Enabled = False
            ' Keep and Roll are disabled while the dice are drawn, and Roll is re-enabled once all
            ' five positions have been handled.
            btnRoll.Enabled = False

            ' A checked box means the die is held and keeps its face and its D value. Otherwise
            ' RollDice gives a face that sets the matching D1 to D5 value, the image and a digit.
            ' For example, with dice 2 and 4 held and rolls of 1, 6 and 5, DiceRolled is "165".
            ' Refresh repaints each image at once instead of after the handler returns.
            For y = 1 To 5
                Select Case y
                    'roll the dice that are not disabled aka checked and display each corresponding image
                    Case 1

                        If chkKeep1.Checked = False Then
                            DiceNumber = RollDice()
                            Select Case DiceNumber
                                Case 1
                                    D1 = 1
                                    imgDice1.Image = My.Resources.Dice1
                                    DiceRolled = DiceRolled + "1"
                                Case 2
                                    D1 = 2
                                    imgDice1.Image = My.Resources.Dice2
                                    DiceRolled = DiceRolled + "2"
                                Case 3
                                    D1 = 3
                                    imgDice1.Image = My.Resources.Dice3
                                    DiceRolled = DiceRolled + "3"
                                Case 4
                                    D1 = 4
                                    imgDice1.Image = My.Resources.Dice4
                                    DiceRolled = DiceRolled + "4"
                                Case 5
                                    D1 = 5
                                    imgDice1.Image = My.Resources.Dice5
                                    DiceRolled = DiceRolled + "5"
                                Case 6
                                    D1 = 6
                                    imgDice1.Image = My.Resources.Dice6
                                    DiceRolled = DiceRolled + "6"
                            End Select

                            imgDice1.Refresh()
                        End If

                    Case 2
                        If chkKeep2.Checked = False Then

                            DiceNumber = RollDice()
                            Select Case DiceNumber
                                Case 1
                                    D2 = 1
                                    imgDice2.Image = My.Resources.Dice1
                                    DiceRolled = DiceRolled + "1"
                                Case 2
                                    D2 = 2
                                    imgDice2.Image = My.Resources.Dice2
                                    DiceRolled = DiceRolled + "2"
                                Case 3
                                    D2 = 3
                                    imgDice2.Image = My.Resources.Dice3
                                    DiceRolled = DiceRolled + "3"
                                Case 4
                                    D2 = 4
                                    imgDice2.Image = My.Resources.Dice4
                                    DiceRolled = DiceRolled + "4"
                                Case 5
                                    D2 = 5
                                    imgDice2.Image = My.Resources.Dice5
                                    DiceRolled = DiceRolled + "5"
                                Case 6
                                    D2 = 6
                                    imgDice2.Image = My.Resources.Dice6
                                    DiceRolled = DiceRolled + "6"
                            End Select

                            imgDice2.Refresh()
                        End If

                    Case 3

                        If chkKeep3.Checked = False Then

                            DiceNumber = RollDice()
                            Select Case DiceNumber
                                Case 1
                                    D3 = 1
                                    imgDice3.Image = My.Resources.Dice1
                                    DiceRolled = DiceRolled + "1"
                                Case 2
                                    D3 = 2
                                    imgDice3.Image = My.Resources.Dice2
                                    DiceRolled = DiceRolled + "2"
                                Case 3
                                    D3 = 3
                                    imgDice3.Image = My.Resources.Dice3
                                    DiceRolled = DiceRolled + "3"
                                Case 4
                                    D3 = 4
                                    imgDice3.Image = My.Resources.Dice4
                                    DiceRolled = DiceRolled + "4"
                                Case 5
                                    D3 = 5
                                    imgDice3.Image = My.Resources.Dice5
                                    DiceRolled = DiceRolled + "5"
                                Case 6
                                    D3 = 6
                                    imgDice3.Image = My.Resources.Dice6
                                    DiceRolled = DiceRolled + "6"
                            End Select

                            imgDice3.Refresh()
                        End If

                    Case 4

                        If chkKeep4.Checked = False Then

                            DiceNumber = RollDice()
                            Select Case DiceNumber
                                Case 1
                                    D4 = 1
                                    imgDice4.Image = My.Resources.Dice1
                                    DiceRolled = DiceRolled + "1"
                                Case 2
                                    D4 = 2
                                    imgDice4.Image = My.Resources.Dice2
                                    DiceRolled = DiceRolled + "2"
                                Case 3
                                    D4 = 3
                                    imgDice4.Image = My.Resources.Dice3
                                    DiceRolled = DiceRolled + "3"
                                Case 4
                                    D4 = 4
                                    imgDice4.Image = My.Resources.Dice4
                                    DiceRolled = DiceRolled + "4"
                                Case 5
                                    D4 = 5
                                    imgDice4.Image = My.Resources.Dice5
                                    DiceRolled = DiceRolled + "5"
                                Case 6
                                    D4 = 6
                                    imgDice4.Image = My.Resources.Dice6
                                    DiceRolled = DiceRolled + "6"
                            End Select

                            imgDice4.Refresh()
                        End If

                    Case 5

                        If chkKeep5.Checked = False Then

                            DiceNumber = RollDice()
                            Select Case DiceNumber
                                Case 1
                                    D5 = 1
                                    imgDice5.Image = My.Resources.Dice1
                                    DiceRolled = DiceRolled + "1"
                                Case 2
                                    D5 = 2
                                    imgDice5.Image = My.Resources.Dice2
                                    DiceRolled = DiceRolled + "2"
                                Case 3
                                    D5 = 3
                                    imgDice5.Image = My.Resources.Dice3
                                    DiceRolled = DiceRolled + "3"
                                Case 4
                                    D5 = 4
                                    imgDice5.Image = My.Resources.Dice4
                                    DiceRolled = DiceRolled + "4"
                                Case 5
                                    D5 = 5
                                    imgDice5.Image = My.Resources.Dice5
                                    DiceRolled = DiceRolled + "5"
                                Case 6
                                    D5 = 6
                                    imgDice5.Image = My.Resources.Dice6
                                    DiceRolled = DiceRolled + "6"
                            End Select

                            imgDice5.Refresh()
                        End If

                End Select
            Next

            btnRoll.Enabled = True

            ' CheckForDuplicates runs only when three or more dice were rolled. With one or two
            ' dice, lblMatchDice stays empty from the clearing above, and only a single 1 or 5 can
            ' keep the roll alive.
            DiceCount = Len(DiceRolled)

            If DiceCount > 2 Then
                Call CheckForDuplicates()
            End If

            z = 0

            'if there is no dice to match then items must be reset to their conditions before the roll and computed according to the # rolled

            If lblMatchDice.Text = "" Then

                ' With no match shown, the rolled digits are scanned for a 1 or a 5, and z becomes
                ' 1 at the first one found. For "2346" z stays 0 and the roll scores nothing. For
                ' "2615" the loop stops at the third digit.
                PreviousScore = Len(DiceRolled)
                For i = 1 To PreviousScore

                    DiceNumber = CInt(Mid(DiceRolled, i, 1))

                    If DiceNumber = 1 Or DiceNumber = 5 Then
                        z = 1
                        Exit For
                    End If

                Next i

                ' When a 1 or a 5 is present, this block is skipped and the boxes stay as
                ' DisableCheckedBoxes left them.
                If z = 0 Then

                    ' If the total label is empty, the lost amount becomes "0", which makes the
                    ' next Pass zero the total. Otherwise the old total moves into the lost amount
                    ' and the total drops to 0. In both cases only Pass remains enabled.
                    If lblTotalScore.Text = "" Then
                        lblTotalScore.Text = "0"
                        TS = 0
                        lblLostAmount.Text = "0"
                        LA = 0
                        lblPlayersTurn.Text = "No score - click PASS."
                        btnRoll.Enabled = False
                        btnPass.Enabled = True
                        Label1.Focus()
                    Else
                        lblLostAmount.Text = lblTotalScore.Text
                        lblTotalScore.Text = "0"
                        TS = 0
                        lblPlayersTurn.Text = "No score - click PASS."
                        btnRoll.Enabled = False
                        btnPass.Enabled = True
                    End If
                    ' All five boxes are locked so that nothing can be kept from a roll that
                    ' scored nothing.
                    chkKeep1.Enabled = False
                    chkKeep2.Enabled = False
                    chkKeep3.Enabled = False
                    chkKeep4.Enabled = False
                    chkKeep5.Enabled = False
                End If
            Else

                ' A match was found, so each unchecked die showing DiceMatched has its box locked
                ' but not checked. This keeps the group from being split, and btnKeep_Click later
                ' checks the whole group.
                For x = 1 To 5
                    Select Case x
                        Case 1
                            If chkKeep1.Checked = False Then
                                DiceNumberMatched = ReturnDiceNumber(1)
                                If DiceNumberMatched = DiceMatched Then
                                    chkKeep1.Enabled = False
                                End If
                            End If
                        Case 2
                            If chkKeep2.Checked = False Then
                                DiceNumberMatched = ReturnDiceNumber(2)
                                If DiceNumberMatched = DiceMatched Then
                                    chkKeep2.Enabled = False
                                End If
                            End If
                        Case 3
                            If chkKeep3.Checked = False Then
                                DiceNumberMatched = ReturnDiceNumber(3)
                                If DiceNumberMatched = DiceMatched Then
                                    chkKeep3.Enabled = False
                                End If
                            End If
                        Case 4
                            If chkKeep4.Checked = False Then
                                DiceNumberMatched = ReturnDiceNumber(4)
                                If DiceNumberMatched = DiceMatched Then
                                    chkKeep4.Enabled = False
                                End If
                            End If
                        Case 5
                            If chkKeep5.Checked = False Then
                                DiceNumberMatched = ReturnDiceNumber(5)
                                If DiceNumberMatched = DiceMatched Then
                                    chkKeep5.Enabled = False
                                End If
                            End If
                    End Select
                Next x

            End If

            ' Cleared after every roll that actually happens, so the next Roll needs a Keep first.
            KeepFlag = 0

        End If

    End Sub

#End Region

#End Region


End Class

' Runs the play of a twelve-dice game on a Windows form: six white and six red dice are rolled in
' position-matched pairs, kept through per-position check boxes, and scored into per-player
' category labels. Go brings the menu ticks and cash labels in line with stored values. NewGame
' clears per-game state, and btnRoll_Click rolls the unkept pairs up to five times before calling
' Keep. Each scoring click writes into the row of whichever player label is enabled. All of them
' share form-level state: Dice1 to Dice12, Roll, Joker, LastTurn and the lblPlayer Enabled flags,
' which ActivatePlayer sets so at most one player is active. A scoring click then calls
' ButtonsOff, TotalScore and, outside the final round, ResetTurn and IncrementPlayer, in that
' order.
Partial Public Class Yatky_12DiceForm
    Inherits System.Windows.Forms.Form

#Region " Playing yatky                     "

    ''' <summary>
    ''' Syncs the form with stored values before play. The player-count tick follows PlayerNumber,
    ''' the amount tick follows C, and each lblCash label takes the matching Y12Cash setting. A
    ''' PlayerNumber outside 1 to 6 leaves every player tick cleared, because ClearPlayerCheckmarks
    ''' runs first and no block below matches. A C other than 1000 or 100 leaves both amount ticks
    ''' as they were. Focus moves to the first name box only when it is empty, and EnterHiScore
    ''' always runs last.
    ''' </summary>
    Sub Go()

        ' Clearing first means only the tick set by the matching block below remains visible.
        ClearPlayerCheckmarks()
        ' Each block calls SetPlayerNumber with the same count it tests and ticks its own item, so
        ' the menu and the applied count agree; the blocks are independent, and at most one can
        ' match.
        If PlayerNumber = 1 Then
            SetPlayerNumber(1)
            OneMenu.Checked = True
        End If
        If PlayerNumber = 2 Then
            SetPlayerNumber(2)
            TwoMenu.Checked = True
        End If
        If PlayerNumber = 3 Then
            SetPlayerNumber(3)
            ThreeMenu.Checked = True
        End If
        If PlayerNumber = 4 Then
            SetPlayerNumber(4)
            FourMenu.Checked = True
        End If
        If PlayerNumber = 5 Then
            SetPlayerNumber(5)
            FiveMenu.Checked = True
        End If
        If PlayerNumber = 6 Then
            SetPlayerNumber(6)
            SixMenu.Checked = True
        End If


        ' C only chooses which amount item is ticked here; unlike the amount menu handlers,
        ' nothing in Go overwrites C1 to C6.
        If C = 1000 Then
            ThousandMenu.Checked = True
            HundredMenu.Checked = False
        End If
        If C = 100 Then
            ThousandMenu.Checked = False
            HundredMenu.Checked = True
        End If

        ' The labels are filled from the saved settings rather than from C1 to C6, so what shows
        ' on screen is whatever was last stored, independent of the amount tick chosen above.
        lblCash1.Text = My.Settings.Y12Cash1
        lblCash2.Text = My.Settings.Y12Cash2
        lblCash3.Text = My.Settings.Y12Cash3
        lblCash4.Text = My.Settings.Y12Cash4
        lblCash5.Text = My.Settings.Y12Cash5
        lblCash6.Text = My.Settings.Y12Cash6

        ' EnterHiScore below runs whether or not a name has been typed; only the focus depends on
        ' the empty box.
        If txtName1.Text = "" Then
            txtName1.Focus()
        End If
        EnterHiScore()

    End Sub

    ''' <summary>
    ''' Menu route straight into NewGame, with no confirmation dialog.
    ''' </summary>
    Private Sub NewGameMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewGameMenu.Click     'new game menu item
        NewGame()
    End Sub

    ''' <summary>
    ''' Starts the next game: the game number goes up by one, the sheet is cleared and the first
    ''' player rolls.
    ''' </summary>
    Sub NewGame()
        ' G is raised by one on every call and shown in lblGame; if G is 0 before the first call,
        ' the first game shows 1 and the lock below begins only when G reaches 2.
        G = G + 1
        lblGame.Text = G
        ' The menus stay enabled during the first game and are locked from the second game on.
        If G > 1 Then
            ' Both amount items and all six player-count items are disabled together, so the
            ' settings in force for game one carry into every later game.
            ThousandMenu.Enabled = False
            HundredMenu.Enabled = False
            OneMenu.Enabled = False
            TwoMenu.Enabled = False
            ThreeMenu.Enabled = False
            FourMenu.Enabled = False
            FiveMenu.Enabled = False
            SixMenu.Enabled = False
        End If
        ' ClearScores wipes the sheet before the per-game counters below are reset, and
        ' CurrentTurn restarts at 1.
        ClearScores()
        CurrentTurn = 1
        ' The new game starts outside the final round, with no player marked out and no roll
        ' made.
        LastTurn = 0
        ' With Roll at 0, the next click of btnRoll counts as roll 1 of the new turn.
        Roll = 0
        Tie = 0
        Out1 = 0
        Out2 = 0
        Out3 = 0
        Out4 = 0
        Out5 = 0
        Out6 = 0
        ' The running sums that TotalScore adds to are reset only here, so every player starts
        ' at 0.
        Score11 = 0
        Score12 = 0
        Score21 = 0
        Score22 = 0
        Score31 = 0
        Score32 = 0
        Score41 = 0
        Score42 = 0
        Score51 = 0
        Score52 = 0
        Score61 = 0
        Score62 = 0
        ' Player 1 is made active first, so ResetTurn then runs with player 1 as the current
        ' player.
        ActivatePlayer(1)
        ResetTurn()
    End Sub

    Private Sub ResetMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetMenu.Click     'reset game
        ' Dialog1 is reused with new title and prompt text; only an OK result resets anything.
        With Dialog1
            .Text = "Reset game?"                                           'message box is called
            .Label1.Text = "Are you sure you want to reset the game?"
            .ShowDialog()
            If .DialogResult = Windows.Forms.DialogResult.OK Then
                ' Store 0 marks the game as unsaved, so a later exit asks whether to save instead
                ' of saving silently. ResetGame runs both before and after the settings are
                ' written.
                Store = 0
                ResetGame()
                My.Settings.Save()
                ResetGame()
            End If
        End With
    End Sub

    Private Sub SaveMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveMenu.Click        'save game menu item
        ' Store 1 makes ExitMenu_Click save again without asking when the form closes.
        Store = 1
        SaveGame()
        My.Settings.Save()
    End Sub

    Private Sub ExitMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitMenu.Click        'exit game and save if not
        ' A saved game (Store 1) is written again without a prompt. With Store 0 the dialog offers
        ' the choice: Cancel resets the game and restores default settings, OK saves, and any
        ' other dialog result closes without saving or resetting. A Store value other than 0 or 1
        ' skips both blocks and the form simply closes.
        If Store = 1 Then
            SaveGame()
            My.Settings.Save()
        End If

        If Store = 0 Then

            With Dialog1
                .Text = "Save game?"                                                                    'message box called
                .Label1.Text = "Would you like to save the game before closing?"
                .ShowDialog()

                If .DialogResult = Windows.Forms.DialogResult.Cancel Then
                    ResetGame()
                    ' My.Settings.Reset restores the stored settings to their default values, so
                    ' the Y12Cash values Go reads next time start from their defaults.
                    My.Settings.Reset()
                ElseIf .DialogResult = Windows.Forms.DialogResult.OK Then
                    SaveGame()
                    My.Settings.Save()
                End If
            End With
        End If

        If Sound = 1 Then
            ' Background mode returns at once, so Close follows without waiting for the sound to
            ' finish.
            My.Computer.Audio.Play(My.Resources.goodbye, AudioPlayMode.Background)
        End If

        ' Close runs on every path, whatever the dialog returned.
        Close()

    End Sub


    ''' <summary>
    ''' Every player-count item clears all ticks, calls SetPlayerNumber with its own count and ticks
    ''' itself, the same steps Go uses. These items become disabled on the first roll and from game
    ''' two onward.
    ''' </summary>
    Private Sub OneMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OneMenu.Click     'number of player change
        ClearPlayerCheckmarks()
        SetPlayerNumber(1)
        OneMenu.Checked = True

    End Sub

    Private Sub TwoMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TwoMenu.Click        'change number of players
        ClearPlayerCheckmarks()
        SetPlayerNumber(2)
        TwoMenu.Checked = True
    End Sub
    Private Sub ThreeMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThreeMenu.Click        'change number of players
        ClearPlayerCheckmarks()
        SetPlayerNumber(3)
        ThreeMenu.Checked = True
    End Sub

    Private Sub FourMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FourMenu.Click        'change number of players
        ClearPlayerCheckmarks()
        SetPlayerNumber(4)
        FourMenu.Checked = True
    End Sub
    Private Sub FiveMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FiveMenu.Click       'change number of players
        ClearPlayerCheckmarks()
        SetPlayerNumber(5)
        FiveMenu.Checked = True
    End Sub
    Private Sub SixMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SixMenu.Click     'change number of players
        ClearPlayerCheckmarks()
        SetPlayerNumber(6)
        SixMenu.Checked = True
    End Sub


    ''' <summary>
    ''' Sound 1 turns on the dice sound in btnRoll_Click and the goodbye sound on exit; Sound 0
    ''' silences both.
    ''' </summary>
    Private Sub OnMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnMenu.Click     'turn sound on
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
    ''' C stores the chosen amount so Go can show the right tick later. This item is disabled from
    ''' the first roll onward, so the overwrite below cannot happen once dice have been rolled.
    ''' </summary>
    Private Sub ThousandMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThousandMenu.Click
        ThousandMenu.Checked = True
        HundredMenu.Checked = False
        ' Overwrites the balance of all six players, including seats not in play, with 1000.
        C1 = 1000
        ' Each C value is shown right after it is set, so each lblCash label matches its value.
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
        C = 1000
    End Sub

    ''' <summary>
    ''' The 100 counterpart of ThousandMenu_Click, setting both ticks, all six values and their
    ''' labels, and C.
    ''' </summary>
    Private Sub HundredMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HundredMenu.Click
        ThousandMenu.Checked = False
        HundredMenu.Checked = True
        ' Overwrites the balance of all six players with 100, discarding current balances.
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
        ' Opens the help file named by the HelpNamespace of DG2Help, with this form as the parent
        ' window.
        Help.ShowHelp(Me, DG2Help.HelpNamespace)
    End Sub

    Private Sub AboutMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutMenu.Click     'launch about dialog
        ' Show opens About modeless, so the game form stays usable while it is open.
        About.Show()
    End Sub

    ''' <summary>
    ''' Marks whose turn it is. All six player labels are disabled, then only the one numbered count
    ''' is enabled, and the prompt shows that label's text with the roll request. Every scoring
    ''' handler reads these Enabled flags to pick the row it writes. A count outside 1 to 6 leaves
    ''' no player enabled and the prompt unchanged, so later scoring writes to no row.
    ''' </summary>
    Sub ActivatePlayer(ByVal count As Integer)

        lblPlayer1.Enabled = False          'deactivate all players
        lblPlayer2.Enabled = False
        lblPlayer3.Enabled = False
        lblPlayer4.Enabled = False
        lblPlayer5.Enabled = False
        lblPlayer6.Enabled = False

        ' Disabling all six first ensures that an earlier active player does not stay enabled
        ' beside the new one.
        Select Case count
            Case 1
                lblPlayer1.Enabled = True       'activate player 1
                lblPlayersTurn.Text = lblPlayer1.Text & " - ROLL DICE."
            Case 2
                lblPlayer2.Enabled = True       'activate player 2
                lblPlayersTurn.Text = lblPlayer2.Text & " - ROLL DICE."
            Case 3
                lblPlayer3.Enabled = True       'activate player 3
                lblPlayersTurn.Text = lblPlayer3.Text & " - ROLL DICE."
            Case 4
                lblPlayer4.Enabled = True       'activate player 4
                lblPlayersTurn.Text = lblPlayer4.Text & " - ROLL DICE."
            Case 5
                lblPlayer5.Enabled = True       'activate player 5
                lblPlayersTurn.Text = lblPlayer5.Text & " - ROLL DICE."
            Case 6
                lblPlayer6.Enabled = True       'activate player 6
                lblPlayersTurn.Text = lblPlayer6.Text & " - ROLL DICE."
        End Select

    End Sub



    ''' <summary>
    ''' Acts only when all six keep boxes are checked, as after Keep; a partial keep changes
    ''' nothing. It then sets ClickFlag and KeepFlag to 1, resets Roll, blocks rolling, prompts for
    ''' a pair to be discarded by clicking a white die, and enables all six white dice pictures for
    ''' that click.
    ''' </summary>
    Private Sub AnalyzeCheckBoxes()
        If chkKeep1.Checked = True And chkKeep2.Checked = True And chkKeep3.Checked = True Then
            If chkKeep4.Checked = True And chkKeep5.Checked = True And chkKeep6.Checked = True Then
                ' ClickFlag and KeepFlag are both set to 1 here. On the fifth-roll path,
                ' btnRoll_Click clears KeepFlag again after this returns, while ClickFlag stays 1.
                ClickFlag = 1
                KeepFlag = 1
                ' Roll goes back to 0 so the next turn's first roll counts as roll 1.
                Roll = 0
                btnRoll.Enabled = False
                ' The turn prompt is replaced by the discard request, and lblWinner carries the
                ' instruction about which die to click.
                lblPlayersTurn.Text = "Discard one pair."
                lblWinner.Text = "Click on the white die."
                ' The white dice pictures become enabled so the discard prompt above can be
                ' answered by clicking one.
                imgDice1.Enabled = True
                imgDice2.Enabled = True
                imgDice3.Enabled = True
                imgDice4.Enabled = True
                imgDice5.Enabled = True
                imgDice6.Enabled = True

            End If
        End If

    End Sub

    ''' <summary>
    ''' KEEP ALL: keeps every die. Setting Checked from code raises no Click, so AnalyzeCheckBoxes
    ''' is called here once all six boxes are checked. The dice and Joker are left as they are.
    ''' </summary>
    Sub Keep()
        chkKeep1.Checked = True
        chkKeep2.Checked = True
        chkKeep3.Checked = True
        chkKeep4.Checked = True
        chkKeep5.Checked = True
        chkKeep6.Checked = True
        ' The boxes are also disabled, so none can be unticked once everything is kept.
        chkKeep1.Enabled = False
        chkKeep2.Enabled = False
        chkKeep3.Enabled = False
        chkKeep4.Enabled = False
        chkKeep5.Enabled = False
        chkKeep6.Enabled = False
        AnalyzeCheckBoxes()
    End Sub

    ''' <summary>
    ''' Keep-all chosen by the player; btnRoll_Click reaches the same Keep automatically after the
    ''' fifth roll.
    ''' </summary>
    Private Sub btnKeep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeep.Click
        Keep()
    End Sub

    ''' <summary>
    ''' Rolls the pairs whose keep box is unchecked, white and red together, and counts the rolls of
    ''' the turn; the fifth roll keeps all.
    ''' </summary>
    Private Sub btnRoll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRoll.Click
        ' The amount and player-count menus lock on every roll, so neither can change once dice
        ' are on the table, even in game one.
        ThousandMenu.Enabled = False
        HundredMenu.Enabled = False
        OneMenu.Enabled = False
        TwoMenu.Enabled = False
        ThreeMenu.Enabled = False
        FourMenu.Enabled = False
        FiveMenu.Enabled = False
        SixMenu.Enabled = False

        ' Roll counts rolls within the turn: values 1 to 4 set the round text below, and 5 forces
        ' the keep-all.
        Roll += 1
        ' Both strings collect one digit per die actually rolled in this click, so kept dice add
        ' nothing to them.
        DiceRolled = ""
        DiceRolledRed = ""
        DiceCount = 0
        ' DisableCheckedBoxes runs before rolling; the still-unchecked boxes then decide which
        ' pairs are rerolled.
        DisableCheckedBoxes()
        btnKeep.Enabled = False
        ' Both buttons stay disabled while the dice are drawn and are enabled again after the
        ' sound starts.
        btnRoll.Enabled = False

        'WHITE DICE
        For i As Integer = 1 To 6
            ' The loop visits dice 1 to 6 in order, so digits enter DiceRolled in die order:
            ' rolling dice 1, 3 and 4 as 5, 2, 6 gives "526".
            Select Case i
                Case 1
                    Dim diceresult As Integer
                    ' A checked keep box skips this die, leaving Dice1 and its picture as they
                    ' were.
                    If chkKeep1.Checked = False Then
                        ' Only results 1 to 6 match a Case. Any other value leaves the image,
                        ' DiceRolled and Dice1 unchanged, though Refresh still runs.
                        diceresult = RollDice()
                        Select Case diceresult
                            Case 1
                                imgDice1.Image = My.Resources.Dice1
                                DiceRolled &= "1"
                                Dice1 = 1
                            Case 2
                                imgDice1.Image = My.Resources.Dice2
                                DiceRolled &= "2"
                                Dice1 = 2
                            Case 3
                                imgDice1.Image = My.Resources.Dice3
                                DiceRolled &= "3"
                                Dice1 = 3
                            Case 4
                                imgDice1.Image = My.Resources.Dice4
                                DiceRolled &= "4"
                                Dice1 = 4
                            Case 5
                                imgDice1.Image = My.Resources.Dice5
                                DiceRolled &= "5"
                                Dice1 = 5
                            Case 6
                                imgDice1.Image = My.Resources.Dice6
                                DiceRolled &= "6"
                                Dice1 = 6
                        End Select
                        ' Refresh redraws the picture immediately, so each die appears as it is
                        ' set rather than only after the handler ends.
                        imgDice1.Refresh()
                    End If
                Case 2
                    Dim diceresult As Integer
                    If chkKeep2.Checked = False Then
                        diceresult = RollDice()
                        Select Case diceresult
                            Case 1
                                imgDice2.Image = My.Resources.Dice1
                                DiceRolled &= "1"
                                Dice2 = 1
                            Case 2
                                imgDice2.Image = My.Resources.Dice2
                                DiceRolled &= "2"
                                Dice2 = 2
                            Case 3
                                imgDice2.Image = My.Resources.Dice3
                                DiceRolled &= "3"
                                Dice2 = 3
                            Case 4
                                imgDice2.Image = My.Resources.Dice4
                                DiceRolled &= "4"
                                Dice2 = 4
                            Case 5
                                imgDice2.Image = My.Resources.Dice5
                                DiceRolled &= "5"
                                Dice2 = 5
                            Case 6
                                imgDice2.Image = My.Resources.Dice6
                                DiceRolled &= "6"
                                Dice2 = 6
                        End Select
                        imgDice2.Refresh()
                    End If
                Case 3
                    Dim diceresult As Integer
                    If chkKeep3.Checked = False Then
                        diceresult = RollDice()
                        Select Case diceresult
                            Case 1
                                imgDice3.Image = My.Resources.Dice1
                                DiceRolled &= "1"
                                Dice3 = 1
                            Case 2
                                imgDice3.Image = My.Resources.Dice2
                                DiceRolled &= "2"
                                Dice3 = 2
                            Case 3
                                imgDice3.Image = My.Resources.Dice3
                                DiceRolled &= "3"
                                Dice3 = 3
                            Case 4
                                imgDice3.Image = My.Resources.Dice4
                                DiceRolled &= "4"
                                Dice3 = 4
                            Case 5
                                imgDice3.Image = My.Resources.Dice5
                                DiceRolled &= "5"
                                Dice3 = 5
                            Case 6
                                imgDice3.Image = My.Resources.Dice6
                                DiceRolled &= "6"
                                Dice3 = 6
                        End Select
                        imgDice3.Refresh()
                    End If
                Case 4
                    Dim diceresult As Integer
                    If chkKeep4.Checked = False Then
                        diceresult = RollDice()
                        Select Case diceresult
                            Case 1
                                imgDice4.Image = My.Resources.Dice1
                                DiceRolled &= "1"
                                Dice4 = 1
                            Case 2
                                imgDice4.Image = My.Resources.Dice2
                                DiceRolled &= "2"
                                Dice4 = 2
                            Case 3
                                imgDice4.Image = My.Resources.Dice3
                                DiceRolled &= "3"
                                Dice4 = 3
                            Case 4
                                imgDice4.Image = My.Resources.Dice4
                                DiceRolled &= "4"
                                Dice4 = 4
                            Case 5
                                imgDice4.Image = My.Resources.Dice5
                                DiceRolled &= "5"
                                Dice4 = 5
                            Case 6
                                imgDice4.Image = My.Resources.Dice6
                                DiceRolled &= "6"
                                Dice4 = 6
                        End Select
                        imgDice4.Refresh()
                    End If
                Case 5
                    Dim diceresult As Integer
                    If chkKeep5.Checked = False Then
                        diceresult = RollDice()
                        Select Case diceresult
                            Case 1
                                imgDice5.Image = My.Resources.Dice1
                                DiceRolled &= "1"
                                Dice5 = 1
                            Case 2
                                imgDice5.Image = My.Resources.Dice2
                                DiceRolled &= "2"
                                Dice5 = 2
                            Case 3
                                imgDice5.Image = My.Resources.Dice3
                                DiceRolled &= "3"
                                Dice5 = 3
                            Case 4
                                imgDice5.Image = My.Resources.Dice4
                                DiceRolled &= "4"
                                Dice5 = 4
                            Case 5
                                imgDice5.Image = My.Resources.Dice5
                                DiceRolled &= "5"
                                Dice5 = 5
                            Case 6
                                imgDice5.Image = My.Resources.Dice6
                                DiceRolled &= "6"
                                Dice5 = 6
                        End Select
                        imgDice5.Refresh()
                    End If
                Case 6
                    Dim diceresult As Integer
                    If chkKeep6.Checked = False Then
                        diceresult = RollDice()
                        Select Case diceresult
                            Case 1
                                imgDice6.Image = My.Resources.Dice1
                                DiceRolled &= "1"
                                Dice6 = 1
                            Case 2
                                imgDice6.Image = My.Resources.Dice2
                                DiceRolled &= "2"
                                Dice6 = 2
                            Case 3
                                imgDice6.Image = My.Resources.Dice3
                                DiceRolled &= "3"
                                Dice6 = 3
                            Case 4
                                imgDice6.Image = My.Resources.Dice4
                                DiceRolled &= "4"
                                Dice6 = 4
                            Case 5
                                imgDice6.Image = My.Resources.Dice5
                                DiceRolled &= "5"
                                Dice6 = 5
                            Case 6
                                imgDice6.Image = My.Resources.Dice6
                                DiceRolled &= "6"
                                Dice6 = 6
                        End Select
                        imgDice6.Refresh()
                    End If
            End Select
        Next

        'RED DICE
        For i As Integer = 1 To 6
            Select Case i
                Case 1
                    Dim diceresult As Integer
                    ' Keep box n holds white die n and red die n together; red die n is stored in
                    ' Dice(n+6), so red die 1 lands in Dice7.
                    If chkKeep1.Checked = False Then
                        ' The red die is drawn through RollDiceRed, and its digit goes into
                        ' DiceRolledRed, not DiceRolled.
                        diceresult = RollDiceRed()
                        Select Case diceresult
                            Case 1
                                imgDice1Red.Image = My.Resources.Dice1red
                                DiceRolledRed &= "1"
                                Dice7 = 1
                            Case 2
                                imgDice1Red.Image = My.Resources.Dice2red
                                DiceRolledRed &= "2"
                                Dice7 = 2
                            Case 3
                                imgDice1Red.Image = My.Resources.Dice3red
                                DiceRolledRed &= "3"
                                Dice7 = 3
                            Case 4
                                imgDice1Red.Image = My.Resources.Dice4red
                                DiceRolledRed &= "4"
                                Dice7 = 4
                            Case 5
                                imgDice1Red.Image = My.Resources.Dice5red
                                DiceRolledRed &= "5"
                                Dice7 = 5
                            Case 6
                                imgDice1Red.Image = My.Resources.Dice6red
                                DiceRolledRed &= "6"
                                Dice7 = 6
                        End Select
                        imgDice1Red.Refresh()
                    End If
                Case 2
                    Dim diceresult As Integer
                    If chkKeep2.Checked = False Then
                        diceresult = RollDiceRed()
                        Select Case diceresult
                            Case 1
                                imgDice2Red.Image = My.Resources.Dice1red
                                DiceRolledRed &= "1"
                                Dice8 = 1
                            Case 2
                                imgDice2Red.Image = My.Resources.Dice2red
                                DiceRolledRed &= "2"
                                Dice8 = 2
                            Case 3
                                imgDice2Red.Image = My.Resources.Dice3red
                                DiceRolledRed &= "3"
                                Dice8 = 3
                            Case 4
                                imgDice2Red.Image = My.Resources.Dice4red
                                DiceRolledRed &= "4"
                                Dice8 = 4
                            Case 5
                                imgDice2Red.Image = My.Resources.Dice5red
                                DiceRolledRed &= "5"
                                Dice8 = 5
                            Case 6
                                imgDice2Red.Image = My.Resources.Dice6red
                                DiceRolledRed &= "6"
                                Dice8 = 6
                        End Select
                        imgDice2Red.Refresh()
                    End If
                Case 3
                    Dim diceresult As Integer
                    If chkKeep3.Checked = False Then
                        diceresult = RollDiceRed()
                        Select Case diceresult
                            Case 1
                                imgDice3Red.Image = My.Resources.Dice1red
                                DiceRolledRed &= "1"
                                Dice9 = 1
                            Case 2
                                imgDice3Red.Image = My.Resources.Dice2red
                                DiceRolledRed &= "2"
                                Dice9 = 2
                            Case 3
                                imgDice3Red.Image = My.Resources.Dice3red
                                DiceRolledRed &= "3"
                                Dice9 = 3
                            Case 4
                                imgDice3Red.Image = My.Resources.Dice4red
                                DiceRolledRed &= "4"
                                Dice9 = 4
                            Case 5
                                imgDice3Red.Image = My.Resources.Dice5red
                                DiceRolledRed &= "5"
                                Dice9 = 5
                            Case 6
                                imgDice3Red.Image = My.Resources.Dice6red
                                DiceRolledRed &= "6"
                                Dice9 = 6
                        End Select
                        imgDice3Red.Refresh()
                    End If
                Case 4
                    Dim diceresult As Integer
                    If chkKeep4.Checked = False Then
                        diceresult = RollDiceRed()
                        Select Case diceresult
                            Case 1
                                imgDice4Red.Image = My.Resources.Dice1red
                                DiceRolledRed &= "1"
                                Dice10 = 1
                            Case 2
                                imgDice4Red.Image = My.Resources.Dice2red
                                DiceRolledRed &= "2"
                                Dice10 = 2
                            Case 3
                                imgDice4Red.Image = My.Resources.Dice3red
                                DiceRolledRed &= "3"
                                Dice10 = 3
                            Case 4
                                imgDice4Red.Image = My.Resources.Dice4red
                                DiceRolledRed &= "4"
                                Dice10 = 4
                            Case 5
                                imgDice4Red.Image = My.Resources.Dice5red
                                DiceRolledRed &= "5"
                                Dice10 = 5
                            Case 6
                                imgDice4Red.Image = My.Resources.Dice6red
                                DiceRolledRed &= "6"
                                Dice10 = 6
                        End Select
                        imgDice4Red.Refresh()
                    End If
                Case 5
                    Dim diceresult As Integer
                    If chkKeep5.Checked = False Then
                        diceresult = RollDiceRed()
                        Select Case diceresult
                            Case 1
                                imgDice5Red.Image = My.Resources.Dice1red
                                DiceRolledRed &= "1"
                                Dice11 = 1
                            Case 2
                                imgDice5Red.Image = My.Resources.Dice2red
                                DiceRolledRed &= "2"
                                Dice11 = 2
                            Case 3
                                imgDice5Red.Image = My.Resources.Dice3red
                                DiceRolledRed &= "3"
                                Dice11 = 3
                            Case 4
                                imgDice5Red.Image = My.Resources.Dice4red
                                DiceRolledRed &= "4"
                                Dice11 = 4
                            Case 5
                                imgDice5Red.Image = My.Resources.Dice5red
                                DiceRolledRed &= "5"
                                Dice11 = 5
                            Case 6
                                imgDice5Red.Image = My.Resources.Dice6red
                                DiceRolledRed &= "6"
                                Dice11 = 6
                        End Select
                        imgDice5Red.Refresh()
                    End If
                Case 6
                    Dim diceresult As Integer
                    If chkKeep6.Checked = False Then
                        diceresult = RollDiceRed()
                        Select Case diceresult
                            Case 1
                                imgDice6Red.Image = My.Resources.Dice1red
                                DiceRolledRed &= "1"
                                Dice12 = 1
                            Case 2
                                imgDice6Red.Image = My.Resources.Dice2red
                                DiceRolledRed &= "2"
                                Dice12 = 2
                            Case 3
                                imgDice6Red.Image = My.Resources.Dice3red
                                DiceRolledRed &= "3"
                                Dice12 = 3
                            Case 4
                                imgDice6Red.Image = My.Resources.Dice4red
                                DiceRolledRed &= "4"
                                Dice12 = 4
                            Case 5
                                imgDice6Red.Image = My.Resources.Dice5red
                                DiceRolledRed &= "5"
                                Dice12 = 5
                            Case 6
                                imgDice6Red.Image = My.Resources.Dice6red
                                DiceRolledRed &= "6"
                                Dice12 = 6
                        End Select
                        imgDice6Red.Refresh()
                    End If
            End Select
        Next

        'SOUND FILE
        If Sound = 1 Then My.Computer.Audio.Play(My.Resources.dice, AudioPlayMode.Background)

        ' Both buttons come back on here; on the fifth roll Keep, through AnalyzeCheckBoxes, turns
        ' btnRoll off again.
        btnRoll.Enabled = True
        btnKeep.Enabled = True

        'GET NUMBER OF DICE
        DiceCount = Len(DiceRolled)

        ' Yatky runs only after both loops, so it sees this roll's full set of twelve values.
        Yatky()

        'UPDATE ROUND COUNT AND SHUT DOWN AFTER 5th ROLL
        If Roll = 1 Then lblWinner.Text = "First round."
        If Roll = 2 Then lblWinner.Text = "Second round."
        If Roll = 3 Then lblWinner.Text = "Third round."
        If Roll = 4 Then lblWinner.Text = "Fourth round."
        ' On roll 5, Roll returns to 0, rolling is blocked and Keep ticks every box, which ends
        ' rolling for the turn through AnalyzeCheckBoxes.
        If Roll = 5 Then
            Roll = 0
            btnRoll.Enabled = False
            Keep()
        End If

        ' KeepFlag is cleared last on every roll; after a fifth roll this follows the KeepFlag of
        ' 1 that AnalyzeCheckBoxes has just set.
        KeepFlag = 0
    End Sub

    ''' <summary>
    ''' Scores ones. A position counts only when white die k and red die k (Dice k+6) both show 1,
    ''' and each such pair adds 2, so Count is the number of matching dice. The ones score is Count
    ''' itself: two matching pairs of ones give 4. A mixed pair such as white 1 with red 3 adds
    ''' nothing. The value goes to the active player's ones label, then ButtonsOff, TotalScore and,
    ''' outside the final round, the turn handover follow.
    ''' </summary>
    Public Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click       'scoring 1's
        Dim Count As Integer
        Count = 0
        If Dice1 = 1 And Dice7 = 1 Then
            Count = Count + 2
        End If
        If Dice2 = 1 And Dice8 = 1 Then
            Count = Count + 2
        End If
        If Dice3 = 1 And Dice9 = 1 Then
            Count = Count + 2
        End If
        If Dice4 = 1 And Dice10 = 1 Then
            Count = Count + 2
        End If
        If Dice5 = 1 And Dice11 = 1 Then
            Count = Count + 2
        End If
        If Dice6 = 1 And Dice12 = 1 Then
            Count = Count + 2
        End If
        DiceScore = Count
        L1 = DiceScore
        ' The If tests are separate; the single enabled player label selects the row, and with
        ' none enabled no label changes although L1 is still set.
        If lblPlayer1.Enabled = True Then
            lbl1_1.Text = L1
        End If
        If lblPlayer2.Enabled = True Then
            lbl2_1.Text = L1
        End If
        If lblPlayer3.Enabled = True Then
            lbl3_1.Text = L1
        End If
        If lblPlayer4.Enabled = True Then
            lbl4_1.Text = L1
        End If
        If lblPlayer5.Enabled = True Then
            lbl5_1.Text = L1
        End If
        If lblPlayer6.Enabled = True Then
            lbl6_1.Text = L1
        End If
        ' DiceScore is cleared once L1 holds the value, so the next category starts from 0.
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        ' LastTurn 0 is normal play. Any other value skips ResetTurn and IncrementPlayer, leaving
        ' the current player and turn state as they are after scoring.
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub

    ''' <summary>
    ''' Same pair test for twos. Count again counts matching dice, two per pair, and is then
    ''' multiplied by the face: three pairs of twos give Count 6 and a score of 12.
    ''' </summary>
    Public Sub btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.Click       'scoring 2's
        Dim Count As Integer
        Count = 0
        If Dice1 = 2 And Dice7 = 2 Then
            Count = Count + 2
        End If
        If Dice2 = 2 And Dice8 = 2 Then
            Count = Count + 2
        End If
        If Dice3 = 2 And Dice9 = 2 Then
            Count = Count + 2
        End If
        If Dice4 = 2 And Dice10 = 2 Then
            Count = Count + 2
        End If
        If Dice5 = 2 And Dice11 = 2 Then
            Count = Count + 2
        End If
        If Dice6 = 2 And Dice12 = 2 Then
            Count = Count + 2
        End If
        DiceScore = Count * 2
        L2 = DiceScore
        If lblPlayer1.Enabled = True Then
            lbl1_2.Text = L2
        End If
        If lblPlayer2.Enabled = True Then
            lbl2_2.Text = L2
        End If
        If lblPlayer3.Enabled = True Then
            lbl3_2.Text = L2
        End If
        If lblPlayer4.Enabled = True Then
            lbl4_2.Text = L2
        End If
        If lblPlayer5.Enabled = True Then
            lbl5_2.Text = L2
        End If
        If lblPlayer6.Enabled = True Then
            lbl6_2.Text = L2
        End If
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub

    ''' <summary>
    ''' Threes follow the same pattern: two matching pairs of threes give Count 4 and a score of 4 ×
    ''' 3 = 12. A white 3 beside a red 3 at different positions does not count.
    ''' </summary>
    Public Sub btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3.Click       'scoring 3's
        Dim Count As Integer
        Count = 0
        If Dice1 = 3 And Dice7 = 3 Then
            Count = Count + 2
        End If
        If Dice2 = 3 And Dice8 = 3 Then
            Count = Count + 2
        End If
        If Dice3 = 3 And Dice9 = 3 Then
            Count = Count + 2
        End If
        If Dice4 = 3 And Dice10 = 3 Then
            Count = Count + 2
        End If
        If Dice5 = 3 And Dice11 = 3 Then
            Count = Count + 2
        End If
        If Dice6 = 3 And Dice12 = 3 Then
            Count = Count + 2
        End If
        DiceScore = Count * 3
        L3 = DiceScore
        If lblPlayer1.Enabled = True Then
            lbl1_3.Text = L3
        End If
        If lblPlayer2.Enabled = True Then
            lbl2_3.Text = L3
        End If
        If lblPlayer3.Enabled = True Then
            lbl3_3.Text = L3
        End If
        If lblPlayer4.Enabled = True Then
            lbl4_3.Text = L3
        End If
        If lblPlayer5.Enabled = True Then
            lbl5_3.Text = L3
        End If
        If lblPlayer6.Enabled = True Then
            lbl6_3.Text = L3
        End If
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub

    ''' <summary>
    ''' Fours: one matching pair gives Count 2 and a score of 8. No match gives 0, which is still
    ''' written and ends the turn.
    ''' </summary>
    Public Sub btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.Click       'scoring 4's
        Dim Count As Integer
        Count = 0
        If Dice1 = 4 And Dice7 = 4 Then
            Count = Count + 2
        End If
        If Dice2 = 4 And Dice8 = 4 Then
            Count = Count + 2
        End If
        If Dice3 = 4 And Dice9 = 4 Then
            Count = Count + 2
        End If
        If Dice4 = 4 And Dice10 = 4 Then
            Count = Count + 2
        End If
        If Dice5 = 4 And Dice11 = 4 Then
            Count = Count + 2
        End If
        If Dice6 = 4 And Dice12 = 4 Then
            Count = Count + 2
        End If
        DiceScore = Count * 4
        L4 = DiceScore
        If lblPlayer1.Enabled = True Then
            lbl1_4.Text = L4
        End If
        If lblPlayer2.Enabled = True Then
            lbl2_4.Text = L4
        End If
        If lblPlayer3.Enabled = True Then
            lbl3_4.Text = L4
        End If
        If lblPlayer4.Enabled = True Then
            lbl4_4.Text = L4
        End If
        If lblPlayer5.Enabled = True Then
            lbl5_4.Text = L4
        End If
        If lblPlayer6.Enabled = True Then
            lbl6_4.Text = L4
        End If
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub

    ''' <summary>
    ''' Fives: three matching pairs give Count 6 and a score of 30.
    ''' </summary>
    Private Sub btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5.Click       'scoring 5's
        Dim Count As Integer
        Count = 0
        If Dice1 = 5 And Dice7 = 5 Then
            Count = Count + 2
        End If
        If Dice2 = 5 And Dice8 = 5 Then
            Count = Count + 2
        End If
        If Dice3 = 5 And Dice9 = 5 Then
            Count = Count + 2
        End If
        If Dice4 = 5 And Dice10 = 5 Then
            Count = Count + 2
        End If
        If Dice5 = 5 And Dice11 = 5 Then
            Count = Count + 2
        End If
        If Dice6 = 5 And Dice12 = 5 Then
            Count = Count + 2
        End If
        DiceScore = Count * 5
        L5 = DiceScore
        If lblPlayer1.Enabled = True Then
            lbl1_5.Text = L5
        End If
        If lblPlayer2.Enabled = True Then
            lbl2_5.Text = L5
        End If
        If lblPlayer3.Enabled = True Then
            lbl3_5.Text = L5
        End If
        If lblPlayer4.Enabled = True Then
            lbl4_5.Text = L5
        End If
        If lblPlayer5.Enabled = True Then
            lbl5_5.Text = L5
        End If
        If lblPlayer6.Enabled = True Then
            lbl6_5.Text = L5
        End If
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub

    ''' <summary>
    ''' Sixes: all six positions matching give Count 12 and the highest score in this group, 72.
    ''' </summary>
    Private Sub btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn6.Click       'scoring 6's
        Dim Count As Integer
        Count = 0
        If Dice1 = 6 And Dice7 = 6 Then
            Count = Count + 2
        End If
        If Dice2 = 6 And Dice8 = 6 Then
            Count = Count + 2
        End If
        If Dice3 = 6 And Dice9 = 6 Then
            Count = Count + 2
        End If
        If Dice4 = 6 And Dice10 = 6 Then
            Count = Count + 2
        End If
        If Dice5 = 6 And Dice11 = 6 Then
            Count = Count + 2
        End If
        If Dice6 = 6 And Dice12 = 6 Then
            Count = Count + 2
        End If
        DiceScore = Count * 6
        L6 = DiceScore
        If lblPlayer1.Enabled = True Then
            lbl1_6.Text = L6
        End If
        If lblPlayer2.Enabled = True Then
            lbl2_6.Text = L6
        End If
        If lblPlayer3.Enabled = True Then
            lbl3_6.Text = L6
        End If
        If lblPlayer4.Enabled = True Then
            lbl4_6.Text = L6
        End If
        If lblPlayer5.Enabled = True Then
            lbl5_6.Text = L6
        End If
        If lblPlayer6.Enabled = True Then
            lbl6_6.Text = L6
        End If
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub

    ' Score PAIRS
    Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'check for instance of pair
        Pairs()
        ' Pairs counts positions whose white and red dice show the same face, whatever the face.
        ' Two or more such positions, or a non-zero Joker, put the sum of all twelve dice into
        ' L1P. For example, white 3,3,1,2,5,6 and red 3,3,4,2,1,6 match at four positions and sum
        ' to 39. Otherwise L1P keeps its earlier value.
        Dim SumPairs1 As Integer
        Dim SumPairs2 As Integer
        If Pairs() >= 2 Or Joker > 0 Then      'if a pair is detected
            SumPairs1 = Dice1 + Dice2 + Dice3 + Dice4 + Dice5 + Dice6       'add up all non-pair dice
            SumPairs2 = Dice7 + Dice8 + Dice9 + Dice10 + Dice11 + Dice12    'add up all pair dice
            DiceScore = SumPairs1 + SumPairs2   'add up all dice
            L1P = DiceScore                     'assign score to pair column
        End If
        ' The label is written whether or not the test passed, so a failed test shows L1P's
        ' earlier value.
        If lblPlayer1.Enabled = True Then
            lbl1_1pair.Text = L1P
        End If
        If lblPlayer2.Enabled = True Then
            lbl2_1pair.Text = L1P
        End If
        If lblPlayer3.Enabled = True Then
            lbl3_1pair.Text = L1P
        End If
        If lblPlayer4.Enabled = True Then
            lbl4_1pair.Text = L1P
        End If
        If lblPlayer5.Enabled = True Then
            lbl5_1pair.Text = L1P
        End If
        If lblPlayer6.Enabled = True Then
            lbl6_1pair.Text = L1P
        End If
        ' Joker is cleared once a pair-based category has been scored.
        Joker = 0
        DiceScore = 0                           'reset for next throw
        ButtonsOff()                            'deactivate buttons
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    'count matching pairs
    Function Pairs() As Integer
        'check for pair instance
        Dim count As Integer
        ' Each of the 36 tests pairs a face with a position, and a position shows one face at a
        ' time, so the result is the number of positions k from 1 to 6 where white die k equals
        ' red die k, from 0 to 6. A white value of 0 never matches any face. Nothing is changed,
        ' so repeated calls return the same count.
        count = 0
        If Dice1 = 1 And Dice7 = 1 Then
            count = count + 1
        End If
        If Dice2 = 1 And Dice8 = 1 Then
            count = count + 1
        End If
        If Dice3 = 1 And Dice9 = 1 Then
            count = count + 1
        End If
        If Dice4 = 1 And Dice10 = 1 Then
            count = count + 1
        End If
        If Dice5 = 1 And Dice11 = 1 Then
            count = count + 1
        End If
        If Dice6 = 1 And Dice12 = 1 Then
            count = count + 1
        End If
        If Dice1 = 2 And Dice7 = 2 Then
            count = count + 1
        End If
        If Dice2 = 2 And Dice8 = 2 Then
            count = count + 1
        End If
        If Dice3 = 2 And Dice9 = 2 Then
            count = count + 1
        End If
        If Dice4 = 2 And Dice10 = 2 Then
            count = count + 1
        End If
        If Dice5 = 2 And Dice11 = 2 Then
            count = count + 1
        End If
        If Dice6 = 2 And Dice12 = 2 Then
            count = count + 1
        End If
        If Dice1 = 3 And Dice7 = 3 Then
            count = count + 1
        End If
        If Dice2 = 3 And Dice8 = 3 Then
            count = count + 1
        End If
        If Dice3 = 3 And Dice9 = 3 Then
            count = count + 1
        End If
        If Dice4 = 3 And Dice10 = 3 Then
            count = count + 1
        End If
        If Dice5 = 3 And Dice11 = 3 Then
            count = count + 1
        End If
        If Dice6 = 3 And Dice12 = 3 Then
            count = count + 1
        End If
        If Dice1 = 4 And Dice7 = 4 Then
            count = count + 1
        End If
        If Dice2 = 4 And Dice8 = 4 Then
            count = count + 1
        End If
        If Dice3 = 4 And Dice9 = 4 Then
            count = count + 1
        End If
        If Dice4 = 4 And Dice10 = 4 Then
            count = count + 1
        End If
        If Dice5 = 4 And Dice11 = 4 Then
            count = count + 1
        End If
        If Dice6 = 4 And Dice12 = 4 Then
            count = count + 1
        End If
        If Dice1 = 5 And Dice7 = 5 Then
            count = count + 1
        End If
        If Dice2 = 5 And Dice8 = 5 Then
            count = count + 1
        End If
        If Dice3 = 5 And Dice9 = 5 Then
            count = count + 1
        End If
        If Dice4 = 5 And Dice10 = 5 Then
            count = count + 1
        End If
        If Dice5 = 5 And Dice11 = 5 Then
            count = count + 1
        End If
        If Dice6 = 5 And Dice12 = 5 Then
            count = count + 1
        End If
        If Dice1 = 6 And Dice7 = 6 Then
            count = count + 1
        End If
        If Dice2 = 6 And Dice8 = 6 Then
            count = count + 1
        End If
        If Dice3 = 6 And Dice9 = 6 Then
            count = count + 1
        End If
        If Dice4 = 6 And Dice10 = 6 Then
            count = count + 1
        End If
        If Dice5 = 6 And Dice11 = 6 Then
            count = count + 1
        End If
        If Dice6 = 6 And Dice12 = 6 Then
            count = count + 1
        End If
        Return count
    End Function
    'score n of a kind
    Function Kind(ByVal n As Integer) As Integer
        'check for n matching pairs of one face
        Dim count As Integer
        Dim face As Integer
        Dim SumPairs1 As Integer
        Dim SumPairs2 As Integer
        ' For each face, counts the positions k from 1 to 6 where die k and die k+6 both show it.
        ' Once n or more pairs show the same face, the score is the total of all twelve dice;
        ' otherwise it is 0. Nothing is changed, so calling it twice gives the same value.
        For face = 1 To 6
            ' count restarts for each face, so pairs of different faces never add together. White
            ' 4,4,5,1,2,3 with red 4,4,5,6,6,6 gives Kind(2) = 19 + 31 = 50 but Kind(3) = 0.
            count = 0
            If Dice1 = face And Dice7 = face Then
                count = count + 1
            End If
            If Dice2 = face And Dice8 = face Then
                count = count + 1
            End If
            If Dice3 = face And Dice9 = face Then
                count = count + 1
            End If
            If Dice4 = face And Dice10 = face Then
                count = count + 1
            End If
            If Dice5 = face And Dice11 = face Then
                count = count + 1
            End If
            If Dice6 = face And Dice12 = face Then
                count = count + 1
            End If
            ' The first qualifying face from 1 up returns. Because the score is always the whole
            ' twelve-dice sum, which face qualified does not change the value.
            If count >= n Then
                SumPairs1 = Dice1 + Dice2 + Dice3 + Dice4 + Dice5 + Dice6       'add up all white dice
                SumPairs2 = Dice7 + Dice8 + Dice9 + Dice10 + Dice11 + Dice12    'add up all red dice
                Return SumPairs1 + SumPairs2
            End If
        Next face
        ' An n of 0 or less already qualifies at face 1 and returns the sum; an n above 6 can
        ' never be reached, so the result is 0.
        Return 0
    End Function
    'score two pairs
    Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'check for instance of pair
        Pairs()
        ' Works like the pairs category but needs three or more matching positions, or a non-zero
        ' Joker, and stores the twelve-dice sum in L2P; otherwise L2P keeps its earlier value and
        ' that is what is shown.
        Dim SumPairs1 As Integer
        Dim SumPairs2 As Integer
        If Pairs() >= 3 Or Joker > 0 Then      'if three pairs are detected
            SumPairs1 = Dice1 + Dice2 + Dice3 + Dice4 + Dice5 + Dice6       'add up all non-pair dice
            SumPairs2 = Dice7 + Dice8 + Dice9 + Dice10 + Dice11 + Dice12    'add up all pair dice
            DiceScore = SumPairs1 + SumPairs2   'add up all dice
            L2P = DiceScore                     'assign score to pair column
        End If
        If lblPlayer1.Enabled = True Then
            lbl1_2pairs.Text = L2P
        End If
        If lblPlayer2.Enabled = True Then
            lbl2_2pairs.Text = L2P
        End If
        If lblPlayer3.Enabled = True Then
            lbl3_2pairs.Text = L2P
        End If
        If lblPlayer4.Enabled = True Then
            lbl4_2pairs.Text = L2P
        End If
        If lblPlayer5.Enabled = True Then
            lbl5_2pairs.Text = L2P
        End If
        If lblPlayer6.Enabled = True Then
            lbl6_2pairs.Text = L2P
        End If
        Joker = 0
        DiceScore = 0                           'reset for next throw
        ButtonsOff()                            'deactivate buttons
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    'score 3 of a kind
    Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'check for instance of pair
        Pairs()
        ' Needs four or more matching positions of any faces, or a Joker; the score is again the
        ' whole twelve-dice sum, stored in L3K.
        Dim SumPairs1 As Integer
        Dim SumPairs2 As Integer
        If Pairs() >= 4 Or Joker > 0 Then      'if three of a kind is detected
            SumPairs1 = Dice1 + Dice2 + Dice3 + Dice4 + Dice5 + Dice6       'add up all non-pair dice
            SumPairs2 = Dice7 + Dice8 + Dice9 + Dice10 + Dice11 + Dice12    'add up all pair dice
            DiceScore = SumPairs1 + SumPairs2   'add up all dice
            L3K = DiceScore                     'assign score to 3 of a kind column
        End If
        If lblPlayer1.Enabled = True Then
            lbl1_3kind.Text = L3K
        End If
        If lblPlayer2.Enabled = True Then
            lbl2_3kind.Text = L3K
        End If
        If lblPlayer3.Enabled = True Then
            lbl3_3kind.Text = L3K
        End If
        If lblPlayer4.Enabled = True Then
            lbl4_3kind.Text = L3K
        End If
        If lblPlayer5.Enabled = True Then
            lbl5_3kind.Text = L3K
        End If
        If lblPlayer6.Enabled = True Then
            lbl6_3kind.Text = L3K
        End If
        Joker = 0
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()           'move to next player
        End If
    End Sub
    'score four of a kind
    Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'check for instance of pair
        Pairs()
        ' Needs exactly five matching positions: four or six do not qualify unless Joker is
        ' non-zero. The twelve-dice sum is stored in L4K, which otherwise keeps its earlier value.
        Dim SumPairs1 As Integer
        Dim SumPairs2 As Integer
        If Pairs() = 5 Or Joker > 0 Then      'if five pairs are detected
            SumPairs1 = Dice1 + Dice2 + Dice3 + Dice4 + Dice5 + Dice6       'add up all non-pair dice
            SumPairs2 = Dice7 + Dice8 + Dice9 + Dice10 + Dice11 + Dice12    'add up all pair dice
            DiceScore = SumPairs1 + SumPairs2   'add up all dice
            L4K = DiceScore                     'assign score to 4 of a kind column
        End If
        If lblPlayer1.Enabled = True Then
            lbl1_4kind.Text = L4K
        End If
        If lblPlayer2.Enabled = True Then
            lbl2_4kind.Text = L4K
        End If
        If lblPlayer3.Enabled = True Then
            lbl3_4kind.Text = L4K
        End If
        If lblPlayer4.Enabled = True Then
            lbl4_4kind.Text = L4K
        End If
        If lblPlayer5.Enabled = True Then
            lbl5_4kind.Text = L4K
        End If
        If lblPlayer6.Enabled = True Then
            lbl6_4kind.Text = L4K
        End If
        Joker = 0
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()           'move to next player
        End If
    End Sub
    'score full house
    Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Scores from Kind(2): at least two matching positions showing one face give the
        ' twelve-dice sum, anything else gives 0. LFH is overwritten every time, and Joker takes
        ' no part. With white 4,4,5,1,2,3 and red 4,4,5,6,6,6 the result is 50.
        Kind(2)
        LFH = Kind(2)                 'assign score to full house column
        If lblPlayer1.Enabled = True Then
            lbl1_house.Text = LFH
        End If
        If lblPlayer2.Enabled = True Then
            lbl2_house.Text = LFH
        End If
        If lblPlayer3.Enabled = True Then
            lbl3_house.Text = LFH
        End If
        If lblPlayer4.Enabled = True Then
            lbl4_house.Text = LFH
        End If
        If lblPlayer5.Enabled = True Then
            lbl5_house.Text = LFH
        End If
        If lblPlayer6.Enabled = True Then
            lbl6_house.Text = LFH
        End If
        ' Joker is cleared here as well, though Kind does not read it.
        Joker = 0
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()           'move to next player
        End If
    End Sub
    'score 3 of a kind
    Public Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Kind(3) needs three matching positions that show the same face. The sum or 0 goes to LSS
        ' and to the active player's sstraight label.
        Kind(3)
        LSS = Kind(3)
        If lblPlayer1.Enabled = True Then lbl1_sstraight.Text = LSS
        If lblPlayer2.Enabled = True Then lbl2_sstraight.Text = LSS
        If lblPlayer3.Enabled = True Then lbl3_sstraight.Text = LSS
        If lblPlayer4.Enabled = True Then lbl4_sstraight.Text = LSS
        If lblPlayer5.Enabled = True Then lbl5_sstraight.Text = LSS
        If lblPlayer6.Enabled = True Then lbl6_sstraight.Text = LSS
        Joker = 0
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    'score 4 of a kind
    Public Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Kind(4) needs four matching positions that show the same face. The sum or 0 goes to LS
        ' and the active player's straight label.
        Kind(4)
        LS = Kind(4)
        If lblPlayer1.Enabled = True Then lbl1_straight.Text = LS
        If lblPlayer2.Enabled = True Then lbl2_straight.Text = LS
        If lblPlayer3.Enabled = True Then lbl3_straight.Text = LS
        If lblPlayer4.Enabled = True Then lbl4_straight.Text = LS
        If lblPlayer5.Enabled = True Then lbl5_straight.Text = LS
        If lblPlayer6.Enabled = True Then lbl6_straight.Text = LS
        Joker = 0
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    'score chance
    Public Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Chance is the sum of all twelve dice; a discarded pair reads 0.
        Dim a As Integer = Dice1 + Dice2 + Dice3 + Dice4 + Dice5 + Dice6
        ' The highest chance score is 72, with all twelve dice at 6.
        Dim b As Integer = Dice7 + Dice8 + Dice9 + Dice10 + Dice11 + Dice12
        DiceScore = a + b
        ' The label shows DiceScore before it is copied into LCH and cleared.
        If lblPlayer1.Enabled = True Then lbl1_chance.Text = DiceScore
        If lblPlayer2.Enabled = True Then lbl2_chance.Text = DiceScore
        If lblPlayer3.Enabled = True Then lbl3_chance.Text = DiceScore
        If lblPlayer4.Enabled = True Then lbl4_chance.Text = DiceScore
        If lblPlayer5.Enabled = True Then lbl5_chance.Text = DiceScore
        If lblPlayer6.Enabled = True Then lbl6_chance.Text = DiceScore
        LCH = DiceScore
        DiceScore = 0
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub
    'score YATKY
    Public Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Yatky sets Joker 1 for five alike in both colours and Joker 2 for six alike.
        If Joker = 1 Then
            LY = 100
        ElseIf Joker = 2 Then
            LY = 200
        Else
            LY = 0
        End If
        ' ElseIf stops at the first enabled player label, so exactly one of Y1 to Y6 and its label
        ' is set, or none when no player is enabled. Unlike the other categories, this one clears
        ' neither Joker nor DiceScore.
        If lblPlayer1.Enabled = True Then
            Y1 = LY
            lbl1_yatky.Text = LY
        ElseIf lblPlayer2.Enabled = True Then
            Y2 = LY
            lbl2_yatky.Text = LY
        ElseIf lblPlayer3.Enabled = True Then
            Y3 = LY
            lbl3_yatky.Text = LY
        ElseIf lblPlayer4.Enabled = True Then
            Y4 = LY
            lbl4_yatky.Text = LY
        ElseIf lblPlayer5.Enabled = True Then
            Y5 = LY
            lbl5_yatky.Text = LY
        ElseIf lblPlayer6.Enabled = True Then
            Y6 = LY
            lbl6_yatky.Text = LY
        End If
        ' As in every category, the buttons go off before TotalScore and the possible turn
        ' handover.
        ButtonsOff()
        TotalScore()
        If LastTurn = 0 Then
            ResetTurn()
            IncrementPlayer()
        End If
    End Sub

    ''' <summary>
    ''' Ends a scoring choice by disabling every category button, so the same roll cannot be scored
    ''' twice, and clears the white dice values.
    ''' </summary>
    Sub ButtonsOff()
        ' All fifteen category buttons are switched off together: btn1 to btn6 for the faces and
        ' Button1 to Button9 for the combinations.
        Button1.Enabled = False
        btn1.Enabled = False
        Button2.Enabled = False
        btn2.Enabled = False
        Button3.Enabled = False
        btn3.Enabled = False
        Button4.Enabled = False
        btn4.Enabled = False
        Button5.Enabled = False
        btn5.Enabled = False
        Button6.Enabled = False
        btn6.Enabled = False
        Button7.Enabled = False
        Button8.Enabled = False
        Button9.Enabled = False
        ' Only the white dice values are cleared here; Dice7 to Dice12 keep their last values.
        Dice1 = 0
        Dice2 = 0
        Dice3 = 0
        Dice4 = 0
        Dice5 = 0
        Dice6 = 0
    End Sub

#End Region

End Class

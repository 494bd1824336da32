' Runs the menus, the Keep and Pass buttons and the turn display for a six-dice game, and shares
' its state through form fields. Go makes the menu checkmarks and cash labels match PlayerNumber,
' C and the saved settings. Keep adds the pending match score MD to the running total TS and locks
' the dice that show DiceMatched. When all six keep boxes are checked, it re-initializes the
' images and turns Roll back on. Pass works out whose turn it is from the one enabled player
' label, calls that player's routine, and calls EndGame if the turn text then reads "Game ends.".
Partial Public Class Dice10k_6DiceForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies state into the menus: a PlayerNumber outside 1 to 6 leaves every player checkmark
    ''' cleared, and a C other than 100 or 1000 leaves the cash checkmarks as they were.
    ''' </summary>
    Public Sub Go()
        ClearPlayerCheckmarks()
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

        If C = 1000 Then
            ThousandMenu.Checked = True
            HundredMenu.Checked = False
        End If

        If C = 100 Then
            ThousandMenu.Checked = False
            HundredMenu.Checked = True
        End If

        ' The cash labels are filled from the persisted settings, not from C1 to C6, so they show
        ' whatever the last My.Settings.Save stored.
        lblCash1.Text = My.Settings.D6Cash1
        lblCash2.Text = My.Settings.D6Cash2
        lblCash3.Text = My.Settings.D6Cash3
        lblCash4.Text = My.Settings.D6Cash4
        lblCash5.Text = My.Settings.D6Cash5
        lblCash6.Text = My.Settings.D6Cash6

        ' Focus goes to the first name box only when it is empty, so a game with names already
        ' entered is left alone.
        If txtName1.Text = "" Then txtName1.Focus()
    End Sub

#Region " Menu Selections "

    Private Sub NewGameMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewGameMenu.Click

        NewGame()

    End Sub

    Private Sub ResetMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetMenu.Click

        ' Dialog1 is shared by Reset and Exit, so its caption and label are rewritten before each
        ' use.
        With Dialog1
            .Text = "Reset game?"
            .Label1.Text = "Are you sure you want to reset the game?"
            .ShowDialog()   'This replaces .Show() syntax and is used so response can then be trapped below.

            ' Only OK resets the game; Cancel or closing the dialog leaves it untouched.
            If .DialogResult = Windows.Forms.DialogResult.OK Then
                'When DialogResult = "OK", the game is reset and begins new with old players and settings.
                Store = 0
                ' Store was just set to 0, which marks the game as unsaved, so Exit will prompt
                ' again later. The settings are saved between the two ResetGame calls.
                ResetGame()
                My.Settings.Save()
                ResetGame()
            End If
        End With
    End Sub

    Private Sub SaveMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveMenu.Click

        ' Store = 1 makes a later Exit save silently instead of asking.
        Store = 1
        SaveGame()
        My.Settings.Save()

    End Sub

    Private Sub ExitMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitMenu.Click
        ' Store 1 saves without asking and Store 0 asks the user. Any other value skips both and
        ' just closes the form.
        If Store = 1 Then
            'Update Settings.
            SaveGame()
            My.Settings.Save()
        End If
        If Store = 0 Then
            With Dialog1
                .Text = "Save game?"
                .Label1.Text = "Would you like to save the game before closing?"
                .ShowDialog()

                ' Cancel discards everything, because My.Settings.Reset restores the default
                ' settings. A result other than OK or Cancel saves nothing but still closes the
                ' form.
                If .DialogResult = Windows.Forms.DialogResult.Cancel Then
                    'When DialogResult = "Cancel", the game is reset and nothing is saved.
                    ResetGame()
                    My.Settings.Reset()
                ElseIf .DialogResult = Windows.Forms.DialogResult.OK Then
                    'When Dialog result = "OK", everything is saved.
                    SaveGame()
                    My.Settings.Save()
                End If
            End With
        End If
        ' The sound plays in the background, so Close runs at once instead of waiting for it to
        ' finish.
        If Sound = 1 Then My.Computer.Audio.Play(My.Resources.goodbye, AudioPlayMode.Background)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each player-count handler clears all six checkmarks first, so only the chosen count stays
    ''' checked.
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
    ''' Sound holds 1 or 0, and every Audio.Play call in this form checks for 1.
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
    ''' With the one-player item checked there is no cash: C1 is cleared and its label is blanked.
    ''' Otherwise all six stakes become 1000 whatever the player count, so three players still get
    ''' C4 to C6 set. C is stored last so Go can restore this checkmark later.
    ''' </summary>
    Private Sub ThousandMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThousandMenu.Click
        ThousandMenu.Checked = True
        HundredMenu.Checked = False
        If OneMenu.Checked = True Then
            C1 = Nothing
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

    ''' <summary>
    ''' Mirrors the thousand handler with 100. For example, with four players, lblCash1 to lblCash6
    ''' all show 100.
    ''' </summary>
    Private Sub HundredMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HundredMenu.Click

        ThousandMenu.Checked = False
        HundredMenu.Checked = True
        If OneMenu.Checked = True Then
            C1 = Nothing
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

    Private Sub ContentsMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContentsMenu.Click
        ' The help file location is read from the HelpNamespace of DG2Help.
        Help.ShowHelp(Me, DG2Help.HelpNamespace)

    End Sub

    Private Sub AboutMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutMenu.Click
        ' About is shown modeless, so the game form stays usable while it is open.
        About.Show()
    End Sub

#End Region

#Region " Declare shared variables and routines (Sub Routines) "

    ''' <summary>
    ''' Disables all six player labels and then enables only the chosen one. Pass relies on that
    ''' single enabled label to find the current player. A count outside 1 to 6 leaves every label
    ''' disabled and the turn text unchanged.
    ''' </summary>
    Public Sub ActivatePlayer(ByVal count As Integer)
        lblPlayer1.Enabled = False
        lblPlayer2.Enabled = False
        lblPlayer3.Enabled = False
        lblPlayer4.Enabled = False
        lblPlayer5.Enabled = False
        lblPlayer6.Enabled = False
        Select Case count
            Case Is = 1
                lblPlayer1.Enabled = True
                lblPlayersTurn.Text = lblPlayer1.Text & " - ROLL DICE."
            Case Is = 2
                lblPlayer2.Enabled = True
                lblPlayersTurn.Text = lblPlayer2.Text & " - ROLL DICE."
            Case Is = 3
                lblPlayer3.Enabled = True
                lblPlayersTurn.Text = lblPlayer3.Text & " - ROLL DICE."
            Case Is = 4
                lblPlayer4.Enabled = True
                lblPlayersTurn.Text = lblPlayer4.Text & " - ROLL DICE."
            Case Is = 5
                lblPlayer5.Enabled = True
                lblPlayersTurn.Text = lblPlayer5.Text & " - ROLL DICE."
            Case Is = 6
                lblPlayer6.Enabled = True
                lblPlayersTurn.Text = lblPlayer6.Text & " - ROLL DICE."
        End Select

    End Sub

    ''' <summary>
    ''' The nested checks act as an AND: only when all six dice are kept are the images
    ''' re-initialized and Roll turned back on. Any unkept die leaves everything unchanged.
    ''' </summary>
    Private Sub AnalyzeCheckBoxes()
        If chkKeep1.Checked = True Then
            If chkKeep2.Checked = True Then
                If chkKeep3.Checked = True Then
                    If chkKeep4.Checked = True Then
                        If chkKeep5.Checked = True Then
                            If chkKeep6.Checked = True Then
                                ' ClickFlag is 1 only for the duration of the InitImages call.
                                ClickFlag = 1
                                InitImages()
                                ClickFlag = 0
                                btnRoll.Enabled = True
                                KeepFlag = 1
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub
#End Region

#Region " Keep Dice Button Subroutine "

    Private Sub btnKeep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeep.Click
        btnPass.Enabled = True  'Turn on Pass button
        If Sound = 1 Then My.Computer.Audio.Play(My.Resources.pop, AudioPlayMode.Background)


        ' The pending match score is added to the running total; for example, TS 350 plus MD 200
        ' shows 550.
        TS = TS + MD
        lblTotalScore.Text = TS

        ' ClickFlag stays at 1 while the keep boxes are set below and goes back to 0 once they are
        ' done.
        ClickFlag = 1

        Dim DN As Integer 'Dice Number Integer
        Dim side As Integer

        'Set up to check for scenarios if player wants "ALL SIX" score!
        If Strt = True Or ThreeP = True Or Two3K = True Then
            ' When any of Strt, ThreeP or Two3K is set, every die is kept and locked whatever its
            ' face.
            chkKeep1.Checked = True
            chkKeep1.Enabled = False
            chkKeep2.Checked = True
            chkKeep2.Enabled = False
            chkKeep3.Checked = True
            chkKeep3.Enabled = False
            chkKeep4.Checked = True
            chkKeep4.Enabled = False
            chkKeep5.Checked = True
            chkKeep5.Enabled = False
            chkKeep6.Checked = True
            chkKeep6.Enabled = False
        Else
            ' Otherwise each unkept die whose face equals DiceMatched is checked and disabled. For
            ' example, with DiceMatched 5 and faces 5,2,5,5,3,1, dice 1, 3 and 4 are locked. Dice
            ' kept earlier are skipped, so they stay locked.
            For side = 1 To 6
                Select Case side

                    Case 1
                        If chkKeep1.Checked = False Then
                            DN = ReturnDiceNumber(1)
                            If DN = DiceMatched Then
                                chkKeep1.Checked = True
                                chkKeep1.Enabled = False
                            End If
                        End If
                    Case Is = 2
                        If chkKeep2.Checked = False Then
                            DN = ReturnDiceNumber(2)
                            If DN = DiceMatched Then
                                chkKeep2.Checked = True
                                chkKeep2.Enabled = False
                            End If
                        End If
                    Case Is = 3
                        If chkKeep3.Checked = False Then
                            DN = ReturnDiceNumber(3)
                            If DN = DiceMatched Then
                                chkKeep3.Checked = True
                                chkKeep3.Enabled = False
                            End If
                        End If
                    Case Is = 4
                        If chkKeep4.Checked = False Then
                            DN = ReturnDiceNumber(4)
                            If DN = DiceMatched Then
                                chkKeep4.Checked = True
                                chkKeep4.Enabled = False
                            End If
                        End If
                    Case Is = 5
                        If chkKeep5.Checked = False Then
                            DN = ReturnDiceNumber(5)
                            If DN = DiceMatched Then
                                chkKeep5.Checked = True
                                chkKeep5.Enabled = False
                            End If
                        End If
                    Case Is = 6
                        If chkKeep6.Checked = False Then
                            DN = ReturnDiceNumber(6)
                            If DN = DiceMatched Then
                                chkKeep6.Checked = True
                                chkKeep6.Enabled = False
                            End If
                        End If
                End Select
            Next
        End If
        ' MD is cleared after it has been added and Keep is disabled, so a second click cannot add
        ' the same score again.
        lblMatchDice.Text = ""
        MD = 0
        ClickFlag = 0
        btnKeep.Enabled = False
        ' Runs after the locking above, so keeping the last dice triggers the all-six case
        ' straight away.
        AnalyzeCheckBoxes()
        KeepFlag = 1 'Keep Flag is reset here
        lblPlayersTurn.Text = "ROLL DICE or PASS."

        'Reset the game play only scenarios 
        Strt = False
        ' The three flags are cleared after use, so the next Keep goes back to face matching.
        ThreeP = False
        Two3K = False

    End Sub

#End Region

#Region " Pass Button Subroutine "

    Private Sub btnPass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPass.Click
        ' Focus is moved to Label1 so neither button keeps it.
        Label1.Focus()

        ' Only when the lost amount text is exactly "0" is the running total wiped. Any other
        ' text, including blank, keeps TS.
        If lblLostAmount.Text = "0" Then
            lblTotalScore.Text = "0"
            TS = 0
        End If

        lblLostAmount.Text = ""
        LA = 0
        btnRoll.Enabled = True
        btnPass.Enabled = False
        ' The enabled player label set by ActivatePlayer marks the current player. If none of
        ' players 1 to 5 is enabled, the Else branch calls Player6.
        If lblPlayer1.Enabled = True Then
            Player1()
        ElseIf lblPlayer2.Enabled = True Then
            Player2()
        ElseIf lblPlayer3.Enabled = True Then
            Player3()
        ElseIf lblPlayer4.Enabled = True Then
            Player4()
        ElseIf lblPlayer5.Enabled = True Then
            Player5()
        Else
            Player6()
        End If

        ' The literal text is checked after the player routine has run, so that routine's turn
        ' message decides whether EndGame is called.
        If lblPlayersTurn.Text = "Game ends." Then
            EndGame()
        End If
    End Sub
#End Region

End Class

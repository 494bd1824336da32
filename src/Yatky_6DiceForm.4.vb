' Restores the menu checkmarks and each player's cash label from saved settings when a game
' starts, and handles the New Game, Reset, Save and Exit menu commands. The shared Store flag ties
' the menus together. Save sets it to 1, so Exit then saves without asking. Reset sets it to 0, so
' Exit asks through Dialog1 whether to save. Settings persist through My.Settings, and SaveGame is
' called before each Save in the save paths.
Partial Public Class Yatky_6DiceForm
    Inherits System.Windows.Forms.Form

#Region "Yatky Form Code"

#Region "Play Game"

    'Start Game
    Public Sub Go()

        ' All player-count checkmarks are cleared first, so only the one matching PlayerNumber
        ' ends up checked; a value outside 1 to 6 leaves none checked.
        ClearPlayerCheckmarks()

        'Restore Player, Cash, Time and Higher/Lower values
        If (PlayerNumber = 1) Then
            SetPlayerNumber(1)
            OneMenu.Checked = True
        End If

        If (PlayerNumber = 2) Then
            SetPlayerNumber(2)
            TwoMenu.Checked = True
        End If

        If (PlayerNumber = 3) Then
            SetPlayerNumber(3)
            ThreeMenu.Checked = True
        End If

        If (PlayerNumber = 4) Then
            SetPlayerNumber(4)
            FourMenu.Checked = True
        End If

        If (PlayerNumber = 5) Then
            SetPlayerNumber(5)
            FiveMenu.Checked = True
        End If

        If (PlayerNumber = 6) Then
            SetPlayerNumber(6)
            SixMenu.Checked = True
        End If


        ' Only 1000 and 100 update the stake checkmarks; any other value of C leaves both items as
        ' they were.
        If (C = 1000) Then
            ThousandMenu.Checked = True
            HundredMenu.Checked = False
        End If

        If (C = 100) Then
            ThousandMenu.Checked = False
            HundredMenu.Checked = True
        End If


        ' Cash labels show the values held by My.Settings, which are those from the last save
        ' unless settings were reset.
        lblCash1.Text = My.Settings.Y6Cash1
        lblCash2.Text = My.Settings.Y6Cash2
        lblCash3.Text = My.Settings.Y6Cash3
        lblCash4.Text = My.Settings.Y6Cash4
        lblCash5.Text = My.Settings.Y6Cash5
        lblCash6.Text = My.Settings.Y6Cash6

        'Focus
        If (txtName1.Text = "") Then
            txtName1.Focus()
        End If

        EnterHiScore()
    End Sub

#End Region
#Region "Menu Code"
    'Start New Game
    Private Sub NewGameMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewGameMenu.Click

        NewGame()

    End Sub

    'Reset Game
    Private Sub ResetMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetMenu.Click

        With Dialog1
            .Text = "Reset game?"
            .Label1.Text = "Are you sure you want to reset the game?"
            .ShowDialog()
            ' Only OK performs the reset, and ResetGame runs both before and after the settings
            ' are saved.
            If (.DialogResult = Windows.Forms.DialogResult.OK) Then 'yes
                Store = 0
                ResetGame()
                'Remove any player name or cash values
                My.Settings.Save()
                ResetGame()
            End If
        End With
    End Sub

    'Save Game Menu Item
    Private Sub SaveMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveMenu.Click

        ' Marking the game as stored makes Exit save silently.
        Store = 1
        SaveGame()
        My.Settings.Save()

    End Sub

    'Exit Game Menu Item
    Private Sub ExitMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitMenu.Click
        Dim d As Dialog1
        If (Store = 1) Then
            SaveGame()
            My.Settings.Save()
        End If

        ' Cancel resets the game and returns the settings to their defaults, OK saves, and any
        ' other result changes nothing.
        If (Store = 0) Then
            d = Dialog1
            d.Text = "Save game?"
            d.Label1.Text = "Would you like to save the game before closing?"
            d.ShowDialog()

            If (d.DialogResult = Windows.Forms.DialogResult.Cancel) Then
                ResetGame()
                My.Settings.Reset()
            ElseIf (d.DialogResult = Windows.Forms.DialogResult.OK) Then
                SaveGame()
                My.Settings.Save()
            End If
            d = Nothing
        End If

        ' Background play lets Close proceed without waiting for the sound to finish.
        If (Sound = 1) Then
            My.Computer.Audio.Play(My.Resources.goodbye, AudioPlayMode.Background)
        End If

        Me.Close()

    End Sub

#End Region

#End Region


End Class

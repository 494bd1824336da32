' Keeps the five-dice form's menus and labels in step with its game state. Go matches checkmarks,
' cash labels and name focus to the stored player count and C, then calls EnterHiScore; the click
' handlers change those values later. Store links saving to exiting: SaveMenu sets it to 1,
' ResetMenu to 0, and ExitMenu reads it to either save silently or ask first. Dialog1 serves both
' the reset and the exit prompts.
Option Explicit On
Partial Public Class Yatky_5DiceForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clearing every player checkmark first leaves only the item matching PlayerNumber checked; a
    ''' value outside 1 to 6 leaves none checked and skips SetPlayerNumber.
    ''' </summary>
    Sub Go()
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
        ' If C is neither 1000 nor 100, both checkmarks keep their current state.
        If C = 1000 Then
            ThousandMenu.Checked = True
            HundredMenu.Checked = False
        End If
        If C = 100 Then
            ThousandMenu.Checked = False
            HundredMenu.Checked = True
        End If
        ' The cash labels come from the saved Y5Cash settings, not from C1 to C6.
        lblCash1.Text = My.Settings.Y5Cash1
        lblCash2.Text = My.Settings.Y5Cash2
        lblCash3.Text = My.Settings.Y5Cash3
        lblCash4.Text = My.Settings.Y5Cash4
        lblCash5.Text = My.Settings.Y5Cash5
        lblCash6.Text = My.Settings.Y5Cash6
        ' Focus moves to the first name box only when it is empty.
        If txtName1.Text = "" Then
            txtName1.Focus()
        End If
        EnterHiScore()
    End Sub

    Private Sub NewGameMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewGameMenu.Click
        NewGame()
    End Sub

    Private Sub ResetMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResetMenu.Click
        ' Because Dialog1 is shared, its title and prompt are set before each ShowDialog; only OK
        ' resets, and any other result leaves the game untouched.
        With Dialog1
            .Text = "Reset game?"
            .Label1.Text = "Are you sure you want to reset the game?"
            .ShowDialog()
            If .DialogResult = DialogResult.OK Then
                ' With Store at 0, the next exit asks whether to save.
                Store = 0
                ResetGame()
                My.Settings.Save()
                ResetGame()
            End If
        End With
    End Sub

    Private Sub SaveMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveMenu.Click
        ' With Store at 1, ExitMenu saves without asking.
        Store = 1
        SaveGame()
        My.Settings.Save()
        SaveGame()
    End Sub

    Private Sub ExitMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitMenu.Click
        ' A Store value other than 0 or 1 skips both branches, so the form closes without saving
        ' or asking.
        If Store = 1 Then
            SaveGame()
            My.Settings.Save()
        End If
        If Store = 0 Then
            'ask to save
            With Dialog1
                .Text = "Save game?"
                .Label1.Text = "Would you like to save the game before closing?"
                .ShowDialog()
                ' Cancel runs ResetGame and then My.Settings.Reset, which restores the default
                ' settings; a result other than Cancel or OK changes nothing.
                If .DialogResult = DialogResult.Cancel Then
                    ResetGame()
                    My.Settings.Reset()
                ElseIf .DialogResult = DialogResult.OK Then
                    SaveGame()
                    My.Settings.Save()
                End If
            End With
        End If
        ' Background mode lets Me.Close run without waiting for the clip to finish.
        If Sound = 1 Then
            My.Computer.Audio.Play(My.Resources.goodbye, AudioPlayMode.Background)
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each player-count item clears all checks before setting the count, so exactly one item stays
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
    ''' ExitMenu reads Sound, and a value of 1 plays the goodbye clip.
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
    ''' All six values and labels become 1000 at once, whatever they held before.
    ''' </summary>
    Private Sub ThousandMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThousandMenu.Click
        ThousandMenu.Checked = True
        HundredMenu.Checked = False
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
        ' C is stored by SaveGame, so Go checks this stake again when the game is loaded.
        C = 1000
    End Sub

End Class

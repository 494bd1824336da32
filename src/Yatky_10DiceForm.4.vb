Imports System.Media.SoundPlayer

Partial Public Class Yatky_10DiceForm
  Inherits System.Windows.Forms.Form

  Public Sub Go()

    ClearPlayerCheckmarks()
    ' Only PlayerNumber values 1 to 6 are handled. Any other value skips SetPlayerNumber and
    ' checks no player-count menu item here.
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

    ' Only stakes of 100 and 1000 are shown. Any other C leaves both stake menu items as they
    ' were.
    If C = 1000 Then
      ThousandMenu.Checked = True
      HundredMenu.Checked = False

    End If
    If C = 100 Then
      ThousandMenu.Checked = False
      HundredMenu.Checked = True
    End If


    ' The cash labels are filled from the saved Y10Cash1 to Y10Cash6 settings, so they show the
    ' amounts from the last save.
    lblCash1.Text = My.Settings.Y10Cash1
    lblCash2.Text = My.Settings.Y10Cash2
    lblCash3.Text = My.Settings.Y10Cash3
    lblCash4.Text = My.Settings.Y10Cash4
    lblCash5.Text = My.Settings.Y10Cash5
    lblCash6.Text = My.Settings.Y10Cash6


    ' When the first name box is empty it gets focus, so typing starts there.
    If txtName1.Text = "" Then
      txtName1.Focus()
    End If

    EnterHiScore()

  End Sub


  Private Sub NewGameMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NewGameMenu.Click
    NewGame()
  End Sub

  Private Sub ResetMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ResetMenu.Click

    ' Dialog1 is one shared dialog, so its title and message are set on every use.
    Dialog1.Text = "Reset game?"
    Dialog1.Label1.Text = ("Are you sure you want to reset the game?")


    ' ShowDialog blocks until Dialog1 closes, so its DialogResult is read only after the player
    ' answers.
    Dialog1.ShowDialog()


    ' Only OK resets. Cancel or closing the dialog leaves the game unchanged.
    If Dialog1.DialogResult = Windows.Forms.DialogResult.OK Then

      Store = 0
      ResetGame()
      ' My.Settings.Save writes the user settings to disk. Without it, settings changes last only
      ' until the program exits.
      My.Settings.Save()

      ResetGame()


    End If

  End Sub

  Private Sub SaveMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveMenu.Click
    Store = 1
    SaveGame()
    ' Without this save, settings changes last only until the program exits.
    My.Settings.Save()



  End Sub

  ''' <summary>
  ''' Marks which player is current by enabling exactly one player label. The scoring buttons
  ''' read that enabled label to decide whose column to fill. A count outside 1 to 6 leaves
  ''' every player disabled and the turn text unchanged.
  ''' </summary>
  Public Sub ActivatePlayer(ByVal count As Integer)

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

  ''' <summary>
  ''' Each keep box holds black die k and red die k together. Rolling ends only once all five
  ''' boxes are checked: Roll goes back to 0, the roll button is disabled and CheckHand runs for
  ''' the box choice.
  ''' </summary>
  Private Sub AnalyzeCheckBoxes()
    If chkKeep1.Checked = True And chkKeep2.Checked = True And chkKeep3.Checked = True Then
      If chkKeep4.Checked = True And chkKeep5.Checked = True Then
        ClickFlag = 1
        KeepFlag = 1
        Roll = 0
        btnRoll.Enabled = False
        lblPlayersTurn.Text = "Enter your points."
        lblWinner.Text = "Click button (1-6) or (1-9)."
        CheckHand()
      End If
    End If
  End Sub

End Class

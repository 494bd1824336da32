''' <summary>
''' Acts as a launcher: each of six buttons activates, shows and then calls Go on one game form.
''' Exit plays a goodbye sound before closing. FullVersion decides at load whether GTimer runs; its
''' tick shows a message, stops the timer, resets settings and closes the form.
''' </summary>
Public Class Main_Form
    ''' <summary>
    ''' When True, the load handler switches GTimer off, so the trial handler does not run.
    ''' </summary>
    Dim FullVersion As Boolean = True

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' set time limit to 60 min for trial version
        GTimer.Enabled = True
        ' Enabling first and then clearing for the full version leaves GTimer running only in the
        ' trial case.
        If FullVersion = True Then GTimer.Enabled = False
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' WaitToComplete blocks until the clip ends, so Close runs only after the sound has
        ' finished.
        My.Computer.Audio.Play( _
        My.Resources.goodbye, AudioPlayMode.WaitToComplete)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Uses the default form instance, so repeated clicks reuse the same form while it stays open.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dice10k_5DiceForm.Activate()
        Dice10k_5DiceForm.Show()
        Dice10k_5DiceForm.Go()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dice10k_6DiceForm.Activate()
        Dice10k_6DiceForm.Show()
        Dice10k_6DiceForm.Go()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Yatky_5DiceForm.Activate()
        Yatky_5DiceForm.Show()
        Yatky_5DiceForm.Go()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Yatky_6DiceForm.Activate()
        Yatky_6DiceForm.Show()
        Yatky_6DiceForm.Go()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Yatky_10DiceForm.Activate()
        Yatky_10DiceForm.Show()
        Yatky_10DiceForm.Go()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Yatky_12DiceForm.Activate()
        Yatky_12DiceForm.Show()
        Yatky_12DiceForm.Go()
    End Sub

    Private Sub GTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GTimer.Tick
        ' this subroutine is for trial version' limitation
        Dim Msg As String
        Dim vbNewLine As String
        ' The local vbNewLine shadows the built-in constant with the same carriage return and line
        ' feed pair.
        vbNewLine = Chr(13) & Chr(10)
        Msg = "Your time for playing the game is up." & vbNewLine & vbNewLine
        Msg = Msg & "If you would like to order the full version," & vbNewLine
        Msg = Msg & "contact the author by e-mail." & vbNewLine & vbNewLine
        Msg = Msg & "The price is only $10."
        MsgBox(Msg, MsgBoxStyle.Information, "Information")
        GTimer.Enabled = False
        ' Restores every user setting to its default, discarding values edited in the settings
        ' grid.
        My.Settings.Reset()
        Me.Close()
    End Sub

End Class

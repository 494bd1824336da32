''' <summary>
''' About box: on load it takes Main_Form's caption for its own title and its label, and OK closes
''' it.
''' </summary>
Public Class About

    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "About " & Main_Form.Text
        Me.Label1.Text = Main_Form.Text
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

End Class

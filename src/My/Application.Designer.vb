Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ValvoRo.Main_Form
        End Sub

    End Class

End Namespace

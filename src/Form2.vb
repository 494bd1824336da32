''' <summary>
''' Lists the application's settings in a property grid, filtered to those carrying
''' UserScopedSettingAttribute, so application-scoped settings are hidden.
''' </summary>
Public Class Form2
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PropertyGrid1.SelectedObject = My.Settings

        Dim attributes As New System.Configuration.UserScopedSettingAttribute()
        Dim browsableAttributes As New System.ComponentModel.AttributeCollection(attributes)
        PropertyGrid1.BrowsableAttributes = browsableAttributes
    End Sub
End Class

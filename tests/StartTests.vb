''' <summary>
''' Checks start-up and the small shared pieces of the program. Each test reaches the code as the
''' running program would: the application's protected members through reflection, button handlers
''' through Raise, and Dialog1 through its own buttons. Tests that open forms dispose of them
''' afterwards, so later tests get new default instances.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartMakesMainFormTheMainForm()
        Dim app As New ValvoRo.My.MyApplication()
        Dim flags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        ' OnCreateMainForm and MainForm are protected members of the application base class, hence
        ' the NonPublic lookup.
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        ' Same rather than Equal: MainForm must be the very default instance that MyProject.Forms
        ' hands out.
        Assert.Same(ValvoRo.My.MyProject.Forms.Main_Form, app.GetType().GetProperty("MainForm", flags).GetValue(app))
    End Sub

    <Theory>
    <InlineData("Button1_Click", "Dice10k_5DiceForm")>
    <InlineData("Button2_Click", "Dice10k_6DiceForm")>
    <InlineData("Button3_Click", "Yatky_5DiceForm")>
    <InlineData("Button4_Click", "Yatky_6DiceForm")>
    <InlineData("Button5_Click", "Yatky_10DiceForm")>
    <InlineData("Button6_Click", "Yatky_12DiceForm")>
    Public Sub EachButtonShowsItsGame(ByVal handler As String, ByVal game As String)
        FreshSettings()
        Dim forms = ValvoRo.My.MyProject.Forms
        Raise(forms.Main_Form, handler)
        ' Each game form is read back by its property name from MyProject.Forms, which is the
        ' default instance the button showed.
        Dim shown As Form = forms.GetType().GetProperty(game).GetValue(forms)
        Assert.True(shown.Visible)
        shown.Dispose()
        forms.Main_Form.Dispose()
    End Sub

    <Fact>
    Public Sub SavingOneGameKeepsTheOtherGamesSavedValues()
        FreshSettings()
        Dim forms = ValvoRo.My.MyProject.Forms
        Raise(forms.Dice10k_5DiceForm, "SaveMenu_Click")
        ValvoRo.My.MySettings.Default.Reload()
        ' This five-dice save does not write D6Cash2, so after the reload from disk it must still
        ' read 1000.
        Assert.Equal("1000", ValvoRo.My.MySettings.Default.D6Cash2)
        forms.Dice10k_5DiceForm.Dispose()
    End Sub

    <Fact>
    Public Sub DialogReturnsTheButtonClicked()
        Dim d As New Dialog1()
        AddHandler d.Shown, Sub() d.OK_Button.PerformClick()
        Assert.Equal(DialogResult.OK, d.ShowDialog())
        ' A fresh dialog is needed, since Shown fires only at a form's first showing.
        d = New Dialog1()
        AddHandler d.Shown, Sub() d.Cancel_Button.PerformClick()
        Assert.Equal(DialogResult.Cancel, d.ShowDialog())
    End Sub

    <Fact>
    Public Sub RowComparerOrdersScoresAsNumbersWithBlanksLast()
        Dim grid As New DataGridView()
        grid.ColumnCount = 3
        ' Descending gives 100, 40, 5, then the blank. Ascending gives 5, 40, 100, and the blank
        ' stays last because RowComparer's blank test ignores the sort order.
        For Each score In New String() {"5", "", "100", "40"}
            grid.Rows.Add(New String() {"Name", score, "Date"})
        Next
        grid.Sort(New RowComparer(SortOrder.Descending))
        Assert.Equal(New String() {"100", "40", "5", ""}, Scores(grid))
        grid.Sort(New RowComparer(SortOrder.Ascending))
        Assert.Equal(New String() {"5", "40", "100", ""}, Scores(grid))
    End Sub

    Private Function Scores(ByVal grid As DataGridView) As String()
        Dim list As New List(Of String)
        For Each row As DataGridViewRow In grid.Rows
            ' Skips the grid's empty new-row line; the empty prefix turns a Nothing cell into an
            ' empty string.
            If Not row.IsNewRow Then list.Add("" & row.Cells(1).Value)
        Next
        Return list.ToArray()
    End Function

End Class

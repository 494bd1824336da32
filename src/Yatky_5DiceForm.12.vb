' Keeps a six-entry high-score table for the five-dice game in DataGridView1, one row per entry
' with name, score and date columns. EnterHiScore loads the stored table from My.Settings into
' grid rows 0 to 5. One of Fill1 to Fill6, matching the number of players, appends each player's
' name and score with today's date and then calls Sort. Sort orders the rows with RowComparer in
' descending order and calls SaveHiScores, which trims the grid and copies the first six rows into
' the Y5N, Y5S and Y5D text boxes on Yatky_Form and then into My.Settings. Settings key k, text
' box k and grid row k-1 always refer to the same entry.
Partial Public Class Yatky_5DiceForm
    Inherits System.Windows.Forms.Form


    Sub EnterHiScore()
        ' Setting RowCount first makes sure rows 0 to 6 exist before they are indexed; row 6 is
        ' not filled here, so the grid holds one row beyond the six stored entries.
        DataGridView1.RowCount = 7
        DataGridView1.Rows(0).Cells(0).Value = My.Settings.Y5N1
        DataGridView1.Rows(0).Cells(1).Value = My.Settings.Y5S1
        DataGridView1.Rows(0).Cells(2).Value = My.Settings.Y5D1
        DataGridView1.Rows(1).Cells(0).Value = My.Settings.Y5N2
        DataGridView1.Rows(1).Cells(1).Value = My.Settings.Y5S2
        DataGridView1.Rows(1).Cells(2).Value = My.Settings.Y5D2
        DataGridView1.Rows(2).Cells(0).Value = My.Settings.Y5N3
        DataGridView1.Rows(2).Cells(1).Value = My.Settings.Y5S3
        DataGridView1.Rows(2).Cells(2).Value = My.Settings.Y5D3
        DataGridView1.Rows(3).Cells(0).Value = My.Settings.Y5N4
        DataGridView1.Rows(3).Cells(1).Value = My.Settings.Y5S4
        DataGridView1.Rows(3).Cells(2).Value = My.Settings.Y5D4
        DataGridView1.Rows(4).Cells(0).Value = My.Settings.Y5N5
        DataGridView1.Rows(4).Cells(1).Value = My.Settings.Y5S5
        DataGridView1.Rows(4).Cells(2).Value = My.Settings.Y5D5
        DataGridView1.Rows(5).Cells(0).Value = My.Settings.Y5N6
        DataGridView1.Rows(5).Cells(1).Value = My.Settings.Y5S6
        DataGridView1.Rows(5).Cells(2).Value = My.Settings.Y5D6
    End Sub

    Sub Fill1()
        ' New rows go after the existing ones, so the new scores are ranked together with whatever
        ' the grid already holds, such as the entries EnterHiScore loaded. Fill2 to Fill6 do the
        ' same for two to six players, using Hname2 to Hname6 and Hand2 to Hand6. CStr(Date.Today)
        ' writes the date in the current culture's short date form.
        DataGridView1.Rows.Add(New String() {Hname1, CStr(Hand1), CStr(Date.Today)})
        Sort()
    End Sub
    Sub Fill2()
        DataGridView1.Rows.Add(New String() {Hname1, CStr(Hand1), CStr(Date.Today)})
        DataGridView1.Rows.Add(New String() {Hname2, CStr(Hand2), CStr(Date.Today)})
        Sort()
    End Sub
    Sub Fill3()
        DataGridView1.Rows.Add(New String() {Hname1, CStr(Hand1), CStr(Date.Today)})
        DataGridView1.Rows.Add(New String() {Hname2, CStr(Hand2), CStr(Date.Today)})
        DataGridView1.Rows.Add(New String() {Hname3, CStr(Hand3), CStr(Date.Today)})
        Sort()
    End Sub
    Sub Fill4()
        DataGridView1.Rows.Add(New String() {Hname1, CStr(Hand1), CStr(Date.Today)})
        DataGridView1.Rows.Add(New String() {Hname2, CStr(Hand2), CStr(Date.Today)})
        DataGridView1.Rows.Add(New String() {Hname3, CStr(Hand3), CStr(Date.Today)})
        DataGridView1.Rows.Add(New String() {Hname4, CStr(Hand4), CStr(Date.Today)})
        Sort()
    End Sub
    Sub Fill5()
        DataGridView1.Rows.Add(New String() {Hname1, CStr(Hand1), CStr(Date.Today)})
        DataGridView1.Rows.Add(New String() {Hname2, CStr(Hand2), CStr(Date.Today)})
        DataGridView1.Rows.Add(New String() {Hname3, CStr(Hand3), CStr(Date.Today)})
        DataGridView1.Rows.Add(New String() {Hname4, CStr(Hand4), CStr(Date.Today)})
        DataGridView1.Rows.Add(New String() {Hname5, CStr(Hand5), CStr(Date.Today)})
        Sort()
    End Sub
    Sub Fill6()
        With Yatky_Form
            DataGridView1.Rows.Add(New String() {Hname1, CStr(Hand1), CStr(Date.Today)})
            DataGridView1.Rows.Add(New String() {Hname2, CStr(Hand2), CStr(Date.Today)})
            DataGridView1.Rows.Add(New String() {Hname3, CStr(Hand3), CStr(Date.Today)})
            DataGridView1.Rows.Add(New String() {Hname4, CStr(Hand4), CStr(Date.Today)})
            DataGridView1.Rows.Add(New String() {Hname5, CStr(Hand5), CStr(Date.Today)})
            DataGridView1.Rows.Add(New String() {Hname6, CStr(Hand6), CStr(Date.Today)})
        End With
        Sort()
    End Sub

    Sub SaveHiScores()
        ' Setting RowCount to 7 removes every row past index 6, so only the first seven rows in
        ' sorted order survive. Example: six stored rows, the extra row and three new players give
        ' 10 rows; after Sort the last three are dropped.
        DataGridView1.RowCount = 7
        With Yatky_Form
            ' Only rows 0 to 5 are copied, so row 6 stays in the grid but is never stored and is
            ' absent the next time EnterHiScore runs.
            .Y5N1.Text = DataGridView1.Rows(0).Cells(0).Value
            .Y5S1.Text = DataGridView1.Rows(0).Cells(1).Value
            .Y5D1.Text = DataGridView1.Rows(0).Cells(2).Value
            .Y5N2.Text = DataGridView1.Rows(1).Cells(0).Value
            .Y5S2.Text = DataGridView1.Rows(1).Cells(1).Value
            .Y5D2.Text = DataGridView1.Rows(1).Cells(2).Value
            .Y5N3.Text = DataGridView1.Rows(2).Cells(0).Value
            .Y5S3.Text = DataGridView1.Rows(2).Cells(1).Value
            .Y5D3.Text = DataGridView1.Rows(2).Cells(2).Value
            .Y5N4.Text = DataGridView1.Rows(3).Cells(0).Value
            .Y5S4.Text = DataGridView1.Rows(3).Cells(1).Value
            .Y5D4.Text = DataGridView1.Rows(3).Cells(2).Value
            .Y5N5.Text = DataGridView1.Rows(4).Cells(0).Value
            .Y5S5.Text = DataGridView1.Rows(4).Cells(1).Value
            .Y5D5.Text = DataGridView1.Rows(4).Cells(2).Value
            .Y5N6.Text = DataGridView1.Rows(5).Cells(0).Value
            .Y5S6.Text = DataGridView1.Rows(5).Cells(1).Value
            .Y5D6.Text = DataGridView1.Rows(5).Cells(2).Value
        End With
        ' The settings are taken from the text boxes rather than the grid, so the Yatky_Form boxes
        ' and the stored values hold the same strings.
        My.Settings.Y5N1 = Yatky_Form.Y5N1.Text
        My.Settings.Y5N2 = Yatky_Form.Y5N2.Text
        My.Settings.Y5N3 = Yatky_Form.Y5N3.Text
        My.Settings.Y5N4 = Yatky_Form.Y5N4.Text
        My.Settings.Y5N5 = Yatky_Form.Y5N5.Text
        My.Settings.Y5N6 = Yatky_Form.Y5N6.Text
        My.Settings.Y5S1 = Yatky_Form.Y5S1.Text
        My.Settings.Y5S2 = Yatky_Form.Y5S2.Text
        My.Settings.Y5S3 = Yatky_Form.Y5S3.Text
        My.Settings.Y5S4 = Yatky_Form.Y5S4.Text
        My.Settings.Y5S5 = Yatky_Form.Y5S5.Text
        My.Settings.Y5S6 = Yatky_Form.Y5S6.Text
        My.Settings.Y5D1 = Yatky_Form.Y5D1.Text
        My.Settings.Y5D2 = Yatky_Form.Y5D2.Text
        My.Settings.Y5D3 = Yatky_Form.Y5D3.Text
        My.Settings.Y5D4 = Yatky_Form.Y5D4.Text
        My.Settings.Y5D5 = Yatky_Form.Y5D5.Text
        My.Settings.Y5D6 = Yatky_Form.Y5D6.Text
    End Sub
    Sub Sort()
        ' Sorting has to happen before SaveHiScores, because the save keeps the first seven rows
        ' and stores the first six. Saving unsorted rows would keep whichever entries came first,
        ' not the highest-ranked ones.
        DataGridView1.Sort(New RowComparer(SortOrder.Descending))
        SaveHiScores()
    End Sub
End Class

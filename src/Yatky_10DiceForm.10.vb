' Scores part of a ten-dice game and keeps that game's high-score table. YatkyPlus adds a
' 100-point bonus to the yatky box of each enabled player when Joker is 1. For high scores, rows
' of player name, hand and game date are appended to DataGridView1 by the FillN methods and sorted
' in descending order through RowComparer. SaveHiScores then cuts the grid to seven rows and
' copies the first six into the Y10 labels on Yatky_Form. btnReset_Click clears the grid, those
' labels and the matching My.Settings values after the user confirms.
Partial Public Class Yatky_10DiceForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks each of the six players the same way, reads the yatky label into the player's Y
    ''' variable, and writes LY plus that value back; when those variables are numeric, a box
    ''' showing 50 becomes 150. Every call adds another 100 while the conditions still hold.
    ''' </summary>
    Sub YatkyPlus()
        ' The blank and "0" tests limit the bonus to boxes that already hold a scored yatky, so an
        ' empty or zeroed box stays unchanged.
        If lblPlayer1.Enabled = True And Joker = 1 And Not lbl1_yatky.Text = "" And Not lbl1_yatky.Text = "0" Then
            LY = 100
            Y1 = lbl1_yatky.Text
            lbl1_yatky.Text = LY + Y1
        End If
        If lblPlayer2.Enabled = True And Joker = 1 And Not lbl2_yatky.Text = "" And Not lbl2_yatky.Text = "0" Then
            LY = 100
            Y2 = lbl2_yatky.Text
            lbl2_yatky.Text = LY + Y2
        End If
        If lblPlayer3.Enabled = True And Joker = 1 And Not lbl3_yatky.Text = "" And Not lbl3_yatky.Text = "0" Then
            LY = 100
            Y3 = lbl3_yatky.Text
            lbl3_yatky.Text = LY + Y3
        End If
        If lblPlayer4.Enabled = True And Joker = 1 And Not lbl4_yatky.Text = "" And Not lbl4_yatky.Text = "0" Then
            LY = 100
            Y4 = lbl4_yatky.Text
            lbl4_yatky.Text = LY + Y4
        End If
        If lblPlayer5.Enabled = True And Joker = 1 And Not lbl5_yatky.Text = "" And Not lbl5_yatky.Text = "0" Then
            LY = 100
            Y5 = lbl5_yatky.Text
            lbl5_yatky.Text = LY + Y5
        End If
        If lblPlayer6.Enabled = True And Joker = 1 And Not lbl6_yatky.Text = "" And Not lbl6_yatky.Text = "0" Then
            LY = 100
            Y6 = lbl6_yatky.Text
            lbl6_yatky.Text = LY + Y6
        End If
    End Sub

    Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        With Dialog1
            .Text = "Reset?"
            .Label1.Text = "Are you sure you want to clear the high scores?"
            .ShowDialog()
            ' Only an OK result clears anything; any other close of Dialog1 leaves the scores as
            ' they were.
            If .DialogResult = DialogResult.OK Then
                DataGridView1.Rows.Clear()
                ' Clearing removes every row, so the row count is set back to seven blank rows,
                ' the same size SaveHiScores leaves the grid.
                DataGridView1.RowCount = 7
                With Yatky_Form
                    .Y10N1.Text = ""
                    .Y10S1.Text = ""
                    .Y10D1.Text = ""
                    .Y10N2.Text = ""
                    .Y10S2.Text = ""
                    .Y10D2.Text = ""
                    .Y10N3.Text = ""
                    .Y10S3.Text = ""
                    .Y10D3.Text = ""
                    .Y10N4.Text = ""
                    .Y10S4.Text = ""
                    .Y10D4.Text = ""
                    .Y10N5.Text = ""
                    .Y10S5.Text = ""
                    .Y10D5.Text = ""
                    .Y10N6.Text = ""
                    .Y10S6.Text = ""
                    .Y10D6.Text = ""

                End With


                ' Clearing only the labels would let the old scores return from settings, so the
                ' stored values are emptied as well and then written to disk by Save.
                With My.Settings
                    .Y10N1 = ""
                    .Y10S1 = ""
                    .Y10D1 = ""
                    .Y10N2 = ""
                    .Y10S2 = ""
                    .Y10D2 = ""
                    .Y10N3 = ""
                    .Y10S3 = ""
                    .Y10D3 = ""
                    .Y10N4 = ""
                    .Y10S4 = ""
                    .Y10D4 = ""
                    .Y10N5 = ""
                    .Y10S5 = ""
                    .Y10D5 = ""
                    .Y10N6 = ""
                    .Y10S6 = ""
                    .Y10D6 = ""
                End With
                My.Settings.Save()
            End If
        End With
    End Sub

    ''' <summary>
    ''' Appends six rows with empty name, score and date cells, which Sort then ranks together with
    ''' the real entries.
    ''' </summary>
    Sub EnterHiScore()
        DataGridView1.Rows.Add(New String() {"", "", ""})
        DataGridView1.Rows.Add(New String() {"", "", ""})
        DataGridView1.Rows.Add(New String() {"", "", ""})
        DataGridView1.Rows.Add(New String() {"", "", ""})
        DataGridView1.Rows.Add(New String() {"", "", ""})
        DataGridView1.Rows.Add(New String() {"", "", ""})
    End Sub

    ''' <summary>
    ''' Fill1 through Fill6 each append one row per player for the first N players, from Hname and
    ''' Hand. All rows share the same GameDate.
    ''' </summary>
    Sub Fill1()
        DataGridView1.Rows.Add(New String() {Hname1, Hand1, GameDate})
        ' Sorting right after the append ranks the new rows against the rows already in the grid,
        ' before SaveHiScores cuts the list.
        Sort()
    End Sub
    Sub Fill2()
        DataGridView1.Rows.Add(New String() {Hname1, Hand1, GameDate})
        DataGridView1.Rows.Add(New String() {Hname2, Hand2, GameDate})
        Sort()
    End Sub
    Sub Fill3()
        DataGridView1.Rows.Add(New String() {Hname1, Hand1, GameDate})
        DataGridView1.Rows.Add(New String() {Hname2, Hand2, GameDate})
        DataGridView1.Rows.Add(New String() {Hname3, Hand3, GameDate})
        Sort()
    End Sub
    Sub Fill4()
        DataGridView1.Rows.Add(New String() {Hname1, Hand1, GameDate})
        DataGridView1.Rows.Add(New String() {Hname2, Hand2, GameDate})
        DataGridView1.Rows.Add(New String() {Hname3, Hand3, GameDate})
        DataGridView1.Rows.Add(New String() {Hname4, Hand4, GameDate})
        Sort()
    End Sub
    Sub Fill5()
        DataGridView1.Rows.Add(New String() {Hname1, Hand1, GameDate})
        DataGridView1.Rows.Add(New String() {Hname2, Hand2, GameDate})
        DataGridView1.Rows.Add(New String() {Hname3, Hand3, GameDate})
        DataGridView1.Rows.Add(New String() {Hname4, Hand4, GameDate})
        DataGridView1.Rows.Add(New String() {Hname5, Hand5, GameDate})
        Sort()
    End Sub
    Sub Fill6()
        DataGridView1.Rows.Add(New String() {Hname1, Hand1, GameDate})
        DataGridView1.Rows.Add(New String() {Hname2, Hand2, GameDate})
        DataGridView1.Rows.Add(New String() {Hname3, Hand3, GameDate})
        DataGridView1.Rows.Add(New String() {Hname4, Hand4, GameDate})
        DataGridView1.Rows.Add(New String() {Hname5, Hand5, GameDate})
        DataGridView1.Rows.Add(New String() {Hname6, Hand6, GameDate})
        Sort()
    End Sub
    ''' <summary>
    ''' Setting RowCount to 7 drops rows from the end of the sorted grid, keeping only the top
    ''' entries. For example, 6 padding rows plus 3 new rows give 9 rows, which become 7. Rows 0 to
    ''' 5 are then copied into the name (N), score (S) and date (D) labels. Row 6 is kept in the
    ''' grid but is not shown. Settings are not written here.
    ''' </summary>
    Sub SaveHiScores()
        DataGridView1.RowCount = 7
        With Yatky_Form
            .Y10N1.Text = DataGridView1.Rows(0).Cells(0).Value
            .Y10S1.Text = DataGridView1.Rows(0).Cells(1).Value
            .Y10D1.Text = DataGridView1.Rows(0).Cells(2).Value
            .Y10N2.Text = DataGridView1.Rows(1).Cells(0).Value
            .Y10S2.Text = DataGridView1.Rows(1).Cells(1).Value
            .Y10D2.Text = DataGridView1.Rows(1).Cells(2).Value
            .Y10N3.Text = DataGridView1.Rows(2).Cells(0).Value
            .Y10S3.Text = DataGridView1.Rows(2).Cells(1).Value
            .Y10D3.Text = DataGridView1.Rows(2).Cells(2).Value
            .Y10N4.Text = DataGridView1.Rows(3).Cells(0).Value
            .Y10S4.Text = DataGridView1.Rows(3).Cells(1).Value
            .Y10D4.Text = DataGridView1.Rows(3).Cells(2).Value
            .Y10N5.Text = DataGridView1.Rows(4).Cells(0).Value
            .Y10S5.Text = DataGridView1.Rows(4).Cells(1).Value
            .Y10D5.Text = DataGridView1.Rows(4).Cells(2).Value
            .Y10N6.Text = DataGridView1.Rows(5).Cells(0).Value
            .Y10S6.Text = DataGridView1.Rows(5).Cells(1).Value
            .Y10D6.Text = DataGridView1.Rows(5).Cells(2).Value
        End With
    End Sub
    Sub Sort()
        ' The order of rows comes entirely from RowComparer, built here for descending order.
        DataGridView1.Sort(New RowComparer(System.Windows.Forms.SortOrder.Descending))
    End Sub
End Class

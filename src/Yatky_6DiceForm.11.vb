' Keeps the score sheet and high-score table of the six-dice game. YatkyPlus adds a joker bonus to
' the yatky score label of enabled players. The Fill methods append one name/score/date row per
' player from the HnameN/HandN fields and GameDate, then re-sort the grid descending. SaveHiScores
' trims the grid and copies its top six rows into the Y6 labels on Yatky_Form. btnReset asks for
' confirmation, then blanks the grid, those labels and the matching My.Settings entries, and saves
' the settings.
Partial Public Class Yatky_6DiceForm
    Inherits System.Windows.Forms.Form

    Public Sub YatkyPlus()

        ' When Joker is 2, this ElseIf chain stops at the first match. At most one player, the
        ' lowest-numbered enabled one with a yatky score, gets +200. Conditions use And, not
        ' AndAlso, so every test is evaluated, but all of them are plain comparisons.
        If lblPlayer1.Enabled = True And Joker = 2 And lbl1_yatky.Text <> "" And lbl1_yatky.Text <> "0" Then
            ' LY and Y1..Y6 are form fields, so they keep the bonus and the old score after the
            ' call. Example: label "150" becomes "350".
            LY = 200
            Y1 = CInt(lbl1_yatky.Text)
            ' The label must hold numeric text, or CInt throws. Blank and "0" labels were already
            ' filtered out, so a scratched or empty yatky never receives a bonus.
            lbl1_yatky.Text = CStr(LY + Y1)
        ElseIf lblPlayer2.Enabled = True And Joker = 2 And lbl2_yatky.Text <> "" And lbl2_yatky.Text <> "0" Then
            LY = 200
            Y2 = CInt(lbl2_yatky.Text)
            lbl2_yatky.Text = CStr(LY + Y2)
        ElseIf lblPlayer3.Enabled = True And Joker = 2 And lbl3_yatky.Text <> "" And lbl3_yatky.Text <> "0" Then
            LY = 200
            Y3 = CInt(lbl3_yatky.Text)
            lbl3_yatky.Text = CStr(LY + Y3)
        ElseIf lblPlayer4.Enabled = True And Joker = 2 And lbl4_yatky.Text <> "" And lbl4_yatky.Text <> "0" Then
            LY = 200
            Y4 = CInt(lbl4_yatky.Text)
            lbl4_yatky.Text = CStr(LY + Y4)
        ElseIf lblPlayer5.Enabled = True And Joker = 2 And lbl5_yatky.Text <> "" And lbl5_yatky.Text <> "0" Then
            LY = 200
            Y5 = CInt(lbl5_yatky.Text)
            lbl5_yatky.Text = CStr(LY + Y5)
        ElseIf lblPlayer6.Enabled = True And Joker = 2 And lbl6_yatky.Text <> "" And lbl6_yatky.Text <> "0" Then
            LY = 200
            Y6 = CInt(lbl6_yatky.Text)
            lbl6_yatky.Text = CStr(LY + Y6)
        Else
            ' Reached only when no Joker-2 case matched. These Ifs are independent, so every
            ' enabled player with a nonblank, nonzero yatky gets +100. Any Joker value other than
            ' 1 or 2 leaves all labels unchanged.
            If lblPlayer1.Enabled = True And Joker = 1 And lbl1_yatky.Text <> "" And lbl1_yatky.Text <> "0" Then
                LY = 100
                Y1 = CInt(lbl1_yatky.Text)
                ' Example: label "50" with Joker 1 becomes "150".
                lbl1_yatky.Text = CStr(LY + Y1)
            End If
            If lblPlayer2.Enabled = True And Joker = 1 And lbl2_yatky.Text <> "" And lbl2_yatky.Text <> "0" Then
                LY = 100
                Y2 = CInt(lbl2_yatky.Text)
                lbl2_yatky.Text = CStr(LY + Y2)
            End If
            If lblPlayer3.Enabled = True And Joker = 1 And lbl3_yatky.Text <> "" And lbl3_yatky.Text <> "0" Then
                LY = 100
                Y3 = CInt(lbl3_yatky.Text)
                lbl3_yatky.Text = CStr(LY + Y3)
            End If
            If lblPlayer4.Enabled = True And Joker = 1 And lbl4_yatky.Text <> "" And lbl4_yatky.Text <> "0" Then
                LY = 100
                Y4 = CInt(lbl4_yatky.Text)
                lbl4_yatky.Text = CStr(LY + Y4)
            End If
            If lblPlayer5.Enabled = True And Joker = 1 And lbl5_yatky.Text <> "" And lbl5_yatky.Text <> "0" Then
                LY = 100
                Y5 = CInt(lbl5_yatky.Text)
                lbl5_yatky.Text = CStr(LY + Y5)
            End If
            If lblPlayer6.Enabled = True And Joker = 1 And lbl6_yatky.Text <> "" And lbl6_yatky.Text <> "0" Then
                LY = 100
                Y6 = CInt(lbl6_yatky.Text)
                lbl6_yatky.Text = CStr(LY + Y6)
            End If
        End If

    End Sub

    Public Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click

        With Dialog1
            .Text = "Reset?"
            .Label1.Text = "Are you sure you want to clear the high scores?"
            .ShowDialog()

            ' The result is read from the reused dialog form's own DialogResult after ShowDialog
            ' returns. Any close other than OK leaves the scores untouched.
            If .DialogResult = DialogResult.OK Then
                DataGridView1.Rows.Clear()
                ' Clear empties the grid, then RowCount restores seven blank rows, so SaveHiScores
                ' can still index rows 0 through 5.
                DataGridView1.RowCount = 7
                With Yatky_Form
                    .Y6N1.Text = ""
                    .Y6S1.Text = ""
                    .Y6D1.Text = ""
                    .Y6N2.Text = ""
                    .Y6S2.Text = ""
                    .Y6D2.Text = ""
                    .Y6N3.Text = ""
                    .Y6S3.Text = ""
                    .Y6D3.Text = ""
                    .Y6N4.Text = ""
                    .Y6S4.Text = ""
                    .Y6D4.Text = ""
                    .Y6N5.Text = ""
                    .Y6S5.Text = ""
                    .Y6D5.Text = ""
                    .Y6N6.Text = ""
                    .Y6S6.Text = ""
                    .Y6D6.Text = ""
                End With
                ' Blanking the labels alone would not last past a restart. The persisted settings
                ' are cleared and saved as well.
                With My.Settings
                    .Y6N1 = ""
                    .Y6S1 = ""
                    .Y6D1 = ""
                    .Y6N2 = ""
                    .Y6S2 = ""
                    .Y6D2 = ""
                    .Y6N3 = ""
                    .Y6S3 = ""
                    .Y6D3 = ""
                    .Y6N4 = ""
                    .Y6S4 = ""
                    .Y6D4 = ""
                    .Y6N5 = ""
                    .Y6S5 = ""
                    .Y6D5 = ""
                    .Y6N6 = ""
                    .Y6S6 = ""
                    .Y6D6 = ""
                    .Save()
                End With
            End If
        End With
    End Sub

    Public Sub EnterHiScore()

        ' Six empty rows, one per high-score slot, so later reads of rows 0 to 5 find existing
        ' rows.
        DataGridView1.Rows.Add(New String() {"", "", ""})
        DataGridView1.Rows.Add(New String() {"", "", ""})
        DataGridView1.Rows.Add(New String() {"", "", ""})
        DataGridView1.Rows.Add(New String() {"", "", ""})
        DataGridView1.Rows.Add(New String() {"", "", ""})
        DataGridView1.Rows.Add(New String() {"", "", ""})

    End Sub

    Public Sub Fill1()
        ' Each Fill adds rows below the existing table and sorts at once. The new scores then
        ' compete with the stored ones before SaveHiScores trims the grid. Scores go in as strings
        ' via CStr, so their ordering depends on RowComparer.
        Me.DataGridView1.Rows.Add(New String() {Hname1, CStr(Hand1), Me.GameDate})
        Sort()

    End Sub

    Public Sub Fill2()
        Me.DataGridView1.Rows.Add(New String() {Hname1, CStr(Hand1), Me.GameDate})
        Me.DataGridView1.Rows.Add(New String() {Hname2, CStr(Hand2), Me.GameDate})
        Sort()

    End Sub

    Public Sub Fill3()
        Me.DataGridView1.Rows.Add(New String() {Hname1, CStr(Hand1), Me.GameDate})
        Me.DataGridView1.Rows.Add(New String() {Hname2, CStr(Hand2), Me.GameDate})
        Me.DataGridView1.Rows.Add(New String() {Hname3, CStr(Hand3), Me.GameDate})
        Sort()

    End Sub

    Public Sub Fill4()
        Me.DataGridView1.Rows.Add(New String() {Hname1, CStr(Hand1), Me.GameDate})
        Me.DataGridView1.Rows.Add(New String() {Hname2, CStr(Hand2), Me.GameDate})
        Me.DataGridView1.Rows.Add(New String() {Hname3, CStr(Hand3), Me.GameDate})
        Me.DataGridView1.Rows.Add(New String() {Hname4, CStr(Hand4), Me.GameDate})
        Sort()

    End Sub

    Public Sub Fill5()
        Me.DataGridView1.Rows.Add(New String() {Hname1, CStr(Hand1), Me.GameDate})
        Me.DataGridView1.Rows.Add(New String() {Hname2, CStr(Hand2), Me.GameDate})
        Me.DataGridView1.Rows.Add(New String() {Hname3, CStr(Hand3), Me.GameDate})
        Me.DataGridView1.Rows.Add(New String() {Hname4, CStr(Hand4), Me.GameDate})
        Me.DataGridView1.Rows.Add(New String() {Hname5, CStr(Hand5), Me.GameDate})
        Sort()

    End Sub

    ''' <summary>
    ''' Same as Fill1 through Fill5, extended to all six players. Callers choose the Fill matching
    ''' the player count, since each reads only that many name/score fields.
    ''' </summary>
    Public Sub Fill6()
        Me.DataGridView1.Rows.Add(New String() {Hname1, CStr(Hand1), Me.GameDate})
        Me.DataGridView1.Rows.Add(New String() {Hname2, CStr(Hand2), Me.GameDate})
        Me.DataGridView1.Rows.Add(New String() {Hname3, CStr(Hand3), Me.GameDate})
        Me.DataGridView1.Rows.Add(New String() {Hname4, CStr(Hand4), Me.GameDate})
        Me.DataGridView1.Rows.Add(New String() {Hname5, CStr(Hand5), Me.GameDate})
        Me.DataGridView1.Rows.Add(New String() {Hname6, CStr(Hand6), Me.GameDate})
        Sort()
    End Sub

    Public Sub SaveHiScores()
        ' Setting RowCount to 7 drops rows from the end, so after a sort the lowest entries added
        ' by a Fill are discarded.
        Me.DataGridView1.RowCount = 7
        With Yatky_Form
            ' Rows 0 to 5 are read in grid order, so Sort must run first, as the Fill methods do.
            ' CStr turns an empty cell's Nothing into an empty string. Only the labels change
            ' here; My.Settings is not written.
            .Y6N1.Text = CStr(Me.DataGridView1.Rows(0).Cells(0).Value)
            .Y6S1.Text = CStr(Me.DataGridView1.Rows(0).Cells(1).Value)
            .Y6D1.Text = CStr(Me.DataGridView1.Rows(0).Cells(2).Value)

            .Y6N2.Text = CStr(Me.DataGridView1.Rows(1).Cells(0).Value)
            .Y6S2.Text = CStr(Me.DataGridView1.Rows(1).Cells(1).Value)
            .Y6D2.Text = CStr(Me.DataGridView1.Rows(1).Cells(2).Value)

            .Y6N3.Text = CStr(Me.DataGridView1.Rows(2).Cells(0).Value)
            .Y6S3.Text = CStr(Me.DataGridView1.Rows(2).Cells(1).Value)
            .Y6D3.Text = CStr(Me.DataGridView1.Rows(2).Cells(2).Value)

            .Y6N4.Text = CStr(Me.DataGridView1.Rows(3).Cells(0).Value)
            .Y6S4.Text = CStr(Me.DataGridView1.Rows(3).Cells(1).Value)
            .Y6D4.Text = CStr(Me.DataGridView1.Rows(3).Cells(2).Value)

            .Y6N5.Text = CStr(Me.DataGridView1.Rows(4).Cells(0).Value)
            .Y6S5.Text = CStr(Me.DataGridView1.Rows(4).Cells(1).Value)
            .Y6D5.Text = CStr(Me.DataGridView1.Rows(4).Cells(2).Value)

            .Y6N6.Text = CStr(Me.DataGridView1.Rows(5).Cells(0).Value)
            .Y6S6.Text = CStr(Me.DataGridView1.Rows(5).Cells(1).Value)
            .Y6D6.Text = CStr(Me.DataGridView1.Rows(5).Cells(2).Value)
        End With
    End Sub

    Public Sub Sort()
        ' RowComparer decides the order and SortOrder.Descending is passed to it. Every Fill ends
        ' here, so the grid is re-sorted after each batch of added rows.
        Me.DataGridView1.Sort(New RowComparer(SortOrder.Descending))
    End Sub

End Class

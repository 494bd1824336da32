' Keeps the yatky bonus and the twelve-dice high-score table for up to six players. YatkyPlus
' reads the Joker flag and the player labels, and adds a bonus to the yatky score of the enabled
' player. The Fill methods append one grid row per player from the shared Hname, Hand and GameDate
' fields, then call Sort. SaveHiScores trims the sorted grid and copies its top six rows into the
' Yatky_Form labels. The reset handler clears the grid, those labels and the matching My.Settings
' after the user confirms.
Partial Public Class Yatky_12DiceForm
    Inherits System.Windows.Forms.Form


    Public Sub YatkyPlus()
        ' Joker = 2 goes through an ElseIf chain, so only the first enabled player whose yatky
        ' label is neither empty nor "0" gets the 200 bonus. With Joker = 2 and no such player,
        ' the Else branch runs, but its Joker = 1 tests all fail and nothing changes.
        If lblPlayer1.Enabled = True And Joker = 2 And lbl1_yatky.Text <> "" And lbl1_yatky.Text <> "0" Then
            LY = 200
            Y1 = lbl1_yatky.Text
            ' The label text is read into the player's Y field and LY is added to it; with numeric
            ' fields, a label reading 300 becomes 500.
            lbl1_yatky.Text = LY + Y1
        ElseIf lblPlayer2.Enabled = True And Joker = 2 And lbl2_yatky.Text <> "" And lbl2_yatky.Text <> "0" Then
            LY = 200
            Y2 = lbl2_yatky.Text
            lbl2_yatky.Text = LY + Y2
        ElseIf lblPlayer3.Enabled = True And Joker = 2 And lbl3_yatky.Text <> "" And lbl3_yatky.Text <> "0" Then
            LY = 200
            Y3 = lbl3_yatky.Text
            lbl3_yatky.Text = LY + Y3
        ElseIf lblPlayer4.Enabled = True And Joker = 2 And lbl4_yatky.Text <> "" And lbl4_yatky.Text <> "0" Then
            LY = 200
            Y4 = lbl4_yatky.Text
            lbl4_yatky.Text = LY + Y4
        ElseIf lblPlayer5.Enabled = True And Joker = 2 And lbl5_yatky.Text <> "" And lbl5_yatky.Text <> "0" Then
            LY = 200
            Y5 = lbl5_yatky.Text
            lbl5_yatky.Text = LY + Y5
        ElseIf lblPlayer6.Enabled = True And Joker = 2 And lbl6_yatky.Text <> "" And lbl6_yatky.Text <> "0" Then
            LY = 200
            Y6 = lbl6_yatky.Text
            lbl6_yatky.Text = LY + Y6
        Else
            ' Joker = 1 uses separate If blocks rather than ElseIf, so every enabled player with a
            ' non-empty, non-zero yatky label gets 100 added. For example, a label of 50 becomes
            ' 150.
            If lblPlayer1.Enabled = True And Joker = 1 And lbl1_yatky.Text <> "" And lbl1_yatky.Text <> "0" Then
                LY = 100
                Y1 = lbl1_yatky.Text
                lbl1_yatky.Text = LY + Y1
            End If
            If lblPlayer2.Enabled = True And Joker = 1 And lbl2_yatky.Text <> "" And lbl2_yatky.Text <> "0" Then
                LY = 100
                Y2 = lbl2_yatky.Text
                lbl2_yatky.Text = LY + Y2
            End If
            If lblPlayer3.Enabled = True And Joker = 1 And lbl3_yatky.Text <> "" And lbl3_yatky.Text <> "0" Then
                LY = 100
                Y3 = lbl3_yatky.Text
                lbl3_yatky.Text = LY + Y3
            End If
            If lblPlayer4.Enabled = True And Joker = 1 And lbl4_yatky.Text <> "" And lbl4_yatky.Text <> "0" Then
                LY = 100
                Y4 = lbl4_yatky.Text
                lbl4_yatky.Text = LY + Y4
            End If
            If lblPlayer5.Enabled = True And Joker = 1 And lbl5_yatky.Text <> "" And lbl5_yatky.Text <> "0" Then
                LY = 100
                Y5 = lbl5_yatky.Text
                lbl5_yatky.Text = LY + Y5
            End If
            If lblPlayer6.Enabled = True And Joker = 1 And lbl6_yatky.Text <> "" And lbl6_yatky.Text <> "0" Then
                LY = 100
                Y6 = lbl6_yatky.Text
                lbl6_yatky.Text = LY + Y6
            End If
      End If
    End Sub
    ''' <summary>
    ''' Nothing is cleared unless Dialog1 returns OK, so cancelling leaves the table, labels and
    ''' settings untouched.
    ''' </summary>
    Public Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        With Dialog1
            .Text = "Reset?"
            .Label1.Text = "Are you sure you want to clear the high scores?"
            .ShowDialog()
            If .DialogResult = DialogResult.OK Then
                DataGridView1.Rows.Clear()
                ' After Rows.Clear, RowCount = 7 rebuilds the grid with blank rows, so later reads
                ' of Rows(0) through Rows(5) still find rows.
                DataGridView1.RowCount = 7
                With Yatky_Form
                    .Y12N1.Text = ""
                    .Y12S1.Text = ""
                    .Y12D1.Text = ""
                    .Y12N2.Text = ""
                    .Y12S2.Text = ""
                    .Y12D2.Text = ""
                    .Y12N3.Text = ""
                    .Y12S3.Text = ""
                    .Y12D3.Text = ""
                    .Y12N4.Text = ""
                    .Y12S4.Text = ""
                    .Y12D4.Text = ""
                    .Y12N5.Text = ""
                    .Y12S5.Text = ""
                    .Y12D5.Text = ""
                    .Y12N6.Text = ""
                    .Y12S6.Text = ""
                    .Y12D6.Text = ""
                End With

                ' The saved settings mirror the eighteen labels: name (N), score (S) and date (D)
                ' for each of six places.
                With My.Settings
                    .Y12N1 = ""
                    .Y12S1 = ""
                    .Y12D1 = ""
                    .Y12N2 = ""
                    .Y12S2 = ""
                    .Y12D2 = ""
                    .Y12N3 = ""
                    .Y12S3 = ""
                    .Y12D3 = ""
                    .Y12N4 = ""
                    .Y12S4 = ""
                    .Y12D4 = ""
                    .Y12N5 = ""
                    .Y12S5 = ""
                    .Y12D5 = ""
                    .Y12N6 = ""
                    .Y12S6 = ""
                    .Y12D6 = ""
                End With
                ' Save writes the cleared values out so they persist; without it the old scores
                ' would remain in storage.
                My.Settings.Save()
            End If
        End With
    End Sub

    ''' <summary>
    ''' Adds six blank three-cell rows, one per high-score place, so the table has every slot before
    ''' scores are filled in.
    ''' </summary>
    Sub EnterHiScore()
        With DataGridView1.Rows
            .Add(New String() {"", "", ""})
            .Add(New String() {"", "", ""})
            .Add(New String() {"", "", ""})
            .Add(New String() {"", "", ""})
            .Add(New String() {"", "", ""})
            .Add(New String() {"", "", ""})
        End With
    End Sub

    ''' <summary>
    ''' Each FillN appends rows for players 1 to N only; every row gets the same GameDate, and the
    ''' whole grid is re-sorted so new scores fall among the old ones.
    ''' </summary>
    Sub Fill1()
        With DataGridView1.Rows
            .Add(New String() {Hname1, Hand1, GameDate})
        End With
        Sort()
    End Sub

    Sub Fill2()
        With DataGridView1.Rows
            .Add(New String() {Hname1, Hand1, GameDate})
            .Add(New String() {Hname2, Hand2, GameDate})
        End With
        Sort()
    End Sub
    Sub Fill3()
        With DataGridView1.Rows
            .Add(New String() {Hname1, Hand1, GameDate})
            .Add(New String() {Hname2, Hand2, GameDate})
            .Add(New String() {Hname3, Hand3, GameDate})
        End With
        Sort()
    End Sub

    Sub Fill4()
        With DataGridView1.Rows
            .Add(New String() {Hname1, Hand1, GameDate})
            .Add(New String() {Hname2, Hand2, GameDate})
            .Add(New String() {Hname3, Hand3, GameDate})
            .Add(New String() {Hname4, Hand4, GameDate})
        End With
        Sort()
    End Sub

    Sub Fill5()
        With DataGridView1.Rows
            .Add(New String() {Hname1, Hand1, GameDate})
            .Add(New String() {Hname2, Hand2, GameDate})
            .Add(New String() {Hname3, Hand3, GameDate})
            .Add(New String() {Hname4, Hand4, GameDate})
            .Add(New String() {Hname5, Hand5, GameDate})
        End With
        Sort()
    End Sub


    Sub Fill6()
        With DataGridView1.Rows
            .Add(New String() {Hname1, Hand1, GameDate})
            .Add(New String() {Hname2, Hand2, GameDate})
            .Add(New String() {Hname3, Hand3, GameDate})
            .Add(New String() {Hname4, Hand4, GameDate})
            .Add(New String() {Hname5, Hand5, GameDate})
            .Add(New String() {Hname6, Hand6, GameDate})
        End With
        Sort()
    End Sub

    Sub SaveHiScores()
        ' Setting RowCount lower than the current count removes rows from the end. After Sort this
        ' drops the lowest entries that the Fill methods pushed past the table's size, so Sort
        ' must run before this method.
        DataGridView1.RowCount = 7
        With Yatky_Form

            ' Rows 0 to 5 map to places 1 to 6; cell 0 is the name, cell 1 the score and cell 2
            ' the date, matching the order the Fill methods add them in.
            .Y12N1.Text = Me.DataGridView1.Rows(0).Cells(0).Value
            .Y12S1.Text = Me.DataGridView1.Rows(0).Cells(1).Value
            .Y12D1.Text = Me.DataGridView1.Rows(0).Cells(2).Value

            .Y12N2.Text = Me.DataGridView1.Rows(1).Cells(0).Value
            .Y12S2.Text = Me.DataGridView1.Rows(1).Cells(1).Value
            .Y12D2.Text = Me.DataGridView1.Rows(1).Cells(2).Value

            .Y12N3.Text = Me.DataGridView1.Rows(2).Cells(0).Value
            .Y12S3.Text = Me.DataGridView1.Rows(2).Cells(1).Value
            .Y12D3.Text = Me.DataGridView1.Rows(2).Cells(2).Value

            .Y12N4.Text = Me.DataGridView1.Rows(3).Cells(0).Value
            .Y12S4.Text = Me.DataGridView1.Rows(3).Cells(1).Value
            .Y12D4.Text = Me.DataGridView1.Rows(3).Cells(2).Value

            .Y12N5.Text = Me.DataGridView1.Rows(4).Cells(0).Value
            .Y12S5.Text = Me.DataGridView1.Rows(4).Cells(1).Value
            .Y12D5.Text = Me.DataGridView1.Rows(4).Cells(2).Value

            .Y12N6.Text = Me.DataGridView1.Rows(5).Cells(0).Value
            .Y12S6.Text = Me.DataGridView1.Rows(5).Cells(1).Value
            .Y12D6.Text = Me.DataGridView1.Rows(5).Cells(2).Value
        End With
    End Sub

    Sub Sort()
        ' The row order comes entirely from RowComparer, which is given SortOrder.Descending so
        ' that the row it ranks first lands at index 0.
        DataGridView1.Sort(New RowComparer(SortOrder.Descending))
    End Sub


End Class

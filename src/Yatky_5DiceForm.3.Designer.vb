Partial Class Yatky_5DiceForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Yatky_5DiceForm))
        Me.txtName6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtName6.Location = New System.Drawing.Point(224, 88)
        Me.txtName6.MaxLength = 8
        Me.txtName6.Name = "txtName6"
        Me.txtName6.Size = New System.Drawing.Size(85, 26)
        Me.txtName6.TabIndex = 6
        Me.txtName6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtName5
        '
        Me.txtName5.BackColor = System.Drawing.Color.White
        Me.txtName5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtName5.Location = New System.Drawing.Point(72, 88)
        Me.txtName5.MaxLength = 8
        Me.txtName5.Name = "txtName5"
        Me.txtName5.Size = New System.Drawing.Size(85, 26)
        Me.txtName5.TabIndex = 5
        Me.txtName5.Tag = ""
        Me.txtName5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtName4
        '
        Me.txtName4.BackColor = System.Drawing.Color.White
        Me.txtName4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtName4.Location = New System.Drawing.Point(224, 56)
        Me.txtName4.MaxLength = 8
        Me.txtName4.Name = "txtName4"
        Me.txtName4.Size = New System.Drawing.Size(85, 26)
        Me.txtName4.TabIndex = 4
        Me.txtName4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtName2
        '
        Me.txtName2.BackColor = System.Drawing.Color.White
        Me.txtName2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtName2.Location = New System.Drawing.Point(224, 24)
        Me.txtName2.MaxLength = 8
        Me.txtName2.Name = "txtName2"
        Me.txtName2.Size = New System.Drawing.Size(85, 26)
        Me.txtName2.TabIndex = 2
        Me.txtName2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtName3
        '
        Me.txtName3.BackColor = System.Drawing.Color.White
        Me.txtName3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtName3.Location = New System.Drawing.Point(72, 56)
        Me.txtName3.MaxLength = 8
        Me.txtName3.Name = "txtName3"
        Me.txtName3.Size = New System.Drawing.Size(85, 26)
        Me.txtName3.TabIndex = 3
        Me.txtName3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblP6
        '
        Me.lblP6.AutoSize = True
        Me.lblP6.BackColor = System.Drawing.Color.OliveDrab
        Me.lblP6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblP6.ForeColor = System.Drawing.Color.White
        Me.lblP6.Location = New System.Drawing.Point(156, 90)
        Me.lblP6.Name = "lblP6"
        Me.lblP6.Size = New System.Drawing.Size(71, 18)
        Me.lblP6.TabIndex = 8
        Me.lblP6.Text = "Player 6"
        Me.lblP6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP2
        '
        Me.lblP2.AutoSize = True
        Me.lblP2.BackColor = System.Drawing.Color.OliveDrab
        Me.lblP2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblP2.ForeColor = System.Drawing.Color.White
        Me.lblP2.Location = New System.Drawing.Point(156, 26)
        Me.lblP2.Name = "lblP2"
        Me.lblP2.Size = New System.Drawing.Size(71, 18)
        Me.lblP2.TabIndex = 4
        Me.lblP2.Text = "Player 2"
        Me.lblP2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP5
        '
        Me.lblP5.AutoSize = True
        Me.lblP5.BackColor = System.Drawing.Color.OliveDrab
        Me.lblP5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblP5.ForeColor = System.Drawing.Color.White
        Me.lblP5.Location = New System.Drawing.Point(2, 90)
        Me.lblP5.Name = "lblP5"
        Me.lblP5.Size = New System.Drawing.Size(71, 18)
        Me.lblP5.TabIndex = 7
        Me.lblP5.Text = "Player 5"
        Me.lblP5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP3
        '
        Me.lblP3.AutoSize = True
        Me.lblP3.BackColor = System.Drawing.Color.OliveDrab
        Me.lblP3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblP3.ForeColor = System.Drawing.Color.White
        Me.lblP3.Location = New System.Drawing.Point(2, 58)
        Me.lblP3.Name = "lblP3"
        Me.lblP3.Size = New System.Drawing.Size(71, 18)
        Me.lblP3.TabIndex = 5
        Me.lblP3.Text = "Player 3"
        Me.lblP3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP4
        '
        Me.lblP4.AutoSize = True
        Me.lblP4.BackColor = System.Drawing.Color.OliveDrab
        Me.lblP4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblP4.ForeColor = System.Drawing.Color.White
        Me.lblP4.Location = New System.Drawing.Point(156, 58)
        Me.lblP4.Name = "lblP4"
        Me.lblP4.Size = New System.Drawing.Size(71, 18)
        Me.lblP4.TabIndex = 6
        Me.lblP4.Text = "Player 4"
        Me.lblP4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.OliveDrab
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(360, 160)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(64, 72)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(116, 21)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "High scores:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataGridView1
        '
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GName, Me.GScore, Me.GDate})
        Me.DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView1.Location = New System.Drawing.Point(8, 96)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.ShowEditingIcon = False
        Me.DataGridView1.Size = New System.Drawing.Size(248, 150)
        Me.DataGridView1.TabIndex = 8
        '
        'GName
        '
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.GName.DefaultCellStyle = DataGridViewCellStyle4
        Me.GName.HeaderText = "Player"
        Me.GName.Name = "GName"
        Me.GName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.GName.Width = 70
        '
        'GScore
        '
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GScore.DefaultCellStyle = DataGridViewCellStyle5
        Me.GScore.HeaderText = "Score"
        Me.GScore.Name = "GScore"
        Me.GScore.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.GScore.Width = 65
        '
        'GDate
        '
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GDate.DefaultCellStyle = DataGridViewCellStyle6
        Me.GDate.HeaderText = "Date"
        Me.GDate.Name = "GDate"
        Me.GDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.GDate.Width = 90
        '
        'btnReset
        '
        Me.btnReset.Location = New System.Drawing.Point(72, 248)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(128, 32)
        Me.btnReset.TabIndex = 7
        Me.btnReset.Text = "RESET"
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'DG2Help
        '
        Me.DG2Help.HelpNamespace = "..\..\CasinoDG.chm"
        '
        'Yatky_5DiceForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1072, 675)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DG2Help.SetHelpKeyword(Me, "F1")
        Me.DG2Help.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TableOfContents)
        Me.DG2Help.SetHelpString(Me, "CasinoDG.chm")
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Yatky_5DiceForm"
        Me.DG2Help.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Yatky - 5 Dice Game"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.pbYatky, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDice5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDice4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDice3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDice2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDice1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

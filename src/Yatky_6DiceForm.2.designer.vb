Partial Class Yatky_6DiceForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        '
        'DataGridView1
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3})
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
        Me.DataGridView1.Size = New System.Drawing.Size(248, 150)
        Me.DataGridView1.TabIndex = 8
        '
        'Column1
        '
        Me.Column1.HeaderText = "Player"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 70
        '
        'Column2
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column2.HeaderText = "Score"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 65
        '
        'Column3
        '
        Me.Column3.HeaderText = "Date"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 90
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(56, 72)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(116, 21)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "High scores:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'lblP1
        '
        Me.lblP1.AutoSize = True
        Me.lblP1.BackColor = System.Drawing.Color.OliveDrab
        Me.lblP1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblP1.ForeColor = System.Drawing.Color.White
        Me.lblP1.Location = New System.Drawing.Point(2, 26)
        Me.lblP1.Name = "lblP1"
        Me.lblP1.Size = New System.Drawing.Size(71, 18)
        Me.lblP1.TabIndex = 9
        Me.lblP1.Text = "Player 1"
        Me.lblP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_5
        '
        Me.lbl2_5.AutoSize = True
        Me.lbl2_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl2_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_5.Location = New System.Drawing.Point(192, 280)
        Me.lbl2_5.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl2_5.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl2_5.Name = "lbl2_5"
        Me.lbl2_5.Size = New System.Drawing.Size(35, 23)
        Me.lbl2_5.TabIndex = 150
        Me.lbl2_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_5
        '
        Me.lbl1_5.AutoSize = True
        Me.lbl1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl1_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_5.Location = New System.Drawing.Point(160, 280)
        Me.lbl1_5.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl1_5.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl1_5.Name = "lbl1_5"
        Me.lbl1_5.Size = New System.Drawing.Size(35, 23)
        Me.lbl1_5.TabIndex = 149
        Me.lbl1_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.BackColor = System.Drawing.Color.White
        Me.Label195.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label195.Location = New System.Drawing.Point(120, 280)
        Me.Label195.MaximumSize = New System.Drawing.Size(40, 23)
        Me.Label195.MinimumSize = New System.Drawing.Size(40, 23)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(40, 23)
        Me.Label195.TabIndex = 148
        Me.Label195.Text = "5 x"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_4
        '
        Me.lbl6_4.AutoSize = True
        Me.lbl6_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl6_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6_4.Location = New System.Drawing.Point(320, 256)
        Me.lbl6_4.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl6_4.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl6_4.Name = "lbl6_4"
        Me.lbl6_4.Size = New System.Drawing.Size(35, 23)
        Me.lbl6_4.TabIndex = 147
        Me.lbl6_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_4
        '
        Me.lbl5_4.AutoSize = True
        Me.lbl5_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl5_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5_4.Location = New System.Drawing.Point(288, 256)
        Me.lbl5_4.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl5_4.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl5_4.Name = "lbl5_4"
        Me.lbl5_4.Size = New System.Drawing.Size(35, 23)
        Me.lbl5_4.TabIndex = 146
        Me.lbl5_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_4
        '
        Me.lbl4_4.AutoSize = True
        Me.lbl4_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl4_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4_4.Location = New System.Drawing.Point(256, 256)
        Me.lbl4_4.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl4_4.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl4_4.Name = "lbl4_4"
        Me.lbl4_4.Size = New System.Drawing.Size(35, 23)
        Me.lbl4_4.TabIndex = 145
        Me.lbl4_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_4
        '
        Me.lbl3_4.AutoSize = True
        Me.lbl3_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl3_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_4.Location = New System.Drawing.Point(224, 256)
        Me.lbl3_4.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl3_4.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl3_4.Name = "lbl3_4"
        Me.lbl3_4.Size = New System.Drawing.Size(35, 23)
        Me.lbl3_4.TabIndex = 144
        Me.lbl3_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_4
        '
        Me.lbl2_4.AutoSize = True
        Me.lbl2_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl2_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_4.Location = New System.Drawing.Point(192, 256)
        Me.lbl2_4.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl2_4.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl2_4.Name = "lbl2_4"
        Me.lbl2_4.Size = New System.Drawing.Size(35, 23)
        Me.lbl2_4.TabIndex = 143
        Me.lbl2_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_4
        '
        Me.lbl1_4.AutoSize = True
        Me.lbl1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl1_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_4.Location = New System.Drawing.Point(160, 256)
        Me.lbl1_4.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl1_4.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl1_4.Name = "lbl1_4"
        Me.lbl1_4.Size = New System.Drawing.Size(35, 23)
        Me.lbl1_4.TabIndex = 142
        Me.lbl1_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.BackColor = System.Drawing.Color.White
        Me.Label188.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label188.Location = New System.Drawing.Point(120, 256)
        Me.Label188.MaximumSize = New System.Drawing.Size(40, 23)
        Me.Label188.MinimumSize = New System.Drawing.Size(40, 23)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(40, 23)
        Me.Label188.TabIndex = 141
        Me.Label188.Text = "4 x"
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_3
        '
        Me.lbl6_3.AutoSize = True
        Me.lbl6_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl6_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6_3.Location = New System.Drawing.Point(320, 232)
        Me.lbl6_3.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl6_3.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl6_3.Name = "lbl6_3"
        Me.lbl6_3.Size = New System.Drawing.Size(35, 23)
        Me.lbl6_3.TabIndex = 140
        Me.lbl6_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_3
        '
        Me.lbl5_3.AutoSize = True
        Me.lbl5_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl5_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5_3.Location = New System.Drawing.Point(288, 232)
        Me.lbl5_3.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl5_3.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl5_3.Name = "lbl5_3"
        Me.lbl5_3.Size = New System.Drawing.Size(35, 23)
        Me.lbl5_3.TabIndex = 139
        Me.lbl5_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_3
        '
        Me.lbl4_3.AutoSize = True
        Me.lbl4_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl4_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4_3.Location = New System.Drawing.Point(256, 232)
        Me.lbl4_3.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl4_3.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl4_3.Name = "lbl4_3"
        Me.lbl4_3.Size = New System.Drawing.Size(35, 23)
        Me.lbl4_3.TabIndex = 138
        Me.lbl4_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_3
        '
        Me.lbl3_3.AutoSize = True
        Me.lbl3_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl3_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_3.Location = New System.Drawing.Point(224, 232)
        Me.lbl3_3.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl3_3.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl3_3.Name = "lbl3_3"
        Me.lbl3_3.Size = New System.Drawing.Size(35, 23)
        Me.lbl3_3.TabIndex = 137
        Me.lbl3_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_3
        '
        Me.lbl2_3.AutoSize = True
        Me.lbl2_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl2_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_3.Location = New System.Drawing.Point(192, 232)
        Me.lbl2_3.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl2_3.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl2_3.Name = "lbl2_3"
        Me.lbl2_3.Size = New System.Drawing.Size(35, 23)
        Me.lbl2_3.TabIndex = 136
        Me.lbl2_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_3
        '
        Me.lbl1_3.AutoSize = True
        Me.lbl1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_3.Location = New System.Drawing.Point(160, 232)
        Me.lbl1_3.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl1_3.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl1_3.Name = "lbl1_3"
        Me.lbl1_3.Size = New System.Drawing.Size(35, 23)
        Me.lbl1_3.TabIndex = 135
        Me.lbl1_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.BackColor = System.Drawing.Color.White
        Me.Label181.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label181.Location = New System.Drawing.Point(120, 232)
        Me.Label181.MaximumSize = New System.Drawing.Size(40, 23)
        Me.Label181.MinimumSize = New System.Drawing.Size(40, 23)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(40, 23)
        Me.Label181.TabIndex = 134
        Me.Label181.Text = "3 x"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_2
        '
        Me.lbl6_2.AutoSize = True
        Me.lbl6_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl6_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6_2.Location = New System.Drawing.Point(320, 208)
        Me.lbl6_2.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl6_2.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl6_2.Name = "lbl6_2"
        Me.lbl6_2.Size = New System.Drawing.Size(35, 23)
        Me.lbl6_2.TabIndex = 133
        Me.lbl6_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_2
        '
        Me.lbl5_2.AutoSize = True
        Me.lbl5_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl5_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5_2.Location = New System.Drawing.Point(288, 208)
        Me.lbl5_2.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl5_2.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl5_2.Name = "lbl5_2"
        Me.lbl5_2.Size = New System.Drawing.Size(35, 23)
        Me.lbl5_2.TabIndex = 132
        Me.lbl5_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_2
        '
        Me.lbl4_2.AutoSize = True
        Me.lbl4_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl4_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4_2.Location = New System.Drawing.Point(256, 208)
        Me.lbl4_2.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl4_2.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl4_2.Name = "lbl4_2"
        Me.lbl4_2.Size = New System.Drawing.Size(35, 23)
        Me.lbl4_2.TabIndex = 131
        Me.lbl4_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_2
        '
        Me.lbl3_2.AutoSize = True
        Me.lbl3_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl3_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_2.Location = New System.Drawing.Point(224, 208)
        Me.lbl3_2.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl3_2.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl3_2.Name = "lbl3_2"
        Me.lbl3_2.Size = New System.Drawing.Size(35, 23)
        Me.lbl3_2.TabIndex = 130
        Me.lbl3_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_2
        '
        Me.lbl2_2.AutoSize = True
        Me.lbl2_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl2_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_2.Location = New System.Drawing.Point(192, 208)
        Me.lbl2_2.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl2_2.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl2_2.Name = "lbl2_2"
        Me.lbl2_2.Size = New System.Drawing.Size(35, 23)
        Me.lbl2_2.TabIndex = 129
        Me.lbl2_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_2
        '
        Me.lbl1_2.AutoSize = True
        Me.lbl1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_2.Location = New System.Drawing.Point(160, 208)
        Me.lbl1_2.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl1_2.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl1_2.Name = "lbl1_2"
        Me.lbl1_2.Size = New System.Drawing.Size(35, 23)
        Me.lbl1_2.TabIndex = 128
        Me.lbl1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.BackColor = System.Drawing.Color.White
        Me.Label174.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label174.Location = New System.Drawing.Point(120, 208)
        Me.Label174.MaximumSize = New System.Drawing.Size(40, 23)
        Me.Label174.MinimumSize = New System.Drawing.Size(40, 23)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(40, 23)
        Me.Label174.TabIndex = 127
        Me.Label174.Text = "2 x"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_1
        '
        Me.lbl6_1.AutoSize = True
        Me.lbl6_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl6_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6_1.Location = New System.Drawing.Point(320, 184)
        Me.lbl6_1.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl6_1.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl6_1.Name = "lbl6_1"
        Me.lbl6_1.Size = New System.Drawing.Size(35, 23)
        Me.lbl6_1.TabIndex = 126
        Me.lbl6_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_1
        '
        Me.lbl5_1.AutoSize = True
        Me.lbl5_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl5_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5_1.Location = New System.Drawing.Point(288, 184)
        Me.lbl5_1.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl5_1.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl5_1.Name = "lbl5_1"
        Me.lbl5_1.Size = New System.Drawing.Size(35, 23)
        Me.lbl5_1.TabIndex = 125
        Me.lbl5_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_1
        '
        Me.lbl4_1.AutoSize = True
        Me.lbl4_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl4_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4_1.Location = New System.Drawing.Point(256, 184)
        Me.lbl4_1.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl4_1.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl4_1.Name = "lbl4_1"
        Me.lbl4_1.Size = New System.Drawing.Size(35, 23)
        Me.lbl4_1.TabIndex = 124
        Me.lbl4_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_1
        '
        Me.lbl3_1.AutoSize = True
        Me.lbl3_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl3_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_1.Location = New System.Drawing.Point(224, 184)
        Me.lbl3_1.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl3_1.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl3_1.Name = "lbl3_1"
        Me.lbl3_1.Size = New System.Drawing.Size(35, 23)
        Me.lbl3_1.TabIndex = 123
        Me.lbl3_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_1
        '
        Me.lbl2_1.AutoSize = True
        Me.lbl2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl2_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_1.Location = New System.Drawing.Point(192, 184)
        Me.lbl2_1.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl2_1.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl2_1.Name = "lbl2_1"
        Me.lbl2_1.Size = New System.Drawing.Size(35, 23)
        Me.lbl2_1.TabIndex = 122
        Me.lbl2_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_1
        '
        Me.lbl1_1.AutoSize = True
        Me.lbl1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_1.Location = New System.Drawing.Point(160, 184)
        Me.lbl1_1.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl1_1.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl1_1.Name = "lbl1_1"
        Me.lbl1_1.Size = New System.Drawing.Size(35, 23)
        Me.lbl1_1.TabIndex = 121
        Me.lbl1_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.BackColor = System.Drawing.Color.White
        Me.Label167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label167.Location = New System.Drawing.Point(120, 184)
        Me.Label167.MaximumSize = New System.Drawing.Size(40, 23)
        Me.Label167.MinimumSize = New System.Drawing.Size(40, 23)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(40, 23)
        Me.Label167.TabIndex = 120
        Me.Label167.Text = "1 x"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_yatky
        '
        Me.lbl6_yatky.AutoSize = True
        Me.lbl6_yatky.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl6_yatky.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6_yatky.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl6_yatky.Location = New System.Drawing.Point(320, 568)
        Me.lbl6_yatky.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl6_yatky.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl6_yatky.Name = "lbl6_yatky"
        Me.lbl6_yatky.Size = New System.Drawing.Size(35, 23)
        Me.lbl6_yatky.TabIndex = 119
        Me.lbl6_yatky.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_chance
        '
        Me.lbl5_chance.AutoSize = True
        Me.lbl5_chance.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl5_chance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5_chance.Location = New System.Drawing.Point(288, 544)
        Me.lbl5_chance.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl5_chance.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl5_chance.Name = "lbl5_chance"
        Me.lbl5_chance.Size = New System.Drawing.Size(35, 23)
        Me.lbl5_chance.TabIndex = 111
        Me.lbl5_chance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_chance
        '
        Me.lbl4_chance.AutoSize = True
        Me.lbl4_chance.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl4_chance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4_chance.Location = New System.Drawing.Point(256, 544)
        Me.lbl4_chance.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl4_chance.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl4_chance.Name = "lbl4_chance"
        Me.lbl4_chance.Size = New System.Drawing.Size(35, 23)
        Me.lbl4_chance.TabIndex = 110
        Me.lbl4_chance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_chance
        '
        Me.lbl3_chance.AutoSize = True
        Me.lbl3_chance.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl3_chance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_chance.Location = New System.Drawing.Point(224, 544)
        Me.lbl3_chance.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl3_chance.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl3_chance.Name = "lbl3_chance"
        Me.lbl3_chance.Size = New System.Drawing.Size(35, 23)
        Me.lbl3_chance.TabIndex = 109
        Me.lbl3_chance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_chance
        '
        Me.lbl2_chance.AutoSize = True
        Me.lbl2_chance.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl2_chance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_chance.Location = New System.Drawing.Point(192, 544)
        Me.lbl2_chance.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl2_chance.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl2_chance.Name = "lbl2_chance"
        Me.lbl2_chance.Size = New System.Drawing.Size(35, 23)
        Me.lbl2_chance.TabIndex = 108
        Me.lbl2_chance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_chance
        '
        Me.lbl1_chance.AutoSize = True
        Me.lbl1_chance.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl1_chance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_chance.Location = New System.Drawing.Point(160, 544)
        Me.lbl1_chance.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl1_chance.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl1_chance.Name = "lbl1_chance"
        Me.lbl1_chance.Size = New System.Drawing.Size(35, 23)
        Me.lbl1_chance.TabIndex = 107
        Me.lbl1_chance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.BackColor = System.Drawing.Color.White
        Me.Label153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label153.Location = New System.Drawing.Point(120, 544)
        Me.Label153.MaximumSize = New System.Drawing.Size(40, 23)
        Me.Label153.MinimumSize = New System.Drawing.Size(40, 23)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(40, 23)
        Me.Label153.TabIndex = 106
        Me.Label153.Text = "All"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_straight
        '
        Me.lbl6_straight.AutoSize = True
        Me.lbl6_straight.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl6_straight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6_straight.Location = New System.Drawing.Point(320, 520)
        Me.lbl6_straight.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl6_straight.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl6_straight.Name = "lbl6_straight"
        Me.lbl6_straight.Size = New System.Drawing.Size(35, 23)
        Me.lbl6_straight.TabIndex = 105
        Me.lbl6_straight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_straight
        '
        Me.lbl5_straight.AutoSize = True
        Me.lbl5_straight.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl5_straight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5_straight.Location = New System.Drawing.Point(288, 520)
        Me.lbl5_straight.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl5_straight.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl5_straight.Name = "lbl5_straight"
        Me.lbl5_straight.Size = New System.Drawing.Size(35, 23)
        Me.lbl5_straight.TabIndex = 104
        Me.lbl5_straight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 29)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label232)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label204)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label227)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label228)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label229)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label230)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label231)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label203)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl6_total)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl6_score2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl5_total)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl5_score2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl4_total)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl4_score2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl3_total)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl3_score2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl2_total)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl2_score2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl1_total)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl1_score2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl6_bonus)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl6_score1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl5_bonus)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl5_score1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl4_bonus)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl4_score1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl3_bonus)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl3_score1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl2_bonus)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl2_score1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl1_bonus)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl1_score1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl6_6)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl5_6)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl4_6)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl3_6)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl2_6)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl1_6)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label202)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl6_5)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl5_5)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl4_5)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl3_5)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl2_5)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl1_5)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label195)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl6_4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl5_4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl4_4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl3_4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl2_4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl1_4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label188)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl6_3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl5_3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl4_3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl3_3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl2_3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl1_3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label181)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl6_2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl5_2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl4_2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl3_2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl2_2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl1_2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label174)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl6_1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl5_1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl4_1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl3_1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl2_1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl1_1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label167)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl6_yatky)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl5_yatky)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl4_yatky)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl3_yatky)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl2_yatky)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl1_yatky)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label160)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl6_chance)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl5_chance)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl4_chance)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl3_chance)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl2_chance)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl1_chance)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label153)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl6_straight)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl5_straight)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl4_straight)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl3_straight)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl2_straight)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl1_straight)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label146)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl6_sstraight)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl5_sstraight)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl4_sstraight)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl3_sstraight)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl2_sstraight)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl1_sstraight)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label139)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl6_4kind)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl5_4kind)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl4_4kind)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl3_4kind)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl2_4kind)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl1_4kind)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label132)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl6_3kind)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl5_3kind)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl4_3kind)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl3_3kind)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl2_3kind)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl1_3kind)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label125)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl6_2pairs)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl5_2pairs)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl4_2pairs)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl3_2pairs)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl2_2pairs)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl1_2pairs)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label118)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl6_1pair)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl5_1pair)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl4_1pair)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl3_1pair)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl2_1pair)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl1_1pair)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label111)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl6_house)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl5_house)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl4_house)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl3_house)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl2_house)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button9)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button8)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button7)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button6)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button5)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label73)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label8)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btn6)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btn5)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btn4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btn3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btn2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btn1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label103)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label101)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label102)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label98)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label99)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl1_house)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label95)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label96)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label91)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label92)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label93)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label88)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label89)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label90)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label85)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label86)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label87)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label84)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label81)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label82)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox8)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBox1)
        Me.SplitContainer1.Panel1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label10)
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridView1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnReset)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox5)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel1)
        Me.SplitContainer1.Panel2.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SplitContainer1.Panel2.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.SplitContainer1.Size = New System.Drawing.Size(1072, 646)
        Me.SplitContainer1.SplitterDistance = 356
        Me.SplitContainer1.TabIndex = 14
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label204.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label204.Location = New System.Drawing.Point(320, 160)
        Me.Label204.MaximumSize = New System.Drawing.Size(35, 23)
        Me.Label204.MinimumSize = New System.Drawing.Size(35, 23)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(35, 23)
        Me.Label204.TabIndex = 194
        Me.Label204.Text = "6"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label227.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label227.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label227.Location = New System.Drawing.Point(288, 160)
        Me.Label227.MaximumSize = New System.Drawing.Size(35, 23)
        Me.Label227.MinimumSize = New System.Drawing.Size(35, 23)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(35, 23)
        Me.Label227.TabIndex = 193
        Me.Label227.Text = "5"
        Me.Label227.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label228.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label228.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label228.Location = New System.Drawing.Point(256, 160)
        Me.Label228.MaximumSize = New System.Drawing.Size(35, 23)
        Me.Label228.MinimumSize = New System.Drawing.Size(35, 23)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(35, 23)
        Me.Label228.TabIndex = 192
        Me.Label228.Text = "4"
        Me.Label228.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label229.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label229.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label229.Location = New System.Drawing.Point(224, 160)
        Me.Label229.MaximumSize = New System.Drawing.Size(35, 23)
        Me.Label229.MinimumSize = New System.Drawing.Size(35, 23)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(35, 23)
        Me.Label229.TabIndex = 191
        Me.Label229.Text = "3"
        Me.Label229.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label230.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label230.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label230.Location = New System.Drawing.Point(192, 160)
        Me.Label230.MaximumSize = New System.Drawing.Size(35, 23)
        Me.Label230.MinimumSize = New System.Drawing.Size(35, 23)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(35, 23)
        Me.Label230.TabIndex = 190
        Me.Label230.Text = "2"
        Me.Label230.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_yatky
        '
        Me.lbl5_yatky.AutoSize = True
        Me.lbl5_yatky.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl5_yatky.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5_yatky.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl5_yatky.Location = New System.Drawing.Point(288, 568)
        Me.lbl5_yatky.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl5_yatky.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl5_yatky.Name = "lbl5_yatky"
        Me.lbl5_yatky.Size = New System.Drawing.Size(35, 23)
        Me.lbl5_yatky.TabIndex = 118
        Me.lbl5_yatky.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_yatky
        '
        Me.lbl4_yatky.AutoSize = True
        Me.lbl4_yatky.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl4_yatky.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub
End Class

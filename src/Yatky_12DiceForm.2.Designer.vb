Partial Class Yatky_12DiceForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        '
        'lbl2_5
        '
        lbl2_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl2_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl2_5.Location = New System.Drawing.Point(192, 280)
        lbl2_5.MaximumSize = New System.Drawing.Size(35, 23)
        lbl2_5.MinimumSize = New System.Drawing.Size(35, 23)
        lbl2_5.Name = "lbl2_5"
        lbl2_5.Size = New System.Drawing.Size(35, 23)
        lbl2_5.TabIndex = 150
        lbl2_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(64, 72)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(116, 21)
        Label10.TabIndex = 9
        Label10.Text = "High scores:"
        Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataGridView1
        '
        DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Column1, Column2, Column3})
        DataGridView1.Location = New System.Drawing.Point(8, 96)
        DataGridView1.Name = "DataGridView1"
        DataGridView1.RowHeadersVisible = False
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.Black
        DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle11
        DataGridView1.RowTemplate.Height = 24
        DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        DataGridView1.Size = New System.Drawing.Size(248, 150)
        DataGridView1.TabIndex = 8
        '
        'Column1
        '
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Column1.DefaultCellStyle = DataGridViewCellStyle9
        Column1.HeaderText = "Player"
        Column1.Name = "Column1"
        Column1.Width = 70
        '
        'Column2
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Column2.DefaultCellStyle = DataGridViewCellStyle10
        Column2.HeaderText = "Score"
        Column2.Name = "Column2"
        Column2.Width = 65
        '
        'Column3
        '
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Column3.DefaultCellStyle = DataGridViewCellStyle12
        Column3.HeaderText = "Date"
        Column3.Name = "Column3"
        Column3.Width = 90
        '
        'btnReset
        '
        btnReset.Location = New System.Drawing.Point(72, 247)
        btnReset.Name = "btnReset"
        btnReset.Size = New System.Drawing.Size(128, 32)
        btnReset.TabIndex = 7
        btnReset.Text = "RESET"
        btnReset.UseVisualStyleBackColor = True
        '
        'DG2Help
        '
        DG2Help.HelpNamespace = "..\..\CasinoDG.chm"
        '
        'lblP1
        '
        lblP1.AutoSize = True
        lblP1.BackColor = System.Drawing.Color.OliveDrab
        lblP1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        lblP1.ForeColor = System.Drawing.Color.White
        lblP1.Location = New System.Drawing.Point(2, 26)
        lblP1.Name = "lblP1"
        lblP1.Size = New System.Drawing.Size(71, 18)
        lblP1.TabIndex = 9
        lblP1.Text = "Player 1"
        lblP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_5
        '
        lbl1_5.AutoSize = True
        lbl1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl1_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl1_5.Location = New System.Drawing.Point(160, 280)
        lbl1_5.MaximumSize = New System.Drawing.Size(35, 23)
        lbl1_5.MinimumSize = New System.Drawing.Size(35, 23)
        lbl1_5.Name = "lbl1_5"
        lbl1_5.Size = New System.Drawing.Size(35, 23)
        lbl1_5.TabIndex = 149
        lbl1_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label195
        '
        Label195.AutoSize = True
        Label195.BackColor = System.Drawing.Color.White
        Label195.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label195.Location = New System.Drawing.Point(120, 280)
        Label195.MaximumSize = New System.Drawing.Size(40, 23)
        Label195.MinimumSize = New System.Drawing.Size(40, 23)
        Label195.Name = "Label195"
        Label195.Size = New System.Drawing.Size(40, 23)
        Label195.TabIndex = 148
        Label195.Text = "5 x"
        Label195.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_4
        '
        lbl6_4.AutoSize = True
        lbl6_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl6_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl6_4.Location = New System.Drawing.Point(320, 256)
        lbl6_4.MaximumSize = New System.Drawing.Size(35, 23)
        lbl6_4.MinimumSize = New System.Drawing.Size(35, 23)
        lbl6_4.Name = "lbl6_4"
        lbl6_4.Size = New System.Drawing.Size(35, 23)
        lbl6_4.TabIndex = 147
        lbl6_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_4
        '
        lbl5_4.AutoSize = True
        lbl5_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl5_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl5_4.Location = New System.Drawing.Point(288, 256)
        lbl5_4.MaximumSize = New System.Drawing.Size(35, 23)
        lbl5_4.MinimumSize = New System.Drawing.Size(35, 23)
        lbl5_4.Name = "lbl5_4"
        lbl5_4.Size = New System.Drawing.Size(35, 23)
        lbl5_4.TabIndex = 146
        lbl5_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_4
        '
        lbl4_4.AutoSize = True
        lbl4_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl4_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl4_4.Location = New System.Drawing.Point(256, 256)
        lbl4_4.MaximumSize = New System.Drawing.Size(35, 23)
        lbl4_4.MinimumSize = New System.Drawing.Size(35, 23)
        lbl4_4.Name = "lbl4_4"
        lbl4_4.Size = New System.Drawing.Size(35, 23)
        lbl4_4.TabIndex = 145
        lbl4_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_4
        '
        lbl3_4.AutoSize = True
        lbl3_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl3_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl3_4.Location = New System.Drawing.Point(224, 256)
        lbl3_4.MaximumSize = New System.Drawing.Size(35, 23)
        lbl3_4.MinimumSize = New System.Drawing.Size(35, 23)
        lbl3_4.Name = "lbl3_4"
        lbl3_4.Size = New System.Drawing.Size(35, 23)
        lbl3_4.TabIndex = 144
        lbl3_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_4
        '
        lbl2_4.AutoSize = True
        lbl2_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl2_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl2_4.Location = New System.Drawing.Point(192, 256)
        lbl2_4.MaximumSize = New System.Drawing.Size(35, 23)
        lbl2_4.MinimumSize = New System.Drawing.Size(35, 23)
        lbl2_4.Name = "lbl2_4"
        lbl2_4.Size = New System.Drawing.Size(35, 23)
        lbl2_4.TabIndex = 143
        lbl2_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_4
        '
        lbl1_4.AutoSize = True
        lbl1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl1_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl1_4.Location = New System.Drawing.Point(160, 256)
        lbl1_4.MaximumSize = New System.Drawing.Size(35, 23)
        lbl1_4.MinimumSize = New System.Drawing.Size(35, 23)
        lbl1_4.Name = "lbl1_4"
        lbl1_4.Size = New System.Drawing.Size(35, 23)
        lbl1_4.TabIndex = 142
        lbl1_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label188
        '
        Label188.AutoSize = True
        Label188.BackColor = System.Drawing.Color.White
        Label188.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label188.Location = New System.Drawing.Point(120, 256)
        Label188.MaximumSize = New System.Drawing.Size(40, 23)
        Label188.MinimumSize = New System.Drawing.Size(40, 23)
        Label188.Name = "Label188"
        Label188.Size = New System.Drawing.Size(40, 23)
        Label188.TabIndex = 141
        Label188.Text = "4 x"
        Label188.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_3
        '
        lbl6_3.AutoSize = True
        lbl6_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl6_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl6_3.Location = New System.Drawing.Point(320, 232)
        lbl6_3.MaximumSize = New System.Drawing.Size(35, 23)
        lbl6_3.MinimumSize = New System.Drawing.Size(35, 23)
        lbl6_3.Name = "lbl6_3"
        lbl6_3.Size = New System.Drawing.Size(35, 23)
        lbl6_3.TabIndex = 140
        lbl6_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_3
        '
        lbl5_3.AutoSize = True
        lbl5_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl5_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl5_3.Location = New System.Drawing.Point(288, 232)
        lbl5_3.MaximumSize = New System.Drawing.Size(35, 23)
        lbl5_3.MinimumSize = New System.Drawing.Size(35, 23)
        lbl5_3.Name = "lbl5_3"
        lbl5_3.Size = New System.Drawing.Size(35, 23)
        lbl5_3.TabIndex = 139
        lbl5_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_3
        '
        lbl4_3.AutoSize = True
        lbl4_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl4_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl4_3.Location = New System.Drawing.Point(256, 232)
        lbl4_3.MaximumSize = New System.Drawing.Size(35, 23)
        lbl4_3.MinimumSize = New System.Drawing.Size(35, 23)
        lbl4_3.Name = "lbl4_3"
        lbl4_3.Size = New System.Drawing.Size(35, 23)
        lbl4_3.TabIndex = 138
        lbl4_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_3
        '
        lbl3_3.AutoSize = True
        lbl3_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl3_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl3_3.Location = New System.Drawing.Point(224, 232)
        lbl3_3.MaximumSize = New System.Drawing.Size(35, 23)
        lbl3_3.MinimumSize = New System.Drawing.Size(35, 23)
        lbl3_3.Name = "lbl3_3"
        lbl3_3.Size = New System.Drawing.Size(35, 23)
        lbl3_3.TabIndex = 137
        lbl3_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_3
        '
        lbl2_3.AutoSize = True
        lbl2_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl2_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl2_3.Location = New System.Drawing.Point(192, 232)
        lbl2_3.MaximumSize = New System.Drawing.Size(35, 23)
        lbl2_3.MinimumSize = New System.Drawing.Size(35, 23)
        lbl2_3.Name = "lbl2_3"
        lbl2_3.Size = New System.Drawing.Size(35, 23)
        lbl2_3.TabIndex = 136
        lbl2_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_3
        '
        lbl1_3.AutoSize = True
        lbl1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl1_3.Location = New System.Drawing.Point(160, 232)
        lbl1_3.MaximumSize = New System.Drawing.Size(35, 23)
        lbl1_3.MinimumSize = New System.Drawing.Size(35, 23)
        lbl1_3.Name = "lbl1_3"
        lbl1_3.Size = New System.Drawing.Size(35, 23)
        lbl1_3.TabIndex = 135
        lbl1_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label181
        '
        Label181.AutoSize = True
        Label181.BackColor = System.Drawing.Color.White
        Label181.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label181.Location = New System.Drawing.Point(120, 232)
        Label181.MaximumSize = New System.Drawing.Size(40, 23)
        Label181.MinimumSize = New System.Drawing.Size(40, 23)
        Label181.Name = "Label181"
        Label181.Size = New System.Drawing.Size(40, 23)
        Label181.TabIndex = 134
        Label181.Text = "3 x"
        Label181.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_2
        '
        lbl6_2.AutoSize = True
        lbl6_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl6_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl6_2.Location = New System.Drawing.Point(320, 208)
        lbl6_2.MaximumSize = New System.Drawing.Size(35, 23)
        lbl6_2.MinimumSize = New System.Drawing.Size(35, 23)
        lbl6_2.Name = "lbl6_2"
        lbl6_2.Size = New System.Drawing.Size(35, 23)
        lbl6_2.TabIndex = 133
        lbl6_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_2
        '
        lbl5_2.AutoSize = True
        lbl5_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl5_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl5_2.Location = New System.Drawing.Point(288, 208)
        lbl5_2.MaximumSize = New System.Drawing.Size(35, 23)
        lbl5_2.MinimumSize = New System.Drawing.Size(35, 23)
        lbl5_2.Name = "lbl5_2"
        lbl5_2.Size = New System.Drawing.Size(35, 23)
        lbl5_2.TabIndex = 132
        lbl5_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_2
        '
        lbl4_2.AutoSize = True
        lbl4_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl4_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl4_2.Location = New System.Drawing.Point(256, 208)
        lbl4_2.MaximumSize = New System.Drawing.Size(35, 23)
        lbl4_2.MinimumSize = New System.Drawing.Size(35, 23)
        lbl4_2.Name = "lbl4_2"
        lbl4_2.Size = New System.Drawing.Size(35, 23)
        lbl4_2.TabIndex = 131
        lbl4_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_2
        '
        lbl3_2.AutoSize = True
        lbl3_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl3_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl3_2.Location = New System.Drawing.Point(224, 208)
        lbl3_2.MaximumSize = New System.Drawing.Size(35, 23)
        lbl3_2.MinimumSize = New System.Drawing.Size(35, 23)
        lbl3_2.Name = "lbl3_2"
        lbl3_2.Size = New System.Drawing.Size(35, 23)
        lbl3_2.TabIndex = 130
        lbl3_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_2
        '
        lbl2_2.AutoSize = True
        lbl2_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl2_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl2_2.Location = New System.Drawing.Point(192, 208)
        lbl2_2.MaximumSize = New System.Drawing.Size(35, 23)
        lbl2_2.MinimumSize = New System.Drawing.Size(35, 23)
        lbl2_2.Name = "lbl2_2"
        lbl2_2.Size = New System.Drawing.Size(35, 23)
        lbl2_2.TabIndex = 129
        lbl2_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_2
        '
        lbl1_2.AutoSize = True
        lbl1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl1_2.Location = New System.Drawing.Point(160, 208)
        lbl1_2.MaximumSize = New System.Drawing.Size(35, 23)
        lbl1_2.MinimumSize = New System.Drawing.Size(35, 23)
        lbl1_2.Name = "lbl1_2"
        lbl1_2.Size = New System.Drawing.Size(35, 23)
        lbl1_2.TabIndex = 128
        lbl1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label174
        '
        Label174.AutoSize = True
        Label174.BackColor = System.Drawing.Color.White
        Label174.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label174.Location = New System.Drawing.Point(120, 208)
        Label174.MaximumSize = New System.Drawing.Size(40, 23)
        Label174.MinimumSize = New System.Drawing.Size(40, 23)
        Label174.Name = "Label174"
        Label174.Size = New System.Drawing.Size(40, 23)
        Label174.TabIndex = 127
        Label174.Text = "2 x"
        Label174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_1
        '
        lbl6_1.AutoSize = True
        lbl6_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl6_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl6_1.Location = New System.Drawing.Point(320, 184)
        lbl6_1.MaximumSize = New System.Drawing.Size(35, 23)
        lbl6_1.MinimumSize = New System.Drawing.Size(35, 23)
        lbl6_1.Name = "lbl6_1"
        lbl6_1.Size = New System.Drawing.Size(35, 23)
        lbl6_1.TabIndex = 126
        lbl6_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_1
        '
        lbl5_1.AutoSize = True
        lbl5_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl5_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl5_1.Location = New System.Drawing.Point(288, 184)
        lbl5_1.MaximumSize = New System.Drawing.Size(35, 23)
        lbl5_1.MinimumSize = New System.Drawing.Size(35, 23)
        lbl5_1.Name = "lbl5_1"
        lbl5_1.Size = New System.Drawing.Size(35, 23)
        lbl5_1.TabIndex = 125
        lbl5_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_1
        '
        lbl4_1.AutoSize = True
        lbl4_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl4_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl4_1.Location = New System.Drawing.Point(256, 184)
        lbl4_1.MaximumSize = New System.Drawing.Size(35, 23)
        lbl4_1.MinimumSize = New System.Drawing.Size(35, 23)
        lbl4_1.Name = "lbl4_1"
        lbl4_1.Size = New System.Drawing.Size(35, 23)
        lbl4_1.TabIndex = 124
        lbl4_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_1
        '
        lbl3_1.AutoSize = True
        lbl3_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl3_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl3_1.Location = New System.Drawing.Point(224, 184)
        lbl3_1.MaximumSize = New System.Drawing.Size(35, 23)
        lbl3_1.MinimumSize = New System.Drawing.Size(35, 23)
        lbl3_1.Name = "lbl3_1"
        lbl3_1.Size = New System.Drawing.Size(35, 23)
        lbl3_1.TabIndex = 123
        lbl3_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_1
        '
        lbl2_1.AutoSize = True
        lbl2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl2_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl2_1.Location = New System.Drawing.Point(192, 184)
        lbl2_1.MaximumSize = New System.Drawing.Size(35, 23)
        lbl2_1.MinimumSize = New System.Drawing.Size(35, 23)
        lbl2_1.Name = "lbl2_1"
        lbl2_1.Size = New System.Drawing.Size(35, 23)
        lbl2_1.TabIndex = 122
        lbl2_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_1
        '
        lbl1_1.AutoSize = True
        lbl1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbl1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl1_1.Location = New System.Drawing.Point(160, 184)
        lbl1_1.MaximumSize = New System.Drawing.Size(35, 23)
        lbl1_1.MinimumSize = New System.Drawing.Size(35, 23)
        lbl1_1.Name = "lbl1_1"
        lbl1_1.Size = New System.Drawing.Size(35, 23)
        lbl1_1.TabIndex = 121
        lbl1_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label167
        '
        Label167.AutoSize = True
        Label167.BackColor = System.Drawing.Color.White
        Label167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label167.Location = New System.Drawing.Point(120, 184)
        Label167.MaximumSize = New System.Drawing.Size(40, 23)
        Label167.MinimumSize = New System.Drawing.Size(40, 23)
        Label167.Name = "Label167"
        Label167.Size = New System.Drawing.Size(40, 23)
        Label167.TabIndex = 120
        Label167.Text = "1 x"
        Label167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_yatky
        '
        lbl6_yatky.AutoSize = True
        lbl6_yatky.BackColor = System.Drawing.Color.LightSteelBlue
        lbl6_yatky.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl6_yatky.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        lbl6_yatky.Location = New System.Drawing.Point(320, 568)
        lbl6_yatky.MaximumSize = New System.Drawing.Size(35, 23)
        lbl6_yatky.MinimumSize = New System.Drawing.Size(35, 23)
        lbl6_yatky.Name = "lbl6_yatky"
        lbl6_yatky.Size = New System.Drawing.Size(35, 23)
        lbl6_yatky.TabIndex = 119
        lbl6_yatky.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_yatky
        '
        lbl5_yatky.AutoSize = True
        lbl5_yatky.BackColor = System.Drawing.Color.LightSteelBlue
        lbl5_yatky.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl5_yatky.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        lbl5_yatky.Location = New System.Drawing.Point(288, 568)
        lbl5_yatky.MaximumSize = New System.Drawing.Size(35, 23)
        lbl5_yatky.MinimumSize = New System.Drawing.Size(35, 23)
        lbl5_yatky.Name = "lbl5_yatky"
        lbl5_yatky.Size = New System.Drawing.Size(35, 23)
        lbl5_yatky.TabIndex = 118
        lbl5_yatky.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_yatky
        '
        lbl4_yatky.AutoSize = True
        lbl4_yatky.BackColor = System.Drawing.Color.LightSteelBlue
        lbl4_yatky.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl4_yatky.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        lbl4_yatky.Location = New System.Drawing.Point(256, 568)
        lbl4_yatky.MaximumSize = New System.Drawing.Size(35, 23)
        lbl4_yatky.MinimumSize = New System.Drawing.Size(35, 23)
        lbl4_yatky.Name = "lbl4_yatky"
        lbl4_yatky.Size = New System.Drawing.Size(35, 23)
        lbl4_yatky.TabIndex = 117
        lbl4_yatky.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_chance
        '
        lbl3_chance.AutoSize = True
        lbl3_chance.BackColor = System.Drawing.Color.LightSteelBlue
        lbl3_chance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl3_chance.Location = New System.Drawing.Point(224, 544)
        lbl3_chance.MaximumSize = New System.Drawing.Size(35, 23)
        lbl3_chance.MinimumSize = New System.Drawing.Size(35, 23)
        lbl3_chance.Name = "lbl3_chance"
        lbl3_chance.Size = New System.Drawing.Size(35, 23)
        lbl3_chance.TabIndex = 109
        lbl3_chance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_chance
        '
        lbl2_chance.AutoSize = True
        lbl2_chance.BackColor = System.Drawing.Color.LightSteelBlue
        lbl2_chance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl2_chance.Location = New System.Drawing.Point(192, 544)
        lbl2_chance.MaximumSize = New System.Drawing.Size(35, 23)
        lbl2_chance.MinimumSize = New System.Drawing.Size(35, 23)
        lbl2_chance.Name = "lbl2_chance"
        lbl2_chance.Size = New System.Drawing.Size(35, 23)
        lbl2_chance.TabIndex = 108
        lbl2_chance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_chance
        '
        lbl1_chance.AutoSize = True
        lbl1_chance.BackColor = System.Drawing.Color.LightSteelBlue
        lbl1_chance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl1_chance.Location = New System.Drawing.Point(160, 544)
        lbl1_chance.MaximumSize = New System.Drawing.Size(35, 23)
        lbl1_chance.MinimumSize = New System.Drawing.Size(35, 23)
        lbl1_chance.Name = "lbl1_chance"
        lbl1_chance.Size = New System.Drawing.Size(35, 23)
        lbl1_chance.TabIndex = 107
        lbl1_chance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label153
        '
        Label153.AutoSize = True
        Label153.BackColor = System.Drawing.Color.White
        Label153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label153.Location = New System.Drawing.Point(120, 544)
        Label153.MaximumSize = New System.Drawing.Size(40, 23)
        Label153.MinimumSize = New System.Drawing.Size(40, 23)
        Label153.Name = "Label153"
        Label153.Size = New System.Drawing.Size(40, 23)
        Label153.TabIndex = 106
        Label153.Text = "All"
        Label153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_straight
        '
        lbl6_straight.AutoSize = True
        lbl6_straight.BackColor = System.Drawing.Color.LightSteelBlue
        lbl6_straight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl6_straight.Location = New System.Drawing.Point(320, 520)
        lbl6_straight.MaximumSize = New System.Drawing.Size(35, 23)
        lbl6_straight.MinimumSize = New System.Drawing.Size(35, 23)
        lbl6_straight.Name = "lbl6_straight"
        lbl6_straight.Size = New System.Drawing.Size(35, 23)
        lbl6_straight.TabIndex = 105
        lbl6_straight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_straight
        '
        lbl5_straight.AutoSize = True
        lbl5_straight.BackColor = System.Drawing.Color.LightSteelBlue
        lbl5_straight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl5_straight.Location = New System.Drawing.Point(288, 520)
        lbl5_straight.MaximumSize = New System.Drawing.Size(35, 23)
        lbl5_straight.MinimumSize = New System.Drawing.Size(35, 23)
        lbl5_straight.Name = "lbl5_straight"
        lbl5_straight.Size = New System.Drawing.Size(35, 23)
        lbl5_straight.TabIndex = 104
        lbl5_straight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_straight
        '
        lbl4_straight.AutoSize = True
        lbl4_straight.BackColor = System.Drawing.Color.LightSteelBlue
        lbl4_straight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl4_straight.Location = New System.Drawing.Point(256, 520)
        lbl4_straight.MaximumSize = New System.Drawing.Size(35, 23)
        lbl4_straight.MinimumSize = New System.Drawing.Size(35, 23)
        lbl4_straight.Name = "lbl4_straight"
        lbl4_straight.Size = New System.Drawing.Size(35, 23)
        lbl4_straight.TabIndex = 103
        lbl4_straight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_straight
        '
        lbl3_straight.AutoSize = True
        lbl3_straight.BackColor = System.Drawing.Color.LightSteelBlue
        lbl3_straight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl3_straight.Location = New System.Drawing.Point(224, 520)
        lbl3_straight.MaximumSize = New System.Drawing.Size(35, 23)
        lbl3_straight.MinimumSize = New System.Drawing.Size(35, 23)
        lbl3_straight.Name = "lbl3_straight"
        lbl3_straight.Size = New System.Drawing.Size(35, 23)
        lbl3_straight.TabIndex = 102
        lbl3_straight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SplitContainer1
        '
        SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        SplitContainer1.Location = New System.Drawing.Point(0, 29)
        SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        SplitContainer1.Panel1.BackColor = System.Drawing.SystemColors.AppWorkspace
        SplitContainer1.Panel1.Controls.Add(Label232)
        SplitContainer1.Panel1.Controls.Add(Label204)
        SplitContainer1.Panel1.Controls.Add(Label227)
        SplitContainer1.Panel1.Controls.Add(Label228)
        SplitContainer1.Panel1.Controls.Add(Label229)
        SplitContainer1.Panel1.Controls.Add(Label230)
        SplitContainer1.Panel1.Controls.Add(Label231)
        SplitContainer1.Panel1.Controls.Add(Label203)
        SplitContainer1.Panel1.Controls.Add(lbl6_total)
        SplitContainer1.Panel1.Controls.Add(lbl6_score2)
        SplitContainer1.Panel1.Controls.Add(lbl5_total)
        SplitContainer1.Panel1.Controls.Add(lbl5_score2)
        SplitContainer1.Panel1.Controls.Add(lbl4_total)
        SplitContainer1.Panel1.Controls.Add(lbl4_score2)
        SplitContainer1.Panel1.Controls.Add(lbl3_total)
        SplitContainer1.Panel1.Controls.Add(lbl3_score2)
        SplitContainer1.Panel1.Controls.Add(lbl2_total)
        SplitContainer1.Panel1.Controls.Add(lbl2_score2)
        SplitContainer1.Panel1.Controls.Add(lbl1_total)
        SplitContainer1.Panel1.Controls.Add(lbl1_score2)
        SplitContainer1.Panel1.Controls.Add(lbl6_bonus)
        SplitContainer1.Panel1.Controls.Add(lbl6_score1)
        SplitContainer1.Panel1.Controls.Add(lbl5_bonus)
        SplitContainer1.Panel1.Controls.Add(lbl5_score1)
        SplitContainer1.Panel1.Controls.Add(lbl4_bonus)
        SplitContainer1.Panel1.Controls.Add(lbl4_score1)
        SplitContainer1.Panel1.Controls.Add(lbl3_bonus)
        SplitContainer1.Panel1.Controls.Add(lbl3_score1)
        SplitContainer1.Panel1.Controls.Add(lbl2_bonus)
        SplitContainer1.Panel1.Controls.Add(lbl2_score1)
        SplitContainer1.Panel1.Controls.Add(lbl1_bonus)
        SplitContainer1.Panel1.Controls.Add(lbl1_score1)
        SplitContainer1.Panel1.Controls.Add(lbl6_6)
        SplitContainer1.Panel1.Controls.Add(lbl5_6)
        SplitContainer1.Panel1.Controls.Add(lbl4_6)
        SplitContainer1.Panel1.Controls.Add(lbl3_6)
        SplitContainer1.Panel1.Controls.Add(lbl2_6)
        SplitContainer1.Panel1.Controls.Add(lbl1_6)
        SplitContainer1.Panel1.Controls.Add(Label202)
        SplitContainer1.Panel1.Controls.Add(lbl6_5)
        SplitContainer1.Panel1.Controls.Add(lbl5_5)
        SplitContainer1.Panel1.Controls.Add(lbl4_5)
        SplitContainer1.Panel1.Controls.Add(lbl3_5)
        SplitContainer1.Panel1.Controls.Add(lbl2_5)
        SplitContainer1.Panel1.Controls.Add(lbl1_5)
        SplitContainer1.Panel1.Controls.Add(Label195)
        SplitContainer1.Panel1.Controls.Add(lbl6_4)
        SplitContainer1.Panel1.Controls.Add(lbl5_4)
        SplitContainer1.Panel1.Controls.Add(lbl4_4)
        SplitContainer1.Panel1.Controls.Add(lbl3_4)
        SplitContainer1.Panel1.Controls.Add(lbl2_4)
        SplitContainer1.Panel1.Controls.Add(lbl1_4)
        SplitContainer1.Panel1.Controls.Add(Label188)
        SplitContainer1.Panel1.Controls.Add(lbl6_3)
        SplitContainer1.Panel1.Controls.Add(lbl5_3)
        SplitContainer1.Panel1.Controls.Add(lbl4_3)
        SplitContainer1.Panel1.Controls.Add(lbl3_3)
        SplitContainer1.Panel1.Controls.Add(lbl2_3)
        SplitContainer1.Panel1.Controls.Add(lbl1_3)
        SplitContainer1.Panel1.Controls.Add(Label181)
        SplitContainer1.Panel1.Controls.Add(lbl6_2)
        SplitContainer1.Panel1.Controls.Add(lbl5_2)
        SplitContainer1.Panel1.Controls.Add(lbl4_2)
        SplitContainer1.Panel1.Controls.Add(lbl3_2)
        SplitContainer1.Panel1.Controls.Add(lbl2_2)
        SplitContainer1.Panel1.Controls.Add(lbl1_2)
        SplitContainer1.Panel1.Controls.Add(Label174)
        SplitContainer1.Panel1.Controls.Add(lbl6_1)
        SplitContainer1.Panel1.Controls.Add(lbl5_1)
        SplitContainer1.Panel1.Controls.Add(lbl4_1)
        SplitContainer1.Panel1.Controls.Add(lbl3_1)
        SplitContainer1.Panel1.Controls.Add(lbl2_1)
        SplitContainer1.Panel1.Controls.Add(lbl1_1)
        SplitContainer1.Panel1.Controls.Add(Label167)
        SplitContainer1.Panel1.Controls.Add(lbl6_yatky)
        SplitContainer1.Panel1.Controls.Add(lbl5_yatky)
        SplitContainer1.Panel1.Controls.Add(lbl4_yatky)
        SplitContainer1.Panel1.Controls.Add(lbl3_yatky)
        SplitContainer1.Panel1.Controls.Add(lbl2_yatky)
        SplitContainer1.Panel1.Controls.Add(lbl1_yatky)
        SplitContainer1.Panel1.Controls.Add(Label160)
        SplitContainer1.Panel1.Controls.Add(lbl6_chance)
        SplitContainer1.Panel1.Controls.Add(lbl5_chance)
        SplitContainer1.Panel1.Controls.Add(lbl4_chance)
        SplitContainer1.Panel1.Controls.Add(lbl3_chance)
        SplitContainer1.Panel1.Controls.Add(lbl2_chance)
        SplitContainer1.Panel1.Controls.Add(lbl1_chance)
        SplitContainer1.Panel1.Controls.Add(Label153)
        SplitContainer1.Panel1.Controls.Add(lbl6_straight)
        SplitContainer1.Panel1.Controls.Add(lbl5_straight)
        SplitContainer1.Panel1.Controls.Add(lbl4_straight)
        SplitContainer1.Panel1.Controls.Add(lbl3_straight)
        SplitContainer1.Panel1.Controls.Add(lbl2_straight)
        SplitContainer1.Panel1.Controls.Add(lbl1_straight)
        SplitContainer1.Panel1.Controls.Add(Label146)
        SplitContainer1.Panel1.Controls.Add(lbl6_sstraight)
        SplitContainer1.Panel1.Controls.Add(lbl5_sstraight)
        SplitContainer1.Panel1.Controls.Add(lbl4_sstraight)
        SplitContainer1.Panel1.Controls.Add(lbl3_sstraight)
        SplitContainer1.Panel1.Controls.Add(lbl2_sstraight)
        SplitContainer1.Panel1.Controls.Add(lbl1_sstraight)
        SplitContainer1.Panel1.Controls.Add(Label139)
        SplitContainer1.Panel1.Controls.Add(lbl6_4kind)
        SplitContainer1.Panel1.Controls.Add(lbl5_4kind)
        SplitContainer1.Panel1.Controls.Add(lbl4_4kind)
        SplitContainer1.Panel1.Controls.Add(lbl3_4kind)
        SplitContainer1.Panel1.Controls.Add(lbl2_4kind)
        SplitContainer1.Panel1.Controls.Add(lbl1_4kind)
        SplitContainer1.Panel1.Controls.Add(Label132)
        SplitContainer1.Panel1.Controls.Add(lbl6_3kind)
        SplitContainer1.Panel1.Controls.Add(lbl5_3kind)
        SplitContainer1.Panel1.Controls.Add(lbl4_3kind)
        SplitContainer1.Panel1.Controls.Add(lbl3_3kind)
        SplitContainer1.Panel1.Controls.Add(lbl2_3kind)
        SplitContainer1.Panel1.Controls.Add(lbl1_3kind)
        SplitContainer1.Panel1.Controls.Add(Label125)
        SplitContainer1.Panel1.Controls.Add(lbl6_2pairs)
        SplitContainer1.Panel1.Controls.Add(lbl5_2pairs)
        SplitContainer1.Panel1.Controls.Add(lbl4_2pairs)
        SplitContainer1.Panel1.Controls.Add(lbl3_2pairs)
        SplitContainer1.Panel1.Controls.Add(lbl2_2pairs)
        SplitContainer1.Panel1.Controls.Add(lbl1_2pairs)
        SplitContainer1.Panel1.Controls.Add(Label118)
        SplitContainer1.Panel1.Controls.Add(lbl6_1pair)
        SplitContainer1.Panel1.Controls.Add(lbl5_1pair)
        SplitContainer1.Panel1.Controls.Add(lbl4_1pair)
        SplitContainer1.Panel1.Controls.Add(lbl3_1pair)
        SplitContainer1.Panel1.Controls.Add(lbl2_1pair)
        SplitContainer1.Panel1.Controls.Add(lbl1_1pair)
        SplitContainer1.Panel1.Controls.Add(Label111)
        SplitContainer1.Panel1.Controls.Add(lbl6_house)
        SplitContainer1.Panel1.Controls.Add(lbl5_house)
        SplitContainer1.Panel1.Controls.Add(lbl4_house)
        SplitContainer1.Panel1.Controls.Add(lbl3_house)
        SplitContainer1.Panel1.Controls.Add(lbl2_house)
        SplitContainer1.Panel1.Controls.Add(Button9)
        SplitContainer1.Panel1.Controls.Add(Button8)
        SplitContainer1.Panel1.Controls.Add(Button7)
        SplitContainer1.Panel1.Controls.Add(Button6)
        SplitContainer1.Panel1.Controls.Add(Button5)
        SplitContainer1.Panel1.Controls.Add(Button4)
        SplitContainer1.Panel1.Controls.Add(Button3)
        SplitContainer1.Panel1.Controls.Add(Button2)
        SplitContainer1.Panel1.Controls.Add(Button1)
        SplitContainer1.Panel1.Controls.Add(Label73)
        SplitContainer1.Panel1.Controls.Add(Label8)
        SplitContainer1.Panel1.Controls.Add(btn6)
        SplitContainer1.Panel1.Controls.Add(btn5)
        SplitContainer1.Panel1.Controls.Add(btn4)
        SplitContainer1.Panel1.Controls.Add(btn3)
        SplitContainer1.Panel1.Controls.Add(btn2)
        SplitContainer1.Panel1.Controls.Add(btn1)
        SplitContainer1.Panel1.Controls.Add(Label103)
        SplitContainer1.Panel1.Controls.Add(Label101)
        SplitContainer1.Panel1.Controls.Add(Label102)
        SplitContainer1.Panel1.Controls.Add(Label98)
        SplitContainer1.Panel1.Controls.Add(Label99)
        SplitContainer1.Panel1.Controls.Add(lbl1_house)
        SplitContainer1.Panel1.Controls.Add(Label95)
        SplitContainer1.Panel1.Controls.Add(Label96)
        SplitContainer1.Panel1.Controls.Add(Label91)
        SplitContainer1.Panel1.Controls.Add(Label92)
        SplitContainer1.Panel1.Controls.Add(Label93)
        SplitContainer1.Panel1.Controls.Add(Label88)
        SplitContainer1.Panel1.Controls.Add(Label89)
        SplitContainer1.Panel1.Controls.Add(Label90)
        SplitContainer1.Panel1.Controls.Add(Label85)
        SplitContainer1.Panel1.Controls.Add(Label86)
        SplitContainer1.Panel1.Controls.Add(Label87)
        SplitContainer1.Panel1.Controls.Add(Label84)
        SplitContainer1.Panel1.Controls.Add(Label81)
        SplitContainer1.Panel1.Controls.Add(Label82)
        SplitContainer1.Panel1.Controls.Add(Label1)
        SplitContainer1.Panel1.Controls.Add(GroupBox8)
        SplitContainer1.Panel1.Controls.Add(PictureBox1)
        SplitContainer1.Panel1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        '
        'SplitContainer1.Panel2
        '
        SplitContainer1.Panel2.BackColor = System.Drawing.SystemColors.AppWorkspace
        SplitContainer1.Panel2.Controls.Add(Label10)
        SplitContainer1.Panel2.Controls.Add(DataGridView1)
        SplitContainer1.Panel2.Controls.Add(btnReset)
        SplitContainer1.Panel2.Controls.Add(GroupBox3)
        SplitContainer1.Panel2.Controls.Add(GroupBox1)
        SplitContainer1.Panel2.Controls.Add(GroupBox5)
        SplitContainer1.Panel2.Controls.Add(Panel1)
        SplitContainer1.Panel2.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        SplitContainer1.Panel2.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        SplitContainer1.Size = New System.Drawing.Size(1072, 646)
        SplitContainer1.SplitterDistance = 356
        SplitContainer1.SplitterWidth = 5
        SplitContainer1.TabIndex = 14
        '
        'Label204
        '
        Label204.AutoSize = True
        Label204.BackColor = System.Drawing.SystemColors.ControlLight
        Label204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label204.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label204.Location = New System.Drawing.Point(320, 160)
        Label204.MaximumSize = New System.Drawing.Size(35, 23)
        Label204.MinimumSize = New System.Drawing.Size(35, 23)
        Label204.Name = "Label204"
        Label204.Size = New System.Drawing.Size(35, 23)
        Label204.TabIndex = 194
        Label204.Text = "6"
        Label204.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label227
        '
        Label227.AutoSize = True
        Label227.BackColor = System.Drawing.SystemColors.ControlLight
        Label227.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label227.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label227.Location = New System.Drawing.Point(288, 160)
        Label227.MaximumSize = New System.Drawing.Size(35, 23)
        Label227.MinimumSize = New System.Drawing.Size(35, 23)
        Label227.Name = "Label227"
        Label227.Size = New System.Drawing.Size(35, 23)
        Label227.TabIndex = 193
        Label227.Text = "5"
        Label227.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label228
        '
        Label228.AutoSize = True
        Label228.BackColor = System.Drawing.SystemColors.ControlLight
        Label228.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label228.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label228.Location = New System.Drawing.Point(256, 160)
        Label228.MaximumSize = New System.Drawing.Size(35, 23)
        Label228.MinimumSize = New System.Drawing.Size(35, 23)
        Label228.Name = "Label228"
        Label228.Size = New System.Drawing.Size(35, 23)
        Label228.TabIndex = 192
        Label228.Text = "4"
        Label228.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label229
        '
        Label229.AutoSize = True
        Label229.BackColor = System.Drawing.SystemColors.ControlLight
        Label229.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label229.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    End Sub


End Class

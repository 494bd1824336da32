Option Explicit On

Partial Public Class Yatky_5DiceForm

    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'lbl6_6
        '
        Me.lbl6_6.Location = New System.Drawing.Point(320, 304)
        Me.lbl6_6.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl6_6.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl6_6.Name = "lbl6_6"
        Me.lbl6_6.Size = New System.Drawing.Size(35, 23)
        Me.lbl6_6.TabIndex = 161
        Me.lbl6_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_6
        '
        Me.lbl5_6.AutoSize = True
        Me.lbl5_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl5_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5_6.Location = New System.Drawing.Point(288, 304)
        Me.lbl5_6.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl5_6.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl5_6.Name = "lbl5_6"
        Me.lbl5_6.Size = New System.Drawing.Size(35, 23)
        Me.lbl5_6.TabIndex = 160
        Me.lbl5_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_6
        '
        Me.lbl4_6.AutoSize = True
        Me.lbl4_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl4_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4_6.Location = New System.Drawing.Point(256, 304)
        Me.lbl4_6.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl4_6.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl4_6.Name = "lbl4_6"
        Me.lbl4_6.Size = New System.Drawing.Size(35, 23)
        Me.lbl4_6.TabIndex = 159
        Me.lbl4_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_6
        '
        Me.lbl3_6.AutoSize = True
        Me.lbl3_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl3_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_6.Location = New System.Drawing.Point(224, 304)
        Me.lbl3_6.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl3_6.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl3_6.Name = "lbl3_6"
        Me.lbl3_6.Size = New System.Drawing.Size(35, 23)
        Me.lbl3_6.TabIndex = 158
        Me.lbl3_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_6
        '
        Me.lbl2_6.AutoSize = True
        Me.lbl2_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl2_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_6.Location = New System.Drawing.Point(192, 304)
        Me.lbl2_6.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl2_6.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl2_6.Name = "lbl2_6"
        Me.lbl2_6.Size = New System.Drawing.Size(35, 23)
        Me.lbl2_6.TabIndex = 157
        Me.lbl2_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_6
        '
        Me.lbl1_6.AutoSize = True
        Me.lbl1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl1_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_6.Location = New System.Drawing.Point(160, 304)
        Me.lbl1_6.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl1_6.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl1_6.Name = "lbl1_6"
        Me.lbl1_6.Size = New System.Drawing.Size(35, 23)
        Me.lbl1_6.TabIndex = 156
        Me.lbl1_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.BackColor = System.Drawing.Color.White
        Me.Label202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label202.Location = New System.Drawing.Point(120, 304)
        Me.Label202.MaximumSize = New System.Drawing.Size(40, 23)
        Me.Label202.MinimumSize = New System.Drawing.Size(40, 23)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(40, 23)
        Me.Label202.TabIndex = 155
        Me.Label202.Text = "6 x"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_5
        '
        Me.lbl6_5.AutoSize = True
        Me.lbl6_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl6_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6_5.Location = New System.Drawing.Point(320, 280)
        Me.lbl6_5.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl6_5.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl6_5.Name = "lbl6_5"
        Me.lbl6_5.Size = New System.Drawing.Size(35, 23)
        Me.lbl6_5.TabIndex = 154
        Me.lbl6_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_5
        '
        Me.lbl5_5.AutoSize = True
        Me.lbl5_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl5_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5_5.Location = New System.Drawing.Point(288, 280)
        Me.lbl5_5.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl5_5.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl5_5.Name = "lbl5_5"
        Me.lbl5_5.Size = New System.Drawing.Size(35, 23)
        Me.lbl5_5.TabIndex = 153
        Me.lbl5_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_5
        '
        Me.lbl4_5.AutoSize = True
        Me.lbl4_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl4_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4_5.Location = New System.Drawing.Point(256, 280)
        Me.lbl4_5.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl4_5.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl4_5.Name = "lbl4_5"
        Me.lbl4_5.Size = New System.Drawing.Size(35, 23)
        Me.lbl4_5.TabIndex = 152
        Me.lbl4_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_5
        '
        Me.lbl3_5.AutoSize = True
        Me.lbl3_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl3_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_5.Location = New System.Drawing.Point(224, 280)
        Me.lbl3_5.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl3_5.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl3_5.Name = "lbl3_5"
        Me.lbl3_5.Size = New System.Drawing.Size(35, 23)
        Me.lbl3_5.TabIndex = 151
        Me.lbl3_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.lbl4_yatky.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl4_yatky.Location = New System.Drawing.Point(256, 568)
        Me.lbl4_yatky.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl4_yatky.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl4_yatky.Name = "lbl4_yatky"
        Me.lbl4_yatky.Size = New System.Drawing.Size(35, 23)
        Me.lbl4_yatky.TabIndex = 117
        Me.lbl4_yatky.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_yatky
        '
        Me.lbl3_yatky.AutoSize = True
        Me.lbl3_yatky.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl3_yatky.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_yatky.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl3_yatky.Location = New System.Drawing.Point(224, 568)
        Me.lbl3_yatky.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl3_yatky.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl3_yatky.Name = "lbl3_yatky"
        Me.lbl3_yatky.Size = New System.Drawing.Size(35, 23)
        Me.lbl3_yatky.TabIndex = 116
        Me.lbl3_yatky.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_yatky
        '
        Me.lbl2_yatky.AutoSize = True
        Me.lbl2_yatky.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl2_yatky.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_yatky.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl2_yatky.Location = New System.Drawing.Point(192, 568)
        Me.lbl2_yatky.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl2_yatky.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl2_yatky.Name = "lbl2_yatky"
        Me.lbl2_yatky.Size = New System.Drawing.Size(35, 23)
        Me.lbl2_yatky.TabIndex = 115
        Me.lbl2_yatky.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_yatky
        '
        Me.lbl1_yatky.AutoSize = True
        Me.lbl1_yatky.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl1_yatky.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_yatky.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl1_yatky.Location = New System.Drawing.Point(160, 568)
        Me.lbl1_yatky.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl1_yatky.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl1_yatky.Name = "lbl1_yatky"
        Me.lbl1_yatky.Size = New System.Drawing.Size(35, 23)
        Me.lbl1_yatky.TabIndex = 114
        Me.lbl1_yatky.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.BackColor = System.Drawing.Color.White
        Me.Label160.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label160.Location = New System.Drawing.Point(120, 568)
        Me.Label160.MaximumSize = New System.Drawing.Size(40, 23)
        Me.Label160.MinimumSize = New System.Drawing.Size(40, 23)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(40, 23)
        Me.Label160.TabIndex = 113
        Me.Label160.Text = "50+"
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_chance
        '
        Me.lbl6_chance.AutoSize = True
        Me.lbl6_chance.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl6_chance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6_chance.Location = New System.Drawing.Point(320, 544)
        Me.lbl6_chance.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl6_chance.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl6_chance.Name = "lbl6_chance"
        Me.lbl6_chance.Size = New System.Drawing.Size(35, 23)
        Me.lbl6_chance.TabIndex = 112
        Me.lbl6_chance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'lbl4_straight
        '
        Me.lbl4_straight.AutoSize = True
        Me.lbl4_straight.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl4_straight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4_straight.Location = New System.Drawing.Point(256, 520)
        Me.lbl4_straight.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl4_straight.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl4_straight.Name = "lbl4_straight"
        Me.lbl4_straight.Size = New System.Drawing.Size(35, 23)
        Me.lbl4_straight.TabIndex = 103
        Me.lbl4_straight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_straight
        '
        Me.lbl3_straight.AutoSize = True
        Me.lbl3_straight.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl3_straight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_straight.Location = New System.Drawing.Point(224, 520)
        Me.lbl3_straight.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl3_straight.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl3_straight.Name = "lbl3_straight"
        Me.lbl3_straight.Size = New System.Drawing.Size(35, 23)
        Me.lbl3_straight.TabIndex = 102
        Me.lbl3_straight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_straight
        '
        Me.lbl2_straight.AutoSize = True
        Me.lbl2_straight.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl2_straight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_straight.Location = New System.Drawing.Point(192, 520)
        Me.lbl2_straight.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl2_straight.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl2_straight.Name = "lbl2_straight"
        Me.lbl2_straight.Size = New System.Drawing.Size(35, 23)
        Me.lbl2_straight.TabIndex = 101
        Me.lbl2_straight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_straight
        '
        Me.lbl1_straight.AutoSize = True
        Me.lbl1_straight.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl1_straight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_straight.Location = New System.Drawing.Point(160, 520)
        Me.lbl1_straight.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl1_straight.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl1_straight.Name = "lbl1_straight"
        Me.lbl1_straight.Size = New System.Drawing.Size(35, 23)
        Me.lbl1_straight.TabIndex = 100
        Me.lbl1_straight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.BackColor = System.Drawing.Color.White
        Me.Label146.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label146.Location = New System.Drawing.Point(120, 520)
        Me.Label146.MaximumSize = New System.Drawing.Size(40, 23)
        Me.Label146.MinimumSize = New System.Drawing.Size(40, 23)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(40, 23)
        Me.Label146.TabIndex = 99
        Me.Label146.Text = "40"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_sstraight
        '
        Me.lbl6_sstraight.AutoSize = True
        Me.lbl6_sstraight.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl6_sstraight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6_sstraight.Location = New System.Drawing.Point(320, 496)
        Me.lbl6_sstraight.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl6_sstraight.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl6_sstraight.Name = "lbl6_sstraight"
        Me.lbl6_sstraight.Size = New System.Drawing.Size(35, 23)
        Me.lbl6_sstraight.TabIndex = 98
        Me.lbl6_sstraight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_sstraight
        '
        Me.lbl5_sstraight.AutoSize = True
        Me.lbl5_sstraight.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl5_sstraight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5_sstraight.Location = New System.Drawing.Point(288, 496)
        Me.lbl5_sstraight.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl5_sstraight.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl5_sstraight.Name = "lbl5_sstraight"
        Me.lbl5_sstraight.Size = New System.Drawing.Size(35, 23)
        Me.lbl5_sstraight.TabIndex = 97
        Me.lbl5_sstraight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_sstraight
        '
        Me.lbl4_sstraight.AutoSize = True
        Me.lbl4_sstraight.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl4_sstraight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4_sstraight.Location = New System.Drawing.Point(256, 496)
        Me.lbl4_sstraight.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl4_sstraight.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl4_sstraight.Name = "lbl4_sstraight"
        Me.lbl4_sstraight.Size = New System.Drawing.Size(35, 23)
        Me.lbl4_sstraight.TabIndex = 96
        Me.lbl4_sstraight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_sstraight
        '
        Me.lbl3_sstraight.AutoSize = True
        Me.lbl3_sstraight.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl3_sstraight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_sstraight.Location = New System.Drawing.Point(224, 496)
        Me.lbl3_sstraight.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl3_sstraight.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl3_sstraight.Name = "lbl3_sstraight"
        Me.lbl3_sstraight.Size = New System.Drawing.Size(35, 23)
        Me.lbl3_sstraight.TabIndex = 95
        Me.lbl3_sstraight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_sstraight
        '
        Me.lbl2_sstraight.AutoSize = True
        Me.lbl2_sstraight.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl2_sstraight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_sstraight.Location = New System.Drawing.Point(192, 496)
        Me.lbl2_sstraight.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl2_sstraight.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl2_sstraight.Name = "lbl2_sstraight"
        Me.lbl2_sstraight.Size = New System.Drawing.Size(35, 23)
        Me.lbl2_sstraight.TabIndex = 94
        Me.lbl2_sstraight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_sstraight
        '
        Me.lbl1_sstraight.AutoSize = True
        Me.lbl1_sstraight.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl1_sstraight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_sstraight.Location = New System.Drawing.Point(160, 496)
        Me.lbl1_sstraight.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl1_sstraight.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl1_sstraight.Name = "lbl1_sstraight"
        Me.lbl1_sstraight.Size = New System.Drawing.Size(35, 23)
        Me.lbl1_sstraight.TabIndex = 93
        Me.lbl1_sstraight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.BackColor = System.Drawing.Color.White
        Me.Label139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label139.Location = New System.Drawing.Point(120, 496)
        Me.Label139.MaximumSize = New System.Drawing.Size(40, 23)
        Me.Label139.MinimumSize = New System.Drawing.Size(40, 23)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(40, 23)
        Me.Label139.TabIndex = 92
        Me.Label139.Text = "30"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_4kind
        '
        Me.lbl6_4kind.AutoSize = True
        Me.lbl6_4kind.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl6_4kind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6_4kind.Location = New System.Drawing.Point(320, 448)
        Me.lbl6_4kind.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl6_4kind.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl6_4kind.Name = "lbl6_4kind"
        Me.lbl6_4kind.Size = New System.Drawing.Size(35, 23)
        Me.lbl6_4kind.TabIndex = 91
        Me.lbl6_4kind.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_4kind
        '
        Me.lbl5_4kind.AutoSize = True
        Me.lbl5_4kind.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl5_4kind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        End Sub

    End Class

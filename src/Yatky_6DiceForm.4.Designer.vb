Partial Class Yatky_6DiceForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'Label92
        '
        Me.Label92.MinimumSize = New System.Drawing.Size(82, 23)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(82, 23)
        Me.Label92.TabIndex = 30
        Me.Label92.Text = "2 pairs"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.White
        Me.Label93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label93.Location = New System.Drawing.Point(40, 256)
        Me.Label93.MaximumSize = New System.Drawing.Size(82, 23)
        Me.Label93.MinimumSize = New System.Drawing.Size(82, 23)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(82, 23)
        Me.Label93.TabIndex = 29
        Me.Label93.Text = "Four"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.White
        Me.Label88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label88.Location = New System.Drawing.Point(40, 568)
        Me.Label88.MaximumSize = New System.Drawing.Size(82, 23)
        Me.Label88.MinimumSize = New System.Drawing.Size(82, 23)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(82, 23)
        Me.Label88.TabIndex = 28
        Me.Label88.Text = "YATKY"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.White
        Me.Label89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label89.Location = New System.Drawing.Point(40, 376)
        Me.Label89.MaximumSize = New System.Drawing.Size(82, 23)
        Me.Label89.MinimumSize = New System.Drawing.Size(82, 23)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(82, 23)
        Me.Label89.TabIndex = 27
        Me.Label89.Text = "1 pair"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.White
        Me.Label90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label90.Location = New System.Drawing.Point(40, 232)
        Me.Label90.MaximumSize = New System.Drawing.Size(82, 23)
        Me.Label90.MinimumSize = New System.Drawing.Size(82, 23)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(82, 23)
        Me.Label90.TabIndex = 26
        Me.Label90.Text = "Three"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.White
        Me.Label85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label85.Location = New System.Drawing.Point(40, 544)
        Me.Label85.MaximumSize = New System.Drawing.Size(82, 23)
        Me.Label85.MinimumSize = New System.Drawing.Size(82, 23)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(82, 23)
        Me.Label85.TabIndex = 25
        Me.Label85.Text = "Chance"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.White
        Me.Label86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label86.Location = New System.Drawing.Point(0, 352)
        Me.Label86.MaximumSize = New System.Drawing.Size(120, 23)
        Me.Label86.MinimumSize = New System.Drawing.Size(120, 23)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(120, 23)
        Me.Label86.TabIndex = 24
        Me.Label86.Text = "Bonus >= 63"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.Color.White
        Me.Label87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label87.Location = New System.Drawing.Point(40, 208)
        Me.Label87.MaximumSize = New System.Drawing.Size(82, 23)
        Me.Label87.MinimumSize = New System.Drawing.Size(82, 23)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(82, 23)
        Me.Label87.TabIndex = 23
        Me.Label87.Text = "Two"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.White
        Me.Label84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label84.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label84.Location = New System.Drawing.Point(40, 520)
        Me.Label84.MaximumSize = New System.Drawing.Size(82, 23)
        Me.Label84.MinimumSize = New System.Drawing.Size(82, 23)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(82, 23)
        Me.Label84.TabIndex = 22
        Me.Label84.Text = "Straight"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.White
        Me.Label81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label81.Location = New System.Drawing.Point(40, 184)
        Me.Label81.MaximumSize = New System.Drawing.Size(82, 23)
        Me.Label81.MinimumSize = New System.Drawing.Size(82, 23)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(82, 23)
        Me.Label81.TabIndex = 20
        Me.Label81.Text = "One"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label82.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label82.Location = New System.Drawing.Point(0, 160)
        Me.Label82.MaximumSize = New System.Drawing.Size(120, 23)
        Me.Label82.MinimumSize = New System.Drawing.Size(120, 23)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(120, 23)
        Me.Label82.TabIndex = 19
        Me.Label82.Text = "HAND"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 8)
        Me.Label1.MaximumSize = New System.Drawing.Size(300, 26)
        Me.Label1.MinimumSize = New System.Drawing.Size(300, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(300, 26)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Enter your names:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.OliveDrab
        Me.GroupBox8.Controls.Add(Me.lblP1)
        Me.GroupBox8.Controls.Add(Me.txtName1)
        Me.GroupBox8.Controls.Add(Me.txtName6)
        Me.GroupBox8.Controls.Add(Me.txtName5)
        Me.GroupBox8.Controls.Add(Me.txtName4)
        Me.GroupBox8.Controls.Add(Me.txtName2)
        Me.GroupBox8.Controls.Add(Me.txtName3)
        Me.GroupBox8.Controls.Add(Me.lblP6)
        Me.GroupBox8.Controls.Add(Me.lblP2)
        Me.GroupBox8.Controls.Add(Me.lblP5)
        Me.GroupBox8.Controls.Add(Me.lblP3)
        Me.GroupBox8.Controls.Add(Me.lblP4)
        Me.GroupBox8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox8.Location = New System.Drawing.Point(16, 24)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(320, 120)
        Me.GroupBox8.TabIndex = 17
        Me.GroupBox8.TabStop = False
        '
        'txtName1
        '
        Me.txtName1.BackColor = System.Drawing.Color.White
        Me.txtName1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtName1.Location = New System.Drawing.Point(72, 24)
        Me.txtName1.MaxLength = 8
        Me.txtName1.Name = "txtName1"
        Me.txtName1.Size = New System.Drawing.Size(85, 26)
        Me.txtName1.TabIndex = 1
        Me.txtName1.Text = My.MySettings.Default.Y6Name1
        Me.txtName1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtName6
        '
        Me.txtName6.BackColor = System.Drawing.Color.White
        Me.txtName6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtName6.Location = New System.Drawing.Point(224, 88)
        Me.txtName6.MaxLength = 8
        Me.txtName6.Name = "txtName6"
        Me.txtName6.Size = New System.Drawing.Size(85, 26)
        Me.txtName6.TabIndex = 6
        Me.txtName6.Text = My.MySettings.Default.Y6Name6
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
        Me.txtName5.Text = My.MySettings.Default.Y6Name5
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
        Me.txtName4.Text = My.MySettings.Default.Y6Name4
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
        Me.txtName2.Text = My.MySettings.Default.Y6Name2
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
        Me.txtName3.Text = My.MySettings.Default.Y6Name3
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
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblCash6)
        Me.GroupBox3.Controls.Add(Me.lblCash5)
        Me.GroupBox3.Controls.Add(Me.lblCash4)
        Me.GroupBox3.Controls.Add(Me.lblCash3)
        Me.GroupBox3.Controls.Add(Me.lblCash2)
        Me.GroupBox3.Controls.Add(Me.lblCash1)
        Me.GroupBox3.Controls.Add(Me.lblW6)
        Me.GroupBox3.Controls.Add(Me.lblW5)
        Me.GroupBox3.Controls.Add(Me.lblW4)
        Me.GroupBox3.Controls.Add(Me.lblW3)
        Me.GroupBox3.Controls.Add(Me.lblW2)
        Me.GroupBox3.Controls.Add(Me.lblW1)
        Me.GroupBox3.Controls.Add(Me.lblRank6)
        Me.GroupBox3.Controls.Add(Me.lblRank5)
        Me.GroupBox3.Controls.Add(Me.lblRank4)
        Me.GroupBox3.Controls.Add(Me.lblRank3)
        Me.GroupBox3.Controls.Add(Me.lblRank2)
        Me.GroupBox3.Controls.Add(Me.lblRank1)
        Me.GroupBox3.Controls.Add(Me.lblScore6)
        Me.GroupBox3.Controls.Add(Me.lblScore5)
        Me.GroupBox3.Controls.Add(Me.lblScore4)
        Me.GroupBox3.Controls.Add(Me.lblScore3)
        Me.GroupBox3.Controls.Add(Me.lblScore2)
        Me.GroupBox3.Controls.Add(Me.lblScore1)
        Me.GroupBox3.Controls.Add(Me.lblPlayer6)
        Me.GroupBox3.Controls.Add(Me.lblPlayer5)
        Me.GroupBox3.Controls.Add(Me.lblPlayer4)
        Me.GroupBox3.Controls.Add(Me.lblPlayer3)
        Me.GroupBox3.Controls.Add(Me.lblPlayer2)
        Me.GroupBox3.Controls.Add(Me.lblPlayer1)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Location = New System.Drawing.Point(264, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(432, 264)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        '
        'lblCash6
        '
        Me.lblCash6.AutoSize = True
        Me.lblCash6.BackColor = System.Drawing.Color.White
        Me.lblCash6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCash6.ForeColor = System.Drawing.Color.Green
        Me.lblCash6.Location = New System.Drawing.Point(336, 216)
        Me.lblCash6.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblCash6.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblCash6.Name = "lblCash6"
        Me.lblCash6.Size = New System.Drawing.Size(80, 23)
        Me.lblCash6.TabIndex = 34
        Me.lblCash6.Text = My.MySettings.Default.Y6Cash6
        Me.lblCash6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCash5
        '
        Me.lblCash5.AutoSize = True
        Me.lblCash5.BackColor = System.Drawing.Color.White
        Me.lblCash5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCash5.ForeColor = System.Drawing.Color.Green
        Me.lblCash5.Location = New System.Drawing.Point(336, 184)
        Me.lblCash5.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblCash5.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblCash5.Name = "lblCash5"
        Me.lblCash5.Size = New System.Drawing.Size(80, 23)
        Me.lblCash5.TabIndex = 33
        Me.lblCash5.Text = My.MySettings.Default.Y6Cash5
        Me.lblCash5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCash4
        '
        Me.lblCash4.AutoSize = True
        Me.lblCash4.BackColor = System.Drawing.Color.White
        Me.lblCash4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCash4.ForeColor = System.Drawing.Color.Green
        Me.lblCash4.Location = New System.Drawing.Point(336, 152)
        Me.lblCash4.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblCash4.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblCash4.Name = "lblCash4"
        Me.lblCash4.Size = New System.Drawing.Size(80, 23)
        Me.lblCash4.TabIndex = 32
        Me.lblCash4.Text = My.MySettings.Default.Y6Cash4
        Me.lblCash4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCash3
        '
        Me.lblCash3.AutoSize = True
        Me.lblCash3.BackColor = System.Drawing.Color.White
        Me.lblCash3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCash3.ForeColor = System.Drawing.Color.Green
        Me.lblCash3.Location = New System.Drawing.Point(336, 120)
        Me.lblCash3.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblCash3.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblCash3.Name = "lblCash3"
        Me.lblCash3.Size = New System.Drawing.Size(80, 23)
        Me.lblCash3.TabIndex = 31
        Me.lblCash3.Text = My.MySettings.Default.Y6Cash3
        Me.lblCash3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCash2
        '
        Me.lblCash2.AutoSize = True
        Me.lblCash2.BackColor = System.Drawing.Color.White
        Me.lblCash2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCash2.ForeColor = System.Drawing.Color.Green
        Me.lblCash2.Location = New System.Drawing.Point(336, 88)
        Me.lblCash2.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblCash2.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblCash2.Name = "lblCash2"
        Me.lblCash2.Size = New System.Drawing.Size(80, 23)
        Me.lblCash2.TabIndex = 30
        Me.lblCash2.Text = My.MySettings.Default.Y6Cash2
        Me.lblCash2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCash1
        '
        Me.lblCash1.AutoSize = True
        Me.lblCash1.BackColor = System.Drawing.Color.White
        Me.lblCash1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCash1.ForeColor = System.Drawing.Color.Green
        Me.lblCash1.Location = New System.Drawing.Point(336, 56)
        Me.lblCash1.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblCash1.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblCash1.Name = "lblCash1"
        Me.lblCash1.Size = New System.Drawing.Size(80, 23)
        Me.lblCash1.TabIndex = 29
        Me.lblCash1.Text = My.MySettings.Default.Y6Cash1
        Me.lblCash1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblW6
        '
        Me.lblW6.AutoSize = True
        Me.lblW6.BackColor = System.Drawing.Color.White
        Me.lblW6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblW6.ForeColor = System.Drawing.Color.Red
        Me.lblW6.Location = New System.Drawing.Point(256, 216)
        Me.lblW6.MaximumSize = New System.Drawing.Size(70, 23)
        Me.lblW6.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblW6.Name = "lblW6"
        Me.lblW6.Size = New System.Drawing.Size(80, 23)
        Me.lblW6.TabIndex = 28
        Me.lblW6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblW5
        '
        Me.lblW5.AutoSize = True
        Me.lblW5.BackColor = System.Drawing.Color.White
        Me.lblW5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblW5.ForeColor = System.Drawing.Color.Red
        Me.lblW5.Location = New System.Drawing.Point(256, 184)
        Me.lblW5.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblW5.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblW5.Name = "lblW5"
        Me.lblW5.Size = New System.Drawing.Size(80, 23)
        Me.lblW5.TabIndex = 27
        Me.lblW5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblW4
        '
        Me.lblW4.AutoSize = True
        Me.lblW4.BackColor = System.Drawing.Color.White
        Me.lblW4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblW4.ForeColor = System.Drawing.Color.Red
        Me.lblW4.Location = New System.Drawing.Point(256, 152)
        Me.lblW4.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblW4.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblW4.Name = "lblW4"
        Me.lblW4.Size = New System.Drawing.Size(80, 23)
        Me.lblW4.TabIndex = 26
        Me.lblW4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblW3
        '
        Me.lblW3.AutoSize = True
        Me.lblW3.BackColor = System.Drawing.Color.White
        Me.lblW3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblW3.ForeColor = System.Drawing.Color.Red
        Me.lblW3.Location = New System.Drawing.Point(256, 120)
        Me.lblW3.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblW3.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblW3.Name = "lblW3"
        Me.lblW3.Size = New System.Drawing.Size(80, 23)
        Me.lblW3.TabIndex = 25
        Me.lblW3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblW2
        '
        Me.lblW2.AutoSize = True
        Me.lblW2.BackColor = System.Drawing.Color.White
        Me.lblW2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblW2.ForeColor = System.Drawing.Color.Red
        Me.lblW2.Location = New System.Drawing.Point(256, 88)
        Me.lblW2.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblW2.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblW2.Name = "lblW2"
        Me.lblW2.Size = New System.Drawing.Size(80, 23)
        Me.lblW2.TabIndex = 24
        Me.lblW2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblW1
        '
        Me.lblW1.AutoSize = True
        Me.lblW1.BackColor = System.Drawing.Color.White
        Me.lblW1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblW1.ForeColor = System.Drawing.Color.Red
        Me.lblW1.Location = New System.Drawing.Point(256, 56)
        Me.lblW1.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblW1.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblW1.Name = "lblW1"
        Me.lblW1.Size = New System.Drawing.Size(80, 23)
        Me.lblW1.TabIndex = 23
        Me.lblW1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRank6
        '
        Me.lblRank6.AutoSize = True
        Me.lblRank6.BackColor = System.Drawing.Color.OliveDrab
        Me.lblRank6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRank6.ForeColor = System.Drawing.Color.White
        Me.lblRank6.Location = New System.Drawing.Point(216, 216)
        Me.lblRank6.MaximumSize = New System.Drawing.Size(40, 23)
        Me.lblRank6.MinimumSize = New System.Drawing.Size(40, 23)
        Me.lblRank6.Name = "lblRank6"
        Me.lblRank6.Size = New System.Drawing.Size(40, 23)
        Me.lblRank6.TabIndex = 22
        Me.lblRank6.Text = "1"
        Me.lblRank6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRank5
        '
        Me.lblRank5.AutoSize = True
        Me.lblRank5.BackColor = System.Drawing.Color.OliveDrab
        Me.lblRank5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRank5.ForeColor = System.Drawing.Color.White
        Me.lblRank5.Location = New System.Drawing.Point(216, 184)
        Me.lblRank5.MaximumSize = New System.Drawing.Size(40, 23)
        Me.lblRank5.MinimumSize = New System.Drawing.Size(40, 23)
        Me.lblRank5.Name = "lblRank5"
        Me.lblRank5.Size = New System.Drawing.Size(40, 23)
        Me.lblRank5.TabIndex = 21
        Me.lblRank5.Text = "1"
        Me.lblRank5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRank4
        '
        Me.lblRank4.AutoSize = True
        Me.lblRank4.BackColor = System.Drawing.Color.OliveDrab
        Me.lblRank4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRank4.ForeColor = System.Drawing.Color.White
        Me.lblRank4.Location = New System.Drawing.Point(216, 152)
        Me.lblRank4.MaximumSize = New System.Drawing.Size(40, 23)
        Me.lblRank4.MinimumSize = New System.Drawing.Size(40, 23)
        Me.lblRank4.Name = "lblRank4"
        Me.lblRank4.Size = New System.Drawing.Size(40, 23)
        Me.lblRank4.TabIndex = 20
        Me.lblRank4.Text = "1"
        Me.lblRank4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRank3
        '
        Me.lblRank3.AutoSize = True
        Me.lblRank3.BackColor = System.Drawing.Color.OliveDrab
        Me.lblRank3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRank3.ForeColor = System.Drawing.Color.White
        Me.lblRank3.Location = New System.Drawing.Point(216, 120)
        Me.lblRank3.MaximumSize = New System.Drawing.Size(40, 23)
        Me.lblRank3.MinimumSize = New System.Drawing.Size(40, 23)
        Me.lblRank3.Name = "lblRank3"
        Me.lblRank3.Size = New System.Drawing.Size(40, 23)
        Me.lblRank3.TabIndex = 19
        Me.lblRank3.Text = "1"
        Me.lblRank3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRank2
        '
        Me.lblRank2.AutoSize = True
        Me.lblRank2.BackColor = System.Drawing.Color.OliveDrab
        Me.lblRank2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRank2.ForeColor = System.Drawing.Color.White
        Me.lblRank2.Location = New System.Drawing.Point(216, 88)
        Me.lblRank2.MaximumSize = New System.Drawing.Size(40, 23)
        Me.lblRank2.MinimumSize = New System.Drawing.Size(40, 23)
        Me.lblRank2.Name = "lblRank2"
        Me.lblRank2.Size = New System.Drawing.Size(40, 23)
        Me.lblRank2.TabIndex = 18
        Me.lblRank2.Text = "1"
        Me.lblRank2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRank1
        '
        Me.lblRank1.AutoSize = True
        Me.lblRank1.BackColor = System.Drawing.Color.OliveDrab
        Me.lblRank1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRank1.ForeColor = System.Drawing.Color.White
        Me.lblRank1.Location = New System.Drawing.Point(216, 56)
        Me.lblRank1.MaximumSize = New System.Drawing.Size(40, 23)
        Me.lblRank1.MinimumSize = New System.Drawing.Size(40, 23)
        Me.lblRank1.Name = "lblRank1"
        Me.lblRank1.Size = New System.Drawing.Size(40, 23)
        Me.lblRank1.TabIndex = 17
        Me.lblRank1.Text = "1"
        Me.lblRank1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblScore6
        '
        Me.lblScore6.AutoSize = True
        Me.lblScore6.BackColor = System.Drawing.Color.White
        Me.lblScore6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblScore6.Location = New System.Drawing.Point(128, 216)
        Me.lblScore6.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblScore6.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblScore6.Name = "lblScore6"
        Me.lblScore6.Size = New System.Drawing.Size(80, 23)
        Me.lblScore6.TabIndex = 16
        Me.lblScore6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblScore5
        '
        Me.lblScore5.AutoSize = True
        Me.lblScore5.BackColor = System.Drawing.Color.White
        Me.lblScore5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblScore5.Location = New System.Drawing.Point(128, 184)
        Me.lblScore5.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblScore5.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblScore5.Name = "lblScore5"
        Me.lblScore5.Size = New System.Drawing.Size(80, 23)
        Me.lblScore5.TabIndex = 15
        Me.lblScore5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblScore4
        '
        Me.lblScore4.AutoSize = True
        Me.lblScore4.BackColor = System.Drawing.Color.White
        Me.lblScore4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblScore4.Location = New System.Drawing.Point(128, 152)
        Me.lblScore4.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblScore4.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblScore4.Name = "lblScore4"
        Me.lblScore4.Size = New System.Drawing.Size(80, 23)
        Me.lblScore4.TabIndex = 14
        Me.lblScore4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblScore3
        '
        Me.lblScore3.AutoSize = True
        Me.lblScore3.BackColor = System.Drawing.Color.White
        Me.lblScore3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblScore3.Location = New System.Drawing.Point(128, 120)
        Me.lblScore3.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblScore3.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblScore3.Name = "lblScore3"
        Me.lblScore3.Size = New System.Drawing.Size(80, 23)
        Me.lblScore3.TabIndex = 13
        Me.lblScore3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblScore2
        '
        Me.lblScore2.AutoSize = True
        Me.lblScore2.BackColor = System.Drawing.Color.White
        Me.lblScore2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblScore2.Location = New System.Drawing.Point(128, 88)
        Me.lblScore2.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblScore2.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblScore2.Name = "lblScore2"
        Me.lblScore2.Size = New System.Drawing.Size(80, 23)
        Me.lblScore2.TabIndex = 12
        Me.lblScore2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblScore1
        '
        Me.lblScore1.AutoSize = True
        Me.lblScore1.BackColor = System.Drawing.Color.White
        Me.lblScore1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblScore1.Location = New System.Drawing.Point(128, 56)
        Me.lblScore1.MaximumSize = New System.Drawing.Size(80, 23)
        Me.lblScore1.MinimumSize = New System.Drawing.Size(80, 23)
        Me.lblScore1.Name = "lblScore1"
        Me.lblScore1.Size = New System.Drawing.Size(80, 23)
        Me.lblScore1.TabIndex = 11
        Me.lblScore1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPlayer6
        '
        Me.lblPlayer6.AutoSize = True
        Me.lblPlayer6.BackColor = System.Drawing.Color.White
        Me.lblPlayer6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPlayer6.Enabled = False
        Me.lblPlayer6.Location = New System.Drawing.Point(24, 216)
        Me.lblPlayer6.MinimumSize = New System.Drawing.Size(106, 23)
        Me.lblPlayer6.Name = "lblPlayer6"
        Me.lblPlayer6.Size = New System.Drawing.Size(106, 23)
        Me.lblPlayer6.TabIndex = 10
        Me.lblPlayer6.Text = My.MySettings.Default.Y6Name6
        Me.lblPlayer6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPlayer5
        '
        Me.lblPlayer5.AutoSize = True
        Me.lblPlayer5.BackColor = System.Drawing.Color.White
        Me.lblPlayer5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPlayer5.Enabled = False
        Me.lblPlayer5.Location = New System.Drawing.Point(24, 184)
        Me.lblPlayer5.MinimumSize = New System.Drawing.Size(106, 23)
        Me.lblPlayer5.Name = "lblPlayer5"
        Me.lblPlayer5.Size = New System.Drawing.Size(106, 23)
        Me.lblPlayer5.TabIndex = 9
        Me.lblPlayer5.Text = My.MySettings.Default.Y6Name5
        Me.lblPlayer5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPlayer4
        '
        Me.lblPlayer4.AutoSize = True
        Me.lblPlayer4.BackColor = System.Drawing.Color.White
        Me.lblPlayer4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPlayer4.Enabled = False
        Me.lblPlayer4.Location = New System.Drawing.Point(24, 152)
        Me.lblPlayer4.MinimumSize = New System.Drawing.Size(106, 23)
        Me.lblPlayer4.Name = "lblPlayer4"
        Me.lblPlayer4.Size = New System.Drawing.Size(106, 23)
        Me.lblPlayer4.TabIndex = 8
        Me.lblPlayer4.Text = My.MySettings.Default.Y6Name4
        Me.lblPlayer4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPlayer3
        '
        Me.lblPlayer3.AutoSize = True
        Me.lblPlayer3.BackColor = System.Drawing.Color.White
        Me.lblPlayer3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPlayer3.Enabled = False
        Me.lblPlayer3.Location = New System.Drawing.Point(24, 120)
        Me.lblPlayer3.MinimumSize = New System.Drawing.Size(106, 23)
        Me.lblPlayer3.Name = "lblPlayer3"
        Me.lblPlayer3.Size = New System.Drawing.Size(106, 23)
        Me.lblPlayer3.TabIndex = 7
        Me.lblPlayer3.Text = My.MySettings.Default.Y6Name3
        Me.lblPlayer3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPlayer2
        '
        Me.lblPlayer2.AutoSize = True
        Me.lblPlayer2.BackColor = System.Drawing.Color.White
        Me.lblPlayer2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPlayer2.Enabled = False
        Me.lblPlayer2.Location = New System.Drawing.Point(24, 88)
        Me.lblPlayer2.MinimumSize = New System.Drawing.Size(106, 23)
        Me.lblPlayer2.Name = "lblPlayer2"
        Me.lblPlayer2.Size = New System.Drawing.Size(106, 23)
        Me.lblPlayer2.TabIndex = 6
        Me.lblPlayer2.Text = My.MySettings.Default.Y6Name2
        Me.lblPlayer2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPlayer1
        '
        Me.lblPlayer1.BackColor = System.Drawing.Color.White
        Me.lblPlayer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPlayer1.Location = New System.Drawing.Point(24, 56)
        Me.lblPlayer1.Name = "lblPlayer1"
        Me.lblPlayer1.Size = New System.Drawing.Size(106, 23)
        Me.lblPlayer1.TabIndex = 5
        Me.lblPlayer1.Text = My.MySettings.Default.Y6Name1
        Me.lblPlayer1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(344, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(67, 21)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "Cash $"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(272, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(51, 21)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "+ / -"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(208, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(53, 21)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Rank"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(136, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(58, 21)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Score"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(48, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(63, 21)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Player"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblGame)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(232, 56)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'lblGame
        '
        Me.lblGame.AutoSize = True
        Me.lblGame.BackColor = System.Drawing.Color.White
        Me.lblGame.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblGame.Location = New System.Drawing.Point(120, 24)
        Me.lblGame.MaximumSize = New System.Drawing.Size(70, 23)
        Me.lblGame.MinimumSize = New System.Drawing.Size(70, 23)
        Me.lblGame.Name = "lblGame"
        Me.lblGame.Size = New System.Drawing.Size(70, 23)
        Me.lblGame.TabIndex = 1
        Me.lblGame.Text = My.MySettings.Default.Y6GameNo
        Me.lblGame.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(24, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(93, 21)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Game No."
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label57)
        Me.GroupBox5.Controls.Add(Me.Label58)
        Me.GroupBox5.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(208, 56)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.White
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.Location = New System.Drawing.Point(120, 24)
        Me.Label57.MaximumSize = New System.Drawing.Size(70, 23)
        Me.Label57.MinimumSize = New System.Drawing.Size(70, 23)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(70, 23)
        Me.Label57.TabIndex = 1
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(40, 24)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(59, 21)
        Me.Label58.TabIndex = 0
        Me.Label58.Text = "Hra č."
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.OliveDrab
        Me.Panel1.Controls.Add(Me.Label80)
        Me.Panel1.Controls.Add(Me.GroupBox7)
        Me.Panel1.Location = New System.Drawing.Point(0, 280)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(712, 368)
        Me.Panel1.TabIndex = 4
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.ForeColor = System.Drawing.Color.Silver
        Me.Label80.Location = New System.Drawing.Point(200, 344)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(352, 21)
        Me.Label80.TabIndex = 1
        Me.Label80.Text = "Copyright © 2010-2011 Example Author"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox7
        '
        Me.GroupBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox7.Controls.Add(Me.chkKeep6)
        Me.GroupBox7.Controls.Add(Me.imgDice6)
        Me.GroupBox7.Controls.Add(Me.pbYatky)
        Me.GroupBox7.Controls.Add(Me.lblWinner)
        Me.GroupBox7.Controls.Add(Me.lblPlayersTurn)
        Me.GroupBox7.Controls.Add(Me.lblGuide)
        Me.GroupBox7.Controls.Add(Me.chkKeep5)
        Me.GroupBox7.Controls.Add(Me.chkKeep4)
        Me.GroupBox7.Controls.Add(Me.chkKeep3)
        Me.GroupBox7.Controls.Add(Me.chkKeep2)
        Me.GroupBox7.Controls.Add(Me.chkKeep1)
        Me.GroupBox7.Controls.Add(Me.imgDice5)
        Me.GroupBox7.Controls.Add(Me.imgDice4)
        Me.GroupBox7.Controls.Add(Me.imgDice3)
        Me.GroupBox7.Controls.Add(Me.imgDice2)
        Me.GroupBox7.Controls.Add(Me.imgDice1)
        Me.GroupBox7.Controls.Add(Me.Label71)
        Me.GroupBox7.Controls.Add(Me.btnKeep)
        Me.GroupBox7.Controls.Add(Me.btnRoll)
        Me.GroupBox7.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(680, 336)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        '
        'chkKeep6
        '
        Me.chkKeep6.AutoSize = True
        Me.chkKeep6.Enabled = False
        Me.chkKeep6.Location = New System.Drawing.Point(597, 144)
        Me.chkKeep6.MaximumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep6.MinimumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep6.Name = "chkKeep6"
        Me.chkKeep6.Size = New System.Drawing.Size(20, 20)
        Me.chkKeep6.TabIndex = 20
        Me.chkKeep6.UseVisualStyleBackColor = True
        '
        'imgDice6
        '
        Me.imgDice6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgDice6.Enabled = False
        Me.imgDice6.Image = My.Resources.Resources.Dice0
        Me.imgDice6.Location = New System.Drawing.Point(568, 64)
        Me.imgDice6.MaximumSize = New System.Drawing.Size(70, 70)
        Me.imgDice6.MinimumSize = New System.Drawing.Size(70, 70)
        Me.imgDice6.Name = "imgDice6"
        Me.imgDice6.Size = New System.Drawing.Size(70, 70)
        Me.imgDice6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    End Sub
End Class

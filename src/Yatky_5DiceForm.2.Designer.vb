Partial Class Yatky_5DiceForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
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
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(176, 24)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(313, 33)
        Me.Label71.TabIndex = 4
        Me.Label71.Text = "YATKY - 5 DICE GAME"
        '
        'btnKeep
        '
        Me.btnKeep.Enabled = False
        Me.btnKeep.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKeep.Location = New System.Drawing.Point(432, 288)
        Me.btnKeep.Name = "btnKeep"
        Me.btnKeep.Size = New System.Drawing.Size(160, 32)
        Me.btnKeep.TabIndex = 3
        Me.btnKeep.Text = "KEEP ALL"
        Me.btnKeep.UseVisualStyleBackColor = True
        '
        'btnRoll
        '
        Me.btnRoll.Enabled = False
        Me.btnRoll.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnRoll.Location = New System.Drawing.Point(96, 288)
        Me.btnRoll.Name = "btnRoll"
        Me.btnRoll.Size = New System.Drawing.Size(160, 32)
        Me.btnRoll.TabIndex = 1
        Me.btnRoll.Text = "ROLL DICE"
        Me.btnRoll.UseVisualStyleBackColor = True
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
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(40, 24)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(59, 21)
        Me.Label58.TabIndex = 0
        Me.Label58.Text = "Hra č."
        '
        'GroupBox7
        '
        Me.GroupBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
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
        'pbYatky
        '
        Me.pbYatky.BackgroundImage = Global.ValvoRo.My.Resources.Resources.Yatky
        Me.pbYatky.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbYatky.Location = New System.Drawing.Point(224, 168)
        Me.pbYatky.Name = "pbYatky"
        Me.pbYatky.Size = New System.Drawing.Size(240, 56)
        Me.pbYatky.TabIndex = 18
        Me.pbYatky.TabStop = False
        Me.pbYatky.Visible = False
        '
        'lblWinner
        '
        Me.lblWinner.AutoSize = True
        Me.lblWinner.BackColor = System.Drawing.Color.White
        Me.lblWinner.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblWinner.ForeColor = System.Drawing.Color.Green
        Me.lblWinner.Location = New System.Drawing.Point(344, 256)
        Me.lblWinner.MaximumSize = New System.Drawing.Size(330, 26)
        Me.lblWinner.MinimumSize = New System.Drawing.Size(330, 26)
        Me.lblWinner.Name = "lblWinner"
        Me.lblWinner.Size = New System.Drawing.Size(330, 26)
        Me.lblWinner.TabIndex = 17
        Me.lblWinner.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'imgDice5
        '
        Me.imgDice5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgDice5.Enabled = False
        Me.imgDice5.Image = Global.ValvoRo.My.Resources.Resources.Dice0
        Me.imgDice5.Location = New System.Drawing.Point(560, 64)
        Me.imgDice5.Name = "imgDice5"
        Me.imgDice5.Size = New System.Drawing.Size(70, 70)
        Me.imgDice5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgDice5.TabIndex = 9
        Me.imgDice5.TabStop = False
        '
        'imgDice4
        '
        Me.imgDice4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgDice4.Enabled = False
        Me.imgDice4.Image = Global.ValvoRo.My.Resources.Resources.Dice0
        Me.imgDice4.Location = New System.Drawing.Point(432, 64)
        Me.imgDice4.Name = "imgDice4"
        Me.imgDice4.Size = New System.Drawing.Size(70, 70)
        Me.imgDice4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgDice4.TabIndex = 8
        Me.imgDice4.TabStop = False
        '
        'imgDice3
        '
        Me.imgDice3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgDice3.Enabled = False
        Me.imgDice3.Image = Global.ValvoRo.My.Resources.Resources.Dice0
        Me.imgDice3.Location = New System.Drawing.Point(304, 64)
        Me.imgDice3.Name = "imgDice3"
        Me.imgDice3.Size = New System.Drawing.Size(70, 70)
        Me.imgDice3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgDice3.TabIndex = 7
        Me.imgDice3.TabStop = False
        '
        'imgDice2
        '
        Me.imgDice2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgDice2.Enabled = False
        Me.imgDice2.Image = Global.ValvoRo.My.Resources.Resources.Dice0
        Me.imgDice2.Location = New System.Drawing.Point(176, 64)
        Me.imgDice2.Name = "imgDice2"
        Me.imgDice2.Size = New System.Drawing.Size(70, 70)
        Me.imgDice2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgDice2.TabIndex = 6
        Me.imgDice2.TabStop = False
        '
        'imgDice1
        '
        Me.imgDice1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgDice1.Enabled = False
        Me.imgDice1.Image = Global.ValvoRo.My.Resources.Resources.Dice0
        Me.imgDice1.Location = New System.Drawing.Point(48, 64)
        Me.imgDice1.MaximumSize = New System.Drawing.Size(70, 70)
        Me.imgDice1.MinimumSize = New System.Drawing.Size(70, 70)
        Me.imgDice1.Name = "imgDice1"
        Me.imgDice1.Size = New System.Drawing.Size(70, 70)
        Me.imgDice1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgDice1.TabIndex = 5
        Me.imgDice1.TabStop = False
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.ForeColor = System.Drawing.Color.Silver
        Me.Label80.Location = New System.Drawing.Point(200, 344)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(352, 21)
        Me.Label80.TabIndex = 1
        Me.Label80.Text = "Copyright © 2010-2011 John Sample"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.SplitContainer1.TabIndex = 12
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label232.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label232.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label232.Location = New System.Drawing.Point(120, 160)
        Me.Label232.MaximumSize = New System.Drawing.Size(40, 23)
        Me.Label232.MinimumSize = New System.Drawing.Size(40, 23)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(40, 23)
        Me.Label232.TabIndex = 195
        Me.Label232.Text = "Pts."
        Me.Label232.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label231.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label231.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label231.Location = New System.Drawing.Point(160, 160)
        Me.Label231.MaximumSize = New System.Drawing.Size(35, 23)
        Me.Label231.MinimumSize = New System.Drawing.Size(35, 23)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(35, 23)
        Me.Label231.TabIndex = 189
        Me.Label231.Text = "1"
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.BackColor = System.Drawing.Color.White
        Me.Label203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label203.Location = New System.Drawing.Point(120, 352)
        Me.Label203.MaximumSize = New System.Drawing.Size(40, 23)
        Me.Label203.MinimumSize = New System.Drawing.Size(40, 23)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(40, 23)
        Me.Label203.TabIndex = 188
        Me.Label203.Text = "35"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_total
        '
        Me.lbl6_total.AutoSize = True
        Me.lbl6_total.BackColor = System.Drawing.Color.White
        Me.lbl6_total.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6_total.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl6_total.ForeColor = System.Drawing.Color.Green
        Me.lbl6_total.Location = New System.Drawing.Point(320, 616)
        Me.lbl6_total.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl6_total.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl6_total.Name = "lbl6_total"
        Me.lbl6_total.Size = New System.Drawing.Size(35, 23)
        Me.lbl6_total.TabIndex = 187
        Me.lbl6_total.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_score2
        '
        Me.lbl6_score2.AutoSize = True
        Me.lbl6_score2.BackColor = System.Drawing.Color.White
        Me.lbl6_score2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6_score2.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl6_score2.Location = New System.Drawing.Point(320, 592)
        Me.lbl6_score2.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl6_score2.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl6_score2.Name = "lbl6_score2"
        Me.lbl6_score2.Size = New System.Drawing.Size(35, 23)
        Me.lbl6_score2.TabIndex = 186
        Me.lbl6_score2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_total
        '
        Me.lbl5_total.AutoSize = True
        Me.lbl5_total.BackColor = System.Drawing.Color.White
        Me.lbl5_total.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5_total.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl5_total.ForeColor = System.Drawing.Color.Green
        Me.lbl5_total.Location = New System.Drawing.Point(288, 616)
        Me.lbl5_total.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl5_total.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl5_total.Name = "lbl5_total"
        Me.lbl5_total.Size = New System.Drawing.Size(35, 23)
        Me.lbl5_total.TabIndex = 185
        Me.lbl5_total.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_score2
        '
        Me.lbl5_score2.AutoSize = True
        Me.lbl5_score2.BackColor = System.Drawing.Color.White
        Me.lbl5_score2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5_score2.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl5_score2.Location = New System.Drawing.Point(288, 592)
        Me.lbl5_score2.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl5_score2.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl5_score2.Name = "lbl5_score2"
        Me.lbl5_score2.Size = New System.Drawing.Size(35, 23)
        Me.lbl5_score2.TabIndex = 184
        Me.lbl5_score2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_total
        '
        Me.lbl4_total.AutoSize = True
        Me.lbl4_total.BackColor = System.Drawing.Color.White
        Me.lbl4_total.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4_total.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl4_total.ForeColor = System.Drawing.Color.Green
        Me.lbl4_total.Location = New System.Drawing.Point(256, 616)
        Me.lbl4_total.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl4_total.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl4_total.Name = "lbl4_total"
        Me.lbl4_total.Size = New System.Drawing.Size(35, 23)
        Me.lbl4_total.TabIndex = 183
        Me.lbl4_total.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_score2
        '
        Me.lbl4_score2.AutoSize = True
        Me.lbl4_score2.BackColor = System.Drawing.Color.White
        Me.lbl4_score2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4_score2.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl4_score2.Location = New System.Drawing.Point(256, 592)
        Me.lbl4_score2.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl4_score2.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl4_score2.Name = "lbl4_score2"
        Me.lbl4_score2.Size = New System.Drawing.Size(35, 23)
        Me.lbl4_score2.TabIndex = 182
        Me.lbl4_score2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_total
        '
        Me.lbl3_total.AutoSize = True
        Me.lbl3_total.BackColor = System.Drawing.Color.White
        Me.lbl3_total.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_total.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl3_total.ForeColor = System.Drawing.Color.Green
        Me.lbl3_total.Location = New System.Drawing.Point(224, 616)
        Me.lbl3_total.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl3_total.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl3_total.Name = "lbl3_total"
        Me.lbl3_total.Size = New System.Drawing.Size(35, 23)
        Me.lbl3_total.TabIndex = 181
        Me.lbl3_total.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_score2
        '
        Me.lbl3_score2.AutoSize = True
        Me.lbl3_score2.BackColor = System.Drawing.Color.White
        Me.lbl3_score2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_score2.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl3_score2.Location = New System.Drawing.Point(224, 592)
        Me.lbl3_score2.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl3_score2.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl3_score2.Name = "lbl3_score2"
        Me.lbl3_score2.Size = New System.Drawing.Size(35, 23)
        Me.lbl3_score2.TabIndex = 180
        Me.lbl3_score2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_total
        '
        Me.lbl2_total.AutoSize = True
        Me.lbl2_total.BackColor = System.Drawing.Color.White
        Me.lbl2_total.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_total.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl2_total.ForeColor = System.Drawing.Color.Green
        Me.lbl2_total.Location = New System.Drawing.Point(192, 616)
        Me.lbl2_total.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl2_total.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl2_total.Name = "lbl2_total"
        Me.lbl2_total.Size = New System.Drawing.Size(35, 23)
        Me.lbl2_total.TabIndex = 179
        Me.lbl2_total.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_score2
        '
        Me.lbl2_score2.AutoSize = True
        Me.lbl2_score2.BackColor = System.Drawing.Color.White
        Me.lbl2_score2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_score2.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl2_score2.Location = New System.Drawing.Point(192, 592)
        Me.lbl2_score2.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl2_score2.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl2_score2.Name = "lbl2_score2"
        Me.lbl2_score2.Size = New System.Drawing.Size(35, 23)
        Me.lbl2_score2.TabIndex = 178
        Me.lbl2_score2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_total
        '
        Me.lbl1_total.AutoSize = True
        Me.lbl1_total.BackColor = System.Drawing.Color.White
        Me.lbl1_total.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_total.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl1_total.ForeColor = System.Drawing.Color.Green
        Me.lbl1_total.Location = New System.Drawing.Point(160, 616)
        Me.lbl1_total.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl1_total.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl1_total.Name = "lbl1_total"
        Me.lbl1_total.Size = New System.Drawing.Size(35, 23)
        Me.lbl1_total.TabIndex = 177
        Me.lbl1_total.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_score2
        '
        Me.lbl1_score2.AutoSize = True
        Me.lbl1_score2.BackColor = System.Drawing.Color.White
        Me.lbl1_score2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_score2.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl1_score2.Location = New System.Drawing.Point(160, 592)
        Me.lbl1_score2.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl1_score2.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl1_score2.Name = "lbl1_score2"
        Me.lbl1_score2.Size = New System.Drawing.Size(35, 23)
        Me.lbl1_score2.TabIndex = 176
        Me.lbl1_score2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_bonus
        '
        Me.lbl6_bonus.AutoSize = True
        Me.lbl6_bonus.BackColor = System.Drawing.Color.White
        Me.lbl6_bonus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6_bonus.Location = New System.Drawing.Point(320, 352)
        Me.lbl6_bonus.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl6_bonus.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl6_bonus.Name = "lbl6_bonus"
        Me.lbl6_bonus.Size = New System.Drawing.Size(35, 23)
        Me.lbl6_bonus.TabIndex = 175
        Me.lbl6_bonus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_score1
        '
        Me.lbl6_score1.AutoSize = True
        Me.lbl6_score1.BackColor = System.Drawing.Color.White
        Me.lbl6_score1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6_score1.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl6_score1.Location = New System.Drawing.Point(320, 328)
        Me.lbl6_score1.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl6_score1.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl6_score1.Name = "lbl6_score1"
        Me.lbl6_score1.Size = New System.Drawing.Size(35, 23)
        Me.lbl6_score1.TabIndex = 174
        Me.lbl6_score1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_bonus
        '
        Me.lbl5_bonus.AutoSize = True
        Me.lbl5_bonus.BackColor = System.Drawing.Color.White
        Me.lbl5_bonus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5_bonus.Location = New System.Drawing.Point(288, 352)
        Me.lbl5_bonus.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl5_bonus.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl5_bonus.Name = "lbl5_bonus"
        Me.lbl5_bonus.Size = New System.Drawing.Size(35, 23)
        Me.lbl5_bonus.TabIndex = 173
        Me.lbl5_bonus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_score1
        '
        Me.lbl5_score1.AutoSize = True
        Me.lbl5_score1.BackColor = System.Drawing.Color.White
        Me.lbl5_score1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5_score1.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl5_score1.Location = New System.Drawing.Point(288, 328)
        Me.lbl5_score1.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl5_score1.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl5_score1.Name = "lbl5_score1"
        Me.lbl5_score1.Size = New System.Drawing.Size(35, 23)
        Me.lbl5_score1.TabIndex = 172
        Me.lbl5_score1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_bonus
        '
        Me.lbl4_bonus.AutoSize = True
        Me.lbl4_bonus.BackColor = System.Drawing.Color.White
        Me.lbl4_bonus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4_bonus.Location = New System.Drawing.Point(256, 352)
        Me.lbl4_bonus.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl4_bonus.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl4_bonus.Name = "lbl4_bonus"
        Me.lbl4_bonus.Size = New System.Drawing.Size(35, 23)
        Me.lbl4_bonus.TabIndex = 171
        Me.lbl4_bonus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_score1
        '
        Me.lbl4_score1.AutoSize = True
        Me.lbl4_score1.BackColor = System.Drawing.Color.White
        Me.lbl4_score1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4_score1.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl4_score1.Location = New System.Drawing.Point(256, 328)
        Me.lbl4_score1.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl4_score1.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl4_score1.Name = "lbl4_score1"
        Me.lbl4_score1.Size = New System.Drawing.Size(35, 23)
        Me.lbl4_score1.TabIndex = 170
        Me.lbl4_score1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_bonus
        '
        Me.lbl3_bonus.AutoSize = True
        Me.lbl3_bonus.BackColor = System.Drawing.Color.White
        Me.lbl3_bonus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_bonus.Location = New System.Drawing.Point(224, 352)
        Me.lbl3_bonus.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl3_bonus.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl3_bonus.Name = "lbl3_bonus"
        Me.lbl3_bonus.Size = New System.Drawing.Size(35, 23)
        Me.lbl3_bonus.TabIndex = 169
        Me.lbl3_bonus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_score1
        '
        Me.lbl3_score1.AutoSize = True
        Me.lbl3_score1.BackColor = System.Drawing.Color.White
        Me.lbl3_score1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_score1.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl3_score1.Location = New System.Drawing.Point(224, 328)
        Me.lbl3_score1.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl3_score1.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl3_score1.Name = "lbl3_score1"
        Me.lbl3_score1.Size = New System.Drawing.Size(35, 23)
        Me.lbl3_score1.TabIndex = 168
        Me.lbl3_score1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_bonus
        '
        Me.lbl2_bonus.AutoSize = True
        Me.lbl2_bonus.BackColor = System.Drawing.Color.White
        Me.lbl2_bonus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_bonus.Location = New System.Drawing.Point(192, 352)
        Me.lbl2_bonus.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl2_bonus.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl2_bonus.Name = "lbl2_bonus"
        Me.lbl2_bonus.Size = New System.Drawing.Size(35, 23)
        Me.lbl2_bonus.TabIndex = 167
        Me.lbl2_bonus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_score1
        '
        Me.lbl2_score1.AutoSize = True
        Me.lbl2_score1.BackColor = System.Drawing.Color.White
        Me.lbl2_score1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_score1.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl2_score1.Location = New System.Drawing.Point(192, 328)
        Me.lbl2_score1.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl2_score1.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl2_score1.Name = "lbl2_score1"
        Me.lbl2_score1.Size = New System.Drawing.Size(35, 23)
        Me.lbl2_score1.TabIndex = 166
        Me.lbl2_score1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_bonus
        '
        Me.lbl1_bonus.AutoSize = True
        Me.lbl1_bonus.BackColor = System.Drawing.Color.White
        Me.lbl1_bonus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_bonus.Location = New System.Drawing.Point(160, 352)
        Me.lbl1_bonus.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl1_bonus.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl1_bonus.Name = "lbl1_bonus"
        Me.lbl1_bonus.Size = New System.Drawing.Size(35, 23)
        Me.lbl1_bonus.TabIndex = 165
        Me.lbl1_bonus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_score1
        '
        Me.lbl1_score1.AutoSize = True
        Me.lbl1_score1.BackColor = System.Drawing.Color.White
        Me.lbl1_score1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_score1.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl1_score1.Location = New System.Drawing.Point(160, 328)
        Me.lbl1_score1.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl1_score1.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl1_score1.Name = "lbl1_score1"
        Me.lbl1_score1.Size = New System.Drawing.Size(35, 23)
        Me.lbl1_score1.TabIndex = 164
        Me.lbl1_score1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_6
        '
        Me.lbl6_6.AutoSize = True
        Me.lbl6_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl6_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub

End Class

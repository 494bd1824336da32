Partial Public Class Yatky_5DiceForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'lbl5_4kind
        '
        Me.lbl5_4kind.Location = New System.Drawing.Point(288, 448)
        Me.lbl5_4kind.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl5_4kind.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl5_4kind.Name = "lbl5_4kind"
        Me.lbl5_4kind.Size = New System.Drawing.Size(35, 23)
        Me.lbl5_4kind.TabIndex = 90
        Me.lbl5_4kind.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_4kind
        '
        Me.lbl4_4kind.AutoSize = True
        Me.lbl4_4kind.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl4_4kind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4_4kind.Location = New System.Drawing.Point(256, 448)
        Me.lbl4_4kind.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl4_4kind.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl4_4kind.Name = "lbl4_4kind"
        Me.lbl4_4kind.Size = New System.Drawing.Size(35, 23)
        Me.lbl4_4kind.TabIndex = 89
        Me.lbl4_4kind.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_4kind
        '
        Me.lbl3_4kind.AutoSize = True
        Me.lbl3_4kind.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl3_4kind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_4kind.Location = New System.Drawing.Point(224, 448)
        Me.lbl3_4kind.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl3_4kind.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl3_4kind.Name = "lbl3_4kind"
        Me.lbl3_4kind.Size = New System.Drawing.Size(35, 23)
        Me.lbl3_4kind.TabIndex = 88
        Me.lbl3_4kind.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_4kind
        '
        Me.lbl2_4kind.AutoSize = True
        Me.lbl2_4kind.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl2_4kind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_4kind.Location = New System.Drawing.Point(192, 448)
        Me.lbl2_4kind.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl2_4kind.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl2_4kind.Name = "lbl2_4kind"
        Me.lbl2_4kind.Size = New System.Drawing.Size(35, 23)
        Me.lbl2_4kind.TabIndex = 87
        Me.lbl2_4kind.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_4kind
        '
        Me.lbl1_4kind.AutoSize = True
        Me.lbl1_4kind.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl1_4kind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_4kind.Location = New System.Drawing.Point(160, 448)
        Me.lbl1_4kind.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl1_4kind.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl1_4kind.Name = "lbl1_4kind"
        Me.lbl1_4kind.Size = New System.Drawing.Size(35, 23)
        Me.lbl1_4kind.TabIndex = 86
        Me.lbl1_4kind.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.BackColor = System.Drawing.Color.White
        Me.Label132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label132.Location = New System.Drawing.Point(120, 448)
        Me.Label132.MaximumSize = New System.Drawing.Size(40, 23)
        Me.Label132.MinimumSize = New System.Drawing.Size(40, 23)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(40, 23)
        Me.Label132.TabIndex = 85
        Me.Label132.Text = "All"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_3kind
        '
        Me.lbl6_3kind.AutoSize = True
        Me.lbl6_3kind.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl6_3kind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6_3kind.Location = New System.Drawing.Point(320, 424)
        Me.lbl6_3kind.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl6_3kind.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl6_3kind.Name = "lbl6_3kind"
        Me.lbl6_3kind.Size = New System.Drawing.Size(35, 23)
        Me.lbl6_3kind.TabIndex = 84
        Me.lbl6_3kind.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_3kind
        '
        Me.lbl5_3kind.AutoSize = True
        Me.lbl5_3kind.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl5_3kind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5_3kind.Location = New System.Drawing.Point(288, 424)
        Me.lbl5_3kind.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl5_3kind.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl5_3kind.Name = "lbl5_3kind"
        Me.lbl5_3kind.Size = New System.Drawing.Size(35, 23)
        Me.lbl5_3kind.TabIndex = 83
        Me.lbl5_3kind.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_3kind
        '
        Me.lbl4_3kind.AutoSize = True
        Me.lbl4_3kind.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl4_3kind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4_3kind.Location = New System.Drawing.Point(256, 424)
        Me.lbl4_3kind.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl4_3kind.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl4_3kind.Name = "lbl4_3kind"
        Me.lbl4_3kind.Size = New System.Drawing.Size(35, 23)
        Me.lbl4_3kind.TabIndex = 82
        Me.lbl4_3kind.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_3kind
        '
        Me.lbl3_3kind.AutoSize = True
        Me.lbl3_3kind.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl3_3kind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_3kind.Location = New System.Drawing.Point(224, 424)
        Me.lbl3_3kind.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl3_3kind.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl3_3kind.Name = "lbl3_3kind"
        Me.lbl3_3kind.Size = New System.Drawing.Size(35, 23)
        Me.lbl3_3kind.TabIndex = 81
        Me.lbl3_3kind.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_3kind
        '
        Me.lbl2_3kind.AutoSize = True
        Me.lbl2_3kind.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl2_3kind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_3kind.Location = New System.Drawing.Point(192, 424)
        Me.lbl2_3kind.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl2_3kind.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl2_3kind.Name = "lbl2_3kind"
        Me.lbl2_3kind.Size = New System.Drawing.Size(35, 23)
        Me.lbl2_3kind.TabIndex = 80
        Me.lbl2_3kind.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_3kind
        '
        Me.lbl1_3kind.AutoSize = True
        Me.lbl1_3kind.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl1_3kind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_3kind.Location = New System.Drawing.Point(160, 424)
        Me.lbl1_3kind.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl1_3kind.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl1_3kind.Name = "lbl1_3kind"
        Me.lbl1_3kind.Size = New System.Drawing.Size(35, 23)
        Me.lbl1_3kind.TabIndex = 79
        Me.lbl1_3kind.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.BackColor = System.Drawing.Color.White
        Me.Label125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label125.Location = New System.Drawing.Point(120, 424)
        Me.Label125.MaximumSize = New System.Drawing.Size(40, 23)
        Me.Label125.MinimumSize = New System.Drawing.Size(40, 23)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(40, 23)
        Me.Label125.TabIndex = 78
        Me.Label125.Text = "All"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_2pairs
        '
        Me.lbl6_2pairs.AutoSize = True
        Me.lbl6_2pairs.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl6_2pairs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6_2pairs.Location = New System.Drawing.Point(320, 400)
        Me.lbl6_2pairs.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl6_2pairs.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl6_2pairs.Name = "lbl6_2pairs"
        Me.lbl6_2pairs.Size = New System.Drawing.Size(35, 23)
        Me.lbl6_2pairs.TabIndex = 77
        Me.lbl6_2pairs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_2pairs
        '
        Me.lbl5_2pairs.AutoSize = True
        Me.lbl5_2pairs.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl5_2pairs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5_2pairs.Location = New System.Drawing.Point(288, 400)
        Me.lbl5_2pairs.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl5_2pairs.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl5_2pairs.Name = "lbl5_2pairs"
        Me.lbl5_2pairs.Size = New System.Drawing.Size(35, 23)
        Me.lbl5_2pairs.TabIndex = 76
        Me.lbl5_2pairs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_2pairs
        '
        Me.lbl4_2pairs.AutoSize = True
        Me.lbl4_2pairs.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl4_2pairs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4_2pairs.Location = New System.Drawing.Point(256, 400)
        Me.lbl4_2pairs.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl4_2pairs.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl4_2pairs.Name = "lbl4_2pairs"
        Me.lbl4_2pairs.Size = New System.Drawing.Size(35, 23)
        Me.lbl4_2pairs.TabIndex = 75
        Me.lbl4_2pairs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_2pairs
        '
        Me.lbl3_2pairs.AutoSize = True
        Me.lbl3_2pairs.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl3_2pairs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_2pairs.Location = New System.Drawing.Point(224, 400)
        Me.lbl3_2pairs.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl3_2pairs.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl3_2pairs.Name = "lbl3_2pairs"
        Me.lbl3_2pairs.Size = New System.Drawing.Size(35, 23)
        Me.lbl3_2pairs.TabIndex = 74
        Me.lbl3_2pairs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_2pairs
        '
        Me.lbl2_2pairs.AutoSize = True
        Me.lbl2_2pairs.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl2_2pairs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_2pairs.Location = New System.Drawing.Point(192, 400)
        Me.lbl2_2pairs.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl2_2pairs.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl2_2pairs.Name = "lbl2_2pairs"
        Me.lbl2_2pairs.Size = New System.Drawing.Size(35, 23)
        Me.lbl2_2pairs.TabIndex = 73
        Me.lbl2_2pairs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_2pairs
        '
        Me.lbl1_2pairs.AutoSize = True
        Me.lbl1_2pairs.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl1_2pairs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_2pairs.Location = New System.Drawing.Point(160, 400)
        Me.lbl1_2pairs.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl1_2pairs.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl1_2pairs.Name = "lbl1_2pairs"
        Me.lbl1_2pairs.Size = New System.Drawing.Size(35, 23)
        Me.lbl1_2pairs.TabIndex = 72
        Me.lbl1_2pairs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.BackColor = System.Drawing.Color.White
        Me.Label118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label118.Location = New System.Drawing.Point(120, 400)
        Me.Label118.MaximumSize = New System.Drawing.Size(40, 23)
        Me.Label118.MinimumSize = New System.Drawing.Size(40, 23)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(40, 23)
        Me.Label118.TabIndex = 71
        Me.Label118.Text = "All"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_1pair
        '
        Me.lbl6_1pair.AutoSize = True
        Me.lbl6_1pair.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl6_1pair.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6_1pair.Location = New System.Drawing.Point(320, 376)
        Me.lbl6_1pair.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl6_1pair.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl6_1pair.Name = "lbl6_1pair"
        Me.lbl6_1pair.Size = New System.Drawing.Size(35, 23)
        Me.lbl6_1pair.TabIndex = 70
        Me.lbl6_1pair.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_1pair
        '
        Me.lbl5_1pair.AutoSize = True
        Me.lbl5_1pair.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl5_1pair.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5_1pair.Location = New System.Drawing.Point(288, 376)
        Me.lbl5_1pair.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl5_1pair.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl5_1pair.Name = "lbl5_1pair"
        Me.lbl5_1pair.Size = New System.Drawing.Size(35, 23)
        Me.lbl5_1pair.TabIndex = 69
        Me.lbl5_1pair.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_1pair
        '
        Me.lbl4_1pair.AutoSize = True
        Me.lbl4_1pair.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl4_1pair.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4_1pair.Location = New System.Drawing.Point(256, 376)
        Me.lbl4_1pair.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl4_1pair.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl4_1pair.Name = "lbl4_1pair"
        Me.lbl4_1pair.Size = New System.Drawing.Size(35, 23)
        Me.lbl4_1pair.TabIndex = 68
        Me.lbl4_1pair.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_1pair
        '
        Me.lbl3_1pair.AutoSize = True
        Me.lbl3_1pair.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl3_1pair.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_1pair.Location = New System.Drawing.Point(224, 376)
        Me.lbl3_1pair.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl3_1pair.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl3_1pair.Name = "lbl3_1pair"
        Me.lbl3_1pair.Size = New System.Drawing.Size(35, 23)
        Me.lbl3_1pair.TabIndex = 67
        Me.lbl3_1pair.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_1pair
        '
        Me.lbl2_1pair.AutoSize = True
        Me.lbl2_1pair.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl2_1pair.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_1pair.Location = New System.Drawing.Point(192, 376)
        Me.lbl2_1pair.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl2_1pair.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl2_1pair.Name = "lbl2_1pair"
        Me.lbl2_1pair.Size = New System.Drawing.Size(35, 23)
        Me.lbl2_1pair.TabIndex = 66
        Me.lbl2_1pair.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_1pair
        '
        Me.lbl1_1pair.AutoSize = True
        Me.lbl1_1pair.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl1_1pair.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_1pair.Location = New System.Drawing.Point(160, 376)
        Me.lbl1_1pair.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl1_1pair.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl1_1pair.Name = "lbl1_1pair"
        Me.lbl1_1pair.Size = New System.Drawing.Size(35, 23)
        Me.lbl1_1pair.TabIndex = 65
        Me.lbl1_1pair.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.BackColor = System.Drawing.Color.White
        Me.Label111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label111.Location = New System.Drawing.Point(120, 376)
        Me.Label111.MaximumSize = New System.Drawing.Size(40, 23)
        Me.Label111.MinimumSize = New System.Drawing.Size(40, 23)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(40, 23)
        Me.Label111.TabIndex = 64
        Me.Label111.Text = "All"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_house
        '
        Me.lbl6_house.AutoSize = True
        Me.lbl6_house.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl6_house.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6_house.Location = New System.Drawing.Point(320, 472)
        Me.lbl6_house.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl6_house.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl6_house.Name = "lbl6_house"
        Me.lbl6_house.Size = New System.Drawing.Size(35, 23)
        Me.lbl6_house.TabIndex = 63
        Me.lbl6_house.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_house
        '
        Me.lbl5_house.AutoSize = True
        Me.lbl5_house.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl5_house.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5_house.Location = New System.Drawing.Point(288, 472)
        Me.lbl5_house.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl5_house.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl5_house.Name = "lbl5_house"
        Me.lbl5_house.Size = New System.Drawing.Size(35, 23)
        Me.lbl5_house.TabIndex = 62
        Me.lbl5_house.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_house
        '
        Me.lbl4_house.AutoSize = True
        Me.lbl4_house.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl4_house.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4_house.Location = New System.Drawing.Point(256, 472)
        Me.lbl4_house.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl4_house.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl4_house.Name = "lbl4_house"
        Me.lbl4_house.Size = New System.Drawing.Size(35, 23)
        Me.lbl4_house.TabIndex = 61
        Me.lbl4_house.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_house
        '
        Me.lbl3_house.AutoSize = True
        Me.lbl3_house.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl3_house.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_house.Location = New System.Drawing.Point(224, 472)
        Me.lbl3_house.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl3_house.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl3_house.Name = "lbl3_house"
        Me.lbl3_house.Size = New System.Drawing.Size(35, 23)
        Me.lbl3_house.TabIndex = 60
        Me.lbl3_house.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_house
        '
        Me.lbl2_house.AutoSize = True
        Me.lbl2_house.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl2_house.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_house.Location = New System.Drawing.Point(192, 472)
        Me.lbl2_house.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl2_house.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl2_house.Name = "lbl2_house"
        Me.lbl2_house.Size = New System.Drawing.Size(35, 23)
        Me.lbl2_house.TabIndex = 59
        Me.lbl2_house.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button9
        '
        Me.Button9.Enabled = False
        Me.Button9.Location = New System.Drawing.Point(0, 568)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(40, 23)
        Me.Button9.TabIndex = 58
        Me.Button9.Text = "9"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Enabled = False
        Me.Button8.Location = New System.Drawing.Point(0, 544)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(40, 23)
        Me.Button8.TabIndex = 57
        Me.Button8.Text = "8"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Enabled = False
        Me.Button7.Location = New System.Drawing.Point(0, 520)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(40, 23)
        Me.Button7.TabIndex = 56
        Me.Button7.Text = "7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Enabled = False
        Me.Button6.Location = New System.Drawing.Point(0, 496)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(40, 23)
        Me.Button6.TabIndex = 55
        Me.Button6.Text = "6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Enabled = False
        Me.Button5.Location = New System.Drawing.Point(0, 472)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(40, 23)
        Me.Button5.TabIndex = 54
        Me.Button5.Text = "5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Enabled = False
        Me.Button4.Location = New System.Drawing.Point(0, 448)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(40, 23)
        Me.Button4.TabIndex = 53
        Me.Button4.Text = "4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Enabled = False
        Me.Button3.Location = New System.Drawing.Point(0, 424)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(40, 23)
        Me.Button3.TabIndex = 52
        Me.Button3.Text = "3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.Location = New System.Drawing.Point(0, 400)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(40, 23)
        Me.Button2.TabIndex = 51
        Me.Button2.Text = "2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Location = New System.Drawing.Point(0, 376)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(40, 23)
        Me.Button1.TabIndex = 50
        Me.Button1.Text = "1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label73.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label73.Location = New System.Drawing.Point(0, 616)
        Me.Label73.MaximumSize = New System.Drawing.Size(158, 23)
        Me.Label73.MinimumSize = New System.Drawing.Size(158, 23)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(158, 23)
        Me.Label73.TabIndex = 49
        Me.Label73.Text = "Total"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.Location = New System.Drawing.Point(0, 328)
        Me.Label8.MaximumSize = New System.Drawing.Size(158, 23)
        Me.Label8.MinimumSize = New System.Drawing.Size(158, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(158, 23)
        Me.Label8.TabIndex = 48
        Me.Label8.Text = "Score 1"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn6
        '
        Me.btn6.Enabled = False
        Me.btn6.Location = New System.Drawing.Point(0, 304)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(40, 23)
        Me.btn6.TabIndex = 47
        Me.btn6.Text = "6"
        Me.btn6.UseVisualStyleBackColor = True
        '
        'btn5
        '
        Me.btn5.Enabled = False
        Me.btn5.Location = New System.Drawing.Point(0, 280)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(40, 23)
        Me.btn5.TabIndex = 46
        Me.btn5.Text = "5"
        Me.btn5.UseVisualStyleBackColor = True
        '
        'btn4
        '
        Me.btn4.Enabled = False
        Me.btn4.Location = New System.Drawing.Point(0, 256)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(40, 23)
        Me.btn4.TabIndex = 45
        Me.btn4.Text = "4"
        Me.btn4.UseVisualStyleBackColor = True
        '
        'btn3
        '
        Me.btn3.Enabled = False
        Me.btn3.Location = New System.Drawing.Point(0, 232)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(40, 23)
        Me.btn3.TabIndex = 44
        Me.btn3.Text = "3"
        Me.btn3.UseVisualStyleBackColor = True
        '
        'btn2
        '
        Me.btn2.Enabled = False
        Me.btn2.Location = New System.Drawing.Point(0, 208)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(40, 23)
        Me.btn2.TabIndex = 43
        Me.btn2.Text = "2"
        Me.btn2.UseVisualStyleBackColor = True
        '
        'btn1
        '
        Me.btn1.Enabled = False
        Me.btn1.Location = New System.Drawing.Point(0, 184)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(40, 23)
        Me.btn1.TabIndex = 42
        Me.btn1.Tag = ""
        Me.btn1.Text = "1"
        Me.btn1.UseVisualStyleBackColor = True
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label103.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label103.Location = New System.Drawing.Point(0, 592)
        Me.Label103.MaximumSize = New System.Drawing.Size(158, 23)
        Me.Label103.MinimumSize = New System.Drawing.Size(158, 23)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(158, 23)
        Me.Label103.TabIndex = 41
        Me.Label103.Text = "Score 2"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.Color.White
        Me.Label101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label101.Location = New System.Drawing.Point(40, 496)
        Me.Label101.MaximumSize = New System.Drawing.Size(82, 23)
        Me.Label101.MinimumSize = New System.Drawing.Size(82, 23)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(82, 23)
        Me.Label101.TabIndex = 39
        Me.Label101.Text = "Small str."
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.Color.White
        Me.Label102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label102.Location = New System.Drawing.Point(40, 472)
        Me.Label102.MaximumSize = New System.Drawing.Size(82, 23)
        Me.Label102.MinimumSize = New System.Drawing.Size(82, 23)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(82, 23)
        Me.Label102.TabIndex = 38
        Me.Label102.Text = "Full house"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.White
        Me.Label98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label98.Location = New System.Drawing.Point(40, 448)
        Me.Label98.MaximumSize = New System.Drawing.Size(82, 23)
        Me.Label98.MinimumSize = New System.Drawing.Size(82, 23)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(82, 23)
        Me.Label98.TabIndex = 36
        Me.Label98.Text = "4 of kind"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.White
        Me.Label99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label99.Location = New System.Drawing.Point(40, 304)
        Me.Label99.MaximumSize = New System.Drawing.Size(82, 23)
        Me.Label99.MinimumSize = New System.Drawing.Size(82, 23)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(82, 23)
        Me.Label99.TabIndex = 35
        Me.Label99.Text = "Six"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl1_house
        '
        Me.lbl1_house.AutoSize = True
        Me.lbl1_house.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl1_house.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_house.Location = New System.Drawing.Point(160, 472)
        Me.lbl1_house.MaximumSize = New System.Drawing.Size(35, 23)
        Me.lbl1_house.MinimumSize = New System.Drawing.Size(35, 23)
        Me.lbl1_house.Name = "lbl1_house"
        Me.lbl1_house.Size = New System.Drawing.Size(35, 23)
        Me.lbl1_house.TabIndex = 34
        Me.lbl1_house.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.BackColor = System.Drawing.Color.White
        Me.Label95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label95.Location = New System.Drawing.Point(40, 424)
        Me.Label95.MaximumSize = New System.Drawing.Size(82, 23)
        Me.Label95.MinimumSize = New System.Drawing.Size(82, 23)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(82, 23)
        Me.Label95.TabIndex = 33
        Me.Label95.Text = "3 of kind"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.Color.White
        Me.Label96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label96.Location = New System.Drawing.Point(40, 280)
        Me.Label96.MaximumSize = New System.Drawing.Size(82, 23)
        Me.Label96.MinimumSize = New System.Drawing.Size(82, 23)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(82, 23)
        Me.Label96.TabIndex = 32
        Me.Label96.Text = "Five"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.White
        Me.Label91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label91.Location = New System.Drawing.Point(120, 472)
        Me.Label91.MaximumSize = New System.Drawing.Size(40, 23)
        Me.Label91.MinimumSize = New System.Drawing.Size(40, 23)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(40, 23)
        Me.Label91.TabIndex = 31
        Me.Label91.Text = "25"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.White
        Me.Label92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label92.Location = New System.Drawing.Point(40, 400)
        Me.Label92.MaximumSize = New System.Drawing.Size(82, 23)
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
        Me.txtName1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtName6
        '
        Me.txtName6.BackColor = System.Drawing.Color.White
        Me.txtName6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub

End Class

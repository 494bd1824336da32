Partial Class Yatky_12DiceForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Yatky_12DiceForm))
        Me.imgDice6.Enabled = False
        Me.imgDice6.Image = Global.ValvoRo.My.Resources.Resources.Dice0
        Me.imgDice6.Location = New System.Drawing.Point(568, 55)
        Me.imgDice6.Name = "imgDice6"
        Me.imgDice6.Size = New System.Drawing.Size(71, 70)
        Me.imgDice6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgDice6.TabIndex = 24
        Me.imgDice6.TabStop = False
        '
        'imgDice5Red
        '
        Me.imgDice5Red.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgDice5Red.Enabled = False
        Me.imgDice5Red.Image = Global.ValvoRo.My.Resources.Resources.Dice0red
        Me.imgDice5Red.Location = New System.Drawing.Point(464, 151)
        Me.imgDice5Red.MaximumSize = New System.Drawing.Size(71, 70)
        Me.imgDice5Red.MinimumSize = New System.Drawing.Size(71, 70)
        Me.imgDice5Red.Name = "imgDice5Red"
        Me.imgDice5Red.Size = New System.Drawing.Size(71, 70)
        Me.imgDice5Red.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgDice5Red.TabIndex = 23
        Me.imgDice5Red.TabStop = False
        '
        'imgDice4Red
        '
        Me.imgDice4Red.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgDice4Red.Enabled = False
        Me.imgDice4Red.Image = Global.ValvoRo.My.Resources.Resources.Dice0red
        Me.imgDice4Red.Location = New System.Drawing.Point(360, 151)
        Me.imgDice4Red.MaximumSize = New System.Drawing.Size(71, 70)
        Me.imgDice4Red.MinimumSize = New System.Drawing.Size(71, 70)
        Me.imgDice4Red.Name = "imgDice4Red"
        Me.imgDice4Red.Size = New System.Drawing.Size(71, 70)
        Me.imgDice4Red.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgDice4Red.TabIndex = 22
        Me.imgDice4Red.TabStop = False
        '
        'imgDice3Red
        '
        Me.imgDice3Red.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgDice3Red.Enabled = False
        Me.imgDice3Red.Image = Global.ValvoRo.My.Resources.Resources.Dice0red
        Me.imgDice3Red.Location = New System.Drawing.Point(256, 151)
        Me.imgDice3Red.MaximumSize = New System.Drawing.Size(71, 70)
        Me.imgDice3Red.MinimumSize = New System.Drawing.Size(71, 70)
        Me.imgDice3Red.Name = "imgDice3Red"
        Me.imgDice3Red.Size = New System.Drawing.Size(71, 70)
        Me.imgDice3Red.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgDice3Red.TabIndex = 21
        Me.imgDice3Red.TabStop = False
        '
        'imgDice2Red
        '
        Me.imgDice2Red.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgDice2Red.Enabled = False
        Me.imgDice2Red.Image = Global.ValvoRo.My.Resources.Resources.Dice0red
        Me.imgDice2Red.Location = New System.Drawing.Point(152, 151)
        Me.imgDice2Red.MaximumSize = New System.Drawing.Size(71, 70)
        Me.imgDice2Red.MinimumSize = New System.Drawing.Size(71, 70)
        Me.imgDice2Red.Name = "imgDice2Red"
        Me.imgDice2Red.Size = New System.Drawing.Size(71, 70)
        Me.imgDice2Red.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgDice2Red.TabIndex = 20
        Me.imgDice2Red.TabStop = False
        '
        'imgDice1Red
        '
        Me.imgDice1Red.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgDice1Red.Enabled = False
        Me.imgDice1Red.Image = Global.ValvoRo.My.Resources.Resources.Dice0red
        Me.imgDice1Red.Location = New System.Drawing.Point(48, 151)
        Me.imgDice1Red.MaximumSize = New System.Drawing.Size(71, 70)
        Me.imgDice1Red.MinimumSize = New System.Drawing.Size(71, 70)
        Me.imgDice1Red.Name = "imgDice1Red"
        Me.imgDice1Red.Size = New System.Drawing.Size(71, 70)
        Me.imgDice1Red.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgDice1Red.TabIndex = 19
        Me.imgDice1Red.TabStop = False
        '
        'pbYatky
        '
        Me.pbYatky.BackgroundImage = Global.ValvoRo.My.Resources.Resources.Yatky
        Me.pbYatky.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbYatky.Location = New System.Drawing.Point(224, 0)
        Me.pbYatky.Name = "pbYatky"
        Me.pbYatky.Size = New System.Drawing.Size(240, 55)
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
        'lblPlayersTurn
        '
        Me.lblPlayersTurn.AutoSize = True
        Me.lblPlayersTurn.BackColor = System.Drawing.Color.White
        Me.lblPlayersTurn.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPlayersTurn.Location = New System.Drawing.Point(8, 256)
        Me.lblPlayersTurn.MaximumSize = New System.Drawing.Size(330, 26)
        Me.lblPlayersTurn.MinimumSize = New System.Drawing.Size(330, 26)
        Me.lblPlayersTurn.Name = "lblPlayersTurn"
        Me.lblPlayersTurn.Size = New System.Drawing.Size(330, 26)
        Me.lblPlayersTurn.TabIndex = 16
        Me.lblPlayersTurn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGuide
        '
        Me.lblGuide.AutoSize = True
        Me.lblGuide.BackColor = System.Drawing.Color.OliveDrab
        Me.lblGuide.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblGuide.Location = New System.Drawing.Point(168, 224)
        Me.lblGuide.MaximumSize = New System.Drawing.Size(350, 26)
        Me.lblGuide.MinimumSize = New System.Drawing.Size(350, 26)
        Me.lblGuide.Name = "lblGuide"
        Me.lblGuide.Size = New System.Drawing.Size(350, 26)
        Me.lblGuide.TabIndex = 15
        Me.lblGuide.Text = "Click check box above to keep dice:"
        Me.lblGuide.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkKeep5
        '
        Me.chkKeep5.AutoSize = True
        Me.chkKeep5.Enabled = False
        Me.chkKeep5.Location = New System.Drawing.Point(493, 128)
        Me.chkKeep5.MaximumSize = New System.Drawing.Size(21, 20)
        Me.chkKeep5.MinimumSize = New System.Drawing.Size(21, 20)
        Me.chkKeep5.Name = "chkKeep5"
        Me.chkKeep5.Size = New System.Drawing.Size(21, 20)
        Me.chkKeep5.TabIndex = 14
        Me.chkKeep5.UseVisualStyleBackColor = True
        '
        'chkKeep4
        '
        Me.chkKeep4.AutoSize = True
        Me.chkKeep4.Enabled = False
        Me.chkKeep4.Location = New System.Drawing.Point(389, 128)
        Me.chkKeep4.MaximumSize = New System.Drawing.Size(21, 20)
        Me.chkKeep4.MinimumSize = New System.Drawing.Size(21, 20)
        Me.chkKeep4.Name = "chkKeep4"
        Me.chkKeep4.Size = New System.Drawing.Size(21, 20)
        Me.chkKeep4.TabIndex = 13
        Me.chkKeep4.UseVisualStyleBackColor = True
        '
        'chkKeep3
        '
        Me.chkKeep3.AutoSize = True
        Me.chkKeep3.Enabled = False
        Me.chkKeep3.Location = New System.Drawing.Point(283, 128)
        Me.chkKeep3.MaximumSize = New System.Drawing.Size(21, 20)
        Me.chkKeep3.MinimumSize = New System.Drawing.Size(21, 20)
        Me.chkKeep3.Name = "chkKeep3"
        Me.chkKeep3.Size = New System.Drawing.Size(21, 20)
        Me.chkKeep3.TabIndex = 12
        Me.chkKeep3.UseVisualStyleBackColor = True
        '
        'chkKeep2
        '
        Me.chkKeep2.AutoSize = True
        Me.chkKeep2.Enabled = False
        Me.chkKeep2.Location = New System.Drawing.Point(179, 128)
        Me.chkKeep2.MaximumSize = New System.Drawing.Size(21, 20)
        Me.chkKeep2.MinimumSize = New System.Drawing.Size(21, 20)
        Me.chkKeep2.Name = "chkKeep2"
        Me.chkKeep2.Size = New System.Drawing.Size(21, 20)
        Me.chkKeep2.TabIndex = 11
        Me.chkKeep2.UseVisualStyleBackColor = True
        '
        'chkKeep1
        '
        Me.chkKeep1.AutoSize = True
        Me.chkKeep1.Enabled = False
        Me.chkKeep1.Location = New System.Drawing.Point(75, 128)
        Me.chkKeep1.MaximumSize = New System.Drawing.Size(21, 20)
        Me.chkKeep1.MinimumSize = New System.Drawing.Size(21, 20)
        Me.chkKeep1.Name = "chkKeep1"
        Me.chkKeep1.Size = New System.Drawing.Size(21, 20)
        Me.chkKeep1.TabIndex = 10
        Me.chkKeep1.UseVisualStyleBackColor = True
        '
        'imgDice5
        '
        Me.imgDice5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgDice5.Enabled = False
        Me.imgDice5.Image = Global.ValvoRo.My.Resources.Resources.Dice0
        Me.imgDice5.Location = New System.Drawing.Point(464, 55)
        Me.imgDice5.Name = "imgDice5"
        Me.imgDice5.Size = New System.Drawing.Size(71, 70)
        Me.imgDice5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgDice5.TabIndex = 9
        Me.imgDice5.TabStop = False
        '
        'imgDice4
        '
        Me.imgDice4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgDice4.Enabled = False
        Me.imgDice4.Image = Global.ValvoRo.My.Resources.Resources.Dice0
        Me.imgDice4.Location = New System.Drawing.Point(360, 55)
        Me.imgDice4.Name = "imgDice4"
        Me.imgDice4.Size = New System.Drawing.Size(71, 70)
        Me.imgDice4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgDice4.TabIndex = 8
        Me.imgDice4.TabStop = False
        '
        'imgDice3
        '
        Me.imgDice3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgDice3.Enabled = False
        Me.imgDice3.Image = Global.ValvoRo.My.Resources.Resources.Dice0
        Me.imgDice3.Location = New System.Drawing.Point(256, 55)
        Me.imgDice3.Name = "imgDice3"
        Me.imgDice3.Size = New System.Drawing.Size(71, 70)
        Me.imgDice3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgDice3.TabIndex = 7
        Me.imgDice3.TabStop = False
        '
        'imgDice2
        '
        Me.imgDice2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgDice2.Enabled = False
        Me.imgDice2.Image = Global.ValvoRo.My.Resources.Resources.Dice0
        Me.imgDice2.Location = New System.Drawing.Point(152, 55)
        Me.imgDice2.Name = "imgDice2"
        Me.imgDice2.Size = New System.Drawing.Size(71, 70)
        Me.imgDice2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgDice2.TabIndex = 6
        Me.imgDice2.TabStop = False
        '
        'imgDice1
        '
        Me.imgDice1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgDice1.Enabled = False
        Me.imgDice1.Image = Global.ValvoRo.My.Resources.Resources.Dice0
        Me.imgDice1.Location = New System.Drawing.Point(48, 55)
        Me.imgDice1.MaximumSize = New System.Drawing.Size(71, 70)
        Me.imgDice1.MinimumSize = New System.Drawing.Size(71, 70)
        Me.imgDice1.Name = "imgDice1"
        Me.imgDice1.Size = New System.Drawing.Size(71, 70)
        Me.imgDice1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgDice1.TabIndex = 5
        Me.imgDice1.TabStop = False
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(176, 23)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(330, 33)
        Me.Label71.TabIndex = 4
        Me.Label71.Text = "YATKY - 12 DICE GAME"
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
        'Yatky_12DiceForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1072, 675)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DG2Help.SetHelpKeyword(Me, "F1")
        Me.DG2Help.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TableOfContents)
        Me.DG2Help.SetHelpString(Me, "CasinoDG.chm")
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Yatky_12DiceForm"
        Me.DG2Help.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Yatky - 12 Dice Game"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.imgDice6Red, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDice6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDice5Red, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDice4Red, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDice3Red, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDice2Red, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDice1Red, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbYatky, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDice5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDice4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDice3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDice2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDice1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

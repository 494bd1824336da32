Partial Class Yatky_6DiceForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.GameMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewGameMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ResetMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlayersMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.OneMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.TwoMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThreeMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.FourMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.FiveMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.SixMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.SoundMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.OffMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.CashMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThousandMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.HundredMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContentsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeparatorToolStripMenuItem = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label232 = New System.Windows.Forms.Label()
        Me.Label231 = New System.Windows.Forms.Label()
        Me.Label203 = New System.Windows.Forms.Label()
        Me.lbl6_total = New System.Windows.Forms.Label()
        Me.lbl6_score2 = New System.Windows.Forms.Label()
        Me.lbl5_total = New System.Windows.Forms.Label()
        Me.lbl5_score2 = New System.Windows.Forms.Label()
        Me.lbl4_total = New System.Windows.Forms.Label()
        Me.lbl4_score2 = New System.Windows.Forms.Label()
        Me.lbl3_total = New System.Windows.Forms.Label()
        Me.lbl3_score2 = New System.Windows.Forms.Label()
        Me.lbl2_total = New System.Windows.Forms.Label()
        Me.lbl2_score2 = New System.Windows.Forms.Label()
        Me.lbl1_total = New System.Windows.Forms.Label()
        Me.lbl1_score2 = New System.Windows.Forms.Label()
        Me.lbl6_bonus = New System.Windows.Forms.Label()
        Me.lbl1_bonus = New System.Windows.Forms.Label()
        Me.lbl1_score1 = New System.Windows.Forms.Label()
        Me.lbl6_6 = New System.Windows.Forms.Label()
        Me.lbl5_6 = New System.Windows.Forms.Label()
        Me.lbl4_6 = New System.Windows.Forms.Label()
        Me.lbl3_6 = New System.Windows.Forms.Label()
        Me.lbl2_6 = New System.Windows.Forms.Label()
        Me.lbl1_6 = New System.Windows.Forms.Label()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.lbl6_5 = New System.Windows.Forms.Label()
        Me.lbl6_score1 = New System.Windows.Forms.Label()
        Me.lbl5_bonus = New System.Windows.Forms.Label()
        Me.lbl5_score1 = New System.Windows.Forms.Label()
        Me.lbl4_bonus = New System.Windows.Forms.Label()
        Me.lbl4_score1 = New System.Windows.Forms.Label()
        Me.lbl3_bonus = New System.Windows.Forms.Label()
        Me.lbl3_score1 = New System.Windows.Forms.Label()
        Me.lbl2_bonus = New System.Windows.Forms.Label()
        Me.lbl2_score1 = New System.Windows.Forms.Label()
        Me.lbl5_5 = New System.Windows.Forms.Label()
        Me.lbl4_5 = New System.Windows.Forms.Label()
        Me.lbl3_5 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.lblP1 = New System.Windows.Forms.Label()
        Me.lbl2_5 = New System.Windows.Forms.Label()
        Me.lbl1_5 = New System.Windows.Forms.Label()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.lbl6_4 = New System.Windows.Forms.Label()
        Me.lbl5_4 = New System.Windows.Forms.Label()
        Me.lbl4_4 = New System.Windows.Forms.Label()
        Me.lbl3_4 = New System.Windows.Forms.Label()
        Me.lbl2_4 = New System.Windows.Forms.Label()
        Me.lbl1_4 = New System.Windows.Forms.Label()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.lbl6_3 = New System.Windows.Forms.Label()
        Me.lbl5_3 = New System.Windows.Forms.Label()
        Me.lbl4_3 = New System.Windows.Forms.Label()
        Me.lbl3_3 = New System.Windows.Forms.Label()
        Me.lbl2_3 = New System.Windows.Forms.Label()
        Me.lbl1_3 = New System.Windows.Forms.Label()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.lbl6_2 = New System.Windows.Forms.Label()
        Me.lbl5_2 = New System.Windows.Forms.Label()
        Me.lbl4_2 = New System.Windows.Forms.Label()
        Me.lbl3_2 = New System.Windows.Forms.Label()
        Me.lbl2_2 = New System.Windows.Forms.Label()
        Me.lbl1_2 = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.lbl6_1 = New System.Windows.Forms.Label()
        Me.lbl5_1 = New System.Windows.Forms.Label()
        Me.lbl4_1 = New System.Windows.Forms.Label()
        Me.lbl3_1 = New System.Windows.Forms.Label()
        Me.lbl2_1 = New System.Windows.Forms.Label()
        Me.lbl1_1 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.lbl6_yatky = New System.Windows.Forms.Label()
        Me.lbl5_chance = New System.Windows.Forms.Label()
        Me.lbl4_chance = New System.Windows.Forms.Label()
        Me.lbl3_chance = New System.Windows.Forms.Label()
        Me.lbl2_chance = New System.Windows.Forms.Label()
        Me.lbl1_chance = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.lbl6_straight = New System.Windows.Forms.Label()
        Me.lbl5_straight = New System.Windows.Forms.Label()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Label204 = New System.Windows.Forms.Label()
        Me.Label227 = New System.Windows.Forms.Label()
        Me.Label228 = New System.Windows.Forms.Label()
        Me.Label229 = New System.Windows.Forms.Label()
        Me.Label230 = New System.Windows.Forms.Label()
        Me.lbl5_yatky = New System.Windows.Forms.Label()
        Me.lbl4_yatky = New System.Windows.Forms.Label()
        Me.lbl3_yatky = New System.Windows.Forms.Label()
        Me.lbl2_yatky = New System.Windows.Forms.Label()
        Me.lbl1_yatky = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.lbl6_chance = New System.Windows.Forms.Label()
        Me.lbl4_straight = New System.Windows.Forms.Label()
        Me.lbl3_straight = New System.Windows.Forms.Label()
        Me.lbl2_straight = New System.Windows.Forms.Label()
        Me.lbl1_straight = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.lbl6_sstraight = New System.Windows.Forms.Label()
        Me.lbl5_sstraight = New System.Windows.Forms.Label()
        Me.lbl4_sstraight = New System.Windows.Forms.Label()
        Me.lbl3_sstraight = New System.Windows.Forms.Label()
        Me.lbl2_sstraight = New System.Windows.Forms.Label()
        Me.lbl1_sstraight = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.lbl6_4kind = New System.Windows.Forms.Label()
        Me.lbl5_4kind = New System.Windows.Forms.Label()
        Me.lbl4_4kind = New System.Windows.Forms.Label()
        Me.lbl3_4kind = New System.Windows.Forms.Label()
        Me.lbl2_4kind = New System.Windows.Forms.Label()
        Me.lbl1_4kind = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.lbl6_3kind = New System.Windows.Forms.Label()
        Me.lbl5_3kind = New System.Windows.Forms.Label()
        Me.lbl4_3kind = New System.Windows.Forms.Label()
        Me.lbl3_3kind = New System.Windows.Forms.Label()
        Me.lbl2_3kind = New System.Windows.Forms.Label()
        Me.lbl1_3kind = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.lbl6_2pairs = New System.Windows.Forms.Label()
        Me.lbl5_2pairs = New System.Windows.Forms.Label()
        Me.lbl4_2pairs = New System.Windows.Forms.Label()
        Me.lbl3_2pairs = New System.Windows.Forms.Label()
        Me.lbl2_2pairs = New System.Windows.Forms.Label()
        Me.lbl1_2pairs = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.lbl6_1pair = New System.Windows.Forms.Label()
        Me.lbl5_1pair = New System.Windows.Forms.Label()
        Me.lbl4_1pair = New System.Windows.Forms.Label()
        Me.lbl3_1pair = New System.Windows.Forms.Label()
        Me.lbl2_1pair = New System.Windows.Forms.Label()
        Me.lbl1_1pair = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.lbl6_house = New System.Windows.Forms.Label()
        Me.lbl5_house = New System.Windows.Forms.Label()
        Me.lbl4_house = New System.Windows.Forms.Label()
        Me.lbl3_house = New System.Windows.Forms.Label()
        Me.lbl2_house = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btn6 = New System.Windows.Forms.Button()
        Me.btn5 = New System.Windows.Forms.Button()
        Me.btn4 = New System.Windows.Forms.Button()
        Me.btn3 = New System.Windows.Forms.Button()
        Me.btn2 = New System.Windows.Forms.Button()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.lbl1_house = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.txtName1 = New System.Windows.Forms.TextBox()
        Me.txtName6 = New System.Windows.Forms.TextBox()
        Me.txtName5 = New System.Windows.Forms.TextBox()
        Me.txtName4 = New System.Windows.Forms.TextBox()
        Me.txtName2 = New System.Windows.Forms.TextBox()
        Me.txtName3 = New System.Windows.Forms.TextBox()
        Me.lblP6 = New System.Windows.Forms.Label()
        Me.lblP2 = New System.Windows.Forms.Label()
        Me.lblP5 = New System.Windows.Forms.Label()
        Me.lblP3 = New System.Windows.Forms.Label()
        Me.lblP4 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblCash6 = New System.Windows.Forms.Label()
        Me.lblCash5 = New System.Windows.Forms.Label()
        Me.lblCash4 = New System.Windows.Forms.Label()
        Me.lblCash3 = New System.Windows.Forms.Label()
        Me.lblCash2 = New System.Windows.Forms.Label()
        Me.lblCash1 = New System.Windows.Forms.Label()
        Me.lblW6 = New System.Windows.Forms.Label()
        Me.lblW5 = New System.Windows.Forms.Label()
        Me.lblW4 = New System.Windows.Forms.Label()
        Me.lblW3 = New System.Windows.Forms.Label()
        Me.lblW2 = New System.Windows.Forms.Label()
        Me.lblW1 = New System.Windows.Forms.Label()
        Me.lblRank6 = New System.Windows.Forms.Label()
        Me.lblRank5 = New System.Windows.Forms.Label()
        Me.lblRank4 = New System.Windows.Forms.Label()
        Me.lblRank3 = New System.Windows.Forms.Label()
        Me.lblRank2 = New System.Windows.Forms.Label()
        Me.lblRank1 = New System.Windows.Forms.Label()
        Me.lblScore6 = New System.Windows.Forms.Label()
        Me.lblScore5 = New System.Windows.Forms.Label()
        Me.lblScore4 = New System.Windows.Forms.Label()
        Me.lblScore3 = New System.Windows.Forms.Label()
        Me.lblScore2 = New System.Windows.Forms.Label()
        Me.lblScore1 = New System.Windows.Forms.Label()
        Me.lblPlayer6 = New System.Windows.Forms.Label()
        Me.lblPlayer5 = New System.Windows.Forms.Label()
        Me.lblPlayer4 = New System.Windows.Forms.Label()
        Me.lblPlayer3 = New System.Windows.Forms.Label()
        Me.lblPlayer2 = New System.Windows.Forms.Label()
        Me.lblPlayer1 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblGame = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.chkKeep6 = New System.Windows.Forms.CheckBox()
        Me.imgDice6 = New System.Windows.Forms.PictureBox()
        Me.pbYatky = New System.Windows.Forms.PictureBox()
        Me.lblWinner = New System.Windows.Forms.Label()
        Me.lblPlayersTurn = New System.Windows.Forms.Label()
        Me.lblGuide = New System.Windows.Forms.Label()
        Me.chkKeep5 = New System.Windows.Forms.CheckBox()
        Me.chkKeep4 = New System.Windows.Forms.CheckBox()
        Me.chkKeep3 = New System.Windows.Forms.CheckBox()
        Me.chkKeep2 = New System.Windows.Forms.CheckBox()
        Me.chkKeep1 = New System.Windows.Forms.CheckBox()
        Me.imgDice5 = New System.Windows.Forms.PictureBox()
        Me.imgDice4 = New System.Windows.Forms.PictureBox()
        Me.imgDice3 = New System.Windows.Forms.PictureBox()
        Me.imgDice2 = New System.Windows.Forms.PictureBox()
        Me.imgDice1 = New System.Windows.Forms.PictureBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.btnKeep = New System.Windows.Forms.Button()
        Me.btnRoll = New System.Windows.Forms.Button()
        Me.DG2Help = New System.Windows.Forms.HelpProvider()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.imgDice6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbYatky, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgDice5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgDice4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgDice3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgDice2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgDice1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GameMenu, Me.PlayersMenu, Me.SoundMenu, Me.CashMenu, Me.HelpMenu})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1072, 29)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'GameMenu
        '
        Me.GameMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewGameMenu, Me.ToolStripSeparator1, Me.ResetMenu, Me.SaveMenu, Me.ToolStripSeparator2, Me.ExitMenu})
        Me.GameMenu.Name = "GameMenu"
        Me.GameMenu.Size = New System.Drawing.Size(65, 25)
        Me.GameMenu.Text = "Game"
        '
        'NewGameMenu
        '
        Me.NewGameMenu.Name = "NewGameMenu"
        Me.NewGameMenu.Size = New System.Drawing.Size(159, 26)
        Me.NewGameMenu.Text = "New game"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(156, 6)
        '
        'ResetMenu
        '
        Me.ResetMenu.Name = "ResetMenu"
        Me.ResetMenu.Size = New System.Drawing.Size(159, 26)
        Me.ResetMenu.Text = "Reset"
        '
        'SaveMenu
        '
        Me.SaveMenu.Name = "SaveMenu"
        Me.SaveMenu.Size = New System.Drawing.Size(159, 26)
        Me.SaveMenu.Text = "Save"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(156, 6)
        '
        'ExitMenu
        '
        Me.ExitMenu.Name = "ExitMenu"
        Me.ExitMenu.Size = New System.Drawing.Size(159, 26)
        Me.ExitMenu.Text = "Exit"
        '
        'PlayersMenu
        '
        Me.PlayersMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OneMenu, Me.TwoMenu, Me.ThreeMenu, Me.FourMenu, Me.FiveMenu, Me.SixMenu})
        Me.PlayersMenu.Name = "PlayersMenu"
        Me.PlayersMenu.Size = New System.Drawing.Size(75, 25)
        Me.PlayersMenu.Text = "Players"
        '
        'OneMenu
        '
        Me.OneMenu.Name = "OneMenu"
        Me.OneMenu.Size = New System.Drawing.Size(123, 26)
        Me.OneMenu.Text = "One"
        '
        'TwoMenu
        '
        Me.TwoMenu.Name = "TwoMenu"
        Me.TwoMenu.Size = New System.Drawing.Size(123, 26)
        Me.TwoMenu.Text = "Two"
        '
        'ThreeMenu
        '
        Me.ThreeMenu.Name = "ThreeMenu"
        Me.ThreeMenu.Size = New System.Drawing.Size(123, 26)
        Me.ThreeMenu.Text = "Three"
        '
        'FourMenu
        '
        Me.FourMenu.Name = "FourMenu"
        Me.FourMenu.Size = New System.Drawing.Size(123, 26)
        Me.FourMenu.Text = "Four"
        '
        'FiveMenu
        '
        Me.FiveMenu.Name = "FiveMenu"
        Me.FiveMenu.Size = New System.Drawing.Size(123, 26)
        Me.FiveMenu.Text = "Five"
        '
        'SixMenu
        '
        Me.SixMenu.Checked = True
        Me.SixMenu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SixMenu.Name = "SixMenu"
        Me.SixMenu.Size = New System.Drawing.Size(123, 26)
        Me.SixMenu.Text = "Six"
        '
        'SoundMenu
        '
        Me.SoundMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OnMenu, Me.OffMenu})
        Me.SoundMenu.Name = "SoundMenu"
        Me.SoundMenu.Size = New System.Drawing.Size(67, 25)
        Me.SoundMenu.Text = "Sound"
        '
        'OnMenu
        '
        Me.OnMenu.Checked = True
        Me.OnMenu.CheckOnClick = True
        Me.OnMenu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OnMenu.Name = "OnMenu"
        Me.OnMenu.Size = New System.Drawing.Size(102, 26)
        Me.OnMenu.Text = "On"
        '
        'OffMenu
        '
        Me.OffMenu.CheckOnClick = True
        Me.OffMenu.Name = "OffMenu"
        Me.OffMenu.Size = New System.Drawing.Size(102, 26)
        Me.OffMenu.Text = "Off"
        '
        'CashMenu
        '
        Me.CashMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ThousandMenu, Me.HundredMenu})
        Me.CashMenu.Name = "CashMenu"
        Me.CashMenu.Size = New System.Drawing.Size(58, 25)
        Me.CashMenu.Text = "Cash"
        '
        'ThousandMenu
        '
        Me.ThousandMenu.Checked = True
        Me.ThousandMenu.CheckOnClick = True
        Me.ThousandMenu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ThousandMenu.Name = "ThousandMenu"
        Me.ThousandMenu.Size = New System.Drawing.Size(152, 26)
        Me.ThousandMenu.Text = "Thousand"
        '
        'HundredMenu
        '
        Me.HundredMenu.CheckOnClick = True
        Me.HundredMenu.Name = "HundredMenu"
        Me.HundredMenu.Size = New System.Drawing.Size(152, 26)
        Me.HundredMenu.Text = "Hundred"
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsMenu, Me.SeparatorToolStripMenuItem, Me.AboutMenu})
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Size = New System.Drawing.Size(55, 25)
        Me.HelpMenu.Text = "Help"
        '
        'ContentsMenu
        '
        Me.ContentsMenu.Name = "ContentsMenu"
        Me.ContentsMenu.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.ContentsMenu.Size = New System.Drawing.Size(174, 26)
        Me.ContentsMenu.Text = "Contents"
        '
        'SeparatorToolStripMenuItem
        '
        Me.SeparatorToolStripMenuItem.Name = "SeparatorToolStripMenuItem"
        Me.SeparatorToolStripMenuItem.Size = New System.Drawing.Size(171, 6)
        '
        'AboutMenu
        '
        Me.AboutMenu.Name = "AboutMenu"
        Me.AboutMenu.Size = New System.Drawing.Size(174, 26)
        Me.AboutMenu.Text = "About"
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
        'DataGridView1
        '
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
    End Sub

End Class

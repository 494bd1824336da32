Partial Class Yatky_5DiceForm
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
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblGame = New System.Windows.Forms.Label()
        Me.lblPlayersTurn = New System.Windows.Forms.Label()
        Me.lblGuide = New System.Windows.Forms.Label()
        Me.chkKeep5 = New System.Windows.Forms.CheckBox()
        Me.chkKeep4 = New System.Windows.Forms.CheckBox()
        Me.chkKeep3 = New System.Windows.Forms.CheckBox()
        Me.chkKeep2 = New System.Windows.Forms.CheckBox()
        Me.chkKeep1 = New System.Windows.Forms.CheckBox()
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
        Me.Label71 = New System.Windows.Forms.Label()
        Me.btnKeep = New System.Windows.Forms.Button()
        Me.btnRoll = New System.Windows.Forms.Button()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.pbYatky = New System.Windows.Forms.PictureBox()
        Me.lblWinner = New System.Windows.Forms.Label()
        Me.imgDice5 = New System.Windows.Forms.PictureBox()
        Me.imgDice4 = New System.Windows.Forms.PictureBox()
        Me.imgDice3 = New System.Windows.Forms.PictureBox()
        Me.imgDice2 = New System.Windows.Forms.PictureBox()
        Me.imgDice1 = New System.Windows.Forms.PictureBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Label232 = New System.Windows.Forms.Label()
        Me.Label204 = New System.Windows.Forms.Label()
        Me.Label227 = New System.Windows.Forms.Label()
        Me.Label228 = New System.Windows.Forms.Label()
        Me.Label229 = New System.Windows.Forms.Label()
        Me.Label230 = New System.Windows.Forms.Label()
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
        Me.lbl6_score1 = New System.Windows.Forms.Label()
        Me.lbl5_bonus = New System.Windows.Forms.Label()
        Me.lbl5_score1 = New System.Windows.Forms.Label()
        Me.lbl4_bonus = New System.Windows.Forms.Label()
        Me.lbl4_score1 = New System.Windows.Forms.Label()
        Me.lbl3_bonus = New System.Windows.Forms.Label()
        Me.lbl3_score1 = New System.Windows.Forms.Label()
        Me.lbl2_bonus = New System.Windows.Forms.Label()
        Me.lbl2_score1 = New System.Windows.Forms.Label()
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
        Me.lbl5_5 = New System.Windows.Forms.Label()
        Me.lbl4_5 = New System.Windows.Forms.Label()
        Me.lbl3_5 = New System.Windows.Forms.Label()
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
        Me.lbl5_yatky = New System.Windows.Forms.Label()
        Me.lbl4_yatky = New System.Windows.Forms.Label()
        Me.lbl3_yatky = New System.Windows.Forms.Label()
        Me.lbl2_yatky = New System.Windows.Forms.Label()
        Me.lbl1_yatky = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.lbl6_chance = New System.Windows.Forms.Label()
        Me.lbl5_chance = New System.Windows.Forms.Label()
        Me.lbl4_chance = New System.Windows.Forms.Label()
        Me.lbl3_chance = New System.Windows.Forms.Label()
        Me.lbl2_chance = New System.Windows.Forms.Label()
        Me.lbl1_chance = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.lbl6_straight = New System.Windows.Forms.Label()
        Me.lbl5_straight = New System.Windows.Forms.Label()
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
        Me.lblP1 = New System.Windows.Forms.Label()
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
        Me.Label10 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.GName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GScore = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.DG2Help = New System.Windows.Forms.HelpProvider()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.pbYatky, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgDice5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgDice4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgDice3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgDice2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgDice1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GameMenu, Me.PlayersMenu, Me.SoundMenu, Me.CashMenu, Me.HelpMenu})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1072, 29)
        Me.MenuStrip1.TabIndex = 1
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
        Me.OneMenu.CheckOnClick = True
        Me.OneMenu.Name = "OneMenu"
        Me.OneMenu.Size = New System.Drawing.Size(123, 26)
        Me.OneMenu.Text = "One"
        '
        'TwoMenu
        '
        Me.TwoMenu.CheckOnClick = True
        Me.TwoMenu.Name = "TwoMenu"
        Me.TwoMenu.Size = New System.Drawing.Size(123, 26)
        Me.TwoMenu.Text = "Two"
        '
        'ThreeMenu
        '
        Me.ThreeMenu.CheckOnClick = True
        Me.ThreeMenu.Name = "ThreeMenu"
        Me.ThreeMenu.Size = New System.Drawing.Size(123, 26)
        Me.ThreeMenu.Text = "Three"
        '
        'FourMenu
        '
        Me.FourMenu.CheckOnClick = True
        Me.FourMenu.Name = "FourMenu"
        Me.FourMenu.Size = New System.Drawing.Size(123, 26)
        Me.FourMenu.Text = "Four"
        '
        'FiveMenu
        '
        Me.FiveMenu.CheckOnClick = True
        Me.FiveMenu.Name = "FiveMenu"
        Me.FiveMenu.Size = New System.Drawing.Size(123, 26)
        Me.FiveMenu.Text = "Five"
        '
        'SixMenu
        '
        Me.SixMenu.Checked = True
        Me.SixMenu.CheckOnClick = True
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
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(16, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(93, 21)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Game No."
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
        Me.lblGame.Text = "0"
        Me.lblGame.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.lblGuide.Location = New System.Drawing.Point(160, 224)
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
        Me.chkKeep5.Location = New System.Drawing.Point(587, 144)
        Me.chkKeep5.MaximumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep5.MinimumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep5.Name = "chkKeep5"
        Me.chkKeep5.Size = New System.Drawing.Size(20, 20)
        Me.chkKeep5.TabIndex = 14
        Me.chkKeep5.UseVisualStyleBackColor = True
        '
        'chkKeep4
        '
        Me.chkKeep4.AutoSize = True
        Me.chkKeep4.Enabled = False
        Me.chkKeep4.Location = New System.Drawing.Point(459, 144)
        Me.chkKeep4.MaximumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep4.MinimumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep4.Name = "chkKeep4"
        Me.chkKeep4.Size = New System.Drawing.Size(20, 20)
        Me.chkKeep4.TabIndex = 13
        Me.chkKeep4.UseVisualStyleBackColor = True
        '
        'chkKeep3
        '
        Me.chkKeep3.AutoSize = True
        Me.chkKeep3.Enabled = False
        Me.chkKeep3.Location = New System.Drawing.Point(331, 144)
        Me.chkKeep3.MaximumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep3.MinimumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep3.Name = "chkKeep3"
        Me.chkKeep3.Size = New System.Drawing.Size(20, 20)
        Me.chkKeep3.TabIndex = 12
        Me.chkKeep3.UseVisualStyleBackColor = True
        '
        'chkKeep2
        '
        Me.chkKeep2.AutoSize = True
        Me.chkKeep2.Enabled = False
        Me.chkKeep2.Location = New System.Drawing.Point(203, 144)
        Me.chkKeep2.MaximumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep2.Name = "chkKeep2"
        Me.chkKeep2.Size = New System.Drawing.Size(20, 20)
        Me.chkKeep2.TabIndex = 11
        Me.chkKeep2.UseVisualStyleBackColor = True
        '
        'chkKeep1
        '
        Me.chkKeep1.AutoSize = True
        Me.chkKeep1.Enabled = False
        Me.chkKeep1.Location = New System.Drawing.Point(75, 144)
        Me.chkKeep1.MaximumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.chkKeep1.Name = "chkKeep1"
        Me.chkKeep1.Size = New System.Drawing.Size(20, 20)
        Me.chkKeep1.TabIndex = 10
        Me.chkKeep1.UseVisualStyleBackColor = True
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
        Me.lblCash6.Text = "1000"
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
        Me.lblCash5.Text = "1000"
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
        Me.lblCash4.Text = "1000"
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
        Me.lblCash3.Text = "1000"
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
        Me.lblCash2.Text = "1000"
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
        Me.lblCash1.Text = "1000"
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
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub
End Class

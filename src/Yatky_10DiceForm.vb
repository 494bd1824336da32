' Declares the controls of a Windows Forms window as Friend WithEvents fields: a menu bar with
' game, player-count, sound, cash and help entries, rows of score labels, name, cash, rank and
' player labels, five keep check boxes, die pictures and two buttons. Every field is Friend, so
' code anywhere in the same assembly can read or replace a control. Because every field is also
' WithEvents, handlers declared with a Handles clause follow the field: assigning a new control
' moves them to it, and assigning Nothing detaches them. The names form families numbered 1 to 6
' or 1 to 5, so code can treat them as parallel sets.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Yatky_10DiceForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Hosts the top-level menu items declared below; each item is its own field so that a Handles
    ''' clause can name it directly.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents GameMenu As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Renaming any of these menu fields also means renaming every Handles clause or reference that
    ''' names it, since WithEvents wiring is bound by field name at compile time.
    ''' </summary>
    Friend WithEvents NewGameMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ResetMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitMenu As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' OneMenu through SixMenu give six choices, the same count as each numbered label family
    ''' below, so a count picked here can map to label sets 1 to 6.
    ''' </summary>
    Friend WithEvents PlayersMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OneMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TwoMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThreeMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FourMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FiveMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SixMenu As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' On and Off are two separate items rather than one toggle, so keeping them mutually
    ''' exclusive, for example through their Checked state, is up to whatever handles them.
    ''' </summary>
    Friend WithEvents SoundMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OffMenu As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Thousand and Hundred are likewise two separate items under one parent.
    ''' </summary>
    Friend WithEvents CashMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThousandMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HundredMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContentsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutMenu As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Numbered labels such as Label232 and Label204 carry no index pattern in their names, so they
    ''' cannot be reached by building a name from a number.
    ''' </summary>
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each index from 1 to 6 here has a score2 and a total label, and below a score1 and a bonus
    ''' label, giving four parallel columns that code can select by composing the index into the
    ''' name.
    ''' </summary>
    Friend WithEvents lbl6_total As System.Windows.Forms.Label
    Friend WithEvents lbl6_score2 As System.Windows.Forms.Label
    Friend WithEvents lbl5_total As System.Windows.Forms.Label
    Friend WithEvents lbl5_score2 As System.Windows.Forms.Label
    Friend WithEvents lbl4_total As System.Windows.Forms.Label
    Friend WithEvents lbl4_score2 As System.Windows.Forms.Label
    Friend WithEvents lbl3_total As System.Windows.Forms.Label
    Friend WithEvents lbl3_score2 As System.Windows.Forms.Label
    Friend WithEvents lbl2_total As System.Windows.Forms.Label
    Friend WithEvents lbl2_score2 As System.Windows.Forms.Label
    Friend WithEvents lbl1_total As System.Windows.Forms.Label
    Friend WithEvents lbl1_score2 As System.Windows.Forms.Label
    ''' <summary>
    ''' The score1 and bonus pairs are declared out of index order (lbl3_score1 sits before
    ''' lbl2_bonus); the order of these declarations has no effect on layout or behaviour.
    ''' </summary>
    Friend WithEvents lbl6_bonus As System.Windows.Forms.Label
    Friend WithEvents lbl6_score1 As System.Windows.Forms.Label
    Friend WithEvents lbl5_bonus As System.Windows.Forms.Label
    Friend WithEvents lbl5_score1 As System.Windows.Forms.Label
    Friend WithEvents lbl4_bonus As System.Windows.Forms.Label
    Friend WithEvents lbl4_score1 As System.Windows.Forms.Label
    Friend WithEvents lbl3_score1 As System.Windows.Forms.Label
    Friend WithEvents lbl2_bonus As System.Windows.Forms.Label
    Friend WithEvents lbl3_bonus As System.Windows.Forms.Label
    Friend WithEvents lbl2_score1 As System.Windows.Forms.Label
    Friend WithEvents lbl1_bonus As System.Windows.Forms.Label
    Friend WithEvents lbl1_score1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The lblN_6 labels exist for every index 1 to 6, while the lblN_5 labels below start at index
    ''' 2.
    ''' </summary>
    Friend WithEvents lbl6_6 As System.Windows.Forms.Label
    Friend WithEvents lbl5_6 As System.Windows.Forms.Label
    Friend WithEvents lbl4_6 As System.Windows.Forms.Label
    Friend WithEvents lbl3_6 As System.Windows.Forms.Label
    Friend WithEvents lbl2_6 As System.Windows.Forms.Label
    Friend WithEvents lbl1_6 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents lbl6_5 As System.Windows.Forms.Label
    Friend WithEvents lbl5_5 As System.Windows.Forms.Label
    Friend WithEvents lbl4_5 As System.Windows.Forms.Label
    Friend WithEvents lbl3_5 As System.Windows.Forms.Label
    Friend WithEvents lbl2_5 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' Only index 6 has a name text box among these fields.
    ''' </summary>
    Friend WithEvents txtName6 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' lblCash, lblW, lblRank, lblScore and lblPlayer each run 1 to 6, so one index lines up a
    ''' player's cash, W, rank, score and player label across five families.
    ''' </summary>
    Friend WithEvents lblCash6 As System.Windows.Forms.Label
    Friend WithEvents lblCash5 As System.Windows.Forms.Label
    Friend WithEvents lblCash4 As System.Windows.Forms.Label
    Friend WithEvents lblCash3 As System.Windows.Forms.Label
    Friend WithEvents lblCash2 As System.Windows.Forms.Label
    Friend WithEvents lblCash1 As System.Windows.Forms.Label
    Friend WithEvents lblW6 As System.Windows.Forms.Label
    Friend WithEvents lblW5 As System.Windows.Forms.Label
    Friend WithEvents lblW4 As System.Windows.Forms.Label
    Friend WithEvents lblW3 As System.Windows.Forms.Label
    Friend WithEvents lblW2 As System.Windows.Forms.Label
    Friend WithEvents lblW1 As System.Windows.Forms.Label
    Friend WithEvents lblRank6 As System.Windows.Forms.Label
    Friend WithEvents lblRank5 As System.Windows.Forms.Label
    Friend WithEvents lblRank4 As System.Windows.Forms.Label
    Friend WithEvents lblRank3 As System.Windows.Forms.Label
    Friend WithEvents lblRank2 As System.Windows.Forms.Label
    Friend WithEvents lblRank1 As System.Windows.Forms.Label
    Friend WithEvents lblScore6 As System.Windows.Forms.Label
    Friend WithEvents lblScore5 As System.Windows.Forms.Label
    Friend WithEvents lblScore4 As System.Windows.Forms.Label
    Friend WithEvents lblScore3 As System.Windows.Forms.Label
    Friend WithEvents lblScore2 As System.Windows.Forms.Label
    Friend WithEvents lblScore1 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer6 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer5 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer4 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer3 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer2 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer1 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Holds a single game-wide value, unlike the per-index families above.
    ''' </summary>
    Friend WithEvents lblGame As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These three labels are single status lines shared by all indices, so whatever writes them
    ''' overwrites the previous text instead of keeping one line per index.
    ''' </summary>
    Friend WithEvents lblWinner As System.Windows.Forms.Label
    Friend WithEvents lblPlayersTurn As System.Windows.Forms.Label
    Friend WithEvents lblGuide As System.Windows.Forms.Label
    ''' <summary>
    ''' Five keep check boxes, numbered 1 to 5, match the five red die pictures, so index k of one
    ''' set pairs with index k of the other.
    ''' </summary>
    Friend WithEvents chkKeep5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkKeep4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkKeep3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkKeep2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkKeep1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' imgDice1 has no numbered siblings here, unlike the red set of five.
    ''' </summary>
    Friend WithEvents imgDice1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    ''' <summary>
    ''' Both buttons are WithEvents fields, so their Click handlers attach through Handles clauses
    ''' on these exact names.
    ''' </summary>
    Friend WithEvents btnKeep As System.Windows.Forms.Button
    Friend WithEvents btnRoll As System.Windows.Forms.Button
    ''' <summary>
    ''' Red pictures are numbered 1 to 5 in step with chkKeep1 to chkKeep5.
    ''' </summary>
    Friend WithEvents imgDice5Red As System.Windows.Forms.PictureBox
    Friend WithEvents imgDice4Red As System.Windows.Forms.PictureBox
    Friend WithEvents imgDice3Red As System.Windows.Forms.PictureBox
    Friend WithEvents imgDice2Red As System.Windows.Forms.PictureBox
    Friend WithEvents imgDice1Red As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' These three DataGridViewTextBoxColumn fields are typed as grid columns, not controls; a
    ''' column appears on screen only once it is added to a grid's column collection.
    ''' </summary>
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn

    'PROJECT VARIABLES

    'DICE VARIABLES

    'PLAYER VARIABLES

    'PLAYER SCORE RELATED VARIABLES

    'DICE RELATED VARIABLES

    'DICE MATCHING VARIABLES

    'RANK VARIABLES

    'LINE VARIABLES

    'DICE KEEP VARIABLE

    'DICE ROLL OUTCOME VARIABLES

    'NON-PLAYER VARIABLES

End Class

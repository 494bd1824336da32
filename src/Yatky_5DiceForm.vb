<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Yatky_5DiceForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control field is Friend and WithEvents, so other code in this assembly can reach it,
    ''' and a method in this class can take its events through a Handles clause. Assigning a new
    ''' control to such a field moves those handlers to the new control, and renaming a field breaks
    ''' every Handles clause and reference that names it.
    ''' </summary>
    Friend WithEvents lbl2_3 As System.Windows.Forms.Label
    Friend WithEvents lbl1_3 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents lbl6_2 As System.Windows.Forms.Label
    Friend WithEvents lbl5_2 As System.Windows.Forms.Label
    Friend WithEvents lbl4_2 As System.Windows.Forms.Label
    Friend WithEvents lbl3_2 As System.Windows.Forms.Label
    Friend WithEvents lbl2_2 As System.Windows.Forms.Label
    Friend WithEvents lbl1_2 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    ''' <summary>
    ''' The labels from here through lbl2_score1 come as one set of four per number 1 to 6: _score1,
    ''' _score2, _bonus and _total. Code that builds a label name from a number and a suffix depends
    ''' on all four existing for every number.
    ''' </summary>
    Friend WithEvents lbl1_bonus As System.Windows.Forms.Label
    Friend WithEvents lbl1_score1 As System.Windows.Forms.Label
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
    Friend WithEvents lbl6_bonus As System.Windows.Forms.Label
    Friend WithEvents lbl6_score1 As System.Windows.Forms.Label
    Friend WithEvents lbl5_bonus As System.Windows.Forms.Label
    Friend WithEvents lbl5_score1 As System.Windows.Forms.Label
    Friend WithEvents lbl4_bonus As System.Windows.Forms.Label
    Friend WithEvents lbl4_score1 As System.Windows.Forms.Label
    Friend WithEvents lbl3_bonus As System.Windows.Forms.Label
    Friend WithEvents lbl3_score1 As System.Windows.Forms.Label
    Friend WithEvents lbl2_bonus As System.Windows.Forms.Label
    Friend WithEvents lbl2_score1 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Label231 As System.Windows.Forms.Label
    ''' <summary>
    ''' btnReset is the one Button among these fields, so anything it starts runs from a Click
    ''' handler tied to this field.
    ''' </summary>
    Friend WithEvents btnReset As System.Windows.Forms.Button
    ''' <summary>
    ''' ToolStripSeparator items only draw a dividing line between neighbouring items on a menu or
    ''' strip and carry no text.
    ''' </summary>
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CashMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThousandMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HundredMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContentsMenu As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Despite its name, this field is a ToolStripSeparator rather than a ToolStripMenuItem.
    ''' </summary>
    Friend WithEvents SeparatorToolStripMenuItem As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutMenu As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The grid and its three text columns are declared as separate fields, and a column shows in a
    ''' grid only once it is in that grid's Columns collection.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents pbYatky As System.Windows.Forms.PictureBox
    Friend WithEvents txtName1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' lblP1 and txtName1 are a label and a text box declared next to each other, so a name typed
    ''' by the user is read from txtName1.Text.
    ''' </summary>
    Friend WithEvents lblP1 As System.Windows.Forms.Label
    ''' <summary>
    ''' A HelpProvider shows help only for controls that have been given help text or a topic.
    ''' Pressing F1 on any other control does nothing through it.
    ''' </summary>
    Friend WithEvents DG2Help As System.Windows.Forms.HelpProvider
    ''' <summary>
    ''' A DataGridViewTextBoxColumn shows each cell value as text and edits it in a TextBox, so
    ''' every cell in GName, GScore and GDate is handled as text on screen.
    ''' </summary>
    Friend WithEvents GName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GScore As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GDate As System.Windows.Forms.DataGridViewTextBoxColumn

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Yatky_6DiceForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control here is a Friend WithEvents field, so any code in the same assembly can reach
    ''' it. Any method whose Handles clause names the field is attached to whatever control the
    ''' field holds. Assigning a different control moves those handlers to it, and assigning Nothing
    ''' detaches them.
    ''' </summary>
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' lblCash, lblW, lblRank, lblScore and lblPlayer each come as six separate fields numbered 1
    ''' to 6, not as an array. Code that fills them by number has to name each field or map the
    ''' number to the field itself.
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
    ''' <summary>
    ''' Inside a GroupBox or Panel, a control's Location is measured from the container. Hiding or
    ''' disabling the container hides or disables every control inside it.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblGame As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These labels accept no typed input and show only what code writes to their Text property, so
    ''' they change only when code sets them.
    ''' </summary>
    Friend WithEvents lblWinner As System.Windows.Forms.Label
    Friend WithEvents lblPlayersTurn As System.Windows.Forms.Label
    Friend WithEvents lblGuide As System.Windows.Forms.Label
    ''' <summary>
    ''' The keep check boxes are separate fields, so each one's Checked state has to be read on its
    ''' own.
    ''' </summary>
    Friend WithEvents chkKeep5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkKeep4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkKeep3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkKeep2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkKeep1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A PictureBox shows whatever Image is assigned to its Image property, so changing what it
    ''' displays means assigning a new image.
    ''' </summary>
    Friend WithEvents imgDice1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Button raises Click only while Enabled is True, so disabling btnKeep or btnRoll stops
    ''' their handlers from running on user clicks.
    ''' </summary>
    Friend WithEvents btnKeep As System.Windows.Forms.Button
    Friend WithEvents btnRoll As System.Windows.Forms.Button
    ''' <summary>
    ''' A HelpProvider works per control. It gives help only for controls that have been given
    ''' settings through its SetHelpString, SetHelpKeyword, SetHelpNavigator or SetShowHelp methods.
    ''' </summary>
    Friend WithEvents DG2Help As System.Windows.Forms.HelpProvider
    Friend WithEvents chkKeep6 As System.Windows.Forms.CheckBox
    Friend WithEvents imgDice6 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Declaring a column as a field does not put it in DataGridView1. A column appears in a grid
    ''' only once it is added to that grid's Columns collection, and the same column object cannot
    ''' belong to two grids at once.
    ''' </summary>
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Each cell in these text box columns is edited through a TextBox. What the user types reaches
    ''' the cell as a string and is parsed into the column's ValueType when the edit is committed.
    ''' </summary>
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn

End Class

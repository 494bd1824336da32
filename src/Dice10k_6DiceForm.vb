' Declares the designer-managed half of a six-dice game window: its child controls as WithEvents
' fields, the game's state fields, disposal and the constructor. Construction runs in a fixed
' order. First the state field initializers read cash, game number and player count from
' My.Settings, then New calls InitializeComponent to create the controls. Dispose releases the
' components container and then always passes control to the base Form. Because every control
' field is WithEvents, handler methods in this class can bind to them with Handles clauses, and
' assigning a new control to a field moves those bindings to it.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Dice10k_6DiceForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes MyBase.Dispose run even when disposing the container throws, so
        ' the base Form still releases its window handle and resources.
        Try
            ' On the finalizer path disposing is False, and other managed objects must not be
            ' touched there. components can also be Nothing when nothing was ever added to it, so
            ' both checks guard the call.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblGame As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblMatchDice As System.Windows.Forms.Label
    Friend WithEvents lblTotalScore As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents lblLostAmount As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents lblCash4 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Declaration order of these fields has no effect on layout or tab order; those come from the
    ''' properties and Controls.Add calls made when the controls are built.
    ''' </summary>
    Friend WithEvents txtName6 As System.Windows.Forms.TextBox
    Friend WithEvents txtName1 As System.Windows.Forms.TextBox
    Friend WithEvents txtName5 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtName4 As System.Windows.Forms.TextBox
    Friend WithEvents txtName2 As System.Windows.Forms.TextBox
    Friend WithEvents txtName3 As System.Windows.Forms.TextBox
    Friend WithEvents lblP1 As System.Windows.Forms.Label
    Friend WithEvents lblP6 As System.Windows.Forms.Label
    Friend WithEvents lblP2 As System.Windows.Forms.Label
    Friend WithEvents lblP5 As System.Windows.Forms.Label
    Friend WithEvents lblP3 As System.Windows.Forms.Label
    Friend WithEvents lblP4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents btnKeep As System.Windows.Forms.Button
    Friend WithEvents btnPass As System.Windows.Forms.Button
    Friend WithEvents btnRoll As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCash6 As System.Windows.Forms.Label
    Friend WithEvents lblCash5 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents chkKeep6 As System.Windows.Forms.CheckBox
    Friend WithEvents imgDice6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents lblWinner As System.Windows.Forms.Label
    Friend WithEvents GameMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewGameMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ResetMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlayersMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OneMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TwoMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThreeMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FourMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FiveMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SixMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SoundMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OffMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CashMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThousandMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HundredMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContentsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DG2Help As System.Windows.Forms.HelpProvider

#Region "Declarations"

    ''' <summary>
    ''' C1 is the only cash field with an empty-string guard. An empty D6Cash1 setting yields 0, and
    ''' any other text goes through CDec, so a value like "abc" throws InvalidCastException while
    ''' the form is being constructed, before any control exists.
    ''' </summary>
    Private C1 As Decimal = If(My.Settings.D6Cash1 = "", 0, CDec(My.Settings.D6Cash1))
    ''' <summary>
    ''' The cash values are copied from My.Settings once, when the form is constructed. Later
    ''' changes to the settings do not update C1 through C6 unless code assigns them again.
    ''' </summary>
    Private C2 As Decimal = My.Settings.D6Cash2
    Private C3 As Decimal = My.Settings.D6Cash3
    Private C4 As Decimal = My.Settings.D6Cash4
    Private C5 As Decimal = My.Settings.D6Cash5
    Private C6 As Decimal = My.Settings.D6Cash6
    ''' <summary>
    ''' C, G and PlayerNumber are likewise snapshots of D6Cash, D6GameNo and D6PlayerNo, taken when
    ''' the instance is created.
    ''' </summary>
    Private C As Integer = My.Settings.D6Cash
    ''' <summary>
    ''' Unlike the settings-backed fields, these counters start from fixed literals on every
    ''' construction. So each new form begins with ClickFlag 0 and CurrentTurn 1, whatever the
    ''' previous game left behind.
    ''' </summary>
    Private ClickFlag As Integer = 0
    Private CurrentTurn As Integer = 1
    ''' <summary>
    ''' Dice1 through Dice6 start at 0, while R1 through R6 further down start at 1. Both sets are
    ''' reset to these defaults for each new instance.
    ''' </summary>
    Private Dice1 As Integer = 0
    Private Dice2 As Integer = 0
    Private Dice3 As Integer = 0
    Private Dice4 As Integer = 0
    Private Dice5 As Integer = 0
    Private Dice6 As Integer = 0
    Private DiceCount As Integer = 0
    Private DiceMatched As Integer = 0
    Private DiceRolled As String = ""
    Private G As Integer = My.Settings.D6GameNo
    ''' <summary>
    ''' KeepFlag starts at 1, not 0 like the other integer flags here.
    ''' </summary>
    Private KeepFlag As Integer = 1
    Private L As String = " is the leader."
    Private LA As Integer = 0
    Private LastTurn As Integer = 0
    Private MD As Integer = 0
    Private Out1 As Integer = 0
    Private Out2 As Integer = 0
    Private Out3 As Integer = 0
    Private Out4 As Integer = 0
    Private Out5 As Integer = 0
    Private Out6 As Integer = 0
    Private PlayerNumber As Integer = My.Settings.D6PlayerNo
    Private R1 As Integer = 1
    Private R2 As Integer = 1
    Private R3 As Integer = 1
    Private R4 As Integer = 1
    Private R5 As Integer = 1
    Private R6 As Integer = 1
    Private S1 As Integer = 0
    Private S2 As Integer = 0
    Private S3 As Integer = 0
    Private S4 As Integer = 0
    Private S5 As Integer = 0
    Private S6 As Integer = 0
    ''' <summary>
    ''' Sound starts at 1 on each construction and, unlike the cash, game number and player count
    ''' fields, is not read from My.Settings.
    ''' </summary>
    Private Sound As Integer = 1
    Private Store As Integer = 0
    ''' <summary>
    ''' Strt, ThreeP and Two3K all start False for each new form.
    ''' </summary>
    Private Strt As Boolean = False
    Private T As String = "Tied game."
    Private TS As Integer = 0
    Private ThreeP As Boolean = False
    Private Tie As Integer = 0
    Private Two3K As Boolean = False
    Private W As String = " is the winner!"
    Private W1 As Integer = 0
    Private W2 As Integer = 0
    Private W3 As Integer = 0
    Private W4 As Integer = 0
    Private W5 As Integer = 0
    Private W6 As Integer = 0

#End Region

    ''' <summary>
    ''' Instance field initializers run before the body of New, so every My.Settings read above has
    ''' finished before InitializeComponent runs. The controls exist only after that call, so code
    ''' added here that touches them must come after it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class

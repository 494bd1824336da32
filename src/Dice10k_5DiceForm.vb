' Windows Forms window whose designer-managed half declares its menu items, help provider, game
' label and name text box, and releases its component container when disposed. Instance fields are
' filled as the form is constructed: the stored cash amounts, game number and player number are
' read once from My.Settings, while counters and flags start at fixed values. Because field
' initializers run before the constructor body, these values are already loaded by the time
' InitializeComponent is called.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Dice10k_5DiceForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is disposed only on an explicit Dispose call (disposing True) and only
            ' if one was created, since during finalization other managed objects may already have
            ' been collected.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form always releases its own resources, even if
            ' disposing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ThousandMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HundredMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContentsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ResetMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DG2Help As System.Windows.Forms.HelpProvider
    Friend WithEvents lblGame As System.Windows.Forms.Label
    Friend WithEvents txtName1 As System.Windows.Forms.TextBox

    'Instance variables
    Dim C1 As Decimal = If(My.Settings.D5Cash1 = "", 0, CDec(My.Settings.D5Cash1))
    ''' <summary>
    ''' These setting values are copied into the fields once at construction, so later changes to
    ''' My.Settings do not reach an existing form instance.
    ''' </summary>
    Dim C2 As Decimal = My.Settings.D5Cash2
    Dim C3 As Decimal = My.Settings.D5Cash3
    Dim C4 As Decimal = My.Settings.D5Cash4
    Dim C5 As Decimal = My.Settings.D5Cash5
    Dim C6 As Decimal = My.Settings.D5Cash6
    Dim C As Integer = My.Settings.D5Cash
    Dim ClickFlag As Integer = 0
    Dim CurrentTurn As Integer = 1
    Dim D1 As Integer = 0
    Dim D2 As Integer = 0
    Dim D3 As Integer = 0
    Dim D4 As Integer = 0
    Dim D5 As Integer = 0
    Dim DiceCount As Integer = 0
    Dim DiceMatched As Integer = 0
    Dim DiceRolled As String = ""
    Dim G As Integer = My.Settings.D5GameNo
    Dim KeepFlag As Integer = 1
    Dim L As String = " is the leader."
    Dim LA As Integer = 0
    Dim LastTurn As Integer = 0
    Dim MD As Integer = 0
    Dim Out1 As Integer = 0
    Dim Out2 As Integer = 0
    Dim Out3 As Integer = 0
    Dim Out4 As Integer = 0
    Dim Out5 As Integer = 0
    Dim Out6 As Integer = 0
    Dim PlayerNumber As Integer = My.Settings.D5PlayerNo
    Dim R1 As Integer = 1
    Dim R2 As Integer = 1
    Dim R3 As Integer = 1
    Dim R4 As Integer = 1
    Dim R5 As Integer = 1
    Dim R6 As Integer = 1
    Dim S1 As Integer = 0
    Dim S2 As Integer = 0
    Dim S3 As Integer = 0
    Dim S4 As Integer = 0
    Dim S5 As Integer = 0
    Dim S6 As Integer = 0
    Dim Sound As Integer = 1
    Dim Store As Integer = 0
    Dim T As String = "Tied game."
    Dim TS As Integer = 0
    Dim Tie As Integer = 0
    Dim W As String = " is the winner!"
    Dim W1 As Integer = 0
    Dim W2 As Integer = 0
    Dim W3 As Integer = 0
    Dim W4 As Integer = 0
    Dim W5 As Integer = 0
    Dim W6 As Integer = 0

    ''' <summary>
    ''' Runs after every field initializer above has already read its settings value.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class

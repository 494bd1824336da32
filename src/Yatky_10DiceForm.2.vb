' Holds the per-game state of a ten-dice Windows form as private fields, several seeded from
' application settings, then builds the form's controls in the constructor and releases its
' component container on disposal. Every field gets its value from its initializer when the form
' object is created, before the constructor body runs, so each new form starts from the current
' settings and the starting values listed here.
Partial Public Class Yatky_10DiceForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Private Bonus As Integer = 0
    ''' <summary>
    ''' These six Decimal fields, along with C, G and PlayerNumber, copy settings values once per
    ''' form instance, so a settings change made after the form exists does not reach this instance.
    ''' </summary>
    Private C1 As Decimal = My.Settings.Y10Cash1
    Private C2 As Decimal = My.Settings.Y10Cash2
    Private C3 As Decimal = My.Settings.Y10Cash3
    Private C4 As Decimal = My.Settings.Y10Cash4
    Private C5 As Decimal = My.Settings.Y10Cash5
    Private C6 As Decimal = My.Settings.Y10Cash6
    Private C As Integer = My.Settings.Y10Cash
    Private ClickFlag As Integer = 0
    ''' <summary>
    ''' Unlike most counters here, CurrentTurn, KeepFlag, Sound and R1 through R6 start at 1 rather
    ''' than 0.
    ''' </summary>
    Private CurrentTurn As Integer = 1
    Private Dice1 As Integer = 0
    Private Dice2 As Integer = 0
    Private Dice3 As Integer = 0
    Private Dice4 As Integer = 0
    Private Dice5 As Integer = 0
    Private Dice6 As Integer = 0
    Private Dice7 As Integer = 0
    Private Dice8 As Integer = 0
    Private Dice9 As Integer = 0
    Private Dice10 As Integer = 0
    Private DiceCount As Integer = 0
    Private DiceMatched As Integer = 0
    Private DiceRolled As String = ""
    Private DiceRolledRed As String = ""
    Private DiceScore As Integer = 0
    Private DiceScoreRed As Integer = 0
    Private G As Integer = My.Settings.Y10GameNo
    ''' <summary>
    ''' Date.Today is converted implicitly to a String in the current culture's format; because its
    ''' time part is midnight, Visual Basic's conversion yields only the date, fixed at the moment
    ''' the form is created.
    ''' </summary>
    Private GameDate As String = Date.Today
    Private Hand1 As Integer = 0
    Private Hand2 As Integer = 0
    Private Hand3 As Integer = 0
    Private Hand4 As Integer = 0
    Private Hand5 As Integer = 0
    Private Hand6 As Integer = 0
    Private Hname1 As String = ""
    Private Hname2 As String = ""
    Private Hname3 As String = ""
    Private Hname4 As String = ""
    Private Hname5 As String = ""
    Private Hname6 As String = ""
    Private Joker As Integer = 0
    Private KeepFlag As Integer = 1
    Private L As String = " is the leader."
    Private L1 As Integer = 0
    Private L2 As Integer = 0
    Private L3 As Integer = 0
    Private L4 As Integer = 0
    Private L5 As Integer = 0
    Private L6 As Integer = 0
    Private L1P As Integer = 0
    Private L2P As Integer = 0
    Private L3K As Integer = 0
    Private L4K As Integer = 0
    Private LFH As Integer = 0
    Private LSS As Integer = 0
    Private LS As Integer = 0
    Private LCH As Integer = 0
    Private LY As Integer = 0
    Private LastTurn As Integer = 0
    Private Out1 As Integer = 0
    Private Out2 As Integer = 0
    Private Out3 As Integer = 0
    Private Out4 As Integer = 0
    Private Out5 As Integer = 0
    Private Out6 As Integer = 0
    Private PlayerNumber As Integer = My.Settings.Y10PlayerNo
    Private R1 As Integer = 1
    Private R2 As Integer = 1
    Private R3 As Integer = 1
    Private R4 As Integer = 1
    Private R5 As Integer = 1
    Private R6 As Integer = 1
    Private Roll As Integer = 0
    Private S1 As Integer = 0
    Private S2 As Integer = 0
    Private S3 As Integer = 0
    Private S4 As Integer = 0
    Private S5 As Integer = 0
    Private S6 As Integer = 0
    Private Score11 As Integer = 0
    Private Score12 As Integer = 0
    Private Score21 As Integer = 0
    Private Score22 As Integer = 0
    Private Score31 As Integer = 0
    Private Score32 As Integer = 0
    Private Score41 As Integer = 0
    Private Score42 As Integer = 0
    Private Score51 As Integer = 0
    Private Score52 As Integer = 0
    Private Score61 As Integer = 0
    Private Score62 As Integer = 0
    Private Sound As Integer = 1
    Private Store As Integer = 0
    Private T As String = "Tied game."
    Private TS As Integer = 0
    Private Tie As Integer = 0
    Private W As String = " is the winner!"
    Private W1 As Integer = 0
    Private W2 As Integer = 0
    Private W3 As Integer = 0
    Private W4 As Integer = 0
    Private W5 As Integer = 0
    Private W6 As Integer = 0
    Private Y1 As Integer = 0
    Private Y2 As Integer = 0
    Private Y3 As Integer = 0
    Private Y4 As Integer = 0
    Private Y5 As Integer = 0
    Private Y6 As Integer = 0

    ''' <summary>
    ''' Field initializers have already run when this body starts, so their values are in place
    ''' before InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Form disposal still runs even if disposing the
        ' component container throws.
        Try
            ' Managed components are released only on an explicit Dispose call, where disposing is
            ' True, and only when the designer container exists; a finalizer call skips them.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

' Holds one five-dice game form's state as form-level fields and handles the form's construction
' and disposal. Several fields take their starting values from My.Settings when each instance is
' created, and counters, scores and strings start at fixed defaults. Field initializers run before
' the constructor body, so InitializeComponent runs with these values already in place.
Partial Public Class Yatky_5DiceForm
    Inherits System.Windows.Forms.Form

    Dim Bonus As Integer = 0
    ''' <summary>
    ''' The six settings values are read once, when the form instance is created; a later change to
    ''' My.Settings is not seen here unless these fields are assigned again.
    ''' </summary>
    Dim C1 As Decimal = My.Settings.Y5Cash1
    Dim C2 As Decimal = My.Settings.Y5Cash2
    Dim C3 As Decimal = My.Settings.Y5Cash3
    Dim C4 As Decimal = My.Settings.Y5Cash4
    Dim C5 As Decimal = My.Settings.Y5Cash5
    Dim C6 As Decimal = My.Settings.Y5Cash6
    Dim C As Integer = My.Settings.Y5Cash
    Dim ClickFlag As Integer = 0
    Dim CurrentTurn As Integer = 1
    Dim Dice1 As Integer = 0
    Dim Dice2 As Integer = 0
    Dim Dice3 As Integer = 0
    Dim Dice4 As Integer = 0
    Dim Dice5 As Integer = 0
    Dim Dice6 As Integer = 0
    Dim DiceCount As Integer = 0
    Dim DiceMatched As Integer = 0
    Dim DiceRolled As String = ""
    Dim DiceScore As Integer = 0
    Dim G As Integer = My.Settings.Y5GameNo
    Dim Hand1 As Integer = 0
    Dim Hand2 As Integer = 0
    Dim Hand3 As Integer = 0
    Dim Hand4 As Integer = 0
    Dim Hand5 As Integer = 0
    Dim Hand6 As Integer = 0
    Dim Hname1 As String = ""
    Dim Hname2 As String = ""
    Dim Hname3 As String = ""
    Dim Hname4 As String = ""
    Dim Hname5 As String = ""
    Dim Hname6 As String = ""
    Dim Joker As Integer = 0
    Dim KeepFlag As Integer = 1
    ''' <summary>
    ''' The text starts with a space, so putting it straight after another string keeps the two
    ''' words apart; the same holds for W below.
    ''' </summary>
    Dim L As String = " is the leader."
    Dim L1 As Integer = 0
    Dim L2 As Integer = 0
    Dim L3 As Integer = 0
    Dim L4 As Integer = 0
    Dim L5 As Integer = 0
    Dim L6 As Integer = 0
    Dim L1P As Integer = 0
    Dim L2P As Integer = 0
    Dim L3K As Integer = 0
    Dim L4K As Integer = 0
    Dim LFH As Integer = 0
    Dim LSS As Integer = 0
    Dim LS As Integer = 0
    Dim LCH As Integer = 0
    Dim LY As Integer = 0
    Dim LastTurn As Integer = 0
    Dim Out1 As Integer = 0
    Dim Out2 As Integer = 0
    Dim Out3 As Integer = 0
    Dim Out4 As Integer = 0
    Dim Out5 As Integer = 0
    Dim Out6 As Integer = 0
    ''' <summary>
    ''' Read only when the instance is created, like the other settings-based fields, so a player
    ''' count saved while this form is open does not reach this instance.
    ''' </summary>
    Dim PlayerNumber As Integer = My.Settings.Y5PlayerNo
    Dim R1 As Integer = 1
    Dim R2 As Integer = 1
    Dim R3 As Integer = 1
    Dim R4 As Integer = 1
    Dim R5 As Integer = 1
    Dim R6 As Integer = 1
    Dim Roll As Integer = 0
    Dim S1 As Integer = 0
    Dim S2 As Integer = 0
    Dim S3 As Integer = 0
    Dim S4 As Integer = 0
    Dim S5 As Integer = 0
    Dim S6 As Integer = 0
    Dim score As Integer = 0
    Dim Score11 As Integer = 0
    Dim Score12 As Integer = 0
    Dim Score21 As Integer = 0
    Dim Score22 As Integer = 0
    Dim Score31 As Integer = 0
    Dim Score32 As Integer = 0
    Dim Score41 As Integer = 0
    Dim Score42 As Integer = 0
    Dim Score51 As Integer = 0
    Dim Score52 As Integer = 0
    Dim Score61 As Integer = 0
    Dim Score62 As Integer = 0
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
    Dim Y1 As Integer = 0
    Dim Y2 As Integer = 0
    Dim Y3 As Integer = 0
    Dim Y4 As Integer = 0
    Dim Y5 As Integer = 0
    Dim Y6 As Integer = 0

    'Required by the Windows Form Designer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base Form still releases its handle and controls even if
        ' disposing the component container throws.
        Try
            ' The container is touched only on an explicit Dispose call, since disposing is False
            ' when run from finalization, and it may be Nothing if the designer created no
            ' components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class

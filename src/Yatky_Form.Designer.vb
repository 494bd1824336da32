<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Yatky_Form
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Y12D6 = New System.Windows.Forms.Label
        Me.Y12D5 = New System.Windows.Forms.Label
        Me.Y12D4 = New System.Windows.Forms.Label
        Me.Y12D3 = New System.Windows.Forms.Label
        Me.Y12D2 = New System.Windows.Forms.Label
        Me.Y12D1 = New System.Windows.Forms.Label
        Me.Y10D6 = New System.Windows.Forms.Label
        Me.Y10D5 = New System.Windows.Forms.Label
        Me.Y10D4 = New System.Windows.Forms.Label
        Me.Y10D3 = New System.Windows.Forms.Label
        Me.Y10D2 = New System.Windows.Forms.Label
        Me.Y10D1 = New System.Windows.Forms.Label
        Me.Y6D6 = New System.Windows.Forms.Label
        Me.Y6D5 = New System.Windows.Forms.Label
        Me.Y6D4 = New System.Windows.Forms.Label
        Me.Y6D3 = New System.Windows.Forms.Label
        Me.Y6D2 = New System.Windows.Forms.Label
        Me.Y6D1 = New System.Windows.Forms.Label
        Me.Y5D6 = New System.Windows.Forms.Label
        Me.Y5D5 = New System.Windows.Forms.Label
        Me.Y5D4 = New System.Windows.Forms.Label
        Me.Y5D3 = New System.Windows.Forms.Label
        Me.Y5D2 = New System.Windows.Forms.Label
        Me.Y5D1 = New System.Windows.Forms.Label
        Me.Y12N6 = New System.Windows.Forms.Label
        Me.Y12S6 = New System.Windows.Forms.Label
        Me.Y12N5 = New System.Windows.Forms.Label
        Me.Y12S5 = New System.Windows.Forms.Label
        Me.Y12N4 = New System.Windows.Forms.Label
        Me.Y12S4 = New System.Windows.Forms.Label
        Me.Y12N3 = New System.Windows.Forms.Label
        Me.Y12S3 = New System.Windows.Forms.Label
        Me.Y12N2 = New System.Windows.Forms.Label
        Me.Y12S2 = New System.Windows.Forms.Label
        Me.Y12N1 = New System.Windows.Forms.Label
        Me.Y12S1 = New System.Windows.Forms.Label
        Me.Y10N6 = New System.Windows.Forms.Label
        Me.Y10S6 = New System.Windows.Forms.Label
        Me.Y10N5 = New System.Windows.Forms.Label
        Me.Y10S5 = New System.Windows.Forms.Label
        Me.Y10N4 = New System.Windows.Forms.Label
        Me.Y10S4 = New System.Windows.Forms.Label
        Me.Y10N3 = New System.Windows.Forms.Label
        Me.Y10S3 = New System.Windows.Forms.Label
        Me.Y10N2 = New System.Windows.Forms.Label
        Me.Y10S2 = New System.Windows.Forms.Label
        Me.Y10N1 = New System.Windows.Forms.Label
        Me.Y10S1 = New System.Windows.Forms.Label
        Me.Y6N6 = New System.Windows.Forms.Label
        Me.Y6S6 = New System.Windows.Forms.Label
        Me.Y6N5 = New System.Windows.Forms.Label
        Me.Y6S5 = New System.Windows.Forms.Label
        Me.Y6N4 = New System.Windows.Forms.Label
        Me.Y6S4 = New System.Windows.Forms.Label
        Me.Y6N3 = New System.Windows.Forms.Label
        Me.Y6S3 = New System.Windows.Forms.Label
        Me.Y6N2 = New System.Windows.Forms.Label
        Me.Y6S2 = New System.Windows.Forms.Label
        Me.Y6N1 = New System.Windows.Forms.Label
        Me.Y6S1 = New System.Windows.Forms.Label
        Me.Y5N6 = New System.Windows.Forms.Label
        Me.Y5S6 = New System.Windows.Forms.Label
        Me.Y5N5 = New System.Windows.Forms.Label
        Me.Y5S5 = New System.Windows.Forms.Label
        Me.Y5N4 = New System.Windows.Forms.Label
        Me.Y5S4 = New System.Windows.Forms.Label
        Me.Y5N3 = New System.Windows.Forms.Label
        Me.Y5S3 = New System.Windows.Forms.Label
        Me.Y5N2 = New System.Windows.Forms.Label
        Me.Y5S2 = New System.Windows.Forms.Label
        Me.Y5N1 = New System.Windows.Forms.Label
        Me.Y5S1 = New System.Windows.Forms.Label
        Dim HráčLabel As System.Windows.Forms.Label
        HráčLabel = New System.Windows.Forms.Label
        Dim SkóreLabel As System.Windows.Forms.Label
        SkóreLabel = New System.Windows.Forms.Label
        Dim DneLabel As System.Windows.Forms.Label
        DneLabel = New System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Label21 = New System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label
        Label23 = New System.Windows.Forms.Label
        Dim Label25 As System.Windows.Forms.Label
        Label25 = New System.Windows.Forms.Label
        Dim Label40 As System.Windows.Forms.Label
        Label40 = New System.Windows.Forms.Label
        Dim Label42 As System.Windows.Forms.Label
        Label42 = New System.Windows.Forms.Label
        Dim Label44 As System.Windows.Forms.Label
        Label44 = New System.Windows.Forms.Label
        Dim Label55 As System.Windows.Forms.Label
        Label55 = New System.Windows.Forms.Label
        Dim Label57 As System.Windows.Forms.Label
        Label57 = New System.Windows.Forms.Label
        Dim Label59 As System.Windows.Forms.Label
        Label59 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'HráčLabel
        '
        HráčLabel.AutoSize = True
        HráčLabel.Location = New System.Drawing.Point(7, 40)
        HráčLabel.Name = "HráčLabel"
        HráčLabel.Size = New System.Drawing.Size(41, 17)
        HráčLabel.TabIndex = 14
        HráčLabel.Text = "Hráč:"
        '
        'SkóreLabel
        '
        SkóreLabel.AutoSize = True
        SkóreLabel.Location = New System.Drawing.Point(7, 63)
        SkóreLabel.Name = "SkóreLabel"
        SkóreLabel.Size = New System.Drawing.Size(48, 17)
        SkóreLabel.TabIndex = 16
        SkóreLabel.Text = "Skóre:"
        '
        'DneLabel
        '
        DneLabel.AutoSize = True
        DneLabel.Location = New System.Drawing.Point(7, 93)
        DneLabel.Name = "DneLabel"
        DneLabel.Size = New System.Drawing.Size(42, 17)
        DneLabel.TabIndex = 18
        DneLabel.Text = "Date:"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Location = New System.Drawing.Point(7, 160)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(41, 17)
        Label21.TabIndex = 35
        Label21.Text = "Hráč:"
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.Location = New System.Drawing.Point(7, 183)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(48, 17)
        Label23.TabIndex = 37
        Label23.Text = "Skóre:"
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.Location = New System.Drawing.Point(7, 213)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(42, 17)
        Label25.TabIndex = 39
        Label25.Text = "Date:"
        '
        'Label40
        '
        Label40.AutoSize = True
        Label40.Location = New System.Drawing.Point(7, 400)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(41, 17)
        Label40.TabIndex = 79
        Label40.Text = "Hráč:"
        '
        'Label42
        '
        Label42.AutoSize = True
        Label42.Location = New System.Drawing.Point(7, 423)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(48, 17)
        Label42.TabIndex = 81
        Label42.Text = "Skóre:"
        '
        'Label44
        '
        Label44.AutoSize = True
        Label44.Location = New System.Drawing.Point(7, 453)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(42, 17)
        Label44.TabIndex = 83
        Label44.Text = "Date:"
        '
        'Label55
        '
        Label55.AutoSize = True
        Label55.Location = New System.Drawing.Point(7, 280)
        Label55.Name = "Label55"
        Label55.Size = New System.Drawing.Size(41, 17)
        Label55.TabIndex = 58
        Label55.Text = "Hráč:"
        '
        'Label57
        '
        Label57.AutoSize = True
        Label57.Location = New System.Drawing.Point(7, 303)
        Label57.Name = "Label57"
        Label57.Size = New System.Drawing.Size(48, 17)
        Label57.TabIndex = 60
        Label57.Text = "Skóre:"
        '
        'Label59
        '
        Label59.AutoSize = True
        Label59.Location = New System.Drawing.Point(7, 333)
        Label59.Name = "Label59"
        Label59.Size = New System.Drawing.Size(42, 17)
        Label59.TabIndex = 62
        Label59.Text = "Date:"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(7, 16)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(200, 17)
        Me.Label26.TabIndex = 56
        Me.Label26.Text = "Yatky 5 Dice Game High Scores"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(7, 136)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(200, 17)
        Me.Label27.TabIndex = 57
        Me.Label27.Text = "Yatky 6 Dice Game High Scores"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(7, 376)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(208, 17)
        Me.Label28.TabIndex = 101
        Me.Label28.Text = "Yatky 12 Dice Game High Scores"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(7, 256)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(208, 17)
        Me.Label29.TabIndex = 100
        Me.Label29.Text = "Yatky 10 Dice Game High Scores"
        '
        'Y12D6
        '
        Me.Y12D6.BackColor = System.Drawing.Color.White
        Me.Y12D6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y12D6.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y12D6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y12D6.Location = New System.Drawing.Point(651, 450)
        Me.Y12D6.Name = "Y12D6"
        Me.Y12D6.Size = New System.Drawing.Size(112, 24)
        Me.Y12D6.TabIndex = 127
        Me.Y12D6.Text = My.MySettings.Default.Y12D6
        Me.Y12D6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y12D5
        '
        Me.Y12D5.BackColor = System.Drawing.Color.White
        Me.Y12D5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y12D5.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y12D5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y12D5.Location = New System.Drawing.Point(532, 450)
        Me.Y12D5.Name = "Y12D5"
        Me.Y12D5.Size = New System.Drawing.Size(112, 24)
        Me.Y12D5.TabIndex = 126
        Me.Y12D5.Text = My.MySettings.Default.Y12D5
        Me.Y12D5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y12D4
        '
        Me.Y12D4.BackColor = System.Drawing.Color.White
        Me.Y12D4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y12D4.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y12D4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y12D4.Location = New System.Drawing.Point(413, 450)
        Me.Y12D4.Name = "Y12D4"
        Me.Y12D4.Size = New System.Drawing.Size(112, 24)
        Me.Y12D4.TabIndex = 125
        Me.Y12D4.Text = My.MySettings.Default.Y12D4
        Me.Y12D4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y12D3
        '
        Me.Y12D3.BackColor = System.Drawing.Color.White
        Me.Y12D3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y12D3.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y12D3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y12D3.Location = New System.Drawing.Point(294, 450)
        Me.Y12D3.Name = "Y12D3"
        Me.Y12D3.Size = New System.Drawing.Size(112, 24)
        Me.Y12D3.TabIndex = 124
        Me.Y12D3.Text = My.MySettings.Default.Y12D3
        Me.Y12D3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y12D2
        '
        Me.Y12D2.BackColor = System.Drawing.Color.White
        Me.Y12D2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y12D2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y12D2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y12D2.Location = New System.Drawing.Point(175, 450)
        Me.Y12D2.Name = "Y12D2"
        Me.Y12D2.Size = New System.Drawing.Size(112, 24)
        Me.Y12D2.TabIndex = 123
        Me.Y12D2.Text = My.MySettings.Default.Y12D2
        Me.Y12D2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y12D1
        '
        Me.Y12D1.BackColor = System.Drawing.Color.White
        Me.Y12D1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y12D1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y12D1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y12D1.Location = New System.Drawing.Point(56, 450)
        Me.Y12D1.Name = "Y12D1"
        Me.Y12D1.Size = New System.Drawing.Size(112, 24)
        Me.Y12D1.TabIndex = 122
        Me.Y12D1.Text = My.MySettings.Default.Y12D1
        Me.Y12D1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y10D6
        '
        Me.Y10D6.BackColor = System.Drawing.Color.White
        Me.Y10D6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y10D6.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y10D6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y10D6.Location = New System.Drawing.Point(651, 330)
        Me.Y10D6.Name = "Y10D6"
        Me.Y10D6.Size = New System.Drawing.Size(112, 24)
        Me.Y10D6.TabIndex = 121
        Me.Y10D6.Text = My.MySettings.Default.Y10D6
        Me.Y10D6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y10D5
        '
        Me.Y10D5.BackColor = System.Drawing.Color.White
        Me.Y10D5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y10D5.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y10D5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y10D5.Location = New System.Drawing.Point(532, 330)
        Me.Y10D5.Name = "Y10D5"
        Me.Y10D5.Size = New System.Drawing.Size(112, 24)
        Me.Y10D5.TabIndex = 120
        Me.Y10D5.Text = My.MySettings.Default.Y10D5
        Me.Y10D5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y10D4
        '
        Me.Y10D4.BackColor = System.Drawing.Color.White
        Me.Y10D4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y10D4.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y10D4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y10D4.Location = New System.Drawing.Point(413, 330)
        Me.Y10D4.Name = "Y10D4"
        Me.Y10D4.Size = New System.Drawing.Size(112, 24)
        Me.Y10D4.TabIndex = 119
        Me.Y10D4.Text = My.MySettings.Default.Y10D4
        Me.Y10D4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y10D3
        '
        Me.Y10D3.BackColor = System.Drawing.Color.White
        Me.Y10D3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y10D3.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y10D3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y10D3.Location = New System.Drawing.Point(294, 330)
        Me.Y10D3.Name = "Y10D3"
        Me.Y10D3.Size = New System.Drawing.Size(112, 24)
        Me.Y10D3.TabIndex = 118
        Me.Y10D3.Text = My.MySettings.Default.Y10D3
        Me.Y10D3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y10D2
        '
        Me.Y10D2.BackColor = System.Drawing.Color.White
        Me.Y10D2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y10D2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y10D2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y10D2.Location = New System.Drawing.Point(175, 330)
        Me.Y10D2.Name = "Y10D2"
        Me.Y10D2.Size = New System.Drawing.Size(112, 24)
        Me.Y10D2.TabIndex = 117
        Me.Y10D2.Text = My.MySettings.Default.Y10D2
        Me.Y10D2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y10D1
        '
        Me.Y10D1.BackColor = System.Drawing.Color.White
        Me.Y10D1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y10D1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y10D1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y10D1.Location = New System.Drawing.Point(56, 330)
        Me.Y10D1.Name = "Y10D1"
        Me.Y10D1.Size = New System.Drawing.Size(112, 24)
        Me.Y10D1.TabIndex = 116
        Me.Y10D1.Text = My.MySettings.Default.Y10D1
        Me.Y10D1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y6D6
        '
        Me.Y6D6.BackColor = System.Drawing.Color.White
        Me.Y6D6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y6D6.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y6D6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y6D6.Location = New System.Drawing.Point(651, 210)
        Me.Y6D6.Name = "Y6D6"
        Me.Y6D6.Size = New System.Drawing.Size(112, 24)
        Me.Y6D6.TabIndex = 115
        Me.Y6D6.Text = My.MySettings.Default.Y6D6
        Me.Y6D6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y6D5
        '
        Me.Y6D5.BackColor = System.Drawing.Color.White
        Me.Y6D5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y6D5.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y6D5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y6D5.Location = New System.Drawing.Point(532, 210)
        Me.Y6D5.Name = "Y6D5"
        Me.Y6D5.Size = New System.Drawing.Size(112, 24)
        Me.Y6D5.TabIndex = 114
        Me.Y6D5.Text = My.MySettings.Default.Y6D5
        Me.Y6D5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y6D4
        '
        Me.Y6D4.BackColor = System.Drawing.Color.White
        Me.Y6D4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y6D4.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y6D4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y6D4.Location = New System.Drawing.Point(413, 210)
        Me.Y6D4.Name = "Y6D4"
        Me.Y6D4.Size = New System.Drawing.Size(112, 24)
        Me.Y6D4.TabIndex = 113
        Me.Y6D4.Text = My.MySettings.Default.Y6D4
        Me.Y6D4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y6D3
        '
        Me.Y6D3.BackColor = System.Drawing.Color.White
        Me.Y6D3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y6D3.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y6D3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y6D3.Location = New System.Drawing.Point(294, 210)
        Me.Y6D3.Name = "Y6D3"
        Me.Y6D3.Size = New System.Drawing.Size(112, 24)
        Me.Y6D3.TabIndex = 112
        Me.Y6D3.Text = My.MySettings.Default.Y6D3
        Me.Y6D3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y6D2
        '
        Me.Y6D2.BackColor = System.Drawing.Color.White
        Me.Y6D2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y6D2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y6D2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y6D2.Location = New System.Drawing.Point(175, 210)
        Me.Y6D2.Name = "Y6D2"
        Me.Y6D2.Size = New System.Drawing.Size(112, 24)
        Me.Y6D2.TabIndex = 111
        Me.Y6D2.Text = My.MySettings.Default.Y6D2
        Me.Y6D2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y6D1
        '
        Me.Y6D1.BackColor = System.Drawing.Color.White
        Me.Y6D1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y6D1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y6D1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y6D1.Location = New System.Drawing.Point(56, 210)
        Me.Y6D1.Name = "Y6D1"
        Me.Y6D1.Size = New System.Drawing.Size(112, 24)
        Me.Y6D1.TabIndex = 110
        Me.Y6D1.Text = My.MySettings.Default.Y6D1
        Me.Y6D1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y5D6
        '
        Me.Y5D6.BackColor = System.Drawing.Color.White
        Me.Y5D6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y5D6.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y5D6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y5D6.Location = New System.Drawing.Point(651, 90)
        Me.Y5D6.Name = "Y5D6"
        Me.Y5D6.Size = New System.Drawing.Size(112, 24)
        Me.Y5D6.TabIndex = 109
        Me.Y5D6.Text = My.MySettings.Default.Y5D6
        Me.Y5D6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y5D5
        '
        Me.Y5D5.BackColor = System.Drawing.Color.White
        Me.Y5D5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y5D5.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y5D5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y5D5.Location = New System.Drawing.Point(532, 90)
        Me.Y5D5.Name = "Y5D5"
        Me.Y5D5.Size = New System.Drawing.Size(112, 24)
        Me.Y5D5.TabIndex = 108
        Me.Y5D5.Text = My.MySettings.Default.Y5D5
        Me.Y5D5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y5D4
        '
        Me.Y5D4.BackColor = System.Drawing.Color.White
        Me.Y5D4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y5D4.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y5D4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y5D4.Location = New System.Drawing.Point(413, 90)
        Me.Y5D4.Name = "Y5D4"
        Me.Y5D4.Size = New System.Drawing.Size(112, 24)
        Me.Y5D4.TabIndex = 107
        Me.Y5D4.Text = My.MySettings.Default.Y5D4
        Me.Y5D4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y5D3
        '
        Me.Y5D3.BackColor = System.Drawing.Color.White
        Me.Y5D3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y5D3.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y5D3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y5D3.Location = New System.Drawing.Point(294, 90)
        Me.Y5D3.Name = "Y5D3"
        Me.Y5D3.Size = New System.Drawing.Size(112, 24)
        Me.Y5D3.TabIndex = 106
        Me.Y5D3.Text = My.MySettings.Default.Y5D3
        Me.Y5D3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y5D2
        '
        Me.Y5D2.BackColor = System.Drawing.Color.White
        Me.Y5D2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y5D2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y5D2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y5D2.Location = New System.Drawing.Point(175, 90)
        Me.Y5D2.Name = "Y5D2"
        Me.Y5D2.Size = New System.Drawing.Size(112, 24)
        Me.Y5D2.TabIndex = 105
        Me.Y5D2.Text = My.MySettings.Default.Y5D2
        Me.Y5D2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y5D1
        '
        Me.Y5D1.BackColor = System.Drawing.Color.White
        Me.Y5D1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y5D1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y5D1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y5D1.Location = New System.Drawing.Point(56, 90)
        Me.Y5D1.Name = "Y5D1"
        Me.Y5D1.Size = New System.Drawing.Size(112, 24)
        Me.Y5D1.TabIndex = 104
        Me.Y5D1.Text = My.MySettings.Default.Y5D1
        Me.Y5D1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y12N6
        '
        Me.Y12N6.BackColor = System.Drawing.Color.White
        Me.Y12N6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y12N6.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y12N6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y12N6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Y12N6.Location = New System.Drawing.Point(651, 400)
        Me.Y12N6.Name = "Y12N6"
        Me.Y12N6.Size = New System.Drawing.Size(112, 24)
        Me.Y12N6.TabIndex = 97
        Me.Y12N6.Text = My.MySettings.Default.Y12N6
        Me.Y12N6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y12S6
        '
        Me.Y12S6.BackColor = System.Drawing.Color.White
        Me.Y12S6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y12S6.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y12S6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y12S6.Location = New System.Drawing.Point(651, 423)
        Me.Y12S6.Name = "Y12S6"
        Me.Y12S6.Size = New System.Drawing.Size(112, 25)
        Me.Y12S6.TabIndex = 98
        Me.Y12S6.Text = My.MySettings.Default.Y12S6
        Me.Y12S6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y12N5
        '
        Me.Y12N5.BackColor = System.Drawing.Color.White
        Me.Y12N5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y12N5.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y12N5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y12N5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Y12N5.Location = New System.Drawing.Point(532, 400)
        Me.Y12N5.Name = "Y12N5"
        Me.Y12N5.Size = New System.Drawing.Size(112, 24)
        Me.Y12N5.TabIndex = 94
        Me.Y12N5.Text = My.MySettings.Default.Y12N5
        Me.Y12N5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y12S5
        '
        Me.Y12S5.BackColor = System.Drawing.Color.White
        Me.Y12S5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y12S5.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y12S5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y12S5.Location = New System.Drawing.Point(532, 423)
        Me.Y12S5.Name = "Y12S5"
        Me.Y12S5.Size = New System.Drawing.Size(112, 25)
        Me.Y12S5.TabIndex = 95
        Me.Y12S5.Text = My.MySettings.Default.Y12S5
        Me.Y12S5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y12N4
        '
        Me.Y12N4.BackColor = System.Drawing.Color.White
        Me.Y12N4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y12N4.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y12N4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y12N4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Y12N4.Location = New System.Drawing.Point(413, 400)
        Me.Y12N4.Name = "Y12N4"
        Me.Y12N4.Size = New System.Drawing.Size(112, 24)
        Me.Y12N4.TabIndex = 91
        Me.Y12N4.Text = My.MySettings.Default.Y12N4
        Me.Y12N4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y12S4
        '
        Me.Y12S4.BackColor = System.Drawing.Color.White
        Me.Y12S4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y12S4.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y12S4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y12S4.Location = New System.Drawing.Point(413, 423)
        Me.Y12S4.Name = "Y12S4"
        Me.Y12S4.Size = New System.Drawing.Size(112, 25)
        Me.Y12S4.TabIndex = 92
        Me.Y12S4.Text = My.MySettings.Default.Y12S4
        Me.Y12S4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y12N3
        '
        Me.Y12N3.BackColor = System.Drawing.Color.White
        Me.Y12N3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y12N3.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y12N3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y12N3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Y12N3.Location = New System.Drawing.Point(294, 400)
        Me.Y12N3.Name = "Y12N3"
        Me.Y12N3.Size = New System.Drawing.Size(112, 24)
        Me.Y12N3.TabIndex = 88
        Me.Y12N3.Text = My.MySettings.Default.Y12N3
        Me.Y12N3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y12S3
        '
        Me.Y12S3.BackColor = System.Drawing.Color.White
        Me.Y12S3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y12S3.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y12S3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y12S3.Location = New System.Drawing.Point(294, 423)
        Me.Y12S3.Name = "Y12S3"
        Me.Y12S3.Size = New System.Drawing.Size(112, 25)
        Me.Y12S3.TabIndex = 89
        Me.Y12S3.Text = My.MySettings.Default.Y12S3
        Me.Y12S3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y12N2
        '
        Me.Y12N2.BackColor = System.Drawing.Color.White
        Me.Y12N2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y12N2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y12N2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y12N2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Y12N2.Location = New System.Drawing.Point(175, 400)
        Me.Y12N2.Name = "Y12N2"
        Me.Y12N2.Size = New System.Drawing.Size(112, 24)
        Me.Y12N2.TabIndex = 85
        Me.Y12N2.Text = My.MySettings.Default.Y12N2
        Me.Y12N2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y12S2
        '
        Me.Y12S2.BackColor = System.Drawing.Color.White
        Me.Y12S2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y12S2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y12S2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y12S2.Location = New System.Drawing.Point(175, 423)
        Me.Y12S2.Name = "Y12S2"
        Me.Y12S2.Size = New System.Drawing.Size(112, 25)
        Me.Y12S2.TabIndex = 86
        Me.Y12S2.Text = My.MySettings.Default.Y12S2
        Me.Y12S2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y12N1
        '
        Me.Y12N1.BackColor = System.Drawing.Color.White
        Me.Y12N1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y12N1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y12N1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y12N1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Y12N1.Location = New System.Drawing.Point(56, 400)
        Me.Y12N1.Name = "Y12N1"
        Me.Y12N1.Size = New System.Drawing.Size(112, 24)
        Me.Y12N1.TabIndex = 80
        Me.Y12N1.Text = My.MySettings.Default.Y12N1
        Me.Y12N1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y12S1
        '
        Me.Y12S1.BackColor = System.Drawing.Color.White
        Me.Y12S1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y12S1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y12S1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y12S1.Location = New System.Drawing.Point(56, 423)
        Me.Y12S1.Name = "Y12S1"
        Me.Y12S1.Size = New System.Drawing.Size(112, 25)
        Me.Y12S1.TabIndex = 82
        Me.Y12S1.Text = My.MySettings.Default.Y12S1
        Me.Y12S1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y10N6
        '
        Me.Y10N6.BackColor = System.Drawing.Color.White
        Me.Y10N6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y10N6.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y10N6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y10N6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Y10N6.Location = New System.Drawing.Point(651, 280)
        Me.Y10N6.Name = "Y10N6"
        Me.Y10N6.Size = New System.Drawing.Size(112, 24)
        Me.Y10N6.TabIndex = 76
        Me.Y10N6.Text = My.MySettings.Default.Y10N6
        Me.Y10N6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y10S6
        '
        Me.Y10S6.BackColor = System.Drawing.Color.White
        Me.Y10S6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y10S6.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y10S6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y10S6.Location = New System.Drawing.Point(651, 303)
        Me.Y10S6.Name = "Y10S6"
        Me.Y10S6.Size = New System.Drawing.Size(112, 25)
        Me.Y10S6.TabIndex = 77
        Me.Y10S6.Text = My.MySettings.Default.Y10S6
        Me.Y10S6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y10N5
        '
        Me.Y10N5.BackColor = System.Drawing.Color.White
        Me.Y10N5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y10N5.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y10N5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y10N5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Y10N5.Location = New System.Drawing.Point(532, 280)
        Me.Y10N5.Name = "Y10N5"
        Me.Y10N5.Size = New System.Drawing.Size(112, 24)
        Me.Y10N5.TabIndex = 73
        Me.Y10N5.Text = My.MySettings.Default.Y10N5
        Me.Y10N5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y10S5
        '
        Me.Y10S5.BackColor = System.Drawing.Color.White
        Me.Y10S5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y10S5.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y10S5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y10S5.Location = New System.Drawing.Point(532, 303)
        Me.Y10S5.Name = "Y10S5"
        Me.Y10S5.Size = New System.Drawing.Size(112, 25)
        Me.Y10S5.TabIndex = 74
        Me.Y10S5.Text = My.MySettings.Default.Y10S5
        Me.Y10S5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y10N4
        '
        Me.Y10N4.BackColor = System.Drawing.Color.White
        Me.Y10N4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y10N4.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y10N4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y10N4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Y10N4.Location = New System.Drawing.Point(413, 280)
        Me.Y10N4.Name = "Y10N4"
        Me.Y10N4.Size = New System.Drawing.Size(112, 24)
        Me.Y10N4.TabIndex = 70
        Me.Y10N4.Text = My.MySettings.Default.Y10N4
        Me.Y10N4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y10S4
        '
        Me.Y10S4.BackColor = System.Drawing.Color.White
        Me.Y10S4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y10S4.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y10S4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y10S4.Location = New System.Drawing.Point(413, 303)
        Me.Y10S4.Name = "Y10S4"
        Me.Y10S4.Size = New System.Drawing.Size(112, 25)
        Me.Y10S4.TabIndex = 71
        Me.Y10S4.Text = My.MySettings.Default.Y10S4
        Me.Y10S4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y10N3
        '
        Me.Y10N3.BackColor = System.Drawing.Color.White
        Me.Y10N3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y10N3.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y10N3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y10N3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Y10N3.Location = New System.Drawing.Point(294, 280)
        Me.Y10N3.Name = "Y10N3"
        Me.Y10N3.Size = New System.Drawing.Size(112, 24)
        Me.Y10N3.TabIndex = 67
        Me.Y10N3.Text = My.MySettings.Default.Y10N3
        Me.Y10N3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y10S3
        '
        Me.Y10S3.BackColor = System.Drawing.Color.White
        Me.Y10S3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y10S3.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y10S3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y10S3.Location = New System.Drawing.Point(294, 303)
        Me.Y10S3.Name = "Y10S3"
        Me.Y10S3.Size = New System.Drawing.Size(112, 25)
        Me.Y10S3.TabIndex = 68
        Me.Y10S3.Text = My.MySettings.Default.Y10S3
        Me.Y10S3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y10N2
        '
        Me.Y10N2.BackColor = System.Drawing.Color.White
        Me.Y10N2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y10N2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y10N2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y10N2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Y10N2.Location = New System.Drawing.Point(175, 280)
        Me.Y10N2.Name = "Y10N2"
        Me.Y10N2.Size = New System.Drawing.Size(112, 24)
        Me.Y10N2.TabIndex = 64
        Me.Y10N2.Text = My.MySettings.Default.Y10N2
        Me.Y10N2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y10S2
        '
        Me.Y10S2.BackColor = System.Drawing.Color.White
        Me.Y10S2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y10S2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y10S2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y10S2.Location = New System.Drawing.Point(175, 303)
        Me.Y10S2.Name = "Y10S2"
        Me.Y10S2.Size = New System.Drawing.Size(112, 25)
        Me.Y10S2.TabIndex = 65
        Me.Y10S2.Text = My.MySettings.Default.Y10S2
        Me.Y10S2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y10N1
        '
        Me.Y10N1.BackColor = System.Drawing.Color.White
        Me.Y10N1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y10N1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y10N1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y10N1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Y10N1.Location = New System.Drawing.Point(56, 280)
        Me.Y10N1.Name = "Y10N1"
        Me.Y10N1.Size = New System.Drawing.Size(112, 24)
        Me.Y10N1.TabIndex = 59
        Me.Y10N1.Text = My.MySettings.Default.Y10N1
        Me.Y10N1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y10S1
        '
        Me.Y10S1.BackColor = System.Drawing.Color.White
        Me.Y10S1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y10S1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y10S1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y10S1.Location = New System.Drawing.Point(56, 303)
        Me.Y10S1.Name = "Y10S1"
        Me.Y10S1.Size = New System.Drawing.Size(112, 25)
        Me.Y10S1.TabIndex = 61
        Me.Y10S1.Text = My.MySettings.Default.Y10S1
        Me.Y10S1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y6N6
        '
        Me.Y6N6.BackColor = System.Drawing.Color.White
        Me.Y6N6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y6N6.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y6N6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y6N6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Y6N6.Location = New System.Drawing.Point(651, 160)
        Me.Y6N6.Name = "Y6N6"
        Me.Y6N6.Size = New System.Drawing.Size(112, 24)
        Me.Y6N6.TabIndex = 53
        Me.Y6N6.Text = My.MySettings.Default.Y6N6
        Me.Y6N6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y6S6
        '
        Me.Y6S6.BackColor = System.Drawing.Color.White
        Me.Y6S6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y6S6.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y6S6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y6S6.Location = New System.Drawing.Point(651, 183)
        Me.Y6S6.Name = "Y6S6"
        Me.Y6S6.Size = New System.Drawing.Size(112, 25)
        Me.Y6S6.TabIndex = 54
        Me.Y6S6.Text = My.MySettings.Default.Y6S6
        Me.Y6S6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y6N5
        '
        Me.Y6N5.BackColor = System.Drawing.Color.White
        Me.Y6N5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y6N5.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y6N5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y6N5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Y6N5.Location = New System.Drawing.Point(532, 160)
        Me.Y6N5.Name = "Y6N5"
        Me.Y6N5.Size = New System.Drawing.Size(112, 24)
        Me.Y6N5.TabIndex = 50
        Me.Y6N5.Text = My.MySettings.Default.Y6N5
        Me.Y6N5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y6S5
        '
        Me.Y6S5.BackColor = System.Drawing.Color.White
        Me.Y6S5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y6S5.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y6S5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y6S5.Location = New System.Drawing.Point(532, 183)
        Me.Y6S5.Name = "Y6S5"
        Me.Y6S5.Size = New System.Drawing.Size(112, 25)
        Me.Y6S5.TabIndex = 51
        Me.Y6S5.Text = My.MySettings.Default.Y6S5
        Me.Y6S5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y6N4
        '
        Me.Y6N4.BackColor = System.Drawing.Color.White
        Me.Y6N4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y6N4.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y6N4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y6N4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Y6N4.Location = New System.Drawing.Point(413, 160)
        Me.Y6N4.Name = "Y6N4"
        Me.Y6N4.Size = New System.Drawing.Size(112, 24)
        Me.Y6N4.TabIndex = 47
        Me.Y6N4.Text = My.MySettings.Default.Y6N4
        Me.Y6N4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y6S4
        '
        Me.Y6S4.BackColor = System.Drawing.Color.White
        Me.Y6S4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y6S4.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y6S4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y6S4.Location = New System.Drawing.Point(413, 183)
        Me.Y6S4.Name = "Y6S4"
        Me.Y6S4.Size = New System.Drawing.Size(112, 25)
        Me.Y6S4.TabIndex = 48
        Me.Y6S4.Text = My.MySettings.Default.Y6S4
        Me.Y6S4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y6N3
        '
        Me.Y6N3.BackColor = System.Drawing.Color.White
        Me.Y6N3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y6N3.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y6N3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y6N3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Y6N3.Location = New System.Drawing.Point(294, 160)
        Me.Y6N3.Name = "Y6N3"
        Me.Y6N3.Size = New System.Drawing.Size(112, 24)
        Me.Y6N3.TabIndex = 44
        Me.Y6N3.Text = My.MySettings.Default.Y6N3
        Me.Y6N3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y6S3
        '
        Me.Y6S3.BackColor = System.Drawing.Color.White
        Me.Y6S3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y6S3.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y6S3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y6S3.Location = New System.Drawing.Point(294, 183)
        Me.Y6S3.Name = "Y6S3"
        Me.Y6S3.Size = New System.Drawing.Size(112, 25)
        Me.Y6S3.TabIndex = 45
        Me.Y6S3.Text = My.MySettings.Default.Y6S3
        Me.Y6S3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y6N2
        '
        Me.Y6N2.BackColor = System.Drawing.Color.White
        Me.Y6N2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y6N2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y6N2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y6N2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Y6N2.Location = New System.Drawing.Point(175, 160)
        Me.Y6N2.Name = "Y6N2"
        Me.Y6N2.Size = New System.Drawing.Size(112, 24)
        Me.Y6N2.TabIndex = 41
        Me.Y6N2.Text = My.MySettings.Default.Y6N2
        Me.Y6N2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y6S2
        '
        Me.Y6S2.BackColor = System.Drawing.Color.White
        Me.Y6S2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y6S2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y6S2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y6S2.Location = New System.Drawing.Point(175, 183)
        Me.Y6S2.Name = "Y6S2"
        Me.Y6S2.Size = New System.Drawing.Size(112, 25)
        Me.Y6S2.TabIndex = 42
        Me.Y6S2.Text = My.MySettings.Default.Y6S2
        Me.Y6S2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y6N1
        '
        Me.Y6N1.BackColor = System.Drawing.Color.White
        Me.Y6N1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y6N1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y6N1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y6N1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Y6N1.Location = New System.Drawing.Point(56, 160)
        Me.Y6N1.Name = "Y6N1"
        Me.Y6N1.Size = New System.Drawing.Size(112, 24)
        Me.Y6N1.TabIndex = 36
        Me.Y6N1.Text = My.MySettings.Default.Y6N1
        Me.Y6N1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y6S1
        '
        Me.Y6S1.BackColor = System.Drawing.Color.White
        Me.Y6S1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y6S1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y6S1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y6S1.Location = New System.Drawing.Point(56, 183)
        Me.Y6S1.Name = "Y6S1"
        Me.Y6S1.Size = New System.Drawing.Size(112, 25)
        Me.Y6S1.TabIndex = 38
        Me.Y6S1.Text = My.MySettings.Default.Y6S1
        Me.Y6S1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y5N6
        '
        Me.Y5N6.BackColor = System.Drawing.Color.White
        Me.Y5N6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y5N6.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y5N6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y5N6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Y5N6.Location = New System.Drawing.Point(651, 40)
        Me.Y5N6.Name = "Y5N6"
        Me.Y5N6.Size = New System.Drawing.Size(112, 24)
        Me.Y5N6.TabIndex = 32
        Me.Y5N6.Text = My.MySettings.Default.Y5N6
        Me.Y5N6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y5S6
        '
        Me.Y5S6.BackColor = System.Drawing.Color.White
        Me.Y5S6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y5S6.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y5S6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y5S6.Location = New System.Drawing.Point(651, 63)
        Me.Y5S6.Name = "Y5S6"
        Me.Y5S6.Size = New System.Drawing.Size(112, 25)
        Me.Y5S6.TabIndex = 33
        Me.Y5S6.Text = My.MySettings.Default.Y5S6
        Me.Y5S6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y5N5
        '
        Me.Y5N5.BackColor = System.Drawing.Color.White
        Me.Y5N5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y5N5.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y5N5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y5N5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Y5N5.Location = New System.Drawing.Point(532, 40)
        Me.Y5N5.Name = "Y5N5"
        Me.Y5N5.Size = New System.Drawing.Size(112, 24)
        Me.Y5N5.TabIndex = 29
        Me.Y5N5.Text = My.MySettings.Default.Y5N5
        Me.Y5N5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y5S5
        '
        Me.Y5S5.BackColor = System.Drawing.Color.White
        Me.Y5S5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y5S5.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y5S5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y5S5.Location = New System.Drawing.Point(532, 63)
        Me.Y5S5.Name = "Y5S5"
        Me.Y5S5.Size = New System.Drawing.Size(112, 25)
        Me.Y5S5.TabIndex = 30
        Me.Y5S5.Text = My.MySettings.Default.Y5S5
        Me.Y5S5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y5N4
        '
        Me.Y5N4.BackColor = System.Drawing.Color.White
        Me.Y5N4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y5N4.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y5N4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y5N4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Y5N4.Location = New System.Drawing.Point(413, 40)
        Me.Y5N4.Name = "Y5N4"
        Me.Y5N4.Size = New System.Drawing.Size(112, 24)
        Me.Y5N4.TabIndex = 26
        Me.Y5N4.Text = My.MySettings.Default.Y5N4
        Me.Y5N4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y5S4
        '
        Me.Y5S4.BackColor = System.Drawing.Color.White
        Me.Y5S4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y5S4.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y5S4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y5S4.Location = New System.Drawing.Point(413, 63)
        Me.Y5S4.Name = "Y5S4"
        Me.Y5S4.Size = New System.Drawing.Size(112, 25)
        Me.Y5S4.TabIndex = 27
        Me.Y5S4.Text = My.MySettings.Default.Y5S4
        Me.Y5S4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y5N3
        '
        Me.Y5N3.BackColor = System.Drawing.Color.White
        Me.Y5N3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y5N3.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y5N3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y5N3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Y5N3.Location = New System.Drawing.Point(294, 40)
        Me.Y5N3.Name = "Y5N3"
        Me.Y5N3.Size = New System.Drawing.Size(112, 24)
        Me.Y5N3.TabIndex = 23
        Me.Y5N3.Text = My.MySettings.Default.Y5N3
        Me.Y5N3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y5S3
        '
        Me.Y5S3.BackColor = System.Drawing.Color.White
        Me.Y5S3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y5S3.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y5S3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y5S3.Location = New System.Drawing.Point(294, 63)
        Me.Y5S3.Name = "Y5S3"
        Me.Y5S3.Size = New System.Drawing.Size(112, 25)
        Me.Y5S3.TabIndex = 24
        Me.Y5S3.Text = My.MySettings.Default.Y5S3
        Me.Y5S3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y5N2
        '
        Me.Y5N2.BackColor = System.Drawing.Color.White
        Me.Y5N2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y5N2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y5N2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y5N2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Y5N2.Location = New System.Drawing.Point(175, 40)
        Me.Y5N2.Name = "Y5N2"
        Me.Y5N2.Size = New System.Drawing.Size(112, 24)
        Me.Y5N2.TabIndex = 20
        Me.Y5N2.Text = My.MySettings.Default.Y5N2
        Me.Y5N2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y5S2
        '
        Me.Y5S2.BackColor = System.Drawing.Color.White
        Me.Y5S2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y5S2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y5S2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y5S2.Location = New System.Drawing.Point(175, 63)
        Me.Y5S2.Name = "Y5S2"
        Me.Y5S2.Size = New System.Drawing.Size(112, 25)
        Me.Y5S2.TabIndex = 21
        Me.Y5S2.Text = My.MySettings.Default.Y5S2
        Me.Y5S2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y5N1
        '
        Me.Y5N1.BackColor = System.Drawing.Color.White
        Me.Y5N1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y5N1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y5N1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y5N1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Y5N1.Location = New System.Drawing.Point(56, 40)
        Me.Y5N1.Name = "Y5N1"
        Me.Y5N1.Size = New System.Drawing.Size(112, 24)
        Me.Y5N1.TabIndex = 15
        Me.Y5N1.Text = My.MySettings.Default.Y5N1
        Me.Y5N1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y5S1
        '
        Me.Y5S1.BackColor = System.Drawing.Color.White
        Me.Y5S1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y5S1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Y5S1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Y5S1.Location = New System.Drawing.Point(56, 63)
        Me.Y5S1.Name = "Y5S1"
        Me.Y5S1.Size = New System.Drawing.Size(112, 25)
        Me.Y5S1.TabIndex = 17
        Me.Y5S1.Text = My.MySettings.Default.Y5S1
        Me.Y5S1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Yatky_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(772, 487)
        Me.Controls.Add(Me.Y12D6)
        Me.Controls.Add(Me.Y12D5)
        Me.Controls.Add(Me.Y12D4)
        Me.Controls.Add(Me.Y12D3)
        Me.Controls.Add(Me.Y12D2)
        Me.Controls.Add(Me.Y12D1)
        Me.Controls.Add(Me.Y10D6)
        Me.Controls.Add(Me.Y10D5)
        Me.Controls.Add(Me.Y10D4)
        Me.Controls.Add(Me.Y10D3)
        Me.Controls.Add(Me.Y10D2)
        Me.Controls.Add(Me.Y10D1)
        Me.Controls.Add(Me.Y6D6)
        Me.Controls.Add(Me.Y6D5)
        Me.Controls.Add(Me.Y6D4)
        Me.Controls.Add(Me.Y6D3)
        Me.Controls.Add(Me.Y6D2)
        Me.Controls.Add(Me.Y6D1)
        Me.Controls.Add(Me.Y5D6)
        Me.Controls.Add(Me.Y5D5)
        Me.Controls.Add(Me.Y5D4)
        Me.Controls.Add(Me.Y5D3)
        Me.Controls.Add(Me.Y5D2)
        Me.Controls.Add(Me.Y5D1)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Y12N6)
        Me.Controls.Add(Me.Y12S6)
        Me.Controls.Add(Me.Y12N5)
        Me.Controls.Add(Me.Y12S5)
        Me.Controls.Add(Me.Y12N4)
        Me.Controls.Add(Me.Y12S4)
        Me.Controls.Add(Me.Y12N3)
        Me.Controls.Add(Me.Y12S3)
        Me.Controls.Add(Me.Y12N2)
        Me.Controls.Add(Me.Y12S2)
        Me.Controls.Add(Label40)
        Me.Controls.Add(Me.Y12N1)
        Me.Controls.Add(Label42)
        Me.Controls.Add(Me.Y12S1)
        Me.Controls.Add(Label44)
        Me.Controls.Add(Me.Y10N6)
        Me.Controls.Add(Me.Y10S6)
        Me.Controls.Add(Me.Y10N5)
        Me.Controls.Add(Me.Y10S5)
        Me.Controls.Add(Me.Y10N4)
        Me.Controls.Add(Me.Y10S4)
        Me.Controls.Add(Me.Y10N3)
        Me.Controls.Add(Me.Y10S3)
        Me.Controls.Add(Me.Y10N2)
        Me.Controls.Add(Me.Y10S2)
        Me.Controls.Add(Label55)
        Me.Controls.Add(Me.Y10N1)
        Me.Controls.Add(Label57)
        Me.Controls.Add(Me.Y10S1)
        Me.Controls.Add(Label59)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Y6N6)
        Me.Controls.Add(Me.Y6S6)
        Me.Controls.Add(Me.Y6N5)
        Me.Controls.Add(Me.Y6S5)
        Me.Controls.Add(Me.Y6N4)
        Me.Controls.Add(Me.Y6S4)
        Me.Controls.Add(Me.Y6N3)
        Me.Controls.Add(Me.Y6S3)
        Me.Controls.Add(Me.Y6N2)
        Me.Controls.Add(Me.Y6S2)
        Me.Controls.Add(Label21)
        Me.Controls.Add(Me.Y6N1)
        Me.Controls.Add(Label23)
        Me.Controls.Add(Me.Y6S1)
        Me.Controls.Add(Label25)
        Me.Controls.Add(Me.Y5N6)
        Me.Controls.Add(Me.Y5S6)
        Me.Controls.Add(Me.Y5N5)
        Me.Controls.Add(Me.Y5S5)
        Me.Controls.Add(Me.Y5N4)
        Me.Controls.Add(Me.Y5S4)
        Me.Controls.Add(Me.Y5N3)
        Me.Controls.Add(Me.Y5S3)
        Me.Controls.Add(Me.Y5N2)
        Me.Controls.Add(Me.Y5S2)
        Me.Controls.Add(HráčLabel)
        Me.Controls.Add(Me.Y5N1)
        Me.Controls.Add(SkóreLabel)
        Me.Controls.Add(Me.Y5S1)
        Me.Controls.Add(DneLabel)
        Me.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Name = "Yatky_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Yatky - High Scores"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Y5N1 As System.Windows.Forms.Label
    Friend WithEvents Y5S1 As System.Windows.Forms.Label
    Friend WithEvents Y5N2 As System.Windows.Forms.Label
    Friend WithEvents Y5S2 As System.Windows.Forms.Label
    Friend WithEvents Y5N4 As System.Windows.Forms.Label
    Friend WithEvents Y5S4 As System.Windows.Forms.Label
    Friend WithEvents Y5N3 As System.Windows.Forms.Label
    Friend WithEvents Y5S3 As System.Windows.Forms.Label
    Friend WithEvents Y5N6 As System.Windows.Forms.Label
    Friend WithEvents Y5S6 As System.Windows.Forms.Label
    Friend WithEvents Y5N5 As System.Windows.Forms.Label
    Friend WithEvents Y5S5 As System.Windows.Forms.Label
    Friend WithEvents Y6N6 As System.Windows.Forms.Label
    Friend WithEvents Y6S6 As System.Windows.Forms.Label
    Friend WithEvents Y6N5 As System.Windows.Forms.Label
    Friend WithEvents Y6S5 As System.Windows.Forms.Label
    Friend WithEvents Y6N4 As System.Windows.Forms.Label
    Friend WithEvents Y6S4 As System.Windows.Forms.Label
    Friend WithEvents Y6N3 As System.Windows.Forms.Label
    Friend WithEvents Y6S3 As System.Windows.Forms.Label
    Friend WithEvents Y6N2 As System.Windows.Forms.Label
    Friend WithEvents Y6S2 As System.Windows.Forms.Label
    Friend WithEvents Y6N1 As System.Windows.Forms.Label
    Friend WithEvents Y6S1 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Y12N6 As System.Windows.Forms.Label
    Friend WithEvents Y12S6 As System.Windows.Forms.Label
    Friend WithEvents Y12N5 As System.Windows.Forms.Label
    Friend WithEvents Y12S5 As System.Windows.Forms.Label
    Friend WithEvents Y12N4 As System.Windows.Forms.Label
    Friend WithEvents Y12S4 As System.Windows.Forms.Label
    Friend WithEvents Y12N3 As System.Windows.Forms.Label
    Friend WithEvents Y12S3 As System.Windows.Forms.Label
    Friend WithEvents Y12N2 As System.Windows.Forms.Label
    Friend WithEvents Y12S2 As System.Windows.Forms.Label
    Friend WithEvents Y12N1 As System.Windows.Forms.Label
    Friend WithEvents Y12S1 As System.Windows.Forms.Label
    Friend WithEvents Y10N6 As System.Windows.Forms.Label
    Friend WithEvents Y10S6 As System.Windows.Forms.Label
    Friend WithEvents Y10N5 As System.Windows.Forms.Label
    Friend WithEvents Y10S5 As System.Windows.Forms.Label
    Friend WithEvents Y10N4 As System.Windows.Forms.Label
    Friend WithEvents Y10S4 As System.Windows.Forms.Label
    Friend WithEvents Y10N3 As System.Windows.Forms.Label
    Friend WithEvents Y10S3 As System.Windows.Forms.Label
    Friend WithEvents Y10N2 As System.Windows.Forms.Label
    Friend WithEvents Y10S2 As System.Windows.Forms.Label
    Friend WithEvents Y10N1 As System.Windows.Forms.Label
    Friend WithEvents Y10S1 As System.Windows.Forms.Label
    Friend WithEvents Y5D1 As System.Windows.Forms.Label
    Friend WithEvents Y5D2 As System.Windows.Forms.Label
    Friend WithEvents Y5D3 As System.Windows.Forms.Label
    Friend WithEvents Y5D4 As System.Windows.Forms.Label
    Friend WithEvents Y5D5 As System.Windows.Forms.Label
    Friend WithEvents Y5D6 As System.Windows.Forms.Label
    Friend WithEvents Y6D1 As System.Windows.Forms.Label
    Friend WithEvents Y6D2 As System.Windows.Forms.Label
    Friend WithEvents Y6D3 As System.Windows.Forms.Label
    Friend WithEvents Y6D4 As System.Windows.Forms.Label
    Friend WithEvents Y6D5 As System.Windows.Forms.Label
    Friend WithEvents Y6D6 As System.Windows.Forms.Label
    Friend WithEvents Y10D6 As System.Windows.Forms.Label
    Friend WithEvents Y10D5 As System.Windows.Forms.Label
    Friend WithEvents Y10D4 As System.Windows.Forms.Label
    Friend WithEvents Y10D3 As System.Windows.Forms.Label
    Friend WithEvents Y10D2 As System.Windows.Forms.Label
    Friend WithEvents Y10D1 As System.Windows.Forms.Label
    Friend WithEvents Y12D6 As System.Windows.Forms.Label
    Friend WithEvents Y12D5 As System.Windows.Forms.Label
    Friend WithEvents Y12D4 As System.Windows.Forms.Label
    Friend WithEvents Y12D3 As System.Windows.Forms.Label
    Friend WithEvents Y12D2 As System.Windows.Forms.Label
    Friend WithEvents Y12D1 As System.Windows.Forms.Label
End Class

Option Explicit On
Imports System.Math
Imports System.Object
Imports System.Drawing.Image

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Yatky_12DiceForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'Form level Declarations

End Class

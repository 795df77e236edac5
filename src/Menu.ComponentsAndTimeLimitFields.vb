' Declares part of the Menu form: its designer container, a stored point and an integer, with
' case-insensitive text comparison.
Option Compare Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Menu
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private mPrevPos As Drawing.Point
    Private tval As Integer

End Class

' Stand-in for the Adobe Acrobat PDF reader ActiveX control (AxAcroPDFLib).
' A plain Control that keeps the file it is given in src and shows its name; it renders nothing.
Imports System.ComponentModel

Namespace AxAcroPDFLib

    Public Class AxAcroPDF
        Inherits Control
        Implements ISupportInitialize

        Private _src As String = ""

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
        Public Property OcxState() As AxHost.State

        Public Property src() As String
            Get
                Return _src
            End Get
            Set(ByVal value As String)
                _src = If(value, "")
                Text = IO.Path.GetFileName(_src)
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

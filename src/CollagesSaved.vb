Option Compare Text

Imports System.Drawing.Image
Imports System.Drawing.Imaging
Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CollagesSaved
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A class-level Dim is Private. A new Point is (0,0).
    ''' </summary>
    Dim mPrevPos As Point = New Point()

    ''' <summary>
    ''' Code that reads the control fields should run after InitializeComponent, since until then
    ''' they hold Nothing.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the components throws, so the
        ' form's window handle and child controls are still released.
        Try
            ' Components are touched only on an explicit Dispose call. When disposing is False the
            ' call comes from the finalizer, where managed objects may already be finalized.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

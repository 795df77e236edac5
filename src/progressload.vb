' Fades the form in on load by raising its opacity in tenths, repainting and pausing after each
' step.
Option Compare Text

Imports System.Threading

Public Class progressload

    Private Sub progressload_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Me.AllowTransparency = True
            Me.TransparencyKey = Color.Black
            Dim Opacidad As Double
            For Opacidad = 0.0 To 1.1 Step 0.1
                Me.Opacity = Opacidad
                Me.Refresh()
                ' Each pause blocks the UI thread for 100 ms, so the fade delays the rest of
                ' loading.
                Thread.Sleep(100)
            Next
        Catch
        End Try
    End Sub
End Class

' Hands the embedded user guide to SaveResources with a fixed path, then opens that file when Help
' is clicked, showing a message box if either step throws.
Option Compare Text

Imports System.IO.MemoryStream
Imports System.Net.Mail


Partial Public Class CreatePic12
    Inherits System.Windows.Forms.Form


    Private Sub Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Help.Click
        Try
            SaveResources("C:\CmFiles\PelneliaUsersGuide.pdf", My.Resources.PelneliaUsersGuide)
            System.Diagnostics.Process.Start("C:\CmFiles\PelneliaUsersGuide.pdf")
        Catch
            ' Any exception from saving or opening lands here, and the message repeats itself in
            ' English and Spanish.
            MsgBox("You can also download it at: http://www.userguide.example or write us so we can send it to you threw email." & vbCr & vbCr & _
                   "Tambien lo puedes descargar en: http://www.userguide.example o escribirnos para enviárselo através de correo electrónico.")
        End Try
    End Sub
    End Class

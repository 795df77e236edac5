''' <summary>
''' Shows the personal start page address (CurrentPage, filled by CreatePic5 with the default page)
''' and is opened by a double-click on CreatePic21.
''' </summary>
Public Class Personal

    Private Sub CurrentPage_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CurrentPage.MouseClick
        Try
            System.Diagnostics.Process.Start("www." + CurrentPage.Text)
        Catch ex As Exception
        End Try
    End Sub
End Class

' Shows a PDF in an embedded viewer control and lets the user drag the window by its category
' panels. Opening a file sends the chosen path to both the viewer's src and a label that shows the
' current file. A single click on the viewer or a panel clears PelneliaSelect.MaxWebPreviewSrn
' unless one of PelneliaSelect's video or desk mix options is checked, and a double click checks
' it. The drag handlers share mPrevPos as the grab point inside the panel. Every handler swallows
' exceptions in an empty Catch.
Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    Private Sub PdfFileOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PdfFileOpen.Click
        Try
            ' On cancel, Reset returns the dialog's properties, including FileName, to their
            ' defaults, and the viewer and label keep the file they already show.
            If (OpenFileDialog1.ShowDialog() = DialogResult.Cancel) Then
                OpenFileDialog1.Reset()
            Else
                AxAcroPDF1.src = OpenFileDialog1.FileName
                pdfCurrentfile.Text = OpenFileDialog1.FileName
            End If
        Catch

        End Try
    End Sub

    Private Sub PDFdocumentViewer_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PDFdocumentViewer.MouseClick
        Try
            ' The Then branch is empty, so the preview setting is left alone while any of these
            ' mix or multiple-view options is checked and is cleared only otherwise.
            If PelneliaSelect.VideoDeskMix.Checked Or PelneliaSelect.VideoWeb.Checked Or PelneliaSelect.VideoMix.Checked Or PelneliaSelect.MultipleVideoView.Checked Or PelneliaSelect.MultipleVideoView.Checked Or PelneliaSelect.DeskMix.Checked Then
            Else
                PelneliaSelect.MaxWebPreviewSrn.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PDFdocumentViewer_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PDFdocumentViewer.MouseDoubleClick
        Try
            ' A double click checks the preview option whatever the mix options are.
            PelneliaSelect.MaxWebPreviewSrn.CheckState = CheckState.Checked
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CategorySelection3_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            ' This is the same rule as the viewer click, applied to this panel.
            If PelneliaSelect.VideoDeskMix.Checked Or PelneliaSelect.VideoWeb.Checked Or PelneliaSelect.VideoMix.Checked Or PelneliaSelect.MultipleVideoView.Checked Or PelneliaSelect.MultipleVideoView.Checked Or PelneliaSelect.DeskMix.Checked Then
            Else
                PelneliaSelect.MaxWebPreviewSrn.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CategorySelection3_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            PelneliaSelect.MaxWebPreviewSrn.CheckState = CheckState.Checked
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CategorySelection3_MouseMove1(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            ' newp is the cursor's offset from the grab point, in panel coordinates.
            Dim newp As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                Me.Cursor = Cursors.Cross
                ' Moving the form also moves the panel, so the next event's coordinates are
                ' measured from the new position. For example, a grab at (10,10) with the cursor
                ' at (15,12) gives newp (5,2), and the form moves 5 right and 2 down.
                Me.Location += newp
                ' This works out to the old mPrevPos, (10,10) in the example, so the grab point
                ' stays fixed for the whole drag.
                Me.mPrevPos = e.Location - newp
            Else
                ' With no left button held, the cursor point is saved as the grab point for the
                ' next drag.
                Me.mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CategorySelection4_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            If PelneliaSelect.VideoDeskMix.Checked Or PelneliaSelect.VideoWeb.Checked Or PelneliaSelect.VideoMix.Checked Or PelneliaSelect.MultipleVideoView.Checked Or PelneliaSelect.MultipleVideoView.Checked Or PelneliaSelect.DeskMix.Checked Then
            Else
                PelneliaSelect.MaxWebPreviewSrn.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CategorySelection4_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            PelneliaSelect.MaxWebPreviewSrn.CheckState = CheckState.Checked
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CategorySelection4_MouseMove1(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            ' This is the same dragging as the CategorySelection3 handler, and it shares mPrevPos
            ' with it.
            Dim newp As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                Me.Cursor = Cursors.Cross
                Me.Location += newp
                Me.mPrevPos = e.Location - newp
            Else
                Me.mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class

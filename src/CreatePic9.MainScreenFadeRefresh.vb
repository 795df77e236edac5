' Fades forms out and back in by stepping their Opacity in timed loops on the calling thread.
' RefreshScreen dims this form and CreatePic12 together, then raises CreatePic12 from zero and
' restores both to full opacity. refreshScreenOff does its fade only when one of CreatePic5's
' listed panels is showing, and then hides CreatePic12. Thread.Sleep blocks the thread for each
' whole fade, and any exception ends the method silently, keeping whatever steps already ran.
Partial Class CreatePic9
    Inherits System.Windows.Forms.Form

    Public Sub RefreshScreen()

        Try

            ' CreatePic12 is reset to zero first; the loop below then sets it to each step's value
            ' alongside this form.
            CreatePic12.Opacity = 0

            ' Nine steps, from 0.9 down to 0.1, 50 ms apart, take about 450 ms; Refresh makes each
            ' step paint while Sleep holds the thread.
            For opa = 90 To 10 Step -10
                Me.Opacity = opa / 100
                Me.Refresh()
                CreatePic12.Opacity = opa / 100
                CreatePic12.Refresh()
                Threading.Thread.Sleep(50)
            Next

            ' The fractional step makes op a Double. CreatePic12 rises from 0 in steps of 0.1, 100
            ' ms each, and Form.Opacity clamps any value past 1 to fully opaque.
            For op = 0 To 1.1 Step 0.1
                CreatePic12.Opacity = op
                CreatePic12.Refresh()
                Threading.Thread.Sleep(100)
            Next

            CreatePic12.Visible = True
            CreatePic12.TopMost = False
            Threading.Thread.Sleep(25)
            ' Because Form.Opacity clamps values above 1, 100 leaves both forms fully opaque.
            CreatePic12.Opacity = 100
            Me.Opacity = 100

        Catch ex As Exception

        End Try

    End Sub

    Public Sub refreshScreenOff()
        Try

            ' Branches are tested in order and only the first visible panel's branch runs. Every
            ' branch does the same 450 ms fade of CreatePic5 and CreatePic12.
            If CreatePic5.WebPreviewDisplay.Visible = True Then
                For opa = 90 To 10 Step -10
                    CreatePic5.Opacity = opa / 100
                    CreatePic5.Refresh()
                    CreatePic12.Opacity = opa / 100
                    CreatePic12.Refresh()
                    Threading.Thread.Sleep(50)
                Next
                ' CreatePic12 is hidden while still at 0.1, then only CreatePic5 is put back to
                ' full opacity, since 100 clamps to 1.
                CreatePic12.Visible = False
                CreatePic5.Opacity = 100
            ElseIf CreatePic5.cmplayer1.Visible = True Then
                For opa = 90 To 10 Step -10
                    CreatePic5.Opacity = opa / 100
                    CreatePic5.Refresh()
                    CreatePic12.Opacity = opa / 100
                    CreatePic12.Refresh()
                    Threading.Thread.Sleep(50)
                Next
                CreatePic12.Visible = False
                CreatePic5.Opacity = 100
            ElseIf CreatePic5.SpeechModule.Visible = True Then
                For opa = 90 To 10 Step -10
                    CreatePic5.Opacity = opa / 100
                    CreatePic5.Refresh()
                    CreatePic12.Opacity = opa / 100
                    CreatePic12.Refresh()
                    Threading.Thread.Sleep(50)
                Next
                CreatePic12.Visible = False
                CreatePic5.Opacity = 100
            ElseIf CreatePic5.CategorySelection.Visible = True Then
                For opa = 90 To 10 Step -10
                    CreatePic5.Opacity = opa / 100
                    CreatePic5.Refresh()
                    CreatePic12.Opacity = opa / 100
                    CreatePic12.Refresh()
                    Threading.Thread.Sleep(50)
                Next
                CreatePic12.Visible = False
                CreatePic5.Opacity = 100
            ElseIf CreatePic5.MyPicturesDisplay.Visible = True Then
                For opa = 90 To 10 Step -10
                    CreatePic5.Opacity = opa / 100
                    CreatePic5.Refresh()
                    CreatePic12.Opacity = opa / 100
                    CreatePic12.Refresh()
                    Threading.Thread.Sleep(50)
                Next
                CreatePic12.Visible = False
                CreatePic5.Opacity = 100
            ElseIf CreatePic5.PelneliaFileExplorer.Visible = True Then
                For opa = 90 To 10 Step -10
                    CreatePic5.Opacity = opa / 100
                    CreatePic5.Refresh()
                    CreatePic12.Opacity = opa / 100
                    CreatePic12.Refresh()
                    Threading.Thread.Sleep(50)
                Next
                CreatePic12.Visible = False
                CreatePic5.Opacity = 100
            ElseIf CreatePic5.PDFdocumentViewer.Visible = True Then
                For opa = 90 To 10 Step -10
                    CreatePic5.Opacity = opa / 100
                    CreatePic5.Refresh()
                    CreatePic12.Opacity = opa / 100
                    CreatePic12.Refresh()
                    Threading.Thread.Sleep(50)
                Next
                CreatePic12.Visible = False
                CreatePic5.Opacity = 100
            Else
                CreatePic5.Opacity = 100
            End If
        Catch ex As Exception

        End Try

    End Sub


End Class

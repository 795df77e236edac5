''' <summary>
''' Shows a timed notice that fades in on load, starts Timer2 and closes itself when timercount runs
''' out, fading out as it closes; every handler swallows its exceptions.
''' </summary>
Public Class UserMessage2
    Dim mPrevPos As New Point
    Public timercount As Integer = 5

    Private Sub UserMessage2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            Me.AllowTransparency = True
            For opac As Double = 0 To 1.1 Step 0.1
                Me.Opacity = opac
                Me.Refresh()
                System.Threading.Thread.Sleep(75)
            Next

            Me.Size = New System.Drawing.Size(677, 65)
            Timer2.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try
            ' Hides CreatePic12 on every tick while any of the three PelneliaSelect video options
            ' is checked.
            If PelneliaSelect.VideoWeb.Checked Or PelneliaSelect.VideoMix.Checked Or PelneliaSelect.MultipleVideoView.Checked = True Then
                CreatePic12.Visible = False
            End If

            ' From 5 the sixth tick closes the form; the reset lets a reused instance count down
            ' again.
            If timercount = 0 Then
                Timer2.Enabled = False
                timercount = 5
                Me.Close()
            Else
                timercount = timercount - 1
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub UserMessage2_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Nine 50 ms steps from 0.9 to 0.1 delay closing by about half a second.
            For opac As Int32 = 90 To 10 Step -10
                Me.Opacity = opac / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
            Next
        Catch ex As Exception

        End Try
    End Sub
End Class

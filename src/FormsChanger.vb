Public Class FormsChanger

    'Save resources
    Public Sub SaveResources(filepath As String, ByVal file As Object)
        Try
            Dim buffer() As Byte = CType(file, Byte())
            My.Computer.FileSystem.WriteAllBytes(filepath, buffer, False)
        Catch
        End Try
    End Sub

    'This procedure turns on the manual frame size changer
    Private Sub ScanBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScanBtn.Click
        Try
            ScanBtn.Visible = False
            ScanBtnOff.Visible = True
            ' ScanBtn and ScanBtnOff share one spot, so exactly one is visible.
            PictureFrameSizer.ChangeFrameSize.CheckState = CheckState.Checked
        Catch ex As Exception
        End Try
    End Sub

    'This procedure turns off the manual frame size changer
    Private Sub ScanBtnOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScanBtnOff.Click
        Try
            ScanBtn.Visible = True
            ScanBtnOff.Visible = False
            PictureFrameSizer.ChangeFrameSize.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub

    'This procedure manages the form opacity
    Private Sub FormsChanger_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            ' The fade runs 90% down to 10%, 9 steps of 50 ms, before the close goes on.
            For h = 90 To 10 Step -10
                Opacity = h / 100
                Refresh()
                Threading.Thread.Sleep(50)
            Next h
        Catch ex As Exception
        End Try
    End Sub

    'This procedure passes the pressed key to the player's key routine
    Private Sub FormsChanger_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try
            CPlayer.keydwnRoutine()
        Catch ex As Exception
        End Try
    End Sub

    'This procedure manages the form opacity
    Private Sub FormsChanger_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            AllowTransparency = True
            ' The form's black background becomes see-through, so only the buttons show.
            TransparencyKey = Color.Black
            ' Each step sleeps 100 ms on the UI thread, and Refresh repaints because no messages
            ' run during the loop.
            For g = 0 To 1.1 Step 0.1
                Opacity = g
                Refresh()
                Threading.Thread.Sleep(100)
            Next g
        Catch
        End Try
    End Sub

    'This variable hold the previous coordinates when the form is being moved
    Dim mPrevPos As New Point

    'This procedure moves a borderless form.
    Private Sub FormsChanger_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        Try
            Dim shift As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Cursor = Cursors.Cross
                Location += shift
                ' The form moved by shift, so the cursor now sits shift closer to the grab point;
                ' storing e.Location - shift keeps the grab offset. Example: grabbed at (10,5),
                ' mouse at (13,5), shift (3,0), form moves 3 right, and (10,5) stays stored.
                mPrevPos = e.Location - shift
            Else
                ' With no button held, the position is only recorded, so the first drag step
                ' measures from here.
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

    'This procedure close the form after the close button is clicked
    Private Sub ScanClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScanClose.Click
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    'This procedure minimizes the form after the minimize button is clicked
    Private Sub ScanPics_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScanPics.Click
        Try
            WindowState = FormWindowState.Minimized
        Catch ex As Exception
        End Try
    End Sub

    'This procedure moves a borderless form.
    Private Sub MesgFont_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MesgFont.MouseMove
        Try
            Dim shift As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Cursor = Cursors.Cross
                Location += shift
                mPrevPos = e.Location - shift
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class

''' <summary>
''' Borderless, always-on-top 32x32 link widget. It is dragged by the picture or by the left and top
''' edges; a picture dropped on it replaces the icon, and a double-click fades it and opens the
''' link of the week.
''' </summary>
Public Class BIBLE
    Public mPrevPos As New Point

    Private Sub BIBLE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.AllowTransparency = True
            CreatePictureBox1.AllowDrop = True
            CreatePictureBox1.Dock = DockStyle.Fill
            Me.Size = New System.Drawing.Size(32, 32)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreatePictureBox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragEnter
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreatePictureBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                ' Only the first file is used when several are dropped.
                Dim fileList() As String = e.Data.GetData(DataFormats.FileDrop)
                Dim path As String = fileList(0)
                Dim oldImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Load(path)
                Dim bmp As New Bitmap(CreatePictureBox1.Image, New Size(320, 240))
                bmp.SetResolution(320, 240)
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = bmp
                loadedImage.Dispose()
                ' Its loading and error pictures are kept for later loads, so they are not disposed.
                If oldImage IsNot Nothing AndAlso oldImage IsNot CreatePictureBox1.InitialImage AndAlso oldImage IsNot CreatePictureBox1.ErrorImage Then
                    oldImage.Dispose()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreatePictureBox1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick
        Try
            For i As Integer = 90 To 10 Step -10
                Me.Opacity = i / 100
                Me.Refresh()
                Threading.Thread.Sleep(100)
            Next
            ' Opacity is clamped to 1.0, so 100 restores full opacity.
            Me.Opacity = 100
            Process.Start("www." & CreatePic14.LinkWeek.Text)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreatePictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Try
            Dim mDiff As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Cursor = Cursors.Cross
                Me.Location = Location + mDiff
                mPrevPos = e.Location - mDiff
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Panel3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove, Panel4.MouseMove
        Try
            Dim mDiff As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location = Location + mDiff
                mPrevPos = e.Location - mDiff
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class

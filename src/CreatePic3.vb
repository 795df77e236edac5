''' <summary>
''' Borderless picture frame of the second video selection (PelneliaSelect's VidPlay2 plays
''' PlayerControl.ListBox2 on cmplayer1). Panel4 (top) and Panel3 (left) move it; a picture dropped
''' on it is shown in CreatePictureBox1.
''' </summary>
Public Class CreatePic3
    Public mPrevPos As New Point
    Private _mouseDown As Boolean = False

    Private Sub CreatePic3_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            Dim x As Integer = 90
            Do
                Me.Opacity = x / 100
                Me.Refresh()
                Threading.Thread.Sleep(50)
                x -= 10
            Loop Until x < 10
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreatePic3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, Panel3.MouseMove, Panel4.MouseMove
        Try
            Dim DeltaPos As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += DeltaPos
                mPrevPos = e.Location - DeltaPos
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    Private Sub CreatePic3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Me.AllowTransparency = True
            CreatePictureBox1.AllowDrop = True
            Dim y As Double = 0
            Do
                Me.Opacity = y
                Me.Refresh()
                Threading.Thread.Sleep(50)
                y += 0.1
            Loop Until y > 1.1
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreatePic3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            CPlayer.keydwnRoutine()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreatePictureBox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragEnter, Me.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub

    Private Sub CreatePictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Try
            If PictureFrameSizer.ChangeFrameSize.Checked Then
                If _mouseDown Then
                    Me.Width = e.X
                Else
                    If e.X >= Me.Width - 3 Then
                        Me.Cursor = System.Windows.Forms.Cursors.VSplit
                    Else
                        Me.Cursor = System.Windows.Forms.Cursors.Default
                    End If
                End If
                If _mouseDown Then
                    Me.Height = e.Y
                Else
                    If e.Y >= Me.Height - 3 Then
                        Me.Cursor = System.Windows.Forms.Cursors.HSplit
                    Else
                        Me.Cursor = Me.Cursor
                    End If
                End If
            Else
                Dim DeltaPos As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    Me.Cursor = System.Windows.Forms.Cursors.Cross
                    Me.Location += DeltaPos
                    mPrevPos = e.Location - DeltaPos
                Else
                    mPrevPos = e.Location
                End If
            End If
        Catch
        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            Dim htdivx As Integer
            Dim offsetY As Integer
            Dim rndx As Integer
            Dim rndY As Integer
            ' The text box holds seconds; Interval wants milliseconds. Example: "5" gives 5000.
            Try
                Timer1.Interval = CInt(CPlayer.PicListTime11.Text) * 1000
            Catch
            End Try

            Dim generator As New System.Random(Guid.NewGuid().GetHashCode())
            Dim rndwdth As Random = New Random(Guid.NewGuid().GetHashCode())

            If CPlayer.PopOutAutoMovmnt.CheckState = CheckState.Checked Then
                rndx = generator.Next(0, 300)
                rndY = rndwdth.Next(0, 1024)
                Me.Location = New Point(rndx + htdivx, rndY + offsetY)
            End If

            If CPlayer.PopOutsWidth.CheckState = CheckState.Checked Then
                Dim rndw As Random = New Random(Guid.NewGuid().GetHashCode())
                Dim valuew As Integer = rndw.Next(0, 1024)
                Me.Width = valuew
            End If

            If CPlayer.PopOutsHeight.CheckState = CheckState.Checked Then
                Dim rndh As Random = New Random(Guid.NewGuid().GetHashCode())
                Dim valueH As Integer = rndh.Next(0, 1024)
                Me.Height = valueH
            End If

            If CPlayer.PopOutAutoMoveRsize.CheckState = CheckState.Checked Then
                Dim rndx2 As Integer = generator.Next(0, 300)
                Dim rndY2 As Integer = rndwdth.Next(0, 1024)
                Me.Size = New Size(rndx2, rndY2 + offsetY)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreatePictureBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop, Me.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim paths As String() = e.Data.GetData(DataFormats.FileDrop)
                ' Only the first dropped file is used, redrawn as a 320x240 bitmap.
                Dim Name As String = paths(0)
                Dim oldImage As Image = Me.CreatePictureBox1.Image
                Me.CreatePictureBox1.Load(Name)
                Dim newSize As New Size(320, 240)
                Dim original As Bitmap = New Bitmap(Me.CreatePictureBox1.Image, newSize)
                original.SetResolution(320, 240)
                Dim loadedImage As Image = Me.CreatePictureBox1.Image
                Me.CreatePictureBox1.Image = original
                loadedImage.Dispose()
                ' Its loading and error pictures are kept for later loads, so they are not disposed.
                If oldImage IsNot Nothing AndAlso oldImage IsNot Me.CreatePictureBox1.InitialImage AndAlso oldImage IsNot Me.CreatePictureBox1.ErrorImage Then
                    oldImage.Dispose()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreatePictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseUp
        Try
            If PictureFrameSizer.ChangeFrameSize.Checked Then
                _mouseDown = False
                Me.Cursor = System.Windows.Forms.Cursors.HSplit
            End If
        Catch
        End Try
    End Sub

    Private Sub CreatePictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDown
        Try
            If PictureFrameSizer.ChangeFrameSize.Checked Then
                _mouseDown = True
                Me.Cursor = System.Windows.Forms.Cursors.HSplit
            End If
        Catch
        End Try
    End Sub

    Private Sub cmplayer1_MediaError(ByVal sender As System.Object, ByVal e As AxWMPLib._WMPOCXEvents_MediaErrorEvent) Handles cmplayer1.MediaError
        Try
            ' A media error picks another entry of the second selection list and loads it.
            Dim generator As New System.Random(Guid.NewGuid().GetHashCode())
            Dim DataBB As Integer = PlayerControl.ListBox2.Items.Count
            Dim value As Integer = generator.Next(1, DataBB + 1)
            PlayerControl.ListBox2.SelectedIndex = value - 1
            cmplayer1.URL = PlayerControl.ListBox2.SelectedItem
            cmplayer1.Visible = True
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        Try
            ' Polled once a second; a new video is chosen only after the player reports stopped.
            If cmplayer1.playState = WMPLib.WMPPlayState.wmppsStopped Then
                cmplayer1.URL = Nothing
                If PelneliaSelect.RepeatVid2.CheckState = CheckState.Checked Then
                    ' Repeat replays the saved second selection.
                    cmplayer1.URL = My.Settings.soundsel2
                    cmplayer1.Visible = True
                Else
                    If PlayerControl.ListBox2.Items.Count > 0 Then
                        cmplayer1.Refresh()
                        Try
                            Dim generator As New System.Random(Guid.NewGuid().GetHashCode())
                            Dim DataBB As Integer = PlayerControl.ListBox2.Items.Count
                            Dim value As Integer = generator.Next(1, DataBB + 1)
                            PlayerControl.ListBox2.SelectedIndex = value - 1
                            cmplayer1.URL = PlayerControl.ListBox2.SelectedItem
                            cmplayer1.Visible = True
                        Catch
                            cmplayer1.Refresh()
                            Dim generator As New System.Random(Guid.NewGuid().GetHashCode())
                            Dim DataBB As Integer = PlayerControl.ListBox2.Items.Count
                            Dim value As Integer = generator.Next(1, DataBB + 1)
                            PlayerControl.ListBox2.SelectedIndex = value - 1
                            cmplayer1.URL = PlayerControl.ListBox2.SelectedItem
                            cmplayer1.Visible = True
                        End Try
                    Else
                        ' With an empty list the polling, the player and PelneliaSelect.Timer10
                        ' (the second selection's timer, see VidStop2) are switched off.
                        Timer5.Enabled = False
                        cmplayer1.Visible = False
                        PelneliaSelect.Timer10.Enabled = False
                    End If
                End If
            End If
        Catch ex As Exception
            cmplayer1.URL = PlayerControl.ListBox2.SelectedItem
            cmplayer1.settings.volume = PelneliaSelect.TrackBar2.Value
            Timer5.Start()
        End Try
    End Sub
End Class

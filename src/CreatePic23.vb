' Shows a picture window that takes an image file by drag and drop, moves with the mouse, resizes
' by following the cursor, changes the color of its panels, and on double-click fades out and then
' opens a web page. Pressing Panel1 or Panel2 records the form edge and cursor position through
' sync or sync2 and starts Timer2 or Timer3. Each tick of those timers sets the width or height to
' the gap between that edge and the cursor, then samples both again, and releasing the button
' stops the timer. Timer4 grows or shrinks the panels by 2 pixels per tick while a panel is held,
' either here alone or across the other picture forms as well. The double-click fade starts
' Timer1, which picks one of ten link sources, opens it, and disables itself.
Option Compare Text

Imports System
Imports System.Data
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Drawing.Color
Imports System.Drawing.Drawing2D
Imports System.IO
Imports System.Resources
Imports System.Threading


Public Class CreatePic23
    ''' <summary>
    ''' Last mouse position in the client coordinates of the control under the cursor, shared by the
    ''' picture box, Panel3 and Panel4 move handlers. While the left button is held it stays at the
    ''' grab point, so the offset of each new position from it is how far the form must shift.
    ''' </summary>
    Public mPrevPos As New Point
    Dim _mouseDown As Boolean = False


    ''' <summary>
    ''' AllowDrop must be on for the picture box to raise DragEnter and DragDrop. Docking it to fill
    ''' makes it follow the form size set by Timer2 and Timer3. The form starts at 20 by 18 pixels.
    ''' </summary>
    Private Sub CreatePic23_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.AllowTransparency = True
            CreatePictureBox1.AllowDrop = True
            CreatePictureBox1.Dock = DockStyle.Fill
            Me.Size = New System.Drawing.Size(20, 18)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Try
            Dim RandomNumber As Integer
            ' A new GUID's hash seeds each Random, so two instances created within the same clock
            ' tick still differ. Next(1, 11) excludes its upper bound, so RandomNumber is an
            ' integer from 1 to 10, each equally likely.
            Dim RandomClass As Random = New Random(Guid.NewGuid().GetHashCode())
            RandomNumber = RandomClass.Next(1, 11)
            If RandomNumber = 1 Then
                Try
                    If CreateText1.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." + CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." + CreateText1.Text1.Text)
                    End If
                Catch ex As Exception
                    ' If this fallback launch also throws, the exception leaves the inner block
                    ' and is handled by the catch at the end of the method.
                    System.Diagnostics.Process.Start("www." + CreatePic14.LinkWeek.Text)
                End Try
            ElseIf RandomNumber = 2 Then
                Try
                    If CreateText2.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." + CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." + CreateText2.Text1.Text)
                    End If
                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." + CreatePic14.LinkWeek.Text)
                End Try
            ElseIf RandomNumber = 3 Then
                Try
                    If CreateText3.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." + CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." + CreateText3.Text1.Text)
                    End If
                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." + CreatePic14.LinkWeek.Text)
                End Try
            ElseIf RandomNumber = 4 Then
                Try
                    If CreateText4.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." + CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." + CreateText4.Text1.Text)
                    End If
                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." + CreatePic14.LinkWeek.Text)
                End Try
            ElseIf RandomNumber = 5 Then
                Try
                    If CreateText5.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." + CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." + CreateText5.Text1.Text)
                    End If
                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." + CreatePic14.LinkWeek.Text)
                End Try
            ElseIf RandomNumber = 6 Then
                Try
                    If CreateText6.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." + CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." + CreateText6.Text1.Text)
                    End If
                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." + CreatePic14.LinkWeek.Text)
                End Try
            ElseIf RandomNumber = 7 Then
                Try
                    If CreateText7.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." + CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." + CreateText7.Text1.Text)
                    End If
                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." + CreatePic14.LinkWeek.Text)
                End Try
            ElseIf RandomNumber = 8 Then
                ' Branches 8 to 10 open the downloaded link, or saved link 1, 2 or 3 respectively
                ' when the file is empty. If the request or the read throws, the inner catch falls
                ' back to the same CreateText/LinkWeek choice.
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable() Then
                    Try
                        Dim request As System.Net.HttpWebRequest = System.Net.HttpWebRequest.Create("https://files.example/newslinks/NewsPageLink.txt")
                        Dim newspageText As String
                        Using response As System.Net.HttpWebResponse = request.GetResponse()
                            Dim reader As System.IO.StreamReader = New System.IO.StreamReader(response.GetResponseStream())
                            newspageText = reader.ReadToEnd()
                            reader.Close()
                            response.Close()
                        End Using

                        ' An empty body uses the same CreateText1-then-LinkWeek chain as branch 1.
                        If newspageText.ToString = "" Then
                            Try
                                If CreateText1.Text1.Text = "" Then
                                    System.Diagnostics.Process.Start("www." + CreatePic14.LinkWeek.Text)
                                Else
                                    System.Diagnostics.Process.Start("www." + CreateText1.Text1.Text)
                                End If
                            Catch ex As Exception
                                System.Diagnostics.Process.Start("www." + CreatePic14.LinkWeek.Text)
                            End Try
                        Else
                            Try
                                ' A launch failure with the downloaded text goes straight to
                                ' LinkWeek and does not try CreateText1.
                                System.Diagnostics.Process.Start("www." + newspageText)
                            Catch ex As Exception
                                System.Diagnostics.Process.Start("www." + CreatePic14.LinkWeek.Text)
                            End Try
                        End If


                    Catch ex As Exception
                        ' Reached when the request, the response or the read throws, for example
                        ' on a timeout or an HTTP error status.
                        Try
                            If CreateText1.Text1.Text = "" Then
                                System.Diagnostics.Process.Start("www." + CreatePic14.LinkWeek.Text)
                            Else
                                System.Diagnostics.Process.Start("www." + CreateText1.Text1.Text)
                            End If
                        Catch ex2 As Exception
                            System.Diagnostics.Process.Start("www." + CreatePic14.LinkWeek.Text)
                        End Try
                    End Try
                Else
                    ' With no network interface available the download is skipped, and branch 8
                    ' behaves exactly like branch 1.
                    Try
                        If CreateText1.Text1.Text = "" Then
                            System.Diagnostics.Process.Start("www." + CreatePic14.LinkWeek.Text)
                        Else
                            System.Diagnostics.Process.Start("www." + CreateText1.Text1.Text)
                        End If
                    Catch ex As Exception
                        System.Diagnostics.Process.Start("www." + CreatePic14.LinkWeek.Text)
                    End Try
                End If

            ElseIf RandomNumber = 9 Then
                ' Branch 9 repeats branch 8 with the second link file and CreateText2 as its
                ' fallback.
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable() Then
                    Try
                        Dim request As System.Net.HttpWebRequest = System.Net.HttpWebRequest.Create("https://files.example/newslinks/NewsPageLink2.txt")
                        Dim newspageText As String
                        Using response As System.Net.HttpWebResponse = request.GetResponse()
                            Dim reader As System.IO.StreamReader = New System.IO.StreamReader(response.GetResponseStream())
                            newspageText = reader.ReadToEnd()
                            reader.Close()
                            response.Close()
                        End Using
                        If newspageText.ToString = "" Then
                            Try
                                If CreateText2.Text1.Text = "" Then
                                    System.Diagnostics.Process.Start("www." + CreatePic14.LinkWeek.Text)
                                Else
                                    System.Diagnostics.Process.Start("www." + CreateText2.Text1.Text)
                                End If
                            Catch ex As Exception
                                System.Diagnostics.Process.Start("www." + CreatePic14.LinkWeek.Text)
                            End Try
                        Else
                            Try
                                System.Diagnostics.Process.Start("www." + newspageText)
                            Catch ex As Exception
                                System.Diagnostics.Process.Start("www." + CreatePic14.LinkWeek.Text)
                            End Try
                        End If
                    Catch ex As Exception
                        Try
                            If CreateText2.Text1.Text = "" Then
                                System.Diagnostics.Process.Start("www." + CreatePic14.LinkWeek.Text)
                            Else
                                System.Diagnostics.Process.Start("www." + CreateText2.Text1.Text)
                            End If
                        Catch ex2 As Exception
                            System.Diagnostics.Process.Start("www." + CreatePic14.LinkWeek.Text)
                        End Try
                    End Try
                Else
                    Try
                        If CreateText2.Text1.Text = "" Then
                            System.Diagnostics.Process.Start("www." + CreatePic14.LinkWeek.Text)
                        Else
                            System.Diagnostics.Process.Start("www." + CreateText2.Text1.Text)
                        End If
                    Catch ex As Exception
                        System.Diagnostics.Process.Start("www." + CreatePic14.LinkWeek.Text)
                    End Try
                End If

            ElseIf RandomNumber = 10 Then
                ' Branch 10 repeats branch 8 with the third link file and CreateText3 as its
                ' fallback.
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable() Then
                    Try
                        Dim request As System.Net.HttpWebRequest = System.Net.HttpWebRequest.Create("https://files.example/newslinks/NewsPageLink3.txt")
                        Dim newspageText As String
                        Using response As System.Net.HttpWebResponse = request.GetResponse()
                            Dim reader As System.IO.StreamReader = New System.IO.StreamReader(response.GetResponseStream())
                            newspageText = reader.ReadToEnd()
                            reader.Close()
                            response.Close()
                        End Using

                        If newspageText.ToString = "" Then
                            Try
                                If CreateText3.Text1.Text = "" Then
                                    System.Diagnostics.Process.Start("www." + CreatePic14.LinkWeek.Text)
                                Else
                                    System.Diagnostics.Process.Start("www." + CreateText3.Text1.Text)
                                End If
                            Catch ex As Exception
                                System.Diagnostics.Process.Start("www." + CreatePic14.LinkWeek.Text)
                            End Try
                        Else
                            Try
                                System.Diagnostics.Process.Start("www." + newspageText)
                            Catch ex As Exception
                                System.Diagnostics.Process.Start("www." + CreatePic14.LinkWeek.Text)
                            End Try
                        End If
                    Catch ex As Exception
                        Try
                            If CreateText3.Text1.Text = "" Then
                                System.Diagnostics.Process.Start("www." + CreatePic14.LinkWeek.Text)
                            Else
                                System.Diagnostics.Process.Start("www." + CreateText3.Text1.Text)
                            End If
                        Catch ex2 As Exception
                            System.Diagnostics.Process.Start("www." + CreatePic14.LinkWeek.Text)
                        End Try
                    End Try
                Else
                    Try
                        If CreateText3.Text1.Text = "" Then
                            System.Diagnostics.Process.Start("www." + CreatePic14.LinkWeek.Text)
                        Else
                            System.Diagnostics.Process.Start("www." + CreateText3.Text1.Text)
                        End If
                    Catch ex As Exception
                        System.Diagnostics.Process.Start("www." + CreatePic14.LinkWeek.Text)
                    End Try
                End If
            End If
        Catch ex2 As Exception
            Try
                ' Catches any exception that an inner catch did not handle, most often one raised
                ' by a fallback launch. A failure here is swallowed, so the timer is still
                ' disabled below.
                System.Diagnostics.Process.Start("http://www.picturelauncher.example")
            Catch ex As Exception
            End Try
        End Try
        ' Disabling the timer after the first tick makes each Timer1.Start produce a single
        ' launch. The double-click handler is what starts it again.
        Timer1.Enabled = False
    End Sub

    Private Sub CreatePictureBox1_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragEnter
        Try
            ' Only file drops get an effect. Any other data leaves Effect at None, so the drop is
            ' refused and DragDrop is not raised for it.
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreatePictureBox1_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick
        Try
            ' OpacityLevel steps through 90, 80 and so on down to 10, which is nine frames at 100
            ' ms each, about 0.9 seconds. Sleep blocks the UI thread, so Refresh is needed to
            ' paint each frame, and the window takes no input during the fade.
            Dim OpacityLevel As Integer = 90
            Do
                Me.Opacity = (OpacityLevel / 100)
                Me.Refresh()
                Thread.Sleep(100)
                OpacityLevel += -10
            Loop While OpacityLevel >= 10
            ' Restores the window to fully opaque after the last 10% frame.
            Me.Opacity = 100
            ' The link opens on Timer1's first tick, after its interval has passed, not at the
            ' moment of the double-click.
            Timer1.Start()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreatePictureBox1_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                ' When several files are dropped, only the first path is used.
                Dim pathArray() = DirectCast(e.Data.GetData(DataFormats.FileDrop), String())
                Dim oneFilePath As String = pathArray(0)
                ' The current image is captured before Load replaces it, so it can still be
                ' disposed afterwards.
                Dim oldImage As Image = Me.CreatePictureBox1.Image
                Me.CreatePictureBox1.Load(oneFilePath)
                Dim newsize As New Size(320, 240)
                ' The Bitmap constructor stretches the image to exactly 320 by 240 whatever its
                ' aspect ratio, so a 1920 by 1080 photo becomes 320 by 240. SetResolution then
                ' changes only the DPI metadata, not the pixel count.
                Dim resized As New Bitmap(CreatePictureBox1.Image, newsize)
                resized.SetResolution(320, 240)
                Dim loadedImage As Image = Me.CreatePictureBox1.Image
                Me.CreatePictureBox1.Image = resized
                ' The full-size image loaded from the file is released once the resized copy is
                ' showing, so only the small bitmap stays in memory.
                loadedImage.Dispose()
                ' Its loading and error pictures are kept for later loads, so they are not disposed.
                If oldImage IsNot Nothing AndAlso oldImage IsNot Me.CreatePictureBox1.InitialImage AndAlso oldImage IsNot Me.CreatePictureBox1.ErrorImage Then
                    oldImage.Dispose()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreatePictureBox1_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Try
            ' The offset of the pointer from the stored grab point. For example, grabbed at (10,
            ' 10) and now at (15, 12), it is (5, 2).
            Dim pAdjust As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Cursor = Cursors.Cross
                ' Moving the form by the offset shifts the client area under the pointer. The next
                ' event then reports roughly the grab point again, so the same spot on the picture
                ' stays under the cursor.
                Me.Location += pAdjust
                ' e.Location minus pAdjust equals the old mPrevPos, so the grab point stays fixed
                ' for the whole drag. In the example, (15, 12) minus (5, 2) gives back (10, 10).
                mPrevPos = e.Location - pAdjust
            Else
                ' With no button held, the position simply follows the pointer, so the first move
                ' of a new drag measures from where the press happened.
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' alx is the form's left edge and clx the cursor X, both in screen coordinates and both
    ''' sampled by sync.
    ''' </summary>
    Dim alx As Integer
    Dim clx As Integer
    ''' <summary>
    ''' While Panel1 is held, the width becomes the distance from the form's left edge to the
    ''' cursor. With the edge at 200 and the cursor at 520 the form is 320 wide. sync then
    ''' resamples, so the next tick follows wherever the cursor has moved.
    ''' </summary>
    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        Try
            Me.Width = clx - alx
            Me.sync()
            ' In all-frames mode the same width is copied to each listed picture form, so they
            ' stay the same width as this one.
            If PictureFrameSizer.ResizeIFramesAll.Checked Then
                CreatePic1.Width = clx - alx
                CreatePic3.Width = clx - alx
                CreatePic4.Width = clx - alx
                CreatePic5.Width = clx - alx
                CreatePic6.Width = clx - alx
                CreatePic7.Width = clx - alx
                CreatePic8.Width = clx - alx
                CreatePic9.Width = clx - alx
                PLAYLISTCOLOR.Width = clx - alx
                CreatePic11.Width = clx - alx
                CreatePic12.Width = clx - alx
                CreatePic13.Width = clx - alx
                CreatePic14.Width = clx - alx
                CreatePic15.Width = clx - alx
                CreatePic16.Width = clx - alx
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' alxH is the form's top edge and clxh the cursor Y, both in screen coordinates and both
    ''' sampled by sync2.
    ''' </summary>
    Dim alxH As Integer
    Dim clxh As Integer
    ''' <summary>
    ''' The vertical counterpart of Timer2: while Panel2 is held, the height tracks the cursor's
    ''' distance below the form's top edge and is copied to the other forms in all-frames mode.
    ''' </summary>
    Private Sub Timer3_Tick(sender As System.Object, e As System.EventArgs) Handles Timer3.Tick
        Try
            Me.Height = clxh - alxH
            sync2()
            If PictureFrameSizer.ResizeIFramesAll.Checked Then
                CreatePic1.Height = clxh - alxH
                CreatePic3.Height = clxh - alxH
                CreatePic4.Height = clxh - alxH
                CreatePic5.Height = clxh - alxH
                CreatePic6.Height = clxh - alxH
                CreatePic7.Height = clxh - alxH
                CreatePic8.Height = clxh - alxH
                CreatePic9.Height = clxh - alxH
                PLAYLISTCOLOR.Height = clxh - alxH
                CreatePic11.Height = clxh - alxH
                CreatePic12.Height = clxh - alxH
                CreatePic13.Height = clxh - alxH
                CreatePic14.Height = clxh - alxH
                CreatePic15.Height = clxh - alxH
                CreatePic16.Height = clxh - alxH
            End If
        Catch ex As Exception
        End Try
    End Sub

    Dim down As Boolean = False
    Private Sub Timer4_Tick(sender As System.Object, e As System.EventArgs) Handles Timer4.Tick
        Try
            ' Outside all-frames mode only this form's panels change: Panel1 and Panel3 in width,
            ' Panel2 and Panel4 in height, by 2 pixels per tick. Holding for ten ticks changes
            ' each by 20 pixels. If both the increase and reduce options are checked, the two
            ' blocks cancel out within the tick.
            If PictureFrameSizer.ResizeIFrameInc.Checked And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Panel1.Width += 2
                Panel2.Height += 2
                Panel3.Width += 2
                Panel4.Height += 2
            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Panel1.Width -= 2
                Panel2.Height -= 2
                Panel3.Width -= 2
                Panel4.Height -= 2
            End If

            ' In all-frames mode the 2-pixel reduction is applied to the same four panels on this
            ' form and on every listed form, which keeps them equal in size.
            If PictureFrameSizer.ResizeIFramesAll.Checked And PictureFrameSizer.ResizeIFrameReduc.Checked Then
                CreatePic1.Panel1.Width -= 2
                CreatePic1.Panel2.Height -= 2
                CreatePic1.Panel3.Width -= 2
                CreatePic1.Panel4.Height -= 2
                Panel1.Width -= 2
                Panel2.Height -= 2
                Panel3.Width -= 2
                Panel4.Height -= 2
                CreatePic3.Panel1.Width -= 2
                CreatePic3.Panel2.Height -= 2
                CreatePic3.Panel3.Width -= 2
                CreatePic3.Panel4.Height -= 2
                CreatePic4.Panel1.Width -= 2
                CreatePic4.Panel2.Height -= 2
                CreatePic4.Panel3.Width -= 2
                CreatePic4.Panel4.Height -= 2
                CreatePic5.Panel1.Width -= 2
                CreatePic5.Panel2.Height -= 2
                CreatePic5.Panel3.Width -= 2
                CreatePic5.Panel4.Height -= 2
                CreatePic6.Panel1.Width -= 2
                CreatePic6.Panel2.Height -= 2
                CreatePic6.Panel3.Width -= 2
                CreatePic6.Panel4.Height -= 2
                CreatePic7.Panel1.Width -= 2
                CreatePic7.Panel2.Height -= 2
                CreatePic7.Panel3.Width -= 2
                CreatePic7.Panel4.Height -= 2
                CreatePic8.Panel1.Width -= 2
                CreatePic8.Panel2.Height -= 2
                CreatePic8.Panel3.Width -= 2
                CreatePic8.Panel4.Height -= 2
                CreatePic9.Panel1.Width -= 2
                CreatePic9.Panel2.Height -= 2
                CreatePic9.Panel3.Width -= 2
                CreatePic9.Panel4.Height -= 2
                PLAYLISTCOLOR.Panel1.Width -= 2
                PLAYLISTCOLOR.Panel2.Height -= 2
                PLAYLISTCOLOR.Panel3.Width -= 2
                PLAYLISTCOLOR.Panel4.Height -= 2
                CreatePic11.Panel1.Width -= 2
                CreatePic11.Panel2.Height -= 2
                CreatePic11.Panel3.Width -= 2
                CreatePic11.Panel4.Height -= 2
                CreatePic12.Panel1.Width -= 2
                CreatePic12.Panel2.Height -= 2
                CreatePic12.Panel3.Width -= 2
                CreatePic12.Panel4.Height -= 2
                CreatePic13.Panel1.Width -= 2
                CreatePic13.Panel2.Height -= 2
                CreatePic13.Panel3.Width -= 2
                CreatePic13.Panel4.Height -= 2
                CreatePic14.Panel1.Width -= 2
                CreatePic14.Panel2.Height -= 2
                CreatePic14.Panel3.Width -= 2
                CreatePic14.Panel4.Height -= 2
                CreatePic15.Panel1.Width -= 2
                CreatePic15.Panel2.Height -= 2
                CreatePic15.Panel3.Width -= 2
                CreatePic15.Panel4.Height -= 2
                CreatePic16.Panel1.Width -= 2
                CreatePic16.Panel2.Height -= 2
                CreatePic16.Panel3.Width -= 2
                CreatePic16.Panel4.Height -= 2
            End If

            ' This block is the all-frames increase and mirrors the reduction block above, adding
            ' 2 pixels per tick to every listed form's four panels.
            If PictureFrameSizer.ResizeIFramesAll.Checked And PictureFrameSizer.ResizeIFrameInc.Checked Then
                CreatePic1.Panel1.Width += 2
                CreatePic1.Panel2.Height += 2
                CreatePic1.Panel3.Width += 2
                CreatePic1.Panel4.Height += 2
                Panel1.Width += 2
                Panel2.Height += 2
                Panel3.Width += 2
                Panel4.Height += 2
                CreatePic3.Panel1.Width += 2
                CreatePic3.Panel2.Height += 2
                CreatePic3.Panel3.Width += 2
                CreatePic3.Panel4.Height += 2
                CreatePic4.Panel1.Width += 2
                CreatePic4.Panel2.Height += 2
                CreatePic4.Panel3.Width += 2
                CreatePic4.Panel4.Height += 2
                CreatePic5.Panel1.Width += 2
                CreatePic5.Panel2.Height += 2
                CreatePic5.Panel3.Width += 2
                CreatePic5.Panel4.Height += 2
                CreatePic6.Panel1.Width += 2
                CreatePic6.Panel2.Height += 2
                CreatePic6.Panel3.Width += 2
                CreatePic6.Panel4.Height += 2
                CreatePic7.Panel1.Width += 2
                CreatePic7.Panel2.Height += 2
                CreatePic7.Panel3.Width += 2
                CreatePic7.Panel4.Height += 2
                CreatePic8.Panel1.Width += 2
                CreatePic8.Panel2.Height += 2
                CreatePic8.Panel3.Width += 2
                CreatePic8.Panel4.Height += 2
                CreatePic9.Panel1.Width += 2
                CreatePic9.Panel2.Height += 2
                CreatePic9.Panel3.Width += 2
                CreatePic9.Panel4.Height += 2
                PLAYLISTCOLOR.Panel1.Width += 2
                PLAYLISTCOLOR.Panel2.Height += 2
                PLAYLISTCOLOR.Panel3.Width += 2
                PLAYLISTCOLOR.Panel4.Height += 2
                CreatePic11.Panel1.Width += 2
                CreatePic11.Panel2.Height += 2
                CreatePic11.Panel3.Width += 2
                CreatePic11.Panel4.Height += 2
                CreatePic12.Panel1.Width += 2
                CreatePic12.Panel2.Height += 2
                CreatePic12.Panel3.Width += 2
                CreatePic12.Panel4.Height += 2
                CreatePic13.Panel1.Width += 2
                CreatePic13.Panel2.Height += 2
                CreatePic13.Panel3.Width += 2
                CreatePic13.Panel4.Height += 2
                CreatePic14.Panel1.Width += 2
                CreatePic14.Panel2.Height += 2
                CreatePic14.Panel3.Width += 2
                CreatePic14.Panel4.Height += 2
                CreatePic15.Panel1.Width += 2
                CreatePic15.Panel2.Height += 2
                CreatePic15.Panel3.Width += 2
                CreatePic15.Panel4.Height += 2
                CreatePic16.Panel1.Width += 2
                CreatePic16.Panel2.Height += 2
                CreatePic16.Panel3.Width += 2
                CreatePic16.Panel4.Height += 2
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Pressing Panel2 starts the height tracking or the panel resizing, depending on which
    ''' PictureFrameSizer options are checked.
    ''' </summary>
    Private Sub Panel2_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked Then
                Timer3.Start()
                ' Calling sync2 right after Start sets the baseline before the first tick. Without
                ' it, that tick would use the edge and cursor left from the previous drag, or
                ' zeros, and the height would jump.
                sync2()
            End If
            If PictureFrameSizer.ResizeIFrameInc.Checked Then
                ' Timer4 starts if either the increase or the reduce option is checked, and the
                ' tick reads those options again to choose the direction.
                Timer4.Start()
            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked Then
                Timer4.Start()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Panel2_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        Try
            ' Timer3 is stopped whatever options are checked. The final sync2 records
            ' where the drag ended.
            Timer3.Stop()
            If PictureFrameSizer.PopOutPicRbtn.Checked Then
                sync2()
            End If
            Timer4.Stop()
        Catch ex2 As Exception
        End Try
    End Sub

    Private Sub Panel1_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked Then
                Timer2.Start()
                sync()
            End If
            If PictureFrameSizer.ResizeIFrameInc.Checked Then
                Timer4.Start()
            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked Then
                Timer4.Start()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Unlike Panel2's release, this one samples the position whatever option is set, and it also
    ''' stops Timer4.
    ''' </summary>
    Private Sub Panel1_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp
        Try
            Timer2.Stop()
            sync()
            Timer4.Stop()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Panel4_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDoubleClick
        Try
            ' On Cancel the dialog is reset to its defaults and the panels are left as they were.
            If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            End If

            ' A background image is painted over BackColor, so the images are cleared to let the
            ' chosen color show.
            Panel1.BackgroundImage = Nothing
            Panel2.BackgroundImage = Nothing
            Panel3.BackgroundImage = Nothing
            Panel4.BackgroundImage = Nothing

            ' The same color goes to all four panels, so they match.
            Panel1.BackColor = ColorDialog1.Color
            Panel2.BackColor = ColorDialog1.Color
            Panel3.BackColor = ColorDialog1.Color
            Panel4.BackColor = ColorDialog1.Color

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Panel3 and Panel4 use the same drag logic as the picture box but leave the cursor unchanged.
    ''' Because mPrevPos is shared and kept in each control's own client coordinates, hovering
    ''' before pressing re-bases it to the control being dragged.
    ''' </summary>
    Private Sub Panel3_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove
        Try
            Dim pAdjust As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Location += pAdjust
                mPrevPos = e.Location - pAdjust
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Panel4_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseMove
        Try
            Dim pAdjust As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Location += pAdjust
                mPrevPos = e.Location - pAdjust
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Samples the form's left edge and the cursor X in screen coordinates. Timer2 uses their
    ''' difference as the new width, so this must run when tracking starts and after each resize.
    ''' </summary>
    Private Sub sync()
        Try
            alx = Me.Location.X
            clx = Cursor.Position.X
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The vertical counterpart of sync: it records the top edge and the cursor Y that Timer3
    ''' subtracts to get the height.
    ''' </summary>
    Sub sync2()
        Try
            alxH = Me.Location.Y
            clxh = Cursor.Position.Y
        Catch ex As Exception
        End Try
    End Sub
End Class

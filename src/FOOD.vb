Option Compare Text
Imports System.IO
Imports System.Net
Imports System.Net.NetworkInformation
''' <summary>
''' Borderless, always-on-top frame. Its black background matches TransparencyKey, so black pixels
''' show the desktop and pass clicks through. The four docked edge panels (hidden by the designer)
''' move, resize and recolor the frame.
''' </summary>
Public Class FOOD

    ''' <summary>
    ''' Grab point of a drag, in the client coordinates of the control under the cursor. The picture
    ''' box and both move edges share it.
    ''' </summary>
    Public mPrevPos As New Point
    Private _mouseDown As Boolean = False
    Private Sub FOOD_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' PictureBox hides AllowDrop from the designer, so it is enabled in code. Without it
            ' the DragEnter and DragDrop handlers never fire.
            Me.AllowTransparency = True
            CreatePictureBox1.AllowDrop = True
            CreatePictureBox1.Dock = DockStyle.Fill
            ' Same 20 x 18 as the designer's ClientSize; with no border, client size and form size
            ' are equal.
            Me.Size = New Size(20, 18)
        Catch ex As Exception
        End Try
    End Sub
  
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Try
            Dim num As Integer
            Dim newr As New Random(Guid.NewGuid().GetHashCode())
            num = newr.Next(1, 11)
            If num = 1 Then
                Try
                    ' The Catch covers a failure reading the text box as well as a failed launch.
                    If CreateText1.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." & CreateText1.Text1.Text)
                    End If
                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try
            ElseIf num = 2 Then
                Try
                    If CreateText2.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." & CreateText2.Text1.Text)
                    End If
                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try
            ElseIf num = 3 Then
                Try
                    If CreateText3.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." & CreateText3.Text1.Text)
                    End If
                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try
            ElseIf num = 4 Then
                Try
                    If CreateText4.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." & CreateText4.Text1.Text)
                    End If
                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try
            ElseIf num = 5 Then
                Try
                    If CreateText5.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." & CreateText5.Text1.Text)
                    End If
                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try
            ElseIf num = 6 Then
                Try
                    If CreateText6.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." & CreateText6.Text1.Text)
                    End If
                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try
            ElseIf num = 7 Then
                Try
                    If CreateText7.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." & CreateText7.Text1.Text)
                    End If
                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try
            ElseIf num = 8 Then
                ' With no network the download is skipped and CreateText1's link opens directly.
                If NetworkInterface.GetIsNetworkAvailable = True Then
                    ' When online, any failure in the request or the launch is caught by the
                    ' Catch below, which falls back to the same CreateText/LinkWeek choice.
                    Try
                        Dim url As String = "https://files.example/links/NewsPageLink.txt"
                        Dim request As HttpWebRequest = HttpWebRequest.Create(url)
                        Dim t As String
                        Using response As HttpWebResponse = request.GetResponse()
                            Dim sr As StreamReader = New StreamReader(response.GetResponseStream)
                            t = sr.ReadToEnd
                            sr.Close()
                            response.Close()
                        End Using
                        If t.ToString = "" Then
                            Try
                                If CreateText1.Text1.Text = "" Then
                                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                                Else
                                    System.Diagnostics.Process.Start("www." & CreateText1.Text1.Text)
                                End If
                            Catch ex As Exception
                                System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                            End Try
                        Else
                            Try
                                System.Diagnostics.Process.Start("www." & t)
                            Catch ex As Exception
                                System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                            End Try
                        End If
                    Catch ex As Exception
                        Try
                            If CreateText1.Text1.Text = "" Then
                                System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                            Else
                                System.Diagnostics.Process.Start("www." & CreateText1.Text1.Text)
                            End If
                        Catch ex2 As Exception
                            System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                        End Try
                    End Try
                Else
                    Try
                        If CreateText1.Text1.Text = "" Then
                            System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                        Else
                            System.Diagnostics.Process.Start("www." & CreateText1.Text1.Text)
                        End If
                    Catch ex As Exception
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    End Try
                End If
            ElseIf num = 9 Then
                ' Same pattern as the branch above, falling back to CreateText2's link.
                If NetworkInterface.GetIsNetworkAvailable = True Then
                    Try
                        Dim url As String = "https://files.example/links/NewsPageLink2.txt"
                        Dim request As HttpWebRequest = HttpWebRequest.Create(url)
                        Dim t As String
                        Using response As HttpWebResponse = request.GetResponse()
                            Dim sr As StreamReader = New StreamReader(response.GetResponseStream)
                            t = sr.ReadToEnd
                            sr.Close()
                            response.Close()
                        End Using
                        If t.ToString = "" Then
                            Try
                                If CreateText2.Text1.Text = "" Then
                                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                                Else
                                    System.Diagnostics.Process.Start("www." & CreateText2.Text1.Text)
                                End If
                            Catch ex As Exception
                                System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                            End Try
                        Else
                            Try
                                System.Diagnostics.Process.Start("www." & t)
                            Catch ex As Exception
                                System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                            End Try
                        End If
                    Catch ex As Exception
                        Try
                            If CreateText2.Text1.Text = "" Then
                                System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                            Else
                                System.Diagnostics.Process.Start("www." & CreateText2.Text1.Text)
                            End If
                        Catch ex2 As Exception
                            System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                        End Try
                    End Try
                Else
                    Try
                        If CreateText2.Text1.Text = "" Then
                            System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                        Else
                            System.Diagnostics.Process.Start("www." & CreateText2.Text1.Text)
                        End If
                    Catch ex As Exception
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    End Try
                End If
            ElseIf num = 10 Then
                ' Same pattern as the branch above, falling back to CreateText3's link.
                If NetworkInterface.GetIsNetworkAvailable = True Then
                    Try
                        Dim url As String = "https://files.example/links/NewsPageLink3.txt"
                        Dim request As HttpWebRequest = HttpWebRequest.Create(url)
                        Dim t As String
                        Using response As HttpWebResponse = request.GetResponse()
                            Dim sr As StreamReader = New StreamReader(response.GetResponseStream)
                            t = sr.ReadToEnd
                            sr.Close()
                            response.Close()
                        End Using
                        If t.ToString = "" Then
                            Try
                                If CreateText3.Text1.Text = "" Then
                                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                                Else
                                    System.Diagnostics.Process.Start("www." & CreateText3.Text1.Text)
                                End If
                            Catch ex As Exception
                                System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                            End Try

                        Else
                            Try
                                System.Diagnostics.Process.Start("www." & t)
                            Catch ex As Exception
                                System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                            End Try
                        End If
                    Catch ex As Exception
                        Try
                            If CreateText3.Text1.Text = "" Then
                                System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                            Else
                                System.Diagnostics.Process.Start("www." & CreateText3.Text1.Text)
                            End If
                        Catch ex2 As Exception
                            System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                        End Try
                    End Try
                Else
                    Try
                        If CreateText3.Text1.Text = "" Then
                            System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                        Else
                            System.Diagnostics.Process.Start("www." & CreateText3.Text1.Text)
                        End If
                    Catch ex As Exception
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    End Try
                End If
            End If
        Catch ex As Exception
            ' Reached when a fallback launch inside an inner Catch throws itself; a fixed hub page
            ' opens instead.
            Try
                System.Diagnostics.Process.Start("http://www.linkhub.example")
            Catch ex2 As Exception
            End Try
        End Try
        ' Placed after the Try so the timer stops even when every launch fails. One double-click
        ' gives at most one tick.
        Timer1.Enabled = False
    End Sub

    Private Sub CreatePictureBox1_DragEnter(sender As Object, e As DragEventArgs) Handles CreatePictureBox1.DragEnter
        Try
            ' Only file drops get an effect. Any other data keeps None, so the drop is refused and
            ' DragDrop is never raised for it.
            If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
                e.Effect = DragDropEffects.All
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreatePictureBox1_DragDrop(sender As Object, e As DragEventArgs) Handles CreatePictureBox1.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
                Dim Files() As String = e.Data.GetData(DataFormats.FileDrop)
                ' Only the first dropped file is shown; the others are ignored.
                Dim MyFile As String = Files(0)
                Dim oldImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Load(MyFile)
                ' Resamples to a fixed 320 x 240 whatever the source aspect, so the stretched
                ' picture box draws a small fixed bitmap.
                Dim grDownSampled = New Bitmap(CreatePictureBox1.Image, New Size(320, 240))
                ' This sets only the DPI metadata (320 x 240 dpi), not the pixel size.
                grDownSampled.SetResolution(320, 240)
                Dim loadedImage As Image = CreatePictureBox1.Image
                ' Assigned last, so if loading or resampling throws, the frame keeps its current
                ' picture.
                CreatePictureBox1.Image = grDownSampled
                loadedImage.Dispose()
                ' Its loading and error pictures are kept for later loads, so they are not disposed.
                If oldImage IsNot Nothing AndAlso oldImage IsNot CreatePictureBox1.InitialImage AndAlso oldImage IsNot CreatePictureBox1.ErrorImage Then
                    oldImage.Dispose()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
  
    ''' <summary>
    ''' Fades the frame out, restores it, then starts Timer1 to open a link one second later.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick
        Try
            Dim o As Integer = 90
            ' Opacity steps 0.9, 0.8 … 0.1. After the 0.1 step o becomes 0 and the loop ends: nine
            ' steps of 100 ms, about 0.9 s.
            Do
                Opacity = o / 100
                Refresh()
                ' Sleeping on the UI thread blocks input for the whole fade. Refresh above forces
                ' each step to paint, since no paint messages are pumped meanwhile.
                System.Threading.Thread.Sleep(100)
                o = o - 10
            Loop Until o < 10
            ' Form.Opacity clamps values above 1.0, so this restores full opacity.
            Opacity = 100

            Timer1.Start()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Drag-to-move on the picture itself.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseMove(sender As Object, e As MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Try
            ' Cursor movement since the stored grab point, in client coordinates.
            Dim Dif As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            'set the variable Difference to a new Size. The two numbers that follow the 'New' keyword
            'are what the form will be moved.
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Cursor = Cursors.Cross
                'e.Button property drtermines which mouse button was clicked
                Me.Location += Dif
                ' The form moved by Dif, so the cursor sits at e.Location - Dif in the new client
                ' space, which is the original grab point. Example: grabbed at (5,5), cursor
                ' reaches (8,6). Dif is (3,1), the form moves 3 right and 1 down, and mPrevPos
                ' stays (5,5).
                mPrevPos = e.Location - Dif
            Else
                ' Without the button the grab point follows the cursor, so a drag starts from
                ' where the button went down rather than a stale point.
                mPrevPos = e.Location
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' alx/clx hold the form's left X and the cursor's screen X from the last sync; alxH/clxh hold
    ''' the Y values from sync2.
    ''' </summary>
    Private alx As Integer
    Private clx As Integer
    Private alxH As Integer
    Private clxh As Integer

    Private down As Boolean = False

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Try

            ' The right edge follows the cursor: form at X=100, cursor at X=420 gives width 320.
            ' The values come from the previous sync, so the width trails the cursor by one tick
            ' (Interval is the default 100 ms).
            Me.Width = (clx - alx)
            ' Refreshes the stored positions for the next tick.
            sync()

            ' Siblings get the same width. The list names CreatePic1, 3 to 9, PLAYLISTCOLOR and 11
            ' to 16; a frame missing from it is not resized.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True Then
                CreatePic1.Width = (clx - alx)
                CreatePic3.Width = (clx - alx)
                CreatePic4.Width = (clx - alx)
                CreatePic5.Width = (clx - alx)
                CreatePic6.Width = (clx - alx)
                CreatePic7.Width = (clx - alx)
                CreatePic8.Width = (clx - alx)
                CreatePic9.Width = (clx - alx)
                PLAYLISTCOLOR.Width = (clx - alx)
                CreatePic11.Width = (clx - alx)
                CreatePic12.Width = (clx - alx)
                CreatePic13.Width = (clx - alx)
                CreatePic14.Width = (clx - alx)
                CreatePic15.Width = (clx - alx)
                CreatePic16.Width = (clx - alx)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        Try

            ' The bottom edge follows the cursor: form at Y=200, cursor at Y=440 gives height 240,
            ' one tick behind as with the width.
            Me.Height = (clxh - alxH)
            sync2()

            ' Same sibling list as the width resize.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True Then
                CreatePic1.Height = (clxh - alxH)
                CreatePic3.Height = (clxh - alxH)
                CreatePic4.Height = (clxh - alxH)
                CreatePic5.Height = (clxh - alxH)
                CreatePic6.Height = (clxh - alxH)
                CreatePic7.Height = (clxh - alxH)
                CreatePic8.Height = (clxh - alxH)
                CreatePic9.Height = (clxh - alxH)
                PLAYLISTCOLOR.Height = (clxh - alxH)
                CreatePic11.Height = (clxh - alxH)
                CreatePic12.Height = (clxh - alxH)
                CreatePic13.Height = (clxh - alxH)
                CreatePic14.Height = (clxh - alxH)
                CreatePic15.Height = (clxh - alxH)
                CreatePic16.Height = (clxh - alxH)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' While an edge is held, changes the border thickness by 2 px per tick, about 20 px per second
    ''' at the default 100 ms interval.
    ''' </summary>
    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick
        Try
            If PictureFrameSizer.ResizeIFrameInc.Checked = True And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                ' Panel1 and Panel3 are docked right and left, so their thickness is Width; Panel2
                ' and Panel4 are docked bottom and top, so theirs is Height.
                Me.Panel1.Width = (Me.Panel1.Width + 2)

                Me.Panel2.Height = (Me.Panel2.Height + 2)
                Me.Panel3.Width = (Me.Panel3.Width + 2)
                Me.Panel4.Height = (Me.Panel4.Height + 2)
            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked = True And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Me.Panel1.Width = (Me.Panel1.Width - 2)
                Me.Panel2.Height = (Me.Panel2.Height - 2)
                Me.Panel3.Width = (Me.Panel3.Width - 2)
                Me.Panel4.Height = (Me.Panel4.Height - 2)
            End If


            'ALL FRAMES
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                'FNAME 1
                CreatePic1.Panel1.Width = (CreatePic1.Panel1.Width - 2)
                CreatePic1.Panel2.Height = (CreatePic1.Panel2.Height - 2)
                CreatePic1.Panel3.Width = (CreatePic1.Panel3.Width - 2)
                CreatePic1.Panel4.Height = (CreatePic1.Panel4.Height - 2)
                '================
                'PLAYER
                Me.Panel1.Width = (Me.Panel1.Width - 2)
                Me.Panel2.Height = (Me.Panel2.Height - 2)
                Me.Panel3.Width = (Me.Panel3.Width - 2)
                Me.Panel4.Height = (Me.Panel4.Height - 2)
                '================
                'FNAME 2
                CreatePic3.Panel1.Width = (CreatePic3.Panel1.Width - 2)
                CreatePic3.Panel2.Height = (CreatePic3.Panel2.Height - 2)
                CreatePic3.Panel3.Width = (CreatePic3.Panel3.Width - 2)
                CreatePic3.Panel4.Height = (CreatePic3.Panel4.Height - 2)
                '================
                'FNAME 3
                CreatePic4.Panel1.Width = (CreatePic4.Panel1.Width - 2)
                CreatePic4.Panel2.Height = (CreatePic4.Panel2.Height - 2)
                CreatePic4.Panel3.Width = (CreatePic4.Panel3.Width - 2)
                CreatePic4.Panel4.Height = (CreatePic4.Panel4.Height - 2)
                '================
                'FNAME 4
                CreatePic5.Panel1.Width = (CreatePic5.Panel1.Width - 2)
                CreatePic5.Panel2.Height = (CreatePic5.Panel2.Height - 2)
                CreatePic5.Panel3.Width = (CreatePic5.Panel3.Width - 2)
                CreatePic5.Panel4.Height = (CreatePic5.Panel4.Height - 2)
                '================
                'FNAME 5
                CreatePic6.Panel1.Width = (CreatePic6.Panel1.Width - 2)
                CreatePic6.Panel2.Height = (CreatePic6.Panel2.Height - 2)
                CreatePic6.Panel3.Width = (CreatePic6.Panel3.Width - 2)
                CreatePic6.Panel4.Height = (CreatePic6.Panel4.Height - 2)
                '================
                'FNAME 6
                CreatePic7.Panel1.Width = (CreatePic7.Panel1.Width - 2)
                CreatePic7.Panel2.Height = (CreatePic7.Panel2.Height - 2)
                CreatePic7.Panel3.Width = (CreatePic7.Panel3.Width - 2)
                CreatePic7.Panel4.Height = (CreatePic7.Panel4.Height - 2)
                '================
                'FNAME 7
                CreatePic8.Panel1.Width = (CreatePic8.Panel1.Width - 2)
                CreatePic8.Panel2.Height = (CreatePic8.Panel2.Height - 2)
                CreatePic8.Panel3.Width = (CreatePic8.Panel3.Width - 2)
                CreatePic8.Panel4.Height = (CreatePic8.Panel4.Height - 2)
                '================
                'FNAME 8
                CreatePic9.Panel1.Width = (CreatePic9.Panel1.Width - 2)
                CreatePic9.Panel2.Height = (CreatePic9.Panel2.Height - 2)
                CreatePic9.Panel3.Width = (CreatePic9.Panel3.Width - 2)
                CreatePic9.Panel4.Height = (CreatePic9.Panel4.Height - 2)
                '================
                'PLAYER COLOR
                PLAYLISTCOLOR.Panel1.Width = (PLAYLISTCOLOR.Panel1.Width - 2)
                PLAYLISTCOLOR.Panel2.Height = (PLAYLISTCOLOR.Panel2.Height - 2)
                PLAYLISTCOLOR.Panel3.Width = (PLAYLISTCOLOR.Panel3.Width - 2)
                PLAYLISTCOLOR.Panel4.Height = (PLAYLISTCOLOR.Panel4.Height - 2)
                '================
                'FNAME 9
                CreatePic11.Panel1.Width = (CreatePic11.Panel1.Width - 2)
                CreatePic11.Panel2.Height = (CreatePic11.Panel2.Height - 2)
                CreatePic11.Panel3.Width = (CreatePic11.Panel3.Width - 2)
                CreatePic11.Panel4.Height = (CreatePic11.Panel4.Height - 2)
                '================
                'FNAME 10
                CreatePic12.Panel1.Width = (CreatePic12.Panel1.Width - 2)
                CreatePic12.Panel2.Height = (CreatePic12.Panel2.Height - 2)
                CreatePic12.Panel3.Width = (CreatePic12.Panel3.Width - 2)
                CreatePic12.Panel4.Height = (CreatePic12.Panel4.Height - 2)
                '================
                'FNAME 11
                CreatePic13.Panel1.Width = (CreatePic13.Panel1.Width - 2)
                CreatePic13.Panel2.Height = (CreatePic13.Panel2.Height - 2)
                CreatePic13.Panel3.Width = (CreatePic13.Panel3.Width - 2)
                CreatePic13.Panel4.Height = (CreatePic13.Panel4.Height - 2)
                '================
                'FNAME 12
                CreatePic14.Panel1.Width = (CreatePic14.Panel1.Width - 2)
                CreatePic14.Panel2.Height = (CreatePic14.Panel2.Height - 2)
                CreatePic14.Panel3.Width = (CreatePic14.Panel3.Width - 2)
                CreatePic14.Panel4.Height = (CreatePic14.Panel4.Height - 2)
                '================
                'FNAME 13
                CreatePic15.Panel1.Width = (CreatePic15.Panel1.Width - 2)
                CreatePic15.Panel2.Height = (CreatePic15.Panel2.Height - 2)
                CreatePic15.Panel3.Width = (CreatePic15.Panel3.Width - 2)
                CreatePic15.Panel4.Height = (CreatePic15.Panel4.Height - 2)
                '================
                'FNAME 14
                CreatePic16.Panel1.Width = (CreatePic16.Panel1.Width - 2)
                CreatePic16.Panel2.Height = (CreatePic16.Panel2.Height - 2)
                CreatePic16.Panel3.Width = (CreatePic16.Panel3.Width - 2)
                CreatePic16.Panel4.Height = (CreatePic16.Panel4.Height - 2)
                '================
            End If
            ' Mirror of the shrink block with +2.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                'FNAME 1
                CreatePic1.Panel1.Width = (CreatePic1.Panel1.Width + 2)
                CreatePic1.Panel2.Height = (CreatePic1.Panel2.Height + 2)
                CreatePic1.Panel3.Width = (CreatePic1.Panel3.Width + 2)
                CreatePic1.Panel4.Height = (CreatePic1.Panel4.Height + 2)
                '================
                'PLAYER
                Me.Panel1.Width = (Me.Panel1.Width + 2)
                Me.Panel2.Height = (Me.Panel2.Height + 2)
                Me.Panel3.Width = (Me.Panel3.Width + 2)
                Me.Panel4.Height = (Me.Panel4.Height + 2)
                '================
                'FNAME 2
                CreatePic3.Panel1.Width = (CreatePic3.Panel1.Width + 2)
                CreatePic3.Panel2.Height = (CreatePic3.Panel2.Height + 2)
                CreatePic3.Panel3.Width = (CreatePic3.Panel3.Width + 2)
                CreatePic3.Panel4.Height = (CreatePic3.Panel4.Height + 2)
                '================
                'FNAME 3
                CreatePic4.Panel1.Width = (CreatePic4.Panel1.Width + 2)
                CreatePic4.Panel2.Height = (CreatePic4.Panel2.Height + 2)
                CreatePic4.Panel3.Width = (CreatePic4.Panel3.Width + 2)
                CreatePic4.Panel4.Height = (CreatePic4.Panel4.Height + 2)
                '================
                'FNAME 4
                CreatePic5.Panel1.Width = (CreatePic5.Panel1.Width + 2)
                CreatePic5.Panel2.Height = (CreatePic5.Panel2.Height + 2)
                CreatePic5.Panel3.Width = (CreatePic5.Panel3.Width + 2)
                CreatePic5.Panel4.Height = (CreatePic5.Panel4.Height + 2)
                '================
                'FNAME 5
                CreatePic6.Panel1.Width = (CreatePic6.Panel1.Width + 2)
                CreatePic6.Panel2.Height = (CreatePic6.Panel2.Height + 2)
                CreatePic6.Panel3.Width = (CreatePic6.Panel3.Width + 2)
                CreatePic6.Panel4.Height = (CreatePic6.Panel4.Height + 2)
                '================
                'FNAME 6
                CreatePic7.Panel1.Width = (CreatePic7.Panel1.Width + 2)
                CreatePic7.Panel2.Height = (CreatePic7.Panel2.Height + 2)
                CreatePic7.Panel3.Width = (CreatePic7.Panel3.Width + 2)
                CreatePic7.Panel4.Height = (CreatePic7.Panel4.Height + 2)
                '================
                'FNAME 7
                CreatePic8.Panel1.Width = (CreatePic8.Panel1.Width + 2)
                CreatePic8.Panel2.Height = (CreatePic8.Panel2.Height + 2)
                CreatePic8.Panel3.Width = (CreatePic8.Panel3.Width + 2)
                CreatePic8.Panel4.Height = (CreatePic8.Panel4.Height + 2)
                '================
                'FNAME 8
                CreatePic9.Panel1.Width = (CreatePic9.Panel1.Width + 2)
                CreatePic9.Panel2.Height = (CreatePic9.Panel2.Height + 2)
                CreatePic9.Panel3.Width = (CreatePic9.Panel3.Width + 2)
                CreatePic9.Panel4.Height = (CreatePic9.Panel4.Height + 2)
                '================
                'PLAYER COLOR
                PLAYLISTCOLOR.Panel1.Width = (PLAYLISTCOLOR.Panel1.Width + 2)
                PLAYLISTCOLOR.Panel2.Height = (PLAYLISTCOLOR.Panel2.Height + 2)
                PLAYLISTCOLOR.Panel3.Width = (PLAYLISTCOLOR.Panel3.Width + 2)
                PLAYLISTCOLOR.Panel4.Height = (PLAYLISTCOLOR.Panel4.Height + 2)
                '================
                'FNAME 9
                CreatePic11.Panel1.Width = (CreatePic11.Panel1.Width + 2)
                CreatePic11.Panel2.Height = (CreatePic11.Panel2.Height + 2)
                CreatePic11.Panel3.Width = (CreatePic11.Panel3.Width + 2)
                CreatePic11.Panel4.Height = (CreatePic11.Panel4.Height + 2)
                '================
                'FNAME 10
                CreatePic12.Panel1.Width = (CreatePic12.Panel1.Width + 2)
                CreatePic12.Panel2.Height = (CreatePic12.Panel2.Height + 2)
                CreatePic12.Panel3.Width = (CreatePic12.Panel3.Width + 2)
                CreatePic12.Panel4.Height = (CreatePic12.Panel4.Height + 2)
                '================
                'FNAME 11
                CreatePic13.Panel1.Width = (CreatePic13.Panel1.Width + 2)
                CreatePic13.Panel2.Height = (CreatePic13.Panel2.Height + 2)
                CreatePic13.Panel3.Width = (CreatePic13.Panel3.Width + 2)
                CreatePic13.Panel4.Height = (CreatePic13.Panel4.Height + 2)
                '================
                'FNAME 12
                CreatePic14.Panel1.Width = (CreatePic14.Panel1.Width + 2)
                CreatePic14.Panel2.Height = (CreatePic14.Panel2.Height + 2)
                CreatePic14.Panel3.Width = (CreatePic14.Panel3.Width + 2)
                CreatePic14.Panel4.Height = (CreatePic14.Panel4.Height + 2)
                '================
                'FNAME 13
                CreatePic15.Panel1.Width = (CreatePic15.Panel1.Width + 2)
                CreatePic15.Panel2.Height = (CreatePic15.Panel2.Height + 2)
                CreatePic15.Panel3.Width = (CreatePic15.Panel3.Width + 2)
                CreatePic15.Panel4.Height = (CreatePic15.Panel4.Height + 2)
                '================
                'FNAME 14
                CreatePic16.Panel1.Width = (CreatePic16.Panel1.Width + 2)
                CreatePic16.Panel2.Height = (CreatePic16.Panel2.Height + 2)
                CreatePic16.Panel3.Width = (CreatePic16.Panel3.Width + 2)
                CreatePic16.Panel4.Height = (CreatePic16.Panel4.Height + 2)
                '================
            End If

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The bottom edge either drags the height (pop-out mode) or changes border thickness,
    ''' depending on the sizer's options.
    ''' </summary>
    Private Sub Panel2_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel2.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Timer3.Start()
                ' Seeds the stored Y positions before the first tick. Otherwise that tick uses
                ' whatever the last sync2 left, which is zero before any sync.
                sync2()
            End If
            If PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                Timer4.Start()
            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                Timer4.Start()
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Stops both timers whatever option is checked now.
    ''' </summary>
    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel2.MouseUp
        Try
            Timer3.Stop()
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                ' Stores the final positions so the next press starts from the current geometry.
                sync2()
            End If
            Timer4.Stop()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Right-edge counterpart of Panel2_MouseDown, driving the width through Timer2.
    ''' </summary>
    Private Sub Panel1_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel1.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Timer2.Start()
                ' Seeds alx/clx before Timer2's first tick, for the same reason as sync2 above.
                sync()
            End If
            If PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                Timer4.Start()
            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                Timer4.Start()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Panel1_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel1.MouseUp
        Try
            ' Stopped whatever the mode; stopping a timer that is not running has no effect.
            Timer2.Stop()
            sync()
            Timer4.Stop()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Double-clicking the top edge recolors all four edges of this frame only.
    ''' </summary>
    Private Sub Panel4_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles Panel4.MouseDoubleClick
        Try
            If ColorDialog1.ShowDialog = DialogResult.Cancel Then
                ' Cancel restores the dialog's defaults, so the next open does not start from the
                ' last pick.
                ColorDialog1.Reset()
            Else
                ' A background image paints over BackColor, so it is cleared for the solid colour
                ' to show.
                Panel1.BackgroundImage = Nothing
                Panel2.BackgroundImage = Nothing
                Panel3.BackgroundImage = Nothing
                Panel4.BackgroundImage = Nothing

                ' Picking pure black matches TransparencyKey, so the edges become see-through and
                ' click-through.
                Panel1.BackColor = ColorDialog1.Color
                Panel2.BackColor = ColorDialog1.Color
                Panel3.BackColor = ColorDialog1.Color
                Panel4.BackColor = ColorDialog1.Color
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The left edge moves the frame using the same grab-point rule as the picture box.
    ''' </summary>
    Private Sub Panel3_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel3.MouseMove
        Try
            Dim Dif As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            'set the variable Difference to a new Size. The two numbers that follow the 'New' keyword
            'are what the form will be moved.
            If e.Button = Windows.Forms.MouseButtons.Left Then
                'e.Button property drtermines which mouse button was clicked
                Me.Location += Dif
                mPrevPos = e.Location - Dif
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The top edge moves the frame the same way.
    ''' </summary>
    Private Sub Panel4_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel4.MouseMove
        Try
            Dim Dif As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            'set the variable Difference to a new Size. The two numbers that follow the 'New' keyword
            'are what the form will be moved.
            If e.Button = Windows.Forms.MouseButtons.Left Then
                'e.Button property drtermines which mouse button was clicked
                Me.Location += Dif
                mPrevPos = e.Location - Dif
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Captures screen X of the form's left edge and of the cursor. Timer2 uses their difference as
    ''' the width.
    ''' </summary>
    Private Sub sync()
        Try
            alx = Me.Location.X
            clx = Cursor.Position.X
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Public so the vertical positions can be reseeded from outside before a height drag.
    ''' </summary>
    Public Sub sync2()
        Try
            alxH = Me.Location.Y
            clxh = Cursor.Position.Y
        Catch ex As Exception
        End Try
    End Sub

End Class

' A small picture form that takes an image by drag-and-drop, moves when dragged with the left
' mouse button, and is resized by holding the mouse on its edge panels. Double-clicking the
' picture fades the form, then starts Timer1, whose single tick opens one randomly chosen web
' link. Resizing works through shared state: sync and sync2 record the form's position and the
' cursor's screen position into alx/clx and alxH/clxh, and Timer2 and Timer3 turn those into a
' width or height on each tick. The mouse-down handlers start these timers and the mouse-up
' handlers stop them. Option Compare Text makes string comparisons case-insensitive; the
' comparisons here are all against an empty string.
Option Compare Text

Imports System.IO
Imports System.Net
Imports System.Net.NetworkInformation

''' <summary>
''' Every handler wraps its body in Try/Catch and ignores the exception, so a failure in any event
''' leaves the form as it was at the failing step rather than raising an error.
''' </summary>
Public Class NEWS
    ''' <summary>
    ''' Last mouse position in client coordinates of whichever control raised MouseMove. It is
    ''' shared by the picture box, Panel3 and Panel4 drag handlers.
    ''' </summary>
    Public mPrevPos As New Point
    Private _mouseDown As Boolean = False
    ''' <summary>
    ''' Form's left X in screen coordinates at the last sync. Timer2 subtracts it from clx to get
    ''' the width, e.g. form left at 200 and cursor at 520 gives a width of 320.
    ''' </summary>
    Dim alx As Integer
    ''' <summary>
    ''' Cursor's screen X at the last sync.
    ''' </summary>
    Dim clx As Integer
    ''' <summary>
    ''' Form's top Y at the last sync2. Timer3 subtracts it from clxh to get the height.
    ''' </summary>
    Dim alxH As Integer
    ''' <summary>
    ''' Cursor's screen Y at the last sync2.
    ''' </summary>
    Dim clxh As Integer
    Dim down As Boolean = False

    ''' <summary>
    ''' Prepares the form for use as a picture holder. The picture box covers the whole client area
    ''' and accepts drops, and the form starts at 32 by 32 pixels until it is resized through the
    ''' edge panels.
    ''' </summary>
    Private Sub NEWS_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            Me.AllowTransparency = True
            CreatePictureBox1.AllowDrop = True
            CreatePictureBox1.Dock = DockStyle.Fill
            Me.Size = New System.Drawing.Size(32, 32)
        Catch ex As Exception


        End Try
    End Sub

    ''' <summary>
    ''' Runs once per double-click, because the double-click handler starts Timer1 and this method
    ''' disables it at the end. A number from 1 to 10 picks the link. Values 1 to 7 use the text
    ''' boxes CreateText1 to CreateText7, and values 8 to 10 first try to download an address and
    ''' fall back to CreateText1 to CreateText3. CreatePic14.LinkWeek is the common last fallback.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Try
            Dim Linkses As Integer
            ' Seeding from a new Guid's hash gives each tick a different seed, even when two
            ' Random objects are created within the same clock tick.
            Dim Rnd As New Random(Guid.NewGuid().GetHashCode())
            ' The upper bound of Next is exclusive, so Linkses is 1 to 10 inclusive, each with
            ' equal chance. Because Linkses holds one value, only one of the If branches below
            ' runs per tick.
            Linkses = Rnd.Next(1, 11)

            If Linkses = 1 Then

                Try
                    If CreateText1.Text1.Text = "" Then
                        Process.Start("www." + CreatePic14.LinkWeek.Text)
                        ' Leaves the Try so that only one Process.Start runs on the success path.
                        Exit Try
                    End If
                    Process.Start("www." + CreateText1.Text1.Text)
                    Exit Try
                Catch ex As Exception
                    ' Reached if reading the text box or starting the process throws. If this
                    ' fallback throws too, the outer Catch near the end of the method handles it.
                    Process.Start("www." + CreatePic14.LinkWeek.Text)
                End Try

            End If
            ' Branches 2 to 7 repeat branch 1 exactly, with CreateText2 to CreateText7 in place of
            ' CreateText1.
            If Linkses = 2 Then
                Try
                    If CreateText2.Text1.Text = "" Then
                        Process.Start("www." + CreatePic14.LinkWeek.Text)
                        Exit Try
                    End If
                    Process.Start("www." + CreateText2.Text1.Text)
                    Exit Try
                Catch ex As Exception
                    Process.Start("www." + CreatePic14.LinkWeek.Text)
                End Try

            End If
            If Linkses = 3 Then

                Try
                    If CreateText3.Text1.Text = "" Then
                        Process.Start("www." + CreatePic14.LinkWeek.Text)
                        Exit Try
                    End If
                    Process.Start("www." + CreateText3.Text1.Text)
                    Exit Try
                Catch ex As Exception
                    Process.Start("www." + CreatePic14.LinkWeek.Text)
                End Try

            End If
            If Linkses = 4 Then
                Try
                    If CreateText4.Text1.Text = "" Then
                        Process.Start("www." + CreatePic14.LinkWeek.Text)
                        Exit Try
                    End If
                    Process.Start("www." + CreateText4.Text1.Text)
                    Exit Try
                Catch ex As Exception
                    Process.Start("www." + CreatePic14.LinkWeek.Text)
                End Try
            End If

            If Linkses = 5 Then
                Try
                    If CreateText5.Text1.Text = "" Then
                        Process.Start("www." + CreatePic14.LinkWeek.Text)
                        Exit Try
                    End If
                    Process.Start("www." + CreateText5.Text1.Text)
                    Exit Try
                Catch ex As Exception
                    Process.Start("www." + CreatePic14.LinkWeek.Text)
                End Try
            End If

            If Linkses = 6 Then
                Try
                    If CreateText6.Text1.Text = "" Then
                        Process.Start("www." + CreatePic14.LinkWeek.Text)
                        Exit Try
                    End If
                    Process.Start("www." + CreateText6.Text1.Text)
                    Exit Try
                Catch ex As Exception
                    Process.Start("www." + CreatePic14.LinkWeek.Text)
                End Try
            End If

            If Linkses = 7 Then
                Try
                    If CreateText7.Text1.Text = "" Then
                        Process.Start("www." + CreatePic14.LinkWeek.Text)
                        Exit Try
                    End If
                    Process.Start("www." + CreateText7.Text1.Text)
                    Exit Try
                Catch ex As Exception
                    Process.Start("www." + CreatePic14.LinkWeek.Text)
                End Try

            End If

            ' Branch 8 reads an address from a remote text file. If no network is available it
            ' skips the request and uses the CreateText1/LinkWeek choice directly.
            If Linkses = 8 Then

                ' This is only a local check of the network interfaces. A True result does not
                ' mean the request will succeed, which is why the request itself also sits inside
                ' a Try.
                If (NetworkInterface.GetIsNetworkAvailable() = True) Then
                    Try
                        Dim objrequest As HttpWebRequest
                        Dim objresponse As HttpWebResponse
                        Dim objstreamreader As StreamReader
                        Dim result As String
                        ' A synchronous GET made on the UI thread, so the form does not respond
                        ' until the reply arrives or the request fails.
                        objrequest = DirectCast(WebRequest.Create("https://downloads.example/feeds/NewsPageLink.txt"), HttpWebRequest)
                        objresponse = DirectCast(objrequest.GetResponse, HttpWebResponse)
                        Using objresponse
                            objstreamreader = New StreamReader(objresponse.GetResponseStream)
                            result = objstreamreader.ReadToEnd()
                        End Using
                        ' The downloaded link is opened; an empty reply opens the CreateText1
                        ' link.
                        If result.ToString = "" Then
                            Try
                                If CreateText1.Text1.Text = "" Then
                                    Process.Start("www." + CreatePic14.LinkWeek.Text)
                                    Exit Try
                                End If
                                Process.Start("www." + CreateText1.Text1.Text)
                            Catch ex As Exception
                                Process.Start("www." + CreatePic14.LinkWeek.Text)
                            End Try
                        Else
                            Try
                                Process.Start("www." + result)
                            Catch ex As Exception
                                Process.Start("www." + CreatePic14.LinkWeek.Text)
                            End Try
                        End If
                        ' If the request or the read throws, the Catch below falls back to the same
                        ' CreateText1/LinkWeek choice.
                        Exit Try
                    Catch ex As Exception
                        Try
                            If CreateText1.Text1.Text = "" Then
                                Process.Start("www." + CreatePic14.LinkWeek.Text)
                            Else
                                ' Unlike the other branches, this fallback uses If/Else instead of
                                ' Exit Try, but it still opens exactly one link.
                                Process.Start("www." + CreateText1.Text1.Text)
                            End If
                        Catch ex2 As Exception
                            Process.Start("www." + CreatePic14.LinkWeek.Text)
                        End Try
                    End Try
                Else
                    ' Offline path. It makes the same CreateText1-or-LinkWeek choice as the
                    ' empty-reply and failed-download paths.
                    Try
                        If CreateText1.Text1.Text = "" Then
                            Process.Start("www." + CreatePic14.LinkWeek.Text)
                            Exit Try
                        End If
                        Process.Start("www." + CreateText1.Text1.Text)
                    Catch ex As Exception
                        Process.Start("www." + CreatePic14.LinkWeek.Text)
                    End Try
                End If

            End If

            ' Branch 9 follows branch 8 with the second feed file, and uses CreateText2 where
            ' branch 8 uses CreateText1.
            If Linkses = 9 Then
                If (NetworkInterface.GetIsNetworkAvailable() = True) Then
                    Try

                        Dim objrequest As HttpWebRequest
                        Dim objresponse As HttpWebResponse
                        Dim objstreamreader As StreamReader
                        Dim result2 As String
                        objrequest = DirectCast(WebRequest.Create("https://downloads.example/feeds/NewsPageLink2.txt"), HttpWebRequest)
                        objresponse = DirectCast(objrequest.GetResponse, HttpWebResponse)
                        Using objresponse
                            objstreamreader = New StreamReader(objresponse.GetResponseStream)
                            result2 = objstreamreader.ReadToEnd()
                        End Using
                        If result2.ToString = "" Then
                            Try
                                If CreateText2.Text1.Text = "" Then
                                    Process.Start("www." + CreatePic14.LinkWeek.Text)
                                    Exit Try
                                End If
                                Process.Start("www." + CreateText2.Text1.Text)
                                Exit Try
                            Catch ex As Exception
                                Process.Start("www." + CreatePic14.LinkWeek.Text)
                            End Try
                        Else
                            Try
                                Process.Start("www." + result2)
                            Catch ex As Exception
                                Process.Start("www." + CreatePic14.LinkWeek.Text)
                            End Try
                        End If
                        ' Same pattern as branch 8: a failed download falls back to the same choice,
                        ' and an empty reply opens CreateText2's link.
                        Exit Try
                    Catch ex As Exception
                        Try
                            If CreateText2.Text1.Text = "" Then
                                Process.Start("www." + CreatePic14.LinkWeek.Text)
                            Else
                                Process.Start("www." + CreateText2.Text1.Text)
                            End If
                        Catch ex2 As Exception
                            Process.Start("www." + CreatePic14.LinkWeek.Text)
                        End Try
                    End Try
                Else
                    ' When offline, this branch skips the request and uses CreateText2, or
                    ' LinkWeek if CreateText2 is empty.
                    Try
                        If CreateText2.Text1.Text = "" Then
                            Process.Start("www." + CreatePic14.LinkWeek.Text)
                            Exit Try
                        End If
                        Process.Start("www." + CreateText2.Text1.Text)
                    Catch ex As Exception
                        Process.Start("www." + CreatePic14.LinkWeek.Text)
                    End Try
                End If
            End If
            ' Branch 10 follows branch 8 with the third feed file, and uses CreateText3 for the
            ' empty-reply, failed-download and offline cases.
            If Linkses = 10 Then
                If (NetworkInterface.GetIsNetworkAvailable() = True) Then
                    Try
                        Dim objrequest As HttpWebRequest
                        Dim objresponse As HttpWebResponse
                        Dim objstreamreader As StreamReader
                        Dim result3 As String
                        objrequest = DirectCast(WebRequest.Create("https://downloads.example/feeds/NewsPageLink3.txt"), HttpWebRequest)
                        objresponse = DirectCast(objrequest.GetResponse, HttpWebResponse)
                        Using objresponse
                            objstreamreader = New StreamReader(objresponse.GetResponseStream)
                            result3 = objstreamreader.ReadToEnd()
                        End Using
                        If result3.ToString = "" Then
                            Try
                                If CreateText3.Text1.Text = "" Then
                                    Process.Start("www." + CreatePic14.LinkWeek.Text)
                                    Exit Try
                                End If
                                Process.Start("www." + CreateText3.Text1.Text)
                                Exit Try
                            Catch ex As Exception
                                Process.Start("www." + CreatePic14.LinkWeek.Text)
                            End Try
                        Else
                            Try
                                Process.Start("www." + result3)
                            Catch ex As Exception
                                Process.Start("www." + CreatePic14.LinkWeek.Text)
                            End Try
                        End If

                        Exit Try
                    Catch ex As Exception
                        Try
                            If CreateText3.Text1.Text = "" Then
                                Process.Start("www." + CreatePic14.LinkWeek.Text)
                            Else
                                Process.Start("www." + CreateText3.Text1.Text)
                            End If
                        Catch ex2 As Exception
                            Process.Start("www." + CreatePic14.LinkWeek.Text)
                        End Try
                    End Try
                Else
                    Try
                        If CreateText3.Text1.Text = "" Then
                            Process.Start("www." + CreatePic14.LinkWeek.Text)
                            Exit Try
                        End If
                        Process.Start("www." + CreateText3.Text1.Text)
                    Catch ex As Exception
                        Process.Start("www." + CreatePic14.LinkWeek.Text)
                    End Try
                End If
            End If

        Catch ex As Exception
            ' Reached when a fallback Process.Start inside an inner Catch throws.
            Try
                ' Last resort when a fallback inside an inner Catch throws. Its own failure is
                ' ignored, so the tick never raises an exception and the timer is still disabled
                ' below.
                Process.Start("http://www.homepage.example")
            Catch ex2 As Exception
            End Try
        End Try

        ' This sits outside the Try, so the timer stops after every tick.
        Timer1.Enabled = False


    End Sub
    ''' <summary>
    ''' Allows a drop only when the dragged data is a file list. Any other data leaves Effect at
    ''' None, so the drop is refused and DragDrop is not raised.
    ''' </summary>
    Private Sub CreatePictureBox1_DragEnter(sender As System.Object, e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragEnter
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
                e.Effect = DragDropEffects.All
            End If
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Replaces the picture with the first dropped file, scaled to a 320 by 240 bitmap. The image
    ''' read from the file and the previously shown image are disposed, so only the scaled copy
    ''' stays in memory.
    ''' </summary>
    Private Sub CreatePictureBox1_DragDrop(sender As System.Object, e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop
        Try
            Dim len As String()
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                len = e.Data.GetData(DataFormats.FileDrop)
                ' When several files are dropped, only the first path is used.
                Dim s As String = len(0)
                ' Load reads the file into Image, and the next line reads that loaded Image.
                Dim oldImage As Image = CreatePictureBox1.Image
                ' If the file cannot be loaded as an image and this throws, the Catch ends the
                ' handler, so no bitmap is made and the old image is not disposed.
                CreatePictureBox1.Load(s)
                ' Stretches to exactly 320 by 240 whatever the source shape. A 1024 by 768 image
                ' scales evenly by 0.3125 on both axes, while an 800 by 800 image is squeezed
                ' vertically.
                Dim newBM As New Bitmap(CreatePictureBox1.Image, New Size(320, 240))
                ' This changes only the DPI metadata (320 horizontal, 240 vertical); the pixel
                ' size stays 320 by 240.
                newBM.SetResolution(320, 240)
                Dim loadedImage As Image = CreatePictureBox1.Image
                ' The scaled bitmap is assigned before the loaded image is disposed, so the
                ' picture box never holds a disposed image.
                CreatePictureBox1.Image = CType(newBM, Image)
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
    ''' Fades the form, restores its opacity, then starts Timer1 so a random link opens on its next
    ''' tick.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDoubleClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick
        Try
            ' The loop runs through nine steps, from 0.9 down to 0.1 opacity, each lasting 100 ms,
            ' so the fade takes about 0.9 seconds. Sleep blocks the UI thread, which is why
            ' Refresh is called to repaint at each step.
            For i = 90 To 10 Step -10
                Me.Opacity = i / 100
                Me.Refresh()
                Threading.Thread.Sleep(100)
            Next

            ' Opacity is set back before Timer1 starts, so the form is visible again when the link
            ' opens.
            Me.Opacity = 100
            Timer1.Start()

        Catch ex As Exception
        End Try


    End Sub

    ''' <summary>
    ''' Drags the form with the left button. With the grab point at client (10,10) and the mouse
    ''' moved 5 pixels right, e is (15,10) and delta is (5,0). The form moves 5 pixels right and
    ''' mPrevPos stays (10,10), so the grab point remains under the cursor.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Try
            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Cursor = Cursors.Cross
                Me.Location += delta
                ' After the move, e.Location minus delta equals the grab point again, so the next
                ' delta measures only new movement.
                mPrevPos = e.Location - delta
            Else
                ' Without the left button, the hover position is tracked, so the first drag step
                ' measures from where the mouse was before the button went down.
                mPrevPos = e.Location
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs while the left button is held on Panel1 in pop-out mode. Each tick sets the width from
    ''' the positions captured by the previous sync, then captures them again, so the width follows
    ''' the cursor one tick behind.
    ''' </summary>
    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        Try
            Me.Width = clx - alx

            sync()
            ' With ResizeIFramesAll checked, the same width is copied to each of the sibling forms
            ' listed, so they keep one common width.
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
    ''' Height counterpart of Timer2_Tick, driven by Panel2 and sync2. For example, a form top at
    ''' 100 and a cursor Y of 340 give a height of 240.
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

    ''' <summary>
    ''' Grows or shrinks the four edge panels by 2 pixels per tick: Panel1 and Panel3 change in
    ''' width, Panel2 and Panel4 in height. The first two blocks act only on this form's panels when
    ''' ResizeIFramesAll is unchecked. The last two act on this form and every listed sibling when
    ''' it is checked, so no panel changes twice in one tick.
    ''' </summary>
    Private Sub Timer4_Tick(sender As System.Object, e As System.EventArgs) Handles Timer4.Tick
        Try
            ' If both Inc and Reduc are checked with ResizeIFramesAll unchecked, this block and
            ' the next cancel out, leaving the panels unchanged.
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
    ''' Panel2 drives height. In pop-out mode Timer3 is started and sync2 records the starting
    ''' positions; the first tick comes later on the UI thread, so it already sees these values.
    ''' </summary>
    Private Sub Panel2_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked Then
                Timer3.Start()
                sync2()
            End If


            If PictureFrameSizer.ResizeIFrameInc.Checked Then
                ' Timer4 starts if either mode is checked and stops on MouseUp whatever is checked.
                Timer4.Start()
            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked Then
                Timer4.Start()
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Stops the height and panel timers. sync2 runs only in pop-out mode, matching MouseDown.
    ''' </summary>
    Private Sub Panel2_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        Try
            Timer3.Stop()
            If PictureFrameSizer.PopOutPicRbtn.Checked Then
                sync2()
            End If

            Timer4.Stop()
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Width counterpart of Panel2_MouseDown: Timer2 and sync handle the width, and Timer4 handles
    ''' the panel resizing.
    ''' </summary>
    Private Sub Panel1_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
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
    ''' sync runs even when pop-out mode is off. Here alx and clx are read only by Timer2_Tick,
    ''' which has just been stopped.
    ''' </summary>
    Private Sub Panel1_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp
        Try
            Timer2.Stop()
            sync()

            Timer4.Stop()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Lets the user pick one colour for the four edge panels. Cancel resets the dialog to its
    ''' defaults and leaves the panels unchanged.
    ''' </summary>
    Private Sub Panel4_MouseDoubleClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDoubleClick
        Try

            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            End If
            ' Background images are cleared so the chosen BackColor is shown instead of being
            ' covered by an image.
            Panel1.BackgroundImage = Nothing
            Panel2.BackgroundImage = Nothing
            Panel3.BackgroundImage = Nothing
            Panel4.BackgroundImage = Nothing
            Panel1.BackColor = ColorDialog1.Color
            Panel2.BackColor = ColorDialog1.Color
            Panel3.BackColor = ColorDialog1.Color
            Panel4.BackColor = ColorDialog1.Color

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same drag logic as the picture box, sharing mPrevPos, so the form can also be moved by its
    ''' edge panel. This handler does not change the cursor.
    ''' </summary>
    Private Sub Panel3_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove
        Try
            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' A second copy of the drag logic, for Panel4.
    ''' </summary>
    Private Sub Panel4_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseMove
        Try
            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Records the form's left X and the cursor's X. Both are screen coordinates, because a
    ''' top-level form's Location is measured on the screen, so their difference is the width in
    ''' pixels that Timer2 sets.
    ''' </summary>
    Private Sub sync()
        Try
            alx = Location.X
            clx = Windows.Forms.Cursor.Position.X
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Records the form's top Y and the cursor's Y, both in screen coordinates, for Timer3's
    ''' height.
    ''' </summary>
    Public Sub sync2()
        Try
            alxH = Location.Y
            clxh = Windows.Forms.Cursor.Position.Y
        Catch ex As Exception

        End Try
    End Sub
End Class

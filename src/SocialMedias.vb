' A small borderless picture window that can be dragged, resized from two of its bars, given a
' dropped image and recoloured, and that opens a web address on double-click. The picture, Panel3
' and Panel4 move the window by keeping the grab point in mPrevPos fixed. A press on Panel1 or
' Panel2 starts Timer2 or Timer3, which set width or height from the cursor and window positions
' that sync and sync2 capture. When PictureFrameSizer's ResizeIFramesAll is checked, the same
' sizes and bar thicknesses are copied onto the CreatePic and PLAYLISTCOLOR forms. A double-click
' fades the window and starts Timer1, whose single tick picks a random slot, opens the matching
' link from a CreateText form, a downloaded text file or CreatePic14.LinkWeek, and then disables
' itself.
Option Compare Text
Imports System.IO
Imports System.Net

''' <summary>
''' Borderless icon window. The picture and the left and top bars drag it. The right and bottom bars
''' resize it through timers. A double-click on the picture fades it and then opens one link.
''' </summary>
Public Class SocialMedias
    ''' <summary>
    ''' Pointer position that the drag handlers measure each move from, in the coordinates of the
    ''' control under the mouse. While the left button is held it stays at the point first grabbed,
    ''' because the window moves under the pointer by exactly the measured delta. The picture,
    ''' Panel3 and Panel4 handlers all share it.
    ''' </summary>
    Public mPrevPos As Point = New Point
    Dim _mouseDown As Boolean = False
    ''' <summary>
    ''' Window left edge (alx) and cursor X (clx), both in screen pixels, captured by sync. Timer2
    ''' sets the width to clx minus alx, so a window at X 100 with the cursor at 260 becomes 160
    ''' wide.
    ''' </summary>
    Private alx As Integer
    Private clx As Integer
    ''' <summary>
    ''' Same pair for the vertical axis, captured by sync2 and read by Timer3 as clxh minus alxH.
    ''' </summary>
    Private alxH As Integer
    Private clxh As Integer
    Private down As Boolean = False

    ''' <summary>
    ''' Whichever branch runs, control ends at the noError label or in the outer Catch and then
    ''' reaches the line that disables Timer1. Each slot falls back to CreatePic14.LinkWeek when its
    ''' own text is empty or Process.Start throws on it. An exception that escapes the inner
    ''' handlers reaches the outer Catch.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            Dim num As Integer
            ' Seeding from a fresh GUID's hash gives each tick a different seed, where the default
            ' time-based seed can repeat for instances created within the same clock interval.
            Dim rnd As New Random(Guid.NewGuid().GetHashCode())
            ' Next(1, 11) yields 1 to 10. Values 8, 9 and 10 open a downloaded link, or Text1,
            ' Text2 and Text3 when none comes.
            num = rnd.Next(1, 11)
            If num = 1 Then
                Try
                    If CreateText1.Text1.Text = "" Then
                        'Confence Text1 Null
                        Process.Start("www." + CreatePic14.LinkWeek.Text)
                        ' Jumps out of both Try blocks straight to noError, skipping the
                        ' Process.Start below and the remaining slot tests.
                        GoTo noError
                    End If
                    Process.Start("www." + CreateText1.Text1.Text)



                Catch ex As Exception
                    Process.Start("www." + CreatePic14.LinkWeek.Text)

                End Try
                GoTo noError
            End If
            If num = 2 Then
                Try
                    If CreateText2.Text1.Text = "" Then
                        'Confence Text1 Null
                        Process.Start("www." + CreatePic14.LinkWeek.Text)
                        GoTo noError
                    End If
                    Process.Start("www." + CreateText2.Text1.Text)


                Catch ex As Exception

                    Process.Start("www." + CreatePic14.LinkWeek.Text)
                End Try
                GoTo noError
            End If
            If num = 3 Then

                Try
                    If CreateText3.Text1.Text = "" Then
                        Process.Start("www." + CreatePic14.LinkWeek.Text)
                        GoTo noError
                    End If
                    Process.Start("www." + CreateText3.Text1.Text)

                Catch ex As Exception
                    Process.Start("www." + CreatePic14.LinkWeek.Text)

                End Try
                GoTo noError
            End If
            If num = 4 Then

                Try
                    If CreateText4.Text1.Text = "" Then
                        Process.Start("www." + CreatePic14.LinkWeek.Text)
                        GoTo noError
                    End If
                    Process.Start("www." + CreateText4.Text1.Text)

                Catch ex As Exception
                    Process.Start("www." + CreatePic14.LinkWeek.Text)

                End Try

                GoTo noError
            End If

            If num = 5 Then

                Try
                    If CreateText5.Text1.Text = "" Then
                        Process.Start("www." + CreatePic14.LinkWeek.Text)
                        GoTo noError
                    End If
                    Process.Start("www." + CreateText5.Text1.Text)

                Catch ex As Exception
                    Process.Start("www." + CreatePic14.LinkWeek.Text)

                End Try

                GoTo noError
            End If
            If num = 6 Then

                Try
                    If CreateText6.Text1.Text = "" Then
                        Process.Start("www." + CreatePic14.LinkWeek.Text)
                        GoTo noError
                    End If
                    Process.Start("www." + CreateText6.Text1.Text)

                Catch ex As Exception
                    Process.Start("www." + CreatePic14.LinkWeek.Text)

                End Try
                GoTo noError
            End If
            If num = 7 Then

                Try
                    If CreateText7.Text1.Text = "" Then
                        Process.Start("www." + CreatePic14.LinkWeek.Text)
                        GoTo noError
                    End If

                    Process.Start("www." + CreateText7.Text1.Text)

                Catch ex As Exception
                    Process.Start("www." + CreatePic14.LinkWeek.Text)

                End Try
                GoTo noError
            End If
            If num = 8 Then

                ' Slot 8 downloads an address only when some network interface reports as
                ' available. Otherwise it takes the same Text1/LinkWeek choice as slot 1 without
                ' trying the request.
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable() = True Then
                    Try
                        ' The request runs synchronously on the thread that raises the timer tick,
                        ' so the tick does not return until the body is read or the request
                        ' throws.
                        Dim HTTP_Request As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.portal.example/NewsPageLink.txt"), System.Net.HttpWebRequest)
                        Dim res As String
                        ' GetResponse throws for an error status, which sends control to the Catch
                        ' below. The response is disposed at End Using, and the whole body, read
                        ' as text, becomes the address.
                        Using HTTP_Response As System.Net.HttpWebResponse = CType(HTTP_Request.GetResponse, System.Net.HttpWebResponse)
                            Dim streamReader As StreamReader = New StreamReader(HTTP_Response.GetResponseStream())
                            res = streamReader.ReadToEnd()
                        End Using
                        ' An empty body, such as a file that exists but holds nothing, falls back
                        ' to slot 1's text and then to LinkWeek.
                        If res.ToString = "" Then
                            Try
                                If CreateText1.Text1.Text = "" Then
                                    'Confence Text1 Null
                                    Process.Start("www." + CreatePic14.LinkWeek.Text)
                                    GoTo noError
                                End If
                                Process.Start("www." + CreateText1.Text1.Text)

                            Catch ex As Exception
                                Process.Start("www." + CreatePic14.LinkWeek.Text)

                            End Try
                            GoTo noError
                        Else
                            Try
                                Process.Start("www." + res)
                            Catch ex As Exception
                                Process.Start("www." + CreatePic14.LinkWeek.Text)

                            End Try
                            GoTo noError
                        End If

                    Catch ex As Exception
                        ' A failed request or read lands here and falls back to the same
                        ' Text1/LinkWeek choice.
                        Try
                            If CreateText1.Text1.Text = "" Then
                                Process.Start("www." + CreatePic14.LinkWeek.Text)
                            Else
                                Process.Start("www." + CreateText1.Text1.Text)
                            End If
                        Catch ex2 As Exception
                            Process.Start("www." + CreatePic14.LinkWeek.Text)
                        End Try
                        GoTo noError

                    End Try
                Else
                    Try
                        If CreateText1.Text1.Text = "" Then
                            'Confence Text1 Null
                            Process.Start("www." + CreatePic14.LinkWeek.Text)
                            GoTo noError
                        End If
                        Process.Start("www." + CreateText1.Text1.Text)

                    Catch ex As Exception
                        Process.Start("www." + CreatePic14.LinkWeek.Text)

                    End Try
                    GoTo noError
                End If

            End If
            ' Slot 9 repeats slot 8 with the second link file and CreateText2 as its fallback
            ' source.
            If num = 9 Then
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable() = True Then
                    Try
                        Dim HTTP_Request As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.portal.example/NewsPageLink2.txt"), System.Net.HttpWebRequest)
                        Dim res As String
                        Using HTTP_Response As System.Net.HttpWebResponse = CType(HTTP_Request.GetResponse, System.Net.HttpWebResponse)
                            Dim streamReader As StreamReader = New StreamReader(HTTP_Response.GetResponseStream())
                            res = streamReader.ReadToEnd()
                        End Using
                        If res.ToString = "" Then
                            Try
                                If CreateText2.Text1.Text = "" Then
                                    'Confence Text1 Null
                                    Process.Start("www." + CreatePic14.LinkWeek.Text)
                                    GoTo noError
                                End If
                                Process.Start("www." + CreateText2.Text1.Text)

                            Catch ex As Exception
                                Process.Start("www." + CreatePic14.LinkWeek.Text)

                            End Try
                            GoTo noError
                        Else
                            Try
                                Process.Start("www." + res)
                            Catch ex As Exception
                                Process.Start("www." + CreatePic14.LinkWeek.Text)

                            End Try
                            GoTo noError
                        End If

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
                        GoTo noError

                    End Try
                Else
                    Try
                        If CreateText2.Text1.Text = "" Then
                            'Confence Text1 Null
                            Process.Start("www." + CreatePic14.LinkWeek.Text)
                            GoTo noError
                        End If
                        Process.Start("www." + CreateText2.Text1.Text)

                    Catch ex As Exception
                        Process.Start("www." + CreatePic14.LinkWeek.Text)

                    End Try
                    GoTo noError
                End If

            End If
            ' Slot 10 repeats it with the third file and CreateText3. Its no-network path has no
            ' jump, but this is the last block, so control still reaches noError.
            If num = 10 Then

                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable() = True Then
                    Try
                        Dim HTTP_Request As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.portal.example/NewsPageLink3.txt"), System.Net.HttpWebRequest)
                        Dim res As String
                        Using HTTP_Response As System.Net.HttpWebResponse = CType(HTTP_Request.GetResponse, System.Net.HttpWebResponse)
                            Dim streamReader As StreamReader = New StreamReader(HTTP_Response.GetResponseStream())
                            res = streamReader.ReadToEnd()
                        End Using

                        If res.ToString = "" Then
                            Try
                                If CreateText3.Text1.Text = "" Then
                                    'Confence Text1 Null
                                    Process.Start("www." + CreatePic14.LinkWeek.Text)
                                    GoTo noError
                                End If
                                Process.Start("www." + CreateText3.Text1.Text)

                            Catch ex As Exception
                                Process.Start("www." + CreatePic14.LinkWeek.Text)

                            End Try
                            GoTo noError
                        Else
                            Try
                                Process.Start("www." + res)
                            Catch ex As Exception
                                Process.Start("www." + CreatePic14.LinkWeek.Text)

                            End Try
                            GoTo noError
                        End If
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
                        GoTo noError
                    End Try
                Else
                    Try
                        If CreateText3.Text1.Text = "" Then
                            'Confence Text1 Null
                            Process.Start("www." + CreatePic14.LinkWeek.Text)
                            GoTo noError
                        Else
                            Process.Start("www." + CreateText3.Text1.Text)

                        End If
                    Catch ex As Exception
                        Process.Start("www." + CreatePic14.LinkWeek.Text)

                    End Try
                End If
            End If
noError:


        Catch ex As Exception
            Try
                ' This is the last resort when an exception escapes all inner handlers. Its own
                ' failure is swallowed, so the tick still reaches the disable line.
                Process.Start("http://www.portal.example")
            Catch
            End Try

        End Try
        ' Disabling on the first tick makes Timer1 a one-shot. Each double-click calls
        ' Timer1.Start, which leads to one run of this handler, delayed by the timer's interval.
        Timer1.Enabled = False
    End Sub
    ''' <summary>
    ''' Only drags that carry file paths are accepted. Other data keeps the default effect of None,
    ''' so the drop is refused and DragDrop is not raised for it.
    ''' </summary>
    Private Sub CreatePictureBox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragEnter
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub
    Private Sub SocialMedias_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Turns on layered-window support up front for the opacity fade on double-click.
            AllowTransparency = True
            CreatePictureBox1.AllowDrop = True
            ' Fill docking makes the picture follow every width and height change the resize
            ' timers make.
            CreatePictureBox1.Dock = DockStyle.Fill
            Me.Size = New Size(32, 32)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Replaces the picture with the first dropped file scaled to 320 by 240, then disposes both
    ''' the full-size loaded image and the image shown before the drop. Only MyFiles(0) is used, and
    ''' any other dropped paths are ignored. If the file cannot be loaded as an image, the exception
    ''' is swallowed and the disposal steps are skipped.
    ''' </summary>
    Private Sub CreatePictureBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim MyFiles() As String

                ' Asigna las rutas de acceso de archivo a una matriz. 
                MyFiles = e.Data.GetData(DataFormats.FileDrop)
                Dim fil As String
                fil = MyFiles(0)
                ' This is captured before Load, because Load replaces Image and the reference to
                ' the earlier picture would otherwise be lost before it could be disposed.
                Dim oldImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Load(fil)
                ' The scaled copy must be drawn from the loaded image before that image is
                ' disposed. New Bitmap(image, size) stretches to exactly 320 by 240 without
                ' keeping the aspect ratio, so a 640 by 480 file halves evenly but a square one is
                ' squashed.
                Dim loadedimage As New Bitmap(CreatePictureBox1.Image, New Size(320, 240))
                ' SetResolution changes only the stored DPI values, 320 horizontal and 240
                ' vertical, not the pixel size.
                loadedimage.SetResolution(320, 240)
                Dim loadedPicture As Image = CreatePictureBox1.Image
                ' The box is pointed at the copy before the loaded image is disposed, so it never
                ' holds a disposed image when it next paints.
                CreatePictureBox1.Image = CType(loadedimage, System.Drawing.Image)
                loadedPicture.Dispose()
                ' Its loading and error pictures are kept for later loads, so they are not disposed.
                If oldImage IsNot Nothing AndAlso oldImage IsNot CreatePictureBox1.InitialImage AndAlso oldImage IsNot CreatePictureBox1.ErrorImage Then
                    oldImage.Dispose()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fades opacity from 0.9 down to 0.1 in nine steps of 100 ms, about 0.9 s in all, blocking the
    ''' UI thread. It then restores full opacity and starts Timer1, which opens the link on its
    ''' first tick.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick
        Try
            Dim x As Integer = 90
            ' VB's / operator on Integers returns a Double, so 90 / 100 gives 0.9 rather than 0.
            For x = 90 To 10 Step -10
                Me.Opacity = x / 100
                ' Refresh forces each step to paint, since Sleep keeps the message loop from
                ' painting until the loop ends.
                Me.Refresh()
                System.Threading.Thread.Sleep(100)
            Next
            ' Form.Opacity caps values above 1, so 100 gives a fully opaque window.
            Me.Opacity = 100

            Timer1.Start()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Moves the whole window while the left button is held over the picture, switching the cursor
    ''' to a cross during the drag.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Try
            ' Veryify mouse is down and it is left mouse button
            Dim delta As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Cursor = Cursors.Cross
                ' Since delta is e.Location minus mPrevPos, e.Location minus delta equals the old
                ' mPrevPos, so the grab point stays fixed. Grabbing at (10,10) and moving to
                ' (15,12) gives delta (5,2): the window moves 5 right and 2 down, and mPrevPos is
                ' (10,10) again.
                Me.Location = Me.Location + delta
                mPrevPos = e.Location - delta
            Else
                ' Without the left button the stored point just follows the pointer, so the first
                ' move after a press measures from the last hovered position.
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Width is set from the values captured by the previous sync, and then sync records fresh
    ''' ones, so the width trails the cursor by one tick. With ResizeIFramesAll checked, the same
    ''' width goes to fifteen other forms: CreatePic1, CreatePic3 to CreatePic9, PLAYLISTCOLOR and
    ''' CreatePic11 to CreatePic16. An exception on any of them stops the remaining assignments for
    ''' that tick.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try
            ' The new width is the pointer's distance from the left edge, in screen pixels. With
            ' the pointer on the right bar, this starts close to the current width, so the window
            ' does not jump when the drag begins.
            Me.Width = clx - alx
            sync()
            If PictureFrameSizer.ResizeIFramesAll.Checked = True Then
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
    ''' Height counterpart of Timer2_Tick. Height becomes the pointer's Y distance from the top
    ''' edge, using values captured by the previous sync2, and goes to the same fifteen forms when
    ''' ResizeIFramesAll is checked.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Try
            Me.Height = clxh - alxH

            sync2()
            If PictureFrameSizer.ResizeIFramesAll.Checked = True Then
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
    ''' While running, changes the thickness of the four bars by 2 pixels per tick: Panel1 and
    ''' Panel3 in width, Panel2 and Panel4 in height. Four independent checks decide direction and
    ''' scope, so if ResizeIFrameInc and ResizeIFrameReduc were both checked, the growth and shrink
    ''' would cancel each tick.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Try
            ' Changes this form's bars only. With ResizeIFramesAll checked, the later blocks take
            ' over and include this form's bars too, and this test keeps them from changing twice.
            If PictureFrameSizer.ResizeIFrameInc.Checked = True And PictureFrameSizer.ResizeIFramesAll.Checked = False Then

                Panel1.Width += 2
                Panel2.Height += 2
                Panel3.Width += 2
                Panel4.Height += 2

            End If

            If PictureFrameSizer.ResizeIFrameReduc.Checked = True And PictureFrameSizer.ResizeIFramesAll.Checked = False Then

                Panel1.Width -= 2
                Panel2.Height -= 2
                Panel3.Width -= 2
                Panel4.Height -= 2

            End If
            ' Shrinks this form's bars together with the same four panels on each of the fifteen
            ' other forms. Any exception stops the rest for this tick, so forms later in the list
            ' keep their size.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameReduc.Checked = True Then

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
            ' Mirror of the reduction block.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameInc.Checked = True Then


                ' Same order as the shrink block, so an exception partway through leaves the same
                ' forms unchanged.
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
    ''' A press on this bar starts height tracking when PopOutPicRbtn is checked. Timer3 is started
    ''' before sync2, but the timer fires through the message loop, so no tick can run before this
    ''' handler returns and the first tick already sees the captured values.
    ''' </summary>
    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Timer3.Start()
                sync2()
            End If
            ' Timer4 starts only while one of the thickness options is checked. MouseUp stops it
            ' whatever is checked.
            If PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                Timer4.Start()

            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                Timer4.Start()

            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Stops both timers on release. The final sync2 refreshes the captured Y values but does not
    ''' change the height itself.
    ''' </summary>
    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        Try
            Timer3.Stop()
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                sync2()
            End If
            Timer4.Stop()
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Width counterpart of the Panel2 press, starting Timer2 and capturing X values with sync.
    ''' </summary>
    Private Sub Panel1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Timer2.Start()
                sync()
            End If
            If PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                Timer4.Start()

            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                Timer4.Start()

            End If

        Catch
        End Try

    End Sub

    Private Sub Panel1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp
        Try
            Timer2.Stop()
            ' Unlike the Panel2 release, sync runs whatever PopOutPicRbtn holds. It only
            ' overwrites alx and clx, which the next press captures again anyway.
            sync()
            Timer4.Stop()
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Double-clicking Panel4 recolours all four bars with one colour from ColorDialog1.
    ''' </summary>
    Private Sub Panel4_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDoubleClick
        Try


            ' On Cancel the bars are left as they are, and Reset makes the dialog's next opening
            ' start from its default colour instead of the last pick.
            If ColorDialog1.ShowDialog = DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            End If
            ' Background images are cleared first because a BackgroundImage is painted over
            ' BackColor and would hide the new colour.
            Panel1.BackgroundImage = Nothing
            Panel2.BackgroundImage = Nothing
            Panel3.BackgroundImage = Nothing
            Panel4.BackgroundImage = Nothing
            Panel1.BackColor = ColorDialog1.Color
            Panel2.BackColor = ColorDialog1.Color
            Panel3.BackColor = ColorDialog1.Color
            Panel4.BackColor = ColorDialog1.Color
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Dragging Panel3 moves the window with the same grab-point scheme as the picture, without
    ''' changing the cursor.
    ''' </summary>
    Private Sub Panel3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove
        Try

            Dim delta As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then

                Me.Location = Me.Location + delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Dragging Panel4 works the same way as Panel3, sharing mPrevPos with the other drag handlers.
    ''' </summary>
    Private Sub Panel4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseMove
        Try
            Dim delta As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then

                Me.Location = Me.Location + delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Records the window's left edge and the pointer X. A top-level form's Location and
    ''' Cursor.Position are both in screen coordinates, which is what makes their difference a
    ''' width.
    ''' </summary>
    Private Sub sync()
        Try
            alx = Me.Location.X
            clx = Cursor.Position.X
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Vertical counterpart of sync, read by Timer3; unlike sync it is Public.
    ''' </summary>
    Public Sub sync2()
        Try
            alxH = Me.Location.Y
            clxh = Cursor.Position.Y
        Catch
        End Try
    End Sub
End Class

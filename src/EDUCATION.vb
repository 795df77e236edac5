' Shows a small picture window that takes a dropped image file, can be dragged by its picture or
' by two edge panels, can be resized by holding the mouse on two other edge panels, and fades out
' and opens a web address when double-clicked. The three drag handlers share mPrevPos as the grab
' point. Edge resizing pairs a MouseDown, which starts a timer and captures positions through sync
' or sync2, with a MouseUp that stops that timer. A double-click starts Timer1, whose tick picks
' one of ten address sources at random, passes the result to Process.Start and then disables the
' timer. Checkboxes on PictureFrameSizer decide whether resizing also applies to the other frame
' forms.
Option Compare Text
Imports System.Drawing
Imports System.Drawing.Image
Imports System.Net

Public Class EDUCATION
    ''' <summary>
    ''' Holds the cursor position where the current drag grabbed the window, in the coordinates of
    ''' the control under the mouse. The three move handlers share it. While the left button is held
    ''' it stays on the grab point, and otherwise it follows the cursor.
    ''' </summary>
    Public mPrevPos As Point = New Point
    Private _mouseDown As Boolean = False
    Private Sub SPORTS_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Enables transparency up front for the Opacity steps that the double-click fade
            ' makes.
            Me.AllowTransparency = True
            ' Without AllowDrop the picture box raises no DragEnter or DragDrop events, so images
            ' could not be dropped.
            CreatePictureBox1.AllowDrop = True

            ' The picture fills the whole form, so the 32 by 32 size below is also the visible
            ' picture size until an edge is resized. Any exception here is ignored and the form
            ' loads anyway.
            CreatePictureBox1.Dock = DockStyle.Fill
            Me.Size = New Size(32, 32)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Accepts only file drops. Setting Effect is what lets the control raise DragDrop. For any
    ''' other data Effect stays None and the drop is refused.
    ''' </summary>
    Private Sub CreatePictureBox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragEnter
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' alx and clx hold the form's left edge and the cursor's X on screen, as captured by sync.
    ''' Timer2 uses clx minus alx as the width.
    ''' </summary>
    Dim alx As Integer
    Dim clx As Integer
    ''' <summary>
    ''' alxH and clxh are the vertical counterparts, set by sync2 and read by Timer3 as the height.
    ''' </summary>
    Dim alxH As Integer
    Dim clxh As Integer

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' Each tick creates a new Random seeded from a new Guid's hash instead of the clock.
            Dim rndClick As New Random(Guid.NewGuid().GetHashCode())
            ' Next excludes its upper bound, so rndNum is 1 through 10. Each value is equally
            ' likely.
            Dim rndNum As Integer = rndClick.Next(1, 11)
            If rndNum = 1 Then
                Try
                    If CreateText1.Text1.Text = "" Then
                        Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        Process.Start("www." & CreateText1.Text1.Text)
                    End If
                Catch ex As Exception
                    ' If this fallback Process.Start also throws, the exception leaves the inner
                    ' Try and reaches the outer Catch, which opens the portal address.
                    Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try
            ElseIf rndNum = 2 Then
                Try
                    If CreateText2.Text1.Text = "" Then
                        Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        Process.Start("www." & CreateText2.Text1.Text)
                    End If
                Catch ex As Exception
                    Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try
            ElseIf rndNum = 3 Then
                Try
                    If CreateText3.Text1.Text = "" Then
                        Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        Process.Start("www." & CreateText3.Text1.Text)
                    End If
                Catch ex As Exception
                    Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try
            ElseIf rndNum = 4 Then
                Try
                    If CreateText4.Text1.Text = "" Then
                        Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        Process.Start("www." & CreateText4.Text1.Text)
                    End If
                Catch ex As Exception
                    Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try
            ElseIf rndNum = 5 Then
                Try
                    If CreateText5.Text1.Text = "" Then
                        Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        Process.Start("www." & CreateText5.Text1.Text)
                    End If
                Catch ex As Exception
                    Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try
            ElseIf rndNum = 6 Then
                Try
                    If CreateText6.Text1.Text = "" Then
                        Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        Process.Start("www." & CreateText6.Text1.Text)
                    End If
                Catch ex As Exception
                    Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try
            ElseIf rndNum = 7 Then
                Try
                    If CreateText7.Text1.Text = "" Then
                        Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        Process.Start("www." & CreateText7.Text1.Text)
                    End If
                Catch ex As Exception
                    Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try
            ElseIf rndNum = 8 Then
                ' Values 8, 9 and 10 first try a remote text file whose whole body is the address.
                ' GetIsNetworkAvailable only reports that some network interface is up, so the
                ' request can still fail and land in the Catch. With no network, the branch goes
                ' straight to the CreateText1 choice.
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable = True Then
                    Try


                        Dim request3 As HttpWebRequest = WebRequest.Create( _
                          "https://files.example/links/NewsPageLink.txt")
                        Dim txt3 As String
                        ' GetResponse blocks the UI thread until the server answers or the default
                        ' 100-second timeout passes. If it fails, the Catch below falls back to
                        ' the same CreateText/LinkWeek choice.
                        Using response3 As HttpWebResponse = request3.GetResponse()
                            Dim sr3 As System.IO.StreamReader = _
                                 New System.IO.StreamReader(response3.GetResponseStream())

                            txt3 = sr3.ReadToEnd
                            sr3.Close()
                            response3.Close()
                        End Using
                        ' An empty body counts as having no address and takes the same
                        ' CreateText1/LinkWeek path as a failed request.
                        If txt3.ToString = "" Then
                            Try
                                If CreateText1.Text1.Text = "" Then
                                    Process.Start("www." & CreatePic14.LinkWeek.Text)
                                Else
                                    Process.Start("www." & CreateText1.Text1.Text)
                                End If
                            Catch ex As Exception
                                Process.Start("www." & CreatePic14.LinkWeek.Text)
                            End Try
                        Else
                            Try
                                Process.Start("www." & txt3)
                            Catch ex As Exception
                                Process.Start("www." & CreatePic14.LinkWeek.Text)
                            End Try
                        End If
                    Catch ex As Exception
                        Try
                            If CreateText1.Text1.Text = "" Then
                                Process.Start("www." & CreatePic14.LinkWeek.Text)
                            Else
                                Process.Start("www." & CreateText1.Text1.Text)
                            End If
                        Catch ex2 As Exception
                            Process.Start("www." & CreatePic14.LinkWeek.Text)
                        End Try
                    End Try
                Else
                    Try
                        If CreateText1.Text1.Text = "" Then
                            Process.Start("www." & CreatePic14.LinkWeek.Text)
                        Else
                            Process.Start("www." & CreateText1.Text1.Text)
                        End If
                    Catch ex As Exception
                        Process.Start("www." & CreatePic14.LinkWeek.Text)
                    End Try
                End If
            ElseIf rndNum = 9 Then
                ' Works like value 8 but reads NewsPageLink2.txt, and every fallback uses
                ' CreateText2 before LinkWeek.
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable = True Then
                    Try
                        Dim request3 As HttpWebRequest = WebRequest.Create( _
                          "https://files.example/links/NewsPageLink2.txt")
                        Dim txt3 As String
                        Using response3 As HttpWebResponse = request3.GetResponse()
                            Dim sr3 As System.IO.StreamReader = _
                                 New System.IO.StreamReader(response3.GetResponseStream())
                            txt3 = sr3.ReadToEnd
                            sr3.Close()
                            response3.Close()
                        End Using
                        If txt3.ToString = "" Then
                            Try
                                If CreateText2.Text1.Text = "" Then
                                    Process.Start("www." & CreatePic14.LinkWeek.Text)
                                Else
                                    Process.Start("www." & CreateText2.Text1.Text)
                                End If
                            Catch ex As Exception
                                Process.Start("www." & CreatePic14.LinkWeek.Text)
                            End Try
                        Else
                            Try
                                Process.Start("www." & txt3)
                            Catch ex As Exception
                                Process.Start("www." & CreatePic14.LinkWeek.Text)
                            End Try
                        End If

                    Catch ex As Exception
                        Try
                            If CreateText2.Text1.Text = "" Then
                                Process.Start("www." & CreatePic14.LinkWeek.Text)
                            Else
                                Process.Start("www." & CreateText2.Text1.Text)
                            End If
                        Catch ex2 As Exception
                            Process.Start("www." & CreatePic14.LinkWeek.Text)
                        End Try
                    End Try
                Else
                    Try
                        If CreateText2.Text1.Text = "" Then
                            Process.Start("www." & CreatePic14.LinkWeek.Text)
                        Else
                            Process.Start("www." & CreateText2.Text1.Text)
                        End If
                    Catch ex As Exception
                        Process.Start("www." & CreatePic14.LinkWeek.Text)
                    End Try
                End If
            ElseIf rndNum = 10 Then
                ' Works like value 8 but reads NewsPageLink3.txt, and every fallback uses
                ' CreateText3 before LinkWeek.
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable = True Then
                    Try
                        Dim request3 As HttpWebRequest = WebRequest.Create( _
                          "https://files.example/links/NewsPageLink3.txt")
                        Dim txt3 As String
                        Using response3 As HttpWebResponse = request3.GetResponse()
                            Dim sr3 As System.IO.StreamReader = _
                                 New System.IO.StreamReader(response3.GetResponseStream())
                            txt3 = sr3.ReadToEnd
                            sr3.Close()
                            response3.Close()
                        End Using
                        If txt3.ToString = "" Then
                            Try
                                If CreateText3.Text1.Text = "" Then
                                    Process.Start("www." & CreatePic14.LinkWeek.Text)
                                Else
                                    Process.Start("www." & CreateText3.Text1.Text)
                                End If
                            Catch ex As Exception
                                Process.Start("www." & CreatePic14.LinkWeek.Text)
                            End Try
                        Else
                            Try
                                Process.Start("www." & txt3)
                            Catch ex As Exception
                                Process.Start("www." & CreatePic14.LinkWeek.Text)
                            End Try
                        End If


                    Catch ex As Exception
                        Try
                            If CreateText3.Text1.Text = "" Then
                                Process.Start("www." & CreatePic14.LinkWeek.Text)
                            Else
                                Process.Start("www." & CreateText3.Text1.Text)
                            End If
                        Catch ex2 As Exception
                            Process.Start("www." & CreatePic14.LinkWeek.Text)
                        End Try
                    End Try
                Else
                    Try
                        If CreateText3.Text1.Text = "" Then
                            Process.Start("www." & CreatePic14.LinkWeek.Text)
                        Else
                            Process.Start("www." & CreateText3.Text1.Text)
                        End If
                    Catch ex As Exception
                        Process.Start("www." & CreatePic14.LinkWeek.Text)
                    End Try
                End If


            End If

        Catch
            Try
                ' Reached when a fallback Process.Start throws or when anything outside the inner
                ' Try blocks fails. The portal address is the last choice, and a failure here is
                ' ignored.
                Process.Start("http://www.portal.example")
            Catch ex2 As Exception
            End Try
        End Try

        ' The timer is disabled after every tick, failed ones included, so Timer1 fires again only
        ' after the next double-click restarts it.
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Only the first dropped file is used, even when several files are dropped together.
    ''' </summary>
    Private Sub CreatePictureBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim strFiles() As String
                ' Assign the files to an array.
                strFiles = e.Data.GetData(DataFormats.FileDrop)
                Dim myString As String = strFiles(0)

                ' The resize below reads Image, so Load reads the dropped file into it first. If
                ' the file cannot be used, the exception is swallowed.
                Dim oldImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Load(myString)
                ' The Bitmap constructor stretches the loaded image to exactly 320 by 240 pixels
                ' and does not keep its aspect ratio. For example, an 800 by 800 picture becomes
                ' 320 by 240, squeezed vertically.
                Dim NewSize As New Size(320, 240)
                Dim ResizedImage As New Bitmap(CreatePictureBox1.Image, NewSize)
                ' SetResolution changes only the DPI metadata, to 320 horizontal and 240 vertical.
                ' The pixel size stays 320 by 240.
                ResizedImage.SetResolution(320, 240)
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = ResizedImage
                ' The resized bitmap is a separate drawing, so the full-size image loaded from the
                ' file is no longer shown and can be disposed.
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
    ''' Fades the form in nine steps of 100 ms: x runs 90, 80, down to 10, giving opacities 0.9 to
    ''' 0.1. After the 10 step x becomes 0 and the loop ends. Sleep blocks the UI thread, so Refresh
    ''' is what repaints each step, and the form does not respond for about 0.9 seconds.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick
        Try
            Dim x As Integer = 90
            Do
                Me.Opacity = x / 100
                Me.Refresh()
                Threading.Thread.Sleep(100)
                x -= 10
            Loop Until x < 10
            Me.Opacity = 100
            ' Starts the one-shot timer whose tick chooses and opens an address.
            Timer1.Start()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Drags the window by the picture. Example: grab at (10, 10) and move the cursor to (15, 12).
    ''' pbUpdate is then (5, 2), and the form moves right 5 and down 2. The cursor now sits at (10,
    ''' 10) relative to the moved form, so mPrevPos becomes (10, 10) again. Without the left button,
    ''' mPrevPos follows the cursor, so a new press starts from the press point.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Try
            Dim pbUpdate As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If (e.Button = MouseButtons.Left) Then
                Me.Cursor = Cursors.Cross
                Me.Location = Me.Location + pbUpdate
                mPrevPos = e.Location - pbUpdate
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' While Panel1 is held, each tick sets the width to the distance from the form's left edge to
    ''' the cursor. It uses the values sync stored at MouseDown or on the previous tick, then
    ''' samples them again, so the width trails the cursor by one tick. For example, a left edge at
    ''' 200 and the cursor at 520 give a width of 320.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try
            Width = clx - alx
            sync()
            ' When ResizeIFramesAll is checked, the same width goes to each frame form listed
            ' here, so they stay as wide as this one.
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
    ''' This is the height counterpart of Timer2, driven by Panel2. Each tick sets the height to the
    ''' cursor's Y minus the form's top, as sampled by sync2 on the previous tick or at MouseDown.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Try
            Height = clxh - alxH
            sync2()
            ' When ResizeIFramesAll is checked, the new height is copied to the same listed frame
            ' forms as the width.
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
    ''' While Panel1 or Panel2 is held, each tick grows or shrinks the four edge panels by 2 pixels.
    ''' The checkboxes are read again on every tick, so changing them during a press changes the
    ''' direction at once.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Try
            ' When ResizeIFramesAll is unchecked, only this form's panels change. If both Inc and
            ' Reduc are checked, the +2 and -2 cancel within one tick.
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
            ' In all-frames mode the first two blocks are skipped by their ResizeIFramesAll =
            ' False test. This form's panels therefore change by 2 exactly once, here, together
            ' with every listed frame form's panels.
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
            ' This is the growing counterpart of the block above. If both Inc and Reduc are
            ' checked in all-frames mode, the two blocks again cancel.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameInc.Checked = True Then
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
    ''' Pressing the bottom-edge panel starts height tracking when PopOutPicRbtn is checked. sync2
    ''' captures the starting top and cursor Y so Timer3's first tick has a base. Both resize
    ''' options start the same Timer4, which decides the direction from the checkboxes.
    ''' </summary>
    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Timer3.Start()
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

    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        Try
            ' Timer3 is stopped whatever PopOutPicRbtn shows on release.
            Timer3.Stop()
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                ' Sampling again on release leaves alxH and clxh at the final positions.
                sync2()
            End If
            ' Timer4 is stopped on every release, whichever option started it.
            Timer4.Stop()
        Catch ex As Exception

        End Try
    End Sub
    Dim down As Boolean = False
    ''' <summary>
    ''' This is the width counterpart of Panel2_MouseDown. It starts Timer2 and captures its base
    ''' with sync.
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
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Panel1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp
        Try

            Timer2.Stop()
            ' Unlike Panel2's MouseUp, this calls sync whatever PopOutPicRbtn shows.
            sync()
            Timer4.Stop()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A double-click on Panel4 recolours the frame. Cancelling resets the dialog to its defaults
    ''' instead of keeping the last choice. Confirming paints all four edge panels with the chosen
    ''' colour.
    ''' </summary>
    Private Sub Panel4_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDoubleClick
        Try
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
            Else
                ' Background images are cleared first because an image is drawn over BackColor and
                ' would hide the new colour.
                Panel1.BackgroundImage = Nothing
                Panel2.BackgroundImage = Nothing
                Panel3.BackgroundImage = Nothing
                Panel4.BackgroundImage = Nothing
                Panel1.BackColor = ColorDialog1.Color
                Panel2.BackColor = ColorDialog1.Color
                Panel3.BackColor = ColorDialog1.Color
                Panel4.BackColor = ColorDialog1.Color
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Lets Panel3 drag the window with the same grab-point arithmetic as the picture, sharing
    ''' mPrevPos. The cursor shape is left unchanged here.
    ''' </summary>
    Private Sub Panel3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove
        Try
            Dim pbUpdate As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If (e.Button = MouseButtons.Left) Then
                Me.Location = Me.Location + pbUpdate
                mPrevPos = e.Location - pbUpdate
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Lets Panel4 drag the window the same way, so it both moves the window and opens the colour
    ''' dialog on a double-click.
    ''' </summary>
    Private Sub Panel4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseMove
        Try
            Dim pbUpdate As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If (e.Button = MouseButtons.Left) Then
                Me.Location = Me.Location + pbUpdate
                mPrevPos = e.Location - pbUpdate
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Stores the form's left edge and the cursor's X, both in screen coordinates, as the base for
    ''' Timer2's next width. It must run before Timer2's first tick, so Panel1_MouseDown calls it
    ''' right after starting the timer.
    ''' </summary>
    Private Sub sync()
        Try
            alx = Me.Location.X
            clx = System.Windows.Forms.Cursor.Position.X
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' This is the vertical counterpart of sync, storing the form's top and the cursor's Y on
    ''' screen for Timer3's height calculation.
    ''' </summary>
    Public Sub sync2()
        Try
            alxH = Me.Location.Y
            clxh = System.Windows.Forms.Cursor.Position.Y
        Catch ex As Exception

        End Try
    End Sub
End Class

' A small picture window that the user moves by dragging, loads by dropping an image file onto it,
' and resizes or re-borders through four edge panels. A dropped file is replaced by a 320 by 240
' copy. Double-clicking fades the window and starts Timer1, whose one tick opens a page picked at
' random from text boxes, downloaded link files or CreatePic14.LinkWeek. Pressing Panel1 or Panel2
' stores the window origin and cursor through sync or sync2; Timer2 or Timer3 then sizes the
' window from them, and Timer4 changes border panels by 2 pixels per tick, here or in the other
' frame forms too, as PictureFrameSizer's options say. Most handlers discard any exception.
Option Compare Text
Imports System.Threading
Imports System.Drawing
Imports AxWMPLib

Public Class CreatePic24
    ''' <summary>
    ''' Last cursor position, in the client coordinates of whichever control last raised MouseMove;
    ''' the picture box, Panel3 and Panel4 drag handlers share it to measure each step of a drag.
    ''' </summary>
    Public mPrevPos As New Point
    Dim _mouseDown As Boolean = False
    ''' <summary>
    ''' Window left edge in screen pixels, stored by sync; Timer2 takes clx minus this as the new
    ''' width.
    ''' </summary>
    Dim alx As Integer
    ''' <summary>
    ''' Cursor X in screen pixels, stored by sync alongside alx.
    ''' </summary>
    Dim clx As Integer
    ''' <summary>
    ''' Window top edge in screen pixels, stored by sync2 for Timer3's height calculation.
    ''' </summary>
    Dim alxH As Integer
    ''' <summary>
    ''' Cursor Y in screen pixels, stored by sync2 alongside alxH.
    ''' </summary>
    Dim clxh As Integer
    Dim down As Boolean = False

    Private Sub CreatePic24_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.AllowTransparency = True
            CreatePictureBox1.AllowDrop = True
            ' Filling the form makes the picture follow every width and height that Timer2 and
            ' Timer3 set on the form.
            CreatePictureBox1.Dock = DockStyle.Fill
            ' The window opens very small and only grows through the Panel1 and Panel2 resize
            ' handles or through another form setting its size.
            Me.Size = New Size(20, 18)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' A seed from a new Guid's hash differs from one call to the next, where a default
            ' time-based seed can repeat for instances made in quick succession.
            Dim generator As Random = New Random(Guid.NewGuid().GetHashCode())
            ' Next(1, 11) returns 1 through 10; the upper bound is exclusive.
            Dim value As Integer = generator.Next(1, 11)
            If value = 1 Then
                Try
                    If CreateText1.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." & CreateText1.Text1.Text)
                    End If
                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try
            ElseIf value = 2 Then
                Try
                    If CreateText2.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." & CreateText2.Text1.Text)
                    End If
                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try
            ElseIf value = 3 Then
                Try
                    If CreateText3.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." & CreateText3.Text1.Text)
                    End If
                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try
            ElseIf value = 4 Then
                Try
                    If CreateText4.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." & CreateText4.Text1.Text)
                    End If
                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try
            ElseIf value = 5 Then
                Try
                    If CreateText5.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." & CreateText5.Text1.Text)
                    End If
                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try
            ElseIf value = 6 Then
                Try
                    If CreateText6.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." & CreateText6.Text1.Text)
                    End If
                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try
            ElseIf value = 7 Then
                Try
                    If CreateText7.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." & CreateText7.Text1.Text)
                    End If
                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try
            ElseIf value = 8 Then
                ' When no network interface is up, the download is skipped and the CreateText1
                ' fallback at the Else runs directly.
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    ' The downloaded link is opened. An empty file, or a download that throws (the
                    ' Catch), falls back to the same CreateText/LinkWeek choice.
                    Try

                        Dim HttpWebRequest1 As System.Net.HttpWebRequest
                        Dim HttpWebResponse1 As System.Net.HttpWebResponse
                        Dim text As String
                        HttpWebRequest1 = System.Net.HttpWebRequest.Create("https://files.example/frames/NewsPageLink.txt")
                        ' GetResponse throws on an error status or no connection, which sends
                        ' control to the Catch below and its CreateText1 fallback.
                        HttpWebResponse1 = HttpWebRequest1.GetResponse
                        Using HttpWebResponse1
                            ' The whole response body becomes the link, exactly as read, with
                            ' nothing trimmed.
                            Dim StreamReader1 As New System.IO.StreamReader(HttpWebResponse1.GetResponseStream)
                            text = StreamReader1.ReadToEnd
                        End Using

                        If text.ToString = "" Then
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
                                System.Diagnostics.Process.Start("www." & text)
                            Catch ex As Exception
                                System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                            End Try
                        End If

                    Catch ex As Exception
                        ' A fallback that throws again is caught here and LinkWeek is tried; if
                        ' that fails too, the outer Catch near the end of the method opens the
                        ' fixed site.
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
                    ' Same CreateText1 or LinkWeek choice as in the empty-file case, used here
                    ' when the network is reported as unavailable.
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
            ElseIf value = 9 Then
                ' Values 9 and 10 repeat value 8's download-then-fallback path with a second and a
                ' third link file, falling back to CreateText2 and CreateText3 respectively.
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    Try
                        Dim HttpWebRequest2 As System.Net.HttpWebRequest
                        Dim HttpWebResponse2 As System.Net.HttpWebResponse
                        Dim text2 As String
                        ' A different file from value 8's; its result falls back on CreateText2
                        ' rather than CreateText1.
                        HttpWebRequest2 = System.Net.HttpWebRequest.Create("https://files.example/frames/NewsPageLink2.txt")
                        HttpWebResponse2 = HttpWebRequest2.GetResponse
                        Using HttpWebResponse2
                            Dim StreamReader2 As New System.IO.StreamReader(HttpWebResponse2.GetResponseStream)
                            text2 = StreamReader2.ReadToEnd
                        End Using
                        If text2.ToString = "" Then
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
                                System.Diagnostics.Process.Start("www." & text2)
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
            ElseIf value = 10 Then
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    Try
                        Dim HttpWebRequest3 As System.Net.HttpWebRequest
                        Dim HttpWebResponse3 As System.Net.HttpWebResponse
                        Dim text3 As String
                        ' The third link file; an empty body, a failed download or no network all
                        ' lead to CreateText3, then LinkWeek.
                        HttpWebRequest3 = System.Net.HttpWebRequest.Create("https://files.example/frames/NewsPageLink3.txt")
                        HttpWebResponse3 = HttpWebRequest3.GetResponse
                        Using HttpWebResponse3
                            Dim StreamReader3 As New System.IO.StreamReader(HttpWebResponse3.GetResponseStream)
                            text3 = StreamReader3.ReadToEnd
                        End Using
                        If text3.ToString = "" Then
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
                                System.Diagnostics.Process.Start("www." & text3)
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
            ' Reached when a fallback Process.Start inside a branch also throws; this last
            ' attempt's own failure is ignored.
            Try
                System.Diagnostics.Process.Start("http://www.photoframe.example")
            Catch ex2 As Exception
            End Try
        End Try
        ' Outside every Try, so the timer is stopped whichever branch ran and whether or not it
        ' failed.
        Timer1.Enabled = False
    End Sub

    Private Sub CreatePictureBox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragEnter
        Try
            ' Only file drops are accepted; any other data leaves Effect at None, so the cursor
            ' shows no-drop and DragDrop is not raised.
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All

            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreatePictureBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim paths As String() = CType(e.Data.GetData(DataFormats.FileDrop), String())
                ' Only the first of several dropped files is used.
                Dim path As String = paths(0)
                ' Captured before Load replaces the Image property, so the previous picture can
                ' still be disposed afterwards.
                Dim oldImage As Image = CreatePictureBox1.Image
                ' If the file cannot be loaded, the exception ends the handler here and the
                ' previous image is not disposed.
                CreatePictureBox1.Load(path)

                Dim bm As System.Drawing.Bitmap
                Dim sz As Size
                sz.Width = 320
                sz.Height = 240
                ' The loaded picture is drawn into a new bitmap of exactly 320 by 240, ignoring
                ' aspect ratio: a 1024 by 768 photo keeps its proportions, but an 800 by 800 one
                ' is squashed horizontally.
                bm = New System.Drawing.Bitmap(CreatePictureBox1.Image, sz)
                ' Sets only the stored DPI metadata; the pixel size stays 320 by 240.
                bm.SetResolution(320, 240)
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = bm
                ' The full-size loaded image is no longer shown once bm takes its place, so it is
                ' released here; bm holds its own pixels.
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
            ' Fades from 0.9 to 0.1 opacity in 0.1 steps, 100 ms apart: nine steps, about 0.9
            ' seconds, during which the UI thread is blocked.
            Dim w As Integer = 90

            While w >= 10
                Me.Opacity = w / 100
                ' Sleep keeps paint messages from being processed, so each opacity step is forced
                ' onto the screen here.
                Me.Refresh()
                Threading.Thread.Sleep(100)
                w = w - 10
            End While
            ' Form opacity is held between 0 and 1, so 100 leaves the window fully opaque.
            Me.Opacity = 100
            Timer1.Start()
        Catch ex As Exception
        End Try
    End Sub


    Private Sub CreatePictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Try
            ' d is the cursor's movement since the last event, in this control's client
            ' coordinates.
            Dim d As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Cursor = Cursors.Cross
                ' Moving the window by d carries the control with the cursor. For example,
                ' mPrevPos (10,10) and cursor (15,12) give d (5,2); after the move the cursor is
                ' back at (10,10) in client terms, which is what e.Location minus d stores.
                Me.Location = Me.Location + d

                mPrevPos = e.Location - d
            Else
                ' With no left button held, the position is only tracked, so the first drag step
                ' starts from where the cursor actually was.
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try
            ' Width is the cursor's distance from the window's left edge as stored by the last
            ' sync: a left edge at 200 and the cursor at 520 give a width of 320.
            Me.Width = clx - alx
            ' Resampling after resizing means each tick uses the cursor position from the previous
            ' tick, so the width follows the cursor one tick behind.
            Call sync()
            ' With ResizeIFramesAll checked, every listed frame form gets the same width as this
            ' one.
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

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Try
            ' Height is the cursor's distance below the window's top edge, from the last sync2,
            ' with the same one-tick lag as Timer2.
            Me.Height = clxh - alxH
            Call sync2()
            ' As in Timer2, ResizeIFramesAll copies this height to every listed frame form.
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

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Try
            ' Without ResizeIFramesAll, only this form's border changes: Panel1 and Panel3 get 2
            ' pixels wider and Panel2 and Panel4 2 pixels taller per tick. If both ResizeIFrameInc
            ' and ResizeIFrameReduc are checked, the two blocks cancel each other out.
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
            ' With ResizeIFramesAll checked, the same 2-pixel change is made to the border panels
            ' of every listed frame form, this one's Panel1 to Panel4 included.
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
            ' Growing counterpart of the block above, again covering this form along with the
            ' others.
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

    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        Try
            ' PopOutPicRbtn selects window resizing: Timer3 sets the height from the origin and
            ' cursor that sync2 stores now, and it keeps running until the button is released.
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Timer3.Start()
                Call sync2()

            End If
            ' Either border option starts Timer4; which direction it changes the border is decided
            ' on each tick, from whatever is checked then.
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
            ' Timer3 is stopped whatever is checked at release, as Panel1_MouseUp stops Timer2.
            Timer3.Stop()
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                ' One last sample on release, taken only in window-resize mode.
                Call sync2()

            End If
            ' Stopped whatever is checked, so border growth or shrinkage ends when the button is
            ' released.
            Timer4.Stop()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Panel1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
        Try
            ' Width counterpart of Panel2_MouseDown: Timer2 sizes the width from the stored left
            ' edge and cursor X.
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Timer2.Start()
                Call sync()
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
            ' Unlike Panel2_MouseUp, the sample is taken here whatever option is checked.
            Call sync()
            Timer4.Stop()
        Catch ex As Exception
        End Try
    End Sub


    Private Sub Panel4_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDoubleClick
        Try
            ' Cancel leaves the border untouched and returns the dialog to its default settings.
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            End If
            ' Background images would cover the BackColor, so they are cleared before the chosen
            ' color is applied to all four border panels.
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

    Private Sub Panel3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove
        Try
            ' Same drag as the picture box's handler, without the cross cursor, so the border can
            ' also be used to move the window.
            Dim d As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location = Me.Location + d
                mPrevPos = e.Location - d
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Panel4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseMove
        Try
            ' Panel4 drags the window the same way; its double-click opens the border color
            ' dialog.
            Dim d As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location = Me.Location + d
                mPrevPos = e.Location - d
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Location and Cursor.Position are both in screen pixels for this top-level form, so clx minus
    ''' alx is the cursor's distance from the left edge. Both Panel1 handlers and each Timer2 tick
    ''' call it.
    ''' </summary>
    Private Sub sync()
        Try
            alx = Me.Location.X
            clx = Cursor.Position.X
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Y counterpart of sync for the height handle; the Panel2 handlers and Timer3 call it, and it
    ''' is also public to other code.
    ''' </summary>
    Sub sync2()
        Try
            alxH = Me.Location.Y
            clxh = Cursor.Position.Y
        Catch ex As Exception
        End Try
    End Sub


End Class

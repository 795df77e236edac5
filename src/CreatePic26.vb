' Shows a small, movable picture frame form that opens one web link when double-clicked, and whose
' edge panels can resize it. A file dropped on the picture box is loaded and scaled to 320x240.
' Dragging the picture box, Panel3 or Panel4 moves the form; these handlers share mPrevPos to
' track the grab point. Pressing Panel1 or Panel2 starts timers that follow the cursor or grow and
' shrink panels, depending on PictureFrameSizer's options. The pop-out timers use the baseline
' that sync and sync2 capture in alx/clx and alxH/clxh. A double-click fades the form and starts
' Timer1, whose single tick picks and opens one of ten link sources.
Option Compare Text
Public Class CreatePic26
    ''' <summary>
    ''' Last mouse position in the client coordinates of the control that raised the move event,
    ''' shared by the picture box, Panel3 and Panel4 move handlers. It stays at the grab point while
    ''' a left-button drag is in progress.
    ''' </summary>
    Public mPrevPos As New Point(0, 0)
    Dim _mouseDown As Boolean = False
    ''' <summary>
    ''' Form's left X captured by sync. Timer2 sets the width to clx minus this value.
    ''' </summary>
    Private alx As Integer
    ''' <summary>
    ''' Cursor screen X captured by sync, paired with alx.
    ''' </summary>
    Private clx As Integer
    ''' <summary>
    ''' Form's top Y captured by sync2. Timer3 sets the height to clxh minus this value.
    ''' </summary>
    Private alxH As Integer
    ''' <summary>
    ''' Cursor screen Y captured by sync2, paired with alxH.
    ''' </summary>
    Private clxh As Integer
    Dim down As Boolean = False
    ''' <summary>
    ''' Prepares the form as a 32x32 frame whose picture box fills it and accepts drops. Any
    ''' exception during setup is swallowed, so the form still opens with whatever settings were
    ''' applied before the failure.
    ''' </summary>
    Private Sub CreatePic26_Load(sender As Object, e As EventArgs) Handles Me.Load

        Try

            Me.AllowTransparency = True
            CreatePictureBox1.AllowDrop = True
            CreatePictureBox1.Dock = DockStyle.Fill
            Me.Size = New Size(32, 32)

        Catch ex As Exception


        End Try
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Try
            ' Seeding from a new GUID's hash gives each tick its own seed instead of a clock-based
            ' one, so Random instances created close together do not repeat the same draw.
            Dim RandomClass As New Random(Guid.NewGuid().GetHashCode())

            Dim W As Integer
            ' Random.Next's upper bound is exclusive, so W is 1 through 10.
            W = RandomClass.Next(1, 11)

            If W = 1 Then
                Try
                    If CreateText1.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." & CreateText1.Text1.Text)
                    End If
                Catch
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try
            End If

            If W = 2 Then
                Try
                    If CreateText2.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." & CreateText2.Text1.Text)
                    End If
                Catch
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try
            End If

            If W = 3 Then
                Try
                    If CreateText3.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." & CreateText3.Text1.Text)
                    End If
                Catch
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try
            End If

            If W = 4 Then
                Try
                    If CreateText4.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." & CreateText4.Text1.Text)
                    End If
                Catch
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try
            End If

            If W = 5 Then
                Try
                    If CreateText5.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." & CreateText5.Text1.Text)
                    End If
                Catch
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try
            End If

            If W = 6 Then
                Try
                    If CreateText6.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." & CreateText6.Text1.Text)
                    End If
                Catch
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try
            End If

            If W = 7 Then
                Try
                    If CreateText7.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    Else
                        System.Diagnostics.Process.Start("www." & CreateText7.Text1.Text)
                    End If
                Catch
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                End Try
            End If

            If W = 8 Then
                ' With no network reported, CreateText1's link opens directly. With a network, a
                ' failed download falls back in the Catch to the same CreateText/LinkWeek choice.
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable() Then
                    Try
                        Dim LocalString As String
                        ' WebRequest.Create returns a WebRequest, and the implicit cast to
                        ' HttpWebRequest works here only because the address uses the https
                        ' scheme.
                        Dim WR As System.Net.HttpWebRequest = Net.WebRequest.Create("https://downloads.example/links/NewsPageLink.txt")
                        ' GetResponse throws a WebException on connection failures and on error
                        ' status codes. Either one skips to the outer Catch of this branch.
                        Using WResp As System.Net.HttpWebResponse = WR.GetResponse()
                            Dim SR As System.IO.StreamReader = New System.IO.StreamReader(WResp.GetResponseStream())

                            LocalString = SR.ReadToEnd()
                            SR.Close()
                            WResp.Close()
                        End Using
                        ' An empty download falls back to the same CreateText1-then-LinkWeek
                        ' choice used for W = 1.
                        If LocalString.ToString = "" Then

                            Try
                                If PELNELIA.CreateText1.Text1.Text = "" Then
                                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                                Else
                                    System.Diagnostics.Process.Start("www." & CreateText1.Text1.Text)
                                End If
                            Catch
                                System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                            End Try
                        Else


                            ' A non-empty download is opened as the link. If launching it throws,
                            ' LinkWeek is opened instead.
                            Try
                                System.Diagnostics.Process.Start("www." & LocalString)
                            Catch
                                System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                            End Try

                        End If
                    Catch
                        Try
                            If CreateText1.Text1.Text = "" Then
                                System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                            Else
                                System.Diagnostics.Process.Start("www." & CreateText1.Text1.Text)
                            End If
                        Catch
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
                    Catch
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    End Try

                End If
            End If

            ' Same flow as W = 8, but with the second link file, and CreateText2 supplies the
            ' fallback link.
            If W = 9 Then
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable() Then
                    Try
                        Dim LocalString2 As String
                        Dim WR As System.Net.HttpWebRequest = Net.WebRequest.Create("https://downloads.example/links/NewsPageLink2.txt")
                        Using WResp As System.Net.HttpWebResponse = WR.GetResponse()
                            Dim SR As System.IO.StreamReader = New System.IO.StreamReader(WResp.GetResponseStream())

                            LocalString2 = SR.ReadToEnd()
                            SR.Close()
                            WResp.Close()
                        End Using
                        If LocalString2.ToString = "" Then

                            Try
                                If PELNELIA.CreateText2.Text1.Text = "" Then
                                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                                Else
                                    System.Diagnostics.Process.Start("www." & CreateText2.Text1.Text)
                                End If
                            Catch
                                System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                            End Try
                        Else


                            Try
                                System.Diagnostics.Process.Start("www." & LocalString2)
                            Catch
                                System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                            End Try


                        End If
                    Catch
                        Try
                            If CreateText2.Text1.Text = "" Then
                                System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                            Else
                                System.Diagnostics.Process.Start("www." & CreateText2.Text1.Text)
                            End If
                        Catch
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
                    Catch
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    End Try

                End If

            End If
            ' Same flow as W = 8, but with the third link file and CreateText3 as the fallback
            ' source. Here the offline and failure branches test PELNELIA's CreateText3 before
            ' opening CreateText3's text.
            If W = 10 Then
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable() Then
                    Try
                        Dim LocalString3 As String
                        Dim WR As System.Net.HttpWebRequest = Net.WebRequest.Create("https://downloads.example/links/NewsPageLink3.txt")
                        Using WResp As System.Net.HttpWebResponse = WR.GetResponse()
                            Dim SR As System.IO.StreamReader = New System.IO.StreamReader(WResp.GetResponseStream())

                            LocalString3 = SR.ReadToEnd()
                            SR.Close()
                            WResp.Close()
                        End Using

                        If LocalString3.ToString = "" Then

                            Try
                                If PELNELIA.CreateText3.Text1.Text = "" Then
                                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                                Else
                                    System.Diagnostics.Process.Start("www." & CreateText3.Text1.Text)
                                End If
                            Catch
                                System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                            End Try
                        Else

                            Try
                                System.Diagnostics.Process.Start("www." & LocalString3)
                            Catch
                                System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                            End Try

                        End If
                    Catch
                        Try
                            If PELNELIA.CreateText3.Text1.Text = "" Then
                                System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                            Else
                                System.Diagnostics.Process.Start("www." & CreateText3.Text1.Text)
                            End If
                        Catch
                            System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                        End Try
                    End Try
                Else
                    Try
                        If PELNELIA.CreateText3.Text1.Text = "" Then
                            System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                        Else

                            System.Diagnostics.Process.Start("www." & CreateText3.Text1.Text)
                        End If
                    Catch
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                    End Try
                End If
            End If
        Catch
            Try
                System.Diagnostics.Process.Start("http://www.homepage.example")
            Catch
            End Try
        End Try
        ' Runs after every tick, whatever the outcome, so each Timer1.Start from a double-click
        ' produces exactly one draw and one round of link opening.
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Sets a drop effect only for file lists. Any other data leaves the effect at None, so
    ''' DragDrop is not raised for it.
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
    ''' Replaces the picture with a 320x240 copy of the first dropped file. Any other dropped files
    ''' are ignored, and a file that cannot be loaded is swallowed by the Catch.
    ''' </summary>
    Private Sub CreatePictureBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop

        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim MyFiles() As String
                MyFiles = e.Data.GetData(DataFormats.FileDrop)
                Dim dropped As String
                dropped = MyFiles(0)
                Dim lol2 As String = dropped

                ' The previous image is captured before Load replaces it, so it can still be
                ' disposed after the new picture is in place.
                Dim oldImage As Image = Me.CreatePictureBox1.Image
                ' Load reads the file from the path synchronously and sets the picture box's Image
                ' to the full-size picture.
                Me.CreatePictureBox1.Load(lol2)
                Dim SizeA As New Size(320, 240)
                ' The Bitmap constructor stretches the image to exactly 320x240 whatever its
                ' aspect ratio. For example, a 1920x1080 photo is squeezed from 16:9 to 4:3.
                Dim bm As New Bitmap(CreatePictureBox1.Image, SizeA)
                ' Changes only the stored resolution metadata, to 320 horizontal and 240 vertical
                ' dots per inch. The pixel size stays 320x240.
                bm.SetResolution(320, 240)

                ' Once the scaled copy is displayed, the full-size image that Load created is
                ' disposed, so only the 320x240 bitmap stays in memory.
                Dim loadedImage As Image = Me.CreatePictureBox1.Image
                Me.CreatePictureBox1.Image = bm
                loadedImage.Dispose()
                ' Its loading and error pictures are kept for later loads, so they are not disposed.
                If oldImage IsNot Nothing AndAlso oldImage IsNot Me.CreatePictureBox1.InitialImage AndAlso oldImage IsNot Me.CreatePictureBox1.ErrorImage Then
                    oldImage.Dispose()
                End If

            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Fades the form and then arms the link timer. The loop runs on the UI thread, so the form
    ''' does not respond during the fade.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick
        Try



            Dim i As Integer
            ' i runs 90, 80, ..., 10, so opacity steps from 0.9 down to 0.1 in nine steps. With a
            ' 100 ms sleep per step, the fade takes about 0.9 seconds.
            For i = 90 To 10 Step -10
                Me.Opacity = i / 100
                ' Refresh repaints immediately, because the sleeping loop keeps the message loop
                ' from painting each opacity step.
                Refresh()
                Threading.Thread.Sleep(100)
            Next
            ' Puts the form back to full opacity after the fade.
            Me.Opacity = 100
            ' The link opens on Timer1's first tick after its interval, and that tick then
            ' disables the timer again.
            Timer1.Start()


        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Moves the form while the left button drags the picture box, keeping the grab point under the
    ''' cursor.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Try

            ' Offset of the cursor from the grab point, in the picture box's client coordinates.
            Dim tmp As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Cursor = Cursors.Cross

                ' Example: with mPrevPos at (10,10), a move to (15,12) gives tmp = (5,2), and the
                ' form shifts 5 right and 2 down. The assignment below then yields (15,12) - (5,2)
                ' = (10,10), so the grab point is unchanged. After the shift the cursor again sits
                ' at (10,10) relative to the control, and the next offset is measured from there.
                Me.Location += tmp
                mPrevPos = e.Location - tmp
            Else
                ' Without the left button, the handler only tracks the cursor, so a drag that
                ' starts later begins from the current point without the form jumping.
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Runs while Panel1 is held in pop-out mode and sets the width from the form's left edge to
    ''' the cursor, using the previous sync. For example, a form left of 200 and a cursor X of 520
    ''' give a width of 320. sync then refreshes the baseline for the next tick. With
    ''' ResizeIFramesAll checked, the same width is also applied to the listed frames on PELNELIA.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Try

            Me.Width = clx - alx
            Sync()
            If PictureFrameSizer.ResizeIFramesAll.Checked = True Then
                PELNELIA.CreatePic1.Width = clx - alx
                PELNELIA.CreatePic3.Width = clx - alx
                PELNELIA.CreatePic4.Width = clx - alx
                PELNELIA.CreatePic5.Width = clx - alx
                PELNELIA.CreatePic6.Width = clx - alx
                PELNELIA.CreatePic7.Width = clx - alx
                PELNELIA.CreatePic8.Width = clx - alx
                PELNELIA.CreatePic9.Width = clx - alx
                PELNELIA.PLAYLISTCOLOR.Width = clx - alx
                PELNELIA.CreatePic11.Width = clx - alx
                PELNELIA.CreatePic12.Width = clx - alx
                PELNELIA.CreatePic13.Width = clx - alx
                PELNELIA.CreatePic14.Width = clx - alx
                PELNELIA.CreatePic15.Width = clx - alx
                PELNELIA.CreatePic16.Width = clx - alx
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Vertical counterpart of Timer2_Tick, run while Panel2 is held in pop-out mode. It sets the
    ''' height from the form's top to the cursor, using the previous sync2, then refreshes the
    ''' baseline and copies the height to PELNELIA's frames when ResizeIFramesAll is checked.
    ''' </summary>
    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        Try

            Me.Height = clxh - alxH
            Sync2()
            If PictureFrameSizer.ResizeIFramesAll.Checked = True Then
                PELNELIA.CreatePic1.Height = clxh - alxH
                PELNELIA.CreatePic3.Height = clxh - alxH
                PELNELIA.CreatePic4.Height = clxh - alxH
                PELNELIA.CreatePic5.Height = clxh - alxH
                PELNELIA.CreatePic6.Height = clxh - alxH
                PELNELIA.CreatePic7.Height = clxh - alxH
                PELNELIA.CreatePic8.Height = clxh - alxH
                PELNELIA.CreatePic9.Height = clxh - alxH
                PELNELIA.PLAYLISTCOLOR.Height = clxh - alxH
                PELNELIA.CreatePic11.Height = clxh - alxH
                PELNELIA.CreatePic12.Height = clxh - alxH
                PELNELIA.CreatePic13.Height = clxh - alxH
                PELNELIA.CreatePic14.Height = clxh - alxH
                PELNELIA.CreatePic15.Height = clxh - alxH
                PELNELIA.CreatePic16.Height = clxh - alxH
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' On each tick, Panel1 and Panel3 widths and Panel2 and Panel4 heights change by 2 pixels,
    ''' growing under ResizeIFrameInc and shrinking under ResizeIFrameReduc. With ResizeIFramesAll
    ''' unchecked, only this form's panels change. With it checked, this form's panels change once
    ''' inside the All blocks, together with the same four panels on each listed PELNELIA frame.
    ''' </summary>
    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick
        Try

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

            ' The first two blocks require ResizeIFramesAll to be unchecked, so with it checked,
            ' this form's panels are adjusted only here. That prevents a double step of 4 pixels
            ' per tick.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameReduc.Checked = True Then


                PELNELIA.CreatePic1.Panel1.Width -= 2
                PELNELIA.CreatePic1.Panel2.Height -= 2
                PELNELIA.CreatePic1.Panel3.Width -= 2
                PELNELIA.CreatePic1.Panel4.Height -= 2
                Panel1.Width -= 2
                Panel2.Height -= 2
                Panel3.Width -= 2
                Panel4.Height -= 2

                PELNELIA.CreatePic3.Panel1.Width -= 2
                PELNELIA.CreatePic3.Panel2.Height -= 2
                PELNELIA.CreatePic3.Panel3.Width -= 2
                PELNELIA.CreatePic3.Panel4.Height -= 2

                PELNELIA.CreatePic4.Panel1.Width -= 2
                PELNELIA.CreatePic4.Panel2.Height -= 2
                PELNELIA.CreatePic4.Panel3.Width -= 2
                PELNELIA.CreatePic4.Panel4.Height -= 2
                PELNELIA.CreatePic5.Panel1.Width -= 2
                PELNELIA.CreatePic5.Panel2.Height -= 2
                PELNELIA.CreatePic5.Panel3.Width -= 2
                PELNELIA.CreatePic5.Panel4.Height -= 2
                PELNELIA.CreatePic6.Panel1.Width -= 2
                PELNELIA.CreatePic6.Panel2.Height -= 2
                PELNELIA.CreatePic6.Panel3.Width -= 2
                PELNELIA.CreatePic6.Panel4.Height -= 2
                PELNELIA.CreatePic7.Panel1.Width -= 2
                PELNELIA.CreatePic7.Panel2.Height -= 2
                PELNELIA.CreatePic7.Panel3.Width -= 2
                PELNELIA.CreatePic7.Panel4.Height -= 2
                PELNELIA.CreatePic8.Panel1.Width -= 2
                PELNELIA.CreatePic8.Panel2.Height -= 2
                PELNELIA.CreatePic8.Panel3.Width -= 2
                PELNELIA.CreatePic8.Panel4.Height -= 2
                PELNELIA.CreatePic9.Panel1.Width -= 2
                PELNELIA.CreatePic9.Panel2.Height -= 2
                PELNELIA.CreatePic9.Panel3.Width -= 2
                PELNELIA.CreatePic9.Panel4.Height -= 2
                PELNELIA.PLAYLISTCOLOR.Panel1.Width -= 2
                PELNELIA.PLAYLISTCOLOR.Panel2.Height -= 2
                PELNELIA.PLAYLISTCOLOR.Panel3.Width -= 2
                PELNELIA.PLAYLISTCOLOR.Panel4.Height -= 2
                PELNELIA.CreatePic11.Panel1.Width -= 2
                PELNELIA.CreatePic11.Panel2.Height -= 2
                PELNELIA.CreatePic11.Panel3.Width -= 2
                PELNELIA.CreatePic11.Panel4.Height -= 2
                PELNELIA.CreatePic12.Panel1.Width -= 2
                PELNELIA.CreatePic12.Panel2.Height -= 2
                PELNELIA.CreatePic12.Panel3.Width -= 2
                PELNELIA.CreatePic12.Panel4.Height -= 2
                PELNELIA.CreatePic13.Panel1.Width -= 2
                PELNELIA.CreatePic13.Panel2.Height -= 2
                PELNELIA.CreatePic13.Panel3.Width -= 2
                PELNELIA.CreatePic13.Panel4.Height -= 2
                PELNELIA.CreatePic14.Panel1.Width -= 2
                PELNELIA.CreatePic14.Panel2.Height -= 2
                PELNELIA.CreatePic14.Panel3.Width -= 2
                PELNELIA.CreatePic14.Panel4.Height -= 2
                PELNELIA.CreatePic15.Panel1.Width -= 2
                PELNELIA.CreatePic15.Panel2.Height -= 2
                PELNELIA.CreatePic15.Panel3.Width -= 2
                PELNELIA.CreatePic15.Panel4.Height -= 2
                PELNELIA.CreatePic16.Panel1.Width -= 2
                PELNELIA.CreatePic16.Panel2.Height -= 2
                PELNELIA.CreatePic16.Panel3.Width -= 2
                PELNELIA.CreatePic16.Panel4.Height -= 2
            End If
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameInc.Checked = True Then


                PELNELIA.CreatePic1.Panel1.Width += 2
                PELNELIA.CreatePic1.Panel2.Height += 2
                PELNELIA.CreatePic1.Panel3.Width += 2
                PELNELIA.CreatePic1.Panel4.Height += 2
                Panel1.Width += 2
                Panel2.Height += 2
                Panel3.Width += 2
                Panel4.Height += 2

                PELNELIA.CreatePic3.Panel1.Width += 2
                PELNELIA.CreatePic3.Panel2.Height += 2
                PELNELIA.CreatePic3.Panel3.Width += 2
                PELNELIA.CreatePic3.Panel4.Height += 2

                PELNELIA.CreatePic4.Panel1.Width += 2
                PELNELIA.CreatePic4.Panel2.Height += 2
                PELNELIA.CreatePic4.Panel3.Width += 2
                PELNELIA.CreatePic4.Panel4.Height += 2
                PELNELIA.CreatePic5.Panel1.Width += 2
                PELNELIA.CreatePic5.Panel2.Height += 2
                PELNELIA.CreatePic5.Panel3.Width += 2
                PELNELIA.CreatePic5.Panel4.Height += 2
                PELNELIA.CreatePic6.Panel1.Width += 2
                PELNELIA.CreatePic6.Panel2.Height += 2
                PELNELIA.CreatePic6.Panel3.Width += 2
                PELNELIA.CreatePic6.Panel4.Height += 2
                PELNELIA.CreatePic7.Panel1.Width += 2
                PELNELIA.CreatePic7.Panel2.Height += 2
                PELNELIA.CreatePic7.Panel3.Width += 2
                PELNELIA.CreatePic7.Panel4.Height += 2
                PELNELIA.CreatePic8.Panel1.Width += 2
                PELNELIA.CreatePic8.Panel2.Height += 2
                PELNELIA.CreatePic8.Panel3.Width += 2
                PELNELIA.CreatePic8.Panel4.Height += 2
                PELNELIA.CreatePic9.Panel1.Width += 2
                PELNELIA.CreatePic9.Panel2.Height += 2
                PELNELIA.CreatePic9.Panel3.Width += 2
                PELNELIA.CreatePic9.Panel4.Height += 2
                PELNELIA.PLAYLISTCOLOR.Panel1.Width += 2
                PELNELIA.PLAYLISTCOLOR.Panel2.Height += 2
                PELNELIA.PLAYLISTCOLOR.Panel3.Width += 2
                PELNELIA.PLAYLISTCOLOR.Panel4.Height += 2
                PELNELIA.CreatePic11.Panel1.Width += 2
                PELNELIA.CreatePic11.Panel2.Height += 2
                PELNELIA.CreatePic11.Panel3.Width += 2
                PELNELIA.CreatePic11.Panel4.Height += 2
                PELNELIA.CreatePic12.Panel1.Width += 2
                PELNELIA.CreatePic12.Panel2.Height += 2
                PELNELIA.CreatePic12.Panel3.Width += 2
                PELNELIA.CreatePic12.Panel4.Height += 2
                PELNELIA.CreatePic13.Panel1.Width += 2
                PELNELIA.CreatePic13.Panel2.Height += 2
                PELNELIA.CreatePic13.Panel3.Width += 2
                PELNELIA.CreatePic13.Panel4.Height += 2
                PELNELIA.CreatePic14.Panel1.Width += 2
                PELNELIA.CreatePic14.Panel2.Height += 2
                PELNELIA.CreatePic14.Panel3.Width += 2
                PELNELIA.CreatePic14.Panel4.Height += 2
                PELNELIA.CreatePic15.Panel1.Width += 2
                PELNELIA.CreatePic15.Panel2.Height += 2
                PELNELIA.CreatePic15.Panel3.Width += 2
                PELNELIA.CreatePic15.Panel4.Height += 2
                PELNELIA.CreatePic16.Panel1.Width += 2
                PELNELIA.CreatePic16.Panel2.Height += 2
                PELNELIA.CreatePic16.Panel3.Width += 2
                PELNELIA.CreatePic16.Panel4.Height += 2
            End If
        Catch
        End Try



    End Sub
    ''' <summary>
    ''' In pop-out mode, starts the height-following Timer3 and captures the starting baseline with
    ''' sync2 so its first tick has current values. Under either Inc or Reduc it starts the same
    ''' Timer4, which reads the checkboxes on each tick to choose the direction.
    ''' </summary>
    Private Sub Panel2_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel2.MouseDown
        Try


            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then

                Timer3.Start()
                Sync2()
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
    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel2.MouseUp
        Try

            ' Timer3 is stopped whatever mode is checked, as Timer2 is in Panel1_MouseUp.
            Timer3.Stop()
            ' Takes a final baseline once the height drag ends, and only in pop-out mode. Timer4
            ' is stopped in every mode.
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Sync2()
            End If
            Timer4.Stop()

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Horizontal counterpart of Panel2_MouseDown. In pop-out mode it starts Timer2 and captures a
    ''' baseline with sync; in Inc or Reduc mode it starts Timer4.
    ''' </summary>
    Private Sub Panel1_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel1.MouseDown
        Try


            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Timer2.Start()
                Sync()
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
    ''' <summary>
    ''' Stops both Panel1 timers and re-captures the baseline in every mode, even when neither timer
    ''' had been started.
    ''' </summary>
    Private Sub Panel1_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel1.MouseUp
        Try

            Timer2.Stop()
            Sync()
            Timer4.Stop()
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Lets the user choose one colour for all four edge panels.
    ''' </summary>
    Private Sub Panel4_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles Panel4.MouseDoubleClick
        Try

            ' On Cancel, the dialog's colour is reset to its default and the handler exits before
            ' any panel changes.
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then ColorDialog1.Reset() : Exit Sub
            ' Background images are cleared first, because an image would otherwise cover the new
            ' back colour.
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
    ''' Same drag-to-move logic as the picture box handler, using Panel3's client coordinates and
    ''' leaving the cursor unchanged.
    ''' </summary>
    Private Sub Panel3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove
        Try

            Dim tmp As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then

                Me.Location += tmp
                mPrevPos = e.Location - tmp
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same drag-to-move logic as the picture box handler, using Panel4's client coordinates.
    ''' </summary>
    Private Sub Panel4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseMove
        Try

            Dim tmp As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then

                Me.Location += tmp
                mPrevPos = e.Location - tmp
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Captures the horizontal baseline that Timer2 uses. For a top-level form, Location and
    ''' Cursor.Position are both in screen coordinates, so clx - alx is the distance from the form's
    ''' left edge to the cursor.
    ''' </summary>
    Private Sub sync()
        Try


            alx = Me.Location.X
            clx = Cursor.Position.X
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Captures the vertical baseline that Timer3 uses. clxh - alxH is the distance from the form's
    ''' top edge to the cursor.
    ''' </summary>
    Sub sync2()
        Try

            alxH = Me.Location.Y
            clxh = Cursor.Position.Y
        Catch
        End Try
    End Sub


End Class

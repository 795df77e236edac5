' Shows a small always-on-top picture frame: a picture box fills the form, takes a dropped image
' file, and lets the user drag the form around, as Panel3 and Panel4 also do. Pressing Panel1 or
' Panel2 starts timers that make the width or height follow the cursor, or that thicken or thin
' the four border panels, and releasing stops them. The mode comes from PictureFrameSizer, and
' when its all-frames option is checked the change is copied to the other listed frame forms. A
' double-click fades the form and starts Timer1, whose one tick picks one of ten link sources at
' random and opens it. The sync and sync2 helpers store form and cursor positions in fields that
' the resize timers read on their next tick, and Option Compare Text makes string = comparisons in
' this file case-insensitive.
Option Compare Text

Imports System.IO
Imports System.Net
Imports System.Threading

''' <summary>
''' Always-on-top frame form. Black areas are see-through, the edges are four border panels, and a
''' double-click opens one link.
''' </summary>
Public Class CreatePic22
    ''' <summary>
    ''' Last cursor position, in the client coordinates of whichever control raised MouseMove. The
    ''' picture box, Panel3 and Panel4 drag handlers all share it, so a drag only starts cleanly
    ''' after a move with no button pressed over that same control has stored a starting point.
    ''' </summary>
    Public mPrevPos As New Point

    Private _mouseDown As Boolean = False
    ''' <summary>
    ''' Sets up the form before it first shows: transparency is turned on, the picture box fills the
    ''' form and accepts drops, and the form starts at 20 by 18 pixels. Any exception is swallowed,
    ''' so the form still opens with whatever settings were applied before the failure.
    ''' </summary>
    Private Sub CreatePic22_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            AllowTransparency = True
            CreatePictureBox1.AllowDrop = True
            CreatePictureBox1.Dock = DockStyle.Fill
            Me.Size = New System.Drawing.Size(20, 18)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' A new generator is seeded from a fresh GUID's hash on every tick, so two generators
            ' made within the same clock interval do not share a time-based seed and repeat the
            ' same pick.
            Dim THOITEM As New Random(Guid.NewGuid().GetHashCode())
            Dim ITEM As Integer
            ' Next excludes its upper bound, so ITEM is an integer from 1 through 10.
            ITEM = THOITEM.Next(1, 11)
            If ITEM = 1 Then
                Try
                    If CreateText1.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)


                    Else
                        System.Diagnostics.Process.Start("www." & CreateText1.Text1.Text)
                    End If
                Catch ex As Exception
                    ' This fallback runs inside a Catch, with no Try of its own. If it throws as
                    ' well, control jumps to the outer Catch, which opens the fixed homepage
                    ' instead.
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)

                End Try
            ElseIf ITEM = 2 Then
                Try
                    If CreateText2.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)


                    Else
                        System.Diagnostics.Process.Start("www." & CreateText2.Text1.Text)
                    End If
                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)

                End Try

            ElseIf ITEM = 3 Then
                Try
                    If CreateText3.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)


                    Else
                        System.Diagnostics.Process.Start("www." & CreateText3.Text1.Text)
                    End If
                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)

                End Try

            ElseIf ITEM = 4 Then
                Try
                    If CreateText4.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)


                    Else
                        System.Diagnostics.Process.Start("www." & CreateText4.Text1.Text)
                    End If
                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)

                End Try


            ElseIf ITEM = 5 Then
                Try
                    If CreateText5.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)


                    Else
                        System.Diagnostics.Process.Start("www." & CreateText5.Text1.Text)
                    End If
                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)

                End Try


            ElseIf ITEM = 6 Then
                Try
                    If CreateText6.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)


                    Else
                        System.Diagnostics.Process.Start("www." & CreateText6.Text1.Text)
                    End If
                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)

                End Try

            ElseIf ITEM = 7 Then
                Try
                    If CreateText7.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)


                    Else
                        System.Diagnostics.Process.Start("www." & CreateText7.Text1.Text)
                    End If
                Catch ex As Exception
                    System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)

                End Try


            ElseIf ITEM = 8 Then
                ' The download is only tried when some network interface reports that it is up.
                ' Without one, the Else branch goes straight to the same CreateText1-then-LinkWeek
                ' choice.
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    Try
                        ' The downloaded link is opened; an empty response leads to CreateText1's
                        ' link. If the request or read throws, the Catch falls back to the same
                        ' CreateText/LinkWeek choice.
                        Dim hwr As HttpWebRequest = HttpWebRequest.Create("https://files.example/links/NewsPageLink.txt")
                        Dim HTMLCODE As String
                        ' The whole response body becomes the link, with no trimming of spaces or
                        ' line breaks. The Using block disposes the response even when reading
                        ' throws.
                        Using hwr2 As HttpWebResponse = hwr.GetResponse()
                            Dim sr As StreamReader = New StreamReader(hwr2.GetResponseStream())
                            HTMLCODE = sr.ReadToEnd()
                            sr.Close()
                            hwr2.Close()
                        End Using
                        If HTMLCODE.ToString = "" Then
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
                                ' A downloaded target that fails to start falls straight to
                                ' LinkWeek here; CreateText1 is not tried in this path.
                                System.Diagnostics.Process.Start("www." & HTMLCODE)
                            Catch ex As Exception
                                System.Diagnostics.Process.Start("www." & CreatePic14.LinkWeek.Text)
                            End Try

                        End If
                    Catch ex As Exception
                        ' GetResponse raises HTTP error statuses as a WebException, so a missing
                        ' file on the server lands here just as a timeout or a lost connection
                        ' does.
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

                    ' With no network, this gives the same result as a failed download:
                    ' CreateText1's text, or LinkWeek's when that is empty.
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


            ElseIf ITEM = 9 Then
                ' Follows the same flow as case 8, but with its own download address and
                ' CreateText2 as the fallback at every step.
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    Try
                        Dim hwr As HttpWebRequest = HttpWebRequest.Create("https://files.example/links/NewsPageLink2.txt")
                        Dim HTMLCODE As String
                        Using hwr2 As HttpWebResponse = hwr.GetResponse()
                            Dim sr As StreamReader = New StreamReader(hwr2.GetResponseStream())
                            HTMLCODE = sr.ReadToEnd()
                            sr.Close()
                            hwr2.Close()
                        End Using
                        If HTMLCODE.ToString = "" Then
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
                                System.Diagnostics.Process.Start("www." & HTMLCODE)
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


            ElseIf ITEM = 10 Then
                ' Follows the same flow as cases 8 and 9, with a third address and CreateText3 as
                ' the fallback.
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                    Try
                        Dim hwr As HttpWebRequest = HttpWebRequest.Create("https://files.example/links/NewsPageLink3.txt")
                        Dim HTMLCODE As String
                        Using hwr2 As HttpWebResponse = hwr.GetResponse()
                            Dim sr As StreamReader = New StreamReader(hwr2.GetResponseStream())
                            HTMLCODE = sr.ReadToEnd()
                            sr.Close()
                            hwr2.Close()
                        End Using
                        If HTMLCODE.ToString = "" Then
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
                                System.Diagnostics.Process.Start("www." & HTMLCODE)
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

            ' This is the last resort when a Process.Start inside one of the Catch blocks above
            ' throws. A failure here is ignored, so the tick still ends normally.
            Try
                System.Diagnostics.Process.Start("http://www.homepage.example")
            Catch ex2 As Exception
            End Try


        End Try

        ' This runs after every branch, including the outer Catch, so each Timer1.Start from a
        ' double-click leads to exactly one tick.
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Only file drops are accepted. For any other data, Effect stays at its default of None, so
    ''' the cursor shows no-drop and DragDrop is not raised for that drag.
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
    ''' Shows the first dropped file as a 320 by 240 copy. Any other files in the same drop are
    ''' ignored, and any load or decode failure is swallowed.
    ''' </summary>
    Private Sub CreatePictureBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop

        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim files As String() = DirectCast(e.Data.GetData(DataFormats.FileDrop), String())
                Dim DragDrop As String = files(0)
                ' The current picture is captured before Load replaces Image, so it can still be
                ' disposed once the new picture is in place.
                Dim oldImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Load(DragDrop)
                Dim imageSize As New Size(320, 240)
                ' The Bitmap constructor that takes a size draws a resized copy. For example, an
                ' 800 by 600 photo becomes 320 by 240, and a 600 by 800 one is squeezed to the
                ' same size, because the aspect ratio is not kept.
                Dim img As Bitmap = New Bitmap(CreatePictureBox1.Image, imageSize)
                ' Only the stored DPI metadata changes here, to 320 horizontal and 240 vertical;
                ' the pixel size stays 320 by 240.
                img.SetResolution(320, 240)

                ' The full-size image from Load is disposed once the scaled copy is shown, so the
                ' file's image is not kept in memory alongside the copy.
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = img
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
    ''' Fades the form from 90% to 10% opacity in nine steps of 100 ms, about 0.9 seconds during
    ''' which the UI thread is blocked. It then makes the form opaque again and starts Timer1, so
    ''' the link opens on Timer1's first tick.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick

        Try
            Dim iTrans As Integer = 90
            Do
                Me.Opacity = iTrans / 100.0
                ' Thread.Sleep keeps the message loop from painting, so Refresh forces a repaint
                ' at each step to make the fade visible.
                Me.Refresh()
                Thread.Sleep(100)
                iTrans -= 10
            Loop While iTrans >= 10
            ' Form.Opacity clamps values above 1.0, so this restores full opacity.
            Me.Opacity = 100.0
            Timer1.Start()

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' A left-button drag moves the whole form by the cursor's offset from mPrevPos and sets a
    ''' cross cursor; any other move just records the position. Example: mPrevPos (10,10) and cursor
    ''' (15,12) give an offset of (5,2). The form moves 5 right and 2 down, and mPrevPos stays
    ''' (10,10), because the cursor now sits at that client point again.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Try
            Dim newpos As New System.Drawing.Size(e.X - _
            mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Cursor = System.Windows.Forms.Cursors.Cross
                ' Move the form  
                Me.Location = Me.Location + newpos

                ' Change the LastPosition information so it  
                ' includes the change in Location.  
                mPrevPos = e.Location - newpos
            Else
                ' Capture the information about the cursor position.  
                mPrevPos = e.Location

            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Form left X and cursor X in screen coordinates, both stored by sync; Timer2_Tick sets the
    ''' width to their difference.
    ''' </summary>
    Dim alx As Integer
    Dim clx As Integer

    ''' <summary>
    ''' While Panel1 is held in pop-out mode, the form's width follows the cursor. The width becomes
    ''' cursor X minus form left X from the last snapshot, and then sync takes a new snapshot, so
    ''' the edge trails the cursor by one tick. Example: left at 200 and cursor at 520 give a width
    ''' of 320. The difference is not clamped here.
    ''' </summary>
    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        Try
            Me.Width = clx - alx
            sync()

            ' PictureFrameSizer's all-frames checkbox is read on every tick, so changing it
            ' mid-drag takes effect on the next tick, and the same width goes to each listed frame
            ' form.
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
    ''' Vertical counterparts of alx and clx: sync2 stores them and Timer3_Tick reads them.
    ''' </summary>
    Dim alxH As Integer
    Dim clxh As Integer

    ''' <summary>
    ''' The height counterpart of Timer2_Tick, driven from Panel2. The height becomes cursor Y minus
    ''' form top Y; for example, top 100 and cursor 340 give a height of 240. With the all-frames
    ''' option checked, the same height is copied to each listed frame form.
    ''' </summary>
    Private Sub Timer3_Tick(sender As System.Object, e As System.EventArgs) Handles Timer3.Tick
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
    Private down As Boolean = False

    ''' <summary>
    ''' Each tick thickens or thins the four border panels by 2 pixels: Panel1 and Panel3 change
    ''' width, and Panel2 and Panel4 change height. Holding a border for five ticks changes each
    ''' border by 10 pixels. With the all-frames option checked, the same step is applied to this
    ''' form and to every listed frame form.
    ''' </summary>
    Private Sub Timer4_Tick(sender As System.Object, e As System.EventArgs) Handles Timer4.Tick
        Try
            ' Requiring the all-frames option to be unchecked keeps these two blocks apart from
            ' the two below, so this form's own panels are not stepped twice in one tick.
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
    ''' Pressing Panel2 in pop-out mode starts height tracking, and pressing it in either
    ''' border-resize mode starts Timer4.
    ''' </summary>
    Private Sub Panel2_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Timer3.Start()
                ' The snapshot is taken straight away so the first Timer3 tick has current values.
                ' Otherwise it would use values from an earlier drag, or zeros before any drag,
                ' which would set the height to 0.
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
    ''' Both timers are stopped whatever the mode, which ends whichever action the press started;
    ''' sync2 only refreshes the stored values.
    ''' </summary>
    Private Sub Panel2_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        Try
            Timer3.Stop()
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                sync2()
            End If
            Timer4.Stop()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The width counterpart of Panel2_MouseDown: it drives Timer2 and sync in pop-out mode, and
    ''' Timer4 in either border-resize mode.
    ''' </summary>
    Private Sub Panel1_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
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

    ''' <summary>
    ''' Unlike Panel2_MouseUp, this calls sync whatever mode is selected; sync only updates the
    ''' stored fields.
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
    ''' Double-clicking Panel4 recolours all four borders from ColorDialog1. Cancelling resets the
    ''' dialog to its defaults and leaves the borders as they were.
    ''' </summary>
    Private Sub Panel4_MouseDoubleClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDoubleClick
        Try
            If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                ColorDialog1.Reset()
            Else
                ' Background images are cleared first, because a panel's BackgroundImage is drawn
                ' over its BackColor and would hide the new colour.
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
    ''' Panel3 drags the form the same way as the picture box and shares mPrevPos with it, but
    ''' leaves the cursor unchanged.
    ''' </summary>
    Private Sub Panel3_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove
        Try
            Dim newpos As New System.Drawing.Size(e.X - _
            mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then

                ' Move the form  
                Me.Location = Me.Location + newpos

                ' Change the LastPosition information so it  
                ' includes the change in Location.  
                mPrevPos = e.Location - newpos
            Else
                ' Capture the information about the cursor position.  
                mPrevPos = e.Location

            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same drag logic as Panel3. A drag that starts on one control uses the mPrevPos last stored
    ''' by a move over that control.
    ''' </summary>
    Private Sub Panel4_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseMove
        Try
            Dim newpos As New System.Drawing.Size(e.X - _
            mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then

                ' Move the form  
                Me.Location = Me.Location + newpos

                ' Change the LastPosition information so it  
                ' includes the change in Location.  
                mPrevPos = e.Location - newpos
            Else
                ' Capture the information about the cursor position.  
                mPrevPos = e.Location

            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Stores form left X and cursor X in screen coordinates; Timer2_Tick reads them on its next
    ''' tick.
    ''' </summary>
    Private Sub sync()
        Try
            alx = Me.Location.X
            clx = Windows.Forms.Cursor.Position.X

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The vertical counterpart of sync; Timer3_Tick reads the values it stores.
    ''' </summary>
    Public Sub sync2()
        Try

            alxH = Me.Location.Y
            clxh = Windows.Forms.Cursor.Position.Y

        Catch ex As Exception

        End Try
    End Sub

End Class

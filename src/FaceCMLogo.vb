' Shows a small picture window that can be dragged, resized by its edge panels, given a dropped
' image and used to open links. Timer1 opens one link chosen at random: either a fixed address or
' the text typed into one of the CreateText forms. While Panel1 or Panel2 is held, Timer2 or
' Timer3 sizes the form from the gap between the cursor and the form's left or top edge. sync and
' sync2 store that gap's two ends in alx/clx and alxH/clxh. Depending on PictureFrameSizer's
' options, the new size and Timer4's 2-pixel panel steps also go to the CreatePic forms and
' PLAYLISTCOLOR. Option Compare Text makes the file's = string tests ignore case, though the only
' ones here test for empty text.
Option Compare Text

Imports System.Windows.Forms

Public Class FaceCMLogo

    ''' <summary>
    ''' The last mouse position in the coordinates of whichever control raised the move event. The
    ''' picture box, Panel3 and Panel4 all share it, and it serves as the grab point while the form
    ''' is dragged.
    ''' </summary>
    Public mPrevPos As New Point
    Dim _mouseDown As Boolean = False
    ''' <summary>
    ''' Screen X of the form's left edge, written by sync. Timer2 subtracts it from clx (the
    ''' cursor's screen X) to get the width. For example, a form at X=200 with the cursor at X=520
    ''' gets a width of 320.
    ''' </summary>
    Dim alx As Integer
    Dim clx As Integer
    ''' <summary>
    ''' The vertical counterparts of alx and clx, written by sync2. Timer3 uses clxh - alxH as the
    ''' new form height.
    ''' </summary>
    Dim alxH As Integer
    Dim clxh As Integer
    Dim down As Boolean = False

    ''' <summary>
    ''' AllowTransparency lets the double-click fade change Opacity. Docking the picture box to fill
    ''' the 32x32 form means drops, drags and double-clicks anywhere on the window reach the picture
    ''' box's handlers.
    ''' </summary>
    Private Sub FaceCMLogo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.AllowTransparency = True
            Me.CreatePictureBox1.AllowDrop = True
            Me.CreatePictureBox1.Dock = DockStyle.Fill
            Me.Size = New Size(32, 32)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs once for each start of Timer1, because the sub disables the timer at its end. On each
    ''' run it opens exactly one link, or none if no branch matches.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim nails As Integer
        Try
            ' A new Random is seeded from a Guid on each tick. The timer runs once per Start.
            Dim R As Random = New Random(Guid.NewGuid().GetHashCode())
            ' Random.Next excludes the upper bound, so the values drawn run from 1 to 30.
            nails = R.Next(1, 31)
            ' Draws 1 to 6 and 20 always open a fixed address. Every other draw first checks one
            ' CreateText form's Text1 box and opens the box's text when it is not empty. For
            ' example, 9, 13, 17, 21 and 26 all read CreateText5, so that box is used 5 times in
            ' 30.
            If nails = 1 Then
                Process.Start("https://files.example/promo/PromoPics/Promo1.jpg")
            ElseIf nails = 2 Then
                Process.Start("https://files.example/promo/PromoPics/Promo2.jpg")
            ElseIf nails = 3 Then
                Process.Start("https://files.example/promo/PromoPics/Promo4.jpg")
            ElseIf nails = 4 Then
                Process.Start("https://files.example/promo/PromoPics/Promo3.jpg")
            ElseIf nails = 5 Then
                Process.Start("https://files.example/promo/PromoPics/Promo9.jpg")
            ElseIf nails = 6 Then
                Process.Start("https://files.example/promo/PromoPics/Promo1.jpg")
            ElseIf nails = 7 Then
                ' The box's text is passed unchanged to Process.Start, so a link or file path
                ' typed there is opened by the shell. If it can't be opened, the Catch below opens
                ' the fixed site instead.
                If CreateText6.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo6.jpg")
                Else
                    Process.Start(CreateText6.Text1.Text)
                End If
            ElseIf nails = 8 Then
                If CreateText7.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo7.jpg")
                Else
                    Process.Start(CreateText7.Text1.Text)
                End If

            ElseIf nails = 9 Then
                If CreateText5.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo5.jpg")
                Else
                    Process.Start(CreateText5.Text1.Text)
                End If
            ElseIf nails = 10 Then
                If CreateText1.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo10.jpg")
                Else
                    Process.Start(CreateText1.Text1.Text)
                End If
            ElseIf nails = 11 Then
                If CreateText4.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo4.jpg")
                Else
                    Process.Start(CreateText4.Text1.Text)
                End If
            ElseIf nails = 12 Then
                If CreateText3.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo3.jpg")
                Else
                    Process.Start(CreateText3.Text1.Text)
                End If
            ElseIf nails = 13 Then
                If CreateText5.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo5.jpg")
                Else
                    Process.Start(CreateText5.Text1.Text)
                End If
            ElseIf nails = 14 Then
                If CreateText2.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo2.jpg")
                Else
                    Process.Start(CreateText2.Text1.Text)
                End If
            ElseIf nails = 15 Then
                If CreateText1.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo1.jpg")
                Else
                    Process.Start(CreateText1.Text1.Text)
                End If
            ElseIf nails = 16 Then
                If CreateText7.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo7.jpg")
                Else
                    Process.Start(CreateText7.Text1.Text)
                End If
            ElseIf nails = 17 Then
                If CreateText5.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo5.jpg")
                Else
                    Process.Start(CreateText5.Text1.Text)
                End If
            ElseIf nails = 18 Then
                If CreateText1.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo1.jpg")
                Else
                    Process.Start(CreateText1.Text1.Text)
                End If
            ElseIf nails = 19 Then
                If CreateText6.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo6.jpg")
                Else
                    Process.Start(CreateText6.Text1.Text)
                End If
            ElseIf nails = 20 Then
                Process.Start("http://www.promo-site.example")
            ElseIf nails = 21 Then
                If CreateText5.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo5.jpg")
                Else
                    Process.Start(CreateText5.Text1.Text)
                End If
            ElseIf nails = 22 Then
                If CreateText4.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo4.jpg")
                Else
                    Process.Start(CreateText4.Text1.Text)
                End If
            ElseIf nails = 23 Then
                If CreateText3.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo3.jpg")
                Else
                    Process.Start(CreateText3.Text1.Text)
                End If
            ElseIf nails = 24 Then
                If CreateText2.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo1.jpg")
                Else
                    Process.Start(CreateText2.Text1.Text)
                End If
            ElseIf nails = 25 Then
                If CreateText4.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo4.jpg")
                Else
                    Process.Start(CreateText4.Text1.Text)
                End If
            ElseIf nails = 26 Then
                If CreateText5.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo5.jpg")
                Else
                    Process.Start(CreateText5.Text1.Text)
                End If
            ElseIf nails = 27 Then
                If CreateText6.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo6.jpg")
                Else
                    Process.Start(CreateText6.Text1.Text)
                End If
            ElseIf nails = 28 Then
                If CreateText7.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo7.jpg")
                Else
                    Process.Start(CreateText7.Text1.Text)
                End If
            ElseIf nails = 29 Then
                If CreateText1.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo1.jpg")
                Else
                    Process.Start(CreateText1.Text1.Text)
                End If
            ElseIf nails = 30 Then
                If CreateText3.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo3.jpg")
                Else
                    Process.Start(CreateText3.Text1.Text)
                End If
            End If
        Catch ex As Exception
            ' Any exception in the Try block lands here, including a Process.Start failure on user
            ' text, so a bad entry still ends with a page opening.
            Process.Start("http://www.promo-site.example")
        End Try
        ' This sits after the Try block, so it runs whether the chosen link opened or the fallback
        ' did. That keeps Timer1 to a single tick per Start.
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Only file drops get an effect. Any other data keeps the default None, which shows the
    ''' no-drop cursor and keeps DragDrop from firing. AllowDrop, set in Load, is also required.
    ''' </summary>
    Private Sub CreatePictureBox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragEnter
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
                e.Effect = DragDropEffects.All
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Loads the first dropped file into the picture box. It then replaces that image with a
    ''' 320x240 copy and disposes both the full-size image and whatever was shown before.
    ''' </summary>
    Private Sub CreatePictureBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim MyFiles() As String
                ' Assign the files to an array.   
                MyFiles = e.Data.GetData(DataFormats.FileDrop)
                ' Only the first path is used; further dropped files are ignored.
                Dim MyFile As String = MyFiles(0)
                ' The previous image is saved before Load replaces it, so it can be disposed at
                ' the end.
                Dim oldImage As Image = CreatePictureBox1.Image
                ' If the file is not a readable image, the exception goes to the empty Catch.
                ' Nothing after this line runs, so the new-image steps below are skipped.
                CreatePictureBox1.Load(MyFile)

                ' The copy is always 320x240, whatever the source's aspect ratio. A 1600x900 image
                ' is stretched to 320x240.
                Dim resizedImagee As New Size(320, 240)
                Dim originall As New Bitmap(CreatePictureBox1.Image, resizedImagee)
                ' This changes only the horizontal and vertical DPI stored with the bitmap, not
                ' its pixel count.
                originall.SetResolution(320, 240)
                ' The loaded full-size image is kept and disposed only after the picture box shows
                ' the copy. Disposing it while still displayed would break the next paint.
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = originall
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
    ''' Fades the form out, then restores it and opens the fixed site. Opacity steps through 0.9,
    ''' 0.8, …, 0.1, which is nine steps of 100 ms, about 0.9 s in all.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick
        Try
            Dim countdown As Integer = 90
            Do
                Me.Opacity = countdown / 100
                ' The loop blocks the UI thread, so Refresh forces each opacity step to be painted
                ' before the thread sleeps.
                Me.Refresh()
                Threading.Thread.Sleep(100)
                countdown -= 10
            Loop While countdown >= 10
            ' Form.Opacity clamps values above 1.0, so 100 leaves the form fully opaque again.
            Me.Opacity = 100
            Process.Start("http://www.promo-site.example")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Drags the form while the left button is held. The grab point stays fixed: press at (10,10),
    ''' then move to (15,12). Shift is (5,2), the form moves by (5,2), and mPrevPos becomes
    ''' (15,12)-(5,2) = (10,10) again. The next event is relative to the moved form.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Try
            Dim Shift As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' Sets the cross cursor when a drag starts. Nothing in this file sets it back.
                Me.Cursor = Cursors.Cross
                Me.Location = Me.Location + Shift
                Me.mPrevPos = e.Location - Shift
            Else
                ' With no left button held, the current point is recorded, so the first drag event
                ' measures from where the pointer last was.
                Me.mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sets the width from the alx/clx pair stored by the previous sync, then calls sync to refresh
    ''' them. Each tick's width therefore reflects the cursor as it was one tick earlier.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try
            Me.Width = clx - alx
            sync()
            ' With ResizeIFramesAll checked, every form listed here gets the same width, so they
            ' all resize together with this one.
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
    ''' The height version of Timer2: it uses clxh - alxH from the previous sync2, then refreshes
    ''' the pair.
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
    ''' Changes Panel1 and Panel3 widths and Panel2 and Panel4 heights by 2 pixels per tick while an
    ''' edge panel is held. The four If blocks are independent, so when ResizeIFrameInc and
    ''' ResizeIFrameReduc are both checked, the +2 and -2 steps cancel out.
    ''' </summary>
    Private Sub Timer4_Tick(sender As System.Object, e As System.EventArgs) Handles Timer4.Tick
        Try
            ' Without ResizeIFramesAll, only this form's four panels change.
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
            ' With ResizeIFramesAll checked, the same 2-pixel step goes to the panels of every
            ' listed form and to this form's own panels.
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
    ''' Starts the timers that act while Panel2 is held. sync2 runs right after Timer3 starts, so
    ''' its first tick measures from the current form top and cursor rather than from values left by
    ''' an earlier drag.
    ''' </summary>
    Private Sub Panel2_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        Try

            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Timer3.Start()
                sync2()
            End If
            ' The Inc and Reduc checks can both start Timer4. Calling Start on a timer that is
            ' already running has no further effect.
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
    ''' Stops both timers, whichever ones MouseDown started. sync2 then records the final form top
    ''' and cursor Y when PopOutPicRbtn is checked.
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
    ''' The width version of Panel2_MouseDown: it starts Timer2 and takes the first sync before any
    ''' tick.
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
    ''' Unlike Panel2_MouseUp, this calls sync whether or not PopOutPicRbtn is checked.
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
    ''' If the user cancels, Reset returns the dialog to its defaults. Otherwise each of the four
    ''' panels loses its background image, so the chosen BackColor is what shows.
    ''' </summary>
    Private Sub Panel4_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDoubleClick
        Try
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
            Else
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
    ''' The same drag-to-move logic as the picture box, without the cursor change. It shares
    ''' mPrevPos with the picture box and Panel4.
    ''' </summary>
    Private Sub Panel3_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove
        Try
            Dim Shift As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location = Me.Location + Shift
                Me.mPrevPos = e.Location - Shift
            Else
                Me.mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Identical to Panel3's handler, so the form can be dragged by Panel4 as well.
    ''' </summary>
    Private Sub Panel4_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseMove
        Try
            Dim Shift As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location = Me.Location + Shift
                Me.mPrevPos = e.Location - Shift
            Else
                Me.mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Both values are screen X coordinates, because a top-level form's Location is in screen
    ''' coordinates. Their difference is a width measured from the form's left edge to the cursor.
    ''' </summary>
    Private Sub sync()
        Try
            alx = Me.Location.X
            clx = System.Windows.Forms.Cursor.Position.X
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Public, unlike sync, so other code can call it to refresh the alxH/clxh pair that Timer3
    ''' reads.
    ''' </summary>
    Public Sub sync2()
        Try
            alxH = Me.Location.Y
            clxh = System.Windows.Forms.Cursor.Position.Y
        Catch ex As Exception
        End Try
    End Sub

End Class

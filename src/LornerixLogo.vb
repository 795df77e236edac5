' Runs a small logo window that can be dragged by its picture or by Panel3 and Panel4, takes a
' dropped image file as its picture, fades and opens a web page on double-click, and on a one-shot
' timer opens one randomly chosen address, preferring text typed into other forms over built-in
' defaults. Resizing works through paired handlers: a mouse-down on Panel1 or Panel2 records the
' form's edge and the cursor position with sync or sync2 and starts Timer2, Timer3 or Timer4, each
' tick applies the recorded gap as a new width or height or steps the edge panels by 2 pixels, and
' mouse-up stops the timers. Check boxes on the PictureFrameSizer form choose which timer runs and
' whether the same sizes are copied to the other picture forms. Option Compare Text makes the
' string comparisons in this file case-insensitive. Every handler catches its own exceptions, so a
' failure stops that handler where it happened instead of ending the program.
Option Compare Text
Public Class LornerixLogo


    'Form Position Data
    Dim _mouseDown As Boolean = False
    ''' <summary>
    ''' Last pointer position, in the client coordinates of whichever control raised the latest
    ''' MouseMove; the picture box, Panel3 and Panel4 all read and write it, and while the left
    ''' button is held it stays at the grab point, so each move shifts the form by the pointer's
    ''' offset from that point.
    ''' </summary>
    Public mPrevPos As Point = New Point

    'frame position and dragging
    Dim alx As Integer   '(xpos of frame at mousedown)
    ''' <summary>
    ''' alx and clx are written only by sync and read by Timer2, whose tick sets the width to clx
    ''' minus alx, the cursor's screen X minus the form's left edge.
    ''' </summary>
    Dim clx As Integer   '(xpos of mouse pointer at mousedown)
    Dim alxH As Integer   '(ypos of frame at mousedown)
    ''' <summary>
    ''' alxH and clxh are the vertical counterparts, written only by sync2 and read by Timer3 to set
    ''' the height.
    ''' </summary>
    Dim clxh As Integer   '(ypos of mouse pointer at mousedown)
    Dim down As Boolean = False

    ''' <summary>
    ''' Makes the form a 32 by 32 window filled by the picture box, which is set to accept drops; a
    ''' failure part way through is ignored and leaves the remaining settings as they were.
    ''' </summary>
    Private Sub LornerixLogo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.AllowTransparency = True
            CreatePictureBox1.AllowDrop = True
            CreatePictureBox1.Dock = DockStyle.Fill
            Me.Size = New Drawing.Size(32, 32)
        Catch ex As Exception
        End Try
        
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Try
            ' Random's upper bound is exclusive, so NummRand is always 1 to 29. A new Random each
            ' tick is seeded from a Guid.
            Dim NummRand As Integer
            Dim rnd As New Random(Guid.NewGuid().GetHashCode())
            NummRand = rnd.Next(1, 30)
            ' Each number maps to one address: 1 to 6 and 20 open a fixed address, and the other
            ' cases open the text of the named CreateText form's Text1 box when it holds any text,
            ' falling back to a fixed picture address when it is empty. Several numbers share a
            ' source, for example 9, 13, 17, 21 and 26 all use CreateText5, so that source is
            ' picked 5 times in 29 while CreateText2 is picked only 2 times in 29.
            If NummRand = 1 Then
                System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo1.jpg")
            ElseIf NummRand = 2 Then
                System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo2.jpg")
            ElseIf NummRand = 3 Then
                System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo4.jpg")
            ElseIf NummRand = 4 Then
                System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo3.jpg")
            ElseIf NummRand = 5 Then
                System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo9.jpg")
            ElseIf NummRand = 6 Then
                System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo1.jpg")
            ElseIf NummRand = 7 Then
                If CreateText6.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo6.jpg")
                Else
                    ' The typed text is passed to Process.Start as it stands, so what opens
                    ' depends entirely on what the user entered in that box.
                    System.Diagnostics.Process.Start(CreateText6.Text1.Text)
                End If
            ElseIf NummRand = 8 Then
                If CreateText7.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo7.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText7.Text1.Text)
                End If
            ElseIf NummRand = 9 Then
                If CreateText5.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo5.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText5.Text1.Text)
                End If
            ElseIf NummRand = 10 Then
                If CreateText1.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo10.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText1.Text1.Text)
                End If
            ElseIf NummRand = 11 Then
                If CreateText4.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo4.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText4.Text1.Text)
                End If
            ElseIf NummRand = 12 Then
                If CreateText3.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo3.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText3.Text1.Text)
                End If
            ElseIf NummRand = 13 Then
                If CreateText5.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo5.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText5.Text1.Text)
                End If
            ElseIf NummRand = 14 Then
                If CreateText2.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo2.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText2.Text1.Text)
                End If
            ElseIf NummRand = 15 Then
                If CreateText1.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo1.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText1.Text1.Text)
                End If
            ElseIf NummRand = 16 Then
                If CreateText7.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo7.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText7.Text1.Text)
                End If
            ElseIf NummRand = 17 Then
                If CreateText5.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo5.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText5.Text1.Text)
                End If

            ElseIf NummRand = 18 Then
                If CreateText1.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo1.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText1.Text1.Text)
                End If
            ElseIf NummRand = 19 Then
                If CreateText6.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo6.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText6.Text1.Text)
                End If
            ElseIf NummRand = 20 Then
                System.Diagnostics.Process.Start("http://www.gallery.example")

            ElseIf NummRand = 21 Then
                If CreateText5.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo5.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText5.Text1.Text)
                End If
            ElseIf NummRand = 22 Then
                If CreateText4.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo4.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText4.Text1.Text)
                End If
            ElseIf NummRand = 23 Then
                If CreateText3.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo3.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText3.Text1.Text)
                End If
            ElseIf NummRand = 24 Then
                If CreateText2.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo1.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText2.Text1.Text)
                End If
            ElseIf NummRand = 25 Then
                If CreateText4.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo4.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText4.Text1.Text)
                End If
            ElseIf NummRand = 26 Then
                If CreateText5.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo5.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText5.Text1.Text)
                End If
            ElseIf NummRand = 27 Then
                If CreateText6.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo6.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText6.Text1.Text)
                End If

            ElseIf NummRand = 28 Then
                If CreateText7.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo7.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText7.Text1.Text)
                End If
            ElseIf NummRand = 29 Then
                If CreateText1.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo1.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText1.Text1.Text)
                End If
            ElseIf NummRand = 30 Then
                If CreateText3.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo3.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText3.Text1.Text)

                End If
            End If
        Catch ex As Exception
            ' Any exception while picking or starting, including a Process.Start failure on typed
            ' text, falls back to the fixed gallery address.
            System.Diagnostics.Process.Start("http://www.gallery.example")
        End Try

        ' Disabling the timer after its first tick means one address opens per enabling; another
        ' opens only if Timer1 is enabled again.
        Timer1.Enabled = False
    End Sub

    Private Sub CreatePictureBox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragEnter
        ' Only file drops get an effect; for any other data Effect stays at None, so the cursor
        ' shows no-drop and DragDrop is not raised.
        Try
            ' if a file is dragged over the picturebox, the drop is allowed so the logo image can be copied to the picturebox

            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                ' The data from the drag source is moved to the target.
                e.Effect = DragDropEffects.All
            End If
        Catch ex As Exception
        End Try

    End Sub
    ' Drag and drop files into the logo that you want to currently open up.
    Private Sub CreatePictureBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop

        Try
            ' The data from the drag source is moved to the target.
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                ' FileDrop data is an array of full paths and only the first is used, so dropping
                ' several files loads just the first one.
                Dim myFiles() As String = CType(e.Data.GetData(DataFormats.FileDrop), String())
                'set PictureBox1 image to be logo
                Dim imagefile As String
                imagefile = myFiles(0)

                'Load Logo Image into Picture Box & Resize to No Skew to Stretch
                Dim oldImage As Image = CreatePictureBox1.Image
                ' Load reads the file synchronously and replaces Image; if it fails, the Catch
                ' leaves the handler before any image is swapped or disposed.
                CreatePictureBox1.Load(imagefile)
                ' The copy is always 320 by 240 whatever the source's shape: a 640 by 480 picture
                ' halves evenly, while a 1000 by 500 one is narrowed to 320 and squeezed to 240,
                ' changing its proportions.
                Dim bmp__1 As New Bitmap(CreatePictureBox1.Image, New Size(320, 240))
                ' SetResolution changes only the stored DPI values, 320 horizontal and 240
                ' vertical, not the pixel size set on the line above.
                bmp__1.SetResolution(320.0F, 240.0F)
                ' The copy is assigned before the loaded image is disposed, so the picture box is
                ' never left holding a disposed image when it next paints.
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = bmp__1
                loadedImage.Dispose()
                ' Its loading and error pictures are kept for later loads, so they are not disposed.
                If oldImage IsNot Nothing AndAlso oldImage IsNot CreatePictureBox1.InitialImage AndAlso oldImage IsNot CreatePictureBox1.ErrorImage Then
                    oldImage.Dispose()
                End If

            End If
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub

    'Double click to fade out and open the website
    Private Sub CreatePictureBox1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick

        Try

            ' Opacity steps 0.9, 0.8 and so on down to 0.1, nine steps 100 ms apart, and the loop
            ' ends when the counter drops to 0; Sleep runs on the UI thread, so the window takes
            ' no other input for about 0.9 seconds, and Refresh is what makes each step visible.
            Dim nEachPass As Integer =
90
            While True
                Me.Opacity = nEachPass / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(100)
                nEachPass = nEachPass - 10
                If nEachPass < 10 Then Exit While
            End While

            ' Form opacity is a fraction from 0 to 1 and larger values are clamped, so 100
            ' restores full opacity before the web page opens.
            Me.Opacity = 100.0R
            'Start the primary lornerix website when the picturebox has been double clicked on.

            System.Diagnostics.Process.Start("http://www.newsportal.example")

        Catch ex As Exception
        End Try

    End Sub

    Private Sub CreatePictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove
        'When the mouse button is pushed and held down, the delta will drag the form in the 
        'direction that the mouse is moving.
        Try
            ' Example: the button goes down at (10, 10) and the next move reports (15, 12), giving
            ' a delta of (5, 2); the form moves 5 right and 2 down, the pointer is back at (10,
            ' 10) relative to the form, and mPrevPos below is set to (10, 10), keeping the grab
            ' point under the cursor.
            Dim delta As New Size((e.X - mPrevPos.X), (e.Y - mPrevPos.Y))
            If e.Button = MouseButtons.Left Then
                'set cursor to cross
                Me.Cursor = Cursors.Cross
                Me.Location += delta
                ' e.Location minus delta equals the old mPrevPos, so the anchor does not drift
                ' during a drag.
                Me.mPrevPos = (e.Location - delta)
            Else
                ' Without the left button the anchor just follows the pointer, so the point where
                ' the button goes down becomes the grab point.
                Me.mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Example: with the form's left edge at screen X 100 and the cursor at X 400 when sync last
    ''' ran, this tick sets the width to 300.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Try
            'set image size to resizer's dimensions
            Me.Width = clx - alx

            ' sync runs after the width is set, so each tick uses the positions from the previous
            ' tick or the mouse-down and the width trails the cursor by one tick.
            sync()
            ' With ResizeIFramesAll checked the same width goes to every picture form listed
            ' below, so they all end up as wide as this one.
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
    ''' Height counterpart of Timer2_Tick: clxh minus alxH from the last sync2 sets this form's
    ''' height and, with ResizeIFramesAll checked, the height of every listed picture form, and
    ''' sync2 then takes fresh values for the next tick.
    ''' </summary>
    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        Try
            'set image size to resizer's dimensions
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
    ''' Steps the edge panels 2 pixels per tick while a Panel1 or Panel2 button is held; Panel1 and
    ''' Panel3 change width and Panel2 and Panel4 change height, and the direction is read from the
    ''' check boxes on every tick.
    ''' </summary>
    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick

        Try
            ' With ResizeIFramesAll off only this form's panels change; And evaluates both check
            ' boxes every time, without short-circuiting.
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

            ' With ResizeIFramesAll on, the same 2-pixel step goes to this form's panels and to
            ' the four panels of every listed picture form, so all of them change by equal amounts
            ' on each tick.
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

            ' Same as the block above but growing.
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
    ''' Timer3 is started before sync2, which still works because a WinForms timer ticks only
    ''' through the message loop, so the starting Y is stored before the first tick.
    ''' </summary>
    Private Sub Panel2_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel2.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Timer3.Start()
                sync2()
            End If

            ' Timer4 starts for either the increase or the reduce option; the direction is decided
            ' inside each tick from the same check boxes, so switching the option while holding
            ' the button reverses the step.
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
    ''' The inner Try keeps a failure in the Timer4 stop from being reported any differently than
    ''' one in the outer block. Both are swallowed.
    ''' </summary>
    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel2.MouseUp
        ' Both timers are stopped whichever option started them, so releasing the button always
        ' ends resizing from this panel, and sync2 refreshes the stored Y values for the next
        ' press.
        Try
            'stop Timer resizer
            Timer3.Stop()
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                sync2()
            End If
            Timer4.Stop()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Width counterpart of Panel2_MouseDown, using Timer2 and sync instead of Timer3 and sync2;
    ''' Timer4 starts under the same options.
    ''' </summary>
    Private Sub Panel1_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel1.MouseDown
        Try
            'start Timer resizing image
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
    ''' Stops both resizing timers and stores fresh X values through sync, whatever option started
    ''' the resize.
    ''' </summary>
    Private Sub Panel1_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel1.MouseUp
        Try
            'stop Timer resizing image
            Timer2.Stop()
            sync()
            Timer4.Stop()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Panel4_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles Panel4.MouseDoubleClick
        Try
            ' Cancel resets the dialog, so its colour goes back to black for the next opening, and
            ' leaves the panels as they were.
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            End If
            ' Background images are cleared first because an image painted over a panel would hide
            ' the new BackColor.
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
    ''' Same drag logic as the picture box's MouseMove; e is relative to Panel3, so the first move
    ''' over it without a button rebases the shared mPrevPos into Panel3's coordinates before a drag
    ''' starts.
    ''' </summary>
    Private Sub Panel3_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel3.MouseMove
        Try
            Dim delta As New Size((e.X - mPrevPos.X), (e.Y - mPrevPos.Y))
            If e.Button = MouseButtons.Left Then
                Me.Location += delta
                Me.mPrevPos = (e.Location - delta)
            Else
                Me.mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same drag logic again for Panel4, sharing mPrevPos, which is rebased into Panel4's
    ''' coordinates on its first move without a button.
    ''' </summary>
    Private Sub Panel4_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel4.MouseMove
        Try
            Dim delta As New Size((e.X - mPrevPos.X), (e.Y - mPrevPos.Y))
            If e.Button = MouseButtons.Left Then
                Me.Location += delta
                Me.mPrevPos = (e.Location - delta)
            Else
                Me.mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Stores the form's left edge and the cursor's X, both in screen coordinates, so their
    ''' difference is the distance from the edge to the pointer; it is called only from Timer2 and
    ''' the Panel1 mouse handlers.
    ''' </summary>
    Private Sub sync()
        'save starting position for timer to use
        Try
            alx = Me.Location.X
            clx = Cursor.Position.X
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' A Sub without a modifier is Public, so unlike sync this one can be called from outside the
    ''' form; it is the Y version, used by Timer3 and the Panel2 mouse handlers.
    ''' </summary>
    Sub sync2()                                   'same sort of procedure to set coordinates for yscaling.
        Try                                       'sync2 keeps track of y coordinates.
            alxH = Me.Location.Y
            clxh = Cursor.Position.Y
        Catch ex As Exception
        End Try
    End Sub


End Class

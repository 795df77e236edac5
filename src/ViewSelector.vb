' Runs a small picture window that fades in and out, can be dragged by its picture or its edge
' panels, and shows a dropped image scaled to 320 by 240. Options on PictureFrameSizer decide what
' pressing an edge panel does. In pop-out mode, Timer2 and Timer3 stretch the window's width or
' height to follow the cursor, with sync and sync2 sampling the form origin and cursor at
' mouse-down and on each tick. In increment or reduce mode, Timer4 grows or shrinks the four edge
' panels by 2 pixels per tick, and ResizeIFramesAll copies these changes to the CreatePic windows
' and PLAYLISTCOLOR. Mouse-up stops the timers, double-clicking the picture opens a file in
' another program, and double-clicking Panel4 recolours the edge panels.
Imports System.Threading
Imports System.Timers.Timer
Imports System
Imports Microsoft.Win32
Imports System.Drawing.imaging
Imports System.Diagnostics
Imports System.IO
Imports System.Drawing
Imports System.Security


''' <summary>
''' Every handler wraps its body in Try with an empty Catch, so an exception ends that handler
''' silently and leaves in place whatever it had already changed, such as a partly finished fade or
''' a partly resized set of windows.
''' </summary>
Public Class ViewSelector


    ''' <summary>
    ''' Anchor point for dragging, in the client coordinates of whichever control last raised a move
    ''' event; while the left button is held it stays at the point where the drag began, otherwise
    ''' it follows the pointer so the next drag starts with zero offset.
    ''' </summary>
    Public mPrevPos As New Point()
    ''' <summary>
    ''' Gates the resize branches of both mouse-move handlers: when True, moving sets Width and
    ''' Height straight from the pointer position; when False, those branches only switch the cursor
    ''' near the right and bottom edges.
    ''' </summary>
    Private _mouseDown As Boolean = False

    ''' <summary>
    ''' Setting Effect is what allows the drop: if it stays None, Windows Forms shows the no-drop
    ''' cursor and DragDrop is not raised. Only file-list drags are accepted, so text or other
    ''' formats are refused.
    ''' </summary>
    Private Sub CreatePictureBox1_DragEnter(sender As Object, e As DragEventArgs) Handles CreatePictureBox1.DragEnter
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Handles moves over the form surface itself; CreatePictureBox1_MouseMove repeats the same
    ''' logic for the picture box, so changes here usually belong in both.
    ''' PictureFrameSizer.ChangeFrameSize picks the mode: checked means edge resizing, unchecked
    ''' means dragging the window.
    ''' </summary>
    Private Sub CreatePic17_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try
            'Activate Window on Command
            If PictureFrameSizer.ChangeFrameSize.Checked = True Then
                'Resize Form on Mouse Move and Form Border Width 3 Pixels



                If _mouseDown Then
                    'Resize Form Width 
                    Me.Width = e.X
                Else
                    ' A 3-pixel band along the right edge counts as the resize grip: with a form
                    ' 320 pixels wide, X from 317 upward shows the VSplit cursor.
                    If (e.X >= Me.Width - 3) Then
                        Me.Cursor = Cursors.VSplit
                    Else
                        Me.Cursor = Cursors.Default
                    End If

                End If

                ' Height handling runs after width handling, so in the bottom-right corner HSplit
                ' replaces VSplit, while away from the bottom edge the Else keeps whatever cursor
                ' the width check chose.
                If _mouseDown Then
                    'Resize Form Height
                    Me.Height = e.Y
                Else


                    'Cursor
                    If (e.Y >= Me.Height - 3) Then
                        Me.Cursor = Cursors.HSplit
                    Else
                        Me.Cursor = Me.Cursor
                    End If
                End If

            Else
                'Move Form Coordinates
                Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
                ' Delta is the pointer's offset from the anchor. Moving the window by delta brings
                ' the pointer back to the anchor in client coordinates, so e.Location - delta
                ' equals the old mPrevPos and the anchor stays fixed. Example: anchor (10,10) and
                ' pointer (15,12) give delta (5,2), the form moves 5 right and 2 down, and the
                ' anchor stays (10,10).
                If e.Button = MouseButtons.Left Then
                    Me.Cursor = Cursors.Cross
                    Me.Location = Me.Location + delta
                    mPrevPos = e.Location - delta
                Else
                    ' With the left button up, the anchor tracks the pointer, so pressing the
                    ' button starts the drag with a zero delta and the window does not jump.
                    mPrevPos = e.Location
                End If
            End If
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Fades the form in at its designed size and only afterwards shrinks it to 32 by 32, so the
    ''' fade is seen at full size.
    ''' </summary>
    Private Sub ViewSelector_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            'Form Transparency
            Me.AllowTransparency = True
            ' Without AllowDrop the picture box raises neither DragEnter nor DragDrop, so the drop
            ' handlers in this class would never run.
            CreatePictureBox1.AllowDrop = True
            '---Fade Form 0% to 100& on Form Load
            For fadeLevel As Double = 0 To 1.1 Step 0.1
                ' Adding 0.1 repeatedly yields 0.9999999999999999 rather than 1.0, so the 1.1
                ' bound lets one more level, just under 1.1, run; Windows Forms clamps Opacity
                ' above 1.0, leaving the form fully opaque at the end.
                Me.Opacity = fadeLevel
                ' The loop runs on the UI thread, so Refresh forces a repaint at each level and
                ' Sleep holds the thread for 50 ms; the window takes no input for the roughly
                ' half-second fade.
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
            Next
            'Show Form at Minimum Size    
            Me.Size = New Size(32, 32)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' CPlayer.VideoScreen2 is unchecked before the fade starts, so it is cleared even if a fade
    ''' step throws. The fade goes from 0.9 down to 0.1 in 9 steps of 50 ms, blocking the UI thread
    ''' for about 450 ms before the close completes.
    ''' </summary>
    Private Sub CreatePic17_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            'Form Closing 
            CPlayer.VideoScreen2.CheckState = CheckState.Unchecked

            '---Fade Form 100% to 0& on Form Colsing
            For fadeLevel As Integer = 90 To 10 Step -10
                Me.Opacity = fadeLevel / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
            Next

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same logic as CreatePic17_MouseMove, but e.X and e.Y here are relative to CreatePictureBox1,
    ''' while the edge tests and the resize assignments use the form's Width and Height.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove

        Try
            'Activate Window on Command
            If PictureFrameSizer.ChangeFrameSize.Checked = True Then
                'Resize Form on Mouse Move and Form Border Width 3 Pixels

                If _mouseDown Then
                    'Resize Form Width 
                    Me.Width = e.X
                Else
                    If (e.X >= Me.Width - 3) Then
                        Me.Cursor = Cursors.VSplit
                    Else
                        Me.Cursor = Cursors.Default
                    End If

                End If

                If _mouseDown Then
                    'Resize Form Height
                    Me.Height = e.Y
                Else


                    'Cursor
                    If (e.Y >= Me.Height - 3) Then
                        Me.Cursor = Cursors.HSplit
                    Else
                        Me.Cursor = Me.Cursor
                    End If
                End If

            Else
                'Move Form Coordinates
                Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
                ' Uses the same fixed-anchor scheme as the form surface; mPrevPos is shared, and
                ' each move with the button up resets it from this control's coordinates.
                If e.Button = MouseButtons.Left Then
                    Me.Cursor = Cursors.Cross
                    Me.Location = Me.Location + delta
                    mPrevPos = e.Location - delta
                Else
                    mPrevPos = e.Location
                End If
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Handles a file drop that DragEnter has already accepted: the first file is loaded, replaced
    ''' by a 320 by 240 copy, and both full-size images are disposed.
    ''' </summary>
    Private Sub CreatePictureBox1_DragDrop(sender As Object, e As DragEventArgs) Handles CreatePictureBox1.DragDrop
        Try
            'If Drop Blank Do Nothing
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                'Drop Image
                Dim files() As String = CType(e.Data.GetData(DataFormats.FileDrop), String())
                Dim ImageLocation As String
                ' Only the first dropped path is used; any further files in the list are ignored.
                ImageLocation = files(0)
                'Set Picture Background
                Dim oldImage As Image = Me.CreatePictureBox1.Image
                ' Load reads the file synchronously and replaces Image, which is why the previous
                ' image was captured just above; a file that cannot be read as an image throws
                ' here and the remaining steps are skipped.
                Me.CreatePictureBox1.Load(ImageLocation)
                'For 640x480 pixel picture
                Dim newsize As New Size(320, 240)
                ' Every picture is scaled to exactly 320 by 240 whatever its shape, so a 1000 by
                ' 500 image is squeezed to 320 by 240 and loses its 2:1 ratio.
                Dim bmp As New Bitmap(CreatePictureBox1.Image, newsize)
                ' SetResolution changes only the stored DPI values, here 320 horizontal and 240
                ' vertical; the bitmap keeps its pixel size of 320 by 240.
                bmp.SetResolution(320, 240)
                ' The full-size image from Load is held before the scaled copy replaces it, then
                ' disposed, because once the swap is done the picture box no longer refers to it.
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = bmp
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
    ''' Fades over 9 steps of 100 ms, about 0.9 seconds, then sets Opacity back to full before the
    ''' file dialog opens, so the form is visible again while the user chooses.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick
        Try
            'Form Closing 
            '---Fade Form 100% to 0& on Form Colsing
            For fadeLevel As Integer = 90 To 10 Step -10
                Me.Opacity = fadeLevel / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(100)
            Next
            Me.Opacity = 100
            Try
                Try
                    ' Multiselect and Title are set on every open, because Reset on cancel returns
                    ' the dialog to its defaults.
                    OpenFileDialog1.Multiselect = False
                    OpenFileDialog1.Title = "Open a Music or Video File to send to Windows Media Player"


                    ' Exit Try on cancel skips Process.Start, so nothing is launched.
                    If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                        Exit Try
                    End If
                    Dim strMusicLocation = OpenFileDialog1.FileName
                    ' Starting a document path rather than a program relies on shell execution,
                    ' which is the default on .NET Framework, so the file opens in the program
                    ' associated with its type; a failure to start is swallowed by the inner
                    ' Catch.
                    Process.Start(strMusicLocation)  'Starts Selected Video time time 0
                Catch er As Exception

                End Try
            Catch

            End Try
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Screen X of the form's left edge, stored by sync.
    ''' </summary>
    Private alx As Integer
    ''' <summary>
    ''' Cursor's screen X, stored by sync; clx - alx is the width that puts the form's right edge
    ''' under the pointer.
    ''' </summary>
    Private clx As Integer
    ''' <summary>
    ''' Width comes from the values sync stored at the previous tick or at mouse-down, and sync
    ''' samples again only afterwards, so this form trails the cursor by one tick. Example: form
    ''' left at 100 and cursor at 420 give a width of 320. The other windows are sized after the new
    ''' sample, so their width can differ from this form's by one tick of movement.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        'Set Width of Window to that of Panel while Resizing
        Try

            Me.Width = clx - alx
            sync()
            'Condition for Applying Action to Other Windows
            If PictureFrameSizer.ResizeIFramesAll.Checked = True Then
                ' With ResizeIFramesAll checked, the same width goes to the CreatePic windows and
                ' PLAYLISTCOLOR; this form is not in the list because it was sized above.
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
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Screen Y of the form's top edge, stored by sync2.
    ''' </summary>
    Private alxH As Integer
    ''' <summary>
    ''' Cursor's screen Y, stored by sync2; clxh - alxH is the height that puts the bottom edge
    ''' under the pointer.
    ''' </summary>
    Private clxh As Integer
    ''' <summary>
    ''' Height counterpart of Timer2_Tick using sync2: a form top at 200 and a cursor at 440 give a
    ''' height of 240, and the height also trails by one tick while the other windows get the fresh
    ''' sample.
    ''' </summary>
    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        Try
            'Set Wheigth of Window to that of Panel while Resizing
            Me.Height = clxh - alxH
            sync2()
            'Condition for Applying Action to Other Windows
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
        Catch
        End Try
    End Sub
    Private down As Boolean = False
    ''' <summary>
    ''' Each tick changes the edge panels by 2 pixels, Panel1 and Panel3 in width and Panel2 and
    ''' Panel4 in height, so the visible rate depends on Timer4's Interval. ResizeIFrameInc and
    ''' ResizeIFrameReduc choose the direction, and ResizeIFramesAll switches from this form's
    ''' panels alone to the same four panels on every listed window.
    ''' </summary>
    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick
        Try

            'Resize Incremental Image Frame 2 pixels
            If PictureFrameSizer.ResizeIFrameInc.Checked = True And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                With Panel1
                    .Width = .Width + 2
                End With
                With Panel2
                    .Height = .Height + 2
                End With
                With Panel3
                    .Width = .Width + 2
                End With
                With Panel4
                    .Height = .Height + 2
                End With
            End If
            'Resize Reduced Image Frame 2 pixels
            If PictureFrameSizer.ResizeIFrameReduc.Checked = True And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                With Panel1
                    .Width = .Width - 2
                End With
                With Panel2
                    .Height = .Height - 2
                End With
                With Panel3
                    .Width = .Width - 2
                End With
                With Panel4
                    .Height = .Height - 2
                End With
            End If

            'Resize Reduced All Image Frames 2 pixels
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                With CreatePic1.Panel1
                    .Width = .Width - 2
                End With
                With CreatePic1.Panel2
                    .Height = .Height - 2
                End With
                With CreatePic1.Panel3
                    .Width = .Width - 2
                End With
                With CreatePic1.Panel4
                    .Height = .Height - 2
                End With
                ' This form's own panels are part of the all-window sequence, so with
                ' ResizeIFramesAll checked they change exactly once per tick, not twice.
                With Panel1
                    .Width = .Width - 2
                End With
                With Panel2
                    .Height = .Height - 2
                End With
                With Panel3
                    .Width = .Width - 2
                End With
                With Panel4
                    .Height = .Height - 2
                End With
                With CreatePic3.Panel1
                    .Width = .Width - 2
                End With
                With CreatePic3.Panel2
                    .Height = .Height - 2
                End With
                With CreatePic3.Panel3
                    .Width = .Width - 2
                End With
                With CreatePic3.Panel4
                    .Height = .Height - 2
                End With
                With CreatePic4.Panel1
                    .Width = .Width - 2
                End With
                With CreatePic4.Panel2
                    .Height = .Height - 2
                End With
                With CreatePic4.Panel3
                    .Width = .Width - 2
                End With
                With CreatePic4.Panel4
                    .Height = .Height - 2
                End With
                With CreatePic5.Panel1
                    .Width = .Width - 2
                End With
                With CreatePic5.Panel2
                    .Height = .Height - 2
                End With
                With CreatePic5.Panel3
                    .Width = .Width - 2
                End With
                With CreatePic5.Panel4
                    .Height = .Height - 2
                End With
                With CreatePic6.Panel1
                    .Width = .Width - 2
                End With
                With CreatePic6.Panel2
                    .Height = .Height - 2
                End With
                With CreatePic6.Panel3
                    .Width = .Width - 2
                End With
                With CreatePic6.Panel4
                    .Height = .Height - 2
                End With
                With CreatePic7.Panel1
                    .Width = .Width - 2
                End With
                With CreatePic7.Panel2
                    .Height = .Height - 2
                End With
                With CreatePic7.Panel3
                    .Width = .Width - 2
                End With
                With CreatePic7.Panel4
                    .Height = .Height - 2
                End With
                With CreatePic8.Panel1
                    .Width = .Width - 2
                End With
                With CreatePic8.Panel2
                    .Height = .Height - 2
                End With
                With CreatePic8.Panel3
                    .Width = .Width - 2
                End With
                With CreatePic8.Panel4
                    .Height = .Height - 2
                End With
                With CreatePic9.Panel1
                    .Width = .Width - 2
                End With
                With CreatePic9.Panel2
                    .Height = .Height - 2
                End With
                With CreatePic9.Panel3
                    .Width = .Width - 2
                End With
                With CreatePic9.Panel4
                    .Height = .Height - 2
                End With
                With PLAYLISTCOLOR.Panel1
                    .Width = .Width - 2
                End With
                With PLAYLISTCOLOR.Panel2
                    .Height = .Height - 2
                End With
                With PLAYLISTCOLOR.Panel3
                    .Width = .Width - 2
                End With
                With PLAYLISTCOLOR.Panel4
                    .Height = .Height - 2
                End With
                With CreatePic11.Panel1
                    .Width = .Width - 2
                End With
                With CreatePic11.Panel2
                    .Height = .Height - 2
                End With
                With CreatePic11.Panel3
                    .Width = .Width - 2
                End With
                With CreatePic11.Panel4
                    .Height = .Height - 2
                End With
                With CreatePic12.Panel1
                    .Width = .Width - 2
                End With
                With CreatePic12.Panel2
                    .Height = .Height - 2
                End With
                With CreatePic12.Panel3
                    .Width = .Width - 2
                End With
                With CreatePic12.Panel4
                    .Height = .Height - 2
                End With
                With CreatePic13.Panel1
                    .Width = .Width - 2
                End With
                With CreatePic13.Panel2
                    .Height = .Height - 2
                End With
                With CreatePic13.Panel3
                    .Width = .Width - 2
                End With
                With CreatePic13.Panel4
                    .Height = .Height - 2
                End With
                With CreatePic14.Panel1
                    .Width = .Width - 2
                End With
                With CreatePic14.Panel2
                    .Height = .Height - 2
                End With
                With CreatePic14.Panel3
                    .Width = .Width - 2
                End With
                With CreatePic14.Panel4
                    .Height = .Height - 2
                End With
                With CreatePic15.Panel1
                    .Width = .Width - 2
                End With
                With CreatePic15.Panel2
                    .Height = .Height - 2
                End With
                With CreatePic15.Panel3
                    .Width = .Width - 2
                End With
                With CreatePic15.Panel4
                    .Height = .Height - 2
                End With
                With CreatePic16.Panel1
                    .Width = .Width - 2
                End With
                With CreatePic16.Panel2
                    .Height = .Height - 2
                End With
                With CreatePic16.Panel3
                    .Width = .Width - 2
                End With
                With CreatePic16.Panel4
                    .Height = .Height - 2
                End With
            End If

            ' If ResizeIFrameInc and ResizeIFrameReduc are both checked, this block reverses the
            ' previous one on every panel within the same tick, just as the two single-window
            ' blocks do.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameInc.Checked = True Then

                With CreatePic1.Panel1
                    .Width = .Width + 2
                End With
                With CreatePic1.Panel2
                    .Height = .Height + 2
                End With
                With CreatePic1.Panel3
                    .Width = .Width + 2
                End With
                With CreatePic1.Panel4
                    .Height = .Height + 2
                End With
                ' This form's panels again appear once in the list, so they grow in step with the
                ' other windows.
                With Panel1
                    .Width = .Width + 2
                End With
                With Panel2
                    .Height = .Height + 2
                End With
                With Panel3
                    .Width = .Width + 2
                End With
                With Panel4
                    .Height = .Height + 2
                End With
                With CreatePic3.Panel1
                    .Width = .Width + 2
                End With
                With CreatePic3.Panel2
                    .Height = .Height + 2
                End With
                With CreatePic3.Panel3
                    .Width = .Width + 2
                End With
                With CreatePic3.Panel4
                    .Height = .Height + 2
                End With
                With CreatePic4.Panel1
                    .Width = .Width + 2
                End With
                With CreatePic4.Panel2
                    .Height = .Height + 2
                End With
                With CreatePic4.Panel3
                    .Width = .Width + 2
                End With
                With CreatePic4.Panel4
                    .Height = .Height + 2
                End With
                With CreatePic5.Panel1
                    .Width = .Width + 2
                End With
                With CreatePic5.Panel2
                    .Height = .Height + 2
                End With
                With CreatePic5.Panel3
                    .Width = .Width + 2
                End With
                With CreatePic5.Panel4
                    .Height = .Height + 2
                End With
                With CreatePic6.Panel1
                    .Width = .Width + 2
                End With
                With CreatePic6.Panel2
                    .Height = .Height + 2
                End With
                With CreatePic6.Panel3
                    .Width = .Width + 2
                End With
                With CreatePic6.Panel4
                    .Height = .Height + 2
                End With
                With CreatePic7.Panel1
                    .Width = .Width + 2
                End With
                With CreatePic7.Panel2
                    .Height = .Height + 2
                End With
                With CreatePic7.Panel3
                    .Width = .Width + 2
                End With
                With CreatePic7.Panel4
                    .Height = .Height + 2
                End With
                With CreatePic8.Panel1
                    .Width = .Width + 2
                End With
                With CreatePic8.Panel2
                    .Height = .Height + 2
                End With
                With CreatePic8.Panel3
                    .Width = .Width + 2
                End With
                With CreatePic8.Panel4
                    .Height = .Height + 2
                End With
                With CreatePic9.Panel1
                    .Width = .Width + 2
                End With
                With CreatePic9.Panel2
                    .Height = .Height + 2
                End With
                With CreatePic9.Panel3
                    .Width = .Width + 2
                End With
                With CreatePic9.Panel4
                    .Height = .Height + 2
                End With
                With PLAYLISTCOLOR.Panel1
                    .Width = .Width + 2
                End With
                With PLAYLISTCOLOR.Panel2
                    .Height = .Height + 2
                End With
                With PLAYLISTCOLOR.Panel3
                    .Width = .Width + 2
                End With
                With PLAYLISTCOLOR.Panel4
                    .Height = .Height + 2
                End With
                With CreatePic11.Panel1
                    .Width = .Width + 2
                End With
                With CreatePic11.Panel2
                    .Height = .Height + 2
                End With
                With CreatePic11.Panel3
                    .Width = .Width + 2
                End With
                With CreatePic11.Panel4
                    .Height = .Height + 2
                End With
                With CreatePic12.Panel1
                    .Width = .Width + 2
                End With
                With CreatePic12.Panel2
                    .Height = .Height + 2
                End With
                With CreatePic12.Panel3
                    .Width = .Width + 2
                End With
                With CreatePic12.Panel4
                    .Height = .Height + 2
                End With
                With CreatePic13.Panel1
                    .Width = .Width + 2
                End With
                With CreatePic13.Panel2
                    .Height = .Height + 2
                End With
                With CreatePic13.Panel3
                    .Width = .Width + 2
                End With
                With CreatePic13.Panel4
                    .Height = .Height + 2
                End With
                With CreatePic14.Panel1
                    .Width = .Width + 2
                End With
                With CreatePic14.Panel2
                    .Height = .Height + 2
                End With
                With CreatePic14.Panel3
                    .Width = .Width + 2
                End With
                With CreatePic14.Panel4
                    .Height = .Height + 2
                End With
                With CreatePic15.Panel1
                    .Width = .Width + 2
                End With
                With CreatePic15.Panel2
                    .Height = .Height + 2
                End With
                With CreatePic15.Panel3
                    .Width = .Width + 2
                End With
                With CreatePic15.Panel4
                    .Height = .Height + 2
                End With
                With CreatePic16.Panel1
                    .Width = .Width + 2
                End With
                With CreatePic16.Panel2
                    .Height = .Height + 2
                End With
                With CreatePic16.Panel3
                    .Width = .Width + 2
                End With
                With CreatePic16.Panel4
                    .Height = .Height + 2
                End With
            End If
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Pop-out mode starts Timer3 and then stores the starting point with sync2. Tick events arrive
    ''' through the UI message loop, so the first tick cannot run before this handler returns and
    ''' alxH and clxh are set.
    ''' </summary>
    Private Sub Panel2_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel2.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Timer3.Start()
                sync2()
            End If
            ' Increment and reduce both start the same Timer4; the tick reads which option is
            ' checked, so one timer serves both directions.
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
    ''' Timer3 stops before the final sync2, so no tick uses that last sample; stopping Timer4 ends
    ''' the frame change when the button is released. Stop has no effect on a timer that was never
    ''' started.
    ''' </summary>
    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel2.MouseUp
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
    ''' Width counterpart of Panel2_MouseDown: pop-out mode drives Timer2 and sync, and the frame
    ''' modes again share Timer4.
    ''' </summary>
    Private Sub Panel1_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel1.MouseDown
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

    ''' <summary>
    ''' Unlike Panel2_MouseUp, this calls sync whatever mode is active; the call only refreshes alx
    ''' and clx.
    ''' </summary>
    Private Sub Panel1_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel1.MouseUp
        Try

            Timer2.Stop()
            sync()
            Timer4.Stop()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' On cancel the dialog is reset and the panels stay as they were. BackgroundImage is cleared
    ''' first because a background image is painted over BackColor and would hide the chosen colour.
    ''' </summary>
    Private Sub Panel4_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles Panel4.MouseDoubleClick
        Try

            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Try
            End If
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
    ''' Dragging by Panel3 moves the window with the same fixed-anchor scheme as the picture box,
    ''' without the cross cursor and regardless of ChangeFrameSize.
    ''' </summary>
    Private Sub Panel3_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel3.MouseMove
        Try

            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Location = Me.Location + delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Same as Panel3_MouseMove; since mPrevPos is shared, each control resets the anchor from its
    ''' own coordinates whenever the button is up.
    ''' </summary>
    Private Sub Panel4_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel4.MouseMove
        Try

            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Location = Me.Location + delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Stores the form's left edge and the cursor's X, both in screen coordinates, so that their
    ''' difference gives the width that puts the right edge under the pointer; Timer2_Tick and the
    ''' Panel1 mouse handlers call it.
    ''' </summary>
    Private Sub sync()
        Try

            alx = Me.Location.X
            clx = Cursor.Position.X
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Height counterpart of sync, storing the form's top and the cursor's screen Y for
    ''' Timer3_Tick; unlike sync it is Public, so code outside this class can also take a fresh
    ''' sample.
    ''' </summary>
    Public Sub sync2()
        Try
            alxH = Me.Location.Y
            clxh = Cursor.Position.Y
        Catch
        End Try
    End Sub
End Class

' Shows a dropped image file in a small form and lets the user move and resize that form with the
' mouse. Dragging the picture box, Panel3 or Panel4 moves the form. Pressing Panel1 or Panel2
' starts a timer, chosen by the options checked on PictureFrameSizer. Timer2 or Timer3 keeps
' setting the width or height from the cursor's screen position. Timer4 grows or shrinks the frame
' panels two pixels per tick, and with ResizeIFramesAll checked it applies the same change to the
' other picture forms. The press handlers call sync or sync2 to fill alx/clx or alxH/clxh, which
' the ticks read; the release handlers stop the timers.
Imports System.Runtime.InteropServices
Imports System.String
Public Class Msg
    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Anchor point in the client coordinates of the control under the cursor, shared by the move
    ''' handlers of CreatePictureBox1, Panel3 and Panel4; while the left button is held it stays at
    ''' the point where the button went down.
    ''' </summary>
    Public mPrevPos As New Point
    Private _mouseDown As Boolean = False
    ''' <summary>
    ''' alx is the form's left edge and clx the cursor's X, both in screen pixels, as last taken by
    ''' sync; Timer2 sets the width to clx minus alx.
    ''' </summary>
    Dim alx, clx As Integer
    ''' <summary>
    ''' alxH and clxh are the vertical counterparts, the form's top and the cursor's Y, taken by
    ''' sync2 and read by Timer3.
    ''' </summary>
    Dim alxH As Integer
    Dim clxh As Integer
    Dim down As Boolean = False
    ''' <summary>
    ''' AllowTransparency lets the form use Opacity or TransparencyKey, and Dock Fill makes the
    ''' picture box follow every later width and height change made by the timers.
    ''' </summary>
    Private Sub Msg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.AllowTransparency = True
            CreatePictureBox1.AllowDrop = True
            CreatePictureBox1.Dock = Windows.Forms.DockStyle.Fill
            Me.Size = New Size(32, 32)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Only file drops get an effect; for other data the effect stays None, so the drop is refused
    ''' and DragDrop is not raised.
    ''' </summary>
    Private Sub CreatePictureBox1_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragEnter
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Only the first dropped file is used. It is loaded into the picture box, redrawn as a 320 by
    ''' 240 bitmap whatever its aspect ratio, and the box then shows that copy.
    ''' </summary>
    Private Sub CreatePictureBox1_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim FileNames As String() = CType(e.Data.GetData(DataFormats.FileDrop), String())
                Dim fn1 As String = FileNames(0)
                ' Captured before Load, because Load replaces Image, and this reference is needed
                ' to dispose the previous picture afterwards.
                Dim oldImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Load(fn1)
                Dim siize As New Size(320, 240)
                ' Example: a 1024 by 768 photo becomes 320 by 240 pixels, and a 500 by 500 one is
                ' stretched to the same 320 by 240.
                Dim pic As New Bitmap(CreatePictureBox1.Image, siize)
                ' SetResolution changes only the dots-per-inch metadata; the pixel size stays 320
                ' by 240.
                pic.SetResolution(320, 240)
                Dim loadedImage As Image = CreatePictureBox1.Image
                ' The scaled copy is assigned before the loaded image is disposed, so the box
                ' never holds a disposed image.
                CreatePictureBox1.Image = pic
                loadedImage.Dispose()
                ' Its loading and error pictures are kept for later loads, so they are not disposed.
                If oldImage IsNot Nothing AndAlso oldImage IsNot CreatePictureBox1.InitialImage AndAlso oldImage IsNot CreatePictureBox1.ErrorImage Then
                    oldImage.Dispose()
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub
    Private Sub CreatePictureBox1_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick
        Try
            LinkSender.Show()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Moves the form with the mouse while the left button is held. The form is shifted by the
    ''' cursor's offset from the anchor point in mPrevPos.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Try
            Dim currPos As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Cursor = Windows.Forms.Cursors.Cross
                Me.Location += currPos
                ' This gives back the old anchor. Example: the button is pressed at (10,10) and
                ' the mouse is reported at (15,12), so the delta is (5,2). The form moves by (5,2)
                ' and mPrevPos stays (10,10). Because the form moved with the cursor, the next
                ' event is reported near (10,10) again.
                mPrevPos = e.Location - currPos
            Else
                ' With no button held, the anchor follows the cursor, so a press starts the drag
                ' from where the button went down.
                mPrevPos = e.Location
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Cancel resets the dialog, which returns its Color to the default. OK clears the four panels'
    ''' background images first, because a background image is drawn over the chosen BackColor.
    ''' </summary>
    Private Sub Panel4_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDoubleClick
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
    ''' Each tick sets the width from the snapshot taken by the previous sync call and then takes a
    ''' new one, so the width trails the cursor by one tick. The left edge stays put, so the right
    ''' edge follows the cursor. Example: a form left at X=100 and a cursor at X=420 give a width of
    ''' 320.
    ''' </summary>
    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick

        Try
            Me.Width = clx - alx
            sync()
            ' With ResizeIFramesAll checked, the listed picture forms get the same width.
            ' CreatePic2 and CreatePic10 are not in the list, and PLAYLISTCOLOR is.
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
            Else

            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Vertical twin of Timer2_Tick. The height is the cursor's Y minus the form's top from the
    ''' last sync2, so the bottom edge follows the cursor, and ResizeIFramesAll copies the height to
    ''' the same forms.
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
            Else
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Each tick changes the frame by 2 pixels: Panel1 and Panel3 change width, and Panel2 and
    ''' Panel4 change height. The first two blocks act on this form only while ResizeIFramesAll is
    ''' unchecked. The last two act on this form and on each listed picture form while it is
    ''' checked. If Inc and Reduc were both checked, the +2 and -2 would cancel out.
    ''' </summary>
    Private Sub Timer4_Tick(sender As System.Object, e As System.EventArgs) Handles Timer4.Tick
        Try
            If PictureFrameSizer.ResizeIFrameInc.Checked = True And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Panel1.Width += 2
                Panel2.Height += 2
                Panel3.Width += 2
                Panel4.Height += 2
            Else

            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked = True And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Panel1.Width -= 2
                Panel2.Height -= 2
                Panel3.Width -= 2
                Panel4.Height -= 2
            Else

            End If
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And _
            PictureFrameSizer.ResizeIFrameReduc.Checked = True Then

                CreatePic1.Panel1.Width -= 2
                CreatePic1.Panel2.Height -= 2
                CreatePic1.Panel3.Width -= 2
                CreatePic1.Panel4.Height -= 2
                ' This form's own panels are changed here too, because the first two blocks skip
                ' this form when ResizeIFramesAll is checked.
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
            Else

            End If
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And _
    PictureFrameSizer.ResizeIFrameInc.Checked = True Then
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
            Else

            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Pressing Panel2 starts height tracking (Timer3) when PopOutPicRbtn is checked and frame
    ''' stepping (Timer4) when Inc or Reduc is checked; both timers can run at once.
    ''' </summary>
    Private Sub Panel2_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        Try

            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Timer3.Start()
                ' The tick cannot run before this handler returns, so calling sync2 after Start
                ' still comes first. Without this call, the first tick would use alxH and clxh
                ' left from the previous release.
                sync2()
            Else
            End If
            If PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                Timer4.Start()

            Else
            End If
            ' Timer4.Start on a running timer leaves it running, so both Inc and Reduc branches
            ' can start it without harm.
            If PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                Timer4.Start()

            Else
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Timer3 and Timer4 stop here whatever option is checked.
    ''' </summary>
    Private Sub Panel2_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        Try
            Timer3.Stop()
            ' The final sync2 leaves alxH and clxh at the release position; the next press takes a
            ' fresh snapshot anyway.
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                sync2()
            Else
            End If
            Timer4.Stop()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Horizontal counterpart of Panel2_MouseDown, with Timer2 and sync in place of Timer3 and
    ''' sync2; the same start-then-snapshot order applies.
    ''' </summary>
    Private Sub Panel1_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Timer2.Start()
                sync()
            Else
            End If
            If PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                Timer4.Start()

            Else
            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                Timer4.Start()

            Else
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Panel1_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp
        Try
            ' As Timer3 in Panel2, Timer2 stops whatever option is checked.
            Timer2.Stop()
            ' Unlike Panel2_MouseUp, sync runs here whether or not PopOutPicRbtn is checked; it
            ' only refreshes alx and clx.
            sync()
            Timer4.Stop()

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Both values are screen coordinates: a top-level form's Location is relative to the screen,
    ''' as is Cursor.Position. Their difference is therefore the distance from the form's left edge
    ''' to the cursor.
    ''' </summary>
    Private Sub sync()
        Try
            alx = Me.Location.X
            clx = Windows.Forms.Cursor.Position.X
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Vertical version of sync. Because it is Public, code outside the form can also refresh the
    ''' snapshot that Timer3 reads.
    ''' </summary>
    Public Sub sync2()
        Try
            alxH = Me.Location.Y
            clxh = Windows.Forms.Cursor.Position.Y
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Same drag-to-move scheme as the picture box, through the shared mPrevPos, but without
    ''' changing the cursor.
    ''' </summary>
    Private Sub Panel3_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove
        Try
            Dim currPos As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += currPos
                mPrevPos = e.Location - currPos

            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same drag scheme as Panel3_MouseMove, which makes Panel4 both a move handle and, on
    ''' double-click, the color picker for the frame panels.
    ''' </summary>
    Private Sub Panel4_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseMove
        Try
            Dim currPos As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += currPos
                mPrevPos = e.Location - currPos

            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class

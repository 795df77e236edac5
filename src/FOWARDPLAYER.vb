' Shows one picture in a small movable window: a dropped image file is scaled to 320 by 240 and
' shown, and a left-button drag on the picture, the form or two of its edge panels moves the
' window. Every move handler shares mPrevPos as the grab point. Pressing Panel1 or Panel2 calls
' sync or sync2 to record the form edge and the cursor, then starts Timer2 or Timer3, which sizes
' the form to the distance between them and can push that size to the other picture forms. Timer4
' thickens or thins the edge panels by 2 pixels per tick. Double-clicking fades the window and
' advances the CPlayer playlist, and Timer1 opens one address picked at random, then turns itself
' off.
Option Compare Text
Public Class FOWARDPLAYER

    ''' <summary>
    ''' Grab point shared by the picture box, form, Panel3 and Panel4 move handlers, in the
    ''' coordinates of whichever control raised the last event. Any move with no button pressed
    ''' resets it, so a drag that starts on one surface measures from where the pointer last
    ''' hovered.
    ''' </summary>
    Public mPrevPos As New Point() ' Initialized to clear garbage. Used to set form_move x & y coordinates
    Dim _mouseDown As Boolean = False
    ''' <summary>
    ''' alx holds the form's left screen X and clx the cursor's screen X, both set only by sync;
    ''' Timer2 sizes the form to clx - alx, so a form at X=100 with the cursor at X=420 becomes 320
    ''' wide.
    ''' </summary>
    Dim alx As Integer
    Dim clx As Integer
    ''' <summary>
    ''' Vertical twins of alx and clx, set only by sync2 and read by Timer3 as clxh - alxH.
    ''' </summary>
    Dim alxH As Integer
    Dim clxh As Integer
    Dim down As Boolean = False
#Region "Fade"
    ''' <summary>
    ''' Transparency is allowed here so the double-click fade can change Opacity. The picture box
    ''' fills the whole client area, so drops and most mouse events reach it rather than the form.
    ''' Any failure is swallowed and the form keeps its designer settings.
    ''' </summary>
    Private Sub FOWARDPLAYER_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.AllowTransparency = True
            CreatePictureBox1.AllowDrop = True
            CreatePictureBox1.Dock = DockStyle.Fill
            Size = New Size(32, 32)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs once per enabling: the timer is switched off after the Select, so a later tick needs
    ''' code elsewhere to enable it again.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            Dim number As Integer
            ' Seeding from a fresh GUID hash gives each tick a different seed even when ticks land
            ' within the same clock interval.
            Dim rnd As New Random(Guid.NewGuid().GetHashCode())
            ' The upper bound is exclusive, so number is 1 to 30 and each Case below is reachable;
            ' there is no Case Else.
            number = rnd.Next(1, 31)
            Select Case number
                ' Cases 1 to 6 and 20 always open a fixed address through the shell's default
                ' handler.
                Case 1 : System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo1.jpg")
                Case 2 : System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo2.jpg")
                Case 3 : System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo4.jpg")
                Case 4 : System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo3.jpg")
                Case 5 : System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo9.jpg")
                Case 6 : System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo1.jpg")

                Case 7
                    ' Cases 7 to 19 and 21 to 30 prefer whatever text is in a CreateText form's
                    ' Text1 box and fall back to a fixed address only when that box is empty.
                    ' Several numbers map to the same box; for example 9, 13, 17, 21 and 26 all
                    ' read CreateText5.
                    If CreateText6.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo6.jpg")
                    Else
                        ' The box text goes to Process.Start as it stands, so the shell opens
                        ' whatever it names, a web address or a local file alike. If the shell
                        ' cannot start it, the Catch below opens the site address instead.
                        System.Diagnostics.Process.Start(CreateText6.Text1.Text)
                    End If
                Case 8
                    If CreateText7.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo7.jpg")
                    Else
                        System.Diagnostics.Process.Start(CreateText7.Text1.Text)
                    End If
                Case 9
                    If CreateText5.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo5.jpg")
                    Else
                        System.Diagnostics.Process.Start(CreateText5.Text1.Text)
                    End If
                Case 10
                    If CreateText1.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo10.jpg")
                    Else
                        System.Diagnostics.Process.Start(CreateText1.Text1.Text)
                    End If
                Case 11
                    If CreateText4.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo4.jpg")
                    Else
                        System.Diagnostics.Process.Start(CreateText4.Text1.Text)
                    End If
                Case 12
                    If CreateText3.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo3.jpg")
                    Else
                        System.Diagnostics.Process.Start(CreateText3.Text1.Text)
                    End If
                Case 13
                    If CreateText5.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo5.jpg")
                    Else
                        System.Diagnostics.Process.Start(CreateText5.Text1.Text)
                    End If
                Case 14
                    If CreateText2.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo2.jpg")
                    Else
                        System.Diagnostics.Process.Start(CreateText2.Text1.Text)
                    End If
                Case 15
                    If CreateText1.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo1.jpg")
                    Else
                        System.Diagnostics.Process.Start(CreateText1.Text1.Text)
                    End If
                Case 16
                    If CreateText7.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo7.jpg")
                    Else
                        System.Diagnostics.Process.Start(CreateText7.Text1.Text)
                    End If
                Case 17
                    If CreateText5.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo5.jpg")
                    Else
                        System.Diagnostics.Process.Start(CreateText5.Text1.Text)
                    End If
                Case 18
                    If CreateText1.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo1.jpg")
                    Else
                        System.Diagnostics.Process.Start(CreateText1.Text1.Text)
                    End If
                Case 19
                    If CreateText6.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo6.jpg")
                    Else
                        System.Diagnostics.Process.Start(CreateText6.Text1.Text)
                    End If
                Case 20 : System.Diagnostics.Process.Start("http://www.promo-site.example")
                Case 21
                    If CreateText5.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo5.jpg")
                    Else
                        System.Diagnostics.Process.Start(CreateText5.Text1.Text)
                    End If
                Case 22
                    If CreateText4.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo4.jpg")
                    Else
                        System.Diagnostics.Process.Start(CreateText4.Text1.Text)
                    End If
                Case 23
                    If CreateText3.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo3.jpg")
                    Else
                        System.Diagnostics.Process.Start(CreateText3.Text1.Text)
                    End If
                Case 24
                    If CreateText2.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo1.jpg")
                    Else
                        System.Diagnostics.Process.Start(CreateText2.Text1.Text)
                    End If
                Case 25
                    If CreateText4.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo4.jpg")
                    Else
                        System.Diagnostics.Process.Start(CreateText4.Text1.Text)
                    End If
                Case 26
                    If CreateText5.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo5.jpg")
                    Else
                        System.Diagnostics.Process.Start(CreateText5.Text1.Text)
                    End If
                Case 27
                    If CreateText6.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo6.jpg")
                    Else
                        System.Diagnostics.Process.Start(CreateText6.Text1.Text)
                    End If
                Case 28
                    If CreateText7.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo7.jpg")
                    Else
                        System.Diagnostics.Process.Start(CreateText7.Text1.Text)
                    End If
                Case 29
                    If CreateText1.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo1.jpg")
                    Else
                        System.Diagnostics.Process.Start(CreateText1.Text1.Text)
                    End If
                Case 30
                    If CreateText3.Text1.Text = "" Then
                        System.Diagnostics.Process.Start("https://promo.example/PromoPics/Promo3.jpg")
                    Else
                        System.Diagnostics.Process.Start(CreateText3.Text1.Text)
                    End If
            End Select

        Catch ex As Exception
            ' Fallback for any failure in the Select, including user text the shell cannot start.
            ' If this call also throws, the exception leaves the handler before the timer is
            ' disabled.
            System.Diagnostics.Process.Start("http://www.promo-site.example")
        End Try
        Timer1.Enabled = False
    End Sub
#End Region

#Region "Image Pass through"

    ''' <summary>
    ''' Shows a drop effect only when the drag carries files. Any other data leaves Effect at None,
    ''' so Windows refuses the drop and DragDrop never runs for it.
    ''' </summary>
    Private Sub CreatePictureBox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragEnter
        Try
            CreatePictureBox1.Enabled = True
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Takes only the first dropped path. Load reads the file synchronously into Image; the picture
    ''' is then replaced by a 320 by 240 copy, whatever the source aspect ratio. A file that cannot
    ''' be loaded ends the handler through the empty Catch.
    ''' </summary>
    Private Sub CreatePictureBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop
        Try
            CreatePictureBox1.Enabled = True
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim MyFiles() As String
                MyFiles = e.Data.GetData(DataFormats.FileDrop)
                Dim fil As String = MyFiles(0)
                ' Captured before Load replaces it, so the previous picture can be disposed once
                ' the new one is in place.
                Dim oldImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Load(fil)
                Dim mySize As New Size(320, 240)
                ' The Bitmap constructor redraws the image into a new 320 by 240 bitmap, so the
                ' copy no longer depends on the loaded image.
                Dim myBitmap As New Bitmap(CreatePictureBox1.Image, mySize)
                ' Sets only the DPI metadata, 320 horizontal and 240 vertical; the pixel size
                ' stays 320 by 240.
                myBitmap.SetResolution(320, 240)
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = myBitmap
                ' The full-size loaded image is no longer shown once the scaled copy is assigned,
                ' so it is released here.
                loadedImage.Dispose()
                ' Its loading and error pictures are kept for later loads, so they are not disposed.
                If oldImage IsNot Nothing AndAlso oldImage IsNot CreatePictureBox1.InitialImage AndAlso oldImage IsNot CreatePictureBox1.ErrorImage Then
                    oldImage.Dispose()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub


#End Region

#Region "Nextup"


    ''' <summary>
    ''' Fades the window and then moves the CPlayer playlist on by one entry.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick
        Try
            Dim TransparencyLevel As Integer = 90
            ' Opacity steps 0.9, 0.8 down to 0.1: nine passes of 100 ms, about 0.9 s. The UI
            ' thread is blocked for that time, so Refresh forces each step to paint.
            Do
                Me.Opacity = TransparencyLevel / 100 'Change the Forms Opacity so it shows;
                Me.Refresh()
                System.Threading.Thread.Sleep(100)
                TransparencyLevel = TransparencyLevel - 10
            Loop While TransparencyLevel >= 10
            ' Form.Opacity clamps values above 1, so 100 gives full opacity again, not one hundred
            ' times it.
            Me.Opacity = 100

            Try
                ' With random play checked, the current track is halted first: the CPlayer timers
                ' stop, its progress bar and player URL are cleared, and Player1, if visible,
                ' shows only its Play button.
                If CPlayer.randomplayers.CheckState = CheckState.Checked Then
                    Try
                        CPlayer.playselec1.Visible = True
                        CPlayer.Timer1.Stop()
                        CPlayer.Timer7.Stop()
                        CPlayer.ProgressBar1.Value = 0
                        CPlayer.cmplayer1.URL = ""
                        If Player1.Visible = True Then
                            Player1.MainUnpause.Visible = False
                            Player1.MainPause.Visible = False
                            Player1.MainPlay.Visible = True
                        End If
                    Catch
                    End Try
                End If
                ' Needs at least two entries. On the last entry, SelectedIndex + 1 equals Count
                ' and the assignment throws, which the inner Catch swallows, so nothing advances
                ' and there is no wrap to the first entry.
                If CPlayer.ChordsDJList1.Items.Count > 1 Then
                    ' player1 is called after the new index is set. indexingNum1 shows the 1-based
                    ' position, so moving from index 2 to 3 displays 4.
                    Try : CPlayer.ChordsDJList1.SelectedIndex = CPlayer.ChordsDJList1.SelectedIndex + 1
                        CPlayer.player1()
                        CPlayer.cmplayer1.Visible = True
                        CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList1.SelectedItem
                        CPlayer.indexingNum1.Text = CPlayer.ChordsDJList1.SelectedIndex + 1
                    Catch
                    End Try
                End If
            Catch ex As Exception
            End Try
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "Individual Window Movement"

    ''' <summary>
    ''' Dragging the picture moves the window. While the left button is down, getDif is the
    ''' pointer's offset from the grab point and the form is moved by it. The form moves by getDif,
    ''' so e.Location - getDif equals the old mPrevPos and the grab point stays fixed. Example:
    ''' grabbed at (10,10), pointer at (15,12) gives getDif (5,2); the form shifts 5 right and 2
    ''' down and the grab point stays (10,10).
    ''' </summary>
    Private Sub CreatePictureBox1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Try
            Dim getDif As New Size((e.X - mPrevPos.X), (e.Y - mPrevPos.Y))
            If e.Button = MouseButtons.Left Then ' user pressing left mouse button?
                ' Sets the form's cursor; nothing in the form sets it back.
                Cursor = Cursors.Cross
                Me.Location = Me.Location + getDif  ' Add movement vector to current position
                mPrevPos = e.Location - getDif ' Correct mPrevPos so it corresponds to new control position
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

#End Region

#Region "Multiple Windows Movement"
    ''' <summary>
    ''' Same drag arithmetic as the picture box handler, for the parts of the form the docked
    ''' picture box does not cover, such as around the edge panels.
    ''' </summary>
    Private Sub FOWARDPLAYER_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        Try

            Dim getDif As New Size((e.X - mPrevPos.X), (e.Y - mPrevPos.Y))
            If e.Button = MouseButtons.Left Then ' user pressing left mouse button?
                Cursor = Cursors.Cross
                Me.Location = Me.Location + getDif  ' Add movement vector to current position
                mPrevPos = e.Location - getDif ' Correct mPrevPos so it corresponds to new control position
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try

    End Sub
#End Region

#Region "Size"

    ''' <summary>
    ''' Repeats while Panel1 is held with the pop-out option. Me.Width uses the cursor X from the
    ''' previous sync, made on mouse-down or on the last tick. The sync call then samples the cursor
    ''' again. The form's left edge has not moved, so the other picture forms get the newer distance
    ''' and this form catches up on the next tick.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        Try

            Me.Width = (clx - alx)
            Call sync()
            If PictureFrameSizer.ResizeIFramesAll.Checked = True Then
                ' Applied only when the resize-all option is checked: the same width goes to
                ' CreatePic1, CreatePic3 to 9, PLAYLISTCOLOR and CreatePic11 to 16.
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
    ''' Vertical twin of Timer2_Tick, driven by Panel2 and sync2. The form gets the height from the
    ''' earlier sample and the other picture forms get the height from the fresh one.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Try
            Me.Height = (clxh - alxH)
            Call sync2()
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


    ''' <summary>
    ''' Grows or shrinks the edge panels by 2 pixels per tick for as long as a grip is held. Panels
    ''' 1 and 3 change width and Panels 2 and 4 change height. Without resize-all only this form's
    ''' panels change; with it, the same step also goes to each listed picture form.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Try
            ' If increase and reduce were both checked, the matching blocks would add and subtract
            ' 2 on the same tick and cancel out.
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
            ' Resize-all with reduce: each listed form's four panels, this form's included, lose 2
            ' pixels per tick.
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
            ' Resize-all with increase: the same list gains 2 pixels per tick.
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
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Panel2 is the height grip. The tick cannot run before this handler returns, since the timer
    ''' fires on the UI thread, so sync2 records the starting Y values before Timer3's first tick.
    ''' Either border option starts Timer4 instead or as well.
    ''' </summary>
    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Timer3.Start()
                Call sync2()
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
    ''' Ends any height drag or border resize started by Panel2_MouseDown.
    ''' </summary>
    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        Try
            ' Timer3 is stopped whatever option is checked.
            Timer3.Stop()
            ' With the pop-out option, a last sample is taken on release so alxH and clxh match
            ' the final cursor position.
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Call sync2()
            End If
            Timer4.Stop()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Panel1 is the width grip: same order as Panel2_MouseDown, with sync and Timer2 for the
    ''' horizontal size.
    ''' </summary>
    Private Sub Panel1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
        Try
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
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Unlike Panel2_MouseUp, sync runs on every release here, whatever option is checked.
    ''' </summary>
    Private Sub Panel1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp
        Try

            ' Stopped regardless of the options, as Timer3 is in Panel2_MouseUp.
            Timer2.Stop()
            Call sync()
            Timer4.Stop()
        Catch
        End Try
    End Sub


#End Region

    ''' <summary>
    ''' Double-clicking the bottom panel recolours the frame from a colour dialog. Cancel resets the
    ''' dialog to its defaults and leaves the panels unchanged.
    ''' </summary>
    Private Sub Panel4_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDoubleClick
        Try
            Dim dia As DialogResult
            dia = ColorDialog1.ShowDialog()
            If dia = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
            Else
                ' Background images are cleared first, so the chosen solid colour is not hidden by
                ' an image drawn on top of it.
                Panel1.BackgroundImage = Nothing
                Panel2.BackgroundImage = Nothing
                Panel3.BackgroundImage = Nothing
                Panel4.BackgroundImage = Nothing

                Panel1.BackColor = ColorDialog1.Color
                Panel2.BackColor = ColorDialog1.Color
                Panel3.BackColor = ColorDialog1.Color
                Panel4.BackColor = ColorDialog1.Color
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Panel3 drags the window with the same grab-point arithmetic as the picture box handler, but
    ''' leaves the cursor unchanged. e is relative to Panel3, and the shared mPrevPos is reset by
    ''' any hover without a button.
    ''' </summary>
    Private Sub Panel3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove
        Try
            Dim getDif As New Size((e.X - mPrevPos.X), (e.Y - mPrevPos.Y))
            If e.Button = MouseButtons.Left Then ' user pressing left mouse button?
                Me.Location = Me.Location + getDif  ' Add movement vector to current position
                mPrevPos = e.Location - getDif ' Correct mPrevPos so it corresponds to new control position
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same drag logic as Panel3_MouseMove, on Panel4, which also takes the colour double-click.
    ''' </summary>
    Private Sub Panel4_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseMove
        Try
            Dim getDif As New Size((e.X - mPrevPos.X), (e.Y - mPrevPos.Y))
            If e.Button = MouseButtons.Left Then ' user pressing left mouse button?
                Me.Location = Me.Location + getDif  ' Add movement vector to current position
                mPrevPos = e.Location - getDif ' Correct mPrevPos so it corresponds to new control position
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Snapshots the form's left edge and the cursor's X, both in screen coordinates, so clx - alx
    ''' is the distance from the form's left edge to the pointer. It is called on press, on each
    ''' Timer2 tick and on release.
    ''' </summary>
    Private Sub sync()
        Try
            alx = Me.Location.X
            clx = Cursor.Position.X
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Vertical counterpart of sync, used by Timer3 and the Panel2 handlers. With no access
    ''' modifier this Sub is Public, unlike the Private sync.
    ''' </summary>
    Sub sync2()
        Try
            alxH = Me.Location.Y
            clxh = Cursor.Position.Y
        Catch
        End Try
    End Sub


End Class

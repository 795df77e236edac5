' Shows a small picture window that takes a dropped image file, can be dragged across the screen
' by its picture or by two of its edge panels, and resizes itself or its border panels while the
' mouse is held on Panel1 or Panel2. The drag handlers share mPrevPos as the grab point. sync and
' sync2 store the form edge and cursor coordinates in alx/clx and alxH/clxh, which the Timer2 and
' Timer3 ticks turn into a new width or height. Each panel MouseDown starts the matching timer and
' its MouseUp stops it, so resizing lasts only while the button is held. Timer1 opens one randomly
' chosen target per enabling, and a double-click fades the window and resets the state of several
' player forms.
Option Compare Text
Imports System.Threading

Public Class STOPLAYER
    ''' <summary>
    ''' Grab point in client coordinates of whichever control is under the pointer; the picture box,
    ''' Panel3 and Panel4 move handlers all read and write this one value.
    ''' </summary>
    Public mPrevPos As New Point               ' For storing mouse move positions.
    Private _mouseDown As Boolean = False
    Private down As Boolean = False

    ''' <summary>
    ''' Makes the picture box fill the window and accept drops, and starts the window at 32 by 32
    ''' pixels; the resize timers can enlarge it later. Any failure here is swallowed, and the form
    ''' keeps its designer settings.
    ''' </summary>
    Private Sub STOPLAYER_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.AllowTransparency = True
            CreatePictureBox1.AllowDrop = True
            CreatePictureBox1.Dock = DockStyle.Fill
            Me.Size = New Size(32, 32)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Picks one of many numbered slots at random and hands a string to Process.Start, which lets
    ''' the shell open it. Most slots first check a CreateTextN form's Text1 box: a non-empty entry
    ''' is opened instead of that slot's fixed web address.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Try
            ' Seeding from a new Guid's hash gives each Random its own seed, so instances created
            ' close together in time do not repeat the same sequence.
            Dim rnd As New Random(Guid.NewGuid().GetHashCode())
            ' The upper bound of Random.Next is exclusive, so this yields values from 1 through
            ' 29.
            Dim randomInt As Integer = rnd.Next(1, 30) '(number of pics)
            If randomInt = 1 Then
                System.Diagnostics.Process.Start("https://downloads.example/PromoPics/Promo1.jpg")
            ElseIf randomInt = 2 Then
                System.Diagnostics.Process.Start("https://downloads.example/PromoPics/Promo2.jpg")
            ElseIf randomInt = 3 Then
                System.Diagnostics.Process.Start("https://downloads.example/PromoPics/Promo4.jpg")
            ElseIf randomInt = 4 Then
                System.Diagnostics.Process.Start("https://downloads.example/PromoPics/Promo3.jpg")
            ElseIf randomInt = 5 Then
                System.Diagnostics.Process.Start("https://downloads.example/PromoPics/Promo9.jpg")
            ElseIf randomInt = 6 Then
                System.Diagnostics.Process.Start("https://downloads.example/PromoPics/Promo1.jpg")
            ElseIf randomInt = 7 Then
                ' Pattern for the slots below: an empty Text1 falls back to the fixed address, and
                ' any other text is passed to Process.Start as entered.
                If CreateText6.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://downloads.example/PromoPics/Promo6.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText6.Text1.Text)
                End If
            ElseIf randomInt = 8 Then
                If CreateText7.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://downloads.example/PromoPics/Promo7.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText7.Text1.Text)
                End If
            ElseIf randomInt = 9 Then
                If CreateText5.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://downloads.example/PromoPics/Promo5.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText5.Text1.Text)
                End If
            ElseIf randomInt = 10 Then
                If CreateText1.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://downloads.example/PromoPics/Promo10.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText1.Text1.Text)
                End If
            ElseIf randomInt = 11 Then
                If CreateText4.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://downloads.example/PromoPics/Promo4.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText4.Text1.Text)
                End If
            ElseIf randomInt = 12 Then
                If CreateText3.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://downloads.example/PromoPics/Promo3.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText3.Text1.Text)
                End If
            ElseIf randomInt = 13 Then
                If CreateText5.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://downloads.example/PromoPics/Promo5.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText5.Text1.Text)
                End If
            ElseIf randomInt = 14 Then
                If CreateText2.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://downloads.example/PromoPics/Promo2.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText2.Text1.Text)
                End If
            ElseIf randomInt = 15 Then
                If CreateText1.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://downloads.example/PromoPics/Promo1.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText1.Text1.Text)
                End If
            ElseIf randomInt = 16 Then
                If CreateText7.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://downloads.example/PromoPics/Promo7.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText7.Text1.Text)
                End If
            ElseIf randomInt = 17 Then
                If CreateText5.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://downloads.example/PromoPics/Promo5.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText5.Text1.Text)
                End If
            ElseIf randomInt = 18 Then
                If CreateText1.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://downloads.example/PromoPics/Promo1.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText1.Text1.Text)
                End If
            ElseIf randomInt = 19 Then
                If CreateText6.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://downloads.example/PromoPics/Promo6.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText6.Text1.Text)
                End If
            ElseIf randomInt = 20 Then
                System.Diagnostics.Process.Start("http://www.website.example")
            ElseIf randomInt = 21 Then
                If CreateText5.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://downloads.example/PromoPics/Promo5.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText5.Text1.Text)
                End If
            ElseIf randomInt = 22 Then
                If CreateText4.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://downloads.example/PromoPics/Promo4.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText4.Text1.Text)
                End If
            ElseIf randomInt = 23 Then
                If CreateText3.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://downloads.example/PromoPics/Promo3.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText3.Text1.Text)
                End If
            ElseIf randomInt = 24 Then
                If CreateText2.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://downloads.example/PromoPics/Promo1.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText2.Text1.Text)
                End If
            ElseIf randomInt = 25 Then
                If CreateText4.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://downloads.example/PromoPics/Promo4.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText4.Text1.Text)
                End If
            ElseIf randomInt = 26 Then
                If CreateText5.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://downloads.example/PromoPics/Promo5.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText5.Text1.Text)
                End If
            ElseIf randomInt = 27 Then
                If CreateText6.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://downloads.example/PromoPics/Promo6.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText6.Text1.Text)
                End If
            ElseIf randomInt = 28 Then
                If CreateText7.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://downloads.example/PromoPics/Promo7.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText7.Text1.Text)
                End If
            ElseIf randomInt = 29 Then
                If CreateText1.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://downloads.example/PromoPics/Promo1.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText1.Text1.Text)
                End If
            ElseIf randomInt = 30 Then
                If CreateText3.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://downloads.example/PromoPics/Promo3.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText3.Text1.Text)
                End If
            End If

        Catch ex As Exception
            ' Any exception from the chosen branch opens this fixed address instead. If this call
            ' also throws, the exception leaves the handler before the timer is disabled.
            System.Diagnostics.Process.Start("http://www.website.example")
        End Try
        ' After a tick completes, the timer turns itself off, so it does not fire again until
        ' something re-enables it.
        Timer1.Enabled = False
    End Sub
    ''' <summary>
    ''' Accepts the drag only when it carries files; otherwise Effect stays None and DragDrop is not
    ''' raised for the picture box.
    ''' </summary>
    Private Sub CreatePictureBox1_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragEnter
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch ex As Exception
            ' Do nothing
        End Try
    End Sub
    ''' <summary>
    ''' Loads the first dropped file, replaces it with a 320 by 240 copy, and disposes both the
    ''' loaded original and the image shown before the drop. Any exception in these steps is
    ''' swallowed, and the box keeps whatever image it had at that point.
    ''' </summary>
    Private Sub CreatePictureBox1_DragDrop(sender As Object, e As DragEventArgs) Handles CreatePictureBox1.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim _FilesStr As String()
                _FilesStr = e.Data.GetData(DataFormats.FileDrop)
                ' Only the first path is used; the other dropped files are ignored.
                Dim _Current As String = _FilesStr(0)
                ' Captured before Load, because Load replaces Image and the previous image must
                ' still be reachable to dispose it.
                Dim oldImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Load(_Current)
                Dim newsize As New Size(320, 240)
                ' The Bitmap constructor scales the loaded picture into a new 320 by 240 bitmap
                ' that does not depend on the source image.
                Dim fullsizeimage As New Bitmap(CreatePictureBox1.Image, newsize)
                ' SetResolution changes only the stored DPI values; the pixel size stays 320 by
                ' 240.
                fullsizeimage.SetResolution(320, 240)
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = fullsizeimage
                ' Disposed only after the box shows the scaled copy, so the box never holds a
                ' disposed image while it paints.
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
    ''' Fades the window out, restores its opacity and then resets controls on REVERSEPLAYER,
    ''' FOWARDPLAYER, CPlayer, the Menu form and Player1. The window is not hidden or closed here.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick
        Try
            ' x runs 90, 80 … 10, so opacity goes from 0.9 to 0.1 in nine steps. At 100 ms each,
            ' the UI thread is blocked for about 0.9 s, and Refresh forces each step to paint
            ' because messages are not processed during the loop.
            For x As Integer = 90 To 10 Step -10
                Me.Opacity = x / 100
                Me.Refresh()
                Threading.Thread.Sleep(100)
            Next

            ' Form.Opacity clamps values above 1.0, so this sets the window back to fully opaque.
            Me.Opacity = 100
            REVERSEPLAYER.CreatePictureBox1.Enabled = True
            FOWARDPLAYER.CreatePictureBox1.Enabled = True
            ' Pushes CPlayer's controls back to a stopped state: play toggles and selectors reset,
            ' two timers stopped, progress at zero and the URL cleared. Any failure stops the rest
            ' of this block, and the catch swallows it.
            Try
                CPlayer.Unpause1.Visible = True
                CPlayer.Unpause1.Enabled = False
                CPlayer.RepeatCB1.Checked = False
                CPlayer.ModeBtn.Checked = False
                CPlayer.backselec1.Enabled = True
                CPlayer.fowardselec1.Enabled = True
                CPlayer.Timer1.Stop()
                CPlayer.Timer7.Stop()
                CPlayer.ProgressBar1.Value = 0
                CPlayer.cmplayer1.URL = ""
                My.Forms.Menu.Unpause.Enabled = True
                ' Player1's buttons are switched to show only Play, but only when that form is
                ' visible.
                If Player1.Visible Then
                    Player1.MainUnpause.Visible = False
                    Player1.MainPause.Visible = False
                    Player1.MainPlay.Visible = True
                End If
            Catch

            End Try
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Drags the window with the left button. off is the pointer's shift from the grab point.
    ''' Moving the form by off puts the pointer back over the same client point, and mPrevPos is
    ''' then set to e.Location - off, which is the old grab point. Example: grab at (10,10), pointer
    ''' at (15,12) gives off (5,2), the form moves 5 right and 2 down, and mPrevPos stays (10,10).
    ''' </summary>
    Private Sub CreatePictureBox1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Try
            Dim off As Size
            off = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' Move Form.
                Me.Cursor = Cursors.Cross
                Me.Location += off
                mPrevPos = (e.Location - off)
            Else
                ' Store current mouse position for use when moving form.
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub
#Region "TIMERS FOR FRAMESIZER"
    ''' <summary>
    ''' While Panel1 is held in pop-out mode, sets the width to the cursor's screen X minus the
    ''' form's left edge. Example: form at X=100 and cursor at X=420 gives a width of 320.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Try
            Me.Width = clx - alx
            ' Samples again after setting the width, so the next tick uses the cursor's latest
            ' position.
            sync()
            ' With the all-frames option checked, the listed forms receive the same width as this
            ' window.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True Then
                CREATEPIC1.Width = clx - alx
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
            ' Do nothing
        End Try
    End Sub
    ''' <summary>
    ''' Screen X of the form's left edge, stored by sync.
    ''' </summary>
    Dim alx As Integer
    ''' <summary>
    ''' Screen X of the cursor, stored by sync; clx - alx is the target width.
    ''' </summary>
    Dim clx As Integer
    ''' <summary>
    ''' Same scheme as Timer2 for height: the cursor's screen Y minus the form's top edge, driven by
    ''' Panel2 and sync2. Example: top at Y=50 and cursor at Y=290 gives a height of 240.
    ''' </summary>
    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        Try

            Me.Height = clxh - alxH
            sync2()

            If PictureFrameSizer.ResizeIFramesAll.Checked = True Then
                CREATEPIC1.Height = clxh - alxH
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
            ' Do nothing
        End Try
    End Sub
    ''' <summary>
    ''' Screen Y of the form's top edge, stored by sync2.
    ''' </summary>
    Dim alxH As Integer
    ''' <summary>
    ''' Screen Y of the cursor, stored by sync2; clxh - alxH is the target height.
    ''' </summary>
    Dim clxh As Integer
    ''' <summary>
    ''' Changes border panel thickness by 2 pixels per tick while a panel is held. Panel1 and Panel3
    ''' change in width, and Panel2 and Panel4 in height. Holding for ten ticks changes each by 20
    ''' pixels.
    ''' </summary>
    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick
        Try
            ' And evaluates both sides; these first two blocks act only on this window's own
            ' panels, and only when the all-frames option is off.
            If PictureFrameSizer.ResizeIFrameInc.Checked And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Panel1.Width += 2
                Panel2.Height += 2
                Panel3.Width += 2
                Panel4.Height += 2
            End If

            If PictureFrameSizer.ResizeIFrameReduc.Checked And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Panel1.Width -= 2
                Panel2.Height -= 2
                Panel3.Width -= 2
                Panel4.Height -= 2
            End If

            ' With the all-frames option on, the same 2 pixel reduction is applied to this
            ' window's panels and to Panel1 through Panel4 of each listed form.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                CREATEPIC1.Panel1.Width -= 2
                CREATEPIC1.Panel2.Height -= 2
                CREATEPIC1.Panel3.Width -= 2
                CREATEPIC1.Panel4.Height -= 2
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
            ' The growing counterpart of the block above, applied to the same set of panels.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                CREATEPIC1.Panel1.Width += 2
                CREATEPIC1.Panel2.Height += 2
                CREATEPIC1.Panel3.Width += 2
                CREATEPIC1.Panel4.Height += 2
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
            ' Do nothing
        End Try

    End Sub
    ''' <summary>
    ''' Picks the action for a press on Panel2. Pop-out mode starts height tracking through Timer3,
    ''' and sync2 stores the current edge and cursor for its first tick. Either border-thickness
    ''' option starts Timer4.
    ''' </summary>
    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked Then
                Timer3.Start()
                sync2()
            End If

            If PictureFrameSizer.ResizeIFrameInc.Checked Then
                Timer4.Start()
            End If

            If PictureFrameSizer.ResizeIFrameReduc.Checked Then
                Timer4.Start()
            End If
        Catch ex As Exception
            ' Do nothing
        End Try
    End Sub
    ''' <summary>
    ''' Ends any Panel2 action. Timer3 and Timer4 are stopped whether or not they were running, and
    ''' a last sync2 in pop-out mode refreshes the stored Y values.
    ''' </summary>
    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        Try
            Timer3.Stop()
            If PictureFrameSizer.PopOutPicRbtn.Checked Then
                sync2()
            End If
            Timer4.Stop()
        Catch ex As Exception
            ' Do nothing
        End Try


    End Sub
    ''' <summary>
    ''' Width counterpart of Panel2_MouseDown: pop-out mode starts Timer2 and stores values through
    ''' sync, and either thickness option starts Timer4.
    ''' </summary>
    Private Sub Panel1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked Then
                Timer2.Start()
                sync()
            End If

            If PictureFrameSizer.ResizeIFrameInc.Checked Then
                Timer4.Start()
            End If

            If PictureFrameSizer.ResizeIFrameReduc.Checked Then
                Timer4.Start()
            End If
        Catch ex As Exception
            ' Do nothing
        End Try
    End Sub

    ''' <summary>
    ''' Stops width tracking and thickness changes. Unlike the Panel2 release, sync runs here
    ''' whatever mode is checked.
    ''' </summary>
    Private Sub Panel1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp
        Try
            Timer2.Stop()
            sync()
            Timer4.Stop()
        Catch ex As Exception
            ' Do nothing
        End Try

    End Sub
#End Region

    ''' <summary>
    ''' Lets the user pick one colour for all four border panels.
    ''' </summary>
    Private Sub Panel4_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDoubleClick
        Try
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ' Cancelling resets the dialog to its defaults and leaves the panels unchanged.
                ColorDialog1.Reset()
                Exit Sub
            End If


            ' A BackgroundImage is drawn over BackColor, so it is cleared first to make the chosen
            ' colour visible.
            Panel1.BackgroundImage = Nothing
            Panel2.BackgroundImage = Nothing
            Panel3.BackgroundImage = Nothing
            Panel4.BackgroundImage = Nothing

            Panel1.BackColor = ColorDialog1.Color
            Panel2.BackColor = ColorDialog1.Color
            Panel3.BackColor = ColorDialog1.Color
            Panel4.BackColor = ColorDialog1.Color
        Catch ex As Exception
            ' Do nothing
        End Try
    End Sub
#Region "3 mouse move sub"
    ''' <summary>
    ''' Same drag scheme as the picture box, sharing mPrevPos, so the window can also be moved by
    ''' holding Panel3.
    ''' </summary>
    Private Sub Panel3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove
        Try
            Dim off As Size
            off = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' Move Form.
                Me.Location += off
                mPrevPos = (e.Location - off)
            Else
                ' Store current mouse position for use when moving form.
                mPrevPos = e.Location
            End If
        Catch ex As Exception
            ' Do nothing
        End Try
    End Sub

    ''' <summary>
    ''' Same drag scheme again for Panel4, which also handles the colour double-click above.
    ''' </summary>
    Private Sub Panel4_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseMove
        Try
            Dim off As Size
            off = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' Move Form.
                Me.Location += off
                mPrevPos = (e.Location - off)
            Else
                ' Store current mouse position for use when moving form.
                mPrevPos = e.Location
            End If
        Catch ex As Exception
            ' Do nothing
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Both values are in screen coordinates, because a top-level form's Location and
    ''' Cursor.Position are both screen-based, so their difference is a width in pixels.
    ''' </summary>
    Private Sub sync()
        Try
            alx = Me.Location.X
            clx = Cursor.Position.X
        Catch ex As Exception
            ' Do nothing
        End Try
    End Sub
    ''' <summary>
    ''' Vertical counterpart of sync, feeding Timer3's height calculation.
    ''' </summary>
    Sub sync2()
        Try
            alxH = Me.Location.Y
            clxh = Cursor.Position.Y
        Catch ex As Exception
            ' Do nothing
        End Try
    End Sub
End Class

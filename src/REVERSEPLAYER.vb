' Runs a small picture window that can show a dropped image, steps the shared playlist back one
' entry when double-clicked, and can be dragged and resized with the mouse. Double-clicking fades
' the form, clears the other player when random play is on, moves the selection in
' CPlayer.ChordsDJList1 back one place and restarts playback through CPlayer.player1. Dragging on
' the picture box, the form, Panel3 or Panel4 moves the window, and all of them share the grab
' point in mPrevPos. Holding Panel1 or Panel2 starts timers that make the form follow the cursor,
' using positions captured by sync and sync2, or grow and shrink the border panels, and
' PictureFrameSizer decides whether the same change goes to the other picture forms. A one-shot
' timer opens one randomly chosen web address or user-entered text.
Option Compare Text
Public Class REVERSEPLAYER

    ''' <summary>
    ''' Makes the picture box fill the form and accept drops, and sets the form to 32 by 32 pixels.
    ''' Later size changes come from Timer2 and Timer3 while a border panel is held. Any error here
    ''' is swallowed, so a failure leaves the designer settings in place.
    ''' </summary>
    Private Sub REVERSEPLAYER_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.AllowTransparency = True
            Me.CreatePictureBox1.AllowDrop = True
            Me.CreatePictureBox1.Dock = DockStyle.Fill
            Me.Size = New Size(32, 32)

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs its body once and then disables itself. It picks a value with Next(1, 30), whose upper
    ''' bound is exclusive, so the value is 1 through 29, and it passes the matching target to
    ''' Process.Start, which opens it with the shell's default handler. Values 1 to 6 and 20 always
    ''' open a fixed address. The other values first read the Text1 box of one CreateText form and
    ''' open that text if it is not empty, or a fixed picture address if it is. For example, 9 with
    ''' a path in CreateText5.Text1 opens that path.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Try

            ' A new Random is seeded from a Guid on each tick. Only one number is drawn per enable.
            Dim myObj As New Random(Guid.NewGuid().GetHashCode())
            ' Several values lead to the same form, so those targets come up more often. For
            ' example, CreateText5 is read for 9, 13, 17, 21 and 26, which is 5 of the 29 possible
            ' values.
            Dim Randnum As Integer = myObj.Next(1, 30)
            If Randnum = 1 Then
                System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo1.jpg")
            ElseIf Randnum = 2 Then
                System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo2.jpg")
            ElseIf Randnum = 3 Then
                System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo4.jpg")
            ElseIf Randnum = 4 Then
                System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo3.jpg")
            ElseIf Randnum = 5 Then
                System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo9.jpg")

            ElseIf Randnum = 6 Then
                System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo1.jpg")
            ElseIf Randnum = 7 Then
                ' Only an empty box falls back to the fixed address. Any other text, even spaces,
                ' goes to Process.Start as a file, folder or address.
                If CreateText6.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo6.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText6.Text1.Text)
                End If
            ElseIf Randnum = 8 Then
                If CreateText7.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo7.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText7.Text1.Text)
                End If
            ElseIf Randnum = 9 Then
                If CreateText5.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo5.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText5.Text1.Text)
                End If

            ElseIf Randnum = 10 Then
                If CreateText1.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo10.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText1.Text1.Text)
                End If
            ElseIf Randnum = 11 Then
                If CreateText4.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo4.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText4.Text1.Text)
                End If
            ElseIf Randnum = 12 Then
                If CreateText3.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo3.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText3.Text1.Text)
                End If
            ElseIf Randnum = 13 Then
                If CreateText5.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo5.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText5.Text1.Text)
                End If
            ElseIf Randnum = 14 Then
                If CreateText2.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo2.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText2.Text1.Text)
                End If
            ElseIf Randnum = 15 Then
                If CreateText1.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo1.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText1.Text1.Text)
                End If

            ElseIf Randnum = 16 Then
                If CreateText7.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo7.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText7.Text1.Text)
                End If
            ElseIf Randnum = 17 Then
                If CreateText5.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo5.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText5.Text1.Text)
                End If

            ElseIf Randnum = 18 Then
                If CreateText1.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo1.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText1.Text1.Text)
                End If
            ElseIf Randnum = 19 Then
                If CreateText6.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo6.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText6.Text1.Text)
                End If

            ElseIf Randnum = 20 Then
                System.Diagnostics.Process.Start("http://www.site.example")
            ElseIf Randnum = 21 Then
                If CreateText5.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo5.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText5.Text1.Text)
                End If
            ElseIf Randnum = 22 Then
                If CreateText4.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo4.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText4.Text1.Text)
                End If
            ElseIf Randnum = 23 Then
                If CreateText3.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo3.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText3.Text1.Text)
                End If
            ElseIf Randnum = 24 Then
                If CreateText2.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo1.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText2.Text1.Text)
                End If
            ElseIf Randnum = 25 Then
                If CreateText4.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo4.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText4.Text1.Text)
                End If

            ElseIf Randnum = 26 Then
                If CreateText5.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo5.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText5.Text1.Text)
                End If
            ElseIf Randnum = 27 Then
                If CreateText6.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo6.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText6.Text1.Text)
                End If
            ElseIf Randnum = 28 Then
                If CreateText7.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo7.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText7.Text1.Text)
                End If
            ElseIf Randnum = 29 Then
                If CreateText1.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo1.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText1.Text1.Text)
                End If
            ElseIf Randnum = 30 Then
                If CreateText3.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo3.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText3.Text1.Text)
                End If
            End If

        Catch ex As Exception
            ' Any failure in the choice above, such as Process.Start rejecting the text typed into
            ' a CreateText box, falls back to the fixed site address.
            System.Diagnostics.Process.Start("http://www.site.example")
        End Try

        ' Sits after the Try block, so the timer is switched off whether the launch worked, failed
        ' or fell back.
        Me.Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Only drags that carry a file list get an effect. Any other data leaves Effect at None, so
    ''' Windows shows the no-drop cursor and DragDrop is not raised for it.
    ''' </summary>
    Private Sub CreatePictureBox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragEnter
        Try
            Me.CreatePictureBox1.Enabled = True
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
            'ignore
        End Try
    End Sub
    ''' <summary>
    ''' Shows only the first dropped file, scaled to 320 by 240. It then disposes both the full-size
    ''' image it loaded and the image that was shown before the drop.
    ''' </summary>
    Private Sub CreatePictureBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop
        Try
            Me.CreatePictureBox1.Enabled = True
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                ' files(0) is the first full path. A file that is not an image makes Load fail,
                ' and the Catch ends the handler before any resize or dispose step.
                Dim files() As String = e.Data.GetData(DataFormats.FileDrop)
                Dim filesa As String = files(0)
                ' Captured before Load, because Load replaces Image and the earlier reference
                ' would otherwise be lost and never disposed.
                Dim oldImage As Image = Me.CreatePictureBox1.Image
                Me.CreatePictureBox1.Load(filesa)
                Dim ReSize As New Size(320, 240)
                ' The Bitmap(Image, Size) constructor scales to exactly 320 by 240 whatever the
                ' source shape. A 640 by 480 drop halves each side, while a 1000 by 500 drop is
                ' scaled 0.32 across and 0.48 down.
                Dim bmp As New Bitmap(Me.CreatePictureBox1.Image, ReSize)
                ' Sets only the resolution stored with the bitmap, 320 horizontal and 240
                ' vertical. The pixel size stays 320 by 240.
                bmp.SetResolution(320, 240)
                ' Held so the full-size image from Load can be disposed after the scaled copy
                ' takes its place. Disposing it before the swap would leave the picture box
                ' holding a disposed image.
                Dim loadedImage As Image = Me.CreatePictureBox1.Image
                Me.CreatePictureBox1.Image = bmp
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
    ''' Fades the form out, then steps the shared playlist back one entry and plays it. The fade
    ''' runs on the UI thread: nine steps from 0.9 down to 0.1 opacity with a 100 ms sleep after
    ''' each, about 0.9 s in which the form handles no other input.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick
        Try

            Dim A As Integer
            For A = 90 To 10 Step -10
                ' A / 100 is floating-point division in Visual Basic, so A = 90 gives 0.9. Refresh
                ' forces a repaint at each step, because the sleeping thread would not paint
                ' otherwise.
                Me.Opacity = A / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(100)
            Next

            ' The Opacity setter treats any value above 1 as fully opaque, so the form is fully
            ' visible again after the fade.
            Me.Opacity = 100
            Try

                ' When random play is on, the other player is reset before the selection moves:
                ' its selector is shown, Timer1 and Timer7 are stopped, the progress bar is
                ' cleared and its media URL is emptied. Errors in this reset are swallowed, so the
                ' step back and the replay below still run.
                If CPlayer.randomplayers.CheckState = CheckState.Checked Then
                    Try
                        CPlayer.playselec1.Visible = True
                        CPlayer.Timer1.Stop()
                        CPlayer.Timer7.Stop()
                        CPlayer.ProgressBar1.Value = 0
                        CPlayer.cmplayer1.URL = ""


                        ' Player1's buttons are set back to the Play state only when that form is
                        ' visible.
                        If Player1.Visible = True Then
                            Player1.MainUnpause.Visible = False
                            Player1.MainPause.Visible = False
                            Player1.MainPlay.Visible = True
                        End If

                    Catch ex As Exception

                    End Try


                End If

                ' At the first entry the index stays, and player1 plays that entry again. The
                ' index is moved before player1 is called and before the labels below read the
                ' selection.
                If CPlayer.ChordsDJList1.SelectedIndex > 0 Then CPlayer.ChordsDJList1.SelectedIndex = CPlayer.ChordsDJList1.SelectedIndex - 1

                ' Called after the index change, so player1 works on the new selection. The labels
                ' below are filled afterwards from that same selection.
                CPlayer.player1()
                CPlayer.cmplayer1.Visible = True
                My.Forms.Menu.Unpause.Enabled = True

                CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList1.SelectedItem
                ' Shown 1-based, so SelectedIndex 2 displays 3. With nothing selected,
                ' SelectedIndex is -1 and the label shows 0.
                CPlayer.indexingNum1.Text = CPlayer.ChordsDJList1.SelectedIndex + 1

            Catch ex As Exception

            End Try

        Catch ex As Exception
        End Try


    End Sub
    ''' <summary>
    ''' The grab point, in client coordinates, shared by the drag handlers of the picture box, the
    ''' form, Panel3 and Panel4. Every move without the left button stores the cursor here, so a
    ''' drag starts from where the cursor was last seen.
    ''' </summary>
    Public mPrevPos As New Point()
    Dim _mouseDown As Boolean = False
    ''' <summary>
    ''' While the left button is held, the offset from mPrevPos to the cursor moves the form.
    ''' mPrevPos then ends up unchanged, because e.Location minus that offset is the old mPrevPos,
    ''' so the same spot stays under the cursor. Example: grab at (10, 10), the next move reports
    ''' (15, 12), the offset is (5, 2), the form moves 5 right and 2 down, and the grab point stays
    ''' (10, 10).
    ''' </summary>
    Private Sub CreatePictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Try
            ' Was left mouse button pressed?
            Dim sizeOffset As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                ' Move the Menu by moving it's Location by the X and Y value
                ' changes from the last position.
                Location += sizeOffset
                ' Menu has now been moved to one side, to return the Menu to
                ' where the mouse cursor is pointing, we need to offset it
                ' by an amount equal to the MouseDown point
                mPrevPos = e.Location - sizeOffset
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Same drag logic for moves that the form itself reports. Here e.Location is relative to the
    ''' form, while the picture box and panels write their own client coordinates into the same
    ''' mPrevPos.
    ''' </summary>
    Private Sub REVERSEPLAYER_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try
            ' Was left mouse button pressed?
            Dim sizeOffset As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                ' Move the Menu by moving it's Location by the X and Y value
                ' changes from the last position.
                Location += sizeOffset
                ' Menu has now been moved to one side, to return the Menu to
                ' where the mouse cursor is pointing, we need to offset it
                ' by an amount equal to the MouseDown point
                mPrevPos = e.Location - sizeOffset
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

#Region "resize controls and Sub rutines"
    ''' <summary>
    ''' While Panel1 is held in pop-out mode, sets the width to the distance from the form's left
    ''' edge to the cursor, both as captured by the previous sync call. sync then captures fresh
    ''' values for the next tick, so the width trails the cursor by one tick. Example: left edge at
    ''' 100 and cursor at 420 give a width of 320.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try
            Me.Width = clx - alx
            sync()

            ' With ResizeIFramesAll checked, each form listed here and PLAYLISTCOLOR get the same
            ' width as this form on every tick.
            If PictureFrameSizer.ResizeIFramesAll.Checked Then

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
    ''' Height counterpart of Timer2: the height is the cursor's Y minus the form's top, both from
    ''' the previous sync2 call, and then they are captured again. Example: top at 50 and cursor at
    ''' 290 give a height of 240. The listed forms follow when ResizeIFramesAll is checked.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Try
            Me.Height = clxh - alxH
            sync2()
            If PictureFrameSizer.ResizeIFramesAll.Checked Then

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
    ''' While Panel1 or Panel2 is held in a border mode, changes the border panels by 2 pixels per
    ''' tick: Panel1 and Panel3 in width, Panel2 and Panel4 in height. ResizeIFramesAll decides
    ''' whether only this form's panels change or the same four panels on each listed form as well.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Try



            ' With ResizeIFramesAll off, only this form's panels grow. Holding for 10 ticks adds
            ' 20 pixels to each of them.
            If PictureFrameSizer.ResizeIFrameInc.Checked And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Me.Panel1.Width += 2
                Me.Panel2.Height += 2
                Me.Panel3.Width += 2
                Me.Panel4.Height += 2

            End If


            ' Reduction mirrors the increase, taking 2 pixels per tick from the same four panels
            ' of this form.
            If PictureFrameSizer.ResizeIFrameReduc.Checked And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Me.Panel1.Width = Me.Panel1.Width - 2
                Me.Panel2.Height = Me.Panel2.Height - 2
                Me.Panel3.Width = Me.Panel3.Width - 2
                Me.Panel4.Height = Me.Panel4.Height - 2

            End If


            ' With ResizeIFramesAll on, this form's panels shrink in the same tick as those of
            ' each listed form.
            If PictureFrameSizer.ResizeIFramesAll.Checked And PictureFrameSizer.ResizeIFrameReduc.Checked Then

                CreatePic1.Panel1.Width = CreatePic1.Panel1.Width - 2
                CreatePic1.Panel2.Height = CreatePic1.Panel2.Height - 2
                CreatePic1.Panel3.Width = CreatePic1.Panel3.Width - 2
                CreatePic1.Panel4.Height = CreatePic1.Panel4.Height - 2


                Me.Panel1.Width = Me.Panel1.Width - 2
                Me.Panel2.Height = Me.Panel2.Height - 2
                Me.Panel3.Width = Me.Panel3.Width - 2
                Me.Panel4.Height = Me.Panel4.Height - 2

                CreatePic3.Panel1.Width = CreatePic3.Panel1.Width - 2
                CreatePic3.Panel2.Height = CreatePic3.Panel2.Height - 2
                CreatePic3.Panel3.Width = CreatePic3.Panel3.Width - 2
                CreatePic3.Panel4.Height = CreatePic3.Panel4.Height - 2

                CreatePic4.Panel1.Width = CreatePic4.Panel1.Width - 2
                CreatePic4.Panel2.Height = CreatePic4.Panel2.Height - 2
                CreatePic4.Panel3.Width = CreatePic4.Panel3.Width - 2
                CreatePic4.Panel4.Height = CreatePic4.Panel4.Height - 2

                CreatePic5.Panel1.Width = CreatePic5.Panel1.Width - 2
                CreatePic5.Panel2.Height = CreatePic5.Panel2.Height - 2
                CreatePic5.Panel3.Width = CreatePic5.Panel3.Width - 2
                CreatePic5.Panel4.Height = CreatePic5.Panel4.Height - 2

                CreatePic6.Panel1.Width = CreatePic6.Panel1.Width - 2
                CreatePic6.Panel2.Height = CreatePic6.Panel2.Height - 2
                CreatePic6.Panel3.Width = CreatePic6.Panel3.Width - 2
                CreatePic6.Panel4.Height = CreatePic6.Panel4.Height - 2

                CreatePic7.Panel1.Width = CreatePic7.Panel1.Width - 2
                CreatePic7.Panel2.Height = CreatePic7.Panel2.Height - 2
                CreatePic7.Panel3.Width = CreatePic7.Panel3.Width - 2
                CreatePic7.Panel4.Height = CreatePic7.Panel4.Height - 2

                CreatePic8.Panel1.Width = CreatePic8.Panel1.Width - 2
                CreatePic8.Panel2.Height = CreatePic8.Panel2.Height - 2
                CreatePic8.Panel3.Width = CreatePic8.Panel3.Width - 2
                CreatePic8.Panel4.Height = CreatePic8.Panel4.Height - 2


                CreatePic9.Panel1.Width = CreatePic9.Panel1.Width - 2
                CreatePic9.Panel2.Height = CreatePic9.Panel2.Height - 2
                CreatePic9.Panel3.Width = CreatePic9.Panel3.Width - 2
                CreatePic9.Panel4.Height = CreatePic9.Panel4.Height - 2

                PLAYLISTCOLOR.Panel1.Width = PLAYLISTCOLOR.Panel1.Width - 2
                PLAYLISTCOLOR.Panel2.Height = PLAYLISTCOLOR.Panel2.Height - 2
                PLAYLISTCOLOR.Panel3.Width = PLAYLISTCOLOR.Panel3.Width - 2
                PLAYLISTCOLOR.Panel4.Height = PLAYLISTCOLOR.Panel4.Height - 2

                CreatePic11.Panel1.Width = CreatePic11.Panel1.Width - 2
                CreatePic11.Panel2.Height = CreatePic11.Panel2.Height - 2
                CreatePic11.Panel3.Width = CreatePic11.Panel3.Width - 2
                CreatePic11.Panel4.Height = CreatePic11.Panel4.Height - 2

                CreatePic12.Panel1.Width = CreatePic12.Panel1.Width - 2
                CreatePic12.Panel2.Height = CreatePic12.Panel2.Height - 2
                CreatePic12.Panel3.Width = CreatePic12.Panel3.Width - 2
                CreatePic12.Panel4.Height = CreatePic12.Panel4.Height - 2

                CreatePic13.Panel1.Width = CreatePic13.Panel1.Width - 2
                CreatePic13.Panel2.Height = CreatePic13.Panel2.Height - 2
                CreatePic13.Panel3.Width = CreatePic13.Panel3.Width - 2
                CreatePic13.Panel4.Height = CreatePic13.Panel4.Height - 2

                CreatePic14.Panel1.Width = CreatePic14.Panel1.Width - 2
                CreatePic14.Panel2.Height = CreatePic14.Panel2.Height - 2
                CreatePic14.Panel3.Width = CreatePic14.Panel3.Width - 2
                CreatePic14.Panel4.Height = CreatePic14.Panel4.Height - 2

                CreatePic15.Panel1.Width = CreatePic15.Panel1.Width - 2
                CreatePic15.Panel2.Height = CreatePic15.Panel2.Height - 2
                CreatePic15.Panel3.Width = CreatePic15.Panel3.Width - 2
                CreatePic15.Panel4.Height = CreatePic15.Panel4.Height - 2

                CreatePic16.Panel1.Width = CreatePic16.Panel1.Width - 2
                CreatePic16.Panel2.Height = CreatePic16.Panel2.Height - 2
                CreatePic16.Panel3.Width = CreatePic16.Panel3.Width - 2
                CreatePic16.Panel4.Height = CreatePic16.Panel4.Height - 2

            End If


            ' With ResizeIFramesAll on, this form's panels grow in the same tick as those of each
            ' listed form.
            If PictureFrameSizer.ResizeIFramesAll.Checked And PictureFrameSizer.ResizeIFrameInc.Checked Then

                CreatePic1.Panel1.Width += 2
                CreatePic1.Panel2.Height += 2
                CreatePic1.Panel3.Width += 2
                CreatePic1.Panel4.Height += 2


                Me.Panel1.Width += 2
                Me.Panel2.Height += 2
                Me.Panel3.Width += 2
                Me.Panel4.Height += 2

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
    ''' Starts the height follow (Timer3) or the border timer (Timer4), depending on which
    ''' PictureFrameSizer options are checked. sync2 runs right after Start, so the first Timer3
    ''' tick uses the current top and cursor Y rather than values left from an earlier press.
    ''' </summary>
    Private Sub Panel2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        Try


            If PictureFrameSizer.PopOutPicRbtn.Checked Then
                Me.Timer3.Start()
                Me.sync2()
            End If

            If PictureFrameSizer.ResizeIFrameInc.Checked Then
                Timer4.Start()
            End If

            If PictureFrameSizer.ResizeIFrameReduc.Checked Then
                Timer4.Start()
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Stops Timer3 before the final sync2, so no tick can change the height after release. Timer4
    ''' is stopped whatever mode was chosen.
    ''' </summary>
    Private Sub Panel2_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        Try

            Me.Timer3.Stop()
            If PictureFrameSizer.PopOutPicRbtn.Checked Then

                Me.sync2()
            End If

            Timer4.Stop()
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Width counterpart of Panel2's press: in pop-out mode it starts Timer2 with a fresh sync
    ''' baseline, and in the border modes it starts Timer4.
    ''' </summary>
    Private Sub Panel1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
        Try


            If PictureFrameSizer.PopOutPicRbtn.Checked Then

                Me.Timer2.Start()
                Me.sync()


            End If

            If PictureFrameSizer.ResizeIFrameInc.Checked Then
                Timer4.Start()
            End If

            If PictureFrameSizer.ResizeIFrameReduc.Checked Then
                Timer4.Start()

            End If

        Catch
        End Try


    End Sub

    ''' <summary>
    ''' Unlike Panel2's release, sync runs here in every mode. It only refreshes the stored X values
    ''' and changes no size.
    ''' </summary>
    Private Sub Panel1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp
        Try

            Me.Timer2.Stop()
            Me.sync()

            Timer4.Stop()
        Catch
        End Try


    End Sub


#End Region

    ''' <summary>
    ''' Lets the user pick one color for all four border panels. On Cancel, Reset returns the
    ''' dialog's Color to its default, black, before the next opening. Otherwise the background
    ''' images are cleared first, because an image would cover the new BackColor.
    ''' </summary>
    Private Sub Panel4_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDoubleClick
        Try


            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()

                Exit Sub
            Else
                Me.Panel1.BackgroundImage = Nothing
                Me.Panel2.BackgroundImage = Nothing
                Me.Panel3.BackgroundImage = Nothing
                Me.Panel4.BackgroundImage = Nothing
                Me.Panel1.BackColor = ColorDialog1.Color

                Me.Panel2.BackColor = ColorDialog1.Color
                Me.Panel3.BackColor = ColorDialog1.Color

                Me.Panel4.BackColor = ColorDialog1.Color
            End If


        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drag handler for Panel3, with the same logic as the picture box. It shares mPrevPos, so
    ''' moving between drag surfaces carries the last stored point over.
    ''' </summary>
    Private Sub Panel3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove


        Try
            ' Was left mouse button pressed?
            Dim sizeOffset As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                ' Move the Menu by moving it's Location by the X and Y value
                ' changes from the last position.
                Location += sizeOffset
                ' Menu has now been moved to one side, to return the Menu to
                ' where the mouse cursor is pointing, we need to offset it
                ' by an amount equal to the MouseDown point
                mPrevPos = e.Location - sizeOffset
            Else
                mPrevPos = e.Location
            End If
        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Drag handler for Panel4, the same logic again. Panel4's double-click color picker is a
    ''' separate event and does not touch mPrevPos.
    ''' </summary>
    Private Sub Panel4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseMove

        Try
            ' Was left mouse button pressed?
            Dim sizeOffset As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                ' Move the Menu by moving it's Location by the X and Y value
                ' changes from the last position.
                Location += sizeOffset
                ' Menu has now been moved to one side, to return the Menu to
                ' where the mouse cursor is pointing, we need to offset it
                ' by an amount equal to the MouseDown point
                mPrevPos = e.Location - sizeOffset
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try


    End Sub


    'Sync Sub routines (Help for sizing)
    Dim alx As Integer
    ''' <summary>
    ''' alx holds the form's left edge and clx holds the cursor's screen X. sync captures both
    ''' together, and Timer2 uses clx minus alx as the width.
    ''' </summary>
    Dim clx As Integer
    ''' <summary>
    ''' Both values are screen coordinates, the Location of this form and Control.MousePosition, so
    ''' their difference is a distance on screen.
    ''' </summary>
    Private Sub sync()
        Try

            alx = Me.Location.X
            clx = Control.MousePosition.X
        Catch

        End Try
    End Sub
    Dim alxH As Integer
    ''' <summary>
    ''' alxH holds the form's top and clxh holds the cursor's screen Y. sync2 captures both, and
    ''' Timer3 uses clxh minus alxH as the height.
    ''' </summary>
    Dim clxh As Integer
    ''' <summary>
    ''' Public, unlike sync, so other code can also capture a new vertical baseline before Timer3
    ''' runs.
    ''' </summary>
    Public Sub sync2()
        Try

            alxH = Me.Location.Y
            clxh = Control.MousePosition.Y
        Catch

        End Try
    End Sub

    Dim down As Boolean = False

End Class

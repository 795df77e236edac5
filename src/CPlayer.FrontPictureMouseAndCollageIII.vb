' Option Compare Text makes any string comparison in this file case-insensitive. These handlers on
' the main player form change interface state. They hide the web and pictures panel, enable or
' clear eight text selectors, and switch a border style. They also show or close the frame sizer
' window, enter and leave the compact collage layout, forward repeat checkboxes to the player
' forms, and let picture boxes be resized or dragged with the mouse. The mouse handlers share the
' form fields _mouseDown and mPrevPos: a press sets the flag while a resize mode is on,
' DjPicbox1's move handler resizes while it is set and drags otherwise, and a release clears it.
' Each non-empty handler puts its steps in a Try whose Catch discards the exception, so a failing
' step silently skips the rest of its block.
Option Compare Text
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Window
Imports System.Runtime.InteropServices
Imports WMPLib
Imports System.Drawing.Drawing2D
Imports AxShockwaveFlashObjects
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The panel is collapsed to zero size as well as hidden, so any code that shows it again must
    ''' also give it a size, or it stays invisible even with Visible set to True.
    ''' </summary>
    Private Sub CloseWebPagTexto1_Click_1(sender As System.Object, e As System.EventArgs) Handles CloseWebPagTexto1.Click

        Try
            WebAndPicturesPanel.Size = New Size(0, 0)
            WebAndPicturesPanel.Visible = False
        Catch ex As Exception


        End Try
    End Sub

#Region "  Activate Player(s) Accesible , No Accesible When Playlist Selector Changed CheckState , Key Navigation"
    ''' <summary>
    ''' When checked, all eight selector boxes are enabled but keep whatever check state they had.
    ''' When unchecked, each box is cleared before it is disabled, so none is left checked and
    ''' locked. Setting CheckState raises each box's own change events when the state actually
    ''' changes, so those handlers run during this loop of assignments.
    ''' </summary>
    Private Sub ActivarTextSelectores1_CheckedChanged_1(sender As System.Object, e As System.EventArgs) Handles ActivarTextSelectores1.CheckedChanged
        Try
            If ActivarTextSelectores1.CheckState = CheckState.Checked Then
                TextSelectBox1.Enabled = True
                TextSelectBox2.Enabled = True
                TextSelectBox3.Enabled = True
                TextSelectBox4.Enabled = True
                TextSelectBox5.Enabled = True
                TextSelectBox6.Enabled = True
                TextSelectBox7.Enabled = True
                TextSelectBox8.Enabled = True
            Else
                TextSelectBox1.CheckState = CheckState.Unchecked
                TextSelectBox2.CheckState = CheckState.Unchecked
                TextSelectBox3.CheckState = CheckState.Unchecked
                TextSelectBox4.CheckState = CheckState.Unchecked
                TextSelectBox5.CheckState = CheckState.Unchecked
                TextSelectBox6.CheckState = CheckState.Unchecked
                TextSelectBox7.CheckState = CheckState.Unchecked
                TextSelectBox8.CheckState = CheckState.Unchecked
                TextSelectBox1.Enabled = False
                TextSelectBox2.Enabled = False
                TextSelectBox3.Enabled = False
                TextSelectBox4.Enabled = False
                TextSelectBox5.Enabled = False
                TextSelectBox6.Enabled = False
                TextSelectBox7.Enabled = False
                TextSelectBox8.Enabled = False

            End If
        Catch ex As Exception

        End Try
    End Sub
#End Region


#Region "+++++++++++++++++++++++++++++ DJ Interface PictureBoxes 1-8 With  Multi View + Active Player Color + Zoom +Resize Synchronized With Floating Panels/Lists ++++++++++++"
    ''' <summary>
    ''' The handler name does not match the control it handles (CollagSndBrdOn). A Sizable border
    ''' lets the user resize the PlayerControl window by its edges. CloseFrmContrl_Click below
    ''' undoes this by setting the border back to None.
    ''' </summary>
    Private Sub LoadFrmContrl_Click(sender As System.Object, e As System.EventArgs) Handles CollagSndBrdOn.Click
        Try
            PlayerControl.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable

        Catch ex As Exception

        End Try
    End Sub
    Private Sub CloseFrmContrl_Click(sender As System.Object, e As System.EventArgs) Handles CollageSndCloser.Click

        Try
            PlayerControl.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Two separate buttons open the same PictureFrameSizer window. Its MainPicRbtn and
    ''' MainPlayListsRbtn radio buttons are read by every picture-box and playlist mouse handler in
    ''' this file to decide whether a press means resize.
    ''' </summary>
    Private Sub LoadFrameTxtCont_Click(sender As System.Object, e As System.EventArgs) Handles LoadFrameTxtCont.Click
        Try
            PictureFrameSizer.Show()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub LoadFrameTxtCont2_Click(sender As System.Object, e As System.EventArgs) Handles LoadFrameTxtCont2.Click
        Try
            PictureFrameSizer.Show()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Both close buttons close the same sizer window. The mouse handlers below still read
    ''' PictureFrameSizer's radio buttons on every event, whether or not the window is open.
    ''' </summary>
    Private Sub CloseFrameTxtCont_Click(sender As System.Object, e As System.EventArgs) Handles CloseFrameTxtCont.Click
        Try
            PictureFrameSizer.Close()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub CloseFrameTxtCont2_Click(sender As System.Object, e As System.EventArgs) Handles CloseFrameTxtCont2.Click
        Try
            PictureFrameSizer.Close()
        Catch ex As Exception

        End Try
    End Sub

#Region "++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++ Collage Mode III Compact Player.vb  +++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++"
    ''' <summary>
    ''' Entering this layout shows ControlReset, checks the two movement checkboxes, makes the
    ''' toolbar icons visible and starts Timer367. CloseCollageIII_Click stops that timer again. The
    ''' icons are only made visible here and are not moved; their positions are set when the layout
    ''' is closed.
    ''' </summary>
    Private Sub CollageIII_Click(sender As System.Object, e As System.EventArgs) Handles CollageIII.Click
        Try
            ControlReset.Show()
            MainContInMovmnt.CheckState = CheckState.Checked
            movingP1.CheckState = CheckState.Checked
            PicContrlsIcon.Visible = True
            ViewAllFrontPictures.Visible = True
            PicWebPanel.Visible = True
            Functions.Visible = True
            tracksInf.Visible = True
            OpenMixingIcon.Visible = True
            SongFunctionAccessMnu.Visible = True
            AccessLocationSrc.Visible = True
            LoadAllWebPages.Visible = True
            ViewPlayNamesPnl.Visible = True
            PlayNamePanelAccess.Visible = True
            MovingIcons.Visible = True
            StopIconMoving.Visible = True
            CloseCollageM.Visible = True
            IconProfSelect.Visible = True
            IconSimpSelect.Visible = True
            cmChangeSz.Visible = True
            cmChangeSz2.Visible = True
            Timer367.Start()
        Catch ex As Exception

        End Try
        ' This line sits outside the Try, so the Menu form is minimized even when a step above
        ' threw and the rest of the setup was skipped.
        My.Forms.Menu.WindowState = FormWindowState.Minimized
    End Sub
#End Region

    ''' <summary>
    ''' Leaving the layout stops Timer372 and unchecks the main movement checkbox. It then puts the
    ''' form back at 874 by 656 pixels at (75, 100), makes the toolbar and view-selector icons
    ''' visible and lines them up in a single row. Timer367, started by CollageIII_Click, is stopped
    ''' only as the last step, so an exception in any earlier step leaves it running.
    ''' </summary>
    Private Sub CloseCollageIII_Click(sender As System.Object, e As System.EventArgs) Handles CloseCollageIII.Click

        Try
            Timer372.Stop()
            MainContInMovmnt.CheckState = CheckState.Unchecked

            ' Size and location are fixed numbers, so the form returns to the same place and size
            ' no matter where it was moved or how it was sized in collage mode.
            Me.Size = New Size(874, 656)
            Me.Location = New Point(75, 100)
            PicContrlsIcon.Visible = True
            ViewAllFrontPictures.Visible = True
            PicWebPanel.Visible = True
            Functions.Visible = True
            tracksInf.Visible = True
            OpenMixingIcon.Visible = True
            SongFunctionAccessMnu.Visible = True
            AccessLocationSrc.Visible = True
            LoadAllWebPages.Visible = True
            ViewPlayNamesPnl.Visible = True
            PlayNamePanelAccess.Visible = True
            MovingIcons.Visible = True
            StopIconMoving.Visible = True
            CloseCollageM.Visible = True
            IconProfSelect.Visible = True
            IconSimpSelect.Visible = True
            cmChangeSz.Visible = True
            cmChangeSz2.Visible = True
            oneplayerview.Visible = True
            twoplayerview.Visible = True
            eightplayerview.Visible = True
            playbview1.Visible = True
            playbview2.Visible = True
            playbview3.Visible = True
            playbview4.Visible = True
            playbview5.Visible = True
            playbview6.Visible = True
            playbview7.Visible = True
            playbview8.Visible = True
            PicturesMainSel.Visible = True
            ConfigMainSel.Visible = True
            PlayersMainSel.Visible = True
            MiscMainSel.Visible = True
            HelpMainSel.Visible = True
            ' Every icon sits on the row y = 4. The first three are 24 pixels apart (x = 4, 28,
            ' 52), and the remaining icons continue rightwards at uneven gaps.
            Me.PicContrlsIcon.Location = New Point(4, 4)
            Me.ViewAllFrontPictures.Location = New Point(28, 4)
            Me.PicWebPanel.Location = New Point(52, 4)
            Me.OpenMixingIcon.Location = New Point(182, 4)
            Me.Functions.Location = New Point(131, 4)
            Me.tracksInf.Location = New Point(158, 4)
            Me.OpenMixingIcon.Location = New Point(182, 4)
            Me.SongFunctionAccessMnu.Location = New Point(208, 4)
            ' The view-selector icons fill the middle of the row. The one-, two- and eight-player
            ' views sit at x = 283, 307 and 331, and playback views 1 to 8 continue from x = 358
            ' to x = 555.
            Me.oneplayerview.Location = New Point(283, 4)
            Me.twoplayerview.Location = New Point(307, 4)
            Me.eightplayerview.Location = New Point(331, 4)
            Me.playbview1.Location = New Point(358, 4)
            Me.playbview2.Location = New Point(386, 4)
            Me.playbview3.Location = New Point(412, 4)
            Me.playbview4.Location = New Point(442, 4)
            Me.playbview5.Location = New Point(469, 4)
            Me.playbview6.Location = New Point(498, 4)
            Me.playbview7.Location = New Point(527, 4)
            Me.playbview8.Location = New Point(555, 4)
            ' The right-hand group runs from x = 632 to x = 843. With the 874-pixel form width set
            ' above, this keeps the close icon inside the restored window.
            Me.AccessLocationSrc.Location = New Point(632, 4)
            Me.LoadAllWebPages.Location = New Point(658, 4)
            Me.MovingIcons.Location = New Point(686, 4)
            Me.StopIconMoving.Location = New Point(712, 4)
            Me.PlayNamePanelAccess.Location = New Point(797, 4)
            Me.ViewPlayNamesPnl.Location = New Point(820, 4)
            Me.CloseCollageM.Location = New Point(843, 4)

            Timer367.Stop()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' This runs on any change, checking or unchecking, and gives the same result both ways:
    ''' Player2 shows its repeat icon and hides its un-repeat icon. Nothing happens unless that
    ''' player form is visible. The handlers for boxes 3 to 8 follow the same pattern for their own
    ''' player forms.
    ''' </summary>
    Private Sub RepeatCB2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RepeatCB2.CheckedChanged
        Try
            If My.Forms.Player2.Visible = True Then
                My.Forms.Player2.MainRepeat.Visible = True
                My.Forms.Player2.MainUnRepeater.Visible = False
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub RepeatCB3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RepeatCB3.CheckedChanged
        Try
            If My.Forms.Player3.Visible = True Then
                My.Forms.Player3.MainRepeat.Visible = True
                My.Forms.Player3.MainUnRepeater.Visible = False
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub RepeatCB4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RepeatCB4.CheckedChanged
        Try
            If My.Forms.Player4.Visible = True Then
                My.Forms.Player4.MainRepeat.Visible = True
                My.Forms.Player4.MainUnRepeater.Visible = False
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub RepeatCB5_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RepeatCB5.CheckedChanged
        Try
            If My.Forms.Player5.Visible = True Then
                My.Forms.Player5.MainRepeat.Visible = True
                My.Forms.Player5.MainUnRepeater.Visible = False
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub RepeatCB6_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RepeatCB6.CheckedChanged
        Try
            If My.Forms.Player6.Visible = True Then
                My.Forms.Player6.MainRepeat.Visible = True
                My.Forms.Player6.MainUnRepeater.Visible = False
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub RepeatCB7_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RepeatCB7.CheckedChanged
        Try
            If My.Forms.Player7.Visible = True Then
                My.Forms.Player7.MainRepeat.Visible = True
                My.Forms.Player7.MainUnRepeater.Visible = False
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Box 8 targets the PlayerOcho form instead of a My.Forms player instance, but it toggles the
    ''' same two controls.
    ''' </summary>
    Private Sub RepeatCB8_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RepeatCB8.CheckedChanged
        Try
            If PlayerOcho.Visible = True Then
                PlayerOcho.MainRepeat.Visible = True
                PlayerOcho.MainUnRepeater.Visible = False
            End If
        Catch ex As Exception

        End Try
    End Sub

#Region "DJ Interface Player 1-8 Zoom "
    ''' <summary>
    ''' Resize mode applies when this box's own checkbox is checked or the sizer window's picture
    ''' radio is selected. VB's Or evaluates both sides, so PictureFrameSizer is read even when the
    ''' checkbox alone decides. In resize mode a held press sets the size; otherwise the cursor
    ''' hints at the edges. Outside resize mode, dragging with the left button moves the box.
    ''' </summary>
    Sub DjPicbox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DjPicbox1.MouseMove
        Try
            If picsizemovPos1.CheckState = CheckState.Checked Or PictureFrameSizer.MainPicRbtn.Checked = True Then
                If _mouseDown Then
                    ' Mouse coordinates are relative to the box, so width and height follow the
                    ' pointer directly. For example, dragging to e.X = 200 and e.Y = 150 makes the
                    ' box 200 by 150. _mouseDown is the shared flag set by any of the MouseDown
                    ' handlers here.
                    DjPicbox1.Width = e.X
                Else
                    ' The right-edge grab zone is 3 pixels wide. With a width of 300, e.X from 297
                    ' onwards shows the vertical split cursor; anywhere else resets the cursor to
                    ' the form's cursor.
                    If e.X >= DjPicbox1.Width - 3 Then _
           DjPicbox1.Cursor = Cursors.VSplit Else DjPicbox1.Cursor = Me.Cursor
                End If
                If _mouseDown Then
                    DjPicbox1.Height = e.Y
                Else
                    ' This check runs after the width check in the same event. Near the bottom
                    ' edge its HSplit is the cursor shown; elsewhere it keeps the width check's.
                    If e.Y >= DjPicbox1.Height - 3 Then _
           DjPicbox1.Cursor = Cursors.HSplit Else If e.X < DjPicbox1.Width - 3 Then DjPicbox1.Cursor = Me.Cursor
                End If

            Else
                ' The offset is the pointer's movement since the stored point. For example, if
                ' mPrevPos is (10, 10) and the pointer is now at (15, 12), the offset is (5, 2)
                ' and the box moves by (5, 2). After the move, e.Location - offset equals (10, 10)
                ' again. mPrevPos therefore stays at the point where the box was grabbed, because
                ' the pointer keeps that position relative to the moved box.
                Dim offset As Size = New Size(
                        e.X - mPrevPos.X,
                        e.Y - mPrevPos.Y)
                ''//If the left button is currently pressed down
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    ''//Then offset the icon by the relative
                    ''//amounts the mouse has moved

                    DjPicbox1.Location += offset

                    ''//Reset the Mouse Down Position
                    mPrevPos = e.Location - offset
                Else
                    ''//Store the previous mouse location
                    mPrevPos = e.Location
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Setting _mouseDown here starts a resize, which DjPicbox1_MouseMove applies while the flag is
    ''' set. The flag is one field shared by all eight boxes and the playlists, so any of their
    ''' handlers can set or clear it.
    ''' </summary>
    Sub DjPicbox1_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles DjPicbox1.MouseDown
        Try
            If picsizemovPos1.CheckState = CheckState.Checked Or PictureFrameSizer.MainPicRbtn.Checked = True Then
                _mouseDown = True
                DjPicbox1.Cursor = Cursors.HSplit
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' The flag is cleared only while a resize mode is still on. If both the checkbox and the radio
    ''' are switched off during a press, _mouseDown stays True until a later release happens with a
    ''' mode on.
    ''' </summary>
    Private Sub DjPicbox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DjPicbox1.MouseUp
        Try
            If picsizemovPos1.CheckState = CheckState.Checked Or PictureFrameSizer.MainPicRbtn.Checked = True Then
                _mouseDown = False
                DjPicbox1.Cursor = Me.Cursor
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Boxes 2 to 8 use the same press handling as box 1, each gated by its own picsizemovPos
    ''' checkbox or by the sizer's picture radio. All of them set the same shared _mouseDown flag.
    ''' </summary>
    Sub DjPicbox2_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles DjPicbox2.MouseDown
        Try
            If picsizemovPos2.CheckState = CheckState.Checked Or PictureFrameSizer.MainPicRbtn.Checked = True Then
                _mouseDown = True
                DjPicbox2.Cursor = Cursors.HSplit
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Like DjPicbox1_MouseUp, the shared flag is cleared and the cursor restored only while this
    ''' box's resize mode is active.
    ''' </summary>
    Private Sub DjPicbox2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DjPicbox2.MouseUp
        Try
            If picsizemovPos2.CheckState = CheckState.Checked Or PictureFrameSizer.MainPicRbtn.Checked = True Then
                _mouseDown = False
                DjPicbox2.Cursor = Me.Cursor
            End If
        Catch ex As Exception

        End Try
    End Sub
    Sub DjPicbox3_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles DjPicbox3.MouseDown
        Try
            If picsizemovPos3.CheckState = CheckState.Checked Or PictureFrameSizer.MainPicRbtn.Checked = True Then
                _mouseDown = True
                DjPicbox3.Cursor = Cursors.HSplit
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Box 3's release follows the same rule, gated by picsizemovPos3 or the sizer's picture radio.
    ''' </summary>
    Private Sub DjPicbox3_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DjPicbox3.MouseUp
        Try
            If picsizemovPos3.CheckState = CheckState.Checked Or PictureFrameSizer.MainPicRbtn.Checked = True Then
                _mouseDown = False
                DjPicbox3.Cursor = Me.Cursor
            End If
        Catch ex As Exception

        End Try
    End Sub
    Sub DjPicbox4_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles DjPicbox4.MouseDown
        Try
            If picsizemovPos4.CheckState = CheckState.Checked Or PictureFrameSizer.MainPicRbtn.Checked = True Then
                _mouseDown = True
                DjPicbox4.Cursor = Cursors.HSplit
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Box 4's release clears the shared flag under picsizemovPos4 or the picture radio.
    ''' </summary>
    Private Sub DjPicbox4_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DjPicbox4.MouseUp
        Try
            If picsizemovPos4.CheckState = CheckState.Checked Or PictureFrameSizer.MainPicRbtn.Checked = True Then
                _mouseDown = False
                DjPicbox4.Cursor = Me.Cursor
            End If
        Catch ex As Exception

        End Try
    End Sub
    Sub DjPicbox5_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles DjPicbox5.MouseDown
        Try
            If picsizemovPos5.CheckState = CheckState.Checked Or PictureFrameSizer.MainPicRbtn.Checked = True Then
                _mouseDown = True
                DjPicbox5.Cursor = Cursors.HSplit
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Box 5's release clears the shared flag under picsizemovPos5 or the picture radio.
    ''' </summary>
    Private Sub DjPicbox5_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DjPicbox5.MouseUp
        Try
            If picsizemovPos5.CheckState = CheckState.Checked Or PictureFrameSizer.MainPicRbtn.Checked = True Then
                _mouseDown = False
                DjPicbox5.Cursor = Me.Cursor
            End If
        Catch ex As Exception

        End Try
    End Sub
    Sub DjPicbox6_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles DjPicbox6.MouseDown
        Try
            If picsizemovPos6.CheckState = CheckState.Checked Or PictureFrameSizer.MainPicRbtn.Checked = True Then
                _mouseDown = True
                DjPicbox6.Cursor = Cursors.HSplit
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Box 6's release clears the shared flag under picsizemovPos6 or the picture radio.
    ''' </summary>
    Private Sub DjPicbox6_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DjPicbox6.MouseUp
        Try
            If picsizemovPos6.CheckState = CheckState.Checked Or PictureFrameSizer.MainPicRbtn.Checked = True Then
                _mouseDown = False
                DjPicbox6.Cursor = Me.Cursor
            End If
        Catch ex As Exception

        End Try
    End Sub
    Sub DjPicbox7_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles DjPicbox7.MouseDown
        Try
            If picsizemovPos7.CheckState = CheckState.Checked Or PictureFrameSizer.MainPicRbtn.Checked = True Then
                _mouseDown = True
                DjPicbox7.Cursor = Cursors.HSplit
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Box 7's release clears the shared flag under picsizemovPos7 or the picture radio.
    ''' </summary>
    Private Sub DjPicbox7_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DjPicbox7.MouseUp
        Try
            If picsizemovPos7.CheckState = CheckState.Checked Or PictureFrameSizer.MainPicRbtn.Checked = True Then
                _mouseDown = False
                DjPicbox7.Cursor = Me.Cursor
            End If
        Catch ex As Exception

        End Try
    End Sub
    Sub DjPicbox8_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles DjPicbox8.MouseDown
        Try
            If picsizemovPos8.CheckState = CheckState.Checked Or PictureFrameSizer.MainPicRbtn.Checked = True Then
                _mouseDown = True
                DjPicbox8.Cursor = Cursors.HSplit
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Box 8's release clears the shared flag under picsizemovPos8 or the picture radio.
    ''' </summary>
    Private Sub DjPicbox8_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DjPicbox8.MouseUp
        Try
            If picsizemovPos8.CheckState = CheckState.Checked Or PictureFrameSizer.MainPicRbtn.Checked = True Then
                _mouseDown = False
                DjPicbox8.Cursor = Me.Cursor
            End If
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "DJ Interface Player 1-8 Playlist Gather Resize With PictureBox "
    ''' <summary>
    ''' This handler has an empty body, so a release over the first playlist neither clears the
    ''' shared flag nor resets its cursor.
    ''' </summary>
    Private Sub ChordsDJList1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChordsDJList1.MouseUp
    End Sub
    ''' <summary>
    ''' Playlists 2 to 8 are gated only by the sizer's playlist radio, with no per-list checkbox. A
    ''' release clears the shared _mouseDown flag, which also ends any picture-box resize that is
    ''' still pending.
    ''' </summary>
    Private Sub ChordsDJList2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChordsDJList2.MouseUp
        Try
            If PictureFrameSizer.MainPlayListsRbtn.Checked = True Then
                _mouseDown = False
                ChordsDJList2.Cursor = Me.Cursor
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub ChordsDJList3_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChordsDJList3.MouseUp
        Try
            If PictureFrameSizer.MainPlayListsRbtn.Checked = True Then
                _mouseDown = False
                ChordsDJList3.Cursor = Me.Cursor
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub ChordsDJList4_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChordsDJList4.MouseUp
        Try
            If PictureFrameSizer.MainPlayListsRbtn.Checked = True Then
                _mouseDown = False
                ChordsDJList4.Cursor = Me.Cursor
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub ChordsDJList5_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChordsDJList5.MouseUp
        Try
            If PictureFrameSizer.MainPlayListsRbtn.Checked = True Then
                _mouseDown = False
                ChordsDJList5.Cursor = Me.Cursor
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub ChordsDJList6_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChordsDJList6.MouseUp
        Try
            If PictureFrameSizer.MainPlayListsRbtn.Checked = True Then
                _mouseDown = False
                ChordsDJList6.Cursor = Me.Cursor
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub ChordsDJList7_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChordsDJList7.MouseUp
        Try
            If PictureFrameSizer.MainPlayListsRbtn.Checked = True Then
                _mouseDown = False
                ChordsDJList7.Cursor = Me.Cursor
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub ChordsDJList8_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChordsDJList8.MouseUp
        Try
            If PictureFrameSizer.MainPlayListsRbtn.Checked = True Then
                _mouseDown = False
                ChordsDJList8.Cursor = Me.Cursor
            End If
        Catch ex As Exception

        End Try
    End Sub
#End Region


#End Region




End Class

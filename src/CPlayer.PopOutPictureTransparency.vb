' Reacts to CPlayer's controls by reshaping its pop-out picture windows and nearby panels: it
' toggles their borders, makes their backgrounds see-through with a color from ColorDialog1, drags
' three panels with the mouse, ramps SoundMediaTrackBar1 up or down, copies reminder and scrolling
' text to the MessageBoard and Screener forms, grabs the primary screen into backselec1 once, and
' clears the saved main picture. Every handler with a body sits in one Try with an empty Catch, so
' the first failing statement silently skips the rest of it. The drag handlers share mPrevPos, and
' the two play-mode checkboxes uncheck each other.
Option Compare Text

Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports Microsoft.VisualBasic.FileIO
Imports System.Runtime.InteropServices
Imports WMPLib
Imports System.Math
Imports AxShockwaveFlashObjects
Imports System.Media
Imports System.Drawing.Drawing2D

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gives the sixteen pop-out forms a sizable border, so each can be resized and shows a title
    ''' bar. pictureVideosframesOff_Click undoes this for the same set in the same order. All
    ''' sixteen assignments share one Try, so a form that throws leaves every form after it in the
    ''' list unchanged.
    ''' </summary>
    Private Sub pictureVideosframesOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pictureVideosframesOn.Click
        Try
            CreatePic16.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            CreatePic15.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            CreatePic14.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            CreatePic13.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            CreatePic12.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            CreatePic11.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            PLAYLISTCOLOR.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            CreatePic9.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            CreatePic8.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            CreatePic7.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            CreatePic6.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            CreatePic5.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            CreatePic4.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            CreatePic3.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            CreatePic2.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            CreatePic1.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Removes the border and title bar from the same sixteen forms. As in the On handler, one
    ''' failing form stops the assignments that follow it.
    ''' </summary>
    Private Sub pictureVideosframesOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pictureVideosframesOff.Click
        Try
            CreatePic16.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            CreatePic15.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            CreatePic14.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            CreatePic13.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            CreatePic12.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            CreatePic11.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            PLAYLISTCOLOR.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            CreatePic9.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            CreatePic8.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            CreatePic7.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            CreatePic6.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            CreatePic5.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            CreatePic4.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            CreatePic3.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            CreatePic2.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            CreatePic1.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Checking this box clears PlayInRndmMode. That change raises PlayInRndmMode's own
    ''' CheckedChanged, which acts only on Checked, so the two handlers do not bounce back and
    ''' forth.
    ''' </summary>
    Private Sub CreateAutoDJ_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateAutoDJ.CheckedChanged
        Try
            If CreateAutoDJ.CheckState = CheckState.Checked Then
                PlayInRndmMode.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Lowers SoundMediaTrackBar1 one step per tick until the timer stops itself. Timer384 and
    ''' Timer385 are the matching upward ramps.
    ''' </summary>
    Private Sub Timer383_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer383.Tick
        Try
            Timer383.Interval = 1
            ' Interval doubles as the step size: each tick lowers the volume by Interval, here 1,
            ' so changing the tick rate changes the step too. The value is held at the trackbar's
            ' Minimum, and the ramp stops there or at 0.
            SoundMediaTrackBar1.Value = Math.Max(SoundMediaTrackBar1.Minimum, SoundMediaTrackBar1.Value - Timer383.Interval)
            ' Example: with Minimum 0 and Value 3, the timer stops after three ticks at 0. With
            ' Minimum -10 and Value 3, the value goes 2, 1, 0, and the test against 0 still stops
            ' it there.
            If SoundMediaTrackBar1.Value <= Math.Max(0, SoundMediaTrackBar1.Minimum) Then
                Timer383.Stop()
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Raises SoundMediaTrackBar1 by one step per tick and stops at 100. The value is not clamped,
    ''' so this relies on the trackbar's Maximum being at least 100, because the stop test is on 100
    ''' and not on Maximum.
    ''' </summary>
    Private Sub Timer384_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer384.Tick
        Try
            Timer384.Interval = 1
            ' Example: from 97 it takes three ticks (98, 99, 100), and the third tick stops the
            ' timer.
            SoundMediaTrackBar1.Value = SoundMediaTrackBar1.Value + Timer384.Interval
            If SoundMediaTrackBar1.Value >= 100 Then
                Timer384.Stop()
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same upward ramp as Timer384_Tick, stopping at 100 and relying on Maximum in the same way.
    ''' </summary>
    Private Sub Timer385_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer385.Tick
        Try
            Timer385.Interval = 1
            ' The step is read from Timer384.Interval, not from this timer's own interval.
            ' Timer384's interval therefore sets this ramp's step too, and Timer384_Tick sets it
            ' to 1.
            SoundMediaTrackBar1.Value = SoundMediaTrackBar1.Value + Timer384.Interval
            If SoundMediaTrackBar1.Value >= 100 Then
                Timer385.Stop()
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' While enabled, copies InstantMessaging's RemindMeTBox into MessageBoard's on every tick.
    ''' Refresh repaints MessageBoard at once instead of waiting for the next paint.
    ''' </summary>
    Private Sub Timer386_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer386.Tick
        Try
            MessageBoard.RemindMeTBox.Text = InstantMessaging.RemindMeTBox.Text
            MessageBoard.Refresh()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Copies this form's own RemindMeTBox into the same MessageBoard box that Timer386 writes. If
    ''' both timers run, whichever ticks last decides the text shown.
    ''' </summary>
    Private Sub Timer387_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer387.Tick
        Try
            MessageBoard.RemindMeTBox.Text = RemindMeTBox.Text
            MessageBoard.Refresh()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Checking starts the moving external text on Screener. Unchecking hides that label and stops
    ''' Timer301 but leaves the Screener form open.
    ''' </summary>
    Private Sub MovingExtrnalTxtChk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MovingExtrnalTxtChk.CheckedChanged
        Try
            If MovingExtrnalTxtChk.CheckState = CheckState.Checked Then
                ' An empty timing box gets "10" before Timer301 starts. Any non-empty value,
                ' numeric or not, is kept as typed.
                If ExtTextTiming.Text = "" Then
                    ExtTextTiming.Text = "10"
                End If
                If Screener.Visible = False Then
                    Screener.Show()
                End If
                ' The text is copied once, when the box is checked. This handler does not pick up
                ' later edits to ExternalTextPopOut.
                Screener.scrnMovText.Text = ExternalTextPopOut.Text
                Screener.scrnMovText.Visible = True
                Timer301.Start()
            Else
                Screener.scrnMovText.Visible = False
                Timer301.Stop()
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Applies one chosen color to CreatePic9, PLAYLISTCOLOR and CreatePic11 to CreatePic16, so the
    ''' whole background of each of those eight forms turns see-through. CreatePic1 to CreatePic8
    ''' each have their own checkbox below.
    ''' </summary>
    Private Sub VideoPOutsTransp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VideoPOutsTransp.CheckedChanged
        Try
            If VideoPOutsTransp.CheckState = CheckState.Checked Then
                ' The dialog opens every time the box is checked. On Cancel, Reset returns
                ' ColorDialog1 to its default color, so that default, not the last pick, is
                ' applied to all eight forms.
                If ColorDialog1.ShowDialog = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                End If
                ' The key and BackColor must match. Only pixels painted in exactly the key color
                ' are cut out, so painting the background in that color makes it vanish, while
                ' controls drawn in other colors stay visible.
                CreatePic9.AllowTransparency = True
                CreatePic9.TransparencyKey = ColorDialog1.Color
                CreatePic9.BackColor = ColorDialog1.Color
                PLAYLISTCOLOR.AllowTransparency = True
                PLAYLISTCOLOR.TransparencyKey = ColorDialog1.Color
                PLAYLISTCOLOR.BackColor = ColorDialog1.Color
                CreatePic11.AllowTransparency = True
                CreatePic11.TransparencyKey = ColorDialog1.Color
                CreatePic11.BackColor = ColorDialog1.Color
                CreatePic12.AllowTransparency = True
                CreatePic12.TransparencyKey = ColorDialog1.Color
                CreatePic12.BackColor = ColorDialog1.Color
                CreatePic13.AllowTransparency = True
                CreatePic13.TransparencyKey = ColorDialog1.Color
                CreatePic13.BackColor = ColorDialog1.Color
                CreatePic14.AllowTransparency = True
                CreatePic14.TransparencyKey = ColorDialog1.Color
                CreatePic14.BackColor = ColorDialog1.Color
                CreatePic15.AllowTransparency = True
                CreatePic15.TransparencyKey = ColorDialog1.Color
                CreatePic15.BackColor = ColorDialog1.Color
                CreatePic16.AllowTransparency = True
                CreatePic16.TransparencyKey = ColorDialog1.Color
                CreatePic16.BackColor = ColorDialog1.Color
            Else
                ' Unchecking turns transparency off and paints the backgrounds black.
                ' TransparencyKey keeps the chosen color until the next check overwrites it.
                CreatePic9.AllowTransparency = False
                CreatePic9.BackColor = Color.Black
                PLAYLISTCOLOR.AllowTransparency = False
                PLAYLISTCOLOR.BackColor = Color.Black
                CreatePic11.AllowTransparency = False
                CreatePic11.BackColor = Color.Black
                CreatePic12.AllowTransparency = False
                CreatePic12.BackColor = Color.Black
                CreatePic13.AllowTransparency = False
                CreatePic13.BackColor = Color.Black
                CreatePic14.AllowTransparency = False
                CreatePic14.BackColor = Color.Black
                CreatePic15.AllowTransparency = False
                CreatePic15.BackColor = Color.Black
                CreatePic16.AllowTransparency = False
                CreatePic16.BackColor = Color.Black
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Per-form version for CreatePic1: checking makes the ColorDialog1 color both the key and the
    ''' background, and unchecking turns transparency off with a black background. CreatPicTrans2 to
    ''' CreatPicTrans8 repeat this for CreatePic2 to CreatePic8.
    ''' </summary>
    Private Sub CreatPicTrans1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreatPicTrans1.CheckedChanged
        Try
            If CreatPicTrans1.CheckState = CheckState.Checked Then
                CreatePic1.AllowTransparency = True
                If ColorDialog1.ShowDialog = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic1.BackColor = ColorDialog1.Color
                End If
                ' These two assignments run after either branch. A Cancel therefore applies the
                ' default color of the just-reset dialog, and an OK applies the picked color.
                CreatePic1.TransparencyKey = ColorDialog1.Color
                CreatePic1.BackColor = ColorDialog1.Color

            Else
                CreatePic1.AllowTransparency = False
                CreatePic1.BackColor = Color.Black
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same steps for CreatePic2, including the key being set on both Cancel and OK.
    ''' </summary>
    Private Sub CreatPicTrans2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreatPicTrans2.CheckedChanged
        Try
            If CreatPicTrans2.CheckState = CheckState.Checked Then
                CreatePic2.AllowTransparency = True
                If ColorDialog1.ShowDialog = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic2.BackColor = ColorDialog1.Color
                End If
                CreatePic2.TransparencyKey = ColorDialog1.Color
                CreatePic2.BackColor = ColorDialog1.Color

            Else
                CreatePic2.AllowTransparency = False
                CreatePic2.BackColor = Color.Black
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same steps for CreatePic3: key and background from ColorDialog1 when checked, black and
    ''' opaque when unchecked.
    ''' </summary>
    Private Sub CreatPicTrans3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreatPicTrans3.CheckedChanged
        Try
            If CreatPicTrans3.CheckState = CheckState.Checked Then
                CreatePic3.AllowTransparency = True
                If ColorDialog1.ShowDialog = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic3.BackColor = ColorDialog1.Color
                End If
                CreatePic3.TransparencyKey = ColorDialog1.Color
                CreatePic3.BackColor = ColorDialog1.Color

            Else
                CreatePic3.AllowTransparency = False
                CreatePic3.BackColor = Color.Black
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' CreatPicTrans4 applies the same pattern to CreatePic4.
    ''' </summary>
    Private Sub CreatPicTrans4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreatPicTrans4.CheckedChanged
        Try
            If CreatPicTrans4.CheckState = CheckState.Checked Then
                CreatePic4.AllowTransparency = True
                If ColorDialog1.ShowDialog = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic4.BackColor = ColorDialog1.Color
                End If
                CreatePic4.TransparencyKey = ColorDialog1.Color
                CreatePic4.BackColor = ColorDialog1.Color

            Else
                CreatePic4.AllowTransparency = False
                CreatePic4.BackColor = Color.Black
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' CreatPicTrans5 applies the same pattern to CreatePic5.
    ''' </summary>
    Private Sub CreatPicTrans5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreatPicTrans5.CheckedChanged
        Try
            If CreatPicTrans5.CheckState = CheckState.Checked Then
                CreatePic5.AllowTransparency = True
                If ColorDialog1.ShowDialog = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic5.BackColor = ColorDialog1.Color
                End If
                CreatePic5.TransparencyKey = ColorDialog1.Color
                CreatePic5.BackColor = ColorDialog1.Color

            Else
                CreatePic5.AllowTransparency = False
                CreatePic5.BackColor = Color.Black
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' CreatPicTrans6 applies the same pattern to CreatePic6.
    ''' </summary>
    Private Sub CreatPicTrans6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreatPicTrans6.CheckedChanged
        Try
            If CreatPicTrans6.CheckState = CheckState.Checked Then
                CreatePic6.AllowTransparency = True
                If ColorDialog1.ShowDialog = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic6.BackColor = ColorDialog1.Color
                End If
                CreatePic6.TransparencyKey = ColorDialog1.Color
                CreatePic6.BackColor = ColorDialog1.Color

            Else
                CreatePic6.AllowTransparency = False
                CreatePic6.BackColor = Color.Black
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' CreatPicTrans7 applies the same pattern to CreatePic7.
    ''' </summary>
    Private Sub CreatPicTrans7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreatPicTrans7.CheckedChanged
        Try
            If CreatPicTrans7.CheckState = CheckState.Checked Then
                CreatePic7.AllowTransparency = True
                If ColorDialog1.ShowDialog = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic7.BackColor = ColorDialog1.Color
                End If
                CreatePic7.TransparencyKey = ColorDialog1.Color
                CreatePic7.BackColor = ColorDialog1.Color

            Else
                CreatePic7.AllowTransparency = False
                CreatePic7.BackColor = Color.Black
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' CreatPicTrans8 applies the same pattern to CreatePic8, the last of the forms handled one at
    ''' a time.
    ''' </summary>
    Private Sub CreatPicTrans8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreatPicTrans8.CheckedChanged
        Try
            If CreatPicTrans8.CheckState = CheckState.Checked Then
                CreatePic8.AllowTransparency = True
                If ColorDialog1.ShowDialog = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                Else
                    CreatePic8.BackColor = ColorDialog1.Color
                End If
                CreatePic8.TransparencyKey = ColorDialog1.Color
                CreatePic8.BackColor = ColorDialog1.Color

            Else
                CreatePic8.AllowTransparency = False
                CreatePic8.BackColor = Color.Black
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Drags DesignSoundPanel while the left button is held over MuteGroupBox. mPrevPos is shared
    ''' by every drag handler here and is in the sender's own coordinates.
    ''' </summary>
    Private Sub MuteGroupBox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MuteGroupBox.MouseMove
        Try
            ' delta is the pointer's move from the reference point. Example: grabbing at (10,10)
            ' and moving to (15,12) gives (5,2), and the panel shifts by (5,2).
            Dim delta As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                DesignSoundPanel.Location += delta
                ' e.Location - delta equals the old mPrevPos, so the reference stays at the grab
                ' point for the whole drag. Each move is measured from that point, not from the
                ' previous event.
                mPrevPos = e.Location - delta
            Else
                ' With no left button, mPrevPos follows the pointer, so the first move after
                ' pressing is measured from the last hovered position.
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same drag as MuteGroupBox_MouseMove: PlayAllGroupBox also moves DesignSoundPanel.
    ''' </summary>
    Private Sub PlayAllGroupBox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PlayAllGroupBox.MouseMove
        Try
            Dim delta As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                DesignSoundPanel.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' PlayOptGroupBox is a third handle for DesignSoundPanel and uses the same shared mPrevPos.
    ''' </summary>
    Private Sub PlayOptGroupBox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PlayOptGroupBox.MouseMove
        Try
            Dim delta As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                DesignSoundPanel.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' SearchPGroupbox drags LocationFuntionsPanel instead, with the same reference-point logic.
    ''' </summary>
    Private Sub SearchPGroupbox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SearchPGroupbox.MouseMove
        Try
            Dim delta As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                LocationFuntionsPanel.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' MfuncXLb also moves LocationFuntionsPanel. mPrevPos is shared and each sender reports its
    ''' own coordinates, so hovering over a handle resets the reference before a drag starts there.
    ''' </summary>
    Private Sub MfuncXLb_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MfuncXLb.MouseMove
        Try
            Dim delta As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                LocationFuntionsPanel.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' MfuncYlb is the third handle for LocationFuntionsPanel.
    ''' </summary>
    Private Sub MfuncYlb_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MfuncYlb.MouseMove
        Try
            Dim delta As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                LocationFuntionsPanel.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' On press, sets _mouseDown and shows the split cursor. With MainControlRbtn on
    ''' PictureFrameSizer checked, the cursor changes on this form; with MainPlayersViewRbtn
    ''' checked, it changes on the cmplayer control whose number, 1 to 8, is typed in PicOption2.
    ''' </summary>
    Private Sub MainPictureChordM_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MainPictureChordM.MouseDown
        Try
            ' This branch runs before the number check below, so its cursor change stands even if
            ' that check exits the handler.
            If PictureFrameSizer.MainControlRbtn.Checked = True Then
                _mouseDown = True
                Cursor = Cursors.HSplit
            End If
            If PictureFrameSizer.MainPlayersViewRbtn.Checked = True Then
                ' PicOption2.Text is converted to a number for these comparisons. Empty or
                ' non-numeric text gets the message and ends the handler with nothing set. Only 1
                ' to 8 pass, and a value such as 2.5
                ' passes this check but matches no screen below.
                If Not IsNumeric(PictureFrameSizer.PicOption2.Text) OrElse (PictureFrameSizer.PicOption2.Text < 1 Or PictureFrameSizer.PicOption2.Text >= 9) Then MsgBox("Enter the Players Video Screen from: 1 - 8." & Chr(13) & "Entre el Número del Visualizador del Reproductor desde el: 1 - 8.", MsgBoxStyle.Information, "Pelnelia") : Exit Sub
                ' Each of the eight tests converts the text to a number again, and at most one
                ' matches. For example, "3" sets _mouseDown and changes only cmplayer3's cursor.
                If PictureFrameSizer.PicOption2.Text = 1 And PictureFrameSizer.MainPlayersViewRbtn.Checked = True Then
                    _mouseDown = True
                    cmplayer1.Cursor = Cursors.HSplit
                End If
                If PictureFrameSizer.PicOption2.Text = 2 And PictureFrameSizer.MainPlayersViewRbtn.Checked = True Then
                    _mouseDown = True
                    cmplayer2.Cursor = Cursors.HSplit
                End If
                If PictureFrameSizer.PicOption2.Text = 3 And PictureFrameSizer.MainPlayersViewRbtn.Checked = True Then
                    _mouseDown = True
                    cmplayer3.Cursor = Cursors.HSplit
                End If
                If PictureFrameSizer.PicOption2.Text = 4 And PictureFrameSizer.MainPlayersViewRbtn.Checked = True Then
                    _mouseDown = True
                    cmplayer4.Cursor = Cursors.HSplit
                End If
                If PictureFrameSizer.PicOption2.Text = 5 And PictureFrameSizer.MainPlayersViewRbtn.Checked = True Then
                    _mouseDown = True
                    cmplayer5.Cursor = Cursors.HSplit
                End If
                If PictureFrameSizer.PicOption2.Text = 6 And PictureFrameSizer.MainPlayersViewRbtn.Checked = True Then
                    _mouseDown = True
                    cmplayer6.Cursor = Cursors.HSplit
                End If
                If PictureFrameSizer.PicOption2.Text = 7 And PictureFrameSizer.MainPlayersViewRbtn.Checked = True Then
                    _mouseDown = True
                    cmplayer7.Cursor = Cursors.HSplit
                End If
                If PictureFrameSizer.PicOption2.Text = 8 And PictureFrameSizer.MainPlayersViewRbtn.Checked = True Then
                    _mouseDown = True
                    cmplayer8.Cursor = Cursors.HSplit
                End If
            End If
        Catch
        End Try
    End Sub
    Private Sub MainPictureChordM_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MainPictureChordM.MouseUp

    End Sub
    ''' <summary>
    ''' Captures the primary screen into backselec1 once. The bitmap matches that screen's bounds at
    ''' 4 bytes per pixel, so a 1920 by 1080 screen takes 8,294,400 bytes; other monitors are not
    ''' included.
    ''' </summary>
    Private Sub Timer388_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer388.Tick
        Try
            Dim rect As Rectangle = Screen.PrimaryScreen.Bounds
            Dim g As Graphics
            Dim target As Bitmap = New Bitmap(rect.Width, rect.Height, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
            g = Graphics.FromImage(target)
            ' Copying from rect.X and rect.Y to 0,0 puts the screen's top-left corner at the
            ' bitmap's origin.
            g.CopyFromScreen(rect.X, rect.Y, 0, 0, rect.Size, _
                Drawing.CopyPixelOperation.SourceCopy)
            ' The Graphics is released before the bitmap goes to the PictureBox, so nothing draws
            ' into the bitmap once it is shown.
            g.Dispose()
            ' The old image is disposed only after the new one is assigned. backselec1 never holds
            ' a disposed image, and repeated captures do not pile up bitmaps.
            Dim oldImage As Image = backselec1.Image
            backselec1.Image = target
            If oldImage IsNot Nothing Then oldImage.Dispose()
            ' Disabling comes last, so a capture that throws leaves the timer enabled and the next
            ' tick tries again.
            Timer388.Enabled = False
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Clears the saved main picture and selection link, both in memory and in My.Settings, empties
    ''' their text boxes and checks HidePlist.
    ''' </summary>
    Private Sub ResetSavedPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetSavedPic.Click
        Try
            My.Settings.chordsmnPIC = Nothing
            MainPictureChordM.Image = Nothing
            MainPictureChordM.ImageLocation = Nothing
            My.Settings.SelectionSLink = Nothing
            MainPicTextBox.Text = ""
            SelectionLink.Text = ""
            ' If HidePlist was unchecked, this raises its CheckedChanged, which runs before the
            ' settings are saved.
            HidePlist.CheckState = CheckState.Checked
            ' Save comes last, so all the cleared values are written together. If an earlier step
            ' throws, the empty Catch skips Save and the changes stay unsaved.
            My.Settings.Save()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Handles PlayInRndmMode, whatever its name says: checking it clears CreateAutoDJ. This
    ''' mirrors CreateAutoDJ_CheckedChanged, so a check on either box leaves at most one of the two
    ''' checked.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayInRndmMode.CheckedChanged
        Try
            If PlayInRndmMode.CheckState = CheckState.Checked Then
                CreateAutoDJ.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Dragging on TabPage27 moves WebAndPicturesPanel, using the same shared mPrevPos and
    ''' reference-point logic as the group box handlers.
    ''' </summary>
    Private Sub TabPage27_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabPage27.MouseMove
        Try
            Dim delta As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                WebAndPicturesPanel.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch

        End Try
    End Sub

End Class

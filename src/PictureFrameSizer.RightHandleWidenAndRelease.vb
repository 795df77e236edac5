' Grows the width of one chosen target a few pixels at a time, and stops that growth when the
' mouse is released over a handle. The option radio buttons pick the kind of target, and the text
' boxes PicOption or PicOption2 pick its index. On every Timer1 tick both are read again and 5
' pixels are added to the matching target, so changing the index mid-run redirects the next tick.
' Releasing the mouse over FrameWidthRChange runs the same option and range checks and stops
' Timer1 for the checked option. Dragging that same handle with the left button instead moves
' CPlayer.cmplayer1, tracking the pointer through the form-level field mPrevPos.
Imports WMPLib
Imports AxWMPLib
Imports ShockwaveFlashObjects
Imports System.Drawing.Image
Imports System.Drawing
Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any exception raised while changing the window state is swallowed by the empty Catch, so a
    ''' failed minimize leaves the form as it was with no message.
    ''' </summary>
    Private Sub MinimzwWidg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinimzwWidg.Click
        Try
            Me.WindowState = FormWindowState.Minimized
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Widens every checked target by 5 pixels per tick. For example, 20 ticks make a target 100
    ''' pixels wider. Nothing here shrinks a target or caps its width. The option checks are
    ''' separate Ifs rather than ElseIf, so every checked option acts in the same tick. An index
    ''' out of range stops the timer before its message, so the message shows once.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' This option widens CPlayer itself rather than one of its members, and needs no
            ' index, so neither text box is read for it.
            If Me.MainControlRbtn.Checked = True Then
                CPlayer.Width = CPlayer.Width + 5
            End If
            ' Like the option above, this one ignores both index boxes and grows the Shockwave
            ' Flash control held by Screener.
            If Me.FlashPicRbtn.Checked = True Then
                Screener.AxShockwaveFlash1.Width = Screener.AxShockwaveFlash1.Width + 5
            End If
            ' PicOption.Text is a string compared with numbers, so VB converts it to a number at
            ' each comparison. Text such as "3" works, but empty or non-numeric text throws on the
            ' first comparison. The Catch at the end then abandons the rest of this tick, skipping
            ' the later option blocks, and leaves the timer running.
            If Me.MainPlayListsRbtn.Checked = True Then
                ' Text "0" or "-2" takes the first branch, "9" or "12" takes the second, and only
                ' "1" through "8" reach the Else. Both rejecting branches show the same message.
                If Me.PicOption.Text < 1 Then
                    Timer1.Stop()
                    MsgBox("Enter Playlist from: 1 - 8" & vbCr & _
                      "Entre el número del Listado desde el: 1 - 8", MsgBoxStyle.Information)
                ElseIf Me.PicOption.Text >= 9 Then
                    Timer1.Stop()
                    MsgBox("Enter Playlist from: 1 - 8" & vbCr & _
                      "Entre el número del Listado desde el: 1 - 8", MsgBoxStyle.Information)
                Else
                    ' The index tests are separate Ifs, but Text holds one value, so at most one
                    ' matches: "3" widens ChordsDJList3 alone. A fractional entry such as "2.5"
                    ' passes the range check yet matches none, so nothing widens that tick.
                    If Me.PicOption.Text = 1 Then
                        ' ListBox is a reference type, so the local name points at the same
                        ' control, and the width change lands on CPlayer.ChordsDJList1 itself.
                        Dim CDList1 As ListBox = CPlayer.ChordsDJList1
                        CDList1.Width = CDList1.Width + 5
                    End If
                    If Me.PicOption.Text = 2 Then
                        Dim CDList2 As ListBox = CPlayer.ChordsDJList2
                        CDList2.Width = CDList2.Width + 5
                    End If
                    If Me.PicOption.Text = 3 Then
                        Dim CDList3 As ListBox = CPlayer.ChordsDJList3
                        CDList3.Width = CDList3.Width + 5
                    End If
                    If Me.PicOption.Text = 4 Then
                        Dim CDList4 As ListBox = CPlayer.ChordsDJList4
                        CDList4.Width = CDList4.Width + 5
                    End If
                    If Me.PicOption.Text = 5 Then
                        Dim CDList5 As ListBox = CPlayer.ChordsDJList5
                        CDList5.Width = CDList5.Width + 5
                    End If
                    If Me.PicOption.Text = 6 Then
                        Dim CDList6 As ListBox = CPlayer.ChordsDJList6
                        CDList6.Width = CDList6.Width + 5
                    End If
                    If Me.PicOption.Text = 7 Then
                        Dim CDList7 As ListBox = CPlayer.ChordsDJList7
                        CDList7.Width = CDList7.Width + 5
                    End If
                    If Me.PicOption.Text = 8 Then
                        Dim CDList8 As ListBox = CPlayer.ChordsDJList8
                        CDList8.Width = CDList8.Width + 5
                    End If
                End If
            End If

            ' The players view option reads its index from PicOption2, not PicOption, so in the
            ' same tick it can point at a different number than the other indexed options.
            If Me.MainPlayersViewRbtn.Checked = True Then
                If Me.PicOption2.Text < 1 Then
                    Timer1.Stop()
                    MsgBox("Enter Playlist from: 1 - 8" & vbCr & _
                      "Entre el número del Visualizador del Reproductor desde el: 1 - 8", MsgBoxStyle.Information)
                ElseIf Me.PicOption2.Text >= 9 Then
                    Timer1.Stop()
                    MsgBox("Enter Playlist from: 1 - 8" & vbCr & _
                      "Entre el número del Visualizador del Reproductor desde el: 1 - 8", MsgBoxStyle.Information)
                Else
                    ' Index n picks CPlayer.cmplayer n. For example, "4" adds 5 pixels to
                    ' cmplayer4 on each tick, so after 10 ticks it is 50 pixels wider than when
                    ' the timer started.
                    If Me.PicOption2.Text = 1 Then
                        ' The local AxWindowsMediaPlayer variable refers to the same player
                        ' control, so setting its Width resizes the player on CPlayer.
                        Dim cmp1 As AxWMPLib.AxWindowsMediaPlayer = CPlayer.cmplayer1
                        cmp1.Width = cmp1.Width + 5
                    End If
                    If Me.PicOption2.Text = 2 Then
                        Dim cmp2 As AxWMPLib.AxWindowsMediaPlayer = CPlayer.cmplayer2
                        cmp2.Width = cmp2.Width + 5
                    End If
                    If Me.PicOption2.Text = 3 Then
                        Dim cmp3 As AxWMPLib.AxWindowsMediaPlayer = CPlayer.cmplayer3
                        cmp3.Width = cmp3.Width + 5
                    End If
                    If Me.PicOption2.Text = 4 Then
                        Dim cmp4 As AxWMPLib.AxWindowsMediaPlayer = CPlayer.cmplayer4
                        cmp4.Width = cmp4.Width + 5
                    End If
                    If Me.PicOption2.Text = 5 Then
                        Dim cmp5 As AxWMPLib.AxWindowsMediaPlayer = CPlayer.cmplayer5
                        cmp5.Width = cmp5.Width + 5
                    End If
                    If Me.PicOption2.Text = 6 Then
                        Dim cmp6 As AxWMPLib.AxWindowsMediaPlayer = CPlayer.cmplayer6
                        cmp6.Width = cmp6.Width + 5
                    End If
                    If Me.PicOption2.Text = 7 Then
                        Dim cmp7 As AxWMPLib.AxWindowsMediaPlayer = CPlayer.cmplayer7
                        cmp7.Width = cmp7.Width + 5
                    End If
                    If Me.PicOption2.Text = 8 Then
                        Dim cmp8 As AxWMPLib.AxWindowsMediaPlayer = CPlayer.cmplayer8
                        cmp8.Width = cmp8.Width + 5
                    End If
                End If
            End If
            ' This option and ExtPicRbtn both read PicOption with the range 1 - 8. This one picks
            ' CPlayer's DjPicbox controls, while ExtPicRbtn picks Screener's Pic controls.
            If Me.MainPicRbtn.Checked = True Then
                If Me.PicOption.Text < 1 Then
                    Timer1.Stop()
                    MsgBox("Enter Picture Frame from: 1 - 8" & vbCr & _
                    "Entre el Cuadro de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information)
                ElseIf Me.PicOption.Text >= 9 Then
                    Timer1.Stop()
                    MsgBox("Enter Picture Frame from: 1 - 8" & vbCr & _
                    "Entre el Cuadro de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information)
                Else
                    ' Index "1" grows DjPicbox1 and "8" grows DjPicbox8. After 6 ticks with "5",
                    ' DjPicbox5 is 30 pixels wider.
                    If Me.PicOption.Text = 1 Then
                        Dim Pb1 As PictureBox = CPlayer.DjPicbox1
                        Pb1.Width = Pb1.Width + 5
                    End If
                    If Me.PicOption.Text = 2 Then
                        Dim Pb2 As PictureBox = CPlayer.DjPicbox2
                        Pb2.Width = Pb2.Width + 5
                    End If
                    If Me.PicOption.Text = 3 Then
                        Dim Pb3 As PictureBox = CPlayer.DjPicbox3
                        Pb3.Width = Pb3.Width + 5
                    End If
                    If Me.PicOption.Text = 4 Then
                        Dim Pb4 As PictureBox = CPlayer.DjPicbox4
                        Pb4.Width = Pb4.Width + 5
                    End If
                    If Me.PicOption.Text = 5 Then
                        Dim Pb5 As PictureBox = CPlayer.DjPicbox5
                        Pb5.Width = Pb5.Width + 5
                    End If
                    If Me.PicOption.Text = 6 Then
                        Dim Pb6 As PictureBox = CPlayer.DjPicbox6
                        Pb6.Width = Pb6.Width + 5
                    End If
                    If Me.PicOption.Text = 7 Then
                        Dim Pb7 As PictureBox = CPlayer.DjPicbox7
                        Pb7.Width = Pb7.Width + 5
                    End If
                    If Me.PicOption.Text = 8 Then
                        Dim Pb8 As PictureBox = CPlayer.DjPicbox8
                        Pb8.Width = Pb8.Width + 5
                    End If
                End If
            End If
            ' Screener's Pic1 - Pic8 are chosen by the same PicOption value that selects the
            ' DjPicbox set. If both options were checked, one index would grow a frame in each
            ' place on the same tick.
            If Me.ExtPicRbtn.Checked = True Then
                If Me.PicOption.Text < 1 Then
                    Timer1.Stop()
                    MsgBox("Enter Picture Frame from: 1 - 8" & vbCr & _
                    "Entre el Cuadro de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information)
                ElseIf Me.PicOption.Text >= 9 Then
                    Timer1.Stop()
                    MsgBox("Enter Picture Frame from: 1 - 8" & vbCr & _
                    "Entre el Cuadro de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information)
                Else
                    ' "1" maps to Screener.Pic1, and so on up to "8" for Pic8. The widening is the
                    ' same 5-pixel step as for every other target.
                    If Me.PicOption.Text = 1 Then
                        Dim Pb1 As PictureBox = Screener.Pic1
                        Pb1.Width = Pb1.Width + 5
                    End If
                    If Me.PicOption.Text = 2 Then
                        Dim Pb2 As PictureBox = Screener.Pic2
                        Pb2.Width = Pb2.Width + 5
                    End If
                    If Me.PicOption.Text = 3 Then
                        Dim Pb3 As PictureBox = Screener.Pic3
                        Pb3.Width = Pb3.Width + 5
                    End If
                    If Me.PicOption.Text = 4 Then
                        Dim Pb4 As PictureBox = Screener.Pic4
                        Pb4.Width = Pb4.Width + 5
                    End If
                    If Me.PicOption.Text = 5 Then
                        Dim Pb5 As PictureBox = Screener.Pic5
                        Pb5.Width = Pb5.Width + 5
                    End If
                    If Me.PicOption.Text = 6 Then
                        Dim Pb6 As PictureBox = Screener.Pic6
                        Pb6.Width = Pb6.Width + 5
                    End If
                    If Me.PicOption.Text = 7 Then
                        Dim Pb7 As PictureBox = Screener.Pic7
                        Pb7.Width = Pb7.Width + 5
                    End If
                    If Me.PicOption.Text = 8 Then
                        Dim Pb8 As PictureBox = Screener.Pic8
                        Pb8.Width = Pb8.Width + 5
                    End If
                End If
            End If
            ' This is the only option with the range 1 - 16, so its upper test is at 17 rather
            ' than 9. "16" passes, and "17" shows the 1 - 16 message and stops the timer.
            If Me.PopOutPicRbtn.Checked = True Then
                If Me.PicOption.Text < 1 Then
                    Timer1.Stop()
                    MsgBox("Enter Picture Frame from: 1 - 16" & vbCr & _
                      "Entre el Cuadro de la Fotografía desde el: 1 - 16", MsgBoxStyle.Information)
                ElseIf Me.PicOption.Text >= 17 Then
                    Timer1.Stop()
                    MsgBox("Enter Picture Frame from: 1 - 16" & vbCr & _
                      "Entre el Cuadro de la Fotografía desde el: 1 - 16", MsgBoxStyle.Information)
                Else
                    ' Each index names a type that is also used as the value assigned. The 5
                    ' pixels therefore go to the instance that name resolves to, whose Width is
                    ' widened directly.
                    If Me.PicOption.Text = 1 Then
                        Dim Pb1 As CreatePic1 = CreatePic1
                        Pb1.Width = Pb1.Width + 5
                    End If
                    If Me.PicOption.Text = 2 Then
                        Dim Pb2 As CreatePic2 = CreatePic2
                        Pb2.Width = Pb2.Width + 5
                    End If
                    If Me.PicOption.Text = 3 Then
                        Dim Pb3 As CreatePic3 = CreatePic3
                        Pb3.Width = Pb3.Width + 5
                    End If
                    If Me.PicOption.Text = 4 Then
                        Dim Pb4 As CreatePic4 = CreatePic4
                        Pb4.Width = Pb4.Width + 5
                    End If
                    If Me.PicOption.Text = 5 Then
                        Dim Pb5 As CreatePic5 = CreatePic5
                        Pb5.Width = Pb5.Width + 5
                    End If
                    If Me.PicOption.Text = 6 Then
                        Dim Pb6 As CreatePic6 = CreatePic6
                        Pb6.Width = Pb6.Width + 5
                    End If
                    If Me.PicOption.Text = 7 Then
                        Dim Pb7 As CreatePic7 = CreatePic7
                        Pb7.Width = Pb7.Width + 5
                    End If
                    If Me.PicOption.Text = 8 Then
                        Dim Pb8 As CreatePic8 = CreatePic8
                        Pb8.Width = Pb8.Width + 5
                    End If
                    If Me.PicOption.Text = 9 Then
                        Dim Pb9 As CreatePic9 = CreatePic9
                        Pb9.Width = Pb9.Width + 5
                    End If
                    ' Index 10 widens PLAYLISTCOLOR rather than a CreatePic instance. The other
                    ' fifteen indexes map to CreatePic1 - CreatePic9 and CreatePic11 -
                    ' CreatePic16.
                    If Me.PicOption.Text = 10 Then
                        Dim Pb10 As PLAYLISTCOLOR = PLAYLISTCOLOR
                        Pb10.Width = Pb10.Width + 5
                    End If
                    If Me.PicOption.Text = 11 Then
                        Dim Pb11 As CreatePic11 = CreatePic11
                        Pb11.Width = Pb11.Width + 5
                    End If
                    If Me.PicOption.Text = 12 Then
                        Dim Pb12 As CreatePic12 = CreatePic12
                        Pb12.Width = Pb12.Width + 5
                    End If
                    If Me.PicOption.Text = 13 Then
                        Dim Pb13 As CreatePic13 = CreatePic13
                        Pb13.Width = Pb13.Width + 5
                    End If
                    If Me.PicOption.Text = 14 Then
                        Dim Pb14 As CreatePic14 = CreatePic14
                        Pb14.Width = Pb14.Width + 5
                    End If
                    If Me.PicOption.Text = 15 Then
                        Dim Pb15 As CreatePic15 = CreatePic15
                        Pb15.Width = Pb15.Width + 5
                    End If
                    If Me.PicOption.Text = 16 Then
                        Dim Pb16 As CreatePic16 = CreatePic16
                        Pb16.Width = Pb16.Width + 5
                    End If
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FrameWidthRChange_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FrameWidthRChange.MouseMove
        ' Any exception while moving is swallowed by the empty Catch. If one is raised before the
        ' anchor is updated, the next event measures its offset from the older anchor.
        Try
            ' The offset is measured from the anchor, which is the previous move event.
            Dim delta As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            ' Only the left button moves anything. Other buttons, or no button at all, just keep
            ' the anchor on the pointer.
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' Only CPlayer.cmplayer1 is moved, whatever option or index is chosen, and its
                ' Location changes rather than its width. The offset is a difference of two points
                ' in the handle's own coordinates, so it can be added to the player's Location as
                ' a plain pixel shift.
                Dim cmp1 As AxWMPLib.AxWindowsMediaPlayer = CPlayer.cmplayer1
                ' The player is shifted by the offset from the anchor on every move event while
                ' the button is held.
                cmp1.Location = cmp1.Location + delta
                ' The anchor advances to the pointer, so each event shifts the player only by
                ' the movement since the previous event. For example, with the anchor at (10,10),
                ' a move to (15,12) shifts the player by (5,2). A following move to (16,12)
                ' shifts it by another (1,0).
                mPrevPos = e.Location
            Else
                ' Tracking the pointer while no button is held keeps the anchor current. The first
                ' move after pressing then shifts the player only by the distance from the last
                ' tracked position, for example (2,0) if the pointer went from (30,5) to (32,5).
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Stops the timer on release. For indexed options, the same range checks as the tick handler
    ''' run again. An index out of range or not a number shows the message and stops the timer too.
    ''' </summary>
    Private Sub FrameWidthRChange_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FrameWidthRChange.MouseUp
        ' Each checked option's block runs in turn. Calling Stop on a timer that is already
        ' stopped has no further effect, so several Stop calls in one release change nothing more.
        ' If no option is checked, nothing here stops Timer1.
        Try
            ' The options without an index stop the timer unconditionally, since there is no index
            ' to check.
            If Me.MainControlRbtn.Checked = True Then
                Timer1.Stop()
            End If
            If Me.FlashPicRbtn.Checked = True Then
                Timer1.Stop()
            End If
            ' Non-numeric Text gets the message here and, as a number out of range does, stops
            ' the timer.
            If Me.MainPlayListsRbtn.Checked = True Then
                ' OrElse short-circuits, so the numeric comparison runs only after IsNumeric has
                ' passed. Empty or non-numeric text therefore reaches the message rather than the
                ' exception that the same text raises in the tick handler.
                If Not IsNumeric(Me.PicOption.Text) OrElse Me.PicOption.Text < 1 Then
                    Timer1.Stop()
                    MsgBox("Enter Playlist from: 1 - 8" & vbCr & _
                      "Entre el número del Listado desde el: 1 - 8", MsgBoxStyle.Information)
                ElseIf Me.PicOption.Text >= 9 Then
                    Timer1.Stop()
                    MsgBox("Enter Playlist from: 1 - 8" & vbCr & _
                      "Entre el número del Listado desde el: 1 - 8", MsgBoxStyle.Information)
                Else
                    ' For an index from 1 to 8, exactly one test matches and stops the timer. For
                    ' example, "5" matches only the fifth test. No width changes here, so the
                    ' target keeps the width reached on the last tick.
                    If Me.PicOption.Text = 1 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 2 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 3 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 4 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 5 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 6 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 7 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 8 Then
                        Timer1.Stop()
                    End If
                End If
            End If

            ' This block reads PicOption2, as the tick handler's players view block does, so the
            ' release checks the same box that drove the growth.
            If Me.MainPlayersViewRbtn.Checked = True Then
                If Not IsNumeric(Me.PicOption2.Text) OrElse Me.PicOption2.Text < 1 Then
                    Timer1.Stop()
                    MsgBox("Enter Playlist from: 1 - 8" & vbCr & _
                      "Entre el número del Visualizador del Reproductor desde el: 1 - 8", MsgBoxStyle.Information)
                ElseIf Me.PicOption2.Text >= 9 Then
                    Timer1.Stop()
                    MsgBox("Enter Playlist from: 1 - 8" & vbCr & _
                      "Entre el número del Visualizador del Reproductor desde el: 1 - 8", MsgBoxStyle.Information)
                Else
                    If Me.PicOption2.Text = 1 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption2.Text = 2 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption2.Text = 3 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption2.Text = 4 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption2.Text = 5 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption2.Text = 6 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption2.Text = 7 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption2.Text = 8 Then
                        Timer1.Stop()
                    End If
                End If
            End If
            ' The range checked here is 1 - 8, the same as in the tick handler's picture frame
            ' block, and the messages match those shown while growing.
            If Me.MainPicRbtn.Checked = True Then
                If Not IsNumeric(Me.PicOption.Text) OrElse Me.PicOption.Text < 1 Then
                    Timer1.Stop()
                    MsgBox("Enter Picture Frame from: 1 - 8" & vbCr & _
                    "Entre el Cuadro de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information)
                ElseIf Me.PicOption.Text >= 9 Then
                    Timer1.Stop()
                    MsgBox("Enter Picture Frame from: 1 - 8" & vbCr & _
                    "Entre el Cuadro de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information)
                Else
                    ' "1" through "8" each stop the timer with no message, leaving the chosen
                    ' DjPicbox at its grown width.
                    If Me.PicOption.Text = 1 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 2 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 3 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 4 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 5 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 6 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 7 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 8 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 9 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 10 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 11 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 12 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 13 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 14 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 15 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 16 Then
                        Timer1.Stop()
                    End If
                End If
            End If
            ' The range and messages match the MainPicRbtn block. Both read PicOption, so one
            ' entry decides the outcome of both blocks.
            If Me.ExtPicRbtn.Checked = True Then
                If Not IsNumeric(Me.PicOption.Text) OrElse Me.PicOption.Text < 1 Then
                    Timer1.Stop()
                    MsgBox("Enter Picture Frame from: 1 - 8" & vbCr & _
                    "Entre el Cuadro de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information)
                ElseIf Me.PicOption.Text >= 9 Then
                    Timer1.Stop()
                    MsgBox("Enter Picture Frame from: 1 - 8" & vbCr & _
                    "Entre el Cuadro de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information)
                Else
                    ' An in-range index such as "7" stops the timer silently, leaving
                    ' Screener.Pic7 at the width its last tick gave it.
                    If Me.PicOption.Text = 1 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 2 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 3 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 4 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 5 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 6 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 7 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 8 Then
                        Timer1.Stop()
                    End If
                End If
            End If
            ' Pop-out frames accept 1 - 16 here too, matching the tick handler. "12" stops the
            ' timer without a message, while "0" or "17" stops it and shows the 1 - 16 message.
            If Me.PopOutPicRbtn.Checked = True Then
                If Not IsNumeric(Me.PicOption.Text) OrElse Me.PicOption.Text < 1 Then
                    Timer1.Stop()
                    MsgBox("Enter Picture Frame from: 1 - 16" & vbCr & _
                      "Entre el Cuadro de la Fotografía desde el: 1 - 16", MsgBoxStyle.Information)
                ElseIf Me.PicOption.Text >= 17 Then
                    Timer1.Stop()
                    MsgBox("Enter Picture Frame from: 1 - 16" & vbCr & _
                      "Entre el Cuadro de la Fotografía desde el: 1 - 16", MsgBoxStyle.Information)
                Else
                    ' The sixteen tests mirror the sixteen targets the tick handler can widen for
                    ' this option, including index 10. Each one only stops the timer.
                    If Me.PicOption.Text = 1 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 2 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 3 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 4 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 5 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 6 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 7 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 8 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 9 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 10 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 11 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 12 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 13 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 14 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 15 Then
                        Timer1.Stop()
                    End If
                    If Me.PicOption.Text = 16 Then
                        Timer1.Stop()
                    End If
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub


End Class

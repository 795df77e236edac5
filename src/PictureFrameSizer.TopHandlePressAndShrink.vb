' Shrinks a chosen control's height for as long as a top-handle press keeps Timer2 running.
' Pressing FrameTopChange checks the selected target and starts Timer2, and each tick then takes 5
' pixels off the height of the target for every checked option button. The option buttons pick the
' family of controls, and the slot number comes from PicOption, or from PicOption2 for the players
' viewer. Both handlers apply the same ranges, 1 to 8 or 1 to 16 for pop-out frames, so a number
' accepted on the press is also accepted on each tick. In this file the timer is stopped only when
' a tick finds the number out of range.
Option Compare Text


Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

#Region "FRAME TOP CHANGE TIMER OPTION"


    ''' <summary>
    ''' Runs once per Timer2 interval while the timer is on. Every block below is a separate If, so
    ''' each checked option button shrinks its own target on the same tick. At 5 pixels per tick, 20
    ''' ticks remove 100 pixels of height.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick

        ' An exception ends the current tick silently and skips every block after the one that
        ' threw. It does not stop the timer, so the next tick runs the same steps again.
        Try


            ' The main control and the Flash frame have no slot number, so they shrink without any
            ' range check.
            If MainControlRbtn.Checked = True Then
                CPlayer.Height = CPlayer.Height - 5
            End If

            If FlashPicRbtn.Checked = True Then
                Screener.AxShockwaveFlash1.Height = Screener.AxShockwaveFlash1.Height - 5
            End If
            If MainPlayListsRbtn.Checked = True Then
                ' PicOption.Text is compared with numbers, so VB converts the text to a number
                ' first, and non-numeric text throws into the Catch. Or evaluates both sides. A
                ' value such as 0 or 9 fails the range, stops the timer and shows the message.
                If PicOption.Text < 1 Or PicOption.Text >= 9 Then
                    Timer2.Stop()
                    MsgBox("Enter Playlist from: 1 - 8" & vbCr & "Entre el número del Listado desde el: 1 - 8", vbInformation)

                Else


                    ' Only whole numbers reach a list. A value like 2.5 passes the range test but
                    ' equals none of 1 to 8, so this tick changes nothing.
                    If PicOption.Text = 1 Then

                        CPlayer.ChordsDJList1.Height = CPlayer.ChordsDJList1.Height - 5
                    End If

                    If PicOption.Text = 2 Then

                        CPlayer.ChordsDJList2.Height = CPlayer.ChordsDJList2.Height - 5
                    End If
                    If PicOption.Text = 3 Then

                        CPlayer.ChordsDJList3.Height = CPlayer.ChordsDJList3.Height - 5
                    End If
                    If PicOption.Text = 4 Then

                        CPlayer.ChordsDJList4.Height = CPlayer.ChordsDJList4.Height - 5
                    End If
                    If PicOption.Text = 5 Then

                        CPlayer.ChordsDJList5.Height = CPlayer.ChordsDJList5.Height - 5
                    End If
                    If PicOption.Text = 6 Then

                        CPlayer.ChordsDJList6.Height = CPlayer.ChordsDJList6.Height - 5
                    End If
                    If PicOption.Text = 7 Then

                        CPlayer.ChordsDJList7.Height = CPlayer.ChordsDJList7.Height - 5
                    End If
                    If PicOption.Text = 8 Then

                        CPlayer.ChordsDJList8.Height = CPlayer.ChordsDJList8.Height - 5
                    End If
                End If

            End If
            ' The players viewer reads its slot from PicOption2 rather than PicOption, so its
            ' number is chosen apart from the playlist and picture-frame number.
            If MainPlayersViewRbtn.Checked = True Then
                ' An out-of-range entry stops the timer before this message, so it shows once.
                If PicOption2.Text < 1 Or PicOption2.Text >= 9 Then
                    Timer2.Stop()
                    MsgBox("Enter Players Viewer from: 1 - 8" & vbCr & "Entre el número del Visualizador del Reproductor desde el: 1 - 8", vbInformation)
                Else

                    ' Slot n maps to cmplayer n on CPlayer, so an entry of 3 takes 5 pixels off
                    ' cmplayer3 on each tick.
                    If PicOption2.Text = 1 Then

                        CPlayer.cmplayer1.Height = CPlayer.cmplayer1.Height - 5
                    End If

                    If PicOption2.Text = 2 Then

                        CPlayer.cmplayer2.Height = CPlayer.cmplayer2.Height - 5
                    End If
                    If PicOption2.Text = 3 Then

                        CPlayer.cmplayer3.Height = CPlayer.cmplayer3.Height - 5
                    End If
                    If PicOption2.Text = 4 Then

                        CPlayer.cmplayer4.Height = CPlayer.cmplayer4.Height - 5
                    End If
                    If PicOption2.Text = 5 Then

                        CPlayer.cmplayer5.Height = CPlayer.cmplayer5.Height - 5
                    End If
                    If PicOption2.Text = 6 Then

                        CPlayer.cmplayer6.Height = CPlayer.cmplayer6.Height - 5
                    End If
                    If PicOption2.Text = 7 Then

                        CPlayer.cmplayer7.Height = CPlayer.cmplayer7.Height - 5
                    End If
                    If PicOption2.Text = 8 Then

                        CPlayer.cmplayer8.Height = CPlayer.cmplayer8.Height - 5
                    End If

                End If

            End If
            ' Main picture frames share PicOption with the playlists and external frames. If more
            ' than one of these buttons is checked, the same number picks a target in each family.
            If MainPicRbtn.Checked = True Then
                If PicOption.Text < 1 Or PicOption.Text >= 9 Then
                    Timer2.Stop()
                    MsgBox("Enter Picture Frame from: 1 - 8" & vbCr & "Entre el Cuadro de la Fotografía desde el: 1 - 8", vbInformation)
                Else


                    If PicOption.Text = 1 Then

                        CPlayer.DjPicbox1.Height = CPlayer.DjPicbox1.Height - 5
                    End If

                    If PicOption.Text = 2 Then

                        CPlayer.DjPicbox2.Height = CPlayer.DjPicbox2.Height - 5
                    End If
                    If PicOption.Text = 3 Then

                        CPlayer.DjPicbox3.Height = CPlayer.DjPicbox3.Height - 5
                    End If
                    If PicOption.Text = 4 Then

                        CPlayer.DjPicbox4.Height = CPlayer.DjPicbox4.Height - 5
                    End If
                    If PicOption.Text = 5 Then

                        CPlayer.DjPicbox5.Height = CPlayer.DjPicbox5.Height - 5
                    End If
                    If PicOption.Text = 6 Then

                        CPlayer.DjPicbox6.Height = CPlayer.DjPicbox6.Height - 5
                    End If
                    If PicOption.Text = 7 Then

                        CPlayer.DjPicbox7.Height = CPlayer.DjPicbox7.Height - 5
                    End If
                    If PicOption.Text = 8 Then

                        CPlayer.DjPicbox8.Height = CPlayer.DjPicbox8.Height - 5
                    End If
                End If

            End If

            ' External frames are on Screener rather than CPlayer, and the slot number picks Pic1
            ' to Pic8.
            If ExtPicRbtn.Checked = True Then
                If PicOption.Text < 1 Or PicOption.Text >= 9 Then
                    Timer2.Stop()
                    MsgBox("Enter Picture Frame from: 1 - 8" & vbCr & "Entre el Cuadro de la Fotografía desde el: 1 - 8", vbInformation)
                Else


                    If PicOption.Text = 1 Then

                        Screener.Pic1.Height = Screener.Pic1.Height - 5
                    End If

                    If PicOption.Text = 2 Then

                        Screener.Pic2.Height = Screener.Pic2.Height - 5
                    End If
                    If PicOption.Text = 3 Then

                        Screener.Pic3.Height = Screener.Pic3.Height - 5
                    End If
                    If PicOption.Text = 4 Then

                        Screener.Pic4.Height = Screener.Pic4.Height - 5
                    End If
                    If PicOption.Text = 5 Then

                        Screener.Pic5.Height = Screener.Pic5.Height - 5
                    End If
                    If PicOption.Text = 6 Then

                        Screener.Pic6.Height = Screener.Pic6.Height - 5
                    End If
                    If PicOption.Text = 7 Then

                        Screener.Pic7.Height = Screener.Pic7.Height - 5
                    End If
                    If PicOption.Text = 8 Then

                        Screener.Pic8.Height = Screener.Pic8.Height - 5
                    End If

                End If
            End If

            ' Pop-out frames allow 1 to 16, so the upper bound here is 17 rather than 9. An entry
            ' of 16 is accepted, and 17 stops the timer with the 1 - 16 message.
            If PopOutPicRbtn.Checked = True Then
                If PicOption.Text < 1 Or PicOption.Text >= 17 Then
                    Timer2.Stop()
                    MsgBox("Enter Picture Frame from: 1 - 16" & vbCr & "Entre el Cuadro de la Fotografía desde el: 1 - 16", vbInformation)
                Else


                    If PicOption.Text = 1 Then

                        CreatePic1.Height = CreatePic1.Height - 5
                    End If

                    If PicOption.Text = 2 Then

                        CreatePic2.Height = CreatePic2.Height - 5
                    End If
                    If PicOption.Text = 3 Then

                        CreatePic3.Height = CreatePic3.Height - 5
                    End If
                    If PicOption.Text = 4 Then

                        CreatePic4.Height = CreatePic4.Height - 5
                    End If
                    If PicOption.Text = 5 Then

                        CreatePic5.Height = CreatePic5.Height - 5
                    End If
                    If PicOption.Text = 6 Then

                        CreatePic6.Height = CreatePic6.Height - 5
                    End If
                    If PicOption.Text = 7 Then

                        CreatePic7.Height = CreatePic7.Height - 5
                    End If
                    If PicOption.Text = 8 Then

                        CreatePic8.Height = CreatePic8.Height - 5
                    End If
                    If PicOption.Text = 9 Then

                        CreatePic9.Height = CreatePic9.Height - 5
                    End If
                    ' Slot 10 shrinks PLAYLISTCOLOR. Every other slot n from 1 to 16 shrinks
                    ' CreatePic n.
                    If PicOption.Text = 10 Then

                        PLAYLISTCOLOR.Height = PLAYLISTCOLOR.Height - 5
                    End If
                    If PicOption.Text = 11 Then

                        CreatePic11.Height = CreatePic11.Height - 5
                    End If
                    If PicOption.Text = 12 Then

                        CreatePic12.Height = CreatePic12.Height - 5
                    End If
                    If PicOption.Text = 13 Then

                        CreatePic13.Height = CreatePic13.Height - 5
                    End If
                    If PicOption.Text = 14 Then

                        CreatePic14.Height = CreatePic14.Height - 5
                    End If
                    If PicOption.Text = 15 Then

                        CreatePic15.Height = CreatePic15.Height - 5
                    End If
                    If PicOption.Text = 16 Then

                        CreatePic16.Height = CreatePic16.Height - 5
                    End If

                End If

            End If
        Catch ex As Exception

        End Try
    End Sub
#End Region


#Region "FRAME TOP CHANGE MOUSEDOWN OPTION"

    ''' <summary>
    ''' Starts the shrinking. This handler only validates the selection and calls Timer2.Start, and
    ''' every height change happens in Timer2_Tick. Start on a timer that is already running leaves
    ''' it running, so a second press, or several checked buttons, still gives one timer.
    ''' </summary>
    Private Sub FrameTopChange_MouseDown(sender As Object, e As MouseEventArgs) Handles FrameTopChange.MouseDown

        ' Errors here are swallowed as in the tick handler. Non-numeric text gets the range
        ' message and leaves the timer stopped.
        Try

            ' The main control and the Flash frame need no slot number, so the press starts the
            ' timer at once.
            If MainControlRbtn.Checked Then

                Timer2.Start()
            End If

            If FlashPicRbtn.Checked Then

                Timer2.Start()
            End If

            If MainPlayListsRbtn.Checked Then
                ' This check must match the one in Timer2_Tick. Otherwise the timer could start
                ' for a number the tick rejects, which would show the message and stop it at once.
                If Not IsNumeric(PicOption.Text) OrElse (PicOption.Text < 1 Or PicOption.Text >= 9) Then
                    MsgBox("Enter Playlist from: 1 - 8" & vbCr & "Entre el número del Listado desde el: 1 - 8", vbInformation)
                Else
                    ' Every slot branch does the same thing. A number that passes the range but is
                    ' not whole, such as 4.5, matches no branch, so the timer stays off. The tick
                    ' would change nothing for that value either.
                    If PicOption.Text = 1 Then

                        Timer2.Start()
                    End If

                    If PicOption.Text = 2 Then

                        Timer2.Start()
                    End If
                    If PicOption.Text = 3 Then

                        Timer2.Start()
                    End If
                    If PicOption.Text = 4 Then

                        Timer2.Start()
                    End If
                    If PicOption.Text = 5 Then

                        Timer2.Start()
                    End If
                    If PicOption.Text = 6 Then

                        Timer2.Start()
                    End If
                    If PicOption.Text = 7 Then

                        Timer2.Start()
                    End If
                    If PicOption.Text = 8 Then

                        Timer2.Start()
                    End If
                End If
            End If

            ' Validated against PicOption2, the same box the tick reads for the players viewer.
            If MainPlayersViewRbtn.Checked = True Then
                ' IsNumeric runs first, and OrElse skips the range test when it fails. Text such
                ' as letters therefore shows the message instead of throwing on the number
                ' comparison.
                If Not IsNumeric(PicOption2.Text) OrElse (PicOption2.Text < 1 Or PicOption2.Text >= 9) Then
                    MsgBox("Enter Players Viewer from: 1 - 8" & vbCr & "Entre el número del Visualizador del Reproductor desde el: 1 - 8", vbInformation)
                Else
                    If PicOption2.Text = 1 Then

                        Timer2.Start()
                    End If

                    If PicOption2.Text = 2 Then

                        Timer2.Start()
                    End If
                    If PicOption2.Text = 3 Then

                        Timer2.Start()
                    End If
                    If PicOption2.Text = 4 Then

                        Timer2.Start()
                    End If
                    If PicOption2.Text = 5 Then

                        Timer2.Start()
                    End If
                    If PicOption2.Text = 6 Then

                        Timer2.Start()
                    End If
                    If PicOption2.Text = 7 Then

                        Timer2.Start()
                    End If
                    If PicOption2.Text = 8 Then

                        Timer2.Start()
                    End If
                End If
            End If
            ' Same 1 to 8 rule as the playlist check, read from the same PicOption box. The tick
            ' applies it to the DjPicbox targets.
            If MainPicRbtn.Checked Then
                If Not IsNumeric(PicOption.Text) OrElse (PicOption.Text < 1 Or PicOption.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" & vbCr & "Entre el Cuadro de la Fotografía desde el: 1 - 8", vbInformation)
                Else


                    If PicOption.Text = 1 Then

                        Timer2.Start()
                    End If

                    If PicOption.Text = 2 Then

                        Timer2.Start()
                    End If
                    If PicOption.Text = 3 Then

                        Timer2.Start()
                    End If
                    If PicOption.Text = 4 Then

                        Timer2.Start()
                    End If
                    If PicOption.Text = 5 Then

                        Timer2.Start()
                    End If
                    If PicOption.Text = 6 Then

                        Timer2.Start()
                    End If
                    If PicOption.Text = 7 Then

                        Timer2.Start()
                    End If
                    If PicOption.Text = 8 Then

                        Timer2.Start()
                    End If
                End If
            End If
            ' External frames are checked against the same 1 to 8 range that the tick uses for
            ' Screener.Pic1 to Pic8.
            If ExtPicRbtn.Checked Then
                If Not IsNumeric(PicOption.Text) OrElse (PicOption.Text < 1 Or PicOption.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" & vbCr & "Entre el Cuadro de la Fotografía desde el: 1 - 8", vbInformation)
                Else
                    If PicOption.Text = 1 Then

                        Timer2.Start()
                    End If

                    If PicOption.Text = 2 Then

                        Timer2.Start()
                    End If
                    If PicOption.Text = 3 Then

                        Timer2.Start()
                    End If
                    If PicOption.Text = 4 Then

                        Timer2.Start()
                    End If
                    If PicOption.Text = 5 Then

                        Timer2.Start()
                    End If
                    If PicOption.Text = 6 Then

                        Timer2.Start()
                    End If
                    If PicOption.Text = 7 Then

                        Timer2.Start()
                    End If
                    If PicOption.Text = 8 Then

                        Timer2.Start()
                    End If
                End If
            End If
            If PopOutPicRbtn.Checked = True Then
                ' The bound of 17 must match the pop-out check in Timer2_Tick. Otherwise a number
                ' could start the timer only for the first tick to reject it at once.
                If Not IsNumeric(PicOption.Text) OrElse (PicOption.Text < 1 Or PicOption.Text >= 17) Then
                    MsgBox("Enter Picture Frame from: 1 - 16" & vbCr & "Entre el Cuadro de la Fotografía desde el: 1 - 16", vbInformation)
                Else
                    If PicOption.Text = 1 Then

                        Timer2.Start()
                    End If

                    If PicOption.Text = 2 Then

                        Timer2.Start()
                    End If
                    If PicOption.Text = 3 Then

                        Timer2.Start()
                    End If
                    If PicOption.Text = 4 Then

                        Timer2.Start()
                    End If
                    If PicOption.Text = 5 Then

                        Timer2.Start()
                    End If
                    If PicOption.Text = 6 Then

                        Timer2.Start()
                    End If
                    If PicOption.Text = 7 Then

                        Timer2.Start()
                    End If
                    If PicOption.Text = 8 Then

                        Timer2.Start()
                    End If
                    If PicOption.Text = 9 Then

                        Timer2.Start()
                    End If
                    ' Slot 10 is accepted like the others. On each tick it shrinks PLAYLISTCOLOR
                    ' rather than a CreatePic control.
                    If PicOption.Text = 10 Then

                        Timer2.Start()
                    End If
                    If PicOption.Text = 11 Then

                        Timer2.Start()
                    End If
                    If PicOption.Text = 12 Then

                        Timer2.Start()
                    End If
                    If PicOption.Text = 13 Then

                        Timer2.Start()
                    End If
                    If PicOption.Text = 14 Then

                        Timer2.Start()
                    End If
                    If PicOption.Text = 15 Then

                        Timer2.Start()
                    End If
                    If PicOption.Text = 16 Then

                        Timer2.Start()
                    End If
                End If
            End If

        Catch ex As Exception

        End Try

    End Sub

#End Region

End Class

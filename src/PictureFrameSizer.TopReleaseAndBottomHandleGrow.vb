' Grows a chosen element taller while Timer4 runs, and stops Timer2 when the FrameTopChange
' control is released. Option buttons pick the kind of element: the CPlayer control panel, the
' Flash element on Screener, a playlist, a player viewer, a picture, an external picture or a
' pop-out picture. The numbered kinds take their number from PicOption, except the player viewer,
' which uses PicOption2. Both methods use the same accepted ranges and messages. Each option
' button gets its own If block, so when several are checked each one is handled in turn within a
' call, and any exception ends the call silently in the empty Catch.
Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' On release, Timer2 is stopped for the control panel, the Flash picture and every in-range
    ''' number. An out-of-range number shows the message and stops Timer2 too.
    ''' </summary>
    Private Sub FrameTopChange_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FrameTopChange.MouseUp


        ' The box text is compared to numbers by late-bound conversion to Double. Text that is not
        ' a number, including an empty box, fails the range test below, so it gets the message
        ' and Timer2 stops.
        Try

            ' The control panel choice needs no number, so a release with it checked stops Timer2
            ' at once. The If blocks that follow still run for any other choice that is also
            ' checked.
            If MainControlRbtn.Checked = True Then 'CPlayer-Player

                Timer2.Stop()

            End If

            ' The Flash choice also ignores both number boxes.
            If FlashPicRbtn.Checked = True Then


                Timer2.Stop()
            End If


            ' The test accepts 1 <= value < 9, compared as a Double. For example 8 passes, 0 and 9
            ' fail, and 8.5 also passes, because the upper bound is not a whole-number check.
            If MainPlayListsRbtn.Checked = True Then 'CPlayer-PlayList

                ' OrElse skips the comparison when the text is not numeric, so text such as "abc"
                ' goes straight to the message instead of throwing inside the comparison.
                If Not IsNumeric(PicOption.Text) OrElse (PicOption.Text < 1 Or PicOption.Text >= 9) Then

                    Timer2.Stop()
                    ' The message appears only after Timer2 has stopped. Once it is closed, the
                    ' method goes on to test the remaining choices.
                    MsgBox("Enter Playlist from: 1 - 8" & vbCr & "Entre el número del Listado desde el: 1 - 8", vbInformation)
                Else


                    ' Each of the eight tests below only stops Timer2, so every whole number from
                    ' 1 to 8 has the same effect. A fractional value that passed the range test,
                    ' such as 2.5, equals none of them, so the release then neither stops Timer2
                    ' nor shows a message for this choice.
                    If PicOption.Text = 1 Then  'CPlayer-PlayList

                        Timer2.Stop()

                    End If

                    If PicOption.Text = 2 Then  'CPlayer-PlayList

                        Timer2.Stop()

                    End If

                    If PicOption.Text = 3 Then  'CPlayer-PlayList


                        Timer2.Stop()
                    End If

                    If PicOption.Text = 4 Then  'CPlayer-PlayList


                        Timer2.Stop()
                    End If

                    If PicOption.Text = 5 Then  'CPlayer-PlayList


                        Timer2.Stop()

                    End If

                    If PicOption.Text = 6 Then  'CPlayer-PlayList


                        Timer2.Stop()

                    End If

                    If PicOption.Text = 7 Then  'CPlayer-PlayList


                        Timer2.Stop()

                    End If

                    If PicOption.Text = 8 Then  'CPlayer-PlayList


                        Timer2.Stop()

                    End If
                End If
            End If

            ' Only this choice reads PicOption2. The playlist, picture, external picture and
            ' pop-out choices all read PicOption, so the two boxes can hold different numbers at
            ' the same time.
            If MainPlayersViewRbtn.Checked = True Then 'CPlayer-Player

                ' The ranges here must match the ones in Timer4_Tick. If the tick accepts a number
                ' that this test rejects, the release shows the message as well as stopping
                ' Timer2.
                If Not IsNumeric(PicOption2.Text) OrElse (PicOption2.Text < 1 Or PicOption2.Text >= 9) Then

                    Timer2.Stop()
                    ' As in the playlist branch, the message shows after the stop, and the later
                    ' picture blocks still run for any of them that is checked.
                    MsgBox("Enter Players Viewer from: 1 - 8" & vbCr & "Entre el número del Visualizador del Reproductor desde el: 1 - 8", vbInformation)
                Else


                    ' The eight equality tests give the same result, a stopped Timer2, for each
                    ' whole number. A value such as 4.5 passes the range test but matches none of
                    ' them, so nothing happens for this choice.
                    If PicOption2.Text = 1 Then


                        Timer2.Stop()

                    End If

                    If PicOption2.Text = 2 Then

                        Timer2.Stop()

                    End If

                    If PicOption2.Text = 3 Then


                        Timer2.Stop()
                    End If

                    If PicOption2.Text = 4 Then


                        Timer2.Stop()
                    End If

                    If PicOption2.Text = 5 Then


                        Timer2.Stop()
                    End If

                    If PicOption2.Text = 6 Then


                        Timer2.Stop()
                    End If

                    If PicOption2.Text = 7 Then


                        Timer2.Stop()
                    End If

                    If PicOption2.Text = 8 Then


                        Timer2.Stop()
                    End If
                End If
            End If

            ' The picture choice uses the same box, range and message as the external picture
            ' choice below. If both are checked, an out-of-range value shows the same message
            ' twice in one release.
            If MainPicRbtn.Checked = True Then 'CPlayer-Picture

                If Not IsNumeric(PicOption.Text) OrElse (PicOption.Text < 1 Or PicOption.Text >= 9) Then

                    Timer2.Stop()
                    MsgBox("Enter Picture Frame from: 1 - 8" & vbCr & "Entre el Cuadro de la Fotografía desde el: 1 - 8", vbInformation)
                Else


                    If PicOption.Text = 1 Then


                        Timer2.Stop()
                    End If

                    If PicOption.Text = 2 Then


                        Timer2.Stop()
                    End If

                    If PicOption.Text = 3 Then


                        Timer2.Stop()
                    End If

                    If PicOption.Text = 4 Then


                        Timer2.Stop()
                    End If

                    If PicOption.Text = 5 Then


                        Timer2.Stop()
                    End If

                    If PicOption.Text = 6 Then


                        Timer2.Stop()
                    End If

                    If PicOption.Text = 7 Then


                        Timer2.Stop()
                    End If

                    If PicOption.Text = 8 Then


                        Timer2.Stop()
                    End If
                End If
            End If
            ' The external picture choice repeats the picture choice test for test. The two
            ' choices differ only in which elements Timer4_Tick grows.
            If ExtPicRbtn.Checked = True Then

                If Not IsNumeric(PicOption.Text) OrElse (PicOption.Text < 1 Or PicOption.Text >= 9) Then

                    Timer2.Stop()
                    MsgBox("Enter Picture Frame from: 1 - 8" & vbCr & "Entre el Cuadro de la Fotografía desde el: 1 - 8", vbInformation)
                Else


                    If PicOption.Text = 1 Then

                        Timer2.Stop()
                    End If

                    If PicOption.Text = 2 Then


                        Timer2.Stop()
                    End If

                    If PicOption.Text = 3 Then


                        Timer2.Stop()
                    End If

                    If PicOption.Text = 4 Then


                        Timer2.Stop()
                    End If

                    If PicOption.Text = 5 Then


                        Timer2.Stop()
                    End If

                    If PicOption.Text = 6 Then


                        Timer2.Stop()
                    End If

                    If PicOption.Text = 7 Then


                        Timer2.Stop()
                    End If

                    If PicOption.Text = 8 Then


                        Timer2.Stop()
                    End If
                End If
            End If

            ' The pop-out choice accepts 1 <= value < 17. For example 16 passes, while 17 and 0
            ' get the 1 - 16 message.
            If PopOutPicRbtn.Checked = True Then

                If Not IsNumeric(PicOption.Text) OrElse (PicOption.Text < 1 Or PicOption.Text >= 17) Then

                    Timer2.Stop()
                    MsgBox("Enter Picture Frame from: 1 - 16" & vbCr & "Entre el Cuadro de la Fotografía desde el: 1 - 16", vbInformation)
                Else


                    If PicOption.Text = 1 Then


                        Timer2.Stop()

                    End If

                    If PicOption.Text = 2 Then


                        Timer2.Stop()
                    End If

                    If PicOption.Text = 3 Then


                        Timer2.Stop()
                    End If

                    If PicOption.Text = 4 Then


                        Timer2.Stop()
                    End If

                    If PicOption.Text = 5 Then


                        Timer2.Stop()
                    End If

                    If PicOption.Text = 6 Then

                        Timer2.Stop()
                    End If

                    If PicOption.Text = 7 Then


                        Timer2.Stop()
                    End If

                    If PicOption.Text = 8 Then


                        Timer2.Stop()
                    End If

                    ' Values 9 to 16 reach a stop only through this choice, because every other
                    ' numbered choice rejects them in its own range test.
                    If PicOption.Text = 9 Then


                        Timer2.Stop()
                    End If

                    If PicOption.Text = 10 Then


                        Timer2.Stop()
                    End If

                    If PicOption.Text = 11 Then


                        Timer2.Stop()
                    End If

                    If PicOption.Text = 12 Then


                        Timer2.Stop()
                    End If

                    If PicOption.Text = 13 Then


                        Timer2.Stop()
                    End If

                    If PicOption.Text = 14 Then


                        Timer2.Stop()
                    End If

                    If PicOption.Text = 15 Then


                        Timer2.Stop()
                    End If

                    If PicOption.Text = 16 Then


                        Timer2.Stop()
                    End If
                End If
            End If
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Each tick adds 5 pixels to the Height of the chosen element. For example, 20 ticks make it
    ''' 100 pixels taller. Nothing here sets an upper limit, so growth goes on for as long as the
    ''' timer fires. An out-of-range number stops the timer before its message, so the message
    ''' shows once.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        '*********New Flash Picture and Player Control Panel Display ect... Routine************************
        Try 'FlashPicture and ControlPanel Picture

            ' Each branch reads the current Height and writes it back 5 larger. Growth therefore
            ' builds on whatever size the element has at that moment, including any change made to
            ' it between ticks.
            If MainControlRbtn.Checked = True Then

                With CPlayer
                    .Height = .Height + 5
                End With
            End If

            ' The Flash element grows on every tick without a number check. If a numbered choice
            ' that is also checked stops Timer4 for a bad number, this growth ends as well,
            ' because every choice shares the one timer.
            If FlashPicRbtn.Checked = True Then

                With Screener.AxShockwaveFlash1
                    .Height = .Height + 5
                End With
            End If

            If MainPlayListsRbtn.Checked = True Then 'CPlayer-PlayList

                ' This test has no IsNumeric guard. Empty or non-numeric text makes the comparison
                ' throw, and the empty Catch swallows it. No message appears, Timer4 keeps
                ' running, every block below is skipped on each tick, and the blocks above have
                ' already grown their elements.
                If PicOption.Text < 1 Or PicOption.Text >= 9 Then

                    Timer4.Stop()
                    MsgBox("Enter Playlist from: 1 - 8" & vbCr & "Entre el número del Listado desde el: 1 - 8", vbInformation)
                Else


                    ' A whole number from 1 to 8 matches exactly one of these branches, so one
                    ' ChordsDJList control grows by 5. A fractional value such as 3.5 passes the
                    ' range test but matches none, so the tick changes nothing here and does not
                    ' stop the timer.
                    If PicOption.Text = 1 Then  'CPlayer-PlayList

                        With CPlayer.ChordsDJList1
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption.Text = 2 Then  'CPlayer-PlayList

                        With CPlayer.ChordsDJList2
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption.Text = 3 Then  'CPlayer-PlayList

                        With CPlayer.ChordsDJList3
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption.Text = 4 Then  'CPlayer-PlayList

                        With CPlayer.ChordsDJList4
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption.Text = 5 Then  'CPlayer-PlayList

                        With CPlayer.ChordsDJList5
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption.Text = 6 Then  'CPlayer-PlayList

                        With CPlayer.ChordsDJList6
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption.Text = 7 Then  'CPlayer-PlayList

                        With CPlayer.ChordsDJList7
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption.Text = 8 Then  'CPlayer-PlayList

                        With CPlayer.ChordsDJList8
                            .Height = .Height + 5
                        End With
                    End If
                End If
            End If

            ' The player viewer reads PicOption2, so with PicOption at 2 and PicOption2 at 6, a
            ' tick in which this and the playlist choice are both checked grows ChordsDJList2 and
            ' cmplayer6.
            If MainPlayersViewRbtn.Checked = True Then 'CPlayer-Player

                ' Stopping Timer4 here ends growth for every checked choice, not only this one.
                ' The blocks after this one still run once in the current tick after the message
                ' closes.
                If PicOption2.Text < 1 Or PicOption2.Text >= 9 Then

                    Timer4.Stop()
                    MsgBox("Enter Players Viewer from: 1 - 8" & vbCr & "Entre el número del Visualizador del Reproductor desde el: 1 - 8", vbInformation)
                Else


                    ' Player viewer numbers map directly onto CPlayer.cmplayer1 to cmplayer8. For
                    ' example, 5 grows cmplayer5, and 10 ticks make it 50 pixels taller.
                    If PicOption2.Text = 1 Then

                        With CPlayer.cmplayer1
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption2.Text = 2 Then

                        With CPlayer.cmplayer2
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption2.Text = 3 Then

                        With CPlayer.cmplayer3
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption2.Text = 4 Then

                        With CPlayer.cmplayer4
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption2.Text = 5 Then

                        With CPlayer.cmplayer5
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption2.Text = 6 Then

                        With CPlayer.cmplayer6
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption2.Text = 7 Then

                        With CPlayer.cmplayer7
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption2.Text = 8 Then

                        With CPlayer.cmplayer8
                            .Height = .Height + 5
                        End With
                    End If
                End If
            End If

            ' Picture numbers map directly onto CPlayer.DjPicbox1 to DjPicbox8. As in the playlist
            ' block, non-numeric text throws at the comparison and stops this tick without a
            ' message.
            If MainPicRbtn.Checked = True Then 'CPlayer-Picture
                If PicOption.Text < 1 Or PicOption.Text >= 9 Then

                    Timer4.Stop()
                    MsgBox("Enter Picture Frame from: 1 - 8" & vbCr & "Entre el Cuadro de la Fotografía desde el: 1 - 8", vbInformation)
                Else


                    If PicOption.Text = 1 Then

                        With CPlayer.DjPicbox1
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption.Text = 2 Then

                        With CPlayer.DjPicbox2
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption.Text = 3 Then

                        With CPlayer.DjPicbox3
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption.Text = 4 Then

                        With CPlayer.DjPicbox4
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption.Text = 5 Then

                        With CPlayer.DjPicbox5
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption.Text = 6 Then

                        With CPlayer.DjPicbox6
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption.Text = 7 Then

                        With CPlayer.DjPicbox7
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption.Text = 8 Then

                        With CPlayer.DjPicbox8
                            .Height = .Height + 5
                        End With
                    End If
                End If
            End If
            ' External picture numbers grow Screener.Pic1 to Pic8. If the picture choice is also
            ' checked, one PicOption value grows both the DjPicbox and the Screener Pic with the
            ' same number on each tick.
            If ExtPicRbtn.Checked = True Then

                If PicOption.Text < 1 Or PicOption.Text >= 9 Then

                    Timer4.Stop()
                    MsgBox("Enter Picture Frame from: 1 - 8" & vbCr & "Entre el Cuadro de la Fotografía desde el: 1 - 8", vbInformation)
                Else


                    If PicOption.Text = 1 Then

                        With Screener.Pic1
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption.Text = 2 Then

                        With Screener.Pic2
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption.Text = 3 Then

                        With Screener.Pic3
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption.Text = 4 Then

                        With Screener.Pic4
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption.Text = 5 Then

                        With Screener.Pic5
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption.Text = 6 Then

                        With Screener.Pic6
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption.Text = 7 Then

                        With Screener.Pic7
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption.Text = 8 Then

                        With Screener.Pic8
                            .Height = .Height + 5
                        End With
                    End If
                End If
            End If
            ' Pop-out numbers accept 1 to 16, and these elements are members of this form, not of
            ' CPlayer or Screener.
            If PopOutPicRbtn.Checked = True Then

                ' Suppose another PicOption choice is also checked and the box holds 12. That
                ' block stops Timer4 and shows its 1 - 8 message, and then this block still
                ' accepts 12 and grows CreatePic12 once more in the same tick.
                If PicOption.Text < 1 Or PicOption.Text >= 17 Then

                    Timer4.Stop()
                    MsgBox("Enter Picture Frame from: 1 - 16" & vbCr & "Entre el Cuadro de la Fotografía desde el: 1 - 16", vbInformation)
                Else


                    If PicOption.Text = 1 Then

                        With CreatePic1
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption.Text = 2 Then

                        With CreatePic2
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption.Text = 3 Then

                        With CreatePic3
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption.Text = 4 Then

                        With CreatePic4
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption.Text = 5 Then

                        With CreatePic5
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption.Text = 6 Then

                        With CreatePic6
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption.Text = 7 Then

                        With CreatePic7
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption.Text = 8 Then

                        With CreatePic8
                            .Height = .Height + 5
                        End With
                    End If

                    ' Numbers 9 to 16 can only grow an element through this choice, since the
                    ' other choices reject them in their range tests.
                    If PicOption.Text = 9 Then

                        With CreatePic9
                            .Height = .Height + 5
                        End With
                    End If

                    ' Number 10 grows PLAYLISTCOLOR. Each other number n from 1 to 16 grows
                    ' CreatePicn, so a change to the mapping for 10 touches a different control
                    ' from its neighbours.
                    If PicOption.Text = 10 Then

                        With PLAYLISTCOLOR
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption.Text = 11 Then

                        With CreatePic11
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption.Text = 12 Then

                        With CreatePic12
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption.Text = 13 Then

                        With CreatePic13
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption.Text = 14 Then

                        With CreatePic14
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption.Text = 15 Then

                        With CreatePic15
                            .Height = .Height + 5
                        End With
                    End If

                    If PicOption.Text = 16 Then

                        ' The last pop-out branch. An exception thrown by any block in this method
                        ' ends the tick in the empty Catch below, and Timer4 stays in the state it
                        ' had before the exception.
                        With CreatePic16
                            .Height = .Height + 5
                        End With
                    End If
                End If
            End If
        Catch ex As Exception
        End Try

    End Sub
End Class

' Narrows a chosen frame step by step and ends a resize when the mouse is released over
' FrameBottomChange. Timer3_Tick takes 5 pixels off the width of each target picked by a checked
' option on every tick. The MouseUp handler stops Timer4. Targets are the CPlayer form, controls
' on CPlayer or Screener, or pop-out frames on this form. A target is picked by the checked radio
' buttons plus a number typed into PicOption, or into PicOption2 for players viewers. Both
' handlers check that number against 1 to 8, or 1 to 16 for pop-outs, show a two-language message
' when it is out of range, and swallow any exception in an empty Catch.
Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only Width changes, so each target's left edge stays put and its right edge moves in; a
    ''' frame 200 pixels wide is 150 wide after ten ticks. The shrink rate is therefore 5 pixels per
    ''' Timer3 interval.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' Any exception, including a failed conversion of the typed text to a number, is swallowed
        ' by the empty Catch. This skips every option block after the one that failed for that
        ' tick, and Timer3 keeps running, so the same failure repeats on the next tick.
        Try
            ' The whole-player and Flash options need no number: they narrow CPlayer itself or the
            ' Shockwave Flash control on Screener directly.
            If MainControlRbtn.Checked = True Then
                CPlayer.Width = CPlayer.Width - 5
            End If
            If FlashPicRbtn.Checked = True Then
                Screener.AxShockwaveFlash1.Width = Screener.AxShockwaveFlash1.Width - 5
            End If
            ' The option blocks are separate Ifs rather than ElseIf, so every checked option is
            ' handled in the same tick, each one reading its own number.
            If MainPlayListsRbtn.Checked = True Then
                ' The text is converted to a number on each comparison, with no IsNumeric guard;
                ' empty or non-numeric text throws into the Catch. A value such as 2.5 passes the
                ' range test but equals no branch below, so nothing shrinks and the timer keeps
                ' ticking.
                If PicOption.Text < 1 Or PicOption.Text >= 9 Then
                    ' The timer stops before the message, so an out-of-range number shows it once
                    ' rather than again on each tick while the box is open.
                    Timer3.Stop()
                    MsgBox("Enter Playlist from: 1 - 8" + Chr(13) + "Entre el número del Listado desde el: 1 - 8", MsgBoxStyle.Information)
                Else
                    ' Each number maps to the ChordsDJList control of the same index on CPlayer.
                    ' Only one of these tests can match, because the text holds a single value
                    ' during the tick.
                    If PicOption.Text = 1 Then
                        CPlayer.ChordsDJList1.Width = CPlayer.ChordsDJList1.Width - 5
                    End If
                    If PicOption.Text = 2 Then
                        CPlayer.ChordsDJList2.Width = CPlayer.ChordsDJList2.Width - 5
                    End If
                    If PicOption.Text = 3 Then
                        CPlayer.ChordsDJList3.Width = CPlayer.ChordsDJList3.Width - 5
                    End If
                    If PicOption.Text = 4 Then
                        CPlayer.ChordsDJList4.Width = CPlayer.ChordsDJList4.Width - 5
                    End If
                    If PicOption.Text = 5 Then
                        CPlayer.ChordsDJList5.Width = CPlayer.ChordsDJList5.Width - 5
                    End If
                    If PicOption.Text = 6 Then
                        CPlayer.ChordsDJList6.Width = CPlayer.ChordsDJList6.Width - 5
                    End If
                    If PicOption.Text = 7 Then
                        CPlayer.ChordsDJList7.Width = CPlayer.ChordsDJList7.Width - 5
                    End If
                    If PicOption.Text = 8 Then
                        CPlayer.ChordsDJList8.Width = CPlayer.ChordsDJList8.Width - 5
                    End If
                End If
            End If
            ' Players viewers read their number from PicOption2, not PicOption. They can therefore
            ' target a different index than the playlist and picture options in the same tick.
            If MainPlayersViewRbtn.Checked = True Then
                If PicOption2.Text < 1 Or PicOption2.Text >= 9 Then
                    ' The stop comes before the message here as well, and for the same reason.
                    Timer3.Stop()
                    MsgBox("Enter Players Viewer from: 1 - 8" + Chr(13) + "Entre el número del Visualizador del Reproductor desde el: 1 - 8", MsgBoxStyle.Information)
                Else
                    If PicOption2.Text = 1 Then
                        CPlayer.cmplayer1.Width = CPlayer.cmplayer1.Width - 5
                    End If
                    If PicOption2.Text = 2 Then
                        CPlayer.cmplayer2.Width = CPlayer.cmplayer2.Width - 5
                    End If
                    If PicOption2.Text = 3 Then
                        CPlayer.cmplayer3.Width = CPlayer.cmplayer3.Width - 5
                    End If
                    If PicOption2.Text = 4 Then
                        CPlayer.cmplayer4.Width = CPlayer.cmplayer4.Width - 5
                    End If
                    If PicOption2.Text = 5 Then
                        CPlayer.cmplayer5.Width = CPlayer.cmplayer5.Width - 5
                    End If
                    If PicOption2.Text = 6 Then
                        CPlayer.cmplayer6.Width = CPlayer.cmplayer6.Width - 5
                    End If
                    If PicOption2.Text = 7 Then
                        CPlayer.cmplayer7.Width = CPlayer.cmplayer7.Width - 5
                    End If
                    If PicOption2.Text = 8 Then
                        CPlayer.cmplayer8.Width = CPlayer.cmplayer8.Width - 5
                    End If
                End If
            End If

            ' Main picture frames are the DjPicbox controls on CPlayer. They share PicOption with
            ' playlists, so with both options checked and the text 4, ChordsDJList4 and DjPicbox4
            ' shrink together.
            If MainPicRbtn.Checked = True Then
                If PicOption.Text < 1 Or PicOption.Text >= 9 Then
                    Timer3.Stop()
                    MsgBox("Enter Picture Frame from: 1 - 8" + Chr(13) + "Entre el Cuadro de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information)
                Else
                    If PicOption.Text = 1 Then
                        CPlayer.DjPicbox1.Width = CPlayer.DjPicbox1.Width - 5
                    End If
                    If PicOption.Text = 2 Then
                        CPlayer.DjPicbox2.Width = CPlayer.DjPicbox2.Width - 5
                    End If
                    If PicOption.Text = 3 Then
                        CPlayer.DjPicbox3.Width = CPlayer.DjPicbox3.Width - 5
                    End If
                    If PicOption.Text = 4 Then
                        CPlayer.DjPicbox4.Width = CPlayer.DjPicbox4.Width - 5
                    End If
                    If PicOption.Text = 5 Then
                        CPlayer.DjPicbox5.Width = CPlayer.DjPicbox5.Width - 5
                    End If
                    If PicOption.Text = 6 Then
                        CPlayer.DjPicbox6.Width = CPlayer.DjPicbox6.Width - 5
                    End If
                    If PicOption.Text = 7 Then
                        CPlayer.DjPicbox7.Width = CPlayer.DjPicbox7.Width - 5
                    End If
                    If PicOption.Text = 8 Then
                        CPlayer.DjPicbox8.Width = CPlayer.DjPicbox8.Width - 5
                    End If
                End If
            End If
            ' External frames are Pic1 to Pic8 on Screener, indexed by the same PicOption number.
            If ExtPicRbtn.Checked = True Then
                If PicOption.Text < 1 Or PicOption.Text >= 9 Then
                    Timer3.Stop()
                    MsgBox("Enter Picture Frame from: 1 - 8" + Chr(13) + "Entre el Cuadro de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information)
                Else
                    If PicOption.Text = 1 Then
                        Screener.Pic1.Width = Screener.Pic1.Width - 5
                    End If
                    If PicOption.Text = 2 Then
                        Screener.Pic2.Width = Screener.Pic2.Width - 5
                    End If
                    If PicOption.Text = 3 Then
                        Screener.Pic3.Width = Screener.Pic3.Width - 5
                    End If
                    If PicOption.Text = 4 Then
                        Screener.Pic4.Width = Screener.Pic4.Width - 5
                    End If
                    If PicOption.Text = 5 Then
                        Screener.Pic5.Width = Screener.Pic5.Width - 5
                    End If
                    If PicOption.Text = 6 Then
                        Screener.Pic6.Width = Screener.Pic6.Width - 5
                    End If
                    If PicOption.Text = 7 Then
                        Screener.Pic7.Width = Screener.Pic7.Width - 5
                    End If
                    If PicOption.Text = 8 Then
                        Screener.Pic8.Width = Screener.Pic8.Width - 5
                    End If
                End If
            End If
            If PopOutPicRbtn.Checked = True Then
                ' Pop-out frames allow 1 to 16, so the upper bound is 17 rather than 9. The
                ' targets are controls on this form rather than on CPlayer or Screener.
                If PicOption.Text < 1 Or PicOption.Text >= 17 Then
                    Timer3.Stop()
                    MsgBox("Enter Picture Frame from: 1 - 16" + Chr(13) + "Entre el Cuadro de la Fotografía desde el: 1 - 16", MsgBoxStyle.Information)
                Else
                    If PicOption.Text = 1 Then
                        CreatePic1.Width = CreatePic1.Width - 5
                    End If
                    If PicOption.Text = 2 Then
                        CreatePic2.Width = CreatePic2.Width - 5
                    End If
                    If PicOption.Text = 3 Then
                        CreatePic3.Width = CreatePic3.Width - 5
                    End If
                    If PicOption.Text = 4 Then
                        CreatePic4.Width = CreatePic4.Width - 5
                    End If
                    If PicOption.Text = 5 Then
                        CreatePic5.Width = CreatePic5.Width - 5
                    End If
                    If PicOption.Text = 6 Then
                        CreatePic6.Width = CreatePic6.Width - 5
                    End If
                    If PicOption.Text = 7 Then
                        CreatePic7.Width = CreatePic7.Width - 5
                    End If
                    If PicOption.Text = 8 Then
                        CreatePic8.Width = CreatePic8.Width - 5
                    End If
                    If PicOption.Text = 9 Then
                        CreatePic9.Width = CreatePic9.Width - 5
                    End If
                    ' Number 10 resizes PLAYLISTCOLOR instead of a CreatePic control, so typing 10
                    ' narrows that control.
                    If PicOption.Text = 10 Then
                        PLAYLISTCOLOR.Width = PLAYLISTCOLOR.Width - 5
                    End If
                    If PicOption.Text = 11 Then
                        CreatePic11.Width = CreatePic11.Width - 5
                    End If
                    If PicOption.Text = 12 Then
                        CreatePic12.Width = CreatePic12.Width - 5
                    End If
                    If PicOption.Text = 13 Then
                        CreatePic13.Width = CreatePic13.Width - 5
                    End If
                    If PicOption.Text = 14 Then
                        CreatePic14.Width = CreatePic14.Width - 5
                    End If
                    If PicOption.Text = 15 Then
                        CreatePic15.Width = CreatePic15.Width - 5
                    End If
                    If PicOption.Text = 16 Then
                        CreatePic16.Width = CreatePic16.Width - 5
                    End If
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Releasing the mouse ends the step-by-step resize. The timer is stopped when the checked
    ''' option's number matches a branch, or fails its range test.
    ''' </summary>
    Private Sub FrameBottomChange_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FrameBottomChange.MouseUp
        ' The only timer stopped in this handler is Timer4. Timer3, which drives the narrowing in
        ' Timer3_Tick, is not touched here. Exceptions are swallowed by the empty Catch, and
        ' Timer4 is left in whatever state it had reached.
        Try
            ' The whole-player and Flash options stop Timer4 without looking at any number.
            If MainControlRbtn.Checked = True Then
                Timer4.Stop()
            End If
            If FlashPicRbtn.Checked = True Then
                Timer4.Stop()
            End If
            ' Every branch in range does the same Stop. The per-number tests only decide whether
            ' the number is a whole value in range. An out-of-range number stops the timer before
            ' its message; a fractional one leaves it running.
            If MainPlayListsRbtn.Checked = True Then
                ' Empty or non-numeric text gets the message before any conversion.
                If Not IsNumeric(PicOption.Text) OrElse (PicOption.Text < 1 Or PicOption.Text >= 9) Then
                    ' Timer4 is stopped before the message box appears, so the release still ends
                    ' the resize even when the number is rejected.
                    Timer4.Stop()
                    MsgBox("Enter Playlist from: 1 - 8" + Chr(13) + "Entre el número del Listado desde el: 1 - 8", MsgBoxStyle.Information)
                Else
                    ' The text is compared numerically, so 3 and 3.0 both convert to 3 and match
                    ' this third test. Each of these tests leads to the same single Stop call.
                    If PicOption.Text = 1 Then
                        Timer4.Stop()
                    End If
                    If PicOption.Text = 2 Then
                        Timer4.Stop()
                    End If
                    If PicOption.Text = 3 Then
                        Timer4.Stop()
                    End If
                    If PicOption.Text = 4 Then
                        Timer4.Stop()
                    End If
                    If PicOption.Text = 5 Then
                        Timer4.Stop()
                    End If
                    If PicOption.Text = 6 Then
                        Timer4.Stop()
                    End If
                    If PicOption.Text = 7 Then
                        Timer4.Stop()
                    End If
                    If PicOption.Text = 8 Then
                        Timer4.Stop()
                    End If
                End If
            End If
            If MainPlayersViewRbtn.Checked = True Then
                ' Players viewers are checked against PicOption2, matching the source the tick
                ' handler uses for them.
                If Not IsNumeric(PicOption2.Text) OrElse (PicOption2.Text < 1 Or PicOption2.Text >= 9) Then
                    Timer4.Stop()
                    MsgBox("Enter Players Viewer from: 1 - 8" + Chr(13) + "Entre el número del Visualizador del Reproductor desde el: 1 - 8", MsgBoxStyle.Information)
                Else
                    ' Whichever of 1 to 8 is typed, the effect is the same Stop; the separate
                    ' tests only confirm that the value is whole.
                    If PicOption2.Text = 1 Then
                        Timer4.Stop()
                    End If
                    If PicOption2.Text = 2 Then
                        Timer4.Stop()
                    End If
                    If PicOption2.Text = 3 Then
                        Timer4.Stop()
                    End If
                    If PicOption2.Text = 4 Then
                        Timer4.Stop()
                    End If
                    If PicOption2.Text = 5 Then
                        Timer4.Stop()
                    End If
                    If PicOption2.Text = 6 Then
                        Timer4.Stop()
                    End If
                    If PicOption2.Text = 7 Then
                        Timer4.Stop()
                    End If
                    If PicOption2.Text = 8 Then
                        Timer4.Stop()
                    End If
                End If
            End If
            If MainPicRbtn.Checked = True Then
                ' The main-picture check matches the playlist check line for line. Both read
                ' PicOption and accept 1 to 8.
                If Not IsNumeric(PicOption.Text) OrElse (PicOption.Text < 1 Or PicOption.Text >= 9) Then
                    Timer4.Stop()
                    MsgBox("Enter Picture Frame from: 1 - 8" + Chr(13) + "Entre el Cuadro de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information)
                Else
                    If PicOption.Text = 1 Then
                        Timer4.Stop()
                    End If
                    If PicOption.Text = 2 Then
                        Timer4.Stop()
                    End If
                    If PicOption.Text = 3 Then
                        Timer4.Stop()
                    End If
                    If PicOption.Text = 4 Then
                        Timer4.Stop()
                    End If
                    If PicOption.Text = 5 Then
                        Timer4.Stop()
                    End If
                    If PicOption.Text = 6 Then
                        Timer4.Stop()
                    End If
                    If PicOption.Text = 7 Then
                        Timer4.Stop()
                    End If
                    If PicOption.Text = 8 Then
                        Timer4.Stop()
                    End If
                End If
            End If
            ' The external-frame option reads PicOption against the same 1 to 8 range and applies
            ' the same stop rules.
            If ExtPicRbtn.Checked = True Then
                If Not IsNumeric(PicOption.Text) OrElse (PicOption.Text < 1 Or PicOption.Text >= 9) Then
                    Timer4.Stop()
                    MsgBox("Enter Picture Frame from: 1 - 8" + Chr(13) + "Entre el Cuadro de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information)
                Else
                    If PicOption.Text = 1 Then
                        Timer4.Stop()
                    End If
                    If PicOption.Text = 2 Then
                        Timer4.Stop()
                    End If
                    If PicOption.Text = 3 Then
                        Timer4.Stop()
                    End If
                    If PicOption.Text = 4 Then
                        Timer4.Stop()
                    End If
                    If PicOption.Text = 5 Then
                        Timer4.Stop()
                    End If
                    If PicOption.Text = 6 Then
                        Timer4.Stop()
                    End If
                    If PicOption.Text = 7 Then
                        Timer4.Stop()
                    End If
                    If PicOption.Text = 8 Then
                        Timer4.Stop()
                    End If
                End If
            End If
            If PopOutPicRbtn.Checked = True Then
                ' Pop-out frames use the wider range: 12 passes and stops Timer4 at its own test,
                ' while 17 stops Timer4 and then shows the 1 to 16 message.
                If Not IsNumeric(PicOption.Text) OrElse (PicOption.Text < 1 Or PicOption.Text >= 17) Then
                    Timer4.Stop()
                    MsgBox("Enter Picture Frame from: 1 - 16" + Chr(13) + "Entre el Cuadro de la Fotografía desde el: 1 - 16", MsgBoxStyle.Information)
                Else
                    If PicOption.Text = 1 Then
                        Timer4.Stop()
                    End If
                    If PicOption.Text = 2 Then
                        Timer4.Stop()
                    End If
                    If PicOption.Text = 3 Then
                        Timer4.Stop()
                    End If
                    If PicOption.Text = 4 Then
                        Timer4.Stop()
                    End If
                    If PicOption.Text = 5 Then
                        Timer4.Stop()
                    End If
                    If PicOption.Text = 6 Then
                        Timer4.Stop()
                    End If
                    If PicOption.Text = 7 Then
                        Timer4.Stop()
                    End If
                    If PicOption.Text = 8 Then
                        Timer4.Stop()
                    End If
                    ' Numbers 9 to 16 are accepted only under the pop-out option. Under every
                    ' other option they fail the range test and produce its message.
                    If PicOption.Text = 9 Then
                        Timer4.Stop()
                    End If
                    If PicOption.Text = 10 Then
                        Timer4.Stop()
                    End If
                    If PicOption.Text = 11 Then
                        Timer4.Stop()
                    End If
                    If PicOption.Text = 12 Then
                        Timer4.Stop()
                    End If
                    If PicOption.Text = 13 Then
                        Timer4.Stop()
                    End If
                    If PicOption.Text = 14 Then
                        Timer4.Stop()
                    End If
                    If PicOption.Text = 15 Then
                        Timer4.Stop()
                    End If
                    ' Sixteen is the last accepted value, which matches the bound of 17 in the
                    ' range test above.
                    If PicOption.Text = 16 Then
                        Timer4.Stop()
                    End If
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub


End Class

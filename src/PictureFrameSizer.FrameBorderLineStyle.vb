' Sets a single fixed-line border on the windows and frames this form manages when BorderStyle2 is
' clicked. First the number typed in PicOptionColor is checked, and the click goes on only when it
' lies from 1 up to below 17. Then CPlayer may get a fixed single window border. After that, the
' AllSimultaneousFrmClr check box picks one of two paths: every visible frame gets FixedSingle on
' Panel1 to Panel4, or only the frame whose number was typed does. The sixteen frames are
' CreatePic1 to CreatePic9, PLAYLISTCOLOR as number 10, and CreatePic11 to CreatePic16, and a
' hidden frame is never touched. Option Compare Text would make string comparisons ignore case,
' but every comparison in this handler is numeric after CDbl.
Option Compare Text

Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Applies FixedSingle borders on click. Empty or non-numeric text gets the range notice. Any
    ''' exception falls into the empty Catch, so the click then does nothing and shows no notice.
    ''' </summary>
    Private Sub BorderStyle2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BorderStyle2.Click
        ' The Try wraps the whole body and nothing is rolled back. If an exception is raised
        ' partway through, every frame and panel already set keeps FixedSingle, and the frames
        ' after that point keep their old border.
        Try
            ' Any value from 1 up to just below 17 passes, so 16 passes while 0, 17 or text that
            ' is not a number shows the notice and ends the click. Or evaluates both sides, so
            ' CDbl runs twice on the same text.
            If Not IsNumeric(PicOptionColor.Text) OrElse (CDbl(PicOptionColor.Text) < 1 Or CDbl(PicOptionColor.Text) >= 17) Then
                ' Chr(13) splits the notice into an English line and a Spanish line. The same text
                ' is used later in the handler, so keep both copies in step when the accepted
                ' range changes.
                MsgBox("Enter The Inner Frame Number from: 1 - 16" + Chr(13) + "Entre el Número del Cuadro Interno desde el: 1 - 16", MsgBoxStyle.Information)
                ' Leaving here comes before any border change. Bad input leaves CPlayer and every
                ' frame untouched, even when AllSimultaneousFrmClr is checked and the number would
                ' not otherwise matter.
                Exit Sub
            End If

            ' This runs on both paths, before the check box is read, and only when MainControlRbtn
            ' is checked. Nothing resets CPlayer when the button is not checked, so a FixedSingle
            ' border set by an earlier click stays.
            If MainControlRbtn.Checked Then CPlayer.FormBorderStyle = FormBorderStyle.FixedSingle

            'all frames
            If AllSimultaneousFrmClr.CheckState = CheckState.Checked Then

                ' On this path the typed number has only been validated and picks nothing. For
                ' example, with the box checked, typing 5 still changes every visible frame, not
                ' just frame 5.
                If CreatePic1.Visible = True Then
                    ' All four panels of a frame are set together, so its panels end up matching.
                    ' A frame that is hidden now keeps whatever border it had, even if it is shown
                    ' later, until another click runs while it is visible.
                    CreatePic1.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic1.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic1.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic1.Panel4.BorderStyle = BorderStyle.FixedSingle
                End If

                ' Each frame is tested on its own If, so any mix of visible and hidden frames
                ' works. For example, if only frames 2 and 7 are visible, only their eight panels
                ' change.
                If CreatePic2.Visible = True Then
                    CreatePic2.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic2.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic2.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic2.Panel4.BorderStyle = BorderStyle.FixedSingle
                End If

                ' The order of the frame blocks matters only when something throws: frames before
                ' the failing one are already changed, and later ones are not.
                If CreatePic3.Visible = True Then
                    CreatePic3.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic3.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic3.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic3.Panel4.BorderStyle = BorderStyle.FixedSingle
                End If

                If CreatePic4.Visible = True Then
                    CreatePic4.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic4.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic4.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic4.Panel4.BorderStyle = BorderStyle.FixedSingle
                End If

                If CreatePic5.Visible = True Then
                    CreatePic5.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic5.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic5.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic5.Panel4.BorderStyle = BorderStyle.FixedSingle
                End If

                If CreatePic6.Visible = True Then
                    CreatePic6.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic6.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic6.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic6.Panel4.BorderStyle = BorderStyle.FixedSingle
                End If

                If CreatePic7.Visible = True Then
                    CreatePic7.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic7.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic7.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic7.Panel4.BorderStyle = BorderStyle.FixedSingle
                End If

                If CreatePic8.Visible = True Then
                    CreatePic8.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic8.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic8.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic8.Panel4.BorderStyle = BorderStyle.FixedSingle
                End If

                If CreatePic9.Visible = True Then
                    CreatePic9.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic9.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic9.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic9.Panel4.BorderStyle = BorderStyle.FixedSingle
                End If

                ' PLAYLISTCOLOR takes the tenth place in this list and answers to number 10 on the
                ' single-frame path, so it must be kept in both lists when frames are added or
                ' renumbered.
                If PLAYLISTCOLOR.Visible = True Then
                    PLAYLISTCOLOR.Panel1.BorderStyle = BorderStyle.FixedSingle
                    PLAYLISTCOLOR.Panel2.BorderStyle = BorderStyle.FixedSingle
                    PLAYLISTCOLOR.Panel3.BorderStyle = BorderStyle.FixedSingle
                    PLAYLISTCOLOR.Panel4.BorderStyle = BorderStyle.FixedSingle
                End If

                ' From here on the control suffix matches the frame number again, as CreatePic11
                ' through CreatePic16.
                If CreatePic11.Visible = True Then
                    CreatePic11.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic11.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic11.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic11.Panel4.BorderStyle = BorderStyle.FixedSingle
                End If

                If CreatePic12.Visible = True Then
                    CreatePic12.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic12.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic12.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic12.Panel4.BorderStyle = BorderStyle.FixedSingle
                End If

                If CreatePic13.Visible = True Then
                    CreatePic13.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic13.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic13.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic13.Panel4.BorderStyle = BorderStyle.FixedSingle
                End If

                If CreatePic14.Visible = True Then
                    CreatePic14.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic14.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic14.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic14.Panel4.BorderStyle = BorderStyle.FixedSingle
                End If

                If CreatePic15.Visible = True Then
                    CreatePic15.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic15.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic15.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic15.Panel4.BorderStyle = BorderStyle.FixedSingle
                End If

                ' This is the last of the sixteen frames. A new frame needs a block here, a
                ' numbered block on the single-frame path, and a wider range in both range checks
                ' and in the notice text.
                If CreatePic16.Visible = True Then
                    CreatePic16.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic16.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic16.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic16.Panel4.BorderStyle = BorderStyle.FixedSingle
                End If
            ElseIf CDbl(PicOptionColor.Text) < 1 Or CDbl(PicOptionColor.Text) >= 17 Then
                MsgBox("Enter The Inner Frame Number from: 1 - 16" + Chr(13) + "Entre el Número del Cuadro Interno desde el: 1 - 16", MsgBoxStyle.Information)
            Else

                'Current frames

                'INNER FRAME NUMBER 1 (SELECTION)
                If CDbl(PicOptionColor.Text) = 1 AndAlso CreatePic1.Visible = True Then
                    ' Every frame compares the converted number, so "01" also selects frame 1.
                    ' Each frame has its own If rather than ElseIf, so every test runs, but the
                    ' numbers differ and at most one frame matches.
                    CreatePic1.Panel1.BorderStyle = BorderStyle.FixedSingle
                    ' AndAlso reads Visible only when the number matches. If frame 1 is typed but
                    ' CreatePic1 is hidden, nothing changes on this path and no notice is shown,
                    ' so the click looks as if it did nothing.
                    CreatePic1.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic1.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic1.Panel4.BorderStyle = BorderStyle.FixedSingle
                End If

                'INNER FRAME NUMBER 2 (SELECTION)
                If CDbl(PicOptionColor.Text) = 2 AndAlso CreatePic2.Visible = True Then
                    ' This compares the converted number too, so "2" or "02" selects this frame.
                    CreatePic2.Panel1.BorderStyle = BorderStyle.FixedSingle
                    ' The panels are set in order from Panel1 to Panel4. If one assignment throws,
                    ' the earlier panels of this frame keep FixedSingle and the Catch hides the
                    ' failure.
                    CreatePic2.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic2.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic2.Panel4.BorderStyle = BorderStyle.FixedSingle
                End If

                'INNER FRAME NUMBER 3 (SELECTION)
                If CDbl(PicOptionColor.Text) = 3 AndAlso CreatePic3.Visible = True Then
                    ' Only the selected frame changes here, and other visible frames keep their
                    ' current border. Clicking with different numbers, or switching between the
                    ' two paths, can leave frames with mixed borders.
                    CreatePic3.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic3.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic3.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic3.Panel4.BorderStyle = BorderStyle.FixedSingle
                End If

                'INNER FRAME NUMBER 4 (SELECTION)
                If CDbl(PicOptionColor.Text) = 4 AndAlso CreatePic4.Visible = True Then
                    CreatePic4.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic4.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic4.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic4.Panel4.BorderStyle = BorderStyle.FixedSingle
                End If

                'INNER FRAME NUMBER 5 (SELECTION)
                If CDbl(PicOptionColor.Text) = 5 AndAlso CreatePic5.Visible = True Then
                    CreatePic5.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic5.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic5.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic5.Panel4.BorderStyle = BorderStyle.FixedSingle
                End If

                'INNER FRAME NUMBER 6 (SELECTION)
                If CDbl(PicOptionColor.Text) = 6 AndAlso CreatePic6.Visible = True Then
                    CreatePic6.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic6.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic6.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic6.Panel4.BorderStyle = BorderStyle.FixedSingle
                End If

                'INNER FRAME NUMBER 7 (SELECTION)
                If CDbl(PicOptionColor.Text) = 7 AndAlso CreatePic7.Visible = True Then
                    CreatePic7.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic7.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic7.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic7.Panel4.BorderStyle = BorderStyle.FixedSingle
                End If

                'INNER FRAME NUMBER 8 (SELECTION)
                If CDbl(PicOptionColor.Text) = 8 AndAlso CreatePic8.Visible = True Then
                    CreatePic8.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic8.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic8.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic8.Panel4.BorderStyle = BorderStyle.FixedSingle
                End If

                'INNER FRAME NUMBER 9 (SELECTION)
                If CDbl(PicOptionColor.Text) = 9 AndAlso CreatePic9.Visible = True Then
                    CreatePic9.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic9.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic9.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic9.Panel4.BorderStyle = BorderStyle.FixedSingle
                End If

                'INNER FRAME NUMBER 10 (SELECTION)
                If CDbl(PicOptionColor.Text) = 10 AndAlso PLAYLISTCOLOR.Visible = True Then
                    ' Typing 10 selects PLAYLISTCOLOR rather than a CreatePic control, which
                    ' matches its place in the all-frames list above.
                    PLAYLISTCOLOR.Panel1.BorderStyle = BorderStyle.FixedSingle
                    PLAYLISTCOLOR.Panel2.BorderStyle = BorderStyle.FixedSingle
                    PLAYLISTCOLOR.Panel3.BorderStyle = BorderStyle.FixedSingle
                    PLAYLISTCOLOR.Panel4.BorderStyle = BorderStyle.FixedSingle
                End If

                'INNER FRAME NUMBER 11 (SELECTION)
                If CDbl(PicOptionColor.Text) = 11 AndAlso CreatePic11.Visible = True Then
                    ' Each number test converts the text again with CDbl instead of reusing one
                    ' value, so every block reads PicOptionColor as it stands at that moment.
                    CreatePic11.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic11.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic11.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic11.Panel4.BorderStyle = BorderStyle.FixedSingle
                End If

                'INNER FRAME NUMBER 12 (SELECTION)
                If CDbl(PicOptionColor.Text) = 12 AndAlso CreatePic12.Visible = True Then
                    CreatePic12.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic12.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic12.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic12.Panel4.BorderStyle = BorderStyle.FixedSingle
                End If

                'INNER FRAME NUMBER 13 (SELECTION)
                If CDbl(PicOptionColor.Text) = 13 AndAlso CreatePic13.Visible = True Then
                    CreatePic13.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic13.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic13.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic13.Panel4.BorderStyle = BorderStyle.FixedSingle
                End If

                'INNER FRAME NUMBER 14 (SELECTION)
                If CDbl(PicOptionColor.Text) = 14 AndAlso CreatePic14.Visible = True Then
                    CreatePic14.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic14.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic14.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic14.Panel4.BorderStyle = BorderStyle.FixedSingle
                End If

                'INNER FRAME NUMBER 15 (SELECTION)
                If CDbl(PicOptionColor.Text) = 15 AndAlso CreatePic15.Visible = True Then
                    CreatePic15.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic15.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic15.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic15.Panel4.BorderStyle = BorderStyle.FixedSingle
                End If

                'INNER FRAME NUMBER 16 (SELECTION)
                If CDbl(PicOptionColor.Text) = 16 AndAlso CreatePic16.Visible = True Then
                    ' 16 is the highest whole number the range check lets through. A fraction such
                    ' as 16.5 or 1.5 also passes, because the test is below 17, but it equals no
                    ' frame number. Then this path changes no frame, and only CPlayer may have
                    ' changed.
                    CreatePic16.Panel1.BorderStyle = BorderStyle.FixedSingle
                    CreatePic16.Panel2.BorderStyle = BorderStyle.FixedSingle
                    CreatePic16.Panel3.BorderStyle = BorderStyle.FixedSingle
                    CreatePic16.Panel4.BorderStyle = BorderStyle.FixedSingle
                End If
            End If 'only current frame
        Catch
        End Try
    End Sub

End Class

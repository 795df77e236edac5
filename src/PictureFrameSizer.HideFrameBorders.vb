' Hides the four border panels (Panel1 to Panel4) of the picture form's inner frames when the
' CPanelsOFF button is clicked. The AllSimultaneousFrmClr check box picks the mode: when it is
' checked, every visible frame among CreatePic1 to CreatePic9, PLAYLISTCOLOR and CreatePic11 to
' CreatePic16 loses its borders. Otherwise only the frame whose number, 1 to 16, is typed in the
' PicOptionColor text box is affected. The check box and the text box must be set before the
' click, because the handler reads both only at that moment. A frame is changed only while its own
' Visible property is true.
Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hides the four border panels of open inner frames, either every frame or the one numbered in
    ''' PicOptionColor. It only hides panels and never shows them again. In single-frame mode, text
    ''' that is not a number gets the range notice. The empty Catch swallows every error, so a failure part way leaves
    ''' the earlier panels hidden and gives no notice.
    ''' </summary>
    Private Sub CPanelsOFF_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CPanelsOFF.Click
        ' The Try wraps both modes, so a failure in either branch ends the handler at once, and
        ' later frames in the sequence are left as they were.
        Try
            ' Only the Checked state selects all frames. Unchecked and Indeterminate both fall
            ' through to the single-frame branch. In all-frames mode PicOptionColor is never read,
            ' so an empty or non-numeric entry causes no notice there.
            If AllSimultaneousFrmClr.CheckState = CheckState.Checked Then 'All Inner Frames
                ' The frame's own visibility gates the change. A frame that is hidden at click
                ' time keeps its border panels as they were, so showing that frame later brings
                ' back its old borders.
                If CreatePic1.Visible = True Then
                    ' The four assignments are independent of one another, so their order does not
                    ' matter. Each one only sets Visible to False, so clicking again on a frame
                    ' whose borders are already hidden changes nothing.
                    CreatePic1.Panel1.Visible = False
                    CreatePic1.Panel2.Visible = False
                    CreatePic1.Panel3.Visible = False
                    CreatePic1.Panel4.Visible = False
                End If
                If CreatePic2.Visible = True Then
                    CreatePic2.Panel1.Visible = False
                    CreatePic2.Panel2.Visible = False
                    CreatePic2.Panel3.Visible = False
                    CreatePic2.Panel4.Visible = False
                End If
                If CreatePic3.Visible = True Then
                    CreatePic3.Panel1.Visible = False
                    CreatePic3.Panel2.Visible = False
                    CreatePic3.Panel3.Visible = False
                    CreatePic3.Panel4.Visible = False
                End If
                If CreatePic4.Visible = True Then
                    CreatePic4.Panel1.Visible = False
                    CreatePic4.Panel2.Visible = False
                    CreatePic4.Panel3.Visible = False
                    CreatePic4.Panel4.Visible = False
                End If
                If CreatePic5.Visible = True Then
                    CreatePic5.Panel1.Visible = False
                    CreatePic5.Panel2.Visible = False
                    CreatePic5.Panel3.Visible = False
                    CreatePic5.Panel4.Visible = False
                End If
                If CreatePic6.Visible = True Then
                    CreatePic6.Panel1.Visible = False
                    CreatePic6.Panel2.Visible = False
                    CreatePic6.Panel3.Visible = False
                    CreatePic6.Panel4.Visible = False
                End If
                If CreatePic7.Visible = True Then
                    CreatePic7.Panel1.Visible = False
                    CreatePic7.Panel2.Visible = False
                    CreatePic7.Panel3.Visible = False
                    CreatePic7.Panel4.Visible = False
                End If
                If CreatePic8.Visible = True Then
                    CreatePic8.Panel1.Visible = False
                    CreatePic8.Panel2.Visible = False
                    CreatePic8.Panel3.Visible = False
                    CreatePic8.Panel4.Visible = False
                End If
                If CreatePic9.Visible = True Then
                    CreatePic9.Panel1.Visible = False
                    CreatePic9.Panel2.Visible = False
                    CreatePic9.Panel3.Visible = False
                    CreatePic9.Panel4.Visible = False
                End If
                ' The tenth slot in the sequence is PLAYLISTCOLOR, not a control named
                ' CreatePic10. It is handled with the same four panels as the others, and number
                ' 10 in the single-frame branch maps to this same control.
                If PLAYLISTCOLOR.Visible = True Then
                    PLAYLISTCOLOR.Panel1.Visible = False
                    PLAYLISTCOLOR.Panel2.Visible = False
                    PLAYLISTCOLOR.Panel3.Visible = False
                    PLAYLISTCOLOR.Panel4.Visible = False
                End If
                If CreatePic11.Visible = True Then
                    CreatePic11.Panel1.Visible = False
                    CreatePic11.Panel2.Visible = False
                    CreatePic11.Panel3.Visible = False
                    CreatePic11.Panel4.Visible = False
                End If
                If CreatePic12.Visible = True Then
                    CreatePic12.Panel1.Visible = False
                    CreatePic12.Panel2.Visible = False
                    CreatePic12.Panel3.Visible = False
                    CreatePic12.Panel4.Visible = False
                End If
                If CreatePic13.Visible = True Then
                    CreatePic13.Panel1.Visible = False
                    CreatePic13.Panel2.Visible = False
                    CreatePic13.Panel3.Visible = False
                    CreatePic13.Panel4.Visible = False
                End If
                If CreatePic14.Visible = True Then
                    CreatePic14.Panel1.Visible = False
                    CreatePic14.Panel2.Visible = False
                    CreatePic14.Panel3.Visible = False
                    CreatePic14.Panel4.Visible = False
                End If
                If CreatePic15.Visible = True Then
                    CreatePic15.Panel1.Visible = False
                    CreatePic15.Panel2.Visible = False
                    CreatePic15.Panel3.Visible = False
                    CreatePic15.Panel4.Visible = False
                End If
                ' This is the last of the sixteen frames. The set covered here must match the
                ' numbers 1 to 16 accepted by the range check below, or a frame would be reachable
                ' in one mode but not the other.
                If CreatePic16.Visible = True Then
                    CreatePic16.Panel1.Visible = False
                    CreatePic16.Panel2.Visible = False
                    CreatePic16.Panel3.Visible = False
                    CreatePic16.Panel4.Visible = False
                End If
            Else
                ' The text is converted to a number at each comparison. Text that is not numeric
                ' gets the notice too. Because Or evaluates both sides, the text is converted twice
                ' here. A value such as 2.5 passes this check but equals none of the numbers
                ' below, so nothing is hidden and no notice is shown.
                If Not IsNumeric(PicOptionColor.Text) OrElse (PicOptionColor.Text < 1 Or PicOptionColor.Text >= 17) Then
                    ' The notice is shown for empty text, since IsNumeric rejects it and OrElse
                    ' then skips the comparisons. Worked cases: "0" gives 0 < 1 and "17" gives 17
                    ' >= 17, so both get the notice. Chr(13) breaks the message into its English
                    ' and Spanish lines.
                    MsgBox("Enter The Inner Frame Number from: 1 - 16" & Chr(13) & "Entre el Número del Cuadro Interno desde el: 1 - 16", MsgBoxStyle.Information)
                Else
                    ' The sixteen tests are separate If blocks, not ElseIf, so the text is
                    ' converted and compared against every number on each click. Because the
                    ' values are distinct, at most one block can match. Example: "07" passes
                    ' IsNumeric, converts to 7, lies in 1 to 16 and matches only the block for 7,
                    ' so CreatePic7 loses its borders if it is visible.
                    If PicOptionColor.Text = 1 Then
                        ' A matching number does nothing when its frame is currently hidden, and
                        ' no notice is given in that case either.
                        If CreatePic1.Visible = True Then
                            CreatePic1.Panel1.Visible = False
                            CreatePic1.Panel2.Visible = False
                            CreatePic1.Panel3.Visible = False
                            CreatePic1.Panel4.Visible = False
                        End If
                    End If
                    If PicOptionColor.Text = 2 Then
                        If CreatePic2.Visible = True Then
                            CreatePic2.Panel1.Visible = False
                            CreatePic2.Panel2.Visible = False
                            CreatePic2.Panel3.Visible = False
                            CreatePic2.Panel4.Visible = False
                        End If
                    End If
                    If PicOptionColor.Text = 3 Then
                        If CreatePic3.Visible = True Then
                            CreatePic3.Panel1.Visible = False
                            CreatePic3.Panel2.Visible = False
                            CreatePic3.Panel3.Visible = False
                            CreatePic3.Panel4.Visible = False
                        End If
                    End If
                    If PicOptionColor.Text = 4 Then
                        If CreatePic4.Visible = True Then
                            CreatePic4.Panel1.Visible = False
                            CreatePic4.Panel2.Visible = False
                            CreatePic4.Panel3.Visible = False
                            CreatePic4.Panel4.Visible = False
                        End If
                    End If
                    If PicOptionColor.Text = 5 Then
                        If CreatePic5.Visible = True Then
                            CreatePic5.Panel1.Visible = False
                            CreatePic5.Panel2.Visible = False
                            CreatePic5.Panel3.Visible = False
                            CreatePic5.Panel4.Visible = False
                        End If
                    End If
                    If PicOptionColor.Text = 6 Then
                        If CreatePic6.Visible = True Then
                            CreatePic6.Panel1.Visible = False
                            CreatePic6.Panel2.Visible = False
                            CreatePic6.Panel3.Visible = False
                            CreatePic6.Panel4.Visible = False
                        End If
                    End If
                    If PicOptionColor.Text = 7 Then
                        If CreatePic7.Visible = True Then
                            CreatePic7.Panel1.Visible = False
                            CreatePic7.Panel2.Visible = False
                            CreatePic7.Panel3.Visible = False
                            CreatePic7.Panel4.Visible = False
                        End If
                    End If
                    If PicOptionColor.Text = 8 Then
                        If CreatePic8.Visible = True Then
                            CreatePic8.Panel1.Visible = False
                            CreatePic8.Panel2.Visible = False
                            CreatePic8.Panel3.Visible = False
                            CreatePic8.Panel4.Visible = False
                        End If
                    End If
                    If PicOptionColor.Text = 9 Then
                        If CreatePic9.Visible = True Then
                            CreatePic9.Panel1.Visible = False
                            CreatePic9.Panel2.Visible = False
                            CreatePic9.Panel3.Visible = False
                            CreatePic9.Panel4.Visible = False
                        End If
                    End If
                    ' Number 10 selects PLAYLISTCOLOR, matching its tenth place in the all-frames
                    ' branch above.
                    If PicOptionColor.Text = 10 Then
                        If PLAYLISTCOLOR.Visible = True Then
                            PLAYLISTCOLOR.Panel1.Visible = False
                            PLAYLISTCOLOR.Panel2.Visible = False
                            PLAYLISTCOLOR.Panel3.Visible = False
                            PLAYLISTCOLOR.Panel4.Visible = False
                        End If
                    End If
                    If PicOptionColor.Text = 11 Then
                        If CreatePic11.Visible = True Then
                            CreatePic11.Panel1.Visible = False
                            CreatePic11.Panel2.Visible = False
                            CreatePic11.Panel3.Visible = False
                            CreatePic11.Panel4.Visible = False
                        End If
                    End If
                    If PicOptionColor.Text = 12 Then
                        If CreatePic12.Visible = True Then
                            CreatePic12.Panel1.Visible = False
                            CreatePic12.Panel2.Visible = False
                            CreatePic12.Panel3.Visible = False
                            CreatePic12.Panel4.Visible = False
                        End If
                    End If
                    If PicOptionColor.Text = 13 Then
                        If CreatePic13.Visible = True Then
                            CreatePic13.Panel1.Visible = False
                            CreatePic13.Panel2.Visible = False
                            CreatePic13.Panel3.Visible = False
                            CreatePic13.Panel4.Visible = False
                        End If
                    End If
                    If PicOptionColor.Text = 14 Then
                        If CreatePic14.Visible = True Then
                            CreatePic14.Panel1.Visible = False
                            CreatePic14.Panel2.Visible = False
                            CreatePic14.Panel3.Visible = False
                            CreatePic14.Panel4.Visible = False
                        End If
                    End If
                    If PicOptionColor.Text = 15 Then
                        If CreatePic15.Visible = True Then
                            CreatePic15.Panel1.Visible = False
                            CreatePic15.Panel2.Visible = False
                            CreatePic15.Panel3.Visible = False
                            CreatePic15.Panel4.Visible = False
                        End If
                    End If
                    ' 16 is the highest number the range check lets through. Text such as "16.0"
                    ' also converts to 16 and reaches this block, because the comparison is
                    ' numeric, not textual.
                    If PicOptionColor.Text = 16 Then
                        If CreatePic16.Visible = True Then
                            CreatePic16.Panel1.Visible = False
                            CreatePic16.Panel2.Visible = False
                            CreatePic16.Panel3.Visible = False
                            CreatePic16.Panel4.Visible = False
                        End If
                    End If
                End If
            End If
        Catch
        End Try
    End Sub

End Class

' Lets the user pick one colour and paint it onto the four inner border panels of the picture
' frames on this form. It can paint every visible frame at once or a single frame chosen by
' number. ChngInnerFrmClrs_Click is the only method here: the AllSimultaneousFrmClr check box
' picks the mode and the PicOptionColor text box picks the frame. Both paths share ColorDialog1,
' which is read after any result other than Cancel and reset after Cancel, so the colour it opens
' with depends on the previous click. Frames 1 to 9 and 11 to 16 are the CreatePic controls with
' those numbers, and frame 10 is PLAYLISTCOLOR. Option Compare Text makes the quoted-text tests
' below compare strings as text, which for the plain digit strings used here gives the same
' outcome as a binary compare.
Option Compare Text

Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on each click of ChngInnerFrmClrs and opens the dialog at most once per click. In the
    ''' all-frames mode it opens before any frame is looked at. In the single-frame mode it opens
    ''' only after the number passes validation, so an invalid number never shows the dialog.
    ''' </summary>
    Private Sub ChngInnerFrmClrs_Click(sender As System.Object, e As System.EventArgs) Handles ChngInnerFrmClrs.Click
        ' Holds the dialog's return value. Only Cancel is ever tested, so any other result, such
        ' as OK, leads to painting.
        Dim result As DialogResult
        ' The Catch at the end has no body. Any exception raised inside ends the handler with no
        ' message. Panels already painted before the exception keep their new colour.
        Try
            ' Only Checked selects the all-frames path. Unchecked and Indeterminate both fall
            ' through to the numbered path.
            If AllSimultaneousFrmClr.CheckState = CheckState.Checked Then
                ' The dialog is shown before any frame's visibility is checked, so it opens even
                ' when no frame is visible. Accepting a colour in that case changes nothing.
                result = ColorDialog1.ShowDialog()
                If result = DialogResult.Cancel Then
                    ' Reset returns ColorDialog1 to its default settings, including its Color.
                    ' After a Cancel, the next dialog therefore opens with the default colour
                    ' rather than the last one accepted. No panel is touched on this path.
                    ColorDialog1.Reset()
                Else
                    ' Only frames whose Visible is True are painted here, and hidden frames keep
                    ' their images and colours. The same eight steps repeat for each of the
                    ' sixteen frames below.
                    If CreatePic1.Visible = True Then
                        ' The background image is cleared before the colour is set because a panel
                        ' draws its background image over its back colour. Without this step, a
                        ' border filled with an image would look unchanged after the colour is
                        ' applied.
                        CreatePic1.Panel1.BackgroundImage = Nothing
                        CreatePic1.Panel2.BackgroundImage = Nothing
                        CreatePic1.Panel3.BackgroundImage = Nothing
                        CreatePic1.Panel4.BackgroundImage = Nothing
                        ' The dialog is shown once, so every frame painted on this path gets the
                        ' same Color value. ColorDialog1.Color is read again for each assignment
                        ' but does not change between reads.
                        CreatePic1.Panel1.BackColor = ColorDialog1.Color
                        CreatePic1.Panel2.BackColor = ColorDialog1.Color
                        CreatePic1.Panel3.BackColor = ColorDialog1.Color
                        CreatePic1.Panel4.BackColor = ColorDialog1.Color
                    End If
                    ' Each frame is tested with its own If rather than ElseIf, so every visible
                    ' frame is painted in one click. For example, with frames 2, 5 and 10 visible,
                    ' those three get the colour and the other thirteen stay as they were.
                    If CreatePic2.Visible = True Then
                        CreatePic2.Panel1.BackgroundImage = Nothing
                        CreatePic2.Panel2.BackgroundImage = Nothing
                        CreatePic2.Panel3.BackgroundImage = Nothing
                        CreatePic2.Panel4.BackgroundImage = Nothing
                        CreatePic2.Panel1.BackColor = ColorDialog1.Color
                        CreatePic2.Panel2.BackColor = ColorDialog1.Color
                        CreatePic2.Panel3.BackColor = ColorDialog1.Color
                        CreatePic2.Panel4.BackColor = ColorDialog1.Color
                    End If
                    If CreatePic3.Visible = True Then
                        CreatePic3.Panel1.BackgroundImage = Nothing
                        CreatePic3.Panel2.BackgroundImage = Nothing
                        CreatePic3.Panel3.BackgroundImage = Nothing
                        CreatePic3.Panel4.BackgroundImage = Nothing
                        CreatePic3.Panel1.BackColor = ColorDialog1.Color
                        CreatePic3.Panel2.BackColor = ColorDialog1.Color
                        CreatePic3.Panel3.BackColor = ColorDialog1.Color
                        CreatePic3.Panel4.BackColor = ColorDialog1.Color
                    End If
                    If CreatePic4.Visible = True Then
                        CreatePic4.Panel1.BackgroundImage = Nothing
                        CreatePic4.Panel2.BackgroundImage = Nothing
                        CreatePic4.Panel3.BackgroundImage = Nothing
                        CreatePic4.Panel4.BackgroundImage = Nothing
                        CreatePic4.Panel1.BackColor = ColorDialog1.Color
                        CreatePic4.Panel2.BackColor = ColorDialog1.Color
                        CreatePic4.Panel3.BackColor = ColorDialog1.Color
                        CreatePic4.Panel4.BackColor = ColorDialog1.Color
                    End If
                    If CreatePic5.Visible = True Then
                        CreatePic5.Panel1.BackgroundImage = Nothing
                        CreatePic5.Panel2.BackgroundImage = Nothing
                        CreatePic5.Panel3.BackgroundImage = Nothing
                        CreatePic5.Panel4.BackgroundImage = Nothing
                        CreatePic5.Panel1.BackColor = ColorDialog1.Color
                        CreatePic5.Panel2.BackColor = ColorDialog1.Color
                        CreatePic5.Panel3.BackColor = ColorDialog1.Color
                        CreatePic5.Panel4.BackColor = ColorDialog1.Color
                    End If
                    If CreatePic6.Visible = True Then
                        CreatePic6.Panel1.BackgroundImage = Nothing
                        CreatePic6.Panel2.BackgroundImage = Nothing
                        CreatePic6.Panel3.BackgroundImage = Nothing
                        CreatePic6.Panel4.BackgroundImage = Nothing
                        CreatePic6.Panel1.BackColor = ColorDialog1.Color
                        CreatePic6.Panel2.BackColor = ColorDialog1.Color
                        CreatePic6.Panel3.BackColor = ColorDialog1.Color
                        CreatePic6.Panel4.BackColor = ColorDialog1.Color
                    End If
                    If CreatePic7.Visible = True Then
                        CreatePic7.Panel1.BackgroundImage = Nothing
                        CreatePic7.Panel2.BackgroundImage = Nothing
                        CreatePic7.Panel3.BackgroundImage = Nothing
                        CreatePic7.Panel4.BackgroundImage = Nothing
                        CreatePic7.Panel1.BackColor = ColorDialog1.Color
                        CreatePic7.Panel2.BackColor = ColorDialog1.Color
                        CreatePic7.Panel3.BackColor = ColorDialog1.Color
                        CreatePic7.Panel4.BackColor = ColorDialog1.Color
                    End If
                    If CreatePic8.Visible = True Then
                        CreatePic8.Panel1.BackgroundImage = Nothing
                        CreatePic8.Panel2.BackgroundImage = Nothing
                        CreatePic8.Panel3.BackgroundImage = Nothing
                        CreatePic8.Panel4.BackgroundImage = Nothing
                        CreatePic8.Panel1.BackColor = ColorDialog1.Color
                        CreatePic8.Panel2.BackColor = ColorDialog1.Color
                        CreatePic8.Panel3.BackColor = ColorDialog1.Color
                        CreatePic8.Panel4.BackColor = ColorDialog1.Color
                    End If
                    If CreatePic9.Visible = True Then
                        CreatePic9.Panel1.BackgroundImage = Nothing
                        CreatePic9.Panel2.BackgroundImage = Nothing
                        CreatePic9.Panel3.BackgroundImage = Nothing
                        CreatePic9.Panel4.BackgroundImage = Nothing
                        CreatePic9.Panel1.BackColor = ColorDialog1.Color
                        CreatePic9.Panel2.BackColor = ColorDialog1.Color
                        CreatePic9.Panel3.BackColor = ColorDialog1.Color
                        CreatePic9.Panel4.BackColor = ColorDialog1.Color
                    End If
                    ' Slot 10 is PLAYLISTCOLOR rather than a CreatePic control. It is handled the
                    ' same way, through the same four panel names, and is painted only when
                    ' visible like the others.
                    If PLAYLISTCOLOR.Visible = True Then
                        PLAYLISTCOLOR.Panel1.BackgroundImage = Nothing
                        PLAYLISTCOLOR.Panel2.BackgroundImage = Nothing
                        PLAYLISTCOLOR.Panel3.BackgroundImage = Nothing
                        PLAYLISTCOLOR.Panel4.BackgroundImage = Nothing
                        PLAYLISTCOLOR.Panel1.BackColor = ColorDialog1.Color
                        PLAYLISTCOLOR.Panel2.BackColor = ColorDialog1.Color
                        PLAYLISTCOLOR.Panel3.BackColor = ColorDialog1.Color
                        PLAYLISTCOLOR.Panel4.BackColor = ColorDialog1.Color
                    End If
                    ' After PLAYLISTCOLOR the CreatePic numbering resumes at 11 and runs to 16, so
                    ' sixteen frames are covered in all.
                    If CreatePic11.Visible = True Then
                        CreatePic11.Panel1.BackgroundImage = Nothing
                        CreatePic11.Panel2.BackgroundImage = Nothing
                        CreatePic11.Panel3.BackgroundImage = Nothing
                        CreatePic11.Panel4.BackgroundImage = Nothing
                        CreatePic11.Panel1.BackColor = ColorDialog1.Color
                        CreatePic11.Panel2.BackColor = ColorDialog1.Color
                        CreatePic11.Panel3.BackColor = ColorDialog1.Color
                        CreatePic11.Panel4.BackColor = ColorDialog1.Color
                    End If
                    If CreatePic12.Visible = True Then
                        CreatePic12.Panel1.BackgroundImage = Nothing
                        CreatePic12.Panel2.BackgroundImage = Nothing
                        CreatePic12.Panel3.BackgroundImage = Nothing
                        CreatePic12.Panel4.BackgroundImage = Nothing
                        CreatePic12.Panel1.BackColor = ColorDialog1.Color
                        CreatePic12.Panel2.BackColor = ColorDialog1.Color
                        CreatePic12.Panel3.BackColor = ColorDialog1.Color
                        CreatePic12.Panel4.BackColor = ColorDialog1.Color
                    End If
                    If CreatePic13.Visible = True Then
                        CreatePic13.Panel1.BackgroundImage = Nothing
                        CreatePic13.Panel2.BackgroundImage = Nothing
                        CreatePic13.Panel3.BackgroundImage = Nothing
                        CreatePic13.Panel4.BackgroundImage = Nothing
                        CreatePic13.Panel1.BackColor = ColorDialog1.Color
                        CreatePic13.Panel2.BackColor = ColorDialog1.Color
                        CreatePic13.Panel3.BackColor = ColorDialog1.Color
                        CreatePic13.Panel4.BackColor = ColorDialog1.Color
                    End If
                    If CreatePic14.Visible = True Then
                        CreatePic14.Panel1.BackgroundImage = Nothing
                        CreatePic14.Panel2.BackgroundImage = Nothing
                        CreatePic14.Panel3.BackgroundImage = Nothing
                        CreatePic14.Panel4.BackgroundImage = Nothing
                        CreatePic14.Panel1.BackColor = ColorDialog1.Color
                        CreatePic14.Panel2.BackColor = ColorDialog1.Color
                        CreatePic14.Panel3.BackColor = ColorDialog1.Color
                        CreatePic14.Panel4.BackColor = ColorDialog1.Color
                    End If
                    If CreatePic15.Visible = True Then
                        CreatePic15.Panel1.BackgroundImage = Nothing
                        CreatePic15.Panel2.BackgroundImage = Nothing
                        CreatePic15.Panel3.BackgroundImage = Nothing
                        CreatePic15.Panel4.BackgroundImage = Nothing
                        CreatePic15.Panel1.BackColor = ColorDialog1.Color
                        CreatePic15.Panel2.BackColor = ColorDialog1.Color
                        CreatePic15.Panel3.BackColor = ColorDialog1.Color
                        CreatePic15.Panel4.BackColor = ColorDialog1.Color
                    End If
                    If CreatePic16.Visible = True Then
                        CreatePic16.Panel1.BackgroundImage = Nothing
                        CreatePic16.Panel2.BackgroundImage = Nothing
                        CreatePic16.Panel3.BackgroundImage = Nothing
                        CreatePic16.Panel4.BackgroundImage = Nothing
                        CreatePic16.Panel1.BackColor = ColorDialog1.Color
                        CreatePic16.Panel2.BackColor = ColorDialog1.Color
                        CreatePic16.Panel3.BackColor = ColorDialog1.Color
                        CreatePic16.Panel4.BackColor = ColorDialog1.Color
                    End If
                End If
            Else
                ' Comparing the text with a number converts it to a number first. For example,
                ' "0", "-3" and "17" all show the notice. Or evaluates both sides every time. Text
                ' that is not a number, such as an empty box, gets the same notice.
                If Not IsNumeric(PicOptionColor.Text) OrElse (PicOptionColor.Text < 1 Or PicOptionColor.Text >= 17) Then
                    ' The notice shows English and Spanish text separated by a carriage return.
                    ' The dialog is not opened, no panel changes, and the box keeps whatever text
                    ' was typed.
                    MsgBox("Enter the Inner Frame Number from: 1 - 16" & vbCr & "Entre el Número del Cuadro Interno desde el: 1 - 16", MsgBoxStyle.Information)
                Else
                    ' The tests against 1 and 9 compare numbers, so "01" or "1.0" converts to 1
                    ' and selects frame 1. The other tests compare against quoted text, so only
                    ' the exact digits match. For example, "02" or "2.5" passes the range check
                    ' above but matches no test, and nothing happens.
                    If PicOptionColor.Text = 1 Then
                        ' Unlike the all-frames path, this path does not check the chosen frame's
                        ' Visible. A hidden frame is still painted and keeps the new colour
                        ' whenever it is next shown.
                        result = ColorDialog1.ShowDialog()
                        If result = DialogResult.Cancel Then
                            ' Cancel here also resets the dialog to its defaults, and the chosen
                            ' frame keeps its current image and colour.
                            ColorDialog1.Reset()
                        Else
                            ' The images are cleared first, as in the all-frames path, because an
                            ' image left in place would cover the new colour.
                            CreatePic1.Panel1.BackgroundImage = Nothing
                            CreatePic1.Panel2.BackgroundImage = Nothing
                            CreatePic1.Panel3.BackgroundImage = Nothing
                            CreatePic1.Panel4.BackgroundImage = Nothing
                            CreatePic1.Panel1.BackColor = ColorDialog1.Color
                            CreatePic1.Panel2.BackColor = ColorDialog1.Color
                            CreatePic1.Panel3.BackColor = ColorDialog1.Color
                            CreatePic1.Panel4.BackColor = ColorDialog1.Color
                        End If
                    End If
                    ' Each number has its own If rather than ElseIf, but one text can equal at
                    ' most one of the sixteen values, so at most one frame is painted. Tracing
                    ' "2": the numeric test against 1 fails because 2 is not 1, and the text test
                    ' here then matches.
                    If PicOptionColor.Text = "2" Then
                        result = ColorDialog1.ShowDialog()
                        If result = DialogResult.Cancel Then
                            ColorDialog1.Reset()
                        Else
                            CreatePic2.Panel1.BackgroundImage = Nothing
                            CreatePic2.Panel2.BackgroundImage = Nothing
                            CreatePic2.Panel3.BackgroundImage = Nothing
                            CreatePic2.Panel4.BackgroundImage = Nothing
                            CreatePic2.Panel1.BackColor = ColorDialog1.Color
                            CreatePic2.Panel2.BackColor = ColorDialog1.Color
                            CreatePic2.Panel3.BackColor = ColorDialog1.Color
                            CreatePic2.Panel4.BackColor = ColorDialog1.Color
                        End If
                    End If
                    If PicOptionColor.Text = "3" Then
                        result = ColorDialog1.ShowDialog()
                        If result = DialogResult.Cancel Then
                            ColorDialog1.Reset()
                        Else
                            CreatePic3.Panel1.BackgroundImage = Nothing
                            CreatePic3.Panel2.BackgroundImage = Nothing
                            CreatePic3.Panel3.BackgroundImage = Nothing
                            CreatePic3.Panel4.BackgroundImage = Nothing
                            CreatePic3.Panel1.BackColor = ColorDialog1.Color
                            CreatePic3.Panel2.BackColor = ColorDialog1.Color
                            CreatePic3.Panel3.BackColor = ColorDialog1.Color
                            CreatePic3.Panel4.BackColor = ColorDialog1.Color
                        End If
                    End If
                    If PicOptionColor.Text = "4" Then
                        result = ColorDialog1.ShowDialog()
                        If result = DialogResult.Cancel Then
                            ColorDialog1.Reset()
                        Else
                            CreatePic4.Panel1.BackgroundImage = Nothing
                            CreatePic4.Panel2.BackgroundImage = Nothing
                            CreatePic4.Panel3.BackgroundImage = Nothing
                            CreatePic4.Panel4.BackgroundImage = Nothing
                            CreatePic4.Panel1.BackColor = ColorDialog1.Color
                            CreatePic4.Panel2.BackColor = ColorDialog1.Color
                            CreatePic4.Panel3.BackColor = ColorDialog1.Color
                            CreatePic4.Panel4.BackColor = ColorDialog1.Color
                        End If
                    End If
                    If PicOptionColor.Text = "5" Then
                        result = ColorDialog1.ShowDialog()
                        If result = DialogResult.Cancel Then
                            ColorDialog1.Reset()
                        Else
                            CreatePic5.Panel1.BackgroundImage = Nothing
                            CreatePic5.Panel2.BackgroundImage = Nothing
                            CreatePic5.Panel3.BackgroundImage = Nothing
                            CreatePic5.Panel4.BackgroundImage = Nothing
                            CreatePic5.Panel1.BackColor = ColorDialog1.Color
                            CreatePic5.Panel2.BackColor = ColorDialog1.Color
                            CreatePic5.Panel3.BackColor = ColorDialog1.Color
                            CreatePic5.Panel4.BackColor = ColorDialog1.Color
                        End If
                    End If
                    If PicOptionColor.Text = "6" Then
                        result = ColorDialog1.ShowDialog()
                        If result = DialogResult.Cancel Then
                            ColorDialog1.Reset()
                        Else
                            CreatePic6.Panel1.BackgroundImage = Nothing
                            CreatePic6.Panel2.BackgroundImage = Nothing
                            CreatePic6.Panel3.BackgroundImage = Nothing
                            CreatePic6.Panel4.BackgroundImage = Nothing
                            CreatePic6.Panel1.BackColor = ColorDialog1.Color
                            CreatePic6.Panel2.BackColor = ColorDialog1.Color
                            CreatePic6.Panel3.BackColor = ColorDialog1.Color
                            CreatePic6.Panel4.BackColor = ColorDialog1.Color
                        End If
                    End If
                    If PicOptionColor.Text = "7" Then
                        result = ColorDialog1.ShowDialog()
                        If result = DialogResult.Cancel Then
                            ColorDialog1.Reset()
                        Else
                            CreatePic7.Panel1.BackgroundImage = Nothing
                            CreatePic7.Panel2.BackgroundImage = Nothing
                            CreatePic7.Panel3.BackgroundImage = Nothing
                            CreatePic7.Panel4.BackgroundImage = Nothing
                            CreatePic7.Panel1.BackColor = ColorDialog1.Color
                            CreatePic7.Panel2.BackColor = ColorDialog1.Color
                            CreatePic7.Panel3.BackColor = ColorDialog1.Color
                            CreatePic7.Panel4.BackColor = ColorDialog1.Color
                        End If
                    End If
                    If PicOptionColor.Text = "8" Then
                        result = ColorDialog1.ShowDialog()
                        If result = DialogResult.Cancel Then
                            ColorDialog1.Reset()
                        Else
                            CreatePic8.Panel1.BackgroundImage = Nothing
                            CreatePic8.Panel2.BackgroundImage = Nothing
                            CreatePic8.Panel3.BackgroundImage = Nothing
                            CreatePic8.Panel4.BackgroundImage = Nothing
                            CreatePic8.Panel1.BackColor = ColorDialog1.Color
                            CreatePic8.Panel2.BackColor = ColorDialog1.Color
                            CreatePic8.Panel3.BackColor = ColorDialog1.Color
                            CreatePic8.Panel4.BackColor = ColorDialog1.Color
                        End If
                    End If
                    ' This test compares with the number 9 rather than the text "9". So "09" or
                    ' "9.0" converts to 9 and selects frame 9, whereas "08" would match no quoted
                    ' test and select nothing.
                    If PicOptionColor.Text = 9 Then
                        result = ColorDialog1.ShowDialog()
                        If result = DialogResult.Cancel Then
                            ColorDialog1.Reset()
                        Else
                            CreatePic9.Panel1.BackgroundImage = Nothing
                            CreatePic9.Panel2.BackgroundImage = Nothing
                            CreatePic9.Panel3.BackgroundImage = Nothing
                            CreatePic9.Panel4.BackgroundImage = Nothing
                            CreatePic9.Panel1.BackColor = ColorDialog1.Color
                            CreatePic9.Panel2.BackColor = ColorDialog1.Color
                            CreatePic9.Panel3.BackColor = ColorDialog1.Color
                            CreatePic9.Panel4.BackColor = ColorDialog1.Color
                        End If
                    End If
                    ' The text "10" selects PLAYLISTCOLOR, the frame in slot 10. As with the other
                    ' quoted tests, "10.0" passes validation but matches nothing here.
                    If PicOptionColor.Text = "10" Then
                        result = ColorDialog1.ShowDialog()
                        If result = DialogResult.Cancel Then
                            ColorDialog1.Reset()
                        Else
                            PLAYLISTCOLOR.Panel1.BackgroundImage = Nothing
                            PLAYLISTCOLOR.Panel2.BackgroundImage = Nothing
                            PLAYLISTCOLOR.Panel3.BackgroundImage = Nothing
                            PLAYLISTCOLOR.Panel4.BackgroundImage = Nothing
                            PLAYLISTCOLOR.Panel1.BackColor = ColorDialog1.Color
                            PLAYLISTCOLOR.Panel2.BackColor = ColorDialog1.Color
                            PLAYLISTCOLOR.Panel3.BackColor = ColorDialog1.Color
                            PLAYLISTCOLOR.Panel4.BackColor = ColorDialog1.Color
                        End If
                    End If
                    ' Frames 11 to 16 follow the same pattern as frame 2. The frame's Visible is
                    ' ignored, and Cancel resets the dialog without painting.
                    If PicOptionColor.Text = "11" Then
                        result = ColorDialog1.ShowDialog()
                        If result = DialogResult.Cancel Then
                            ColorDialog1.Reset()
                        Else
                            CreatePic11.Panel1.BackgroundImage = Nothing
                            CreatePic11.Panel2.BackgroundImage = Nothing
                            CreatePic11.Panel3.BackgroundImage = Nothing
                            CreatePic11.Panel4.BackgroundImage = Nothing
                            CreatePic11.Panel1.BackColor = ColorDialog1.Color
                            CreatePic11.Panel2.BackColor = ColorDialog1.Color
                            CreatePic11.Panel3.BackColor = ColorDialog1.Color
                            CreatePic11.Panel4.BackColor = ColorDialog1.Color
                        End If
                    End If
                    If PicOptionColor.Text = "12" Then
                        result = ColorDialog1.ShowDialog()
                        If result = DialogResult.Cancel Then
                            ColorDialog1.Reset()
                        Else
                            CreatePic12.Panel1.BackgroundImage = Nothing
                            CreatePic12.Panel2.BackgroundImage = Nothing
                            CreatePic12.Panel3.BackgroundImage = Nothing
                            CreatePic12.Panel4.BackgroundImage = Nothing
                            CreatePic12.Panel1.BackColor = ColorDialog1.Color
                            CreatePic12.Panel2.BackColor = ColorDialog1.Color
                            CreatePic12.Panel3.BackColor = ColorDialog1.Color
                            CreatePic12.Panel4.BackColor = ColorDialog1.Color
                        End If
                    End If
                    If PicOptionColor.Text = "13" Then
                        result = ColorDialog1.ShowDialog()
                        If result = DialogResult.Cancel Then
                            ColorDialog1.Reset()
                        Else
                            CreatePic13.Panel1.BackgroundImage = Nothing
                            CreatePic13.Panel2.BackgroundImage = Nothing
                            CreatePic13.Panel3.BackgroundImage = Nothing
                            CreatePic13.Panel4.BackgroundImage = Nothing
                            CreatePic13.Panel1.BackColor = ColorDialog1.Color
                            CreatePic13.Panel2.BackColor = ColorDialog1.Color
                            CreatePic13.Panel3.BackColor = ColorDialog1.Color
                            CreatePic13.Panel4.BackColor = ColorDialog1.Color
                        End If
                    End If
                    If PicOptionColor.Text = "14" Then
                        result = ColorDialog1.ShowDialog()
                        If result = DialogResult.Cancel Then
                            ColorDialog1.Reset()
                        Else
                            CreatePic14.Panel1.BackgroundImage = Nothing
                            CreatePic14.Panel2.BackgroundImage = Nothing
                            CreatePic14.Panel3.BackgroundImage = Nothing
                            CreatePic14.Panel4.BackgroundImage = Nothing
                            CreatePic14.Panel1.BackColor = ColorDialog1.Color
                            CreatePic14.Panel2.BackColor = ColorDialog1.Color
                            CreatePic14.Panel3.BackColor = ColorDialog1.Color
                            CreatePic14.Panel4.BackColor = ColorDialog1.Color
                        End If
                    End If
                    If PicOptionColor.Text = "15" Then
                        result = ColorDialog1.ShowDialog()
                        If result = DialogResult.Cancel Then
                            ColorDialog1.Reset()
                        Else
                            CreatePic15.Panel1.BackgroundImage = Nothing
                            CreatePic15.Panel2.BackgroundImage = Nothing
                            CreatePic15.Panel3.BackgroundImage = Nothing
                            CreatePic15.Panel4.BackgroundImage = Nothing
                            CreatePic15.Panel1.BackColor = ColorDialog1.Color
                            CreatePic15.Panel2.BackColor = ColorDialog1.Color
                            CreatePic15.Panel3.BackColor = ColorDialog1.Color
                            CreatePic15.Panel4.BackColor = ColorDialog1.Color
                        End If
                    End If
                    ' The range check above rejects 17 and up, so 16 is the last accepted whole
                    ' number and this is the last test. A value such as "16.5" passes that check,
                    ' matches none of the tests, and the handler ends without opening the dialog.
                    If PicOptionColor.Text = "16" Then
                        result = ColorDialog1.ShowDialog()
                        If result = DialogResult.Cancel Then
                            ColorDialog1.Reset()
                        Else
                            CreatePic16.Panel1.BackgroundImage = Nothing
                            CreatePic16.Panel2.BackgroundImage = Nothing
                            CreatePic16.Panel3.BackgroundImage = Nothing
                            CreatePic16.Panel4.BackgroundImage = Nothing
                            CreatePic16.Panel1.BackColor = ColorDialog1.Color
                            CreatePic16.Panel2.BackColor = ColorDialog1.Color
                            CreatePic16.Panel3.BackColor = ColorDialog1.Color
                            CreatePic16.Panel4.BackColor = ColorDialog1.Color
                        End If
                    End If
                End If
            End If
        Catch
        End Try
    End Sub
End Class

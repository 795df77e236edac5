' Applies a sunken 3D border to a set of picture frames and, optionally, to the main player
' window. One click handler reads a frame number from the PicOptionColor text box and checks it.
' It then either goes through all sixteen frame slots, when the simultaneous check box is ticked,
' or changes only the slot whose number matches. Each slot object exposes Panel1 through Panel4,
' and all four get the same style; slot 10 is PLAYLISTCOLOR rather than a CreatePic object. Option
' Compare Text makes string-to-string comparisons case-insensitive, but the frame tests here
' compare text with numbers, which Visual Basic performs as numeric comparisons.
Option Compare Text

Imports System.Drawing.Bitmap

Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the 3D border button. The frame number is checked first, so even when only the main
    ''' player window is wanted, the text box must hold a number from 1 to 16. Text that is not a
    ''' number gets the range message; any other exception is caught and ignored, so the click then
    ''' changes nothing.
    ''' </summary>
    Private Sub BorderStyle1_Click(sender As Object, e As EventArgs) Handles BorderStyle1.Click
        ' Everything from the number check to the last panel sits inside the Try. If an exception
        ' is raised part way through, the panels already set keep their new style and the rest
        ' stay as they were; nothing is rolled back.
        Try
            ' OrElse stops at the IsNumeric test, so text such as "abc" or an empty box never
            ' reaches the numeric comparisons, where converting it to a number would throw.
            ' Numeric text is converted to Double for the bounds: "0" fails the lower bound, "17"
            ' fails the upper bound and "16" passes. A fractional entry such as "2.5" also passes,
            ' but later equals no slot number.
            If Not IsNumeric(PicOptionColor.Text) OrElse (PicOptionColor.Text < 1 Or PicOptionColor.Text >= 17) Then
                ' Chr(13) is a carriage return that puts the English and Spanish lines of the
                ' message on separate rows. Exit Sub then leaves before any border, including the
                ' main window's, is changed.
                MsgBox("Enter The Inner Frame Number from: 1 - 16" & Chr(13) & "Entre el Número del Cuadro Interno desde el: 1 - 16", MsgBoxStyle.Information)
                Exit Sub
            End If
            ' The main player window is handled before the frames and does not depend on which
            ' frame is chosen. Its border uses the form-level FormBorderStyle enumeration, while
            ' the frames below use the control-level BorderStyle enumeration.
            If MainControlRbtn.Checked = True Then
                CPlayer.FormBorderStyle = Windows.Forms.FormBorderStyle.Fixed3D
            End If
            ' Only the Checked state selects the all-frames path; Unchecked and Indeterminate both
            ' fall to the single-frame branch. On this path the number in the text box has passed
            ' the range test but is not used to pick a frame.
            If AllSimultaneousFrmClr.CheckState = CheckState.Checked Then
                ' The Visible test leaves hidden frames as they are, so a frame that is hidden
                ' during this click keeps its earlier border when it is shown later.
                If CreatePic1.Visible = True Then
                    CreatePic1.Panel1.BorderStyle = BorderStyle.Fixed3D
                    CreatePic1.Panel2.BorderStyle = BorderStyle.Fixed3D
                    CreatePic1.Panel3.BorderStyle = BorderStyle.Fixed3D
                    ' Setting all four panels gives every edge of the frame the same sunken look;
                    ' the other slots repeat the same four assignments.
                    CreatePic1.Panel4.BorderStyle = BorderStyle.Fixed3D
                End If
                If CreatePic2.Visible = True Then
                    CreatePic2.Panel1.BorderStyle = BorderStyle.Fixed3D
                    CreatePic2.Panel2.BorderStyle = BorderStyle.Fixed3D
                    CreatePic2.Panel3.BorderStyle = BorderStyle.Fixed3D
                    CreatePic2.Panel4.BorderStyle = BorderStyle.Fixed3D
                End If
                If CreatePic3.Visible = True Then
                    CreatePic3.Panel1.BorderStyle = BorderStyle.Fixed3D
                    CreatePic3.Panel2.BorderStyle = BorderStyle.Fixed3D
                    CreatePic3.Panel3.BorderStyle = BorderStyle.Fixed3D
                    CreatePic3.Panel4.BorderStyle = BorderStyle.Fixed3D
                End If
                If CreatePic4.Visible = True Then
                    CreatePic4.Panel1.BorderStyle = BorderStyle.Fixed3D
                    CreatePic4.Panel2.BorderStyle = BorderStyle.Fixed3D
                    CreatePic4.Panel3.BorderStyle = BorderStyle.Fixed3D
                    CreatePic4.Panel4.BorderStyle = BorderStyle.Fixed3D
                End If
                If CreatePic5.Visible = True Then
                    CreatePic5.Panel1.BorderStyle = BorderStyle.Fixed3D
                    CreatePic5.Panel2.BorderStyle = BorderStyle.Fixed3D
                    CreatePic5.Panel3.BorderStyle = BorderStyle.Fixed3D
                    CreatePic5.Panel4.BorderStyle = BorderStyle.Fixed3D
                End If
                If CreatePic6.Visible = True Then
                    CreatePic6.Panel1.BorderStyle = BorderStyle.Fixed3D
                    CreatePic6.Panel2.BorderStyle = BorderStyle.Fixed3D
                    CreatePic6.Panel3.BorderStyle = BorderStyle.Fixed3D
                    CreatePic6.Panel4.BorderStyle = BorderStyle.Fixed3D
                End If
                If CreatePic7.Visible = True Then
                    CreatePic7.Panel1.BorderStyle = BorderStyle.Fixed3D
                    CreatePic7.Panel2.BorderStyle = BorderStyle.Fixed3D
                    CreatePic7.Panel3.BorderStyle = BorderStyle.Fixed3D
                    CreatePic7.Panel4.BorderStyle = BorderStyle.Fixed3D
                End If
                If CreatePic8.Visible = True Then
                    CreatePic8.Panel1.BorderStyle = BorderStyle.Fixed3D
                    CreatePic8.Panel2.BorderStyle = BorderStyle.Fixed3D
                    CreatePic8.Panel3.BorderStyle = BorderStyle.Fixed3D
                    CreatePic8.Panel4.BorderStyle = BorderStyle.Fixed3D
                End If
                If CreatePic9.Visible = True Then
                    CreatePic9.Panel1.BorderStyle = BorderStyle.Fixed3D
                    CreatePic9.Panel2.BorderStyle = BorderStyle.Fixed3D
                    CreatePic9.Panel3.BorderStyle = BorderStyle.Fixed3D
                    CreatePic9.Panel4.BorderStyle = BorderStyle.Fixed3D
                End If
                ' In this sequence slot 10 is PLAYLISTCOLOR; no CreatePic10 reference appears in
                ' this handler.
                If PLAYLISTCOLOR.Visible = True Then
                    PLAYLISTCOLOR.Panel1.BorderStyle = BorderStyle.Fixed3D
                    PLAYLISTCOLOR.Panel2.BorderStyle = BorderStyle.Fixed3D
                    PLAYLISTCOLOR.Panel3.BorderStyle = BorderStyle.Fixed3D
                    PLAYLISTCOLOR.Panel4.BorderStyle = BorderStyle.Fixed3D
                End If
                If CreatePic11.Visible = True Then
                    CreatePic11.Panel1.BorderStyle = BorderStyle.Fixed3D
                    CreatePic11.Panel2.BorderStyle = BorderStyle.Fixed3D
                    CreatePic11.Panel3.BorderStyle = BorderStyle.Fixed3D
                    CreatePic11.Panel4.BorderStyle = BorderStyle.Fixed3D
                End If
                If CreatePic12.Visible = True Then
                    CreatePic12.Panel1.BorderStyle = BorderStyle.Fixed3D
                    CreatePic12.Panel2.BorderStyle = BorderStyle.Fixed3D
                    CreatePic12.Panel3.BorderStyle = BorderStyle.Fixed3D
                    CreatePic12.Panel4.BorderStyle = BorderStyle.Fixed3D
                End If
                If CreatePic13.Visible = True Then
                    CreatePic13.Panel1.BorderStyle = BorderStyle.Fixed3D
                    CreatePic13.Panel2.BorderStyle = BorderStyle.Fixed3D
                    CreatePic13.Panel3.BorderStyle = BorderStyle.Fixed3D
                    CreatePic13.Panel4.BorderStyle = BorderStyle.Fixed3D
                End If
                If CreatePic14.Visible = True Then
                    CreatePic14.Panel1.BorderStyle = BorderStyle.Fixed3D
                    CreatePic14.Panel2.BorderStyle = BorderStyle.Fixed3D
                    CreatePic14.Panel3.BorderStyle = BorderStyle.Fixed3D
                    CreatePic14.Panel4.BorderStyle = BorderStyle.Fixed3D
                End If
                If CreatePic15.Visible = True Then
                    CreatePic15.Panel1.BorderStyle = BorderStyle.Fixed3D
                    CreatePic15.Panel2.BorderStyle = BorderStyle.Fixed3D
                    CreatePic15.Panel3.BorderStyle = BorderStyle.Fixed3D
                    CreatePic15.Panel4.BorderStyle = BorderStyle.Fixed3D
                End If
                ' After the last slot, the handler ends without evaluating the single-frame tests
                ' in the Else branch.
                If CreatePic16.Visible = True Then
                    CreatePic16.Panel1.BorderStyle = BorderStyle.Fixed3D
                    CreatePic16.Panel2.BorderStyle = BorderStyle.Fixed3D
                    CreatePic16.Panel3.BorderStyle = BorderStyle.Fixed3D
                    CreatePic16.Panel4.BorderStyle = BorderStyle.Fixed3D
                End If
            Else
                ' Uses the same bounds as the opening test, numeric text from 1 up to but not
                ' including 17, and shows the same two-language message.
                If Not IsNumeric(PicOptionColor.Text) OrElse (PicOptionColor.Text < 1 Or PicOptionColor.Text >= 17) Then
                    MsgBox("Enter The Inner Frame Number from: 1 - 16" & Chr(13) & "Entre el Número del Cuadro Interno desde el: 1 - 16", MsgBoxStyle.Information)
                    Exit Sub
                End If
                ' Each slot test is a separate If rather than an ElseIf, so all sixteen
                ' comparisons run, but a number can equal only one integer, so at most one frame
                ' changes. For "7" the text converts to 7.0 and only the slot 7 test holds. For
                ' "2.5" none holds, so the click affects only the main window, and only if its
                ' option is selected.
                If PicOptionColor.Text = 1 Then
                    ' As on the all-frames path, a matching frame that is hidden is left
                    ' unchanged, so the click then has no effect on any frame.
                    If CreatePic1.Visible = True Then
                        CreatePic1.Panel1.BorderStyle = BorderStyle.Fixed3D
                        CreatePic1.Panel2.BorderStyle = BorderStyle.Fixed3D
                        CreatePic1.Panel3.BorderStyle = BorderStyle.Fixed3D
                        CreatePic1.Panel4.BorderStyle = BorderStyle.Fixed3D
                    End If
                End If
                ' This and the other slots compare against numbers too, so "02" matches 2.
                If PicOptionColor.Text = 2 Then
                    If CreatePic2.Visible = True Then
                        CreatePic2.Panel1.BorderStyle = BorderStyle.Fixed3D
                        CreatePic2.Panel2.BorderStyle = BorderStyle.Fixed3D
                        CreatePic2.Panel3.BorderStyle = BorderStyle.Fixed3D
                        CreatePic2.Panel4.BorderStyle = BorderStyle.Fixed3D
                    End If
                End If
                If PicOptionColor.Text = 3 Then
                    If CreatePic3.Visible = True Then
                        CreatePic3.Panel1.BorderStyle = BorderStyle.Fixed3D
                        CreatePic3.Panel2.BorderStyle = BorderStyle.Fixed3D
                        CreatePic3.Panel3.BorderStyle = BorderStyle.Fixed3D
                        CreatePic3.Panel4.BorderStyle = BorderStyle.Fixed3D
                    End If
                End If
                If PicOptionColor.Text = 4 Then
                    If CreatePic4.Visible = True Then
                        CreatePic4.Panel1.BorderStyle = BorderStyle.Fixed3D
                        CreatePic4.Panel2.BorderStyle = BorderStyle.Fixed3D
                        CreatePic4.Panel3.BorderStyle = BorderStyle.Fixed3D
                        CreatePic4.Panel4.BorderStyle = BorderStyle.Fixed3D
                    End If
                End If
                If PicOptionColor.Text = 5 Then
                    If CreatePic5.Visible = True Then
                        CreatePic5.Panel1.BorderStyle = BorderStyle.Fixed3D
                        CreatePic5.Panel2.BorderStyle = BorderStyle.Fixed3D
                        CreatePic5.Panel3.BorderStyle = BorderStyle.Fixed3D
                        CreatePic5.Panel4.BorderStyle = BorderStyle.Fixed3D
                    End If
                End If
                If PicOptionColor.Text = 6 Then
                    If CreatePic6.Visible = True Then
                        CreatePic6.Panel1.BorderStyle = BorderStyle.Fixed3D
                        CreatePic6.Panel2.BorderStyle = BorderStyle.Fixed3D
                        CreatePic6.Panel3.BorderStyle = BorderStyle.Fixed3D
                        CreatePic6.Panel4.BorderStyle = BorderStyle.Fixed3D
                    End If
                End If
                If PicOptionColor.Text = 7 Then
                    If CreatePic7.Visible = True Then
                        CreatePic7.Panel1.BorderStyle = BorderStyle.Fixed3D
                        CreatePic7.Panel2.BorderStyle = BorderStyle.Fixed3D
                        CreatePic7.Panel3.BorderStyle = BorderStyle.Fixed3D
                        CreatePic7.Panel4.BorderStyle = BorderStyle.Fixed3D
                    End If
                End If
                If PicOptionColor.Text = 8 Then
                    If CreatePic8.Visible = True Then
                        CreatePic8.Panel1.BorderStyle = BorderStyle.Fixed3D
                        CreatePic8.Panel2.BorderStyle = BorderStyle.Fixed3D
                        CreatePic8.Panel3.BorderStyle = BorderStyle.Fixed3D
                        CreatePic8.Panel4.BorderStyle = BorderStyle.Fixed3D
                    End If
                End If
                ' Slots 1 through 9 and 11 through 16 follow the CreatePic numbering directly;
                ' only 10 breaks the pattern.
                If PicOptionColor.Text = 9 Then
                    If CreatePic9.Visible = True Then
                        CreatePic9.Panel1.BorderStyle = BorderStyle.Fixed3D
                        CreatePic9.Panel2.BorderStyle = BorderStyle.Fixed3D
                        CreatePic9.Panel3.BorderStyle = BorderStyle.Fixed3D
                        CreatePic9.Panel4.BorderStyle = BorderStyle.Fixed3D
                    End If
                End If
                ' Entering 10 targets PLAYLISTCOLOR, the same object the all-frames path uses for
                ' that slot.
                If PicOptionColor.Text = 10 Then
                    If PLAYLISTCOLOR.Visible = True Then
                        PLAYLISTCOLOR.Panel1.BorderStyle = BorderStyle.Fixed3D
                        PLAYLISTCOLOR.Panel2.BorderStyle = BorderStyle.Fixed3D
                        PLAYLISTCOLOR.Panel3.BorderStyle = BorderStyle.Fixed3D
                        PLAYLISTCOLOR.Panel4.BorderStyle = BorderStyle.Fixed3D
                    End If
                End If
                If PicOptionColor.Text = 11 Then
                    If CreatePic11.Visible = True Then
                        CreatePic11.Panel1.BorderStyle = BorderStyle.Fixed3D
                        CreatePic11.Panel2.BorderStyle = BorderStyle.Fixed3D
                        CreatePic11.Panel3.BorderStyle = BorderStyle.Fixed3D
                        CreatePic11.Panel4.BorderStyle = BorderStyle.Fixed3D
                    End If
                End If
                If PicOptionColor.Text = 12 Then
                    If CreatePic12.Visible = True Then
                        CreatePic12.Panel1.BorderStyle = BorderStyle.Fixed3D
                        CreatePic12.Panel2.BorderStyle = BorderStyle.Fixed3D
                        CreatePic12.Panel3.BorderStyle = BorderStyle.Fixed3D
                        CreatePic12.Panel4.BorderStyle = BorderStyle.Fixed3D
                    End If
                End If
                If PicOptionColor.Text = 13 Then
                    If CreatePic13.Visible = True Then
                        CreatePic13.Panel1.BorderStyle = BorderStyle.Fixed3D
                        CreatePic13.Panel2.BorderStyle = BorderStyle.Fixed3D
                        CreatePic13.Panel3.BorderStyle = BorderStyle.Fixed3D
                        CreatePic13.Panel4.BorderStyle = BorderStyle.Fixed3D
                    End If
                End If
                If PicOptionColor.Text = 14 Then
                    If CreatePic14.Visible = True Then
                        CreatePic14.Panel1.BorderStyle = BorderStyle.Fixed3D
                        CreatePic14.Panel2.BorderStyle = BorderStyle.Fixed3D
                        CreatePic14.Panel3.BorderStyle = BorderStyle.Fixed3D
                        CreatePic14.Panel4.BorderStyle = BorderStyle.Fixed3D
                    End If
                End If
                If PicOptionColor.Text = 15 Then
                    If CreatePic15.Visible = True Then
                        CreatePic15.Panel1.BorderStyle = BorderStyle.Fixed3D
                        CreatePic15.Panel2.BorderStyle = BorderStyle.Fixed3D
                        CreatePic15.Panel3.BorderStyle = BorderStyle.Fixed3D
                        CreatePic15.Panel4.BorderStyle = BorderStyle.Fixed3D
                    End If
                End If
                ' 16 is the highest number the range test lets through, since values of 17 and
                ' above are rejected before this point.
                If PicOptionColor.Text = 16 Then
                    If CreatePic16.Visible = True Then
                        CreatePic16.Panel1.BorderStyle = BorderStyle.Fixed3D
                        CreatePic16.Panel2.BorderStyle = BorderStyle.Fixed3D
                        CreatePic16.Panel3.BorderStyle = BorderStyle.Fixed3D
                        CreatePic16.Panel4.BorderStyle = BorderStyle.Fixed3D
                    End If
                End If
            End If
        Catch
        End Try
    End Sub

End Class

' Shows the four border panels (Panel1 to Panel4) on a set of picture forms and drives a second
' form, FormsChanger. The forms are numbered: CreatePic1 to CreatePic9 are slots 1 to 9,
' PlaylistColor is slot 10, and CreatePic11 to CreatePic16 are slots 11 to 16. CPanelsOn_Click
' acts on every visible form when AllSimultaneousFrmClr is checked; otherwise it acts only on the
' slot typed into PicOptionColor. FrmChangerLoader opens FormsChanger, and ChangeFrameSize decides
' which of its two scan buttons is visible. The handlers keep no fields of their own and work only
' through the other forms' controls, and each one discards any exception it meets.
Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form


#Region "Sizing Window Changer To Live Buttons Only"

    ''' <summary>
    ''' Only ever sets panels to visible, never hides them, so a second click changes nothing on a
    ''' form whose panels are already shown. A form that is not currently visible is skipped,
    ''' whichever mode is chosen.
    ''' </summary>
    Private Sub CPanelsOn_Click(sender As Object, e As EventArgs) Handles CPanelsOn.Click

        ' The bare Catch below swallows every exception without a message. If one form throws, the
        ' forms later in the 1 to 16 order are left untouched, and the user sees no error.
        Try



            ' In "all at once" mode the typed slot number is never read, so an empty or invalid
            ' PicOptionColor does not stop this branch or bring up the range message.
            If AllSimultaneousFrmClr.CheckState = CheckState.Checked Then



                ' Checking the form's own Visible first means a hidden form keeps its panels
                ' exactly as they were, even though its controls could still be changed.
                If CreatePic1.Visible = True Then

                    CreatePic1.Panel1.Visible = True


                    CreatePic1.Panel2.Visible = True


                    CreatePic1.Panel3.Visible = True


                    CreatePic1.Panel4.Visible = True




                End If

                ' Slot 2 follows the same four-panel step as slot 1, and every slot below repeats
                ' it in order up to 16.
                If CreatePic2.Visible = True Then

                    CreatePic2.Panel1.Visible = True


                    CreatePic2.Panel2.Visible = True


                    CreatePic2.Panel3.Visible = True


                    CreatePic2.Panel4.Visible = True



                End If

                If CreatePic3.Visible = True Then

                    CreatePic3.Panel1.Visible = True


                    CreatePic3.Panel2.Visible = True


                    CreatePic3.Panel3.Visible = True


                    CreatePic3.Panel4.Visible = True




                End If

                If CreatePic4.Visible = True Then

                    CreatePic4.Panel1.Visible = True


                    CreatePic4.Panel2.Visible = True


                    CreatePic4.Panel3.Visible = True


                    CreatePic4.Panel4.Visible = True



                End If

                If CreatePic5.Visible = True Then

                    CreatePic5.Panel1.Visible = True


                    CreatePic5.Panel2.Visible = True


                    CreatePic5.Panel3.Visible = True


                    CreatePic5.Panel4.Visible = True




                End If

                If CreatePic6.Visible = True Then

                    CreatePic6.Panel1.Visible = True


                    CreatePic6.Panel2.Visible = True


                    CreatePic6.Panel3.Visible = True


                    CreatePic6.Panel4.Visible = True




                End If

                If CreatePic7.Visible = True Then

                    CreatePic7.Panel1.Visible = True


                    CreatePic7.Panel2.Visible = True


                    CreatePic7.Panel3.Visible = True


                    CreatePic7.Panel4.Visible = True



                End If

                If CreatePic8.Visible = True Then

                    CreatePic8.Panel1.Visible = True


                    CreatePic8.Panel2.Visible = True


                    CreatePic8.Panel3.Visible = True


                    CreatePic8.Panel4.Visible = True



                End If

                If CreatePic9.Visible = True Then

                    CreatePic9.Panel1.Visible = True


                    CreatePic9.Panel2.Visible = True


                    CreatePic9.Panel3.Visible = True


                    CreatePic9.Panel4.Visible = True



                End If

                ' Slot 10 is PlaylistColor rather than a CreatePic form, so a change to the slot
                ' numbering must be made here and in the single-slot branch alike.
                If PlaylistColor.Visible = True Then

                    PlaylistColor.Panel1.Visible = True


                    PlaylistColor.Panel2.Visible = True


                    PlaylistColor.Panel3.Visible = True


                    PlaylistColor.Panel4.Visible = True



                End If

                If CreatePic11.Visible = True Then

                    CreatePic11.Panel1.Visible = True


                    CreatePic11.Panel2.Visible = True


                    CreatePic11.Panel3.Visible = True


                    CreatePic11.Panel4.Visible = True


                End If

                If CreatePic12.Visible = True Then

                    CreatePic12.Panel1.Visible = True


                    CreatePic12.Panel2.Visible = True


                    CreatePic12.Panel3.Visible = True


                    CreatePic12.Panel4.Visible = True


                End If

                If CreatePic13.Visible = True Then

                    CreatePic13.Panel1.Visible = True


                    CreatePic13.Panel2.Visible = True


                    CreatePic13.Panel3.Visible = True


                    CreatePic13.Panel4.Visible = True


                End If

                If CreatePic14.Visible = True Then

                    CreatePic14.Panel1.Visible = True


                    CreatePic14.Panel2.Visible = True


                    CreatePic14.Panel3.Visible = True


                    CreatePic14.Panel4.Visible = True


                End If

                If CreatePic15.Visible = True Then

                    CreatePic15.Panel1.Visible = True


                    CreatePic15.Panel2.Visible = True


                    CreatePic15.Panel3.Visible = True


                    CreatePic15.Panel4.Visible = True


                End If

                If CreatePic16.Visible = True Then

                    CreatePic16.Panel1.Visible = True


                    CreatePic16.Panel2.Visible = True


                    CreatePic16.Panel3.Visible = True


                    CreatePic16.Panel4.Visible = True



                End If


            ElseIf Not IsNumeric(PicOptionColor.Text) OrElse (PicOptionColor.Text < 1 Or PicOptionColor.Text >= 17) Then

                ' Accepted range is 1 to 16 inclusive. For example, 0 and 17 both land here, and so
                ' does text that is empty or not a number.
                MsgBox("Enter The Inner Frame Number from: 1 - 16" _
                & vbCr & "Entre el Número del Cuadro Interno desde el: 1 - 16", MsgBoxStyle.Information)

            Else




                ' Comparing Text with a number makes Visual Basic convert the text to a number
                ' first, so "01" counts as slot 1. A value such as 2.5 passes the 1 to 16 range
                ' test above but equals no whole slot, so no branch runs and no message is shown.
                If PicOptionColor.Text = 1 Then

                    If CreatePic1.Visible = True Then

                        CreatePic1.Panel1.Visible = True


                        CreatePic1.Panel2.Visible = True


                        CreatePic1.Panel3.Visible = True


                        CreatePic1.Panel4.Visible = True


                    End If
                End If

                ' These are separate If blocks rather than ElseIf, so all sixteen comparisons are
                ' made on each click, though at most one can match a given number.
                If PicOptionColor.Text = 2 Then

                    If CreatePic2.Visible = True Then

                        CreatePic2.Panel1.Visible = True


                        CreatePic2.Panel2.Visible = True


                        CreatePic2.Panel3.Visible = True


                        CreatePic2.Panel4.Visible = True


                    End If
                End If

                If PicOptionColor.Text = 3 Then


                    ' As in the all-forms branch, the chosen slot's form must already be visible,
                    ' or the click has no effect at all.
                    If CreatePic3.Visible = True Then

                        CreatePic3.Panel1.Visible = True


                        CreatePic3.Panel2.Visible = True


                        CreatePic3.Panel3.Visible = True


                        CreatePic3.Panel4.Visible = True


                    End If
                End If
                If PicOptionColor.Text = 4 Then


                    If CreatePic4.Visible = True Then

                        CreatePic4.Panel1.Visible = True


                        CreatePic4.Panel2.Visible = True


                        CreatePic4.Panel3.Visible = True


                        CreatePic4.Panel4.Visible = True


                    End If
                End If

                If PicOptionColor.Text = 5 Then


                    If CreatePic5.Visible = True Then

                        CreatePic5.Panel1.Visible = True


                        CreatePic5.Panel2.Visible = True


                        CreatePic5.Panel3.Visible = True


                        CreatePic5.Panel4.Visible = True


                    End If
                End If
                If PicOptionColor.Text = 6 Then


                    If CreatePic6.Visible = True Then

                        CreatePic6.Panel1.Visible = True


                        CreatePic6.Panel2.Visible = True


                        CreatePic6.Panel3.Visible = True


                        CreatePic6.Panel4.Visible = True


                    End If
                End If
                If PicOptionColor.Text = 7 Then


                    If CreatePic7.Visible = True Then

                        CreatePic7.Panel1.Visible = True


                        CreatePic7.Panel2.Visible = True


                        CreatePic7.Panel3.Visible = True


                        CreatePic7.Panel4.Visible = True


                    End If
                End If

                If PicOptionColor.Text = 8 Then

                    If CreatePic8.Visible = True Then

                        CreatePic8.Panel1.Visible = True


                        CreatePic8.Panel2.Visible = True


                        CreatePic8.Panel3.Visible = True


                        CreatePic8.Panel4.Visible = True


                    End If
                End If
                If PicOptionColor.Text = 9 Then


                    If CreatePic9.Visible = True Then

                        CreatePic9.Panel1.Visible = True


                        CreatePic9.Panel2.Visible = True


                        CreatePic9.Panel3.Visible = True


                        CreatePic9.Panel4.Visible = True


                    End If
                End If

                ' Typing 10 selects PlaylistColor, matching slot 10 in the all-forms branch.
                If PicOptionColor.Text = 10 Then

                    If PlaylistColor.Visible = True Then

                        PlaylistColor.Panel1.Visible = True


                        PlaylistColor.Panel2.Visible = True


                        PlaylistColor.Panel3.Visible = True


                        PlaylistColor.Panel4.Visible = True


                    End If
                End If

                If PicOptionColor.Text = 11 Then


                    If CreatePic11.Visible = True Then

                        CreatePic11.Panel1.Visible = True


                        CreatePic11.Panel2.Visible = True


                        CreatePic11.Panel3.Visible = True


                        CreatePic11.Panel4.Visible = True


                    End If
                End If

                If PicOptionColor.Text = 12 Then


                    If CreatePic12.Visible = True Then

                        CreatePic12.Panel1.Visible = True


                        CreatePic12.Panel2.Visible = True


                        CreatePic12.Panel3.Visible = True


                        CreatePic12.Panel4.Visible = True


                    End If
                End If

                If PicOptionColor.Text = 13 Then


                    If CreatePic13.Visible = True Then

                        CreatePic13.Panel1.Visible = True


                        CreatePic13.Panel2.Visible = True


                        CreatePic13.Panel3.Visible = True


                        CreatePic13.Panel4.Visible = True


                    End If
                End If

                If PicOptionColor.Text = 14 Then


                    If CreatePic14.Visible = True Then

                        CreatePic14.Panel1.Visible = True


                        CreatePic14.Panel2.Visible = True


                        CreatePic14.Panel3.Visible = True


                        CreatePic14.Panel4.Visible = True

                    End If

                End If

                If PicOptionColor.Text = 15 Then


                    If CreatePic15.Visible = True Then

                        CreatePic15.Panel1.Visible = True


                        CreatePic15.Panel2.Visible = True


                        CreatePic15.Panel3.Visible = True


                        CreatePic15.Panel4.Visible = True


                    End If
                End If

                ' Slot 16 is the highest; the range test rejects 17 and above before this point,
                ' so no number reaches a seventeenth form.
                If PicOptionColor.Text = 16 Then

                    If CreatePic16.Visible = True Then

                        CreatePic16.Panel1.Visible = True


                        CreatePic16.Panel2.Visible = True


                        CreatePic16.Panel3.Visible = True


                        CreatePic16.Panel4.Visible = True


                    End If
                End If


            End If

        Catch
        End Try
    End Sub


#End Region


    ''' <summary>
    ''' Opens FormsChanger without blocking, so this form stays usable while it is open. Any error
    ''' raised while showing it is dropped.
    ''' </summary>
    Private Sub FrmChangerLoader_Click(sender As Object, e As EventArgs) Handles FrmChangerLoader.Click
        Try
            FormsChanger.Show()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors this check box onto FormsChanger's pair of scan buttons. When it is checked,
    ''' ScanBtnOff is shown and ScanBtn hidden; otherwise the reverse holds. After each change
    ''' exactly one of the two is visible.
    ''' </summary>
    Private Sub ChangeFrameSize_CheckedChanged(sender As Object, e As EventArgs) Handles ChangeFrameSize.CheckedChanged
        Try


            ' Only the fully Checked state counts as on; Indeterminate is treated the same as off.
            If ChangeFrameSize.CheckState = CheckState.Checked Then
                FormsChanger.ScanBtn.Visible = False
                FormsChanger.ScanBtnOff.Visible = True
            Else
                ' Any state other than Checked arrives here, and an Indeterminate box is forced to
                ' Unchecked, so the box shows the same two-state meaning the buttons follow.
                ChangeFrameSize.CheckState = CheckState.Unchecked

                ' ScanBtn returns when the box is cleared, undoing the swap made in the Checked
                ' branch above.
                FormsChanger.ScanBtn.Visible = True
                FormsChanger.ScanBtnOff.Visible = False

            End If


        Catch ex As Exception
        End Try
    End Sub

End Class

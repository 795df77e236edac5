' Handles clicks and double clicks on this form's category, radio-button and display controls, and
' passes most of them on to the PelneliaSelect form by setting its check boxes and window state.
' Loading links and switching to the third category view run only when a network interface is
' reported as available. The switch hides and undocks the other views so the third category list
' fills the area alone. Sixty radio buttons, split into halves of 30, act as one group because
' each Click handler clears the opposite half through radioOff or radioOff2. Single clicks on
' display areas uncheck PelneliaSelect.MaxWebPreviewSrn unless one of its video or desk mix modes
' is checked, double clicks check it, and every handler swallows any exception, so a failure
' leaves the controls as far as the handler had got.
Imports System.Environment
Imports System.Drawing.Printing
Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' LoadCategory and LoadCategory2 share this handler. With no network reported, nothing happens
    ''' and no message appears, unlike PreviousCat3_Click_1. Any exception from LoadLinks is
    ''' swallowed, so a failed load gives the user no sign.
    ''' </summary>
    Private Sub LoadCategory2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadCategory.Click, LoadCategory2.Click
        Try
            ' GetIsNetworkAvailable only reports that some network interface is up, not that the
            ' Internet can be reached, so LoadLinks can still run without a working connection.
            If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                LoadLinks()
            Else
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Switches the display area to the third category list. When a network is reported, exactly
    ''' one of the nine listed views ends up visible and docked: CategorySelection3, with
    ''' DockStyle.Fill. The other eight are hidden and set to DockStyle.None.
    ''' </summary>
    Private Sub PreviousCat3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreviousCat3.Click
        Try
            If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                ' Each view gets the same pair of steps, Visible and then Dock. A view added to
                ' this area later must be added to this list too, or it stays shown over or beside
                ' the category list.
                WebPreviewDisplay.Visible = False : WebPreviewDisplay.Dock = DockStyle.None
                cmplayer1.Visible = False : cmplayer1.Dock = DockStyle.None
                SpeechModule.Visible = False : SpeechModule.Dock = DockStyle.None
                PelneliaFileExplorer.Visible = False : PelneliaFileExplorer.Dock = DockStyle.None
                PDFdocumentViewer.Visible = False : PDFdocumentViewer.Dock = DockStyle.None
                ' Fill gives the list all space not taken by docked siblings, and none of the
                ' other listed views stays docked here.
                CategorySelection3.Visible = True : CategorySelection3.Dock = DockStyle.Fill
                CategorySelection.Visible = False : CategorySelection.Dock = DockStyle.None
                CategorySelection2.Visible = False : CategorySelection2.Dock = DockStyle.None
                ' CategorySelection4 is handled after CategorySelection3 is shown, so the order of
                ' these lines does not change the final layout. Only the end state matters.
                CategorySelection4.Visible = False : CategorySelection4.Dock = DockStyle.None
            Else
                ' ControlChars.Cr moves the second sentence to a new line of the message box.
                ' MsgBox is modal, so the next line runs only after the user dismisses it.
                MsgBox("No available Internet Detected" & ControlChars.Cr & "Please Check Connectivity")
                ' The form is made visible after the message and the handler leaves with no view
                ' changed, so the current category view stays as it was.
                Me.Visible = True
                Exit Sub
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Click is handled rather than CheckedChanged because setting Checked to False in code does
    ''' not raise Click. If CheckedChanged were used, radioOff2 unchecking this button would start
    ''' the clearing again and could wipe the user's new choice in the other half.
    ''' </summary>
    Private Sub RadioButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click
        Try
            ' By the time Click is raised, WinForms has already checked this button and cleared
            ' its siblings in the same panel. After this call it is therefore the only checked
            ' button of all sixty.
            radioOff()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        Try
            radioOff()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.Click
        Try
            radioOff()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.Click
        Try
            radioOff()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.Click
        Try
            radioOff()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.Click
        Try
            radioOff()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.Click
        Try
            radioOff()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.Click
        Try
            radioOff()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.Click
        Try
            radioOff()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.Click
        Try
            radioOff()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton11.Click
        Try
            radioOff()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton12.Click
        Try
            radioOff()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton13.Click
        Try
            radioOff()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton14.Click
        Try
            radioOff()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton15.Click
        Try
            radioOff()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton16.Click
        Try
            radioOff()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton17.Click
        Try
            radioOff()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton18.Click
        Try
            radioOff()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton19.Click
        Try
            radioOff()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton20.Click
        Try
            radioOff()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton21.Click
        Try
            radioOff()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton22.Click
        Try
            radioOff()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton23.Click
        Try
            radioOff()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton24.Click
        Try
            radioOff()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton25.Click
        Try
            radioOff()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton26.Click
        Try
            radioOff()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton27.Click
        Try
            radioOff()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton28.Click
        Try
            radioOff()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton29.Click
        Try
            radioOff()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' RadioButton30 is the last button of the first half. From RadioButton31 on, the handlers call
    ''' radioOff2 instead.
    ''' </summary>
    Private Sub RadioButton30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton30.Click
        Try
            radioOff()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton31.Click
        Try
            ' Example: with RadioButton5 checked, clicking RadioButton40 checks 40 and clears 31
            ' to 60 except 40. radioOff2 then sets 1 to 30 to False, so 5 is cleared and 40 is
            ' left as the single choice.
            radioOff2()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton32.Click
        Try
            radioOff2()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton33.Click
        Try
            radioOff2()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton34.Click
        Try
            radioOff2()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton35.Click
        Try
            radioOff2()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton36.Click
        Try
            radioOff2()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton37.Click
        Try
            radioOff2()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton38.Click
        Try
            radioOff2()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton39.Click
        Try
            radioOff2()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton40.Click
        Try
            radioOff2()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton41.Click
        Try
            radioOff2()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton42.Click
        Try
            radioOff2()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton43.Click
        Try
            radioOff2()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton44.Click
        Try
            radioOff2()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton45.Click
        Try
            radioOff2()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton46.Click
        Try
            radioOff2()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton47.Click
        Try
            radioOff2()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton48.Click
        Try
            radioOff2()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton49.Click
        Try
            radioOff2()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton50.Click
        Try
            radioOff2()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton51.Click
        Try
            radioOff2()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton52.Click
        Try
            radioOff2()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton53.Click
        Try
            radioOff2()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton54.Click
        Try
            radioOff2()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton55.Click
        Try
            radioOff2()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton56.Click
        Try
            radioOff2()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton57.Click
        Try
            radioOff2()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton58.Click
        Try
            radioOff2()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton59.Click
        Try
            radioOff2()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton60.Click
        Try
            radioOff2()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Buttons 1 to 30 and 31 to 60 sit in two panels, and checking a button clears only the
    ''' others in its own panel. radioOff clears the second panel after a choice in the first, and
    ''' radioOff2 clears the first panel after a choice in the second.
    ''' </summary>
    Sub radioOff()
        ' These assignments raise no Click, so they never re-enter the handlers above and never
        ' reach radioOff2.
        RadioButton31.Checked = False
        RadioButton32.Checked = False
        RadioButton33.Checked = False
        RadioButton34.Checked = False
        RadioButton35.Checked = False
        RadioButton36.Checked = False
        RadioButton37.Checked = False
        RadioButton38.Checked = False
        RadioButton39.Checked = False
        RadioButton40.Checked = False
        RadioButton41.Checked = False
        RadioButton42.Checked = False
        RadioButton43.Checked = False
        RadioButton44.Checked = False
        RadioButton45.Checked = False
        RadioButton46.Checked = False
        RadioButton47.Checked = False
        RadioButton48.Checked = False
        RadioButton49.Checked = False
        RadioButton50.Checked = False
        RadioButton51.Checked = False
        RadioButton52.Checked = False
        RadioButton53.Checked = False
        RadioButton54.Checked = False
        RadioButton55.Checked = False
        RadioButton56.Checked = False
        RadioButton57.Checked = False
        RadioButton58.Checked = False
        RadioButton59.Checked = False
        ' After this line none of 31 to 60 is checked. The list must name every button of the
        ' second panel, or a button left out could stay checked alongside the new choice.
        RadioButton60.Checked = False
    End Sub

    ''' <summary>
    ''' Mirror of radioOff for clicks in the second half. Both lists must keep the same split at 30
    ''' and 31 as the Click handlers, or one button would be cleared right after it was chosen.
    ''' </summary>
    Sub radioOff2()
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        RadioButton4.Checked = False
        RadioButton5.Checked = False
        RadioButton6.Checked = False
        RadioButton7.Checked = False
        RadioButton8.Checked = False
        RadioButton9.Checked = False
        RadioButton10.Checked = False
        RadioButton11.Checked = False
        RadioButton12.Checked = False
        RadioButton13.Checked = False
        RadioButton14.Checked = False
        RadioButton15.Checked = False
        RadioButton16.Checked = False
        RadioButton17.Checked = False
        RadioButton18.Checked = False
        RadioButton19.Checked = False
        RadioButton20.Checked = False
        RadioButton21.Checked = False
        RadioButton22.Checked = False
        RadioButton23.Checked = False
        RadioButton24.Checked = False
        RadioButton25.Checked = False
        RadioButton26.Checked = False
        RadioButton27.Checked = False
        RadioButton28.Checked = False
        RadioButton29.Checked = False
        RadioButton30.Checked = False
    End Sub

    ''' <summary>
    ''' Only the window state is set here, with no Show call as in OpenTools_Click. A hidden
    ''' PelneliaSelect therefore stays hidden, and only a visible one is restored.
    ''' </summary>
    Private Sub Panel3_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseDoubleClick
        Try
            PelneliaSelect.WindowState = FormWindowState.Normal
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Panel2_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDoubleClick
        Try
            ' Setting CheckState raises the box's CheckStateChanged, and CheckedChanged when it
            ' was checked, which are the same events a user's click raises. Setting the value it
            ' already has raises nothing.
            PelneliaSelect.AudioMix.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' CheckState.Checked maximizes the preview. A double click elsewhere restores it through
    ''' CheckState.Unchecked.
    ''' </summary>
    Private Sub WebPreviewDisplay_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WebPreviewDisplay.MouseDoubleClick
        Try
            ' If the box is already Checked, no change event fires, so repeated double clicks have
            ' no further effect.
            PelneliaSelect.MaxWebPreviewSrn.CheckState = CheckState.Checked
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Gives MyPicturesDisplay the same double-click result as WebPreviewDisplay. Its single-click
    ''' handler below undoes it when no mix mode is active.
    ''' </summary>
    Private Sub MyPicturesDisplay_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyPicturesDisplay.MouseDoubleClick
        Try
            PelneliaSelect.MaxWebPreviewSrn.CheckState = CheckState.Checked
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' A double click also raises MouseClick first, so the preview can be unchecked and then
    ''' checked again within one double click.
    ''' </summary>
    Private Sub MyPicturesDisplay_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyPicturesDisplay.MouseClick

        Try
            ' Or does not short-circuit, so every Checked property is read each time. The = True
            ' comparison binds tighter than Or and applies only to DeskMix.Checked, with the same
            ' result as testing it alone. Example: with only VideoWeb checked, the whole condition
            ' is True, the handler returns, and MaxWebPreviewSrn keeps its state.
            If PelneliaSelect.VideoDeskMix.Checked Or PelneliaSelect.VideoWeb.Checked Or
            PelneliaSelect.VideoMix.Checked Or PelneliaSelect.MultipleVideoView.Checked Or
            PelneliaSelect.MultipleVideoView.Checked Or PelneliaSelect.DeskMix.Checked = True Then Exit Sub
            ' Reached only when none of the listed modes is checked.
            PelneliaSelect.MaxWebPreviewSrn.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same guard and effect as MyPicturesDisplay_MouseClick, applied to the first category list.
    ''' </summary>
    Private Sub CategorySelection_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CategorySelection.MouseClick
        Try
            If PelneliaSelect.VideoDeskMix.Checked Or PelneliaSelect.VideoWeb.Checked Or
            PelneliaSelect.VideoMix.Checked Or PelneliaSelect.MultipleVideoView.Checked Or
            PelneliaSelect.MultipleVideoView.Checked Or PelneliaSelect.DeskMix.Checked = True Then Exit Sub
            PelneliaSelect.MaxWebPreviewSrn.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' This handler and the next two carry no Handles clause, so they run only for a control
    ''' attached to them with AddHandler.
    ''' </summary>
    Private Sub CategorySelection2_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            If PelneliaSelect.VideoDeskMix.Checked Or PelneliaSelect.VideoWeb.Checked Or
            PelneliaSelect.VideoMix.Checked Or PelneliaSelect.MultipleVideoView.Checked Or
            PelneliaSelect.MultipleVideoView.Checked Or PelneliaSelect.DeskMix.Checked = True Then Exit Sub
            ' Unchecks the preview only when none of the listed video or desk mix modes is
            ' checked, as in the other click handlers.
            PelneliaSelect.MaxWebPreviewSrn.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CategorySelection2_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            ' Same effect as the other display double clicks. An already Checked box raises no
            ' further event.
            PelneliaSelect.MaxWebPreviewSrn.CheckState = CheckState.Checked
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Drags the whole form with the left mouse button. mPrevPos is a form-level field that holds
    ''' the grab point in the control's client coordinates between events.
    ''' </summary>
    Private Sub CategorySelection2_MouseMove1(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            ' delta is how far the pointer has moved, in client coordinates, since the grab point.
            Dim delta = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            ' Example: hovering at (10,10) sets the grab point. Pressing and moving 5 px right
            ' gives e = (15,10) and delta = (5,0). The form moves 5 px right, and mPrevPos becomes
            ' (10,10) again, which is where the pointer now sits in the moved control, so the grab
            ' point stays under the cursor. Any error while dragging is swallowed by the bare
            ' Catch.
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' Move the form.
                Me.Location += delta
                ' Undo the correction that was just applied.
                mPrevPos = e.Location - delta
            Else
                ' Correct the mouse position to account for
                ' the form move (so correction is applied relative 
                ' to the mouse position *after* the move).
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Double-clicking the file explorer checks the preview box, like the other views.
    ''' </summary>
    Private Sub PelneliaFileExplorer_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PelneliaFileExplorer.MouseDoubleClick
        Try
            PelneliaSelect.MaxWebPreviewSrn.CheckState = CheckState.Checked
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SpeechModule_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SpeechModule.MouseClick
        Try
            ' Same guard as the other single-click handlers: any listed mix mode being checked
            ' leaves the preview as it is.
            If PelneliaSelect.VideoDeskMix.Checked Or PelneliaSelect.VideoWeb.Checked Or
            PelneliaSelect.VideoMix.Checked Or PelneliaSelect.MultipleVideoView.Checked Or
            PelneliaSelect.MultipleVideoView.Checked Or PelneliaSelect.DeskMix.Checked = True Then Exit Sub
            ' The speech view's single click unchecks the preview only when the guard above lets
            ' it through.
            PelneliaSelect.MaxWebPreviewSrn.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Brings up PelneliaSelect whatever its state: hidden, minimized or maximized.
    ''' </summary>
    Private Sub OpenTools_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenTools.Click
        Try
            ' Show is needed first because setting WindowState on a hidden form does not display
            ' it. A visible form skips Show and is only restored.
            If PelneliaSelect.Visible = False Then PelneliaSelect.Show()
            PelneliaSelect.WindowState = FormWindowState.Normal
        Catch ex As Exception
        End Try
    End Sub

End Class

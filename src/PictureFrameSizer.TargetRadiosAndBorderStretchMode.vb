' Keeps two sets of option buttons exclusive of each other, and switches the background images of
' frame windows to stretched layout. Each of the six first-group handlers clears the three
' second-group buttons. Each of the three second-group handlers clears nine first-group buttons.
' Every handler returns at once when its own button is cleared, so the clearing calls it makes do
' not cascade back. The PicStyle1 click checks a frame number from 1 to 16 typed in
' PicOptionColor, then stretches all four panels of every visible frame window or only of the
' chosen one. Option Compare Text only changes string-to-string comparisons, and the comparisons
' here set text against numbers, so they are numeric.
Option Compare Text

Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clears the second group when a first-group button is checked. CheckedChanged fires on
    ''' clearing as well as checking; clearing does nothing here, or it would undo the click that
    ''' checked a second-group button.
    ''' </summary>
    Private Sub MainPicRbtn_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MainPicRbtn.CheckedChanged
        ' Any exception ends the handler without a message. Buttons already cleared stay cleared,
        ' and the rest keep their state.
        Try
            ' Example: MainPicRbtn is checked and the user clicks FlashPicRbtn. FlashPicRbtn's
            ' handler clears MainPicRbtn, which raises this event with Checked False. This line
            ' then returns, so FlashPicRbtn stays checked.
            If MainPicRbtn.Checked = False Then Exit Sub
            ' Setting Checked to False on a button that is already clear raises no CheckedChanged
            ' in Windows Forms. Only a second-group button that was really checked runs its
            ' handler again, and that handler returns at its own guard.
            MainPlayersViewRbtn.Checked = False
            MoveVideoScrn.Checked = False
            FlashPicRbtn.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as MainPicRbtn: a check here clears the three second-group buttons, and a clear
    ''' does nothing.
    ''' </summary>
    Private Sub PopOutPicRbtn_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PopOutPicRbtn.CheckedChanged
        Try
            ' This guard stops the second-group handlers from clearing this button again when they
            ' clear the first group.
            If PopOutPicRbtn.Checked = False Then Exit Sub
            ' This clears only the three second-group buttons. Other first-group buttons are left
            ' to whatever grouping their container applies.
            MainPlayersViewRbtn.Checked = False
            MoveVideoScrn.Checked = False
            FlashPicRbtn.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same body as the other first-group handlers, with PopOutTxtRbtn as the trigger.
    ''' </summary>
    Private Sub PopOutTxtRbtn_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PopOutTxtRbtn.CheckedChanged
        Try
            ' Returns when cleared, for example when MainPlayersViewRbtn's handler clears the
            ' whole first group.
            If PopOutTxtRbtn.Checked = False Then Exit Sub
            MainPlayersViewRbtn.Checked = False
            MoveVideoScrn.Checked = False
            FlashPicRbtn.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A first-group handler for ExtPicRbtn, identical in effect to MainPicRbtn's.
    ''' </summary>
    Private Sub ExtPicRbtn_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ExtPicRbtn.CheckedChanged
        Try
            ' Without this check, clearing ExtPicRbtn from a second-group handler would clear the
            ' second-group button the user just chose.
            If ExtPicRbtn.Checked = False Then Exit Sub
            MainPlayersViewRbtn.Checked = False
            MoveVideoScrn.Checked = False
            FlashPicRbtn.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A first-group handler for CollageTPicRbtn, identical in effect to MainPicRbtn's.
    ''' </summary>
    Private Sub CollageTPicRbtn_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CollageTPicRbtn.CheckedChanged
        Try
            ' Exits on clear, like the other handlers, so only a fresh check clears the second
            ' group.
            If CollageTPicRbtn.Checked = False Then Exit Sub
            MainPlayersViewRbtn.Checked = False
            MoveVideoScrn.Checked = False
            FlashPicRbtn.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A first-group handler for WidgetPicRbtn. It is the last of the six that clear the same three
    ''' buttons.
    ''' </summary>
    Private Sub WidgetPicRbtn_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles WidgetPicRbtn.CheckedChanged
        Try
            ' Exits when WidgetPicRbtn itself is cleared, so clearing it from elsewhere does not
            ' reach the second group.
            If WidgetPicRbtn.Checked = False Then Exit Sub
            MainPlayersViewRbtn.Checked = False
            MoveVideoScrn.Checked = False
            FlashPicRbtn.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Clears the whole first group, None included, when a second-group button is checked. Like the
    ''' first-group handlers, it does nothing when this button is cleared.
    ''' </summary>
    Private Sub MainPlayersViewRbtn_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MainPlayersViewRbtn.CheckedChanged
        ' Any exception leaves the first group partly cleared, because the assignments before the
        ' failing one have already run.
        Try
            If MainPlayersViewRbtn.Checked = False Then Exit Sub
            ' Each of these nine assignments raises CheckedChanged only on a button that was
            ' checked. None, MainControlRbtn and MainPlayListsRbtn have no handler here. The other
            ' six return at their guard, so no second-group button is touched.
            None.Checked = False
            MainControlRbtn.Checked = False
            MainPlayListsRbtn.Checked = False
            MainPicRbtn.Checked = False
            PopOutPicRbtn.Checked = False
            PopOutTxtRbtn.Checked = False
            ExtPicRbtn.Checked = False
            CollageTPicRbtn.Checked = False
            WidgetPicRbtn.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same body as MainPlayersViewRbtn's handler, triggered by MoveVideoScrn.
    ''' </summary>
    Private Sub MoveVideoScrn_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MoveVideoScrn.CheckedChanged
        Try
            ' Returns on clear. Otherwise a first-group handler that clears MoveVideoScrn would
            ' have the whole first group cleared again, including the button just checked.
            If MoveVideoScrn.Checked = False Then Exit Sub
            ' This clears all nine first-group buttons, the same list and order as the other
            ' second-group handlers.
            None.Checked = False
            MainControlRbtn.Checked = False
            MainPlayListsRbtn.Checked = False
            MainPicRbtn.Checked = False
            PopOutPicRbtn.Checked = False
            PopOutTxtRbtn.Checked = False
            ExtPicRbtn.Checked = False
            CollageTPicRbtn.Checked = False
            WidgetPicRbtn.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The third second-group handler. Together with the other two it keeps at most one group
    ''' holding a checked button after any user check.
    ''' </summary>
    Private Sub FlashPicRbtn_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles FlashPicRbtn.CheckedChanged
        Try
            ' Exits on clear, so a first-group handler clearing FlashPicRbtn does not undo the
            ' first-group choice.
            If FlashPicRbtn.Checked = False Then Exit Sub
            None.Checked = False
            MainControlRbtn.Checked = False
            MainPlayListsRbtn.Checked = False
            MainPicRbtn.Checked = False
            PopOutPicRbtn.Checked = False
            PopOutTxtRbtn.Checked = False
            ExtPicRbtn.Checked = False
            CollageTPicRbtn.Checked = False
            WidgetPicRbtn.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Only the background image layout changes. The images, the frame number and the option
    ''' buttons are left as they are.
    ''' </summary>
    Private Sub PicStyle1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PicStyle1.Click
        Try
            ' The text is converted to Double here, so fractions pass the check: 0.5 fails, but
            ' 16.5 passes and then matches no window. Non-numeric text gets the message before
            ' any conversion. Or evaluates both sides, so both conversions in the parentheses run.
            If Not IsNumeric(PicOptionColor.Text) OrElse (PicOptionColor.Text < 1 Or PicOptionColor.Text >= 17) Then
                ' The range check runs before AllSimultaneousFrmClr is read, so a bad number also
                ' blocks the all-windows mode, where the number is not used. Chr(13) splits the
                ' English and Spanish lines of the message.
                MsgBox("Enter The Inner Frame Number from: 1 - 16" & Chr(13) & _
                       "Entre el Número del Cuadro Interno desde el: 1 - 16", MsgBoxStyle.Information)
                ' Exits before any window is touched, so no layout changes on bad input.
                Exit Sub
            End If
            ' CheckState.Checked is the only state that takes this path. Indeterminate and
            ' Unchecked both fall to the single-window branch.
            If AllSimultaneousFrmClr.CheckState = CheckState.Checked Then
                ' Hidden windows are skipped and keep their current layout. This test is repeated
                ' for each window below.
                If CreatePic1.Visible Then
                    ' Stretch scales each panel's background image to fill the panel and does not
                    ' keep the aspect ratio. The same four panels are set for every window.
                    CreatePic1.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic1.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic1.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic1.Panel4.BackgroundImageLayout = ImageLayout.Stretch
                End If
                ' Windows are handled in number order. An exception in one leaves the earlier
                ' windows stretched and the later ones unchanged.
                If CreatePic2.Visible Then
                    CreatePic2.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic2.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic2.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic2.Panel4.BackgroundImageLayout = ImageLayout.Stretch
                End If
                If CreatePic3.Visible Then
                    CreatePic3.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic3.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic3.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic3.Panel4.BackgroundImageLayout = ImageLayout.Stretch
                End If
                If CreatePic4.Visible Then
                    CreatePic4.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic4.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic4.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic4.Panel4.BackgroundImageLayout = ImageLayout.Stretch
                End If
                If CreatePic5.Visible Then
                    CreatePic5.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic5.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic5.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic5.Panel4.BackgroundImageLayout = ImageLayout.Stretch
                End If
                If CreatePic6.Visible Then
                    CreatePic6.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic6.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic6.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic6.Panel4.BackgroundImageLayout = ImageLayout.Stretch
                End If
                If CreatePic7.Visible Then
                    CreatePic7.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic7.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic7.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic7.Panel4.BackgroundImageLayout = ImageLayout.Stretch
                End If
                If CreatePic8.Visible Then
                    CreatePic8.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic8.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic8.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic8.Panel4.BackgroundImageLayout = ImageLayout.Stretch
                End If
                If CreatePic9.Visible Then
                    CreatePic9.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic9.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic9.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic9.Panel4.BackgroundImageLayout = ImageLayout.Stretch
                End If
                ' Position 10 in the numbering is PLAYLISTCOLOR, not a CreatePic window. The same
                ' mapping is used in the single-window branch.
                If PLAYLISTCOLOR.Visible Then
                    PLAYLISTCOLOR.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                    PLAYLISTCOLOR.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                    PLAYLISTCOLOR.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                    PLAYLISTCOLOR.Panel4.BackgroundImageLayout = ImageLayout.Stretch
                End If
                ' The numbering continues at 11 with CreatePic11 after the PLAYLISTCOLOR entry.
                If CreatePic11.Visible Then
                    CreatePic11.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic11.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic11.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic11.Panel4.BackgroundImageLayout = ImageLayout.Stretch
                End If
                If CreatePic12.Visible Then
                    CreatePic12.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic12.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic12.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic12.Panel4.BackgroundImageLayout = ImageLayout.Stretch
                End If
                If CreatePic13.Visible Then
                    CreatePic13.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic13.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic13.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic13.Panel4.BackgroundImageLayout = ImageLayout.Stretch
                End If
                If CreatePic14.Visible Then
                    CreatePic14.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic14.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic14.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic14.Panel4.BackgroundImageLayout = ImageLayout.Stretch
                End If
                If CreatePic15.Visible Then
                    CreatePic15.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic15.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic15.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic15.Panel4.BackgroundImageLayout = ImageLayout.Stretch
                End If
                ' The last window, number 16, matches the upper bound of the range check (>= 17 is
                ' rejected).
                If CreatePic16.Visible Then
                    CreatePic16.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic16.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic16.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                    CreatePic16.Panel4.BackgroundImageLayout = ImageLayout.Stretch
                End If
            Else
                ' Reads the text again with the same rule as at the top of the method. With
                ' unchanged text it passes, and the equality tests below pick the window.
                If Not IsNumeric(PicOptionColor.Text) OrElse (PicOptionColor.Text < 1 Or PicOptionColor.Text >= 17) Then
                    MsgBox("Enter The Inner Frame Number from: 1 - 16" & Chr(13) & _
                           "Entre el Número del Cuadro Interno desde el: 1 - 16", MsgBoxStyle.Information)
                    Exit Sub
                End If
                ' Every window compares the text as a number. So "01" and "1.0" select window 1
                ' and "09" selects window 9.
                If PicOptionColor.Text = 1 Then
                    ' The chosen window must also be visible. For example, text 3 with CreatePic3
                    ' hidden passes the check, changes nothing, and shows no message.
                    If CreatePic1.Visible Then
                        CreatePic1.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic1.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic1.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic1.Panel4.BackgroundImageLayout = ImageLayout.Stretch
                    End If
                End If
                ' All sixteen equality tests run, not an If-ElseIf chain. Since the text equals at
                ' most one whole number, at most one window changes.
                If PicOptionColor.Text = 2 Then
                    If CreatePic2.Visible Then
                        CreatePic2.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic2.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic2.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic2.Panel4.BackgroundImageLayout = ImageLayout.Stretch
                    End If
                End If
                If PicOptionColor.Text = 3 Then
                    If CreatePic3.Visible Then
                        CreatePic3.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic3.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic3.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic3.Panel4.BackgroundImageLayout = ImageLayout.Stretch
                    End If
                End If
                If PicOptionColor.Text = 4 Then
                    If CreatePic4.Visible Then
                        CreatePic4.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic4.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic4.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic4.Panel4.BackgroundImageLayout = ImageLayout.Stretch
                    End If
                End If
                If PicOptionColor.Text = 5 Then
                    If CreatePic5.Visible Then
                        CreatePic5.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic5.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic5.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic5.Panel4.BackgroundImageLayout = ImageLayout.Stretch
                    End If
                End If
                If PicOptionColor.Text = 6 Then
                    If CreatePic6.Visible Then
                        CreatePic6.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic6.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic6.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic6.Panel4.BackgroundImageLayout = ImageLayout.Stretch
                    End If
                End If
                If PicOptionColor.Text = 7 Then
                    If CreatePic7.Visible Then
                        CreatePic7.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic7.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic7.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic7.Panel4.BackgroundImageLayout = ImageLayout.Stretch
                    End If
                End If
                If PicOptionColor.Text = 8 Then
                    If CreatePic8.Visible Then
                        CreatePic8.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic8.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic8.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic8.Panel4.BackgroundImageLayout = ImageLayout.Stretch
                    End If
                End If
                If PicOptionColor.Text = 9 Then
                    If CreatePic9.Visible Then
                        CreatePic9.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic9.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic9.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic9.Panel4.BackgroundImageLayout = ImageLayout.Stretch
                    End If
                End If
                ' Text 10 selects PLAYLISTCOLOR, following the same numbering as the all-windows
                ' branch.
                If PicOptionColor.Text = 10 Then
                    ' As with the other windows, a hidden PLAYLISTCOLOR is left alone.
                    If PLAYLISTCOLOR.Visible Then
                        PLAYLISTCOLOR.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                        PLAYLISTCOLOR.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                        PLAYLISTCOLOR.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                        PLAYLISTCOLOR.Panel4.BackgroundImageLayout = ImageLayout.Stretch
                    End If
                End If
                If PicOptionColor.Text = 11 Then
                    If CreatePic11.Visible Then
                        CreatePic11.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic11.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic11.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic11.Panel4.BackgroundImageLayout = ImageLayout.Stretch
                    End If
                End If
                If PicOptionColor.Text = 12 Then
                    If CreatePic12.Visible Then
                        CreatePic12.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic12.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic12.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic12.Panel4.BackgroundImageLayout = ImageLayout.Stretch
                    End If
                End If
                If PicOptionColor.Text = 13 Then
                    If CreatePic13.Visible Then
                        CreatePic13.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic13.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic13.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic13.Panel4.BackgroundImageLayout = ImageLayout.Stretch
                    End If
                End If
                If PicOptionColor.Text = 14 Then
                    If CreatePic14.Visible Then
                        CreatePic14.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic14.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic14.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic14.Panel4.BackgroundImageLayout = ImageLayout.Stretch
                    End If
                End If
                If PicOptionColor.Text = 15 Then
                    If CreatePic15.Visible Then
                        CreatePic15.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic15.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic15.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic15.Panel4.BackgroundImageLayout = ImageLayout.Stretch
                    End If
                End If
                ' A fraction such as 15.5 passes the range check but equals none of 1 through 16,
                ' so the handler ends with no change and no message.
                If PicOptionColor.Text = 16 Then
                    If CreatePic16.Visible Then
                        CreatePic16.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic16.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic16.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                        CreatePic16.Panel4.BackgroundImageLayout = ImageLayout.Stretch
                    End If
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class

' Event handlers on the PelneliaSelect form drive other open windows from its checkboxes and
' buttons. Two checkboxes show or hide the four panels on each of several window objects, and one
' of them also paints those panels with a fixed colour per window. A third checkbox copies its
' state onto the checkbox of the same name on PictureFrameSizer. Three buttons read a number from
' TxtOption and then hide one of the CreateText windows, bring one to the front, or change the
' font of its Text1 control through the shared FontDialog1. The handlers keep no state of their
' own beyond TxtOption and FontDialog1, so they can run in any order. Option Compare Text makes
' plain string comparisons in this file ignore case, but the TxtOption tests compare the text
' against numbers, so those comparisons are numeric.
Option Compare Text

Partial Public Class PelneliaSelect
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Panel1 to Panel4 are switched together on PLAYLISTCOLOR, CreatePic17, CreatePic2 and
    ''' CreatePic3. Only the Checked state shows them. Unchecked and Indeterminate both take the
    ''' Else branch and hide them.
    ''' </summary>
    Private Sub VideosFrameBorders_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VideosFrameBorders.CheckedChanged
        ' Any exception raised inside is caught and dropped. If a step fails, the panels changed
        ' before it stay changed and the rest are left as they were.
        Try
            If VideosFrameBorders.CheckState = CheckState.Checked Then

                ''VIDEOS LINKS OPTIONS ASSIGNING COLORS & BORDERS
                PLAYLISTCOLOR.Panel1.Visible = True
                PLAYLISTCOLOR.Panel2.Visible = True
                PLAYLISTCOLOR.Panel3.Visible = True
                PLAYLISTCOLOR.Panel4.Visible = True

                ' The colours are set again on every check, so a colour set elsewhere on these
                ' panels is replaced by brown here, linen for CreatePic2 and maroon for
                ' CreatePic3.
                PLAYLISTCOLOR.Panel1.BackColor = Color.Brown
                PLAYLISTCOLOR.Panel2.BackColor = Color.Brown
                PLAYLISTCOLOR.Panel3.BackColor = Color.Brown
                PLAYLISTCOLOR.Panel4.BackColor = Color.Brown

                ' Only visibility is set for CreatePic17, so its panels keep whatever BackColor
                ' they already have.
                CreatePic17.Panel1.Visible = True
                CreatePic17.Panel2.Visible = True
                CreatePic17.Panel3.Visible = True
                CreatePic17.Panel4.Visible = True

                CreatePic2.Panel1.Visible = True
                CreatePic2.Panel2.Visible = True
                CreatePic2.Panel3.Visible = True
                CreatePic2.Panel4.Visible = True

                CreatePic2.Panel1.BackColor = Color.Linen
                CreatePic2.Panel2.BackColor = Color.Linen
                CreatePic2.Panel3.BackColor = Color.Linen
                CreatePic2.Panel4.BackColor = Color.Linen

                CreatePic3.Panel1.Visible = True
                CreatePic3.Panel2.Visible = True
                CreatePic3.Panel3.Visible = True
                CreatePic3.Panel4.Visible = True

                CreatePic3.Panel1.BackColor = Color.Maroon
                CreatePic3.Panel2.BackColor = Color.Maroon
                CreatePic3.Panel3.BackColor = Color.Maroon
                CreatePic3.Panel4.BackColor = Color.Maroon

            Else

                ' Hiding leaves each BackColor as it is. Checking the box again shows the same
                ' colours, because the Checked branch paints them afresh.
                PLAYLISTCOLOR.Panel1.Visible = False
                PLAYLISTCOLOR.Panel2.Visible = False
                PLAYLISTCOLOR.Panel3.Visible = False
                PLAYLISTCOLOR.Panel4.Visible = False

                CreatePic17.Panel1.Visible = False
                CreatePic17.Panel2.Visible = False
                CreatePic17.Panel3.Visible = False
                CreatePic17.Panel4.Visible = False

                CreatePic2.Panel1.Visible = False
                CreatePic2.Panel2.Visible = False
                CreatePic2.Panel3.Visible = False
                CreatePic2.Panel4.Visible = False

                CreatePic3.Panel1.Visible = False
                CreatePic3.Panel2.Visible = False
                CreatePic3.Panel3.Visible = False
                CreatePic3.Panel4.Visible = False

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Panel1 to Panel4 on CreatePic6, CreatePic7 and CreatePic8 are shown or hidden together, and
    ''' no colour is touched. As in VideosFrameBorders_CheckedChanged, any state other than Checked
    ''' hides them.
    ''' </summary>
    Private Sub PicframeActBorder_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicframeActBorder.CheckedChanged
        Try
            If PicframeActBorder.CheckState = CheckState.Checked Then

                CreatePic6.Panel1.Visible = True
                CreatePic6.Panel2.Visible = True
                CreatePic6.Panel3.Visible = True
                CreatePic6.Panel4.Visible = True

                CreatePic7.Panel1.Visible = True
                CreatePic7.Panel2.Visible = True
                CreatePic7.Panel3.Visible = True
                CreatePic7.Panel4.Visible = True

                CreatePic8.Panel1.Visible = True
                CreatePic8.Panel2.Visible = True
                CreatePic8.Panel3.Visible = True
                CreatePic8.Panel4.Visible = True

            Else

                CreatePic6.Panel1.Visible = False
                CreatePic6.Panel2.Visible = False
                CreatePic6.Panel3.Visible = False
                CreatePic6.Panel4.Visible = False

                CreatePic7.Panel1.Visible = False
                CreatePic7.Panel2.Visible = False
                CreatePic7.Panel3.Visible = False
                CreatePic7.Panel4.Visible = False

                CreatePic8.Panel1.Visible = False
                CreatePic8.Panel2.Visible = False
                CreatePic8.Panel3.Visible = False
                CreatePic8.Panel4.Visible = False

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The state of this checkbox is mirrored onto PictureFrameSizer's AllSimultaneousFrmClr3, so
    ''' both forms report the same choice.
    ''' </summary>
    Private Sub AllSimultaneousFrmClr3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllSimultaneousFrmClr3.CheckedChanged
        Try
            If AllSimultaneousFrmClr3.CheckState = CheckState.Checked Then

                ' Only Checked and Unchecked are copied. An Indeterminate state here falls to the
                ' Else branch and becomes Unchecked on the other form.
                PictureFrameSizer.AllSimultaneousFrmClr3.CheckState = CheckState.Checked

            Else

                PictureFrameSizer.AllSimultaneousFrmClr3.CheckState = CheckState.Unchecked

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The window whose number is in TxtOption is hidden rather than closed, so it stays loaded
    ''' with its contents and TxtCloser_Click can show it again.
    ''' </summary>
    Private Sub TxtViewer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtViewer.Click
        Try
            ' Comparing the text with a number first converts it to Double. Empty or non-numeric
            ' text gets the message too. Only 1 through 15 pass; a fraction such as 2.5 passes the
            ' check but matches no window below.
            If Not IsNumeric(TxtOption.Text) OrElse (TxtOption.Text < 1 Or TxtOption.Text >= 16) Then
                ' Chr(13) splits the English and Spanish versions of the message onto separate
                ' lines in the message box.
                MsgBox("Enter Text Number from: 1 - 15" & Chr(13) & "Entre el Número del Texto desde el: 1 - 15", MsgBoxStyle.Information)
            Else
                ' Each number has its own If rather than an ElseIf chain, so the text is converted
                ' again for every test. Only one number can match, so at most one window is
                ' affected. For example, "3" passes the range check, fails the tests for 1 and 2,
                ' and hides CreateText3.
                If TxtOption.Text = 1 Then
                    CreateText1.Hide()
                    ' TopMost is cleared after hiding, so the window no longer has to stay above
                    ' other windows until the show handler sets it again.
                    CreateText1.TopMost = False
                End If
                If TxtOption.Text = 2 Then
                    CreateText2.Hide()
                    CreateText2.TopMost = False
                End If
                If TxtOption.Text = 3 Then
                    CreateText3.Hide()
                    CreateText3.TopMost = False
                End If
                If TxtOption.Text = 4 Then
                    CreateText4.Hide()
                    CreateText4.TopMost = False
                End If
                If TxtOption.Text = 5 Then
                    CreateText5.Hide()
                    CreateText5.TopMost = False
                End If
                If TxtOption.Text = 6 Then
                    CreateText6.Hide()
                    CreateText6.TopMost = False
                End If
                If TxtOption.Text = 7 Then
                    CreateText7.Hide()
                    CreateText7.TopMost = False
                End If
                If TxtOption.Text = 8 Then
                    CreateText8.Hide()
                    CreateText8.TopMost = False
                End If
                If TxtOption.Text = 9 Then
                    CreateText9.Hide()
                    CreateText9.TopMost = False
                End If
                If TxtOption.Text = 10 Then
                    CreateText10.Hide()
                    CreateText10.TopMost = False
                End If
                If TxtOption.Text = 11 Then
                    CreateText11.Hide()
                    CreateText11.TopMost = False
                End If
                If TxtOption.Text = 12 Then
                    CreateText12.Hide()
                    CreateText12.TopMost = False
                End If
                If TxtOption.Text = 13 Then
                    CreateText13.Hide()
                    CreateText13.TopMost = False
                End If
                If TxtOption.Text = 14 Then
                    CreateText14.Hide()
                    CreateText14.TopMost = False
                End If
                If TxtOption.Text = 15 Then
                    CreateText15.Hide()
                    CreateText15.TopMost = False
                End If
                If TxtOption.Text = 16 Then
                    CreateText16.Hide()
                    CreateText16.TopMost = False
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The window chosen in TxtOption is shown, kept above other windows and restored to its normal
    ''' size. This undoes what TxtViewer_Click does to the same window.
    ''' </summary>
    Private Sub TxtCloser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtCloser.Click
        Try
            ' This is the same range check as in TxtViewer_Click, with the same message for
            ' non-numeric text.
            If Not IsNumeric(TxtOption.Text) OrElse (TxtOption.Text < 1 Or TxtOption.Text >= 16) Then
                MsgBox("Enter Text Number from: 1 - 15" & Chr(13) & "Entre el Número del Texto desde el: 1 - 15", MsgBoxStyle.Information)
            Else
                If TxtOption.Text = 1 Then
                    ' Show makes a hidden window visible again with the state it had when it was
                    ' hidden.
                    CreateText1.Show()
                    ' TopMost keeps the window above windows that are not topmost, including this
                    ' form, while the user works here.
                    CreateText1.TopMost = True
                    ' Setting WindowState to Normal restores a minimized or maximized window to
                    ' its normal bounds, so it does not stay minimized.
                    CreateText1.WindowState = FormWindowState.Normal
                End If
                If TxtOption.Text = 2 Then
                    CreateText2.Show()
                    CreateText2.TopMost = True
                    CreateText2.WindowState = FormWindowState.Normal
                End If
                If TxtOption.Text = 3 Then
                    CreateText3.Show()
                    CreateText3.TopMost = True
                    CreateText3.WindowState = FormWindowState.Normal
                End If
                If TxtOption.Text = 4 Then
                    CreateText4.Show()
                    CreateText4.TopMost = True
                    CreateText4.WindowState = FormWindowState.Normal
                End If
                If TxtOption.Text = 5 Then
                    CreateText5.Show()
                    CreateText5.TopMost = True
                    CreateText5.WindowState = FormWindowState.Normal
                End If
                If TxtOption.Text = 6 Then
                    CreateText6.Show()
                    CreateText6.TopMost = True
                    CreateText6.WindowState = FormWindowState.Normal
                End If
                If TxtOption.Text = 7 Then
                    CreateText7.Show()
                    CreateText7.TopMost = True
                    CreateText7.WindowState = FormWindowState.Normal
                End If
                If TxtOption.Text = 8 Then
                    CreateText8.Show()
                    CreateText8.TopMost = True
                    CreateText8.WindowState = FormWindowState.Normal
                End If
                If TxtOption.Text = 9 Then
                    CreateText9.Show()
                    CreateText9.TopMost = True
                    CreateText9.WindowState = FormWindowState.Normal
                End If
                If TxtOption.Text = 10 Then
                    CreateText10.Show()
                    CreateText10.TopMost = True
                    CreateText10.WindowState = FormWindowState.Normal
                End If
                If TxtOption.Text = 11 Then
                    CreateText11.Show()
                    CreateText11.TopMost = True
                    CreateText11.WindowState = FormWindowState.Normal
                End If
                If TxtOption.Text = 12 Then
                    CreateText12.Show()
                    CreateText12.TopMost = True
                    CreateText12.WindowState = FormWindowState.Normal
                End If
                If TxtOption.Text = 13 Then
                    CreateText13.Show()
                    CreateText13.TopMost = True
                    CreateText13.WindowState = FormWindowState.Normal
                End If
                If TxtOption.Text = 14 Then
                    CreateText14.Show()
                    CreateText14.TopMost = True
                    CreateText14.WindowState = FormWindowState.Normal
                End If
                If TxtOption.Text = 15 Then
                    CreateText15.Show()
                    CreateText15.TopMost = True
                    CreateText15.WindowState = FormWindowState.Normal
                End If
                If TxtOption.Text = 16 Then
                    CreateText16.Show()
                    CreateText16.TopMost = True
                    CreateText16.WindowState = FormWindowState.Normal
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' One FontDialog1 is shared by every text window. The dialog opens only for the window whose
    ''' number matches, and the chosen font goes to that window's Text1 control.
    ''' </summary>
    Private Sub chngPopTextfnt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chngPopTextfnt.Click
        Try
            ' This is the same numeric range check as in the show and hide handlers, so
            ' non-numeric text again gets the message.
            If Not IsNumeric(TxtOption.Text) OrElse (TxtOption.Text < 1 Or TxtOption.Text >= 16) Then
                MsgBox("Enter the Text Number from: 1 - 15" & Chr(13) & "Entre el Número del Texto desde el: 1 - 15", MsgBoxStyle.Information)
            Else

                ' These tests compare as numbers too, so "07" opens the dialog for window 7.
                If TxtOption.Text = 1 Then
                    ' ShowDialog blocks until the user closes the dialog. On Cancel, Reset returns
                    ' the dialog's settings to their defaults and the window's font is left
                    ' unchanged.
                    If FontDialog1.ShowDialog() = DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        ' Any result other than Cancel takes this branch, so the font selected in
                        ' the dialog becomes the Text1 font of window 1.
                        CreateText1.Text1.Font = FontDialog1.Font
                    End If

                End If
                If TxtOption.Text = 2 Then
                    If FontDialog1.ShowDialog() = DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreateText2.Text1.Font = FontDialog1.Font
                    End If
                End If
                If TxtOption.Text = 3 Then
                    If FontDialog1.ShowDialog() = DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreateText3.Text1.Font = FontDialog1.Font
                    End If
                End If

                If TxtOption.Text = 4 Then
                    If FontDialog1.ShowDialog() = DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreateText4.Text1.Font = FontDialog1.Font
                    End If
                End If

                If TxtOption.Text = 5 Then
                    If FontDialog1.ShowDialog() = DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreateText5.Text1.Font = FontDialog1.Font
                    End If
                End If
                If TxtOption.Text = 6 Then
                    If FontDialog1.ShowDialog() = DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreateText6.Text1.Font = FontDialog1.Font
                    End If
                End If
                If TxtOption.Text = 7 Then
                    If FontDialog1.ShowDialog() = DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreateText7.Text1.Font = FontDialog1.Font
                    End If
                End If
                If TxtOption.Text = 8 Then
                    If FontDialog1.ShowDialog() = DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreateText8.Text1.Font = FontDialog1.Font
                    End If
                End If
                If TxtOption.Text = 9 Then
                    If FontDialog1.ShowDialog() = DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreateText9.Text1.Font = FontDialog1.Font
                    End If
                End If
                If TxtOption.Text = 10 Then
                    If FontDialog1.ShowDialog() = DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreateText10.Text1.Font = FontDialog1.Font
                    End If
                End If
                If TxtOption.Text = 11 Then
                    If FontDialog1.ShowDialog() = DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreateText11.Text1.Font = FontDialog1.Font
                    End If
                End If
                If TxtOption.Text = 12 Then
                    If FontDialog1.ShowDialog() = DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreateText12.Text1.Font = FontDialog1.Font
                    End If
                End If
                If TxtOption.Text = 13 Then
                    If FontDialog1.ShowDialog() = DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreateText13.Text1.Font = FontDialog1.Font
                    End If
                End If
                If TxtOption.Text = 14 Then
                    If FontDialog1.ShowDialog() = DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreateText14.Text1.Font = FontDialog1.Font
                    End If
                End If
                ' Window 15 is the last one this handler reaches, which matches the 1 to 15 range
                ' in the message.
                If TxtOption.Text = 15 Then
                    If FontDialog1.ShowDialog() = DialogResult.Cancel Then
                        FontDialog1.Reset()
                    Else
                        CreateText15.Text1.Font = FontDialog1.Font
                    End If
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class

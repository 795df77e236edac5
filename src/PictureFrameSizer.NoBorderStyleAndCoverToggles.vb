' Handles three kinds of request on the sizer form, and each one reaches into other windows
' through their My.Forms default instances. The border button reads a frame number from
' PicOptionColor and may first strip the player window's own border. It then sets the four panels
' of either every visible frame window or only the chosen one to BorderStyle.None, with slot 10
' served by PLAYLISTCOLOR. Two check boxes share the same two controls on CreatePic1, its picture
' box and its cover media player, and swap which of them fills that frame. The text button hides
' one of sixteen text windows picked by the number in TxtOption, but only while PopOutPicRbtn is
' selected. Option Compare Text only makes string-to-string comparisons ignore case; every test
' here pits a string against a numeric literal, so it is done numerically.
Option Compare Text

Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on BorderStyleNone clicks despite its name. The number is validated first, so a bad
    ''' entry blocks the player-window change and the all-frames path too, although the all-frames
    ''' path never reads the number. Example: "7" with the all-frames box clear strips only
    ''' CreatePic7's panels; "7" with it checked strips the panels of every visible frame window;
    ''' "0" or "17" only shows the message.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles BorderStyleNone.Click
        ' The empty Catch drops any exception without a message, so the steps after a failing form
        ' access don't run while changes made before it stay applied.
        Try
            ' Comparing Text with a number converts the text to Double. Non-numeric text gets the
            ' message too, and the click changes nothing. The accepted range is 1 up to but not
            ' including 17, so 16.5 passes here yet matches no frame below.
            If Not IsNumeric(PicOptionColor.Text) OrElse (PicOptionColor.Text < 1 Or PicOptionColor.Text >= 17) Then
                ' Chr(13) breaks the message box text into an English line and a Spanish line.
                ' After OK the handler ends with nothing changed, because all the work sits in the
                ' Else branch.
                MsgBox("Enter The Inner Frame Number from: 1 - 16" + Chr(13) + "Entre el Número del Cuadro Interno desde el: 1 - 16", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
            Else

                ' MainControlRbtn decides whether CPlayer loses its title bar and frame as well.
                ' When it is not checked, CPlayer's border is left as it is; this handler only
                ' ever sets None and never restores a border.
                If MainControlRbtn.Checked = True Then
                    My.Forms.CPlayer.FormBorderStyle = FormBorderStyle.None
                End If

                ' All-frames mode visits the sixteen slots in a fixed order, 1 to 9, then
                ' PLAYLISTCOLOR, then 11 to 16. Each slot is tested on its own, so one hidden
                ' window doesn't stop the ones after it.
                If AllSimultaneousFrmClr.CheckState = CheckState.Checked Then

                    ' Only windows currently on screen change; a hidden or closed frame keeps
                    ' whatever border it has. Every block sets the same four panels, Panel1 to
                    ' Panel4, of its window.
                    If My.Forms.CreatePic1.Visible = True Then
                        My.Forms.CreatePic1.Panel1.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic1.Panel2.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic1.Panel3.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic1.Panel4.BorderStyle = BorderStyle.None
                    End If
                    If My.Forms.CreatePic2.Visible = True Then
                        My.Forms.CreatePic2.Panel1.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic2.Panel2.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic2.Panel3.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic2.Panel4.BorderStyle = BorderStyle.None
                    End If
                    If My.Forms.CreatePic3.Visible = True Then
                        My.Forms.CreatePic3.Panel1.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic3.Panel2.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic3.Panel3.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic3.Panel4.BorderStyle = BorderStyle.None
                    End If
                    If My.Forms.CreatePic4.Visible = True Then
                        My.Forms.CreatePic4.Panel1.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic4.Panel2.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic4.Panel3.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic4.Panel4.BorderStyle = BorderStyle.None
                    End If
                    If My.Forms.CreatePic5.Visible = True Then
                        My.Forms.CreatePic5.Panel1.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic5.Panel2.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic5.Panel3.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic5.Panel4.BorderStyle = BorderStyle.None
                    End If
                    If My.Forms.CreatePic6.Visible = True Then
                        My.Forms.CreatePic6.Panel1.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic6.Panel2.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic6.Panel3.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic6.Panel4.BorderStyle = BorderStyle.None
                    End If
                    If My.Forms.CreatePic7.Visible = True Then
                        My.Forms.CreatePic7.Panel1.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic7.Panel2.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic7.Panel3.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic7.Panel4.BorderStyle = BorderStyle.None
                    End If
                    If My.Forms.CreatePic8.Visible = True Then
                        My.Forms.CreatePic8.Panel1.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic8.Panel2.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic8.Panel3.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic8.Panel4.BorderStyle = BorderStyle.None
                    End If
                    If My.Forms.CreatePic9.Visible = True Then
                        My.Forms.CreatePic9.Panel1.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic9.Panel2.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic9.Panel3.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic9.Panel4.BorderStyle = BorderStyle.None
                    End If
                    ' Slot 10 is PLAYLISTCOLOR rather than a CreatePic window, and the per-number
                    ' branch below maps the value 10 to the same form.
                    If My.Forms.PLAYLISTCOLOR.Visible = True Then
                        My.Forms.PLAYLISTCOLOR.Panel1.BorderStyle = BorderStyle.None
                        My.Forms.PLAYLISTCOLOR.Panel2.BorderStyle = BorderStyle.None
                        My.Forms.PLAYLISTCOLOR.Panel3.BorderStyle = BorderStyle.None
                        My.Forms.PLAYLISTCOLOR.Panel4.BorderStyle = BorderStyle.None
                    End If
                    ' From here the slots return to CreatePic windows numbered to match, 11
                    ' through 16.
                    If My.Forms.CreatePic11.Visible = True Then
                        My.Forms.CreatePic11.Panel1.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic11.Panel2.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic11.Panel3.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic11.Panel4.BorderStyle = BorderStyle.None
                    End If
                    If My.Forms.CreatePic12.Visible = True Then
                        My.Forms.CreatePic12.Panel1.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic12.Panel2.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic12.Panel3.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic12.Panel4.BorderStyle = BorderStyle.None
                    End If
                    If My.Forms.CreatePic13.Visible = True Then
                        My.Forms.CreatePic13.Panel1.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic13.Panel2.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic13.Panel3.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic13.Panel4.BorderStyle = BorderStyle.None
                    End If
                    If My.Forms.CreatePic14.Visible = True Then
                        My.Forms.CreatePic14.Panel1.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic14.Panel2.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic14.Panel3.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic14.Panel4.BorderStyle = BorderStyle.None
                    End If
                    If My.Forms.CreatePic15.Visible = True Then
                        My.Forms.CreatePic15.Panel1.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic15.Panel2.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic15.Panel3.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic15.Panel4.BorderStyle = BorderStyle.None
                    End If
                    If My.Forms.CreatePic16.Visible = True Then
                        My.Forms.CreatePic16.Panel1.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic16.Panel2.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic16.Panel3.BorderStyle = BorderStyle.None
                        My.Forms.CreatePic16.Panel4.BorderStyle = BorderStyle.None
                    End If

                Else


                    ' Repeats the outer bounds on the same text, so this branch gets the same
                    ' bilingual message for values below 1 or from 17 up.
                    If PicOptionColor.Text < 1 Or PicOptionColor.Text >= 17 Then
                        MsgBox("Enter The Inner Frame Number from: 1 - 16" + Chr(13) + "Entre el Número del Cuadro Interno desde el: 1 - 16", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
                    Else

                        ' Every slot compares numerically, so text such as "01" or "9.0" selects
                        ' frames 1 and 9.
                        If PicOptionColor.Text = 1 Then


                            ' Each slot is a separate If rather than ElseIf, so all sixteen
                            ' comparisons run on every click. A value equals at most one of them,
                            ' so at most one window changes, and none if that window is not
                            ' visible. Example: "3" converts to 3, passes 3 >= 1 and 3 < 17,
                            ' matches here only at slot 3, and strips CreatePic3's four panels.
                            If My.Forms.CreatePic1.Visible = True Then
                                My.Forms.CreatePic1.Panel1.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic1.Panel2.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic1.Panel3.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic1.Panel4.BorderStyle = BorderStyle.None
                            End If

                        End If
                        If PicOptionColor.Text = 2 Then


                            If My.Forms.CreatePic2.Visible = True Then
                                My.Forms.CreatePic2.Panel1.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic2.Panel2.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic2.Panel3.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic2.Panel4.BorderStyle = BorderStyle.None
                            End If
                        End If
                        If PicOptionColor.Text = 3 Then
                            If My.Forms.CreatePic3.Visible = True Then
                                My.Forms.CreatePic3.Panel1.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic3.Panel2.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic3.Panel3.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic3.Panel4.BorderStyle = BorderStyle.None
                            End If
                        End If
                        If PicOptionColor.Text = 4 Then
                            If My.Forms.CreatePic4.Visible = True Then
                                My.Forms.CreatePic4.Panel1.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic4.Panel2.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic4.Panel3.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic4.Panel4.BorderStyle = BorderStyle.None
                            End If
                        End If
                        If PicOptionColor.Text = 5 Then
                            If My.Forms.CreatePic5.Visible = True Then
                                My.Forms.CreatePic5.Panel1.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic5.Panel2.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic5.Panel3.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic5.Panel4.BorderStyle = BorderStyle.None
                            End If
                        End If
                        If PicOptionColor.Text = 6 Then
                            If My.Forms.CreatePic6.Visible = True Then
                                My.Forms.CreatePic6.Panel1.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic6.Panel2.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic6.Panel3.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic6.Panel4.BorderStyle = BorderStyle.None
                            End If
                        End If
                        If PicOptionColor.Text = 7 Then
                            If My.Forms.CreatePic7.Visible = True Then
                                My.Forms.CreatePic7.Panel1.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic7.Panel2.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic7.Panel3.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic7.Panel4.BorderStyle = BorderStyle.None
                            End If
                        End If
                        If PicOptionColor.Text = 8 Then
                            If My.Forms.CreatePic8.Visible = True Then
                                My.Forms.CreatePic8.Panel1.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic8.Panel2.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic8.Panel3.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic8.Panel4.BorderStyle = BorderStyle.None
                            End If
                        End If
                        If PicOptionColor.Text = 9 Then
                            If My.Forms.CreatePic9.Visible = True Then
                                My.Forms.CreatePic9.Panel1.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic9.Panel2.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic9.Panel3.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic9.Panel4.BorderStyle = BorderStyle.None
                            End If
                        End If
                        ' The value 10 targets PLAYLISTCOLOR, matching slot 10 in the all-frames
                        ' list above.
                        If PicOptionColor.Text = 10 Then
                            If My.Forms.PLAYLISTCOLOR.Visible = True Then
                                My.Forms.PLAYLISTCOLOR.Panel1.BorderStyle = BorderStyle.None
                                My.Forms.PLAYLISTCOLOR.Panel2.BorderStyle = BorderStyle.None
                                My.Forms.PLAYLISTCOLOR.Panel3.BorderStyle = BorderStyle.None
                                My.Forms.PLAYLISTCOLOR.Panel4.BorderStyle = BorderStyle.None
                            End If
                        End If
                        If PicOptionColor.Text = 11 Then
                            If My.Forms.CreatePic11.Visible = True Then
                                My.Forms.CreatePic11.Panel1.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic11.Panel2.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic11.Panel3.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic11.Panel4.BorderStyle = BorderStyle.None
                            End If
                        End If
                        If PicOptionColor.Text = 12 Then
                            If My.Forms.CreatePic12.Visible = True Then
                                My.Forms.CreatePic12.Panel1.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic12.Panel2.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic12.Panel3.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic12.Panel4.BorderStyle = BorderStyle.None
                            End If
                        End If
                        If PicOptionColor.Text = 13 Then
                            If My.Forms.CreatePic13.Visible = True Then
                                My.Forms.CreatePic13.Panel1.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic13.Panel2.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic13.Panel3.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic13.Panel4.BorderStyle = BorderStyle.None
                            End If
                        End If
                        If PicOptionColor.Text = 14 Then
                            If My.Forms.CreatePic14.Visible = True Then
                                My.Forms.CreatePic14.Panel1.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic14.Panel2.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic14.Panel3.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic14.Panel4.BorderStyle = BorderStyle.None
                            End If
                        End If
                        If PicOptionColor.Text = 15 Then
                            If My.Forms.CreatePic15.Visible = True Then
                                My.Forms.CreatePic15.Panel1.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic15.Panel2.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic15.Panel3.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic15.Panel4.BorderStyle = BorderStyle.None
                            End If
                        End If
                        ' 16 is the highest value with a window; after this block the handler
                        ' ends, and a failure in any block above is swallowed by the shared Catch.
                        If PicOptionColor.Text = 16 Then
                            If My.Forms.CreatePic16.Visible = True Then
                                My.Forms.CreatePic16.Panel1.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic16.Panel2.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic16.Panel3.BorderStyle = BorderStyle.None
                                My.Forms.CreatePic16.Panel4.BorderStyle = BorderStyle.None
                            End If
                        End If

                    End If

                End If

            End If

        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Checking this box takes both CreatePic1's picture box and its cover media player off screen
    ''' and undocks them, so the frame area shows neither. Unchecking it brings back only the
    ''' picture box, docked to fill the frame; the media player stays hidden and undocked from the
    ''' checked state. Only CreatePic1 is touched, whatever frame number is entered elsewhere on
    ''' this form.
    ''' </summary>
    Private Sub PopOutWebInt_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles PopOutWebInt.CheckedChanged
        Try
            If PopOutWebInt.CheckState = CheckState.Checked Then
                ' Both controls are undocked as well as hidden, so neither one is laid out over
                ' the frame while this toggle is on.
                My.Forms.CreatePic1.CreatePictureBox1.Dock = DockStyle.None
                My.Forms.CreatePic1.CoverPageMediaPlayer.Dock = DockStyle.None
                My.Forms.CreatePic1.CreatePictureBox1.Visible = False
                My.Forms.CreatePic1.CoverPageMediaPlayer.Visible = False
            Else

                ' Only the picture box is restored. CoverPageMediaPlayer keeps whatever Visible
                ' and Dock values the last toggle left on it.
                My.Forms.CreatePic1.CreatePictureBox1.Dock = DockStyle.Fill
                My.Forms.CreatePic1.CreatePictureBox1.Visible = True
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Checking this box switches CreatePic1's display to the cover media player, docked to fill
    ''' the frame, and hides the picture box. Unchecking it docks and shows the picture box again
    ''' but leaves the media player visible and docked Fill, so both fill the frame and the WinForms
    ''' stacking order decides which one is seen. This toggle and PopOutWebInt drive the same two
    ''' controls, so whichever changed last sets the state.
    ''' </summary>
    Private Sub PopOutVideoInt_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles PopOutVideoInt.CheckedChanged
        Try
            If PopOutVideoInt.CheckState = CheckState.Checked Then
                My.Forms.CreatePic1.CreatePictureBox1.Dock = DockStyle.None
                ' The picture box is undocked before the player is docked Fill, so only one of the
                ' two takes the frame's layout while this box is checked.
                My.Forms.CreatePic1.CoverPageMediaPlayer.Dock = DockStyle.Fill
                My.Forms.CreatePic1.CoverPageMediaPlayer.Visible = True
                My.Forms.CreatePic1.CreatePictureBox1.Visible = False

            Else

                ' Same restore as in PopOutWebInt: the picture box fills the frame again, and the
                ' media player's state from the checked branch is left in place.
                My.Forms.CreatePic1.CreatePictureBox1.Dock = DockStyle.Fill
                My.Forms.CreatePic1.CreatePictureBox1.Visible = True

            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Hides one text window chosen by TxtOption, but only while PopOutPicRbtn is selected; in any
    ''' other mode the click does nothing and shows no message. Example: "12" hides CreateText12,
    ''' while "0" or "17" shows the bilingual message and returns before any window is hidden.
    ''' </summary>
    Private Sub TxtViewer_Click(sender As System.Object, e As System.EventArgs) Handles TxtViewer.Click
        Try
            ' The mode check comes before the number check, so a bad number goes unreported unless
            ' PopOutPicRbtn is selected.
            If PopOutPicRbtn.Checked = True Then
                ' The same conversion rule applies as for the frame number. Non-numeric text or a
                ' valid number outside 1 to 16 shows the message, and Exit Sub stops before
                ' anything is hidden. Fractions such as 3.5 pass this check but match no window.
                If Not IsNumeric(TxtOption.Text) OrElse (TxtOption.Text < 1 Or TxtOption.Text >= 17) Then
                    MsgBox("Enter Text Number from: 1 - 16" + Chr(13) + "Entre el Número del Texto desde el: 1 - 16", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
                    Exit Sub
                End If


                ' Hide only makes the window invisible, and its default instance stays in
                ' My.Forms. Referring to a CreateText form that was never opened creates its
                ' default instance first, and then hides it. As in the frame handler, the slots
                ' are separate Ifs, so at most one window is hidden.
                If TxtOption.Text = 1 Then
                    My.Forms.CreateText1.Hide()
                End If
                If TxtOption.Text = 2 Then
                    My.Forms.CreateText2.Hide()
                End If
                If TxtOption.Text = 3 Then
                    My.Forms.CreateText3.Hide()
                End If
                If TxtOption.Text = 4 Then
                    My.Forms.CreateText4.Hide()
                End If
                If TxtOption.Text = 5 Then
                    My.Forms.CreateText5.Hide()
                End If
                If TxtOption.Text = 6 Then
                    My.Forms.CreateText6.Hide()
                End If
                If TxtOption.Text = 7 Then
                    My.Forms.CreateText7.Hide()
                End If
                If TxtOption.Text = 8 Then
                    My.Forms.CreateText8.Hide()
                End If
                If TxtOption.Text = 9 Then
                    My.Forms.CreateText9.Hide()
                End If
                ' Text slot 10 is CreateText10 itself; unlike the frame slots, the text windows
                ' follow their numbers with no exception.
                If TxtOption.Text = 10 Then
                    My.Forms.CreateText10.Hide()
                End If
                If TxtOption.Text = 11 Then
                    My.Forms.CreateText11.Hide()
                End If
                If TxtOption.Text = 12 Then
                    My.Forms.CreateText12.Hide()
                End If
                If TxtOption.Text = 13 Then
                    My.Forms.CreateText13.Hide()
                End If
                If TxtOption.Text = 14 Then
                    My.Forms.CreateText14.Hide()
                End If
                If TxtOption.Text = 15 Then
                    My.Forms.CreateText15.Hide()
                End If
                If TxtOption.Text = 16 Then
                    ' The chosen window is the only one touched. Any exception from these form
                    ' accesses is caught below and dropped without a message.
                    My.Forms.CreateText16.Hide()
                End If

            End If

        Catch
        End Try
    End Sub

End Class

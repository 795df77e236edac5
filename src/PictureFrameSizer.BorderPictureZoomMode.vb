' Sets the background images of the picture frames' four panels to zoom layout when PicStyle3 is
' clicked. The number typed in PicOptionColor is checked first. If AllSimultaneousFrmClr is
' checked, every visible frame from 1 to 16 is changed; otherwise only the frame with the typed
' number is changed. Frame 10 is PLAYLISTCOLOR, and the others are CreatePic1 to CreatePic16 by
' number. A frame that is not visible is left as it is in both modes, and any exception ends the
' handler without a message.
Option Compare Text
Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This runs on each click of PicStyle3 and reads PicOptionColor.Text and AllSimultaneousFrmClr
    ''' at that moment. It keeps no state of its own, so a second click with the same input just
    ''' sets the same layouts again. Option Compare Text affects only string-to-string comparisons,
    ''' so it does not change the numeric tests in this handler.
    ''' </summary>
    Private Sub PicStyle3_Click(sender As Object, e As EventArgs) Handles PicStyle3.Click
        ' The empty Catch swallows every exception. If one is thrown partway through, panels
        ' already set to Zoom stay that way, the remaining ones keep their old layout, and the
        ' user sees nothing.
        Try
            ' Text is converted to Double for this numeric comparison. Empty or non-numeric text
            ' gets the same notice and changes nothing; OrElse skips the conversions for it.
            ' Fractions pass the check: "16.5" is below 17, yet it matches no frame below, so
            ' nothing changes.
            If Not IsNumeric(PicOptionColor.Text) OrElse (PicOptionColor.Text < 1 Or PicOptionColor.Text >= 17) Then
                ' Chr(13) is a carriage return that puts the English and Spanish notices on
                ' separate lines. After the notice, control falls through to End Try and no layout
                ' is changed.
                MsgBox("Enter The Inner Frame Number from: 1 - 16" + Chr(13) + "Entre el Número del Cuadro Interno desde el: 1 - 16", MsgBoxStyle.Information)
            Else
                ' In this mode the typed number only has to pass the range check, and its value
                ' does not choose a frame. For example, with the box checked and "3" typed, every
                ' visible frame from 1 to 16 is switched, not just frame 3.
                If AllSimultaneousFrmClr.CheckState = CheckState.Checked Then

                    ' Visibility is tested frame by frame, so a hidden frame keeps its earlier
                    ' layout. It is not updated when it is shown later unless PicStyle3 is clicked
                    ' again.
                    If CreatePic1.Visible = True Then
                        ' Zoom scales the panel's BackgroundImage to fit inside the panel while
                        ' keeping its aspect ratio. The four panels of one frame are always set
                        ' together.
                        CreatePic1.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic1.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic1.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic1.Panel4.BackgroundImageLayout = ImageLayout.Zoom
                    End If

                    ' Each block below repeats the frame 1 steps for the next frame in turn. The
                    ' blocks are independent, so a hidden frame does not stop later frames from
                    ' being switched.
                    If CreatePic2.Visible = True Then
                        CreatePic2.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic2.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic2.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic2.Panel4.BackgroundImageLayout = ImageLayout.Zoom
                    End If

                    If CreatePic3.Visible = True Then
                        CreatePic3.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic3.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic3.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic3.Panel4.BackgroundImageLayout = ImageLayout.Zoom
                    End If

                    If CreatePic4.Visible = True Then
                        CreatePic4.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic4.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic4.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic4.Panel4.BackgroundImageLayout = ImageLayout.Zoom
                    End If

                    ' Frames 5 through 9 follow the same pattern, each checking its own Visible
                    ' flag before touching its panels.
                    If CreatePic5.Visible = True Then
                        CreatePic5.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic5.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic5.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic5.Panel4.BackgroundImageLayout = ImageLayout.Zoom
                    End If

                    If CreatePic6.Visible = True Then
                        CreatePic6.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic6.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic6.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic6.Panel4.BackgroundImageLayout = ImageLayout.Zoom
                    End If

                    If CreatePic7.Visible = True Then
                        CreatePic7.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic7.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic7.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic7.Panel4.BackgroundImageLayout = ImageLayout.Zoom
                    End If

                    If CreatePic8.Visible = True Then
                        CreatePic8.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic8.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic8.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic8.Panel4.BackgroundImageLayout = ImageLayout.Zoom
                    End If

                    If CreatePic9.Visible = True Then
                        CreatePic9.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic9.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic9.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic9.Panel4.BackgroundImageLayout = ImageLayout.Zoom
                    End If

                    ' The tenth slot is PLAYLISTCOLOR rather than a control numbered 10, so the
                    ' all-frames pass and a typed 10 in single-frame mode both reach this control.
                    If PLAYLISTCOLOR.Visible = True Then
                        PLAYLISTCOLOR.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                        PLAYLISTCOLOR.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                        PLAYLISTCOLOR.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                        PLAYLISTCOLOR.Panel4.BackgroundImageLayout = ImageLayout.Zoom
                    End If

                    ' Numbering continues with CreatePic11 after the PLAYLISTCOLOR slot, so frame
                    ' numbers 11 to 16 still match the CreatePic suffixes.
                    If CreatePic11.Visible = True Then
                        CreatePic11.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic11.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic11.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic11.Panel4.BackgroundImageLayout = ImageLayout.Zoom
                    End If

                    If CreatePic12.Visible = True Then
                        CreatePic12.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic12.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic12.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic12.Panel4.BackgroundImageLayout = ImageLayout.Zoom
                    End If

                    If CreatePic13.Visible = True Then
                        CreatePic13.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic13.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic13.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic13.Panel4.BackgroundImageLayout = ImageLayout.Zoom
                    End If

                    If CreatePic14.Visible = True Then
                        CreatePic14.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic14.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic14.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic14.Panel4.BackgroundImageLayout = ImageLayout.Zoom
                    End If

                    If CreatePic15.Visible = True Then
                        CreatePic15.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic15.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic15.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic15.Panel4.BackgroundImageLayout = ImageLayout.Zoom
                    End If

                    ' Frame 16 ends the all-frames pass. Adding a frame means adding a block here
                    ' and in the single-frame branch, and widening both range checks, which stop
                    ' at 16.
                    If CreatePic16.Visible = True Then
                        CreatePic16.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic16.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic16.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                        CreatePic16.Panel4.BackgroundImageLayout = ImageLayout.Zoom
                    End If

                Else

                    ' This test uses the same bounds as the outer check and again converts the
                    ' text to Double before comparing.
                    If PicOptionColor.Text < 1 Or PicOptionColor.Text >= 17 Then
                        MsgBox("Enter The Inner Frame Number from: 1 - 16" + Chr(13) + "Entre el Número del Cuadro Interno desde el: 1 - 16", MsgBoxStyle.Information)
                    Else

                        ' Each If converts the text to Double and compares it. All sixteen tests
                        ' run one after another rather than as an ElseIf chain, but a number can
                        ' equal only one whole value, so at most one frame changes. For example,
                        ' "1" matches only this test, and so does "1.0".
                        If PicOptionColor.Text = 1 Then
                            ' If the chosen frame is hidden, nothing changes and no notice is
                            ' shown. The handler simply finishes.
                            If CreatePic1.Visible = True Then
                                CreatePic1.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic1.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic1.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic1.Panel4.BackgroundImageLayout = ImageLayout.Zoom
                            End If
                        End If

                        ' Like frame 1, this compares as a number, so "02" or " 2" also selects
                        ' frame 2. Frames 3 to 16 follow the same rule.
                        If PicOptionColor.Text = 2 Then
                            If CreatePic2.Visible = True Then
                                CreatePic2.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic2.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic2.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic2.Panel4.BackgroundImageLayout = ImageLayout.Zoom
                            End If
                        End If

                        ' For frame 3, as for every single-frame test, all four panels are
                        ' switched only when the frame is visible.
                        If PicOptionColor.Text = 3 Then
                            If CreatePic3.Visible = True Then
                                CreatePic3.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic3.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic3.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic3.Panel4.BackgroundImageLayout = ImageLayout.Zoom
                            End If
                        End If

                        If PicOptionColor.Text = 4 Then
                            If CreatePic4.Visible = True Then
                                CreatePic4.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic4.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic4.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic4.Panel4.BackgroundImageLayout = ImageLayout.Zoom
                            End If
                        End If

                        ' The tests for frames 5 to 9 are identical apart from the number and the
                        ' control they target.
                        If PicOptionColor.Text = 5 Then
                            If CreatePic5.Visible = True Then
                                CreatePic5.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic5.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic5.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic5.Panel4.BackgroundImageLayout = ImageLayout.Zoom
                            End If
                        End If

                        If PicOptionColor.Text = 6 Then
                            If CreatePic6.Visible = True Then
                                CreatePic6.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic6.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic6.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic6.Panel4.BackgroundImageLayout = ImageLayout.Zoom
                            End If
                        End If

                        If PicOptionColor.Text = 7 Then
                            If CreatePic7.Visible = True Then
                                CreatePic7.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic7.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic7.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic7.Panel4.BackgroundImageLayout = ImageLayout.Zoom
                            End If
                        End If

                        If PicOptionColor.Text = 8 Then
                            If CreatePic8.Visible = True Then
                                CreatePic8.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic8.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic8.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic8.Panel4.BackgroundImageLayout = ImageLayout.Zoom
                            End If
                        End If

                        If PicOptionColor.Text = 9 Then
                            If CreatePic9.Visible = True Then
                                CreatePic9.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic9.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic9.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic9.Panel4.BackgroundImageLayout = ImageLayout.Zoom
                            End If
                        End If

                        ' Typing 10 selects PLAYLISTCOLOR, the same control the all-frames pass
                        ' uses for slot 10.
                        If PicOptionColor.Text = 10 Then
                            If PLAYLISTCOLOR.Visible = True Then
                                PLAYLISTCOLOR.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                                PLAYLISTCOLOR.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                                PLAYLISTCOLOR.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                                PLAYLISTCOLOR.Panel4.BackgroundImageLayout = ImageLayout.Zoom
                            End If
                        End If

                        ' From 11 on, the typed number and the CreatePic suffix agree again. For
                        ' example, "11" reaches CreatePic11.
                        If PicOptionColor.Text = 11 Then
                            If CreatePic11.Visible = True Then
                                CreatePic11.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic11.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic11.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic11.Panel4.BackgroundImageLayout = ImageLayout.Zoom
                            End If
                        End If

                        If PicOptionColor.Text = 12 Then
                            If CreatePic12.Visible = True Then
                                CreatePic12.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic12.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic12.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic12.Panel4.BackgroundImageLayout = ImageLayout.Zoom
                            End If
                        End If

                        If PicOptionColor.Text = 13 Then
                            If CreatePic13.Visible = True Then
                                CreatePic13.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic13.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic13.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic13.Panel4.BackgroundImageLayout = ImageLayout.Zoom
                            End If
                        End If

                        If PicOptionColor.Text = 14 Then
                            If CreatePic14.Visible = True Then
                                CreatePic14.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic14.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic14.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic14.Panel4.BackgroundImageLayout = ImageLayout.Zoom
                            End If
                        End If

                        ' A typed "15" is converted to 15.0 and matches only this test, so only
                        ' CreatePic15 can change.
                        If PicOptionColor.Text = 15 Then
                            If CreatePic15.Visible = True Then
                                CreatePic15.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic15.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic15.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic15.Panel4.BackgroundImageLayout = ImageLayout.Zoom
                            End If
                        End If

                        ' 16 is the highest frame. A typed "17" is rejected by the >= 17 bound and
                        ' never reaches these tests.
                        If PicOptionColor.Text = 16 Then
                            ' If CreatePic16 is hidden, the click has no visible effect, the same
                            ' as for any other hidden frame.
                            If CreatePic16.Visible = True Then
                                CreatePic16.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic16.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic16.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                                CreatePic16.Panel4.BackgroundImageLayout = ImageLayout.Zoom
                            End If
                        End If

                    End If

                End If

            End If
        Catch
        End Try
    End Sub

End Class

' Handles a button click that loads an image file the user picks into the background of one of
' sixteen numbered frame forms, chosen by the number typed in PicOptionColor. The number is
' range-checked first. AllSimultaneousFrmClr then picks the mode: loading the picture into Panel4
' through Panel1 of a visible frame, or into Panel2 alone of the matched frame. Numbers 1 to 9 and
' 11 to 16 map to the CreatePic form of the same number, while 10 maps to PLAYLISTCOLOR. Every
' path shares OpenFileDialog1, and the empty Catch swallows any exception raised along the way.
' Option Compare Text governs only String-to-String comparisons, and this handler makes none, so
' it changes no result here.
Option Compare Text

Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each click reads PicOptionColor.Text and the state of AllSimultaneousFrmClr afresh. Changing
    ''' either between clicks changes which frame and which panels the next picked file goes to;
    ''' nothing about earlier clicks is remembered here.
    ''' </summary>
    Private Sub chngInnerFpic2_Click(sender As Object, e As EventArgs) Handles chngInnerFpic2.Click
        ' The empty Catch takes every exception in the handler. A missing file makes
        ' Image.FromFile throw FileNotFoundException, and a file it cannot decode makes it throw
        ' OutOfMemoryException, so the click ends with no message. Each frame block loads the same
        ' path into its panels one after another, so a bad file fails at the first FromFile call
        ' and none of that frame's panels changes.
        Try
            ' Empty or non-numeric text gets this message before CDbl runs. The frames below are
            ' matched as numbers, so "01" selects frame 1, while a fraction such as "16.5" passes
            ' here but selects no frame: with the box checked, the dialog still opens and the
            ' chosen file is then not used. Or evaluates both sides, so CDbl runs twice.
            If Not IsNumeric(PicOptionColor.Text) OrElse (CDbl(PicOptionColor.Text) < 1 Or CDbl(PicOptionColor.Text) >= 17) Then
                ' The text is bilingual, an English line and a Spanish line joined by a carriage
                ' return. After it the handler does nothing more, so no dialog opens for a
                ' rejected number. Worked bounds: "0" fails because 0 < 1, "17" fails because 17
                ' >= 17, and "1" and "16" both pass.
                MsgBox("Enter The Inner Frame Number from: 1 - 16" + vbCr + "Entre el Número del Cuadro Interno desde el: 1 - 16", MsgBoxStyle.Information)
            Else
                ' Only CheckState.Checked selects the four-panel mode; Unchecked and Indeterminate
                ' both fall to the single-panel branch below. In this mode a single dialog is
                ' shown up front, before the number is compared with any frame, and the picked
                ' file then goes to all four panels of the matching frame.
                If AllSimultaneousFrmClr.CheckState = CheckState.Checked Then
                    ' Title and Filter are assigned before every showing because a cancelled
                    ' showing calls Reset, which returns them to their defaults. Without these
                    ' lines, the dialog after a cancel would open with an empty title and no
                    ' filter.
                    OpenFileDialog1.Title = "Collage Control"
                    ' The filter admits every file type, not only images, so a user can choose a
                    ' file Image.FromFile cannot read; that case ends in the swallowed exception.
                    OpenFileDialog1.Filter = "All Files |*.*"
                    ' ShowDialog is modal and returns once the user closes the dialog. An
                    ' OpenFileDialog returns OK or Cancel, so the Else branch runs exactly when a
                    ' file was chosen and FileName holds its full path.
                    If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                        ' Reset also clears FileName, so a path from an earlier pick does not
                        ' reappear as the default in the next dialog after a cancel. No panel is
                        ' changed on this path.
                        OpenFileDialog1.Reset()
                    Else
                        ' The number is tested first, and AndAlso skips the Visible read whenever
                        ' it differs. When the form of the matched frame is hidden, the block does
                        ' nothing even though a file was already picked, so the pick is dropped
                        ' without a message. Example: with the box checked and "3" entered while
                        ' CreatePic3 is hidden, the dialog opens, the user picks a file, and
                        ' nothing changes.
                        If PicOptionColor.Text = 1 AndAlso CreatePic1.Visible = True Then
                            ' Each panel gets its own FromFile call, so the file is opened and
                            ' decoded four times and the four panels hold separate Image objects
                            ' rather than one shared instance. Each property is assigned only
                            ' after its load has returned.
                            CreatePic1.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic1.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic1.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic1.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                        End If
                        If PicOptionColor.Text = 2 AndAlso CreatePic2.Visible = True Then
                            CreatePic2.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic2.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic2.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic2.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                        End If
                        If PicOptionColor.Text = 3 AndAlso CreatePic3.Visible = True Then
                            CreatePic3.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic3.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic3.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic3.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                        End If
                        If PicOptionColor.Text = 4 AndAlso CreatePic4.Visible = True Then
                            CreatePic4.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic4.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic4.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic4.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                        End If
                        If PicOptionColor.Text = 5 AndAlso CreatePic5.Visible = True Then
                            CreatePic5.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic5.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic5.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic5.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                        End If
                        If PicOptionColor.Text = 6 AndAlso CreatePic6.Visible = True Then
                            CreatePic6.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic6.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic6.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic6.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                        End If
                        If PicOptionColor.Text = 7 AndAlso CreatePic7.Visible = True Then
                            CreatePic7.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic7.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic7.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic7.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                        End If
                        If PicOptionColor.Text = 8 AndAlso CreatePic8.Visible = True Then
                            CreatePic8.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic8.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic8.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic8.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                        End If
                        If PicOptionColor.Text = 9 AndAlso CreatePic9.Visible = True Then
                            CreatePic9.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic9.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic9.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic9.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                        End If
                        ' Number 10 is the only one not routed to a CreatePic form. It sets the
                        ' four panels of PLAYLISTCOLOR, with the same Visible test and the same
                        ' Panel4 to Panel1 order as the other frames.
                        If PicOptionColor.Text = 10 AndAlso PLAYLISTCOLOR.Visible = True Then
                            PLAYLISTCOLOR.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            PLAYLISTCOLOR.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            PLAYLISTCOLOR.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            PLAYLISTCOLOR.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                        End If
                        If PicOptionColor.Text = 11 AndAlso CreatePic11.Visible = True Then
                            CreatePic11.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic11.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic11.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic11.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                        End If
                        If PicOptionColor.Text = 12 AndAlso CreatePic12.Visible = True Then
                            CreatePic12.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic12.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic12.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic12.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                        End If
                        If PicOptionColor.Text = 13 AndAlso CreatePic13.Visible = True Then
                            CreatePic13.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic13.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic13.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic13.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                        End If
                        If PicOptionColor.Text = 14 AndAlso CreatePic14.Visible = True Then
                            CreatePic14.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic14.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic14.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic14.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                        End If
                        If PicOptionColor.Text = 15 AndAlso CreatePic15.Visible = True Then
                            CreatePic15.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic15.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic15.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic15.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                        End If
                        ' This is the highest whole number the opening range test admits, since
                        ' values must stay below 17. Adding a seventeenth frame would need a new
                        ' block here and in the single-panel branch, plus a change to the 17 bound
                        ' in the test and to both messages.
                        If PicOptionColor.Text = 16 AndAlso CreatePic16.Visible = True Then
                            CreatePic16.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic16.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic16.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                            CreatePic16.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                        End If
                    End If
                ElseIf CDbl(PicOptionColor.Text) < 1 Or CDbl(PicOptionColor.Text) >= 17 Then
                    MsgBox("Enter The Inner Frame Number from: 1 - 16" + vbCr + "Entre el Número del Cuadro Interno desde el: 1 - 16", MsgBoxStyle.Information)
                Else
                    ' Single-panel mode: only Panel2 of the chosen frame is set, and Visible is
                    ' not checked here, so a hidden frame still receives the image. The dialog
                    ' opens only after the frame number has matched one of the numbers.
                    If PicOptionColor.Text = 1 Then
                        OpenFileDialog1.Title = "Collage Control"
                        OpenFileDialog1.Filter = "All Files |*.*"
                        ' Each frame block shows its own dialog, but the number matches mean at
                        ' most one block runs per click.
                        If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                            ' After a cancel nothing is loaded, and Panel2 of this frame keeps the
                            ' image it already had.
                            OpenFileDialog1.Reset()
                        Else
                            ' Panel1, Panel3 and Panel4 of the frame keep whatever backgrounds
                            ' they had, including images set by an earlier click made with the box
                            ' checked. Mixing the two modes across clicks therefore leaves a frame
                            ' with different pictures in its panels.
                            CreatePic1.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                        End If
                    End If
                    ' The blocks are separate If statements rather than ElseIf, so after a match
                    ' every remaining comparison still runs. Each comparison converts the box text
                    ' to a number again, and a later block cannot match the same value.
                    If PicOptionColor.Text = 2 Then
                        OpenFileDialog1.Title = "Collage Control"
                        OpenFileDialog1.Filter = "All Files |*.*"
                        If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                            OpenFileDialog1.Reset()
                        Else
                            CreatePic2.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                        End If
                    End If
                    If PicOptionColor.Text = 3 Then
                        OpenFileDialog1.Title = "Collage Control"
                        OpenFileDialog1.Filter = "All Files |*.*"
                        If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                            OpenFileDialog1.Reset()
                        Else
                            CreatePic3.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                        End If
                    End If
                    If PicOptionColor.Text = 4 Then
                        OpenFileDialog1.Title = "Collage Control"
                        OpenFileDialog1.Filter = "All Files |*.*"
                        If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                            OpenFileDialog1.Reset()
                        Else
                            CreatePic4.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                        End If
                    End If
                    If PicOptionColor.Text = 5 Then
                        OpenFileDialog1.Title = "Collage Control"
                        OpenFileDialog1.Filter = "All Files |*.*"
                        If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                            OpenFileDialog1.Reset()
                        Else
                            CreatePic5.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                        End If
                    End If
                    If PicOptionColor.Text = 6 Then
                        OpenFileDialog1.Title = "Collage Control"
                        OpenFileDialog1.Filter = "All Files |*.*"
                        If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                            OpenFileDialog1.Reset()
                        Else
                            CreatePic6.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                        End If
                    End If
                    If PicOptionColor.Text = 7 Then
                        OpenFileDialog1.Title = "Collage Control"
                        OpenFileDialog1.Filter = "All Files |*.*"
                        If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                            OpenFileDialog1.Reset()
                        Else
                            CreatePic7.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                        End If
                    End If
                    If PicOptionColor.Text = 8 Then
                        OpenFileDialog1.Title = "Collage Control"
                        OpenFileDialog1.Filter = "All Files |*.*"
                        If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                            OpenFileDialog1.Reset()
                        Else
                            CreatePic8.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                        End If
                    End If
                    If PicOptionColor.Text = 9 Then
                        OpenFileDialog1.Title = "Collage Control"
                        OpenFileDialog1.Filter = "All Files |*.*"
                        If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                            OpenFileDialog1.Reset()
                        Else
                            CreatePic9.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                        End If
                    End If
                    ' As in the four-panel branch, number 10 targets PLAYLISTCOLOR rather than a
                    ' CreatePic form, here its Panel2 only. No other number in either branch
                    ' reaches PLAYLISTCOLOR.
                    If PicOptionColor.Text = 10 Then
                        OpenFileDialog1.Title = "Collage Control"
                        OpenFileDialog1.Filter = "All Files |*.*"
                        If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                            OpenFileDialog1.Reset()
                        Else
                            PLAYLISTCOLOR.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                        End If
                    End If
                    If PicOptionColor.Text = 11 Then
                        OpenFileDialog1.Title = "Collage Control"
                        OpenFileDialog1.Filter = "All Files |*.*"
                        If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                            OpenFileDialog1.Reset()
                        Else
                            CreatePic11.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                        End If
                    End If
                    If PicOptionColor.Text = 12 Then
                        OpenFileDialog1.Title = "Collage Control"
                        OpenFileDialog1.Filter = "All Files |*.*"
                        If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                            OpenFileDialog1.Reset()
                        Else
                            CreatePic12.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                        End If
                    End If
                    If PicOptionColor.Text = 13 Then
                        OpenFileDialog1.Title = "Collage Control"
                        OpenFileDialog1.Filter = "All Files |*.*"
                        If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                            OpenFileDialog1.Reset()
                        Else
                            CreatePic13.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                        End If
                    End If
                    If PicOptionColor.Text = 14 Then
                        OpenFileDialog1.Title = "Collage Control"
                        OpenFileDialog1.Filter = "All Files |*.*"
                        If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                            OpenFileDialog1.Reset()
                        Else
                            CreatePic14.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                        End If
                    End If
                    If PicOptionColor.Text = 15 Then
                        OpenFileDialog1.Title = "Collage Control"
                        OpenFileDialog1.Filter = "All Files |*.*"
                        If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                            OpenFileDialog1.Reset()
                        Else
                            CreatePic15.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                        End If
                    End If
                    If PicOptionColor.Text = 16 Then
                        OpenFileDialog1.Title = "Collage Control"
                        OpenFileDialog1.Filter = "All Files |*.*"
                        If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                            OpenFileDialog1.Reset()
                        Else
                            ' The right-hand side is evaluated before the assignment, so if
                            ' FromFile throws here the Catch takes over and Panel2 keeps its
                            ' previous image. After this last block, control leaves the nested Ifs
                            ' and the click is finished.
                            CreatePic16.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                        End If
                    End If

                End If
            End If
        Catch ex As Exception
        End Try

    End Sub

End Class

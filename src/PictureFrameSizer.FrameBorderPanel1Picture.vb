' Loads a user-chosen picture file as the background of one of sixteen numbered frames, chosen by
' the number typed in PicOptionColor: 1–9 and 11–16 go to CreatePic1–CreatePic9 and
' CreatePic11–CreatePic16, and 10 goes to PLAYLISTCOLOR. After the number is checked,
' AllSimultaneousFrmClr picks the path. When it is checked, the dialog opens first and Panel1
' through Panel4 of a visible frame are filled. Otherwise the frame is matched first and only its
' Panel1 changes. Every branch shares OpenFileDialog1. Option Compare Text only governs
' String-to-String comparisons, and each test here compares the text with a number, so it does not
' affect which frame is chosen.
Option Compare Text

Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads a user-picked image into the frame whose number is typed in PicOptionColor. The empty
    ''' Catch swallows every exception, such as from an unreadable file, so a failure shows no
    ''' message and stops at the panel where it happened.
    ''' </summary>
    Private Sub chngInnerFpic1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chngInnerFpic1.Click
        ' The Try covers the whole handler, including the range check and both dialog paths, so
        ' any exception below ends the click without a message. That includes the exception
        ' Image.FromFile raises for a missing file or one that is not an image format.
        Try
            ' Comparing String to a number converts the text to Double. Empty or non-numeric text
            ' gets the prompt before any conversion.
            ' Fractional values such as "2.5" or "16.9" pass this test, because the upper bound is
            ' >= 17 rather than > 16.
            If Not IsNumeric(PicOptionColor.Text) OrElse (PicOptionColor.Text < 1 Or PicOptionColor.Text >= 17) Then
                ' Chr(13) is a carriage return, so the English and Spanish prompts appear on two
                ' lines of the same box; at this point no dialog has opened and no panel has
                ' changed.
                MsgBox("Enter The Inner Frame Number from: 1 - 16" + Chr(13) + "Entre el Número del Cuadro Interno desde el: 1 - 16", MsgBoxStyle.Information)
                Return
            End If

            ' Only the Checked state takes the four-panel path; Indeterminate and Unchecked both
            ' fall through to the single-panel code further down.
            If AllSimultaneousFrmClr.CheckState = CheckState.Checked Then
                ' Title and Filter are assigned before every ShowDialog because the Reset call
                ' after a cancel returns the dialog's properties to their defaults.
                OpenFileDialog1.Title = "Collage Control"
                ' The filter has one entry whose pattern is *.*, so any file can be picked; a
                ' non-image file reaches Image.FromFile and ends the handler through the empty
                ' Catch.
                OpenFileDialog1.Filter = "All Files |*.*"
                ' Only Cancel leaves early; any other result is treated as a pick, and FileName is
                ' used as it stands.
                If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                    ' Resetting here means the next click starts from default dialog settings,
                    ' which the two assignments above then overwrite.
                    OpenFileDialog1.Reset()
                    Return
                End If
                ' The branches below compare as numbers, so "01" or "3.0" selects frame 1 or 3, but
                ' a fraction such as "2.5" selects no frame. A frame whose Visible is False is also
                ' skipped. In both cases the user has already picked a file, and it goes unused.
                If PicOptionColor.Text = 1 AndAlso CreatePic1.Visible = True Then
                    ' Image.FromFile is called four times on the same path, so each panel gets its
                    ' own Image object. For example, text "1" converts to 1.0 and only this block
                    ' can match. Its panels are then set in the order Panel4, Panel3, Panel2,
                    ' Panel1, so after a failed load the earlier panels in that order already show
                    ' the new picture.
                    CreatePic1.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                    CreatePic1.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                    CreatePic1.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                    CreatePic1.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)


                End If
                ' The frame tests are separate If statements rather than ElseIf, so every later
                ' comparison still converts the text again and evaluates to False. At most one
                ' block runs because the text has a single numeric value.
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
                ' Number 10 targets PLAYLISTCOLOR rather than a CreatePic control, and that
                ' control's own Visible flag decides whether the picked file is used.
                If PicOptionColor.Text = 10 AndAlso PLAYLISTCOLOR.Visible = True Then
                    PLAYLISTCOLOR.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                    PLAYLISTCOLOR.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                    PLAYLISTCOLOR.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                    PLAYLISTCOLOR.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                End If
                ' From 11 on, the numbering resumes with CreatePic11, so each frame number and its
                ' control name agree again up to 16.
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
                ' Sixteen is the highest whole number the range check admits; a value such as 16.5
                ' also passes that check but matches neither this block nor any other.
                If PicOptionColor.Text = 16 AndAlso CreatePic16.Visible = True Then
                    CreatePic16.Panel4.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                    CreatePic16.Panel3.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                    CreatePic16.Panel2.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                    CreatePic16.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                End If

                ' This Return keeps the checked path from falling into the single-panel code.
                ' Without it, a whole-number frame would open the dialog a second time and reload
                ' Panel1 of the same frame.
                Return
            End If

            If Not IsNumeric(PicOptionColor.Text) OrElse (PicOptionColor.Text < 1 Or PicOptionColor.Text >= 17) Then
                MsgBox("Enter The Inner Frame Number from: 1 - 16" + Chr(13) + "Entre el Número del Cuadro Interno desde el: 1 - 16", MsgBoxStyle.Information)
                Return
            End If

            ' In the single-panel path only Panel1 changes, and Visible is not checked, so a
            ' hidden frame can still receive the image. The dialog opens only after the number
            ' matches, so a fraction such as "2.5" opens nothing here.
            If PicOptionColor.Text = 1 Then


                ' Every frame block repeats the same dialog setup. A change to the title or filter
                ' has to be made in all sixteen blocks here and in the checked path above to keep
                ' both paths alike.
                OpenFileDialog1.Title = "Collage Control"
                OpenFileDialog1.Filter = "All Files |*.*"
                ' A cancel returns before any panel is touched, so Panel1 keeps its current
                ' background.
                If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                    ' Reset runs only on cancel; after a successful pick the dialog keeps its
                    ' FileName into the next click.
                    OpenFileDialog1.Reset()

                    Return
                End If
                ' Only Panel1 is replaced. Panel2 to Panel4 keep what they showed before, so a
                ' frame filled earlier through the checked path keeps that picture in its other
                ' three panels.
                CreatePic1.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

            End If
            ' Text "2" converts to 2.0 and lands here. Text "2.5" fails this test and the test for
            ' 3, so it reaches no block at all.
            If PicOptionColor.Text = 2 Then


                OpenFileDialog1.Title = "Collage Control"
                OpenFileDialog1.Filter = "All Files |*.*"
                If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                    OpenFileDialog1.Reset()

                    Return
                End If
                CreatePic2.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

            End If
            If PicOptionColor.Text = 3 Then


                OpenFileDialog1.Title = "Collage Control"
                OpenFileDialog1.Filter = "All Files |*.*"
                If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                    OpenFileDialog1.Reset()

                    Return
                End If
                CreatePic3.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

            End If
            If PicOptionColor.Text = 4 Then


                OpenFileDialog1.Title = "Collage Control"
                OpenFileDialog1.Filter = "All Files |*.*"
                If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                    OpenFileDialog1.Reset()

                    Return
                End If
                CreatePic4.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

            End If
            If PicOptionColor.Text = 5 Then


                OpenFileDialog1.Title = "Collage Control"
                OpenFileDialog1.Filter = "All Files |*.*"
                If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                    OpenFileDialog1.Reset()

                    Return
                End If
                CreatePic5.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

            End If
            If PicOptionColor.Text = 6 Then


                OpenFileDialog1.Title = "Collage Control"
                OpenFileDialog1.Filter = "All Files |*.*"
                If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                    OpenFileDialog1.Reset()

                    Return
                End If
                CreatePic6.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

            End If
            If PicOptionColor.Text = 7 Then


                OpenFileDialog1.Title = "Collage Control"
                OpenFileDialog1.Filter = "All Files |*.*"
                If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                    OpenFileDialog1.Reset()

                    Return
                End If
                CreatePic7.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

            End If
            If PicOptionColor.Text = 8 Then


                OpenFileDialog1.Title = "Collage Control"
                OpenFileDialog1.Filter = "All Files |*.*"
                If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                    OpenFileDialog1.Reset()

                    Return
                End If
                CreatePic8.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

            End If
            If PicOptionColor.Text = 9 Then


                OpenFileDialog1.Title = "Collage Control"
                OpenFileDialog1.Filter = "All Files |*.*"
                If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                    OpenFileDialog1.Reset()

                    Return
                End If
                CreatePic9.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

            End If
            ' Frame 10 again maps to PLAYLISTCOLOR, the one frame in this handler not named
            ' CreatePic, so any renumbering of frames must keep this mapping in both paths.
            If PicOptionColor.Text = 10 Then


                OpenFileDialog1.Title = "Collage Control"
                OpenFileDialog1.Filter = "All Files |*.*"
                If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                    OpenFileDialog1.Reset()

                    Return
                End If
                ' Replacing BackgroundImage here leaves PLAYLISTCOLOR's other three panels with
                ' whatever image they held before.
                PLAYLISTCOLOR.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

            End If

            If PicOptionColor.Text = 11 Then


                OpenFileDialog1.Title = "Collage Control"
                OpenFileDialog1.Filter = "All Files |*.*"
                If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                    OpenFileDialog1.Reset()

                    Return
                End If
                CreatePic11.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

            End If
            If PicOptionColor.Text = 12 Then


                OpenFileDialog1.Title = "Collage Control"
                OpenFileDialog1.Filter = "All Files |*.*"
                If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                    OpenFileDialog1.Reset()

                    Return
                End If
                CreatePic12.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

            End If
            If PicOptionColor.Text = 13 Then


                OpenFileDialog1.Title = "Collage Control"
                OpenFileDialog1.Filter = "All Files |*.*"
                If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                    OpenFileDialog1.Reset()

                    Return
                End If
                CreatePic13.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

            End If
            If PicOptionColor.Text = 14 Then


                OpenFileDialog1.Title = "Collage Control"
                OpenFileDialog1.Filter = "All Files |*.*"
                If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                    OpenFileDialog1.Reset()

                    Return
                End If
                CreatePic14.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

            End If
            If PicOptionColor.Text = 15 Then


                OpenFileDialog1.Title = "Collage Control"
                OpenFileDialog1.Filter = "All Files |*.*"
                If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                    OpenFileDialog1.Reset()

                    Return
                End If
                CreatePic15.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

            End If
            ' Because a single numeric value matches one test at most, a valid whole number opens
            ' the dialog exactly once per click in this path.
            If PicOptionColor.Text = 16 Then


                OpenFileDialog1.Title = "Collage Control"
                OpenFileDialog1.Filter = "All Files |*.*"
                If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                    OpenFileDialog1.Reset()

                    Return
                End If
                ' Image.FromFile keeps the chosen file open while the resulting Image is in use,
                ' so the file on disk stays locked until the panel's image is disposed.
                CreatePic16.Panel1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

            End If

        Catch ex As Exception
        End Try
    End Sub

End Class

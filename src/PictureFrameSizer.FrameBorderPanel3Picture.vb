' Reads a frame number from the PicOptionColor text box, checks that it lies from 1 to 16, lets
' the user choose a file with the shared OpenFileDialog1, and loads that file as a background
' image on one of sixteen frame objects. Number 10 goes to PLAYLISTCOLOR and every other number
' goes to the CreatePic object with the same number. The AllSimultaneousFrmClr check box chooses
' the path. When it is checked, the dialog opens once and Panel1 to Panel4 of the chosen frame are
' replaced; otherwise the dialog opens inside the matching number's block and only Panel3 changes.
' Each comparison sets a String against a number, which Visual Basic evaluates as Double, so
' Option Compare Text does not change any outcome here.
Option Compare Text

Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Applies a user-picked file as the background of the frame numbered in PicOptionColor.
    ''' A missing file and a file that is not an image end in the empty Catch.
    ''' The user sees no message, and no panel changes unless an assignment before the failing one
    ''' already ran.
    ''' </summary>
    Private Sub chngInnerFpic3_Click(sender As System.Object, e As System.EventArgs) Handles chngInnerFpic3.Click

        ' The validation, every ShowDialog call and every Image.FromFile call run inside this Try.
        ' The first exception therefore skips all remaining assignments and number tests in the
        ' handler, with no retry.
        Try


            ' Comparing Text with a number converts the text to Double, so text such as "abc"
            ' gets the message before any conversion. Or does not short-circuit, so both
            ' conversions in the parentheses run. The range passes 1 to 16 inclusive, but also
            ' values like 2.5, which match none of the number tests below; "03" matches 3.
            If Not IsNumeric(PicOptionColor.Text) OrElse (PicOptionColor.Text < 1 Or PicOptionColor.Text >= 17) Then
                ' Chr(13) puts the English and Spanish sentences on separate lines of one box, and
                ' vbInformation shows the information icon rather than an error icon.
                MsgBox("Enter The Inner Frame Number from: 1 - 16" & Chr(13) & "Entre el Número del Cuadro Interno desde el: 1 - 16", vbInformation)
                ' Returning here means neither the check box nor OpenFileDialog1 is consulted, so
                ' an invalid number never opens a file picker. For example, "0" fails the lower
                ' bound and "17" fails the upper bound.
                Return

            End If


            ' Only the Checked state selects the all-panels path. Unchecked and, for a three-state
            ' box, Indeterminate both fall through to the single-panel path further down.
            If AllSimultaneousFrmClr.CheckState = CheckState.Checked Then
                ' Title and Filter are written again on every click because the Reset call after a
                ' cancel returns the dialog's properties to their defaults, and without this they
                ' would be missing on the next use.
                OpenFileDialog1.Title = "Collage Control"
                ' The filter has one entry, a description followed by the pattern *.*, so the
                ' dialog accepts any file. A file that is not an image is rejected only later,
                ' when Image.FromFile throws.
                OpenFileDialog1.Filter = "All Files |*.*"
                ' Only Cancel is tested, so any other result from ShowDialog is treated as a
                ' confirmed choice and FileName is read from the dialog.
                If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    ' Reset also clears FileName along with the other properties, so a path picked
                    ' earlier is not carried into the next dialog.
                    OpenFileDialog1.Reset()
                Else

                    ' In this path the frame must also be Visible. A hidden frame is skipped
                    ' silently after the user has already picked a file. The text is compared as
                    ' a number, so at most one of the sixteen tests can match.
                    If PicOptionColor.Text = 1 AndAlso CreatePic1.Visible = True Then
                        ' Each panel gets its own Image from a separate Image.FromFile call, so
                        ' the file is opened and decoded four times and the panels do not share
                        ' one Image object. Panel4 is loaded first. When the file is not a
                        ' readable image, that first call throws and none of the four panels
                        ' change.
                        CreatePic1.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        ' An Image created by Image.FromFile keeps its source file open for as
                        ' long as the Image exists, so after this block the chosen file stays in
                        ' use by the four loaded images.
                        CreatePic1.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic1.Panel2.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic1.Panel1.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)

                    End If
                    If PicOptionColor.Text = 2 AndAlso CreatePic2.Visible = True Then
                        CreatePic2.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic2.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic2.Panel2.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic2.Panel1.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)

                    End If
                    ' Example: the box is checked, the text box holds "3" and CreatePic3 is
                    ' showing. The tests for 1 and 2 are false, this block loads the file into the
                    ' four panels of CreatePic3, and the tests for 4 to 16 are still evaluated but
                    ' all are false.
                    If PicOptionColor.Text = 3 AndAlso CreatePic3.Visible = True Then
                        CreatePic3.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic3.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic3.Panel2.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic3.Panel1.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)


                    End If
                    If PicOptionColor.Text = 4 AndAlso CreatePic4.Visible = True Then
                        CreatePic4.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic4.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic4.Panel2.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic4.Panel1.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)


                    End If

                    If PicOptionColor.Text = 5 AndAlso CreatePic5.Visible = True Then

                        CreatePic5.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic5.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic5.Panel2.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic5.Panel1.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)


                    End If
                    If PicOptionColor.Text = 6 AndAlso CreatePic6.Visible = True Then
                        CreatePic6.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic6.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic6.Panel2.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic6.Panel1.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)


                    End If

                    If PicOptionColor.Text = 7 AndAlso CreatePic7.Visible = True Then

                        CreatePic7.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic7.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic7.Panel2.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic7.Panel1.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)


                    End If

                    If PicOptionColor.Text = 8 AndAlso CreatePic8.Visible = True Then

                        CreatePic8.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic8.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic8.Panel2.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic8.Panel1.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)

                    End If
                    If PicOptionColor.Text = 9 AndAlso CreatePic9.Visible = True Then

                        CreatePic9.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic9.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic9.Panel2.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic9.Panel1.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)

                    End If
                    ' Number 10 is the one entry that does not use a CreatePic object. Both its
                    ' Visible check and all four assignments target PLAYLISTCOLOR.
                    If PicOptionColor.Text = 10 AndAlso PLAYLISTCOLOR.Visible = True Then
                        PLAYLISTCOLOR.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        PLAYLISTCOLOR.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        PLAYLISTCOLOR.Panel2.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        PLAYLISTCOLOR.Panel1.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)

                    End If
                    If PicOptionColor.Text = 11 AndAlso CreatePic11.Visible = True Then

                        CreatePic11.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic11.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic11.Panel2.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic11.Panel1.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)

                    End If
                    If PicOptionColor.Text = 12 AndAlso CreatePic12.Visible = True Then

                        CreatePic12.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic12.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic12.Panel2.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic12.Panel1.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)

                    End If
                    If PicOptionColor.Text = 13 AndAlso CreatePic13.Visible = True Then


                        CreatePic13.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic13.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic13.Panel2.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic13.Panel1.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)

                    End If
                    If PicOptionColor.Text = 14 AndAlso CreatePic14.Visible = True Then

                        CreatePic14.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic14.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic14.Panel2.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic14.Panel1.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)

                    End If

                    If PicOptionColor.Text = 15 AndAlso CreatePic15.Visible = True Then

                        CreatePic15.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic15.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic15.Panel2.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic15.Panel1.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)

                    End If
                    ' After this final test the Else branch for the dialog ends. If no visible
                    ' frame matched, the chosen file is never opened, so even an unreadable file
                    ' raises no exception on this path.
                    If PicOptionColor.Text = 16 AndAlso CreatePic16.Visible = True Then

                        CreatePic16.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic16.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic16.Panel2.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                        CreatePic16.Panel1.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)

                    End If
                End If



            ElseIf PicOptionColor.Text < 1 Or PicOptionColor.Text >= 17 Then
                MsgBox("Enter The Inner Frame Number from: 1 - 16" & Chr(13) & "Entre el Número del Cuadro Interno desde el: 1 - 16", vbInformation)
            Else
                ' Unlike the all-layers path, this path does not test Visible, and the dialog
                ' opens only after a frame number matches. A value that passed the range check but
                ' matches no number, such as 2.5, shows no dialog at all.
                If PicOptionColor.Text = 1 Then
                    ' In this path the dialog settings are written inside each numbered block,
                    ' just before that block's own ShowDialog. They are therefore in place again
                    ' even after a cancel on an earlier click reset them.
                    OpenFileDialog1.Title = "Collage Control"
                    OpenFileDialog1.Filter = "All Files |*.*"
                    ' The dialog is modal, so the text box cannot change while it is open. The
                    ' numbered tests after this block stay false, and at most one dialog appears
                    ' per click.
                    If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                    Else


                        ' Only Panel3 of the frame receives the image here, and Panel1, Panel2 and
                        ' Panel4 keep whatever background they had. In the checked path, by
                        ' contrast, all four are replaced. With a single Image.FromFile call, the
                        ' file is opened only once.
                        CreatePic1.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)

                    End If
                End If
                If PicOptionColor.Text = 2 Then
                    OpenFileDialog1.Title = "Collage Control"
                    OpenFileDialog1.Filter = "All Files |*.*"
                    If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                    Else


                        CreatePic2.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)

                    End If
                End If
                If PicOptionColor.Text = 3 Then
                    OpenFileDialog1.Title = "Collage Control"
                    OpenFileDialog1.Filter = "All Files |*.*"
                    If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                    Else


                        CreatePic3.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)

                    End If
                End If
                If PicOptionColor.Text = 4 Then
                    OpenFileDialog1.Title = "Collage Control"
                    OpenFileDialog1.Filter = "All Files |*.*"
                    If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                    Else


                        CreatePic4.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)

                    End If
                End If

                ' Example: the box is unchecked and the text box holds "5.0". The numeric
                ' conversion gives 5, the tests for 1 to 4 are false, this block opens the dialog,
                ' and an accepted file becomes the background of CreatePic5.Panel3.
                If PicOptionColor.Text = 5 Then
                    OpenFileDialog1.Title = "Collage Control"
                    OpenFileDialog1.Filter = "All Files |*.*"
                    If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                    Else


                        CreatePic5.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)

                    End If
                End If
                If PicOptionColor.Text = 6 Then
                    OpenFileDialog1.Title = "Collage Control"
                    OpenFileDialog1.Filter = "All Files |*.*"
                    If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                    Else


                        CreatePic6.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)

                    End If
                End If

                If PicOptionColor.Text = 7 Then
                    OpenFileDialog1.Title = "Collage Control"
                    OpenFileDialog1.Filter = "All Files |*.*"
                    If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                    Else


                        CreatePic7.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)

                    End If
                End If

                If PicOptionColor.Text = 8 Then
                    OpenFileDialog1.Title = "Collage Control"
                    OpenFileDialog1.Filter = "All Files |*.*"
                    If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                    Else


                        CreatePic8.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)

                    End If
                End If
                If PicOptionColor.Text = 9 Then
                    OpenFileDialog1.Title = "Collage Control"
                    OpenFileDialog1.Filter = "All Files |*.*"
                    If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                    Else


                        CreatePic9.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)

                    End If
                End If
                ' As in the checked path, number 10 is sent to PLAYLISTCOLOR, and here only its
                ' Panel3 is changed.
                If PicOptionColor.Text = 10 Then
                    OpenFileDialog1.Title = "Collage Control"
                    OpenFileDialog1.Filter = "All Files |*.*"
                    If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                    Else


                        PLAYLISTCOLOR.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)

                    End If
                End If
                If PicOptionColor.Text = 11 Then
                    OpenFileDialog1.Title = "Collage Control"
                    OpenFileDialog1.Filter = "All Files |*.*"
                    If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                    Else


                        CreatePic11.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)

                    End If
                End If
                If PicOptionColor.Text = 12 Then
                    OpenFileDialog1.Title = "Collage Control"
                    OpenFileDialog1.Filter = "All Files |*.*"
                    If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                    Else


                        CreatePic12.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)

                    End If
                End If
                If PicOptionColor.Text = 13 Then
                    OpenFileDialog1.Title = "Collage Control"
                    OpenFileDialog1.Filter = "All Files |*.*"
                    If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                    Else


                        CreatePic13.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)

                    End If
                End If
                If PicOptionColor.Text = 14 Then
                    OpenFileDialog1.Title = "Collage Control"
                    OpenFileDialog1.Filter = "All Files |*.*"
                    If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                    Else


                        CreatePic14.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)

                    End If
                End If

                If PicOptionColor.Text = 15 Then
                    OpenFileDialog1.Title = "Collage Control"
                    OpenFileDialog1.Filter = "All Files |*.*"
                    If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                    Else


                        CreatePic15.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)

                    End If
                End If
                If PicOptionColor.Text = 16 Then
                    OpenFileDialog1.Title = "Collage Control"
                    OpenFileDialog1.Filter = "All Files |*.*"
                    If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                    Else


                        ' If the file chosen here cannot be loaded, the empty Catch below absorbs
                        ' the exception. CreatePic16.Panel3 then keeps its previous background,
                        ' because the assignment never completes.
                        CreatePic16.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)

                    End If
                End If

            End If
        Catch

        End Try

    End Sub

End Class

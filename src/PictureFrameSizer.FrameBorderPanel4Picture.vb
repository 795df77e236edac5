' Handles controls on a form that load images into, and randomly resize, sixteen picture frame
' windows numbered 1 to 16. Number 10 maps to PLAYLISTCOLOR and every other number to the
' CreatePic form with that number. The frame number comes from the PicOptionColor text and is
' compared with integers, which converts the text to Double. No comparison in this code is between
' two strings, so Option Compare Text changes none of them. AllSimultaneousFrmClr decides whether
' a picked image fills all four panels of a frame or only Panel4. Each handler wraps its work in a
' Try with an empty Catch, so a failure ends it silently and keeps any changes made before the
' failure.
Option Compare Text

Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads a user-picked image file into the inner frame whose number is typed in PicOptionColor.
    ''' The flow is: check the number, then branch on AllSimultaneousFrmClr. When it is checked, the
    ''' image fills Panel4 through Panel1 of the frame, but only if that frame is Visible. When it
    ''' is unchecked, only Panel4 is filled, whether or not the frame is shown. A picked file that
    ''' is not an image ends up in the empty Catch, so the user sees no message.
    ''' </summary>
    Private Sub chngInnerFpic4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chngInnerFpic4.Click
        ' Any exception from the dialog or from Image.FromFile jumps to the empty Catch at the
        ' end. Panels already assigned before the throw keep their new image, and the rest keep
        ' their old one.
        Try

            ' Comparing the Text string with an Integer converts the text to Double. Empty or
            ' non-numeric text gets the message before any conversion. Only values from 1 up to
            ' but not including 17 get past this check.
            If Not IsNumeric(PicOptionColor.Text) OrElse (PicOptionColor.Text < 1 Or PicOptionColor.Text >= 17) Then
                ' Chr(13) breaks the message so the English and Spanish prompts show on separate
                ' lines. For example, "0" and "17" land here, while "16" passes because the upper
                ' test is >= 17.
                MsgBox("Enter The Inner Frame Number from: 1 - 16" & Chr(13) & "Entre el Número del Cuadro Interno desde el: 1 - 16", MsgBoxStyle.Information)
            Else
                ' In this branch the file dialog opens once, before the frame number is matched.
                ' Text such as "2.5" passes the range check but matches none of the numbers 1 to
                ' 16 below, so a file can be picked and then nothing is set; "03" matches 3.
                If AllSimultaneousFrmClr.CheckState = CheckState.Checked Then
                    ' Title and Filter are set before each ShowDialog because the Cancel path
                    ' calls Reset, which returns the dialog's properties to their defaults.
                    ' Without these lines the dialog shown after a cancel would lose its title and
                    ' filter. The "All Files" filter lets any file be chosen, not only images.
                    OpenFileDialog1.Title = "Collage Control"
                    OpenFileDialog1.Filter = "All Files |*.*"
                    ' Any result other than Cancel, such as OK, falls to the Else and uses
                    ' OpenFileDialog1.FileName as the image path.
                    If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                        ' On Cancel every frame assignment below is skipped, so no frame changes
                        ' on this click.
                        OpenFileDialog1.Reset()
                    Else
                        ' Frame numbers are matched as numbers, so " 1" or "01" selects frame 1.
                        If PicOptionColor.Text = 1 Then
                            ' A hidden frame is left untouched even though the user has already
                            ' picked a file. Only a Visible frame receives the image.
                            If CreatePic1.Visible = True Then
                                ' Each of the four lines calls Image.FromFile on its own, so every
                                ' panel gets a separate Image loaded from the same path.
                                ' Image.FromFile keeps the file open for the life of each Image it
                                ' returns. A file that is not an image makes this first call
                                ' throw, so in that case none of the four panels change.
                                CreatePic1.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic1.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic1.Panel2.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic1.Panel1.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                            End If
                        End If
                        ' These tests are separate Ifs rather than ElseIf, so all sixteen
                        ' comparisons run on every click. A single Double can equal at most one of
                        ' them, so at most one frame is updated.
                        If PicOptionColor.Text = 2 Then
                            If CreatePic2.Visible = True Then
                                CreatePic2.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic2.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic2.Panel2.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic2.Panel1.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                            End If
                        End If
                        If PicOptionColor.Text = 3 Then
                            If CreatePic3.Visible = True Then
                                CreatePic3.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic3.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic3.Panel2.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic3.Panel1.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                            End If
                        End If
                        If PicOptionColor.Text = 4 Then
                            If CreatePic4.Visible = True Then
                                CreatePic4.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic4.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic4.Panel2.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic4.Panel1.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                            End If
                        End If
                        If PicOptionColor.Text = 5 Then
                            If CreatePic5.Visible = True Then
                                CreatePic5.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic5.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic5.Panel2.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic5.Panel1.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                            End If
                        End If
                        If PicOptionColor.Text = 6 Then
                            If CreatePic6.Visible = True Then
                                CreatePic6.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic6.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic6.Panel2.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic6.Panel1.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                            End If
                        End If
                        If PicOptionColor.Text = 7 Then
                            If CreatePic7.Visible = True Then
                                CreatePic7.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic7.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic7.Panel2.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic7.Panel1.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                            End If
                        End If
                        If PicOptionColor.Text = 8 Then
                            If CreatePic8.Visible = True Then
                                CreatePic8.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic8.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic8.Panel2.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic8.Panel1.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                            End If
                        End If
                        If PicOptionColor.Text = 9 Then
                            If CreatePic9.Visible = True Then
                                CreatePic9.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic9.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic9.Panel2.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic9.Panel1.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                            End If
                        End If
                        ' Frame number 10 addresses PLAYLISTCOLOR instead of a CreatePic form. The
                        ' same mapping appears in the single-panel branch and in RandSize_Click,
                        ' so a change to frame 10 has to be made in all three places.
                        If PicOptionColor.Text = 10 Then
                            If PLAYLISTCOLOR.Visible = True Then
                                PLAYLISTCOLOR.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                PLAYLISTCOLOR.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                PLAYLISTCOLOR.Panel2.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                PLAYLISTCOLOR.Panel1.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                            End If
                        End If
                        If PicOptionColor.Text = 11 Then
                            If CreatePic11.Visible = True Then
                                CreatePic11.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic11.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic11.Panel2.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic11.Panel1.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                            End If
                        End If
                        If PicOptionColor.Text = 12 Then
                            If CreatePic12.Visible = True Then
                                CreatePic12.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic12.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic12.Panel2.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic12.Panel1.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                            End If
                        End If
                        If PicOptionColor.Text = 13 Then
                            If CreatePic13.Visible = True Then
                                CreatePic13.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic13.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic13.Panel2.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic13.Panel1.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                            End If
                        End If
                        If PicOptionColor.Text = 14 Then
                            If CreatePic14.Visible = True Then
                                CreatePic14.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic14.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic14.Panel2.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic14.Panel1.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                            End If
                        End If
                        If PicOptionColor.Text = 15 Then
                            If CreatePic15.Visible = True Then
                                CreatePic15.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic15.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic15.Panel2.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic15.Panel1.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                            End If
                        End If
                        ' 16 is the highest value the range check lets through, so this is the
                        ' last possible match. Numbers such as 16.5 pass the check but reach none
                        ' of these branches.
                        If PicOptionColor.Text = 16 Then
                            If CreatePic16.Visible = True Then
                                CreatePic16.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic16.Panel3.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic16.Panel2.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                                CreatePic16.Panel1.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                            End If
                        End If
                    End If
                Else

                    ' The outer test has already proved the text numeric, so the Double
                    ' conversions on this line cannot throw. The bounds are the same 1 to 16 as
                    ' the outer check.
                    If PicOptionColor.Text < 1 Or PicOptionColor.Text >= 17 Then
                        MsgBox("Enter The Inner Frame Number from: 1 - 16" & Chr(13) & "Entre el Número del Cuadro Interno desde el: 1 - 16", MsgBoxStyle.Information)
                    Else

                        ' In the single-panel branch the dialog opens only inside the branch that
                        ' matches the frame number. In-range text that matches no frame number
                        ' therefore shows no dialog at all.
                        If PicOptionColor.Text = 1 Then
                            ' Here each frame branch sets up and shows the dialog itself, so at
                            ' most one dialog appears per click, and only after the number has
                            ' matched.
                            OpenFileDialog1.Title = "Collage Control"
                            OpenFileDialog1.Filter = "All Files |*.*"
                            ' Cancelling leaves this frame's Panel4 image as it was and skips the
                            ' load.
                            If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                                OpenFileDialog1.Reset()
                            Else
                                ' Unlike the all-panels branch, there is no Visible check here, so
                                ' a hidden frame still gets its Panel4 image. Panel1 to Panel3 of
                                ' the frame keep whatever image they had.
                                CreatePic1.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                            End If
                        End If
                        If PicOptionColor.Text = 2 Then
                            OpenFileDialog1.Title = "Collage Control"
                            OpenFileDialog1.Filter = "All Files |*.*"
                            If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                                OpenFileDialog1.Reset()
                            Else
                                CreatePic2.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                            End If
                        End If
                        If PicOptionColor.Text = 3 Then
                            OpenFileDialog1.Title = "Collage Control"
                            OpenFileDialog1.Filter = "All Files |*.*"
                            If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                                OpenFileDialog1.Reset()
                            Else
                                CreatePic3.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                            End If
                        End If
                        If PicOptionColor.Text = 4 Then
                            OpenFileDialog1.Title = "Collage Control"
                            OpenFileDialog1.Filter = "All Files |*.*"
                            If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                                OpenFileDialog1.Reset()
                            Else
                                CreatePic4.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                            End If
                        End If
                        If PicOptionColor.Text = 5 Then
                            OpenFileDialog1.Title = "Collage Control"
                            OpenFileDialog1.Filter = "All Files |*.*"
                            If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                                OpenFileDialog1.Reset()
                            Else
                                CreatePic5.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                            End If
                        End If
                        If PicOptionColor.Text = 6 Then
                            OpenFileDialog1.Title = "Collage Control"
                            OpenFileDialog1.Filter = "All Files |*.*"
                            If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                                OpenFileDialog1.Reset()
                            Else
                                CreatePic6.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                            End If
                        End If
                        If PicOptionColor.Text = 7 Then
                            OpenFileDialog1.Title = "Collage Control"
                            OpenFileDialog1.Filter = "All Files |*.*"
                            If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                                OpenFileDialog1.Reset()
                            Else
                                CreatePic7.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                            End If
                        End If
                        If PicOptionColor.Text = 8 Then
                            OpenFileDialog1.Title = "Collage Control"
                            OpenFileDialog1.Filter = "All Files |*.*"
                            If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                                OpenFileDialog1.Reset()
                            Else
                                CreatePic8.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                            End If
                        End If
                        If PicOptionColor.Text = 9 Then
                            OpenFileDialog1.Title = "Collage Control"
                            OpenFileDialog1.Filter = "All Files |*.*"
                            If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                                OpenFileDialog1.Reset()
                            Else
                                CreatePic9.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                            End If
                        End If
                        If PicOptionColor.Text = 10 Then
                            OpenFileDialog1.Title = "Collage Control"
                            OpenFileDialog1.Filter = "All Files |*.*"
                            If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                                OpenFileDialog1.Reset()
                            Else
                                ' As in the all-panels branch, number 10 writes to PLAYLISTCOLOR's
                                ' Panel4 rather than to a CreatePic form.
                                PLAYLISTCOLOR.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                            End If
                        End If
                        If PicOptionColor.Text = 11 Then
                            OpenFileDialog1.Title = "Collage Control"
                            OpenFileDialog1.Filter = "All Files |*.*"
                            If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                                OpenFileDialog1.Reset()
                            Else
                                CreatePic11.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                            End If
                        End If
                        If PicOptionColor.Text = 12 Then
                            OpenFileDialog1.Title = "Collage Control"
                            OpenFileDialog1.Filter = "All Files |*.*"
                            If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                                OpenFileDialog1.Reset()
                            Else
                                CreatePic12.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                            End If
                        End If
                        If PicOptionColor.Text = 13 Then
                            OpenFileDialog1.Title = "Collage Control"
                            OpenFileDialog1.Filter = "All Files |*.*"
                            If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                                OpenFileDialog1.Reset()
                            Else
                                CreatePic13.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                            End If
                        End If
                        If PicOptionColor.Text = 14 Then
                            OpenFileDialog1.Title = "Collage Control"
                            OpenFileDialog1.Filter = "All Files |*.*"
                            If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                                OpenFileDialog1.Reset()
                            Else
                                CreatePic14.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                            End If
                        End If
                        If PicOptionColor.Text = 15 Then
                            OpenFileDialog1.Title = "Collage Control"
                            OpenFileDialog1.Filter = "All Files |*.*"
                            If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                                OpenFileDialog1.Reset()
                            Else
                                CreatePic15.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                            End If
                        End If
                        If PicOptionColor.Text = 16 Then
                            OpenFileDialog1.Title = "Collage Control"
                            OpenFileDialog1.Filter = "All Files |*.*"
                            If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                                OpenFileDialog1.Reset()
                            Else
                                CreatePic16.Panel4.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                            End If
                        End If
                    End If
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Keeps StopFrmResizing exclusive of the two resize-direction checkboxes. Checking it clears
    ''' both ResizeIFrameInc and ResizeIFrameReduc. Unchecking it does not turn either of them back
    ''' on.
    ''' </summary>
    Private Sub StopFrmResizing_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopFrmResizing.CheckedChanged
        Try
            If StopFrmResizing.Checked = True Then
                ResizeIFrameInc.Checked = False
                ResizeIFrameReduc.Checked = False
            Else
                ' This branch runs only when Checked is already False, so the assignment leaves
                ' the value the same. CheckedChanged fires only when the value actually changes,
                ' so this line does not re-enter the handler.
                StopFrmResizing.Checked = False
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Copies VideoPicToggle's state onto CPlayer.ViewAll on every change. The Else covers both
    ''' Unchecked and Indeterminate, so an Indeterminate toggle makes ViewAll Unchecked rather than
    ''' copying the third state.
    ''' </summary>
    Private Sub VideoPicToggle_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VideoPicToggle.CheckedChanged
        Try
            If VideoPicToggle.CheckState = CheckState.Checked Then
                CPlayer.ViewAll.CheckState = CheckState.Checked
            Else
                CPlayer.ViewAll.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Gives each of the sixteen frames a random size with a width from 0 to 599 and a height from
    ''' 0 to 299, because Random.Next excludes its upper bound. Frames are sized in number order,
    ''' with PLAYLISTCOLOR in tenth place as in chngInnerFpic4_Click. If a Size assignment throws,
    ''' the empty Catch stops the run, and frames after it keep their earlier sizes.
    ''' </summary>
    Private Sub RandSize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RandSize.Click
        Try
            ' These six Integers are scratch values reused across frames. Each one is assigned
            ' just before the Size that reads it, so no value carries over from one frame to the
            ' next.
            Dim resizeWidthtx1, resizeHeighttx1, resizeWidthtx2, resizeHeighttx2, resizeWidthtx3, resizeHeighttx3 As Integer
            Dim randWidth1, randHeight1, randWidth2, randHeight2, randWidth, randHeight As Random
            ' Each generator is seeded from the hash of a new Guid instead of the default
            ' constructor, so generators made in the same instant still get different seeds.
            ' Widths are drawn from randWidth1 and heights from randHeight1, and their separate
            ' seeds keep the two sequences independent.
            randWidth1 = New Random(Guid.NewGuid().GetHashCode())
            randHeight1 = New Random(Guid.NewGuid().GetHashCode())
            randWidth2 = New Random(Guid.NewGuid().GetHashCode())
            randHeight2 = New Random(Guid.NewGuid().GetHashCode())
            randWidth = New Random(Guid.NewGuid().GetHashCode())
            randHeight = New Random(Guid.NewGuid().GetHashCode())

            ' For example, if randWidth1 yields 412 and randHeight1 yields 97, CreatePic1 becomes
            ' 412 wide and 97 high. A draw of 0 requests a zero width or height.
            resizeWidthtx1 = randWidth1.Next(0, 600)
            resizeHeighttx1 = randHeight1.Next(0, 300)
            CreatePic1.Size = New System.Drawing.Size(resizeWidthtx1, resizeHeighttx1)

            resizeWidthtx2 = randWidth1.Next(0, 600)
            resizeHeighttx2 = randHeight1.Next(0, 300)
            CreatePic2.Size = New System.Drawing.Size(resizeWidthtx2, resizeHeighttx2)

            resizeWidthtx3 = randWidth1.Next(0, 600)
            resizeHeighttx3 = randHeight1.Next(0, 300)
            CreatePic3.Size = New System.Drawing.Size(resizeWidthtx3, resizeHeighttx3)

            ' The names cross here: resizeHeighttx3 holds the 0 to 599 draw and is passed as the
            ' width, and resizeHeighttx2 holds the 0 to 299 draw and is passed as the height.
            ' Whatever its name, the first Size argument is always the value drawn with the 600
            ' bound.
            resizeHeighttx3 = randWidth1.Next(0, 600)
            resizeHeighttx2 = randHeight1.Next(0, 300)
            CreatePic4.Size = New System.Drawing.Size(resizeHeighttx3, resizeHeighttx2)

            ' Same crossing for CreatePic5: resizeHeighttx1 carries the width draw and
            ' resizeWidthtx1 the height draw, so this frame stays within 600 by 300 like the
            ' others.
            resizeHeighttx1 = randWidth1.Next(0, 600)
            resizeWidthtx1 = randHeight1.Next(0, 300)
            CreatePic5.Size = New System.Drawing.Size(resizeHeighttx1, resizeWidthtx1)

            resizeWidthtx2 = randWidth1.Next(0, 600)
            resizeHeighttx1 = randHeight1.Next(0, 300)
            CreatePic6.Size = New System.Drawing.Size(resizeWidthtx2, resizeHeighttx1)

            resizeWidthtx3 = randWidth1.Next(0, 600)
            resizeHeighttx3 = randHeight1.Next(0, 300)
            CreatePic7.Size = New System.Drawing.Size(resizeWidthtx3, resizeHeighttx3)

            ' resizeHeighttx2 takes the width draw and resizeWidthtx3 the height draw. The earlier
            ' values of both are no longer needed, because CreatePic4 through CreatePic7 have
            ' already been sized.
            resizeHeighttx2 = randWidth1.Next(0, 600)
            resizeWidthtx3 = randHeight1.Next(0, 300)
            CreatePic8.Size = New System.Drawing.Size(resizeHeighttx2, resizeWidthtx3)

            resizeWidthtx1 = randWidth1.Next(0, 600)
            resizeHeighttx1 = randHeight1.Next(0, 300)
            CreatePic9.Size = New System.Drawing.Size(resizeWidthtx1, resizeHeighttx1)

            resizeWidthtx2 = randWidth1.Next(0, 600)
            resizeHeighttx2 = randHeight1.Next(0, 300)
            ' The tenth position sizes PLAYLISTCOLOR, matching frame number 10 in
            ' chngInnerFpic4_Click.
            PLAYLISTCOLOR.Size = New System.Drawing.Size(resizeWidthtx2, resizeHeighttx2)

            resizeWidthtx3 = randWidth1.Next(0, 600)
            resizeHeighttx3 = randHeight1.Next(0, 300)
            CreatePic11.Size = New System.Drawing.Size(resizeWidthtx3, resizeHeighttx3)

            resizeHeighttx3 = randWidth1.Next(0, 600)
            resizeHeighttx2 = randHeight1.Next(0, 300)
            CreatePic12.Size = New System.Drawing.Size(resizeHeighttx3, resizeHeighttx2)

            resizeHeighttx1 = randWidth1.Next(0, 600)
            resizeWidthtx1 = randHeight1.Next(0, 300)
            CreatePic13.Size = New System.Drawing.Size(resizeHeighttx1, resizeWidthtx1)

            resizeWidthtx2 = randWidth1.Next(0, 600)
            resizeHeighttx1 = randHeight1.Next(0, 300)
            CreatePic14.Size = New System.Drawing.Size(resizeWidthtx2, resizeHeighttx1)

            resizeWidthtx3 = randWidth1.Next(0, 600)
            resizeHeighttx3 = randHeight1.Next(0, 300)
            CreatePic15.Size = New System.Drawing.Size(resizeWidthtx3, resizeHeighttx3)

            ' CreatePic16 is sized last, following the same rule: the first Size argument,
            ' resizeHeighttx2, is the 600-bounded draw, and the second, resizeWidthtx3, is the
            ' 300-bounded draw.
            resizeHeighttx2 = randWidth1.Next(0, 600)
            resizeWidthtx3 = randHeight1.Next(0, 300)
            CreatePic16.Size = New System.Drawing.Size(resizeHeighttx2, resizeWidthtx3)

        Catch ex As Exception

        End Try
    End Sub

End Class

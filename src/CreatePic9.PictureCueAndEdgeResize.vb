' Double-clicking the picture can run a code action on CPlayer and cue a playlist entry found by
' search text. Dropping a file loads it into the picture box as a 320x240 copy. Dragging Panel1 or
' Panel2 resizes the form's width or height with timers. On mouse down, sync and sync2 record the
' form's left or top edge and the cursor position in alx/clx or alxH/clxh, and each Timer2 or
' Timer3 tick reads them and then refreshes them. Mouse up stops the timers.
Option Compare Text

Partial Public Class CreatePic9
    Inherits System.Windows.Forms.Form

    Private Sub CreatePictureBox1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick
        Try
            ' All three checks must pass before TActCodePlay runs. This runs whether or not the
            ' music cue option is on.
            If CPlayer.Programming.CheckState = CheckState.Checked Then
                If CPlayer.PictureCollage1.CheckState = CheckState.Checked Then
                    If CPlayer.TAtextOptInput1.Text <> "" Then
                        CPlayer.TActCodePlay()
                    End If
                End If
            End If
            If PictureFrameSizer.MusicCue.Checked = True Then
                Try
                    ' Only a Yes answer goes on to the search; No ends the handler without
                    ' changing the playlist.
                    Dim result = MessageBox.Show("This action will cue on your Video Sound Design Center." + vbCr + vbCr + "Would you like to Continue?" + vbCr + vbCr + "Esta acción programará la selección utilizando el módulo del Centro de Diseño de Sonido y Video." + vbCr + vbCr + "¿Desea Continuar?", "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If result = DialogResult.Yes Then
                        ' The text is converted to a number here. A non-numeric value throws, and
                        ' the Catch below swallows it, so nothing happens.
                        If CPlayer.SelQty1.Text >= 2 Then
                            Dim str As Integer
                            Dim found As Boolean = False
                            Dim g, f As String
                            ' If the prompt is cancelled or left blank, g is empty. InStr would
                            ' report a match for every item, so it ends the cue.
                            g = InputBox("Enter Selection to Cue for Play." + vbCr + vbCr + "Entrar Selección a Programar para Escuchar.", "Collage Music Cue")
                            If g = "" Then Exit Sub
                            ' The loop reads the search term back from CPlayer.search, not from g.
                            CPlayer.search.Text = g.ToString
                            ' With an empty list this is -1 and the loop body never runs.
                            Dim length As Integer = CPlayer.CreateListBox1.Items.Count - 1

                            For str = 0 To length
                                f = CPlayer.CreateListBox1.Items(str)
                                ' Every matching item is selected in turn, so the last match wins.
                                ' Item str itself is selected, so with duplicate entries the
                                ' matching copy is selected.
                                If InStr(f.ToLower, CPlayer.search.Text.ToLower, CompareMethod.Text) Then CPlayer.CreateListBox1.SelectedIndex = str : found = True

                                ' This is rewritten on every pass, so after the loop it holds the
                                ' last match's index plus one. For example, a match at index 4
                                ' leaves "5".
                                CPlayer.srchnum.Text = (CPlayer.CreateListBox1.SelectedIndex + 1)
                            Next
                            ' With no match the current selection and srchnum are left as the loop
                            ' set them, and nothing further is done.
                            If Not found Then Exit Sub
                            ' The selection ends one item before the match. A match at index 4
                            ' (srchnum "5") selects index 3. A match at index 0 (srchnum "1")
                            ' selects index 0, because there is no earlier item.
                            Try
                                If CPlayer.srchnum.Text = "-1" Then
                                    CPlayer.CreateListBox1.SelectedIndex = "0"
                                ElseIf CPlayer.srchnum.Text > CPlayer.CreateListBox1.Items.Count Or CPlayer.srchnum.Text < "-1" Then
                                    CPlayer.CreateListBox1.SelectedIndex = "0"

                                ElseIf CPlayer.srchnum.Text = "1" Then
                                    CPlayer.CreateListBox1.SelectedIndex = "0"
                                Else
                                    CPlayer.CreateListBox1.SelectedIndex = CPlayer.CreateListBox1.SelectedIndex - 1
                                End If
                            Catch : End Try
                        Else
                            ' Fewer than two selections in Playlist 1 shows this notice and stops.
                            MsgBox("Enter Selections to the Playlist 1." + vbCr + vbCr + "Entrar Selecciones al Listado 1.", MsgBoxStyle.Information, "Pelnelia")
                            Exit Sub
                        End If
                    End If
                Catch ex As Exception

                End Try

            End If
        Catch
        End Try
    End Sub

    Private Sub CreatePic9_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragDrop
        Try
            ' Only file drops are handled; other data formats are ignored.
            If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then

                Dim fls() As String = e.Data.GetData(DataFormats.FileDrop)


                ' Only the first dropped file is used.
                Dim dc As String = fls(0)

                ' The current image is kept so it can be disposed after the new one replaces it.
                Dim oldImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Load(dc)


                Dim tam As New Size(320, 240)


                ' The loaded picture is copied into a new bitmap stretched to exactly 320x240
                ' pixels, whatever its aspect ratio.
                Dim trans As New Bitmap(CreatePictureBox1.Image, tam)


                ' This changes only the stored resolution metadata, 320 dpi horizontally and 240
                ' vertically. The pixel size stays at 320x240.
                trans.SetResolution(320.0F, 240.0F)

                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = trans
                ' The full-size image from Load is no longer needed once the scaled copy is
                ' displayed.
                loadedImage.Dispose()
                ' Its loading and error pictures are kept for later loads, so they are not disposed.
                If oldImage IsNot Nothing AndAlso oldImage IsNot CreatePictureBox1.InitialImage AndAlso oldImage IsNot CreatePictureBox1.ErrorImage Then
                    oldImage.Dispose()
                End If

            End If
        Catch
        End Try

    End Sub


    Private Sub CreatePic9_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then

                ' Without this effect the drop is refused and DragDrop never fires.
                e.Effect = DragDropEffects.All

            End If
        Catch
        End Try

    End Sub


    Private Sub Panel1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDoubleClick
        Try

        Catch ex As Exception

        End Try

    End Sub

    Private Sub Panel1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
        Try
            ' Pop-out mode resizes the width. sync captures the starting positions before Timer2's
            ' first tick reads them.
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Timer2.Start()
                sync()
            End If
            ' Either increase or reduce mode starts Timer4.
            If PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                Timer4.Start()
            End If

            If PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                Timer4.Start()
            End If
        Catch
        End Try
    End Sub

    Private Sub Panel1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp
        Try
            Timer2.Stop()
            ' This records the final cursor and form positions after Timer2 stops.
            sync()
            Timer4.Stop()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Stores the form's left edge and the cursor's screen X for Timer2_Tick.
    ''' </summary>
    Private Sub sync()
        Try
            alx = Me.Location.X
            clx = Cursor.Position.X
        Catch
        End Try
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try
            ' The width is the cursor X minus the form's left edge, so the right edge follows the
            ' cursor. For example, a form at X=100 with the cursor at 520 becomes 420 wide. The
            ' values come from the previous sync, so the size trails the cursor by one tick.
            Me.Width = clx - alx

            sync()

            ' When this option is on, the same width is copied to the other picture forms and
            ' PLAYLISTCOLOR.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True Then

                CreatePic1.Width = clx - alx
                CreatePic2.Width = clx - alx
                CreatePic3.Width = clx - alx
                CreatePic4.Width = clx - alx
                CreatePic5.Width = clx - alx
                CreatePic6.Width = clx - alx
                CreatePic7.Width = clx - alx
                CreatePic8.Width = clx - alx
                PLAYLISTCOLOR.Width = clx - alx
                CreatePic11.Width = clx - alx
                CreatePic12.Width = clx - alx
                CreatePic13.Width = clx - alx
                CreatePic14.Width = clx - alx
                CreatePic15.Width = clx - alx
                CreatePic16.Width = clx - alx

            End If
        Catch
        End Try
    End Sub

    Private Sub Panel2_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDoubleClick
        Try
            ' Cancelling resets the dialog and leaves all four panels as they were.
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            End If
            ' Background images are cleared so the chosen BackColor shows on all four panels.
            Panel1.BackgroundImage = Nothing
            Panel2.BackgroundImage = Nothing
            Panel3.BackgroundImage = Nothing
            Panel4.BackgroundImage = Nothing
            Panel1.BackColor = ColorDialog1.Color
            Panel2.BackColor = ColorDialog1.Color
            Panel3.BackColor = ColorDialog1.Color
            Panel4.BackColor = ColorDialog1.Color



        Catch
        End Try
    End Sub

    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        Try
            ' This mirrors Panel1 for height: sync2 records the top edge and cursor Y for Timer3.
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Timer3.Start()

                sync2()

            End If
            If PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                Timer4.Start()
            End If

            If PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                Timer4.Start()
            End If

        Catch
        End Try
    End Sub

    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        Try
            ' As in Panel1, the timer is stopped whatever option is chosen.
            Timer3.Stop()
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then

                sync2()
            End If


            Timer4.Stop()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Stores the form's top edge and the cursor's screen Y for Timer3_Tick.
    ''' </summary>
    Private Sub sync2()
        Try
            alxH = Me.Location.Y
            clxh = Cursor.Position.Y
        Catch
        End Try
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Try
            ' The height is the cursor Y minus the form's top edge. For example, a top at 50 with
            ' the cursor at 410 gives a height of 360. The values come from the previous sync2.
            Me.Height = clxh - alxH

            sync2()



            ' When this option is on, the same height is copied to the other picture forms and
            ' PLAYLISTCOLOR.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True Then

                CreatePic1.Height = clxh - alxH
                CreatePic2.Height = clxh - alxH
                CreatePic3.Height = clxh - alxH
                CreatePic4.Height = clxh - alxH
                CreatePic5.Height = clxh - alxH
                CreatePic6.Height = clxh - alxH
                CreatePic7.Height = clxh - alxH
                CreatePic8.Height = clxh - alxH
                PLAYLISTCOLOR.Height = clxh - alxH
                CreatePic11.Height = clxh - alxH
                CreatePic12.Height = clxh - alxH
                CreatePic13.Height = clxh - alxH
                CreatePic14.Height = clxh - alxH
                CreatePic15.Height = clxh - alxH
                CreatePic16.Height = clxh - alxH


            End If
        Catch
        End Try

    End Sub

End Class

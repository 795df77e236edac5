' Drives the per-list picture features of the player form. Choosing an entry in a picture list
' loads that file into the matching picture box, dropped files fill list 8, font buttons restyle
' lists 2 to 8, save-selection buttons store the chosen path in My.Settings, and save buttons
' write a list's paths to a text file. Each save button only opens its SaveFileDialog, and the
' matching FileOk handler does the writing; dialog numbers run nine above list numbers, so
' SaveFileDialog11 writes list 2. Timer188 steps list 1 forward in order or at random, and the
' selector checkboxes decide which timers run. FontDialog1 and the CurrentFotoDisplaying label are
' shared by several lists, and Option Compare Text makes string comparisons here ignore case.
Option Compare Text

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs whenever list 7's selection changes, whether the user clicks or code sets
    ''' SelectedIndex. SelectedItem is an Object passed where a String is expected, so an item that
    ''' is not a path fails in the load and ends in the empty Catch.
    ''' </summary>
    Public Sub PictureListBox7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PictureListBox7.SelectedIndexChanged
        Try
            'EXECUTION
            ' The shown picture is taken before ImageLocation puts the box's loading picture in
            ' its place. It is released once the new one shows, unless it is the box's own
            ' loading or error picture, which the box shows again on its next ImageLocation.
            Dim previousImage As System.Drawing.Image = DjPicbox7.Image
            ' Setting ImageLocation records the selected path on the box, while the bitmap
            ' actually shown comes from the in-memory load on the next line.
            DjPicbox7.ImageLocation = PictureListBox7.SelectedItem
            ' When nothing is selected or the file is not a loadable image, the load throws. The
            ' catch then leaves the previous picture and label in place.
            DjPicbox7.Image = LoadImageUnlocked(PictureListBox7.SelectedItem)
            If previousImage IsNot Nothing AndAlso previousImage IsNot DjPicbox7.InitialImage AndAlso previousImage IsNot DjPicbox7.ErrorImage Then previousImage.Dispose()
            ' CurrentFotoDisplaying is also written by list 8's handler, so it names whichever of
            ' the two lists changed last.
            CurrentFotoDisplaying.Text = PictureListBox7.SelectedItem
        Catch

        End Try

    End Sub


    ''' <summary>
    ''' Every dropped path is added, including files that are not images. Those fail later in
    ''' loading and are silently skipped.
    ''' </summary>
    Public Sub PictureListBox8_DragDrop(sender As Object, e As DragEventArgs) Handles PictureListBox8.DragDrop
        Try
            'Fill the program with files that have been DRAGGED
            Dim files() As String = e.Data.GetData(DataFormats.FileDrop, True)
            Dim file As String
            For Each file In files
                ' Paths are appended with no duplicate check, so dropping the same file twice
                ' lists it twice.
                PictureListBox8.Items.Add(file)
            Next
            ' SelectedIndex is compared with the string "-1", which VB converts to a number. Only
            ' a list with no selection gets its first entry selected, and that selection raises
            ' SelectedIndexChanged, which shows the picture.
            If PictureListBox8.SelectedIndex = "-1" Then
                PictureListBox8.SelectedIndex = "0"
            End If
            ' The count label receives the item total as text; for example, 3 entries plus 2
            ' dropped files gives "5".
            PiclistboxLbQty8.Text = PictureListBox8.Items.Count
        Catch

        End Try

    End Sub

    Public Sub PictureListBox8_DragOver(sender As Object, e As DragEventArgs) Handles PictureListBox8.DragOver
        Try
            ' Setting Effect is what lets the drop through, so only drags that carry a file list
            ' can reach DragDrop.
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch

        End Try

    End Sub
    ''' <summary>
    ''' Same steps as list 7's handler, applied to list 8 and DjPicbox8.
    ''' </summary>
    Public Sub PictureListBox8_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PictureListBox8.SelectedIndexChanged
        Try
            'EXECUTION
            Dim previousImage As System.Drawing.Image = DjPicbox8.Image
            DjPicbox8.ImageLocation = PictureListBox8.SelectedItem
            ' When nothing is selected or the file is not a loadable image, the load throws. The
            ' previous picture and label stay as they were.
            DjPicbox8.Image = LoadImageUnlocked(PictureListBox8.SelectedItem)
            ' As in list 7, the old image is freed only after the new one is assigned, so the box
            ' never draws a disposed image.
            If previousImage IsNot Nothing AndAlso previousImage IsNot DjPicbox8.InitialImage AndAlso previousImage IsNot DjPicbox8.ErrorImage Then previousImage.Dispose()
            CurrentFotoDisplaying.Text = PictureListBox8.SelectedItem
        Catch

        End Try

    End Sub



    ''' <summary>
    ''' Reads the file into memory first, so the shown picture does not keep the file locked.
    ''' </summary>
    Private Function LoadImageUnlocked(path As String) As System.Drawing.Image
        ' The MemoryStream is not closed here, because an Image made by FromStream needs its
        ' stream for as long as the image is used. A missing file throws from ReadAllBytes, a
        ' Nothing path throws ArgumentNullException, and bytes that are not an image throw from
        ' FromStream; the callers rely on these throws to keep the old picture showing.
        Return System.Drawing.Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(path)))
    End Function

    ''' <summary>
    ''' FontDialog1 serves every font button, so its Font carries over. After an OK here, the next
    ''' font button opens with this font chosen, until a Cancel calls Reset and returns the dialog
    ''' to its defaults.
    ''' </summary>
    Public Sub PicListFont2_Click(sender As Object, e As EventArgs) Handles PicListFont2.Click
        Try
            If (FontDialog1.ShowDialog() = System.Windows.Forms.DialogResult.Cancel) Then

                ' Reset only clears the dialog's state, and the list keeps whatever font it
                ' already had.
                FontDialog1.Reset()
            Else

                PictureListBox2.Font = FontDialog1.Font
            End If
        Catch

        End Try

    End Sub
    ''' <summary>
    ''' Applies the shared dialog's choice to list 3, with the same Cancel and Reset behaviour as
    ''' list 2.
    ''' </summary>
    Public Sub PicListFont3_Click(sender As Object, e As EventArgs) Handles PicListFont3.Click
        Try
            If (FontDialog1.ShowDialog() = System.Windows.Forms.DialogResult.Cancel) Then

                FontDialog1.Reset()
            Else

                PictureListBox3.Font = FontDialog1.Font
            End If
        Catch

        End Try

    End Sub
    ''' <summary>
    ''' For list 4; an earlier OK on any other font button appears here as the dialog's starting
    ''' font.
    ''' </summary>
    Public Sub PicListFont4_Click(sender As Object, e As EventArgs) Handles PicListFont4.Click
        Try
            If (FontDialog1.ShowDialog() = System.Windows.Forms.DialogResult.Cancel) Then

                FontDialog1.Reset()
            Else

                PictureListBox4.Font = FontDialog1.Font
            End If
        Catch

        End Try

    End Sub
    ''' <summary>
    ''' For list 5, through the same shared FontDialog1.
    ''' </summary>
    Public Sub PicListFont5_Click(sender As Object, e As EventArgs) Handles PicListFont5.Click
        Try
            If (FontDialog1.ShowDialog() = System.Windows.Forms.DialogResult.Cancel) Then

                FontDialog1.Reset()
            Else

                PictureListBox5.Font = FontDialog1.Font
            End If
        Catch

        End Try

    End Sub
    ''' <summary>
    ''' For list 6, through the same shared FontDialog1.
    ''' </summary>
    Public Sub PicListFont6_Click(sender As Object, e As EventArgs) Handles PicListFont6.Click
        Try
            If (FontDialog1.ShowDialog() = System.Windows.Forms.DialogResult.Cancel) Then

                FontDialog1.Reset()
            Else

                PictureListBox6.Font = FontDialog1.Font
            End If
        Catch

        End Try

    End Sub
    ''' <summary>
    ''' For list 7; the font changes only the list's text, not the picture or the
    ''' CurrentFotoDisplaying label.
    ''' </summary>
    Public Sub PicListFont7_Click(sender As Object, e As EventArgs) Handles PicListFont7.Click
        Try
            If (FontDialog1.ShowDialog() = System.Windows.Forms.DialogResult.Cancel) Then

                FontDialog1.Reset()
            Else

                PictureListBox7.Font = FontDialog1.Font
            End If
        Catch

        End Try

    End Sub
    ''' <summary>
    ''' For list 8, through the same shared FontDialog1.
    ''' </summary>
    Public Sub PicListFont8_Click(sender As Object, e As EventArgs) Handles PicListFont8.Click
        Try
            If (FontDialog1.ShowDialog() = System.Windows.Forms.DialogResult.Cancel) Then

                FontDialog1.Reset()
            Else

                PictureListBox8.Font = FontDialog1.Font
            End If
        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Stores list 2's selected path as the djpic2 setting and shows that picture in DjPicbox2 at
    ''' once.
    ''' </summary>
    Public Sub PicSelSave2_Click(sender As Object, e As EventArgs) Handles PicSelSave2.Click
        Try
            ' The picture is loaded before the setting is written. A path that fails to load is
            ' never saved, and the Catch says so.
            Dim previousImage As System.Drawing.Image = DjPicbox2.Image
            DjPicbox2.Image = LoadImageUnlocked(PictureListBox2.SelectedItem)
            If previousImage IsNot Nothing AndAlso previousImage IsNot DjPicbox2.InitialImage AndAlso previousImage IsNot DjPicbox2.ErrorImage Then previousImage.Dispose()
            ' ImageLocation is set after Image, and its value is what gets stored, so the setting
            ' holds exactly the list entry.
            DjPicbox2.ImageLocation = PictureListBox2.SelectedItem
            My.Settings.djpic2 = DjPicbox2.ImageLocation
            ' Save writes the user settings out immediately, so the choice survives a restart.
            My.Settings.Save()
            ' The label reads the value back from My.Settings, so it shows what was stored rather
            ' than what is selected.
            PicListSaved2.Text = My.Settings.djpic2
            MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch ex As Exception
            ' ex.Message is appended so the user sees the cause, such as the file-not-found
            ' message when the entry no longer exists on disk.
            MsgBox("Not saved." & Chr(13) & Chr(13) & "No guardado." & Chr(13) & Chr(13) & ex.Message, MsgBoxStyle.Exclamation, "Pelnelia")

        End Try

    End Sub
    ''' <summary>
    ''' Same load-before-store order as slot 2. With nothing selected, LoadImageUnlocked throws
    ''' first, so djpic3 and PicListSaved3 stay unchanged.
    ''' </summary>
    Public Sub PicSelSave3_Click(sender As Object, e As EventArgs) Handles PicSelSave3.Click
        Try
            Dim previousImage As System.Drawing.Image = DjPicbox3.Image
            DjPicbox3.Image = LoadImageUnlocked(PictureListBox3.SelectedItem)
            If previousImage IsNot Nothing AndAlso previousImage IsNot DjPicbox3.InitialImage AndAlso previousImage IsNot DjPicbox3.ErrorImage Then previousImage.Dispose()
            DjPicbox3.ImageLocation = PictureListBox3.SelectedItem
            My.Settings.djpic3 = DjPicbox3.ImageLocation
            My.Settings.Save()
            PicListSaved3.Text = My.Settings.djpic3
            MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." & Chr(13) & Chr(13) & "No guardado." & Chr(13) & Chr(13) & ex.Message, MsgBoxStyle.Exclamation, "Pelnelia")

        End Try

    End Sub
    ''' <summary>
    ''' Slot 4 version: list 4, DjPicbox4, the djpic4 setting and the PicListSaved4 label.
    ''' </summary>
    Public Sub PicSelSave4_Click(sender As Object, e As EventArgs) Handles PicSelSave4.Click
        Try
            Dim previousImage As System.Drawing.Image = DjPicbox4.Image
            DjPicbox4.Image = LoadImageUnlocked(PictureListBox4.SelectedItem)
            If previousImage IsNot Nothing AndAlso previousImage IsNot DjPicbox4.InitialImage AndAlso previousImage IsNot DjPicbox4.ErrorImage Then previousImage.Dispose()
            DjPicbox4.ImageLocation = PictureListBox4.SelectedItem
            My.Settings.djpic4 = DjPicbox4.ImageLocation
            My.Settings.Save()
            PicListSaved4.Text = My.Settings.djpic4
            MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." & Chr(13) & Chr(13) & "No guardado." & Chr(13) & Chr(13) & ex.Message, MsgBoxStyle.Exclamation, "Pelnelia")

        End Try

    End Sub
    ''' <summary>
    ''' Slot 5 version; a failed load leaves djpic5 as it was.
    ''' </summary>
    Public Sub PicSelSave5_Click(sender As Object, e As EventArgs) Handles PicSelSave5.Click
        Try
            Dim previousImage As System.Drawing.Image = DjPicbox5.Image
            DjPicbox5.Image = LoadImageUnlocked(PictureListBox5.SelectedItem)
            If previousImage IsNot Nothing AndAlso previousImage IsNot DjPicbox5.InitialImage AndAlso previousImage IsNot DjPicbox5.ErrorImage Then previousImage.Dispose()
            DjPicbox5.ImageLocation = PictureListBox5.SelectedItem
            My.Settings.djpic5 = DjPicbox5.ImageLocation
            My.Settings.Save()
            PicListSaved5.Text = My.Settings.djpic5
            MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." & Chr(13) & Chr(13) & "No guardado." & Chr(13) & Chr(13) & ex.Message, MsgBoxStyle.Exclamation, "Pelnelia")

        End Try

    End Sub
    ''' <summary>
    ''' Slot 6 version; a failed load leaves djpic6 as it was.
    ''' </summary>
    Public Sub PicSelSave6_Click(sender As Object, e As EventArgs) Handles PicSelSave6.Click
        Try
            Dim previousImage As System.Drawing.Image = DjPicbox6.Image
            DjPicbox6.Image = LoadImageUnlocked(PictureListBox6.SelectedItem)
            If previousImage IsNot Nothing AndAlso previousImage IsNot DjPicbox6.InitialImage AndAlso previousImage IsNot DjPicbox6.ErrorImage Then previousImage.Dispose()
            DjPicbox6.ImageLocation = PictureListBox6.SelectedItem
            My.Settings.djpic6 = DjPicbox6.ImageLocation
            My.Settings.Save()
            PicListSaved6.Text = My.Settings.djpic6
            MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." & Chr(13) & Chr(13) & "No guardado." & Chr(13) & Chr(13) & ex.Message, MsgBoxStyle.Exclamation, "Pelnelia")

        End Try

    End Sub
    ''' <summary>
    ''' Slot 7 version. Unlike list 7's selection handler, this one does not update
    ''' CurrentFotoDisplaying.
    ''' </summary>
    Public Sub PicSelSave7_Click(sender As Object, e As EventArgs) Handles PicSelSave7.Click
        Try
            Dim previousImage As System.Drawing.Image = DjPicbox7.Image
            DjPicbox7.Image = LoadImageUnlocked(PictureListBox7.SelectedItem)
            If previousImage IsNot Nothing AndAlso previousImage IsNot DjPicbox7.InitialImage AndAlso previousImage IsNot DjPicbox7.ErrorImage Then previousImage.Dispose()
            DjPicbox7.ImageLocation = PictureListBox7.SelectedItem
            My.Settings.djpic7 = DjPicbox7.ImageLocation
            My.Settings.Save()
            PicListSaved7.Text = My.Settings.djpic7
            MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." & Chr(13) & Chr(13) & "No guardado." & Chr(13) & Chr(13) & ex.Message, MsgBoxStyle.Exclamation, "Pelnelia")

        End Try

    End Sub
    ''' <summary>
    ''' Slot 8 version; a failed load leaves djpic8 as it was.
    ''' </summary>
    Public Sub PicSelSave8_Click(sender As Object, e As EventArgs) Handles PicSelSave8.Click
        Try
            Dim previousImage As System.Drawing.Image = DjPicbox8.Image
            DjPicbox8.Image = LoadImageUnlocked(PictureListBox8.SelectedItem)
            If previousImage IsNot Nothing AndAlso previousImage IsNot DjPicbox8.InitialImage AndAlso previousImage IsNot DjPicbox8.ErrorImage Then previousImage.Dispose()
            DjPicbox8.ImageLocation = PictureListBox8.SelectedItem
            My.Settings.djpic8 = DjPicbox8.ImageLocation
            My.Settings.Save()
            PicListSaved8.Text = My.Settings.djpic8
            MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." & Chr(13) & Chr(13) & "No guardado." & Chr(13) & Chr(13) & ex.Message, MsgBoxStyle.Exclamation, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Writes list 2 to the file chosen in SaveFileDialog11, one entry per line in list order.
    ''' FileOk fires only after the user confirms a name, so Cancel writes nothing.
    ''' </summary>
    Public Sub SaveFileDialog11_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog11.FileOk
        Try
            ' This StreamWriter constructor replaces any existing file of that name, and Using
            ' closes it even when a write throws.
            Using writer As New IO.StreamWriter(SaveFileDialog11.FileName)
                For b = 0 To PictureListBox2.Items.Count - 1
                    ' Each item is written through its ToString, so a list of 3 paths gives a
                    ' 3-line file and an empty list gives an empty file.
                    writer.WriteLine(PictureListBox2.Items(b))
                Next
            End Using
            MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch ex As Exception
            ' e.Cancel is never set, so the dialog closes even when writing does not succeed, and
            ' the user must press the save button again.
            MsgBox("Not saved." & Chr(13) & Chr(13) & "No guardado." & Chr(13) & Chr(13) & ex.Message, MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub
    ''' <summary>
    ''' SaveFileDialog12 writes list 3 the same way.
    ''' </summary>
    Public Sub SaveFileDialog12_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog12.FileOk
        Try
            Using writer As New IO.StreamWriter(SaveFileDialog12.FileName)
                For b = 0 To PictureListBox3.Items.Count - 1
                    writer.WriteLine(PictureListBox3.Items(b))
                Next
            End Using
            MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." & Chr(13) & Chr(13) & "No guardado." & Chr(13) & Chr(13) & ex.Message, MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub
    ''' <summary>
    ''' SaveFileDialog13 writes list 4.
    ''' </summary>
    Public Sub SaveFileDialog13_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog13.FileOk
        Try
            Using writer As New IO.StreamWriter(SaveFileDialog13.FileName)
                For b = 0 To PictureListBox4.Items.Count - 1
                    writer.WriteLine(PictureListBox4.Items(b))
                Next
            End Using
            MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." & Chr(13) & Chr(13) & "No guardado." & Chr(13) & Chr(13) & ex.Message, MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub
    ''' <summary>
    ''' SaveFileDialog14 writes list 5.
    ''' </summary>
    Public Sub SaveFileDialog14_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog14.FileOk
        Try
            Using writer As New IO.StreamWriter(SaveFileDialog14.FileName)
                For b = 0 To PictureListBox5.Items.Count - 1
                    writer.WriteLine(PictureListBox5.Items(b))
                Next
            End Using
            MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." & Chr(13) & Chr(13) & "No guardado." & Chr(13) & Chr(13) & ex.Message, MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub
    ''' <summary>
    ''' SaveFileDialog15 writes list 6.
    ''' </summary>
    Public Sub SaveFileDialog15_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog15.FileOk
        Try
            Using writer As New IO.StreamWriter(SaveFileDialog15.FileName)
                For b = 0 To PictureListBox6.Items.Count - 1
                    writer.WriteLine(PictureListBox6.Items(b))
                Next
            End Using
            MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." & Chr(13) & Chr(13) & "No guardado." & Chr(13) & Chr(13) & ex.Message, MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub
    ''' <summary>
    ''' SaveFileDialog16 writes list 7.
    ''' </summary>
    Public Sub SaveFileDialog16_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog16.FileOk
        Try
            Using writer As New IO.StreamWriter(SaveFileDialog16.FileName)
                For b = 0 To PictureListBox7.Items.Count - 1
                    writer.WriteLine(PictureListBox7.Items(b))
                Next
            End Using
            MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." & Chr(13) & Chr(13) & "No guardado." & Chr(13) & Chr(13) & ex.Message, MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub
    ''' <summary>
    ''' SaveFileDialog17 writes list 8.
    ''' </summary>
    Public Sub SaveFileDialog17_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog17.FileOk
        Try
            Using writer As New IO.StreamWriter(SaveFileDialog17.FileName)
                For b = 0 To PictureListBox8.Items.Count - 1
                    writer.WriteLine(PictureListBox8.Items(b))
                Next
            End Using
            MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." & Chr(13) & Chr(13) & "No guardado." & Chr(13) & Chr(13) & ex.Message, MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub
    ''' <summary>
    ''' Only opens the dialog and ignores its result; the writing happens in
    ''' SaveFileDialog11_FileOk.
    ''' </summary>
    Public Sub savePiclist2_Click(sender As Object, e As EventArgs) Handles savePiclist2.Click
        Try
            SaveFileDialog11.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Opens SaveFileDialog12, which writes list 3 on OK.
    ''' </summary>
    Public Sub savePiclist3_Click(sender As Object, e As EventArgs) Handles savePiclist3.Click
        Try
            SaveFileDialog12.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Opens SaveFileDialog13, which writes list 4 on OK.
    ''' </summary>
    Public Sub savePiclist4_Click(sender As Object, e As EventArgs) Handles savePiclist4.Click
        Try
            SaveFileDialog13.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Opens SaveFileDialog14, which writes list 5 on OK.
    ''' </summary>
    Public Sub savePiclist5_Click(sender As Object, e As EventArgs) Handles savePiclist5.Click
        Try
            SaveFileDialog14.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Opens SaveFileDialog15, which writes list 6 on OK.
    ''' </summary>
    Public Sub savePiclist6_Click(sender As Object, e As EventArgs) Handles savePiclist6.Click
        Try
            SaveFileDialog15.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Opens SaveFileDialog16, which writes list 7 on OK.
    ''' </summary>
    Public Sub savePiclist7_Click(sender As Object, e As EventArgs) Handles savePiclist7.Click
        Try
            SaveFileDialog16.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Opens SaveFileDialog17, which writes list 8 on OK.
    ''' </summary>
    Public Sub savePiclist8_Click(sender As Object, e As EventArgs) Handles savePiclist8.Click
        Try
            SaveFileDialog17.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Advances list 1 once per tick while PicChngeSel1 is checked. Running off the end, bad input
    ''' and an empty list all land in the Catch, which decides between looping and stopping.
    ''' </summary>
    Public Sub Timer188_Tick(sender As Object, e As EventArgs) Handles Timer188.Tick
        Try

            'PLAYLIST RUNNER 1
            If PicChngeSel1.CheckState = CheckState.Checked Then
                'RANDOM
                If RandomPicMvmnts1.CheckState = CheckState.Checked Then
                    ' The delay comes from PicListTime1 in seconds and takes effect from the next
                    ' tick; for example, "3" gives 3000 ms. CInt rounds, so "2.5" gives 2000 ms,
                    ' and text that is not numeric leaves the interval unchanged.
                    If IsNumeric(PicListTime1.Text) Then Timer188.Interval = CInt(PicListTime1.Text) * 1000
                    ' Initialize the random-number generator.
                    Dim r As New Random(Guid.NewGuid().GetHashCode())
                    Dim value As Integer
                    ' Seeding from a new Guid gives each tick's fresh generator its own seed. Next
                    ' excludes its upper bound, which is taken from the count label: "4" yields 0
                    ' to 3, while "0" yields 0, which throws on an empty list and goes to the
                    ' Catch.
                    value = r.Next(0, PiclistboxLbQty1.Text)
                    PictureListBox1.SelectedIndex = value
                    ' TimesMoved1 holds text, and += 1 adds numerically through VB's conversion,
                    ' so "7" becomes "8".
                    TimesMoved1.Text += 1
                Else
                    ' PLAYING IN ORDER
                    If IsNumeric(PicListTime1.Text) Then Timer188.Interval = CInt(PicListTime1.Text) * 1000
                    ' From no selection (-1) this selects the first entry. From the last entry the
                    ' index runs past the end, the assignment throws, and the Catch handles the
                    ' wrap.
                    PictureListBox1.SelectedIndex = PictureListBox1.SelectedIndex + 1
                    ' This line is skipped on a wrap, so going back to the first entry is not
                    ' counted.
                    TimesMoved1.Text += 1
                End If
            End If

        Catch
            ' IF BEGINS OVER (LOOP)
            Try

                ' This catch also runs when the tick fails for other reasons, such as a
                ' time of 0. With a count of 0 neither branch runs and the timer keeps
                ' ticking.
                If PiclistboxLbQty1.Text > 0 Then

                    ' With PicListRepeat1 checked the list starts over at its first entry.
                    ' Otherwise the runner stops until PicChngeSel1's handler starts Timer188
                    ' again.
                    If PicListRepeat1.CheckState = CheckState.Checked Then

                        PictureListBox1.SelectedIndex = "0"
                        ' Refreshing the count here keeps the random range in step with the list
                        ' if entries were added since the label was last set.
                        PiclistboxLbQty1.Text = PictureListBox1.Items.Count
                        ' Keeps the timer running, so the next tick moves on from the first entry.
                        Timer188.Start()

                    Else
                        Timer188.Stop()

                    End If
                End If


            Catch

            End Try

        End Try

    End Sub
    ''' <summary>
    ''' Checking only enables the eight change selectors; nothing is checked or started until a
    ''' selector is ticked.
    ''' </summary>
    Public Sub ActivarSelectores1_CheckedChanged(sender As Object, e As EventArgs) Handles ActivarSelectores1.CheckedChanged
        Try
            If ActivarSelectores1.CheckState = CheckState.Checked Then
                PicChngeSel1.Enabled = True
                PicChngeSel2.Enabled = True
                PicChngeSel3.Enabled = True
                PicChngeSel4.Enabled = True
                PicChngeSel5.Enabled = True
                PicChngeSel6.Enabled = True
                PicChngeSel7.Enabled = True
                PicChngeSel8.Enabled = True
            Else
                ' Selectors are unchecked before they are disabled, and each uncheck raises its
                ' CheckedChanged handler. For slot 1 that handler can start Timer237, Timer253 or
                ' Timer269 while their effect boxes are still checked, and the stops below undo
                ' that.
                PicChngeSel1.CheckState = CheckState.Unchecked
                PicChngeSel2.CheckState = CheckState.Unchecked
                PicChngeSel3.CheckState = CheckState.Unchecked
                PicChngeSel4.CheckState = CheckState.Unchecked
                PicChngeSel5.CheckState = CheckState.Unchecked
                PicChngeSel6.CheckState = CheckState.Unchecked
                PicChngeSel7.CheckState = CheckState.Unchecked
                PicChngeSel8.CheckState = CheckState.Unchecked
                PicChngeSel1.Enabled = False
                PicChngeSel2.Enabled = False
                PicChngeSel3.Enabled = False
                PicChngeSel4.Enabled = False
                PicChngeSel5.Enabled = False
                PicChngeSel6.Enabled = False
                PicChngeSel7.Enabled = False
                PicChngeSel8.Enabled = False
                ' All 32 timers, in four blocks of eight (188 to 195, 237 to 244, 253 to 260, 269
                ' to 276), are stopped after the selectors' handlers have run.
                Timer188.Stop()
                Timer189.Stop()
                Timer190.Stop()
                Timer191.Stop()
                Timer192.Stop()
                Timer193.Stop()
                Timer194.Stop()
                Timer195.Stop()
                Timer237.Stop()
                Timer238.Stop()
                Timer239.Stop()
                Timer240.Stop()
                Timer241.Stop()
                Timer242.Stop()
                Timer243.Stop()
                Timer244.Stop()
                Timer253.Stop()
                Timer254.Stop()
                Timer255.Stop()
                Timer256.Stop()
                Timer257.Stop()
                Timer258.Stop()
                Timer259.Stop()
                Timer260.Stop()
                Timer269.Stop()
                Timer270.Stop()
                Timer271.Stop()
                Timer272.Stop()
                Timer273.Stop()
                Timer274.Stop()
                Timer275.Stop()
                Timer276.Stop()
                ' Of the effect checkboxes, only slot 1's four are cleared here, and only after
                ' every timer has been stopped.
                FotoScrollingChk1.CheckState = CheckState.Unchecked
                PictureGroSizingChk1.CheckState = CheckState.Unchecked
                PicShrinkSizeChk1.CheckState = CheckState.Unchecked
                PicShrGroSizeMixChk1.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Makes the four slot-1 timers follow their checkboxes. Timer188 follows PicChngeSel1, while
    ''' Timer237, Timer253 and Timer269 follow the scrolling, shrinking and growing boxes whatever
    ''' PicChngeSel1's state; PicShrGroSizeMixChk1 plays no part here.
    ''' </summary>
    Public Sub PicChngeSel1_CheckedChanged(sender As Object, e As EventArgs) Handles PicChngeSel1.CheckedChanged
        Try
            ' An empty time is set to "5" before the timers are set, and both branches then do the
            ' same timer work. The first tick still uses Timer188's current Interval, because
            ' Timer188_Tick reads PicListTime1 only when it runs.
            If PicListTime1.Text = "" Then
                PicListTime1.Text = "5"
                If PicChngeSel1.CheckState = CheckState.Checked Then
                    Timer188.Start()
                Else
                    Timer188.Stop()
                End If

                'SCROLLING FOTO
                If FotoScrollingChk1.CheckState = CheckState.Checked Then
                    Timer237.Start()
                Else
                    Timer237.Stop()
                End If

                'SHRINKING FOTO
                If PicShrinkSizeChk1.CheckState = CheckState.Checked Then
                    Timer253.Start()
                Else
                    Timer253.Stop()
                End If


                'GROWING FOTO
                If PictureGroSizingChk1.CheckState = CheckState.Checked Then
                    Timer269.Start()
                Else
                    Timer269.Stop()
                End If


            Else
                ' Same timer choices as the empty-time branch, leaving PicListTime1 as the user
                ' entered it.
                If PicChngeSel1.CheckState = CheckState.Checked Then
                    Timer188.Start()
                Else
                    Timer188.Stop()
                End If

                'SCROLLING FOTO
                If FotoScrollingChk1.CheckState = CheckState.Checked Then
                    Timer237.Start()
                Else
                    Timer237.Stop()
                End If

                'SHRINKING FOTO
                If PicShrinkSizeChk1.CheckState = CheckState.Checked Then
                    Timer253.Start()
                Else
                    Timer253.Stop()
                End If


                'GROWING FOTO
                If PictureGroSizingChk1.CheckState = CheckState.Checked Then
                    Timer269.Start()
                Else
                    Timer269.Stop()
                End If
            End If
        Catch

        End Try

    End Sub
End Class

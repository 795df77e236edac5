' Manages eight picture path lists, PictureListBox9 to PictureListBox16. Each list is paired, in
' the same order, with a count label, a saved-path label, a stored setting and one of DjPicbox1 to
' DjPicbox8. Add buttons append paths picked in the shared OpenFileDialog1, remove buttons drop
' the highlighted entry, and font buttons restyle one list through the shared FontDialog1. A
' save-selection button loads the highlighted path into its picture box, stores the path in
' My.Settings and persists it, so a list reaches its picture box only through that step. Save-list
' buttons open SaveFileDialog20 to SaveFileDialog27, and the FileOk handler here writes list 9 to
' the chosen file, one path per line. Most handlers swallow errors silently, while the save steps
' report them in a message box.
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

#Region "Picture Columns"

#Region "DJ Pic Column 9"

    ''' <summary>
    ''' Appends every file picked in the shared OpenFileDialog1 to list 9 and shows the new total.
    ''' Paths already in the list are added again, not merged. Example: an empty list and three
    ''' picked files give three items, index 0 selected and a count label of 3.
    ''' </summary>
    Public Sub PicSeladd9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSeladd9.Click

        Try

            ' Title, filter and multi-select are set again on each click, because the other add
            ' buttons share this dialog and a cancel Reset clears these settings.
            OpenFileDialog1.Title = "Pelnelia"
            OpenFileDialog1.Filter = "All Files |*.*"
            OpenFileDialog1.Multiselect = True

            Dim dr As DialogResult = OpenFileDialog1.ShowDialog()

            ' Only Cancel counts as no choice, and any other result reads FileNames. Reset returns
            ' the shared dialog to its defaults before the handler leaves.
            If dr = System.Windows.Forms.DialogResult.Cancel Then

                OpenFileDialog1.Reset()

                Exit Sub

            Else


                Dim strName As String

                For Each strName In OpenFileDialog1.FileNames

                    PictureListBox9.Items.Add(strName)

                Next strName


                ' VB converts the string literals to numbers for this comparison, so it tests for
                ' no selection. The first entry is then selected, which gives the save-selection
                ' and remove buttons an item to act on. An existing selection is kept.
                If PictureListBox9.SelectedIndex = "-1" Then
                    PictureListBox9.SelectedIndex = "0"
                End If

                ' The Integer count is converted to text, so the label matches the list after the
                ' adds.
                PiclistboxLbQty9.Text = PictureListBox9.Items.Count()


            End If


        Catch : End Try


    End Sub

    ''' <summary>
    ''' Follows the same flow as the list 9 add button, aimed at list 10 and PiclistboxLbQty10. An
    ''' exception anywhere is swallowed, and the label may then keep its old count.
    ''' </summary>
    Public Sub PicSeladd10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSeladd10.Click

        Try

            OpenFileDialog1.Title = "Pelnelia"
            OpenFileDialog1.Filter = "All Files |*.*"
            OpenFileDialog1.Multiselect = True

            Dim dr As DialogResult = OpenFileDialog1.ShowDialog()

            If dr = System.Windows.Forms.DialogResult.Cancel Then

                OpenFileDialog1.Reset()

                Exit Sub

            Else

                Dim strName As String

                For Each strName In OpenFileDialog1.FileNames

                    PictureListBox10.Items.Add(strName)

                Next strName


                If PictureListBox10.SelectedIndex = "-1" Then
                    PictureListBox10.SelectedIndex = "0"
                End If

                PiclistboxLbQty10.Text = PictureListBox10.Items.Count()

            End If


        Catch : End Try


    End Sub

    ''' <summary>
    ''' Adds the picked paths to list 11 in the order FileNames returns them, then updates
    ''' PiclistboxLbQty11.
    ''' </summary>
    Public Sub PicSeladd11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSeladd11.Click

        Try

            OpenFileDialog1.Title = "Pelnelia"
            OpenFileDialog1.Filter = "All Files |*.*"
            OpenFileDialog1.Multiselect = True

            Dim dr As DialogResult = OpenFileDialog1.ShowDialog()

            If dr = System.Windows.Forms.DialogResult.Cancel Then

                OpenFileDialog1.Reset()

                Exit Sub

            Else

                Dim strName As String

                For Each strName In OpenFileDialog1.FileNames

                    PictureListBox11.Items.Add(strName)

                Next strName


                If PictureListBox11.SelectedIndex = "-1" Then
                    PictureListBox11.SelectedIndex = "0"
                End If

                PiclistboxLbQty11.Text = PictureListBox11.Items.Count()

            End If


        Catch : End Try


    End Sub

    ''' <summary>
    ''' Handles list 12 the same way. Only a Cancel result leaves the list untouched.
    ''' </summary>
    Public Sub PicSeladd12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSeladd12.Click

        Try

            OpenFileDialog1.Title = "Pelnelia"
            OpenFileDialog1.Filter = "All Files |*.*"
            OpenFileDialog1.Multiselect = True

            Dim dr As DialogResult = OpenFileDialog1.ShowDialog()

            If dr = System.Windows.Forms.DialogResult.Cancel Then

                OpenFileDialog1.Reset()

                Exit Sub

            Else

                Dim strName As String

                For Each strName In OpenFileDialog1.FileNames

                    PictureListBox12.Items.Add(strName)

                Next strName


                If PictureListBox12.SelectedIndex = "-1" Then
                    PictureListBox12.SelectedIndex = "0"
                End If

                PiclistboxLbQty12.Text = PictureListBox12.Items.Count()

            End If


        Catch : End Try


    End Sub

    ''' <summary>
    ''' Handles list 13 the same way. Picking the same file on two clicks lists it twice, and the
    ''' count includes both entries.
    ''' </summary>
    Public Sub PicSeladd13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSeladd13.Click

        Try

            OpenFileDialog1.Title = "Pelnelia"
            OpenFileDialog1.Filter = "All Files |*.*"
            OpenFileDialog1.Multiselect = True

            Dim dr As DialogResult = OpenFileDialog1.ShowDialog()

            If dr = System.Windows.Forms.DialogResult.Cancel Then

                OpenFileDialog1.Reset()

                Exit Sub

            Else

                Dim strName As String

                For Each strName In OpenFileDialog1.FileNames

                    PictureListBox13.Items.Add(strName)

                Next strName


                If PictureListBox13.SelectedIndex = "-1" Then
                    PictureListBox13.SelectedIndex = "0"
                End If

                PiclistboxLbQty13.Text = PictureListBox13.Items.Count()

            End If


        Catch : End Try

    End Sub

    ''' <summary>
    ''' Handles list 14 the same way. The selection moves to index 0 only when the list had none, so
    ''' adding never changes an existing highlight.
    ''' </summary>
    Public Sub PicSeladd14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSeladd14.Click


        Try

            OpenFileDialog1.Title = "Pelnelia"
            OpenFileDialog1.Filter = "All Files |*.*"
            OpenFileDialog1.Multiselect = True

            Dim dr As DialogResult = OpenFileDialog1.ShowDialog()

            If dr = System.Windows.Forms.DialogResult.Cancel Then

                OpenFileDialog1.Reset()

                Exit Sub

            Else

                Dim strName As String

                For Each strName In OpenFileDialog1.FileNames

                    PictureListBox14.Items.Add(strName)

                Next strName


                If PictureListBox14.SelectedIndex = "-1" Then
                    PictureListBox14.SelectedIndex = "0"
                End If

                PiclistboxLbQty14.Text = PictureListBox14.Items.Count()

            End If


        Catch : End Try

    End Sub

    ''' <summary>
    ''' Handles list 15 the same way. Errors from the dialog or the list are swallowed with no
    ''' message.
    ''' </summary>
    Public Sub PicSeladd15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSeladd15.Click

        Try

            OpenFileDialog1.Title = "Pelnelia"
            OpenFileDialog1.Filter = "All Files |*.*"
            OpenFileDialog1.Multiselect = True

            Dim dr As DialogResult = OpenFileDialog1.ShowDialog()

            If dr = System.Windows.Forms.DialogResult.Cancel Then

                OpenFileDialog1.Reset()

                Exit Sub

            Else

                Dim strName As String

                For Each strName In OpenFileDialog1.FileNames

                    PictureListBox15.Items.Add(strName)

                Next strName


                If PictureListBox15.SelectedIndex = "-1" Then
                    PictureListBox15.SelectedIndex = "0"
                End If

                PiclistboxLbQty15.Text = PictureListBox15.Items.Count()

            End If


        Catch : End Try

    End Sub

    ''' <summary>
    ''' Handles list 16 the same way and writes its total to PiclistboxLbQty16.
    ''' </summary>
    Public Sub PicSeladd16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSeladd16.Click

        Try

            OpenFileDialog1.Title = "Pelnelia"
            OpenFileDialog1.Filter = "All Files |*.*"
            OpenFileDialog1.Multiselect = True

            Dim dr As DialogResult = OpenFileDialog1.ShowDialog()

            If dr = System.Windows.Forms.DialogResult.Cancel Then

                OpenFileDialog1.Reset()

                Exit Sub

            Else

                Dim strName As String

                For Each strName In OpenFileDialog1.FileNames

                    PictureListBox16.Items.Add(strName)

                Next strName


                If PictureListBox16.SelectedIndex = "-1" Then
                    PictureListBox16.SelectedIndex = "0"
                End If

                PiclistboxLbQty16.Text = PictureListBox16.Items.Count()

            End If


        Catch : End Try


    End Sub

#End Region

#Region "Subtracts From Pic Column 9"

    ''' <summary>
    ''' Removes the highlighted entry from list 9 and recounts, even when the same path is listed
    ''' twice.
    ''' </summary>
    Public Sub PicSelSubtr9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSelSubtr9.Click
        Try

            ' The index test skips RemoveAt when nothing is highlighted, because RemoveAt(-1)
            ' would throw. The count is refreshed either way.
            If PictureListBox9.SelectedIndex >= 0 Then PictureListBox9.Items.RemoveAt(PictureListBox9.SelectedIndex)
            PiclistboxLbQty9.Text = PictureListBox9.Items.Count()

        Catch ex As Exception : End Try
    End Sub

    ''' <summary>
    ''' Removes only the highlighted entry of list 10. Example: four items with index 2 highlighted
    ''' leave three items and a label of 3. With no selection, the label is rewritten with the
    ''' unchanged count.
    ''' </summary>
    Public Sub PicSelSubtr10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSelSubtr10.Click
        Try

            If PictureListBox10.SelectedIndex >= 0 Then PictureListBox10.Items.RemoveAt(PictureListBox10.SelectedIndex)
            PiclistboxLbQty10.Text = PictureListBox10.Items.Count()

        Catch ex As Exception : End Try
    End Sub

    ''' <summary>
    ''' Works like the list 10 remove button, for list 11 and PiclistboxLbQty11.
    ''' </summary>
    Public Sub PicSelSubtr11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSelSubtr11.Click
        Try

            If PictureListBox11.SelectedIndex >= 0 Then PictureListBox11.Items.RemoveAt(PictureListBox11.SelectedIndex)
            PiclistboxLbQty11.Text = PictureListBox11.Items.Count()

        Catch ex As Exception : End Try
    End Sub

    ''' <summary>
    ''' Works the same for list 12. An empty list has SelectedIndex -1, so only the recount runs.
    ''' </summary>
    Public Sub PicSelSubtr12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSelSubtr12.Click
        Try

            If PictureListBox12.SelectedIndex >= 0 Then PictureListBox12.Items.RemoveAt(PictureListBox12.SelectedIndex)
            PiclistboxLbQty12.Text = PictureListBox12.Items.Count()

        Catch ex As Exception : End Try
    End Sub

    ''' <summary>
    ''' Works the same for list 13 and its count label.
    ''' </summary>
    Public Sub PicSelSubtr13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSelSubtr13.Click
        Try

            If PictureListBox13.SelectedIndex >= 0 Then PictureListBox13.Items.RemoveAt(PictureListBox13.SelectedIndex)
            PiclistboxLbQty13.Text = PictureListBox13.Items.Count()

        Catch ex As Exception : End Try
    End Sub

    ''' <summary>
    ''' Works the same for list 14 and its count label.
    ''' </summary>
    Public Sub PicSelSubtr14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSelSubtr14.Click
        Try

            If PictureListBox14.SelectedIndex >= 0 Then PictureListBox14.Items.RemoveAt(PictureListBox14.SelectedIndex)
            PiclistboxLbQty14.Text = PictureListBox14.Items.Count()

        Catch ex As Exception : End Try
    End Sub

    ''' <summary>
    ''' Works the same for list 15 and its count label.
    ''' </summary>
    Public Sub PicSelSubtr15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSelSubtr15.Click
        Try

            If PictureListBox15.SelectedIndex >= 0 Then PictureListBox15.Items.RemoveAt(PictureListBox15.SelectedIndex)
            PiclistboxLbQty15.Text = PictureListBox15.Items.Count()

        Catch ex As Exception : End Try
    End Sub

    ''' <summary>
    ''' Works the same for list 16. Any exception is caught and ignored.
    ''' </summary>
    Public Sub PicSelSubtr16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSelSubtr16.Click
        Try

            If PictureListBox16.SelectedIndex >= 0 Then PictureListBox16.Items.RemoveAt(PictureListBox16.SelectedIndex)
            PiclistboxLbQty16.Text = PictureListBox16.Items.Count()

        Catch ex As Exception : End Try
    End Sub

#End Region

#Region "Font The Pic Column 9"

    ''' <summary>
    ''' Shows the shared FontDialog1 and applies the chosen font to list 9 only. The other font
    ''' buttons use the same dialog, so it opens on the last font chosen through any of them.
    ''' </summary>
    Public Sub PicListFont9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicListFont9.Click


        Try

            Dim dr As DialogResult = FontDialog1.ShowDialog()

            If dr = System.Windows.Forms.DialogResult.Cancel Then

                ' Reset on cancel returns the shared dialog to its default font, so the next font
                ' button opens on that default instead of the last choice.
                FontDialog1.Reset()

                Exit Sub

            Else
                PictureListBox9.Font = FontDialog1.Font

            End If

        Catch : End Try


    End Sub

    ''' <summary>
    ''' Works the same for list 10: on any result other than Cancel, the dialog's current Font is
    ''' assigned to the list.
    ''' </summary>
    Public Sub PicListFont10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicListFont10.Click


        Try

            Dim dr As DialogResult = FontDialog1.ShowDialog()

            If dr = System.Windows.Forms.DialogResult.Cancel Then

                FontDialog1.Reset()

                Exit Sub

            Else
                PictureListBox10.Font = FontDialog1.Font

            End If

        Catch : End Try


    End Sub

    ''' <summary>
    ''' Works the same for list 11.
    ''' </summary>
    Public Sub PicListFont11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicListFont11.Click


        Try

            Dim dr As DialogResult = FontDialog1.ShowDialog()

            If dr = System.Windows.Forms.DialogResult.Cancel Then

                FontDialog1.Reset()

                Exit Sub

            Else
                PictureListBox11.Font = FontDialog1.Font

            End If

        Catch : End Try


    End Sub

    ''' <summary>
    ''' Works the same for list 12.
    ''' </summary>
    Public Sub PicListFont12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicListFont12.Click


        Try

            Dim dr As DialogResult = FontDialog1.ShowDialog()

            If dr = System.Windows.Forms.DialogResult.Cancel Then

                FontDialog1.Reset()

                Exit Sub

            Else
                PictureListBox12.Font = FontDialog1.Font

            End If

        Catch : End Try


    End Sub

    ''' <summary>
    ''' Works the same for list 13.
    ''' </summary>
    Public Sub PicListFont13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicListFont13.Click


        Try

            Dim dr As DialogResult = FontDialog1.ShowDialog()

            If dr = System.Windows.Forms.DialogResult.Cancel Then

                FontDialog1.Reset()

                Exit Sub

            Else
                PictureListBox13.Font = FontDialog1.Font

            End If

        Catch : End Try


    End Sub

    ''' <summary>
    ''' Works the same for list 14.
    ''' </summary>
    Public Sub PicListFont14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicListFont14.Click


        Try

            Dim dr As DialogResult = FontDialog1.ShowDialog()

            If dr = System.Windows.Forms.DialogResult.Cancel Then

                FontDialog1.Reset()

                Exit Sub

            Else
                PictureListBox14.Font = FontDialog1.Font

            End If

        Catch : End Try


    End Sub

    ''' <summary>
    ''' Works the same for list 15.
    ''' </summary>
    Public Sub PicListFont15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicListFont15.Click


        Try

            Dim dr As DialogResult = FontDialog1.ShowDialog()

            If dr = System.Windows.Forms.DialogResult.Cancel Then

                FontDialog1.Reset()

                Exit Sub

            Else
                PictureListBox15.Font = FontDialog1.Font

            End If

        Catch : End Try


    End Sub

    ''' <summary>
    ''' Works the same for list 16. Errors are swallowed, and the list keeps its font.
    ''' </summary>
    Public Sub PicListFont16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicListFont16.Click


        Try

            Dim dr As DialogResult = FontDialog1.ShowDialog()

            If dr = System.Windows.Forms.DialogResult.Cancel Then

                FontDialog1.Reset()

                Exit Sub

            Else
                PictureListBox16.Font = FontDialog1.Font

            End If

        Catch : End Try


    End Sub

#End Region

#Region "Pic Column 1 Save"

    ''' <summary>
    ''' Shows the highlighted path of list 9 in DjPicbox1, stores it as setting djpic9, persists the
    ''' settings and echoes the stored path in PicListSaved9.
    ''' </summary>
    Public Sub PicSelSave9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSelSave9.Click
        Try

            ' The image is loaded first, so with no selection, or a file that is not an image, the
            ' exception skips every later step, the stored setting keeps its old value and the
            ' Catch says it was not saved. Image.FromFile keeps the file open for as long as the
            ' image exists.
            Dim oldPic9 As Image = DjPicbox1.Image
            Dim newPic9 As Image = Image.FromFile(PictureListBox9.SelectedItem)
            DjPicbox1.Image = newPic9
            DjPicbox1.ImageLocation = PictureListBox9.SelectedItem
            ' Load replaces the image now, so the one read above and the previous one can be
            ' released.
            DjPicbox1.Load()
            newPic9.Dispose()
            ' The old image is disposed only when it is not the box's own ErrorImage or
            ' InitialImage, since those objects belong to the control itself.
            If oldPic9 IsNot Nothing AndAlso oldPic9 IsNot DjPicbox1.ErrorImage AndAlso oldPic9 IsNot DjPicbox1.InitialImage Then oldPic9.Dispose()
            ' The setting takes ImageLocation, which after the assignment above holds the same
            ' path as the selected list item.
            My.Settings.djpic9 = DjPicbox1.ImageLocation
            My.Settings.Save()

            ' Reading the value back from My.Settings shows the path that was persisted.
            PicListSaved9.Text = My.Settings.djpic9

            MsgBox("Saved." & vbCr & vbCr & _
                    "Guardado.", MsgBoxStyle.Information, "Pelnelia")


        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.Exclamation, "Pelnelia")
        End Try

    End Sub

    ''' <summary>
    ''' Follows the same steps as the list 9 save, mapping list 10 to DjPicbox2, setting djpic10 and
    ''' label PicListSaved10. The picture box number is the list number minus eight, so 10 - 8 = 2.
    ''' </summary>
    Public Sub PicSelSave10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSelSave10.Click
        Try

            ' The current image is kept so it can be disposed once Load has replaced it.
            Dim oldPic10 As Image = DjPicbox2.Image
            Dim newPic10 As Image = Image.FromFile(PictureListBox10.SelectedItem)
            DjPicbox2.Image = newPic10
            DjPicbox2.ImageLocation = PictureListBox10.SelectedItem
            ' Load with no argument reads from the ImageLocation set on the line above, so that
            ' assignment has to come first.
            DjPicbox2.Load()
            ' After Load the box shows its own newly read image, so the one from FromFile is no
            ' longer displayed. Disposing it releases its hold on the file.
            newPic10.Dispose()
            If oldPic10 IsNot Nothing AndAlso oldPic10 IsNot DjPicbox2.ErrorImage AndAlso oldPic10 IsNot DjPicbox2.InitialImage Then oldPic10.Dispose()
            My.Settings.djpic10 = DjPicbox2.ImageLocation
            My.Settings.Save()

            PicListSaved10.Text = My.Settings.djpic10

            MsgBox("Saved." & vbCr & vbCr & _
                    "Guardado.", MsgBoxStyle.Information, "Pelnelia")


        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.Exclamation, "Pelnelia")
        End Try

    End Sub

    ''' <summary>
    ''' Maps list 11 to DjPicbox3, setting djpic11 and label PicListSaved11, with the same step
    ''' order as the list 9 save.
    ''' </summary>
    Public Sub PicSelSave11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSelSave11.Click
        Try

            Dim oldPic11 As Image = DjPicbox3.Image
            Dim newPic11 As Image = Image.FromFile(PictureListBox11.SelectedItem)
            DjPicbox3.Image = newPic11
            DjPicbox3.ImageLocation = PictureListBox11.SelectedItem
            DjPicbox3.Load()
            newPic11.Dispose()
            If oldPic11 IsNot Nothing AndAlso oldPic11 IsNot DjPicbox3.ErrorImage AndAlso oldPic11 IsNot DjPicbox3.InitialImage Then oldPic11.Dispose()
            My.Settings.djpic11 = DjPicbox3.ImageLocation
            ' Save writes every user setting, not only djpic11, to the settings store.
            My.Settings.Save()

            PicListSaved11.Text = My.Settings.djpic11

            ' The confirmation appears only after Save returns. A failure at any earlier step goes
            ' to the Catch, whose message includes the exception text.
            MsgBox("Saved." & vbCr & vbCr & _
                    "Guardado.", MsgBoxStyle.Information, "Pelnelia")


        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.Exclamation, "Pelnelia")
        End Try

    End Sub

    ''' <summary>
    ''' Maps list 12 to DjPicbox4, setting djpic12 and label PicListSaved12.
    ''' </summary>
    Public Sub PicSelSave12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSelSave12.Click
        Try

            Dim oldPic12 As Image = DjPicbox4.Image
            Dim newPic12 As Image = Image.FromFile(PictureListBox12.SelectedItem)
            DjPicbox4.Image = newPic12
            DjPicbox4.ImageLocation = PictureListBox12.SelectedItem
            DjPicbox4.Load()
            newPic12.Dispose()
            ' When the box still shows its ErrorImage or InitialImage, disposal is skipped,
            ' because the control keeps using those images.
            If oldPic12 IsNot Nothing AndAlso oldPic12 IsNot DjPicbox4.ErrorImage AndAlso oldPic12 IsNot DjPicbox4.InitialImage Then oldPic12.Dispose()
            My.Settings.djpic12 = DjPicbox4.ImageLocation
            My.Settings.Save()

            PicListSaved12.Text = My.Settings.djpic12

            MsgBox("Saved." & vbCr & vbCr & _
                    "Guardado.", MsgBoxStyle.Information, "Pelnelia")


        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.Exclamation, "Pelnelia")
        End Try

    End Sub

    ''' <summary>
    ''' Maps list 13 to DjPicbox5, setting djpic13 and label PicListSaved13.
    ''' </summary>
    Public Sub PicSelSave13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSelSave13.Click
        Try

            Dim oldPic13 As Image = DjPicbox5.Image
            Dim newPic13 As Image = Image.FromFile(PictureListBox13.SelectedItem)
            DjPicbox5.Image = newPic13
            DjPicbox5.ImageLocation = PictureListBox13.SelectedItem
            DjPicbox5.Load()
            newPic13.Dispose()
            If oldPic13 IsNot Nothing AndAlso oldPic13 IsNot DjPicbox5.ErrorImage AndAlso oldPic13 IsNot DjPicbox5.InitialImage Then oldPic13.Dispose()
            My.Settings.djpic13 = DjPicbox5.ImageLocation
            My.Settings.Save()

            PicListSaved13.Text = My.Settings.djpic13

            MsgBox("Saved." & vbCr & vbCr & _
                    "Guardado.", MsgBoxStyle.Information, "Pelnelia")


        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.Exclamation, "Pelnelia")
        End Try

    End Sub

    ''' <summary>
    ''' Maps list 14 to DjPicbox6, setting djpic14 and label PicListSaved14.
    ''' </summary>
    Public Sub PicSelSave14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSelSave14.Click
        Try

            Dim oldPic14 As Image = DjPicbox6.Image
            Dim newPic14 As Image = Image.FromFile(PictureListBox14.SelectedItem)
            DjPicbox6.Image = newPic14
            DjPicbox6.ImageLocation = PictureListBox14.SelectedItem
            DjPicbox6.Load()
            newPic14.Dispose()
            If oldPic14 IsNot Nothing AndAlso oldPic14 IsNot DjPicbox6.ErrorImage AndAlso oldPic14 IsNot DjPicbox6.InitialImage Then oldPic14.Dispose()
            My.Settings.djpic14 = DjPicbox6.ImageLocation
            My.Settings.Save()

            PicListSaved14.Text = My.Settings.djpic14

            MsgBox("Saved." & vbCr & vbCr & _
                    "Guardado.", MsgBoxStyle.Information, "Pelnelia")


        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.Exclamation, "Pelnelia")
        End Try

    End Sub

    ''' <summary>
    ''' Maps list 15 to DjPicbox7, setting djpic15 and label PicListSaved15.
    ''' </summary>
    Public Sub PicSelSave15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSelSave15.Click
        Try

            Dim oldPic15 As Image = DjPicbox7.Image
            Dim newPic15 As Image = Image.FromFile(PictureListBox15.SelectedItem)
            DjPicbox7.Image = newPic15
            DjPicbox7.ImageLocation = PictureListBox15.SelectedItem
            DjPicbox7.Load()
            newPic15.Dispose()
            If oldPic15 IsNot Nothing AndAlso oldPic15 IsNot DjPicbox7.ErrorImage AndAlso oldPic15 IsNot DjPicbox7.InitialImage Then oldPic15.Dispose()
            My.Settings.djpic15 = DjPicbox7.ImageLocation
            My.Settings.Save()

            PicListSaved15.Text = My.Settings.djpic15

            MsgBox("Saved." & vbCr & vbCr & _
                    "Guardado.", MsgBoxStyle.Information, "Pelnelia")


        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.Exclamation, "Pelnelia")
        End Try

    End Sub

    ''' <summary>
    ''' Maps list 16 to DjPicbox8, setting djpic16 and label PicListSaved16.
    ''' </summary>
    Public Sub PicSelSave16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSelSave16.Click
        Try

            Dim oldPic16 As Image = DjPicbox8.Image
            Dim newPic16 As Image = Image.FromFile(PictureListBox16.SelectedItem)
            DjPicbox8.Image = newPic16
            DjPicbox8.ImageLocation = PictureListBox16.SelectedItem
            DjPicbox8.Load()
            newPic16.Dispose()
            If oldPic16 IsNot Nothing AndAlso oldPic16 IsNot DjPicbox8.ErrorImage AndAlso oldPic16 IsNot DjPicbox8.InitialImage Then oldPic16.Dispose()
            My.Settings.djpic16 = DjPicbox8.ImageLocation
            My.Settings.Save()

            PicListSaved16.Text = My.Settings.djpic16

            MsgBox("Saved." & vbCr & vbCr & _
                    "Guardado.", MsgBoxStyle.Information, "Pelnelia")


        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.Exclamation, "Pelnelia")
        End Try

    End Sub

#End Region

#Region "Save Pics Column 9"

    ''' <summary>
    ''' Only opens SaveFileDialog20 and ignores its result. The writing happens in
    ''' SaveFileDialog20_FileOk, which the dialog raises when the user confirms a name.
    ''' </summary>
    Public Sub savePiclist9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles savePiclist9.Click

        Try

            SaveFileDialog20.ShowDialog()

        Catch ex As Exception : End Try

    End Sub

    ''' <summary>
    ''' Opens SaveFileDialog21. Nothing in this handler writes a file, and any exception from the
    ''' dialog is swallowed.
    ''' </summary>
    Public Sub savePiclist10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles savePiclist10.Click

        Try

            SaveFileDialog21.ShowDialog()

        Catch ex As Exception : End Try

    End Sub

    ''' <summary>
    ''' Opens SaveFileDialog22. Each save-list button's dialog number is its list number plus 11, so
    ''' 11 + 11 = 22.
    ''' </summary>
    Public Sub savePiclist11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles savePiclist11.Click

        Try

            SaveFileDialog22.ShowDialog()

        Catch ex As Exception : End Try

    End Sub

    ''' <summary>
    ''' Opens SaveFileDialog23 and writes nothing itself.
    ''' </summary>
    Public Sub savePiclist12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles savePiclist12.Click

        Try

            SaveFileDialog23.ShowDialog()

        Catch ex As Exception : End Try

    End Sub

    ''' <summary>
    ''' Runs when the user confirms a name in SaveFileDialog20 and writes list 9 to that file, one
    ''' item per line in list order. An empty list gives an empty file. e.Cancel is left unset, so
    ''' the dialog closes even when writing fails.
    ''' </summary>
    Public Sub SaveFileDialog20_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog20.FileOk

        Try

            ' This StreamWriter constructor creates the file, or overwrites an existing one, and
            ' writes UTF-8 text.
            Using f1 As New IO.StreamWriter(SaveFileDialog20.FileName)
                Dim Counter9 As Integer
                For Counter9 = 0 To PictureListBox9.Items.Count - 1
                    ' WriteLine(Object) writes each item's ToString, which for the path strings
                    ' added by the add button is the path itself.
                    f1.WriteLine(PictureListBox9.Items.Item(Counter9))
                Next
                ' End Using closes the file, which flushes the buffered lines to disk, also when a
                ' write fails.
            End Using

            ' This message appears only after End Using has closed the file without error.
            MsgBox("Saved." & vbCr & vbCr & _
                    "Guardado.", MsgBoxStyle.Information, "Pelnelia")


        Catch ex As Exception
            ' A failed write shows a Critical icon plus the exception text, while the file may
            ' already be created and partly written.
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try

    End Sub

    ''' <summary>
    ''' Opens SaveFileDialog24 and writes nothing itself.
    ''' </summary>
    Public Sub savePiclist13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles savePiclist13.Click

        Try

            SaveFileDialog24.ShowDialog()

        Catch ex As Exception : End Try

    End Sub

    ''' <summary>
    ''' Opens SaveFileDialog25 and writes nothing itself.
    ''' </summary>
    Public Sub savePiclist14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles savePiclist14.Click

        Try

            SaveFileDialog25.ShowDialog()

        Catch ex As Exception : End Try

    End Sub

    ''' <summary>
    ''' Opens SaveFileDialog26 and writes nothing itself.
    ''' </summary>
    Public Sub savePiclist15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles savePiclist15.Click

        Try

            SaveFileDialog26.ShowDialog()

        Catch ex As Exception : End Try

    End Sub

    ''' <summary>
    ''' Opens SaveFileDialog27. Any exception from showing it is swallowed.
    ''' </summary>
    Public Sub savePiclist16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles savePiclist16.Click

        Try

            SaveFileDialog27.ShowDialog()

        Catch ex As Exception : End Try

    End Sub

#End Region

#End Region

End Class

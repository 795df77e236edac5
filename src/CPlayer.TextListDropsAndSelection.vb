' Collects file paths dropped onto picture and text list boxes, keeps each list's count display up
' to date, and copies the selected entry to controls on other forms when the matching option
' checkbox is ticked. A drop is accepted only because DragOver first marks file data as
' acceptable. DragDrop then appends the paths and, if nothing was selected, selects the first one.
' That raises SelectedIndexChanged, which triggers the copy-out. Three picture handlers share
' fields holding the scaled bitmap they last gave a pop-out, so the previous one can be disposed
' once replaced. Every handler has an empty Catch, so an error stops the handler partway and
' leaves whatever had already been assigned.
Option Compare Text

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' resizedImage2, resizedImage3 and resizedImage4 hold the 320 by 240 bitmaps shown in
    ''' CreatePic6, CreatePic7 and CreatePic8. Keeping each reference lets the next selection
    ''' dispose it once the picture box has moved on to the replacement.
    ''' </summary>
    Private resizedImage, resizedImage2, resizedImage3, resizedImage4 As Bitmap

#Region "ListBoxes"
#Region "List Box 2"

    ''' <summary>
    ''' Shows PictureListBox13's selected file in CreatePic5 at its own size, with no scaling, but
    ''' only while ExtendPicsToPopOuts is checked. Unchecking it leaves the last picture in place.
    ''' </summary>
    Sub PictureListBox13_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureListBox13.SelectedIndexChanged
        Try
            If ExtendPicsToPopOuts.CheckState = CheckState.Checked Then
                ' The current image is captured before anything is assigned, so it can be disposed
                ' only after the new one is in place. If the load below fails, the catch skips the
                ' dispose and the old image is left alone.
                Dim oldPic5 As Image = CreatePic5.CreatePictureBox1.Image
                CreatePic5.CreatePictureBox1.ImageLocation = PictureListBox13.SelectedItem
                ' Image.FromFile keeps the file open for as long as the image lives. Copying it
                ' into a new Bitmap and disposing the loaded image releases the file while the
                ' copy stays usable. A missing or non-image path throws here.
                Using loaded As Image = Image.FromFile(PictureListBox13.SelectedItem)
                    CreatePic5.CreatePictureBox1.Image = New Bitmap(loaded)
                End Using
                ' Its error picture is kept for later failed loads, so it is not disposed.
                If oldPic5 IsNot Nothing AndAlso oldPic5 IsNot CreatePic5.CreatePictureBox1.ErrorImage Then oldPic5.Dispose()
            End If
        Catch
        End Try
    End Sub
#End Region

#Region "List Box 3"

    ''' <summary>
    ''' Appends every path dropped on PictureListBox14 to its list. The selection handler later
    ''' reads these items back as file paths and uses them to fill CreatePic6.
    ''' </summary>
    Sub PictureListBox14_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureListBox14.DragDrop
        Try
            Dim File As String
            Dim files() As String
            'Use the DragEventArgs object e.g.
            files = e.Data.GetData(DataFormats.FileDrop, True)
            ' files is Nothing if the drop holds no file list, and For Each over Nothing throws;
            ' the empty Catch absorbs this, so nothing is added. Paths already in the list are
            ' added again, because there is no duplicate check.
            For Each File In files
                PictureListBox14.Items.Add(File)  'Loop through and add files to ListBox.
            Next


            ' SelectedIndex is -1 only when nothing is selected, so an existing selection survives
            ' the drop. Setting it to 0 raises SelectedIndexChanged and shows the first path at
            ' once. Example: an empty list receiving three files ends with three items and the
            ' first one selected.
            If PictureListBox14.SelectedIndex = "-1" Then
                PictureListBox14.SelectedIndex = "0"
            End If

            ' The Integer count is converted to text implicitly, so for the example above the
            ' label reads 3.
            PiclistboxLbQty14.Text = PictureListBox14.Items.Count


        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Without this handler the drag effect stays None, so the cursor shows a refusal and DragDrop
    ''' is never raised for this list.
    ''' </summary>
    Sub PictureListBox14_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureListBox14.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then   'Test whether data is a file. 
                e.Effect = DragDropEffects.All   'Sets effect to all.
            End If
        Catch
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Shows PictureListBox14's selected file in CreatePic6, scaled to exactly 320 by 240 pixels,
    ''' while ExtendPicsToPopOuts is checked.
    ''' </summary>
    Sub PictureListBox14_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureListBox14.SelectedIndexChanged
        Try
            If ExtendPicsToPopOuts.CheckState = CheckState.Checked Then
                ' Assigning ImageLocation makes the picture box load that file. The lines below
                ' then scale whatever the box's Image currently holds, rather than reading the
                ' file again.
                CreatePic6.CreatePictureBox1.ImageLocation = PictureListBox14.SelectedItem
                Dim imageSize2 = New System.Drawing.Size(320, 240)
                Dim oldImage2 As Image = Me.resizedImage2
                ' Scaling ignores the aspect ratio, so a 1000 by 500 source is stretched to 320 by
                ' 240. If the constructor throws, neither assignment is reached, so the field and
                ' the displayed image keep their previous values.
                Me.resizedImage2 = New Bitmap(CreatePic6.CreatePictureBox1.Image, imageSize2)
                ' SetResolution changes only the stored dots-per-inch, here 320 horizontal and 240
                ' vertical. The pixel size stays 320 by 240.
                Me.resizedImage2.SetResolution(320, 240)
                CreatePic6.CreatePictureBox1.Image = Me.resizedImage2
                ' The old bitmap is disposed only after the box has switched to the new one, so
                ' the box never paints a disposed image. On the first selection the field is
                ' Nothing, so nothing is disposed.
                If oldImage2 IsNot Nothing Then oldImage2.Dispose()
            End If
        Catch

        End Try

    End Sub

#Region "List Box 4"

    ''' <summary>
    ''' Same flow as the PictureListBox14 drop, for PictureListBox15 and its label
    ''' PiclistboxLbQty15. A drop into an empty list selects the first file and so updates
    ''' CreatePic7 straight away when the pop-out option is on.
    ''' </summary>
    Sub PictureListBox15_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureListBox15.DragDrop
        Try
            Dim File As String
            Dim files() As String
            'Use the DragEventArgs object e.g.
            files = e.Data.GetData(DataFormats.FileDrop, True)
            For Each File In files
                PictureListBox15.Items.Add(File)  'Loop through and add files to ListBox.
            Next


            ' An existing selection is kept. With three items and index 2 selected, dropping two
            ' more files gives a count of five, index 2 stays selected, and no selection change is
            ' raised.
            If PictureListBox15.SelectedIndex = "-1" Then
                PictureListBox15.SelectedIndex = "0"
            End If

            PiclistboxLbQty15.Text = PictureListBox15.Items.Count


        Catch
        End Try

    End Sub

    Sub PictureListBox15_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureListBox15.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then   'Test whether data is a file. 
                e.Effect = DragDropEffects.All   'Sets effect to all.
            End If
        Catch
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Scales PictureListBox15's selection into CreatePic7 using the same 320 by 240 steps as the
    ''' PictureListBox14 handler. It keeps its own field, resizedImage3, so each pop-out disposes
    ''' only the bitmap it was given.
    ''' </summary>
    Sub PictureListBox15_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureListBox15.SelectedIndexChanged
        Try
            If ExtendPicsToPopOuts.CheckState = CheckState.Checked Then
                CreatePic7.CreatePictureBox1.ImageLocation = PictureListBox15.SelectedItem
                Dim imageSize3 = New System.Drawing.Size(320, 240)
                Dim oldImage3 As Image = Me.resizedImage3
                Me.resizedImage3 = New Bitmap(CreatePic7.CreatePictureBox1.Image, imageSize3)
                Me.resizedImage3.SetResolution(320, 240)
                CreatePic7.CreatePictureBox1.Image = Me.resizedImage3
                If oldImage3 IsNot Nothing Then oldImage3.Dispose()
            End If
        Catch

        End Try
    End Sub
#Region "List Box 5"

    ''' <summary>
    ''' Appends dropped paths to PictureListBox16. Its selection handler has no option check, so
    ''' selecting the first item here always pushes it into CreatePic8.
    ''' </summary>
    Sub PictureListBox16_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureListBox16.DragDrop
        Try
            Dim File As String
            Dim files() As String
            'Use the DragEventArgs object e.g.
            files = e.Data.GetData(DataFormats.FileDrop, True)
            For Each File In files
                PictureListBox16.Items.Add(File)  'Loop through and add files to ListBox.
            Next


            If PictureListBox16.SelectedIndex = "-1" Then
                PictureListBox16.SelectedIndex = "0"
            End If

            PiclistboxLbQty16.Text = PictureListBox16.Items.Count


        Catch
        End Try

    End Sub

    Sub PictureListBox16_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureListBox16.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then   'Test whether data is a file. 
                e.Effect = DragDropEffects.All   'Sets effect to all.
            End If
        Catch
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Unlike the other picture handlers, this one does not test ExtendPicsToPopOuts. Every
    ''' selection change rescales into CreatePic8 and replaces resizedImage4, whatever that checkbox
    ''' says.
    ''' </summary>
    Sub PictureListBox16_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureListBox16.SelectedIndexChanged
        Try
            CreatePic8.CreatePictureBox1.ImageLocation = PictureListBox16.SelectedItem
            Dim imageSize4 = New System.Drawing.Size(320, 240)
            Dim oldImage4 As Image = Me.resizedImage4
            ' If the picture box holds no image yet, building the Bitmap fails. The catch then
            ' exits before resizedImage4 or the displayed image is touched.
            Me.resizedImage4 = New Bitmap(CreatePic8.CreatePictureBox1.Image, imageSize4)
            Me.resizedImage4.SetResolution(320, 240)
            CreatePic8.CreatePictureBox1.Image = Me.resizedImage4
            If oldImage4 IsNot Nothing Then oldImage4.Dispose()

        Catch

        End Try

    End Sub

#Region "Text_Box_1"

    ''' <summary>
    ''' Adds dropped file paths to TextListBox1 as plain text entries. The selection handler copies
    ''' the path string itself, not the file's contents, into the text controls.
    ''' </summary>
    Sub TextListBox1_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TextListBox1.DragDrop
        Try
            Dim File As String
            Dim files() As String
            'Use the DragEventArgs object e.g.
            files = e.Data.GetData(DataFormats.FileDrop, True)
            ' Paths are added in the order the drop supplies them, and dropped folders arrive as
            ' paths and are added the same way.
            For Each File In files
                TextListBox1.Items.Add(File)  'Loop through and add files to ListBox.
            Next

            ' Selecting the first entry raises TextListBox1_SelectedIndexChanged. With its
            ' checkboxes ticked, the first path appears in the moving text straight after the
            ' drop.
            If TextListBox1.SelectedIndex = "-1" Then
                TextListBox1.SelectedIndex = "0"
            End If
            ' TextQtyBox1 shows the total item count, including entries that were in the list
            ' before the drop.
            TextQtyBox1.Text = TextListBox1.Items.Count
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Marks file drops as acceptable for TextListBox1. Any other data keeps the default effect, so
    ''' dropping plain text onto this list does nothing.
    ''' </summary>
    Sub TextListBox1_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TextListBox1.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then   'Test whether data is a file. 
                e.Effect = DragDropEffects.All   'Sets effect to all.
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Copies TextListBox1's selected entry to up to three destinations. Each has its own checkbox,
    ''' so any combination can be active at once.
    ''' </summary>
    Sub TextListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextListBox1.SelectedIndexChanged
        Try
            ' TextSelectBox1 belongs to this list only, while the two Extend checkboxes below are
            ' shared by all eight text lists.
            If TextSelectBox1.CheckState = CheckState.Checked Then
                MovingText1.Text = TextListBox1.SelectedItem
            End If
            ' SelectedItem is an Object, and assigning it to Text converts it to a string
            ' implicitly.
            If ExtendTextsToPopOuts.CheckState = CheckState.Checked Then
                CreateText1.Text1.Text = TextListBox1.SelectedItem

            End If
            ' All three copies share one Try, so if an earlier assignment throws, the later
            ' destinations are skipped for this selection.
            If ExtendTextInsideTxts.CheckState = CheckState.Checked Then
                CreatePic1.MovingText1.Text = TextListBox1.SelectedItem
            End If
        Catch

        End Try

    End Sub

#End Region
#Region "Text_Box_2"

    ''' <summary>
    ''' Drop handler for TextListBox2, updating TextQtyBox2. Items added by TextAddBox2 and items
    ''' added by drops share the one list and the one count.
    ''' </summary>
    Sub TextListBox2_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TextListBox2.DragDrop
        Try
            Dim File As String
            Dim files() As String
            'Use the DragEventArgs object e.g.
            files = e.Data.GetData(DataFormats.FileDrop, True)
            For Each File In files
                TextListBox2.Items.Add(File)  'Loop through and add files to ListBox.
            Next

            If TextListBox2.SelectedIndex = "-1" Then
                TextListBox2.SelectedIndex = "0"
            End If
            TextQtyBox2.Text = TextListBox2.Items.Count
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Only FileDrop data is accepted here, which is what lets the drop handler treat the dropped
    ''' data as an array of path strings.
    ''' </summary>
    Sub TextListBox2_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TextListBox2.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then   'Test whether data is a file. 
                e.Effect = DragDropEffects.All   'Sets effect to all.
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Sends TextListBox2's selection to MovingText2 on this form, to CreateText2's Text1 and to
    ''' CreatePic1.MovingText2. TextAddBox2 unchecks TextSelectBox2, which turns off the first of
    ''' these until it is ticked again.
    ''' </summary>
    Sub TextListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextListBox2.SelectedIndexChanged
        Try
            If TextSelectBox2.CheckState = CheckState.Checked Then
                MovingText2.Text = TextListBox2.SelectedItem
            End If

            If ExtendTextsToPopOuts.CheckState = CheckState.Checked Then
                CreateText2.Text1.Text = TextListBox2.SelectedItem
            End If

            If ExtendTextInsideTxts.CheckState = CheckState.Checked Then
                CreatePic1.MovingText2.Text = TextListBox2.SelectedItem
            End If
        Catch

        End Try

    End Sub
#End Region
#Region "Text_Box_3"

    ''' <summary>
    ''' Drop handler for TextListBox3 and TextQtyBox3. Dropping the same file twice gives two
    ''' identical entries, and the count includes both.
    ''' </summary>
    Sub TextListBox3_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TextListBox3.DragDrop
        Try
            Dim File As String
            Dim files() As String
            'Use the DragEventArgs object e.g.
            files = e.Data.GetData(DataFormats.FileDrop, True)
            For Each File In files
                TextListBox3.Items.Add(File)  'Loop through and add files to ListBox.
            Next

            If TextListBox3.SelectedIndex = "-1" Then
                TextListBox3.SelectedIndex = "0"
            End If
            TextQtyBox3.Text = TextListBox3.Items.Count
        Catch
        End Try
    End Sub

    Sub TextListBox3_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TextListBox3.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then   'Test whether data is a file. 
                e.Effect = DragDropEffects.All   'Sets effect to all.
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Sends TextListBox3's selection to the third moving text on this form, the third text pop-out
    ''' and CreatePic1.MovingText3. With every checkbox clear, a selection change affects nothing
    ''' else.
    ''' </summary>
    Sub TextListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextListBox3.SelectedIndexChanged
        Try

            If TextSelectBox3.CheckState = CheckState.Checked Then
                MovingText3.Text = TextListBox3.SelectedItem
            End If

            If ExtendTextsToPopOuts.CheckState = CheckState.Checked Then
                CreateText3.Text1.Text = TextListBox3.SelectedItem
            End If

            If ExtendTextInsideTxts.CheckState = CheckState.Checked Then
                CreatePic1.MovingText3.Text = TextListBox3.SelectedItem
            End If
        Catch

        End Try

    End Sub

#End Region
#Region "Text_Box_4"

    ''' <summary>
    ''' Drop handler for TextListBox4 and TextQtyBox4, following the same append-then-select order
    ''' as the other lists.
    ''' </summary>
    Sub TextListBox4_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TextListBox4.DragDrop
        Try
            Dim File As String
            Dim files() As String
            'Use the DragEventArgs object e.g.
            files = e.Data.GetData(DataFormats.FileDrop, True)
            For Each File In files
                TextListBox4.Items.Add(File)  'Loop through and add files to ListBox.
            Next

            ' If the list is still empty after the loop, setting SelectedIndex to 0 throws. The
            ' catch then skips the count update below.
            If TextListBox4.SelectedIndex = "-1" Then
                TextListBox4.SelectedIndex = "0"
            End If
            TextQtyBox4.Text = TextListBox4.Items.Count
        Catch
        End Try

    End Sub

    Sub TextListBox4_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TextListBox4.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then   'Test whether data is a file. 
                e.Effect = DragDropEffects.All   'Sets effect to all.
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Copies TextListBox4's selection into MovingText4, CreateText4.Text1 and
    ''' CreatePic1.MovingText4, depending on the three checkboxes.
    ''' </summary>
    Sub TextListBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextListBox4.SelectedIndexChanged
        Try
            If TextSelectBox4.CheckState = CheckState.Checked Then
                MovingText4.Text = TextListBox4.SelectedItem
            End If

            If ExtendTextsToPopOuts.CheckState = CheckState.Checked Then
                CreateText4.Text1.Text = TextListBox4.SelectedItem
            End If

            If ExtendTextInsideTxts.CheckState = CheckState.Checked Then
                CreatePic1.MovingText4.Text = TextListBox4.SelectedItem
            End If
        Catch

        End Try

    End Sub

#End Region
#Region "Text_Box_5"

    ''' <summary>
    ''' Drop handler for TextListBox5 and TextQtyBox5. Entries are the full paths exactly as the
    ''' drag source supplied them.
    ''' </summary>
    Sub TextListBox5_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TextListBox5.DragDrop
        Try
            Dim File As String
            Dim files() As String
            'Use the DragEventArgs object e.g.
            files = e.Data.GetData(DataFormats.FileDrop, True)
            For Each File In files
                TextListBox5.Items.Add(File)  'Loop through and add files to ListBox.
            Next

            If TextListBox5.SelectedIndex = "-1" Then
                TextListBox5.SelectedIndex = "0"
            End If
            TextQtyBox5.Text = TextListBox5.Items.Count
        Catch
        End Try

    End Sub

    Sub TextListBox5_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TextListBox5.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then   'Test whether data is a file. 
                e.Effect = DragDropEffects.All   'Sets effect to all.
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Fifth set of destinations: MovingText5 on this form, CreateText5.Text1 and
    ''' CreatePic1.MovingText5, each checked on its own.
    ''' </summary>
    Sub TextListBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextListBox5.SelectedIndexChanged
        Try
            If TextSelectBox5.CheckState = CheckState.Checked Then
                MovingText5.Text = TextListBox5.SelectedItem
            End If

            If ExtendTextsToPopOuts.CheckState = CheckState.Checked Then
                CreateText5.Text1.Text = TextListBox5.SelectedItem
            End If

            If ExtendTextInsideTxts.CheckState = CheckState.Checked Then
                CreatePic1.MovingText5.Text = TextListBox5.SelectedItem
            End If
        Catch

        End Try

    End Sub

#End Region
#Region "Text_Box_6"

    ''' <summary>
    ''' Drop handler for TextListBox6. The count is written only after the selection step succeeds,
    ''' so a failure before it leaves TextQtyBox6 showing its old value.
    ''' </summary>
    Sub TextListBox6_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TextListBox6.DragDrop
        Try
            Dim File As String
            Dim files() As String
            'Use the DragEventArgs object e.g.
            files = e.Data.GetData(DataFormats.FileDrop, True)
            For Each File In files
                TextListBox6.Items.Add(File)  'Loop through and add files to ListBox.
            Next

            If TextListBox6.SelectedIndex = "-1" Then
                TextListBox6.SelectedIndex = "0"
            End If
            TextQtyBox6.Text = TextListBox6.Items.Count
        Catch
        End Try

    End Sub

    Sub TextListBox6_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TextListBox6.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then   'Test whether data is a file. 
                e.Effect = DragDropEffects.All   'Sets effect to all.
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Sends TextListBox6's selection to MovingText6, CreateText6.Text1 and CreatePic1.MovingText6.
    ''' An exception in one assignment stops the rest for this selection.
    ''' </summary>
    Sub TextListBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextListBox6.SelectedIndexChanged
        Try
            If TextSelectBox6.CheckState = CheckState.Checked Then
                MovingText6.Text = TextListBox6.SelectedItem
            End If

            If ExtendTextsToPopOuts.CheckState = CheckState.Checked Then
                CreateText6.Text1.Text = TextListBox6.SelectedItem
            End If

            If ExtendTextInsideTxts.CheckState = CheckState.Checked Then
                CreatePic1.MovingText6.Text = TextListBox6.SelectedItem
            End If
        Catch

        End Try

    End Sub


#End Region
#Region "Text_Box_7"

    ''' <summary>
    ''' Drop handler for TextListBox7 and TextQtyBox7. A drop into a list that already has a
    ''' selection does not change what the destinations show.
    ''' </summary>
    Sub TextListBox7_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TextListBox7.DragDrop
        Try
            Dim File As String
            Dim files() As String
            'Use the DragEventArgs object e.g.
            files = e.Data.GetData(DataFormats.FileDrop, True)
            For Each File In files
                TextListBox7.Items.Add(File)  'Loop through and add files to ListBox.
            Next

            If TextListBox7.SelectedIndex = "-1" Then
                TextListBox7.SelectedIndex = "0"
            End If
            TextQtyBox7.Text = TextListBox7.Items.Count
        Catch
        End Try

    End Sub

    Sub TextListBox7_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TextListBox7.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then   'Test whether data is a file. 
                e.Effect = DragDropEffects.All   'Sets effect to all.
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Sends TextListBox7's selection to MovingText7, CreateText7.Text1 and CreatePic1.MovingText7,
    ''' depending on the three checkboxes.
    ''' </summary>
    Sub TextListBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextListBox7.SelectedIndexChanged
        Try
            If TextSelectBox7.CheckState = CheckState.Checked Then
                MovingText7.Text = TextListBox7.SelectedItem
            End If
            If ExtendTextsToPopOuts.CheckState = CheckState.Checked Then
                CreateText7.Text1.Text = TextListBox7.SelectedItem
            End If
            If ExtendTextInsideTxts.CheckState = CheckState.Checked Then
                CreatePic1.MovingText7.Text = TextListBox7.SelectedItem
            End If
        Catch

        End Try

    End Sub

#End Region

#Region "Text_Box_8"

    ''' <summary>
    ''' Drop handler for TextListBox8 and TextQtyBox8. It is the last of the eight text lists that
    ''' share the same drop logic.
    ''' </summary>
    Sub TextListBox8_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TextListBox8.DragDrop
        Try
            Dim File As String
            Dim files() As String
            'Use the DragEventArgs object e.g.
            files = e.Data.GetData(DataFormats.FileDrop, True)
            For Each File In files
                TextListBox8.Items.Add(File)  'Loop through and add files to ListBox.
            Next

            If TextListBox8.SelectedIndex = "-1" Then
                TextListBox8.SelectedIndex = "0"
            End If
            TextQtyBox8.Text = TextListBox8.Items.Count
        Catch
        End Try

    End Sub

    Sub TextListBox8_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TextListBox8.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then   'Test whether data is a file. 
                e.Effect = DragDropEffects.All   'Sets effect to all.
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Sends TextListBox8's selection to MovingText8, CreateText8.Text1 and CreatePic1.MovingText8.
    ''' Unticking a checkbox stops later updates but leaves the text already copied in place.
    ''' </summary>
    Sub TextListBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextListBox8.SelectedIndexChanged
        Try
            If TextSelectBox8.CheckState = CheckState.Checked Then
                MovingText8.Text = TextListBox8.SelectedItem
            End If
            If ExtendTextsToPopOuts.CheckState = CheckState.Checked Then
                CreateText8.Text1.Text = TextListBox8.SelectedItem
            End If
            If ExtendTextInsideTxts.CheckState = CheckState.Checked Then
                CreatePic1.MovingText8.Text = TextListBox8.SelectedItem
            End If
        Catch

        End Try

    End Sub

#End Region
#End Region

#Region "Text_Add_Buttons"

    ''' <summary>
    ''' Adds the text typed in TextInputBox2 as a new entry in TextListBox2, even when the input is
    ''' empty, then clears the input and refreshes the count.
    ''' </summary>
    Sub TextAddBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextAddBox2.Click
        Try
            ' Unchecking first means the selection event raised below does not overwrite
            ' MovingText2. The two Extend destinations still receive the first entry if they are
            ' ticked.
            TextSelectBox2.CheckState = CheckState.Unchecked
            TextListBox2.Items.Add(TextInputBox2.Text)
            TextInputBox2.Text = ""
            TextQtyBox2.Text = TextListBox2.Items.Count
            ' Here the count is updated before the selection step, so a failure while selecting
            ' cannot leave TextQtyBox2 out of date.
            If TextListBox2.SelectedIndex = "-1" Then
                TextListBox2.SelectedIndex = "0"
            End If
        Catch

        End Try

    End Sub


    ''' <summary>
    ''' Same steps for the third list: TextSelectBox3 is cleared, TextInputBox3's text is appended
    ''' and TextQtyBox3 is refreshed. Example: with two entries, adding Hello makes the label read 3
    ''' and leaves the existing selection unchanged.
    ''' </summary>
    Sub TextAddBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextAddBox3.Click
        Try
            TextSelectBox3.CheckState = CheckState.Unchecked
            TextListBox3.Items.Add(TextInputBox3.Text)
            TextInputBox3.Text = ""
            TextQtyBox3.Text = TextListBox3.Items.Count
            If TextListBox3.SelectedIndex = "-1" Then
                TextListBox3.SelectedIndex = "0"
            End If
        Catch

        End Try

    End Sub

#End Region

End Class

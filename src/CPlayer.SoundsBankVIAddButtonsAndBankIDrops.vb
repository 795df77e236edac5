' Event handlers on the CPlayer form that let the user assign sound files to slots and keep each
' choice in application settings. Twelve button handlers (O3 to Z3) open a file dialog, save the
' chosen path under settings soundsel67 to soundsel78, append it to the matching list box and to
' SoundAssignListBox, then confirm. Seven list boxes (C to I) take files by drag and drop instead:
' DragOver accepts only file drops, DragDrop replaces the box's contents, joins the paths and
' saves them under soundsel3 to soundsel9, and Click shrinks the box and shows its AssignName
' label. Every assignment path clears SelectionsCollageChk and writes to SoundAssignListBox.
Option Compare Text

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lets the user pick one file for the O3 slot. The steps run in a fixed order: dialog,
    ''' settings write and save, list update, then confirmation. If a step throws, the empty Catch
    ''' ends the handler without a message, and the earlier steps stay done. For example, if the
    ''' list update fails, the path is already saved in soundsel67.
    ''' </summary>
    Public Sub listboxbtnO3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnO3.Click
        Try
            ' Title and Filter are set on every click because a cancelled dialog is Reset below,
            ' which restores the dialog's default properties. The filter has one entry whose
            ' pattern *.* matches any file name.
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = ("All Files |*.*")
            ' On Cancel nothing is saved or changed. The dialog is reset so the next handler that
            ' uses the shared OpenFileDialog1 starts from defaults.
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            ' Assigning a sound to a single slot always turns off the collage check box, whichever
            ' button was used.
            SelectionsCollageChk.CheckState = Windows.Forms.CheckState.Unchecked
            ' Save writes to disk at once, so the pick persists even if the program closes before
            ' any later settings save.
            My.Settings.soundsel67 = OpenFileDialog1.FileName
            My.Settings.Save()
            ' Items.Add does not check for duplicates, so picking the same file twice adds it
            ' twice here and in SoundAssignListBox.
            ListBoxO3.Items.Add(OpenFileDialog1.FileName)
            ' The entry just added, the last one, is selected, whatever the list's length.
            ListBoxO3.SelectedIndex = ListBoxO3.Items.Count - 1
            ' SoundAssignListBox gets the same path twice over, first as its displayed text and
            ' then as a new item. Each pick grows that list by one entry, regardless of which slot
            ' it came from.
            SoundAssignListBox.Text() = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            ' Chr(13) twice puts a blank line between the English and Spanish confirmation words.
            MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as the O3 handler, for slot P3. The path goes to setting soundsel68 and to
    ''' ListBoxP3.
    ''' </summary>
    Public Sub listboxbtnP3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnP3.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = ("All Files |*.*")
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = Windows.Forms.CheckState.Unchecked
            My.Settings.soundsel68 = OpenFileDialog1.FileName
            My.Settings.Save()
            ListBoxP3.Items.Add(OpenFileDialog1.FileName)
            ' Selects the entry just added. For example, if ListBoxP3 held 4 paths before, Count
            ' becomes 5 and index 4 is selected.
            ListBoxP3.SelectedIndex = ListBoxP3.Items.Count - 1
            SoundAssignListBox.Text() = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot Q3: stores the picked path in soundsel69, appends it to ListBoxQ3 and
    ''' SoundAssignListBox, and returns early on Cancel.
    ''' </summary>
    Public Sub listboxbtnQ3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnQ3.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = ("All Files |*.*")
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = Windows.Forms.CheckState.Unchecked
            My.Settings.soundsel69 = OpenFileDialog1.FileName
            My.Settings.Save()
            ListBoxQ3.Items.Add(OpenFileDialog1.FileName)
            ListBoxQ3.SelectedIndex = ListBoxQ3.Items.Count - 1
            SoundAssignListBox.Text() = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot R3: the path is saved as soundsel70 and shown in ListBoxR3. Errors end the handler
    ''' without a message.
    ''' </summary>
    Public Sub listboxbtnR3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnR3.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = ("All Files |*.*")
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = Windows.Forms.CheckState.Unchecked
            My.Settings.soundsel70 = OpenFileDialog1.FileName
            My.Settings.Save()
            ListBoxR3.Items.Add(OpenFileDialog1.FileName)
            ListBoxR3.SelectedIndex = ListBoxR3.Items.Count - 1
            SoundAssignListBox.Text() = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot S3: same dialog-save-list-confirm sequence, with setting soundsel71 and ListBoxS3.
    ''' </summary>
    Public Sub listboxbtnS3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnS3.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = ("All Files |*.*")
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = Windows.Forms.CheckState.Unchecked
            My.Settings.soundsel71 = OpenFileDialog1.FileName
            My.Settings.Save()
            ListBoxS3.Items.Add(OpenFileDialog1.FileName)
            ListBoxS3.SelectedIndex = ListBoxS3.Items.Count - 1
            SoundAssignListBox.Text() = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot T3 uses setting soundsel72 and ListBoxT3. The collage check box is cleared before
    ''' anything is saved.
    ''' </summary>
    Public Sub listboxbtnT3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnT3.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = ("All Files |*.*")
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = Windows.Forms.CheckState.Unchecked
            My.Settings.soundsel72 = OpenFileDialog1.FileName
            My.Settings.Save()
            ListBoxT3.Items.Add(OpenFileDialog1.FileName)
            ListBoxT3.SelectedIndex = ListBoxT3.Items.Count - 1
            SoundAssignListBox.Text() = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot U3 stores its path in soundsel73 and lists it in ListBoxU3, selecting the newest entry.
    ''' </summary>
    Public Sub listboxbtnU3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnU3.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = ("All Files |*.*")
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = Windows.Forms.CheckState.Unchecked
            My.Settings.soundsel73 = OpenFileDialog1.FileName
            My.Settings.Save()
            ListBoxU3.Items.Add(OpenFileDialog1.FileName)
            ListBoxU3.SelectedIndex = ListBoxU3.Items.Count - 1
            SoundAssignListBox.Text() = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot V3 writes soundsel74 and ListBoxV3. A cancelled dialog leaves both untouched.
    ''' </summary>
    Public Sub listboxbtnV3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnV3.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = ("All Files |*.*")
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = Windows.Forms.CheckState.Unchecked
            My.Settings.soundsel74 = OpenFileDialog1.FileName
            My.Settings.Save()
            ListBoxV3.Items.Add(OpenFileDialog1.FileName)
            ListBoxV3.SelectedIndex = ListBoxV3.Items.Count - 1
            SoundAssignListBox.Text() = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot W3 maps to setting soundsel75 and ListBoxW3.
    ''' </summary>
    Public Sub listboxbtnW3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnW3.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = ("All Files |*.*")
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = Windows.Forms.CheckState.Unchecked
            My.Settings.soundsel75 = OpenFileDialog1.FileName
            My.Settings.Save()
            ListBoxW3.Items.Add(OpenFileDialog1.FileName)
            ListBoxW3.SelectedIndex = ListBoxW3.Items.Count - 1
            SoundAssignListBox.Text() = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot X3 maps to setting soundsel76 and ListBoxX3.
    ''' </summary>
    Public Sub listboxbtnX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnX3.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = ("All Files |*.*")
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = Windows.Forms.CheckState.Unchecked
            My.Settings.soundsel76 = OpenFileDialog1.FileName
            My.Settings.Save()
            ListBoxX3.Items.Add(OpenFileDialog1.FileName)
            ListBoxX3.SelectedIndex = ListBoxX3.Items.Count - 1
            SoundAssignListBox.Text() = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot Y3 maps to setting soundsel77 and ListBoxY3.
    ''' </summary>
    Public Sub listboxbtnY3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnY3.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = ("All Files |*.*")
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = Windows.Forms.CheckState.Unchecked
            My.Settings.soundsel77 = OpenFileDialog1.FileName
            My.Settings.Save()
            ListBoxY3.Items.Add(OpenFileDialog1.FileName)
            ListBoxY3.SelectedIndex = ListBoxY3.Items.Count - 1
            SoundAssignListBox.Text() = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot Z3 maps to setting soundsel78, the last of the twelve consecutive keys used by these
    ''' button handlers.
    ''' </summary>
    Public Sub listboxbtnZ3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnZ3.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = ("All Files |*.*")
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = Windows.Forms.CheckState.Unchecked
            My.Settings.soundsel78 = OpenFileDialog1.FileName
            My.Settings.Save()
            ListBoxZ3.Items.Add(OpenFileDialog1.FileName)
            ListBoxZ3.SelectedIndex = ListBoxZ3.Items.Count - 1
            SoundAssignListBox.Text() = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Clicking the box collapses it to a fixed small size and reveals the AssignName3 control.
    ''' Nothing here restores the larger size or hides the label again.
    ''' </summary>
    Private Sub ListBoxC_Click(sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxC.Click
        Try
            ' 80 by 15 pixels, the same size used by every list box click handler in this file.
            ListBoxC.Size = New System.Drawing.Size(80, 15)
            AssignName3.Visible = True
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Handles a file drop on ListBoxC. The box then shows only the dropped paths, and their joined
    ''' text is added to SoundAssignListBox and saved as soundsel3. Unlike the button handlers,
    ''' there is no Try, so an exception here is not caught in this method.
    ''' </summary>
    Public Sub ListBoxC_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles ListBoxC.DragDrop
        SelectionsCollageChk.CheckState = Windows.Forms.CheckState.Unchecked
        ' Clearing first means the box reflects only the latest drop, never earlier ones.
        ListBoxC.Items.Clear()
        Dim arrayDragFiles As String()
        ' For the FileDrop format the data is an array of full paths, one per dropped item.
        ' DragOver admits only drops that carry this format.
        arrayDragFiles = e.Data.GetData(DataFormats.FileDrop, True)
        Dim file As String
        For Each file In arrayDragFiles
            ListBoxC.Items.Add(file)
        Next file
        ' VB array bounds are upper indexes, so Count - 1 gives exactly Count slots. For example,
        ' 3 items give s(2), which holds indexes 0 to 2.
        Dim s(ListBoxC.Items.Count - 1) As String
        Me.ListBoxC.Items.CopyTo(s, 0)
        ' With one file, allitems is just that path. With two, a.wav and b.wav, it becomes a.wav,
        ' then the bilingual warning wrapped in commas, then b.wav. That whole combined string is
        ' what gets listed and saved.
        Dim allitems As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", s)
        ' The string "0" is converted to the integer 0, so the first dropped path is selected.
        ListBoxC.SelectedIndex = "0"
        SoundAssignListBox.Items.Add(allitems)
        ' The saved value is the joined string, so it holds every dropped path whenever more than
        ' one was dropped.
        My.Settings.soundsel3 = allitems
        My.Settings.Save()
        MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
    End Sub
    ''' <summary>
    ''' Without an effect set here, the drag effect stays None and DragDrop never fires. Only drags
    ''' that carry file paths get DragDropEffects.All.
    ''' </summary>
    Public Sub ListBoxC_DragOver(ByVal sender As Object, ByVal e As DragEventArgs) Handles ListBoxC.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
            Return
        End If
    End Sub
    ''' <summary>
    ''' Same click behaviour for ListBoxD: it shrinks to 80 by 15 and shows AssignName4.
    ''' </summary>
    Private Sub ListBoxD_Click(sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxD.Click
        Try
            ListBoxD.Size = New System.Drawing.Size(80, 15)
            AssignName4.Visible = True
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same drop flow as ListBoxC, for ListBoxD. The joined paths go to SoundAssignListBox and to
    ''' setting soundsel4.
    ''' </summary>
    Public Sub ListBoxD_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles ListBoxD.DragDrop
        SelectionsCollageChk.CheckState = Windows.Forms.CheckState.Unchecked
        ListBoxD.Items.Clear()
        Dim arrayDragFiles As String()
        arrayDragFiles = e.Data.GetData(DataFormats.FileDrop, True)
        Dim file As String
        For Each file In arrayDragFiles
            ListBoxD.Items.Add(file)
        Next file
        Dim s(ListBoxD.Items.Count - 1) As String
        Me.ListBoxD.Items.CopyTo(s, 0)
        Dim allitems As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", s)
        ListBoxD.SelectedIndex = "0"
        SoundAssignListBox.Items.Add(allitems)

        ' With the setting written before Save, the drop is persisted before the confirmation box
        ' appears.
        My.Settings.soundsel4 = allitems
        My.Settings.Save()
        MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
    End Sub
    ''' <summary>
    ''' Admits file drags onto ListBoxD and leaves all other drag data refused.
    ''' </summary>
    Public Sub ListBoxD_DragOver(ByVal sender As Object, ByVal e As DragEventArgs) Handles ListBoxD.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
            Return
        End If
    End Sub

    ''' <summary>
    ''' Clicking ListBoxE shrinks it and makes AssignName5 visible.
    ''' </summary>
    Private Sub ListBoxE_Click(sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxE.Click
        Try
            ListBoxE.Size = New System.Drawing.Size(80, 15)
            AssignName5.Visible = True
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Drop handler for ListBoxE, saving the joined dropped paths as soundsel5 and clearing the
    ''' collage check box first.
    ''' </summary>
    Public Sub ListBoxE_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles ListBoxE.DragDrop
        SelectionsCollageChk.CheckState = Windows.Forms.CheckState.Unchecked
        ListBoxE.Items.Clear()
        Dim arrayDragFiles As String()
        arrayDragFiles = e.Data.GetData(DataFormats.FileDrop, True)
        Dim file As String
        For Each file In arrayDragFiles
            ListBoxE.Items.Add(file)
        Next file
        Dim s(ListBoxE.Items.Count - 1) As String
        Me.ListBoxE.Items.CopyTo(s, 0)
        Dim allitems As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", s)
        ListBoxE.SelectedIndex = "0"
        SoundAssignListBox.Items.Add(allitems)
        My.Settings.soundsel5 = allitems
        My.Settings.Save()
        MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
    End Sub
    ''' <summary>
    ''' File-only drag filter for ListBoxE, required for its DragDrop handler to run.
    ''' </summary>
    Public Sub ListBoxE_DragOver(ByVal sender As Object, ByVal e As DragEventArgs) Handles ListBoxE.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
            Return
        End If
    End Sub
    ''' <summary>
    ''' Clicking ListBoxF shrinks it and shows AssignName6.
    ''' </summary>
    Private Sub ListBoxF_Click(sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxF.Click
        Try
            ListBoxF.Size = New System.Drawing.Size(80, 15)
            AssignName6.Visible = True
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Drop handler for ListBoxF: it replaces the box's items with the dropped paths and persists
    ''' their joined form as soundsel6.
    ''' </summary>
    Public Sub ListBoxF_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles ListBoxF.DragDrop
        SelectionsCollageChk.CheckState = Windows.Forms.CheckState.Unchecked
        ListBoxF.Items.Clear()
        Dim arrayDragFiles As String()
        arrayDragFiles = e.Data.GetData(DataFormats.FileDrop, True)
        Dim file As String
        For Each file In arrayDragFiles
            ListBoxF.Items.Add(file)
        Next file
        Dim s(ListBoxF.Items.Count - 1) As String
        Me.ListBoxF.Items.CopyTo(s, 0)
        Dim allitems As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", s)
        ListBoxF.SelectedIndex = "0"
        SoundAssignListBox.Items.Add(allitems)
        My.Settings.soundsel6 = allitems
        My.Settings.Save()
        MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
    End Sub
    ''' <summary>
    ''' Accepts only file drags over ListBoxF.
    ''' </summary>
    Public Sub ListBoxF_DragOver(ByVal sender As Object, ByVal e As DragEventArgs) Handles ListBoxF.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
            Return
        End If
    End Sub
    ''' <summary>
    ''' Clicking ListBoxG shrinks it and shows AssignName7.
    ''' </summary>
    Private Sub ListBoxG_Click(sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxG.Click
        Try
            ListBoxG.Size = New System.Drawing.Size(80, 15)
            AssignName7.Visible = True
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Drop handler for ListBoxG, storing the joined paths in soundsel7. Each drop appends one more
    ''' entry to SoundAssignListBox.
    ''' </summary>
    Public Sub ListBoxG_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles ListBoxG.DragDrop
        SelectionsCollageChk.CheckState = Windows.Forms.CheckState.Unchecked
        ListBoxG.Items.Clear()
        Dim arrayDragFiles As String()
        arrayDragFiles = e.Data.GetData(DataFormats.FileDrop, True)
        Dim file As String
        For Each file In arrayDragFiles
            ListBoxG.Items.Add(file)
        Next file
        Dim s(ListBoxG.Items.Count - 1) As String
        Me.ListBoxG.Items.CopyTo(s, 0)
        Dim allitems As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", s)
        ListBoxG.SelectedIndex = "0"
        SoundAssignListBox.Items.Add(allitems)
        My.Settings.soundsel7 = allitems
        My.Settings.Save()
        MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
    End Sub
    ''' <summary>
    ''' Accepts only file drags over ListBoxG.
    ''' </summary>
    Public Sub ListBoxG_DragOver(ByVal sender As Object, ByVal e As DragEventArgs) Handles ListBoxG.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
            Return
        End If
    End Sub
    ''' <summary>
    ''' Clicking ListBoxH shrinks it and shows AssignName8.
    ''' </summary>
    Private Sub ListBoxH_Click(sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxH.Click
        Try
            ListBoxH.Size = New System.Drawing.Size(80, 15)
            AssignName8.Visible = True
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Drop handler for ListBoxH, saving to soundsel8 with the same join separator used by the
    ''' other drop handlers.
    ''' </summary>
    Public Sub ListBoxH_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles ListBoxH.DragDrop
        SelectionsCollageChk.CheckState = Windows.Forms.CheckState.Unchecked
        ListBoxH.Items.Clear()
        Dim arrayDragFiles As String()
        arrayDragFiles = e.Data.GetData(DataFormats.FileDrop, True)
        Dim file As String
        For Each file In arrayDragFiles
            ListBoxH.Items.Add(file)
        Next file
        Dim s(ListBoxH.Items.Count - 1) As String
        Me.ListBoxH.Items.CopyTo(s, 0)
        Dim allitems As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", s)
        ListBoxH.SelectedIndex = "0"
        SoundAssignListBox.Items.Add(allitems)
        My.Settings.soundsel8 = allitems
        My.Settings.Save()
        MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
    End Sub
    ''' <summary>
    ''' Accepts only file drags over ListBoxH.
    ''' </summary>
    Public Sub ListBoxH_DragOver(ByVal sender As Object, ByVal e As DragEventArgs) Handles ListBoxH.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
            Return
        End If
    End Sub
    ''' <summary>
    ''' Clicking ListBoxI shrinks it and shows AssignName9.
    ''' </summary>
    Private Sub ListBoxI_Click(sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxI.Click
        Try
            ListBoxI.Size = New System.Drawing.Size(80, 15)
            AssignName9.Visible = True
        Catch ex As Exception
        End Try
    End Sub
    Public Sub ListBoxI_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles ListBoxI.DragDrop
        SelectionsCollageChk.CheckState = Windows.Forms.CheckState.Unchecked
        ListBoxI.Items.Clear()
        Dim arrayDragFiles As String()
        arrayDragFiles = e.Data.GetData(DataFormats.FileDrop, True)
        Dim file As String
        For Each file In arrayDragFiles
            ListBoxI.Items.Add(file)
        Next file
        Dim s(ListBoxI.Items.Count - 1) As String
        Me.ListBoxI.Items.CopyTo(s, 0)
        Dim allitems As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", s)
        ListBoxI.SelectedIndex = "0"
        SoundAssignListBox.Items.Add(allitems)
        My.Settings.soundsel9 = allitems
        My.Settings.Save()
        MsgBox("Saved." & Chr(13) & Chr(13) & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
    End Sub
    ''' <summary>
    ''' Accepts only file drags over ListBoxI. Any other drag keeps the None effect, so no drop
    ''' occurs.
    ''' </summary>
    Public Sub ListBoxI_DragOver(ByVal sender As Object, ByVal e As DragEventArgs) Handles ListBoxI.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
            Return
        End If
    End Sub
End Class

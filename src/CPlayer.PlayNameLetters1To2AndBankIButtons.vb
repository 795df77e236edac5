' Wires up the form's name-letter picker and its bank of sound-selection list boxes. Two combo
' boxes turn a selected index into a letter from A to Z. Each letter is written to an NL control,
' copied onto the matching sb control, and that control is shown. The listboxbtn buttons share
' OpenFileDialog1, so each one sets the dialog's title and filter before showing it. Each then
' stores the chosen path in its own numbered soundsel setting and appends it both to its own list
' box and to SoundAssignListBox, while ListBoxA and ListBoxB accept dropped files the same way.
' Every saving path unchecks SelectionsCollageChk, persists My.Settings at once and shows a
' confirmation, and most handlers end in an empty Catch, so a failure partway through silently
' keeps whatever steps already ran.
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the name panel by giving it a fixed pixel size and position before making it visible,
    ''' so it appears the same way however it was last sized or moved.
    ''' </summary>
    Sub PictureBox1_Click_11(sender As Object, e As EventArgs) Handles PlayNamePanelAccess.Click
        Try
            ' Size is set before Visible so the panel is already at 599 by 426 when it first
            ' paints.
            PlayYourNamePanel.Size = New Size(599, 426)
            PlayYourNamePanel.Location = New Point(129, 105)
            PlayYourNamePanel.Visible = True
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Maps the first combo box's index to a capital letter, with index n giving the (n+1)th
    ''' letter: index 0 gives "A", index 7 gives "H" and index 25 gives "Z".
    ''' </summary>
    Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            ' Only indexes 0 to 25 have a case. With no selection (index -1) or any later entry,
            ' no case matches and NL1 and sb1 keep their previous text and visibility.
            Select Case ComboBox1.SelectedIndex
                Case 0
                    NL1.Text = "A"
                    ' sb1 copies NL1 rather than the literal, so the two controls always end up
                    ' with the same letter after any matched case; sb1 is only ever shown here,
                    ' never hidden.
                    sb1.Text = NL1.Text
                    sb1.Visible = True
                Case 1
                    NL1.Text = "B"
                    sb1.Text = NL1.Text
                    sb1.Visible = True
                Case 2
                    NL1.Text = "C"
                    sb1.Text = NL1.Text
                    sb1.Visible = True
                Case 3
                    NL1.Text = "D"
                    sb1.Text = NL1.Text
                    sb1.Visible = True
                Case 4
                    NL1.Text = "E"
                    sb1.Text = NL1.Text
                    sb1.Visible = True
                Case 5
                    NL1.Text = "F"
                    sb1.Text = NL1.Text
                    sb1.Visible = True
                Case 6
                    NL1.Text = "G"
                    sb1.Text = NL1.Text
                    sb1.Visible = True
                Case 7
                    NL1.Text = "H"
                    sb1.Text = NL1.Text
                    sb1.Visible = True
                Case 8
                    NL1.Text = "I"
                    sb1.Text = NL1.Text
                    sb1.Visible = True
                Case 9
                    NL1.Text = "J"
                    sb1.Text = NL1.Text
                    sb1.Visible = True
                Case 10
                    NL1.Text = "K"
                    sb1.Text = NL1.Text
                    sb1.Visible = True
                Case 11
                    NL1.Text = "L"
                    sb1.Text = NL1.Text
                    sb1.Visible = True
                Case 12
                    NL1.Text = "M"
                    sb1.Text = NL1.Text
                    sb1.Visible = True
                Case 13
                    NL1.Text = "N"
                    sb1.Text = NL1.Text
                    sb1.Visible = True
                Case 14
                    NL1.Text = "O"
                    sb1.Text = NL1.Text
                    sb1.Visible = True
                Case 15
                    NL1.Text = "P"
                    sb1.Text = NL1.Text
                    sb1.Visible = True
                Case 16
                    NL1.Text = "Q"
                    sb1.Text = NL1.Text
                    sb1.Visible = True
                Case 17
                    NL1.Text = "R"
                    sb1.Text = NL1.Text
                    sb1.Visible = True
                Case 18
                    NL1.Text = "S"
                    sb1.Text = NL1.Text
                    sb1.Visible = True
                Case 19
                    NL1.Text = "T"
                    sb1.Text = NL1.Text
                    sb1.Visible = True
                Case 20
                    NL1.Text = "U"
                    sb1.Text = NL1.Text
                    sb1.Visible = True
                Case 21
                    NL1.Text = "V"
                    sb1.Text = NL1.Text
                    sb1.Visible = True
                Case 22
                    NL1.Text = "W"
                    sb1.Text = NL1.Text
                    sb1.Visible = True
                Case 23
                    NL1.Text = "X"
                    sb1.Text = NL1.Text
                    sb1.Visible = True
                Case 24
                    NL1.Text = "Y"
                    sb1.Text = NL1.Text
                    sb1.Visible = True
                ' The last case, so a combo box with more than 26 entries gives no letter for the
                ' extra ones.
                Case 25
                    NL1.Text = "Z"
                    sb1.Text = NL1.Text
                    sb1.Visible = True
            End Select
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same index-to-letter mapping as the first combo box, but it drives NL2 and sb2. There is no
    ''' Try block here, so an exception from a property set reaches the caller instead of being
    ''' swallowed.
    ''' </summary>
    Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' Index 3 sets NL2 to "D", then sb2 to "D", then shows sb2. An index of -1 or above 25
        ' changes nothing.
        Select Case ComboBox2.SelectedIndex
            Case 0
                NL2.Text = "A"
                sb2.Text = NL2.Text
                sb2.Visible = True
            Case 1
                NL2.Text = "B"
                sb2.Text = NL2.Text
                sb2.Visible = True
            Case 2
                NL2.Text = "C"
                sb2.Text = NL2.Text
                sb2.Visible = True
            Case 3
                NL2.Text = "D"
                sb2.Text = NL2.Text
                sb2.Visible = True
            Case 4
                NL2.Text = "E"
                sb2.Text = NL2.Text
                sb2.Visible = True
            Case 5
                NL2.Text = "F"
                sb2.Text = NL2.Text
                sb2.Visible = True
            Case 6
                NL2.Text = "G"
                sb2.Text = NL2.Text
                sb2.Visible = True
            Case 7
                NL2.Text = "H"
                sb2.Text = NL2.Text
                sb2.Visible = True
            Case 8
                NL2.Text = "I"
                sb2.Text = NL2.Text
                sb2.Visible = True
            Case 9
                NL2.Text = "J"
                sb2.Text = NL2.Text
                sb2.Visible = True
            Case 10
                NL2.Text = "K"
                sb2.Text = NL2.Text
                sb2.Visible = True
            Case 11
                NL2.Text = "L"
                sb2.Text = NL2.Text
                sb2.Visible = True
            Case 12
                NL2.Text = "M"
                sb2.Text = NL2.Text
                sb2.Visible = True
            Case 13
                NL2.Text = "N"
                sb2.Text = NL2.Text
                sb2.Visible = True
            Case 14
                NL2.Text = "O"
                sb2.Text = NL2.Text
                sb2.Visible = True
            Case 15
                NL2.Text = "P"
                sb2.Text = NL2.Text
                sb2.Visible = True
            Case 16
                NL2.Text = "Q"
                sb2.Text = NL2.Text
                sb2.Visible = True
            Case 17
                NL2.Text = "R"
                sb2.Text = NL2.Text
                sb2.Visible = True
            Case 18
                NL2.Text = "S"
                sb2.Text = NL2.Text
                sb2.Visible = True
            Case 19
                NL2.Text = "T"
                sb2.Text = NL2.Text
                sb2.Visible = True
            Case 20
                NL2.Text = "U"
                sb2.Text = NL2.Text
                sb2.Visible = True
            Case 21
                NL2.Text = "V"
                sb2.Text = NL2.Text
                sb2.Visible = True
            Case 22
                NL2.Text = "W"
                sb2.Text = NL2.Text
                sb2.Visible = True
            Case 23
                NL2.Text = "X"
                sb2.Text = NL2.Text
                sb2.Visible = True
            Case 24
                NL2.Text = "Y"
                sb2.Text = NL2.Text
                sb2.Visible = True
            Case 25
                NL2.Text = "Z"
                sb2.Text = NL2.Text
                ' After any matched case, sb2 is visible and matches NL2; nothing in this handler
                ' ever hides it again.
                sb2.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' Chooses a file for slot 2 through the shared dialog, saves its path in soundsel2, adds it to
    ''' ListBoxB and to the assignment list, then confirms.
    ''' </summary>
    Sub listboxbtnB_Click(sender As Object, e As EventArgs) Handles listboxbtnB.Click
        Try
            ' Title and filter are set on every click because the Reset on cancel restores the
            ' dialog's defaults, and other buttons reuse the same dialog.
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            ' A cancelled dialog resets the dialog and leaves before any setting, list or checkbox
            ' is touched, so cancelling has no visible effect.
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            ' The setting is saved before the checkbox is cleared and the lists updated, so if a
            ' later step throws, the new path is already stored while the lists may lag behind it.
            My.Settings.soundsel2 = OpenFileDialog1.FileName
            My.Settings.Save()
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ' ListBoxB grows with each pick, because this button never clears it; selecting the
            ' last index highlights the entry just added.
            ListBoxB.Items.Add(OpenFileDialog1.FileName)
            ListBoxB.SelectedIndex = ListBoxB.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            ' SoundAssignListBox collects every chosen path from all buttons and drops, including
            ' repeats, until ClearSndAssignListbox empties it.
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            ' The confirmation is modal, so the handler returns only after the user dismisses it.
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", vbInformation, "Pelnelia")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Clicking ListBoxA shrinks it to 80 by 15 pixels and shows AssignName1; nothing here restores
    ''' the larger size.
    ''' </summary>
    Private Sub ListBoxA_Click(sender As Object, e As EventArgs) Handles ListBoxA.Click
        Try
            ListBoxA.Size = New Size(80, 15)
            AssignName1.Visible = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Replaces ListBoxA's contents with the dropped file paths, stores them joined into one string
    ''' in soundsel1, and adds that string to the assignment list.
    ''' </summary>
    Sub ListBoxA_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxA.DragDrop
        Try
            ' Clearing first means the list holds only the paths from the latest drop, unlike the
            ' button handlers, which append.
            ListBoxA.Items.Clear()
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ' Asks for file-drop data with auto-conversion. If the result cannot be treated as a
            ' string array, the assignment throws and the empty Catch skips every later step, so
            ' nothing is saved.
            Dim s() As String = e.Data.GetData(DataFormats.FileDrop, True)
            For Each item As String In s
                ListBoxA.Items.Add(item) 'adds files to list at runtime
            Next
            ' Sizing the array to Count - 1 gives exactly one slot per list item, so CopyTo fills
            ' it without overflow.
            Dim str(ListBoxA.Items.Count - 1) As String
            ListBoxA.Items.CopyTo(str, 0)
            ' With one dropped file, the result is that path alone. With two files a and b, it is
            ' a, then ",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la
            ' Vez >> ,", then b. That notice text is stored in the setting along with the paths.
            Dim str2 As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", str)
            ' The string "0" is converted to the integer 0, which selects the first dropped path.
            ListBoxA.SelectedIndex = "0"
            SoundAssignListBox.Items.Add(str2)
            ' soundsel1 receives the joined string, not only the first path, whenever several
            ' files are dropped together.
            My.Settings.soundsel1 = str2
            My.Settings.Save()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", vbInformation, "Pelnelia")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Allows a drop on ListBoxA only when the drag carries files; for any other data the effect
    ''' stays at its default, so DragDrop is not raised.
    ''' </summary>
    Sub ListBoxA_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxA.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        End If
    End Sub

    ''' <summary>
    ''' Same shrink-and-reveal as the ListBoxA click, but for ListBoxB and AssignName2.
    ''' </summary>
    Private Sub ListBoxB_Click(sender As Object, e As EventArgs) Handles ListBoxB.Click
        Try
            ListBoxB.Size = New Size(80, 15)
            AssignName2.Visible = True
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Drop handler for slot 2. It follows the ListBoxA drop step for step but writes soundsel2,
    ''' the same setting that listboxbtnB writes, so whichever of the two ran last decides the
    ''' stored value.
    ''' </summary>
    Sub ListBoxB_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxB.DragDrop
        Try
            ' Clearing here also removes any entries that listboxbtnB had appended to ListBoxB.
            ListBoxB.Items.Clear()
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            Dim s() As String = e.Data.GetData(DataFormats.FileDrop, True)
            For Each item As String In s
                ListBoxB.Items.Add(item) 'adds files to list at runtime
            Next
            Dim str(ListBoxB.Items.Count - 1) As String
            ListBoxB.Items.CopyTo(str, 0)
            ' The separator text differs from ListBoxA's, but the result has the same shape: the
            ' path alone for one file, or paths with the notice between each pair.
            Dim str2 As String = String.Join(",  << Error: Only Drag One file at a Time. / Solo arrastre una selección a la vez. >> ,", str)
            ListBoxB.SelectedIndex = "0"
            SoundAssignListBox.Items.Add(str2)
            ' As with slot 1, several files dropped together are stored as one joined string.
            My.Settings.soundsel2 = str2
            My.Settings.Save()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", vbInformation, "Pelnelia")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Works like ListBoxA's drag-over check, but inside a Try, so any exception while reading the
    ''' drag data is swallowed and the effect stays unchanged.
    ''' </summary>
    Sub ListBoxB_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxB.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Empties only the shared assignment list; the per-slot list boxes and the saved soundsel
    ''' settings keep their values.
    ''' </summary>
    Sub ClearSndAssignListbox_Click(sender As Object, e As EventArgs) Handles ClearSndAssignListbox.Click
        Try
            Me.SoundAssignListBox.Items.Clear()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Slot 3 picker. It unchecks SelectionsCollageChk before saving, the reverse of slot 2's
    ''' order, so a failure while saving leaves the box unchecked and the old path still stored.
    ''' </summary>
    Sub listboxbtnC_Click(sender As Object, e As EventArgs) Handles listboxbtnC.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            ' Cancelling returns before any state changes; Reset restores defaults, which the next
            ' click overwrites with its title and filter.
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ' soundsel3 is written only from this button in the code shown, so its value is always
            ' the last file picked here.
            My.Settings.soundsel3 = OpenFileDialog1.FileName
            My.Settings.Save()
            ListBoxC.Items.Add(OpenFileDialog1.FileName)
            ' Appending and then selecting Count - 1 keeps the newest pick highlighted: after
            ' three picks, index 2 is selected.
            ListBoxC.SelectedIndex = ListBoxC.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", vbInformation, "Pelnelia")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Slot 4 picker. It follows slot 3's order exactly, with ListBoxD and soundsel4 as its
    ''' targets.
    ''' </summary>
    Sub listboxbtnD_Click(sender As Object, e As EventArgs) Handles listboxbtnD.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ' Saved at once, so the path persists even if the list updates below fail.
            My.Settings.soundsel4 = OpenFileDialog1.FileName
            My.Settings.Save()
            ListBoxD.Items.Add(OpenFileDialog1.FileName)
            ListBoxD.SelectedIndex = ListBoxD.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", vbInformation, "Pelnelia")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Slot 5 picker for ListBoxE and soundsel5, in the same sequence as slot 3.
    ''' </summary>
    Sub listboxbtnE_Click(sender As Object, e As EventArgs) Handles listboxbtnE.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ' Each slot has its own numbered setting, so picking a file for slot 5 never
            ' overwrites another slot's path.
            My.Settings.soundsel5 = OpenFileDialog1.FileName
            My.Settings.Save()
            ListBoxE.Items.Add(OpenFileDialog1.FileName)
            ListBoxE.SelectedIndex = ListBoxE.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", vbInformation, "Pelnelia")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Slot 6 picker for ListBoxF and soundsel6; the shared dialog and assignment list are the only
    ''' state it has in common with other slots.
    ''' </summary>
    Sub listboxbtnF_Click(sender As Object, e As EventArgs) Handles listboxbtnF.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ' Written before the list updates, so the stored path and ListBoxF can disagree if
            ' adding the item throws.
            My.Settings.soundsel6 = OpenFileDialog1.FileName
            My.Settings.Save()
            ListBoxF.Items.Add(OpenFileDialog1.FileName)
            ListBoxF.SelectedIndex = ListBoxF.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", vbInformation, "Pelnelia")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Slot 7 picker for ListBoxG and soundsel7.
    ''' </summary>
    Sub listboxbtnG_Click(sender As Object, e As EventArgs) Handles listboxbtnG.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            My.Settings.soundsel7 = OpenFileDialog1.FileName
            My.Settings.Save()
            ListBoxG.Items.Add(OpenFileDialog1.FileName)
            ' Choosing the same file twice adds it twice, because nothing checks for duplicates;
            ' the selection then moves to the second copy.
            ListBoxG.SelectedIndex = ListBoxG.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", vbInformation, "Pelnelia")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Slot 8 picker for ListBoxH and soundsel8.
    ''' </summary>
    Sub listboxbtnH_Click(sender As Object, e As EventArgs) Handles listboxbtnH.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ' Save writes all user settings, so values changed earlier by other handlers are
            ' persisted here as well.
            My.Settings.soundsel8 = OpenFileDialog1.FileName
            My.Settings.Save()
            ListBoxH.Items.Add(OpenFileDialog1.FileName)
            ListBoxH.SelectedIndex = ListBoxH.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", vbInformation, "Pelnelia")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Slot 9 picker for ListBoxI and soundsel9.
    ''' </summary>
    Sub listboxbtnI_Click(sender As Object, e As EventArgs) Handles listboxbtnI.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            My.Settings.soundsel9 = OpenFileDialog1.FileName
            My.Settings.Save()
            ' ListBoxI is never cleared in this code, so it keeps a history of every pick for slot
            ' 9.
            ListBoxI.Items.Add(OpenFileDialog1.FileName)
            ListBoxI.SelectedIndex = ListBoxI.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", vbInformation, "Pelnelia")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Slot 10 picker for ListBoxJ and soundsel10.
    ''' </summary>
    Sub listboxbtnJ_Click(sender As Object, e As EventArgs) Handles listboxbtnJ.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            My.Settings.soundsel10 = OpenFileDialog1.FileName
            My.Settings.Save()
            ListBoxJ.Items.Add(OpenFileDialog1.FileName)
            ListBoxJ.SelectedIndex = ListBoxJ.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            ' Every slot feeds the same SoundAssignListBox, so its entries do not record which
            ' slot a path came from.
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", vbInformation, "Pelnelia")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Slot 11 picker for ListBoxK and soundsel11.
    ''' </summary>
    Sub listboxbtnK_Click(sender As Object, e As EventArgs) Handles listboxbtnK.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ' Because FileName is read only after the dialog returns OK, the stored path is always
            ' a name the user confirmed.
            My.Settings.soundsel11 = OpenFileDialog1.FileName
            My.Settings.Save()
            ListBoxK.Items.Add(OpenFileDialog1.FileName)
            ListBoxK.SelectedIndex = ListBoxK.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", vbInformation, "Pelnelia")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Slot 12 picker for ListBoxL and soundsel12.
    ''' </summary>
    Sub listboxbtnL_Click(sender As Object, e As EventArgs) Handles listboxbtnL.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            ' Unchecking a box that is already unchecked does not change its state, so repeated
            ' picks leave the box as it is.
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            My.Settings.soundsel12 = OpenFileDialog1.FileName
            My.Settings.Save()
            ListBoxL.Items.Add(OpenFileDialog1.FileName)
            ListBoxL.SelectedIndex = ListBoxL.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", vbInformation, "Pelnelia")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Slot 13 picker for ListBoxM and soundsel13.
    ''' </summary>
    Sub listboxbtnM_Click(sender As Object, e As EventArgs) Handles listboxbtnM.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            My.Settings.soundsel13 = OpenFileDialog1.FileName
            My.Settings.Save()
            ListBoxM.Items.Add(OpenFileDialog1.FileName)
            ' On the first pick the list has one item, so index 0 is selected.
            ListBoxM.SelectedIndex = ListBoxM.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", vbInformation, "Pelnelia")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Slot 14 picker for ListBoxN and soundsel14, the last in this sequence of one-button-per-slot
    ''' handlers.
    ''' </summary>
    Sub listboxbtnN_Click(sender As Object, e As EventArgs) Handles listboxbtnN.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ' soundsel14 holds only the latest path, while ListBoxN keeps all earlier picks as
            ' well.
            My.Settings.soundsel14 = OpenFileDialog1.FileName
            My.Settings.Save()
            ListBoxN.Items.Add(OpenFileDialog1.FileName)
            ListBoxN.SelectedIndex = ListBoxN.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            ' The confirmation appears only once every step above has succeeded; any exception
            ' skips it silently.
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", vbInformation, "Pelnelia")
        Catch
        End Try
    End Sub


End Class

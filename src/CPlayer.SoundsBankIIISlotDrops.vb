' Lets the user assign sound files to numbered slots by dropping files from the shell onto list
' boxes, each tied to one saved setting from soundsel25 through soundsel43. Every drop handler
' follows the same path: it unchecks SelectionsCollageChk, replaces its own list box's items with
' the dropped paths, joins them into one string, selects the first entry, appends the string to
' SoundAssignListBox, stores it in the slot's setting, saves the settings and then confirms with a
' message box. Each list box has a DragOver handler that grants an effect only when the dragged
' data holds files, which is what lets the drop reach its handler. Clicking ListBoxY or ListBoxZ
' shrinks that box and reveals AssignName25 or AssignName26. All drop handlers share
' SoundAssignListBox and the settings store, so lines from every slot collect in the same list.
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Collapses the Y slot's list to an 80 by 15 pixel strip and shows AssignName25; any exception
    ''' from either statement is caught and discarded, so a click never surfaces an error.
    ''' </summary>
    Private Sub ListBoxY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxY.Click
        Try
            ListBoxY.Size = New System.Drawing.Size(80, 15)
            AssignName25.Visible = True

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Handles a file drop on the Y slot, the one saved under soundsel25. It runs only after
    ''' ListBoxY_DragOver has granted an effect, so the data is expected to carry the FileDrop
    ''' format, an array of full paths.
    ''' </summary>
    Public Sub ListBoxY_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxY.DragDrop
        ' The collage option is switched off before any of the dropped data is read, so it ends up
        ' unchecked even if a later step in this handler throws.
        SelectionsCollageChk.CheckState = CheckState.Unchecked

        ' Clearing first makes the box hold only the files from this drop instead of adding them
        ' to those from an earlier drop.
        ListBoxY.Items.Clear()
        ' GetData with autoConvert True requests the file list in the FileDrop format. DirectCast
        ' then requires the result to be a String array and throws InvalidCastException for any
        ' other type.
        Dim strArr As String() = DirectCast(e.Data.GetData(DataFormats.FileDrop, True), String())


        ' Paths are added in the order the drop data lists them, and that order becomes the order
        ' of the paths in the joined string below.
        For Each str As String In strArr
            ListBoxY.Items.Add(str)
        Next

        ' New String(Count - 1) declares an upper bound, not a length, so the array has exactly
        ' Count elements; for three dropped files the indexes run from 0 to 2.
        Dim arr As String() = New String(ListBoxY.Items.Count - 1) {}
        Dim arrTitlesY As String 'Declare the string
        Dim MrgV1Y As String

        ' Items holds Objects, and copying them into a String array works because every item added
        ' above is a String.
        ListBoxY.Items.CopyTo(arr, 0) 'Copy to array

        ' The separator goes only between entries, never before the first or after the last.
        ' Dropping a.wav alone stores just that path. Dropping a.wav and b.wav stores a.wav, then
        ' the comma-padded bilingual warning, then b.wav, so a multi-file drop leaves the warning
        ' inside the saved value.
        arrTitlesY = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", arr) 'merges them putting comma between each one
        MrgV1Y = arrTitlesY

        ' Under implicit conversion the string "0" becomes the Integer 0, which selects the first
        ' dropped path; index 0 requires the list to hold at least one item.
        ListBoxY.SelectedIndex = "0"
        ' Appends rather than replaces, so each further drop on this slot or on any other slot
        ' adds another line to SoundAssignListBox and earlier lines stay.
        SoundAssignListBox.Items.Add(MrgV1Y)
        ' The setting receives the whole joined text, including the warning separators whenever
        ' more than one file was dropped.
        My.Settings.soundsel25 = MrgV1Y
        ' Save writes the current user setting values to storage at once, before the confirmation
        ' is shown.
        My.Settings.Save()
        ' The box shows the Information icon. It is modal, so the handler returns only after the
        ' user dismisses it.
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")

    End Sub

    ''' <summary>
    ''' Grants the All effect whenever the drag carries files, which lets Windows Forms raise
    ''' ListBoxY_DragDrop on release; for any other data format this handler sets no effect.
    ''' </summary>
    Public Sub ListBoxY_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxY.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All

        End If

    End Sub

    ''' <summary>
    ''' Same collapse-and-reveal as the Y slot, pairing ListBoxZ with AssignName26; the empty Catch
    ''' discards any exception from these two statements.
    ''' </summary>
    Private Sub ListBoxZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxZ.Click
        Try
            ListBoxZ.Size = New System.Drawing.Size(80, 15)
            AssignName26.Visible = True

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Drop handler for slot 26. It follows the same steps as the Y slot but writes the joined
    ''' paths to soundsel26.
    ''' </summary>
    Public Sub ListBoxZ_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxZ.DragDrop
        SelectionsCollageChk.CheckState = CheckState.Unchecked

        ListBoxZ.Items.Clear()
        Dim strArr As String() = DirectCast(e.Data.GetData(DataFormats.FileDrop, True), String())


        For Each str As String In strArr
            ListBoxZ.Items.Add(str)
        Next

        ' The array's length follows the list's item count, so it always matches the number of
        ' paths just added.
        Dim arr As String() = New String(ListBoxZ.Items.Count - 1) {}
        Dim arrTitlesZ As String 'Declare the string
        Dim MrgV1Z As String

        ListBoxZ.Items.CopyTo(arr, 0) 'Copy to array

        ' With three files dropped, the stored text contains the warning separator twice, once
        ' between each neighbouring pair of paths.
        arrTitlesZ = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", arr) 'merges them putting comma between each one
        MrgV1Z = arrTitlesZ

        ListBoxZ.SelectedIndex = "0"
        ' This adds a second line to the shared list when the Y and Z slots have both been filled,
        ' because neither handler removes what the other added.
        SoundAssignListBox.Items.Add(MrgV1Z)
        ' Only soundsel26 changes here; the values held by the other slots are left as they were.
        My.Settings.soundsel26 = MrgV1Z
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")

    End Sub

    ''' <summary>
    ''' Drags of anything other than files get no effect from this handler, so ListBoxZ_DragDrop is
    ''' never reached with foreign data.
    ''' </summary>
    Public Sub ListBoxZ_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxZ.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All

        End If

    End Sub

    ''' <summary>
    ''' Drop handler for slot 27, saved as soundsel27. Its locals reuse the Z-style names arrTitlesZ
    ''' and MrgV1Z, but they exist only inside this method and have no tie to the Z slot.
    ''' </summary>
    Public Sub ListBoxA2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxA2.DragDrop
        SelectionsCollageChk.CheckState = CheckState.Unchecked

        ListBoxA2.Items.Clear()
        Dim strArr As String() = DirectCast(e.Data.GetData(DataFormats.FileDrop, True), String())


        For Each str As String In strArr
            ListBoxA2.Items.Add(str)
        Next

        Dim arr As String() = New String(ListBoxA2.Items.Count - 1) {}
        Dim arrTitlesZ As String 'Declare the string
        Dim MrgV1Z As String

        ListBoxA2.Items.CopyTo(arr, 0) 'Copy to array

        ' The joined text is built from the array copy rather than from Items directly, since
        ' String.Join here takes a String array.
        arrTitlesZ = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", arr) 'merges them putting comma between each one
        MrgV1Z = arrTitlesZ

        ListBoxA2.SelectedIndex = "0"
        SoundAssignListBox.Items.Add(MrgV1Z)
        ' This assignment is the only place where ListBoxA2 is tied to a setting key, so changing
        ' the number here moves the slot's saved value to a different setting.
        My.Settings.soundsel27 = MrgV1Z
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")

    End Sub

    ''' <summary>
    ''' Tests only that the FileDrop format is present; neither this handler nor the drop handler
    ''' checks a file extension.
    ''' </summary>
    Public Sub ListBoxA2_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxA2.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All

        End If

    End Sub

    ''' <summary>
    ''' Drop handler for slot 28, saved as soundsel28. Its steps and their order match the Y slot
    ''' exactly.
    ''' </summary>
    Public Sub ListBoxB2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxB2.DragDrop
        SelectionsCollageChk.CheckState = CheckState.Unchecked

        ListBoxB2.Items.Clear()
        Dim strArr As String() = DirectCast(e.Data.GetData(DataFormats.FileDrop, True), String())


        For Each str As String In strArr
            ListBoxB2.Items.Add(str)
        Next

        Dim arr As String() = New String(ListBoxB2.Items.Count - 1) {}
        Dim arrTitlesB As String 'Declare the string
        Dim MrgV1B As String

        ListBoxB2.Items.CopyTo(arr, 0) 'Copy to array

        arrTitlesB = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", arr) 'merges them putting comma between each one
        MrgV1B = arrTitlesB

        ListBoxB2.SelectedIndex = "0"
        SoundAssignListBox.Items.Add(MrgV1B)
        ' Any value soundsel28 held before is overwritten, while the line it added earlier to
        ' SoundAssignListBox is kept.
        My.Settings.soundsel28 = MrgV1B
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")

    End Sub

    ''' <summary>
    ''' Lets files be dropped on ListBoxB2 by granting the All effect; the number of files is not
    ''' checked until the drop.
    ''' </summary>
    Public Sub ListBoxB2_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxB2.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All

        End If

    End Sub


    ''' <summary>
    ''' Drop handler for slot 29, saved as soundsel29; the box is cleared and refilled from the drop
    ''' data, as for every other slot.
    ''' </summary>
    Public Sub ListBoxC2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxC2.DragDrop
        SelectionsCollageChk.CheckState = CheckState.Unchecked

        ListBoxC2.Items.Clear()
        Dim strArr As String() = DirectCast(e.Data.GetData(DataFormats.FileDrop, True), String())


        For Each str As String In strArr
            ListBoxC2.Items.Add(str)
        Next

        Dim arr As String() = New String(ListBoxC2.Items.Count - 1) {}
        Dim arrTitlesC As String 'Declare the string
        Dim MrgV1C As String

        ListBoxC2.Items.CopyTo(arr, 0) 'Copy to array

        arrTitlesC = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", arr) 'merges them putting comma between each one
        MrgV1C = arrTitlesC

        ListBoxC2.SelectedIndex = "0"
        SoundAssignListBox.Items.Add(MrgV1C)
        ' soundsel29 stores the joined text exactly as built, with no trimming or splitting back
        ' into separate paths.
        My.Settings.soundsel29 = MrgV1C
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")

    End Sub

    ''' <summary>
    ''' Only a drag carrying files enables a drop on ListBoxC2.
    ''' </summary>
    Public Sub ListBoxC2_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxC2.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All

        End If

    End Sub


    ''' <summary>
    ''' Drop handler for slot 30, saved as soundsel30. Because the value is saved before the message
    ''' box opens, it is already stored while the user is still reading the confirmation.
    ''' </summary>
    Public Sub ListBoxD2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxD2.DragDrop
        SelectionsCollageChk.CheckState = CheckState.Unchecked

        ListBoxD2.Items.Clear()
        Dim strArr As String() = DirectCast(e.Data.GetData(DataFormats.FileDrop, True), String())


        For Each str As String In strArr
            ListBoxD2.Items.Add(str)
        Next

        Dim arr As String() = New String(ListBoxD2.Items.Count - 1) {}
        Dim arrTitlesD As String 'Declare the string
        Dim MrgV1D As String

        ListBoxD2.Items.CopyTo(arr, 0) 'Copy to array

        arrTitlesD = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", arr) 'merges them putting comma between each one
        MrgV1D = arrTitlesD

        ListBoxD2.SelectedIndex = "0"
        SoundAssignListBox.Items.Add(MrgV1D)
        My.Settings.soundsel30 = MrgV1D
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")

    End Sub

    ''' <summary>
    ''' Grants the effect for file drags on ListBoxD2 only; other formats get none from this
    ''' handler.
    ''' </summary>
    Public Sub ListBoxD2_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxD2.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All

        End If

    End Sub


    ''' <summary>
    ''' Drop handler for slot 31, saved as soundsel31. A single-file drop gives Items.Count 1, a
    ''' one-element array, and a joined string equal to that one path.
    ''' </summary>
    Public Sub ListBoxE2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxE2.DragDrop
        SelectionsCollageChk.CheckState = CheckState.Unchecked

        ListBoxE2.Items.Clear()
        Dim strArr As String() = DirectCast(e.Data.GetData(DataFormats.FileDrop, True), String())


        For Each str As String In strArr
            ListBoxE2.Items.Add(str)
        Next

        Dim arr As String() = New String(ListBoxE2.Items.Count - 1) {}
        Dim arrTitlesE As String 'Declare the string
        Dim MrgV1E As String

        ListBoxE2.Items.CopyTo(arr, 0) 'Copy to array

        arrTitlesE = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", arr) 'merges them putting comma between each one
        MrgV1E = arrTitlesE

        ListBoxE2.SelectedIndex = "0"
        SoundAssignListBox.Items.Add(MrgV1E)
        ' soundsel31 holds the joined paths themselves, not the index of the selected item.
        My.Settings.soundsel31 = MrgV1E
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")

    End Sub

    Public Sub ListBoxE2_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxE2.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All

        End If

    End Sub


    ''' <summary>
    ''' Drop handler for slot 32, saved as soundsel32. Dropping on this slot again replaces the
    ''' stored value and the box contents, but it appends another line to SoundAssignListBox.
    ''' </summary>
    Public Sub ListBoxF2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxF2.DragDrop
        SelectionsCollageChk.CheckState = CheckState.Unchecked

        ListBoxF2.Items.Clear()
        Dim strArr As String() = DirectCast(e.Data.GetData(DataFormats.FileDrop, True), String())


        For Each str As String In strArr
            ListBoxF2.Items.Add(str)
        Next

        Dim arr As String() = New String(ListBoxF2.Items.Count - 1) {}
        Dim arrTitlesF As String 'Declare the string
        Dim MrgV1F As String

        ListBoxF2.Items.CopyTo(arr, 0) 'Copy to array

        arrTitlesF = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", arr) 'merges them putting comma between each one
        MrgV1F = arrTitlesF

        ListBoxF2.SelectedIndex = "0"
        SoundAssignListBox.Items.Add(MrgV1F)
        My.Settings.soundsel32 = MrgV1F
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")

    End Sub

    ''' <summary>
    ''' File drags alone enable a drop on ListBoxF2.
    ''' </summary>
    Public Sub ListBoxF2_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxF2.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All

        End If

    End Sub

    ''' <summary>
    ''' Drop handler for slot 33, saved as soundsel33. The FileDrop list includes folders as well as
    ''' files, so a dropped folder's path is stored like any file path.
    ''' </summary>
    Public Sub ListBoxG2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxG2.DragDrop
        SelectionsCollageChk.CheckState = CheckState.Unchecked

        ListBoxG2.Items.Clear()
        Dim strArr As String() = DirectCast(e.Data.GetData(DataFormats.FileDrop, True), String())


        For Each str As String In strArr
            ListBoxG2.Items.Add(str)
        Next

        Dim arr As String() = New String(ListBoxG2.Items.Count - 1) {}
        Dim arrTitlesG As String 'Declare the string
        Dim MrgV1G As String

        ListBoxG2.Items.CopyTo(arr, 0) 'Copy to array

        arrTitlesG = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", arr) 'merges them putting comma between each one
        MrgV1G = arrTitlesG

        ListBoxG2.SelectedIndex = "0"
        SoundAssignListBox.Items.Add(MrgV1G)
        ' Only soundsel33 is written here; no other handler in this class writes this key.
        My.Settings.soundsel33 = MrgV1G
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")

    End Sub

    Public Sub ListBoxG2_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxG2.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All

        End If

    End Sub


    ''' <summary>
    ''' Drop handler for slot 34, saved as soundsel34. Each drop handler in this class owns exactly
    ''' one key, and no two share one.
    ''' </summary>
    Public Sub ListBoxH2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxH2.DragDrop
        SelectionsCollageChk.CheckState = CheckState.Unchecked

        ListBoxH2.Items.Clear()
        Dim strArr As String() = DirectCast(e.Data.GetData(DataFormats.FileDrop, True), String())


        For Each str As String In strArr
            ListBoxH2.Items.Add(str)
        Next

        Dim arr As String() = New String(ListBoxH2.Items.Count - 1) {}
        Dim arrTitlesH As String 'Declare the string
        Dim MrgV1H As String

        ListBoxH2.Items.CopyTo(arr, 0) 'Copy to array

        arrTitlesH = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", arr) 'merges them putting comma between each one
        MrgV1H = arrTitlesH

        ListBoxH2.SelectedIndex = "0"
        SoundAssignListBox.Items.Add(MrgV1H)
        My.Settings.soundsel34 = MrgV1H
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")

    End Sub

    ''' <summary>
    ''' Grants the All effect for file drags on ListBoxH2.
    ''' </summary>
    Public Sub ListBoxH2_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxH2.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All

        End If

    End Sub


    ''' <summary>
    ''' Drop handler for slot 35, saved as soundsel35. Being Public, it can also be called directly,
    ''' but the caller must pass a DragEventArgs whose data holds a FileDrop String array.
    ''' </summary>
    Public Sub ListBoxI2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxI2.DragDrop
        SelectionsCollageChk.CheckState = CheckState.Unchecked

        ListBoxI2.Items.Clear()
        Dim strArr As String() = DirectCast(e.Data.GetData(DataFormats.FileDrop, True), String())


        For Each str As String In strArr
            ListBoxI2.Items.Add(str)
        Next

        Dim arr As String() = New String(ListBoxI2.Items.Count - 1) {}
        Dim arrTitlesI As String 'Declare the string
        Dim MrgV1I As String

        ListBoxI2.Items.CopyTo(arr, 0) 'Copy to array

        arrTitlesI = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", arr) 'merges them putting comma between each one
        MrgV1I = arrTitlesI

        ListBoxI2.SelectedIndex = "0"
        SoundAssignListBox.Items.Add(MrgV1I)
        My.Settings.soundsel35 = MrgV1I
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")

    End Sub

    Public Sub ListBoxI2_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxI2.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All

        End If

    End Sub


    ''' <summary>
    ''' Drop handler for slot 36, saved as soundsel36. Dropping three paths gives Count 3 and array
    ''' bound 2, inserts the separator twice, selects the first path and stores the whole text.
    ''' </summary>
    Public Sub ListBoxJ2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxJ2.DragDrop
        SelectionsCollageChk.CheckState = CheckState.Unchecked

        ListBoxJ2.Items.Clear()
        Dim strArr As String() = DirectCast(e.Data.GetData(DataFormats.FileDrop, True), String())


        For Each str As String In strArr
            ListBoxJ2.Items.Add(str)
        Next

        Dim arr As String() = New String(ListBoxJ2.Items.Count - 1) {}
        Dim arrTitlesJ As String 'Declare the string
        Dim MrgV1J As String

        ListBoxJ2.Items.CopyTo(arr, 0) 'Copy to array

        arrTitlesJ = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", arr) 'merges them putting comma between each one
        MrgV1J = arrTitlesJ

        ListBoxJ2.SelectedIndex = "0"
        SoundAssignListBox.Items.Add(MrgV1J)
        My.Settings.soundsel36 = MrgV1J
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")

    End Sub

    Public Sub ListBoxJ2_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxJ2.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All

        End If

    End Sub


    ''' <summary>
    ''' Drop handler for slot 37, saved as soundsel37, following the same clear, fill, join, select,
    ''' append, save and confirm order.
    ''' </summary>
    Public Sub ListBoxK2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxK2.DragDrop
        SelectionsCollageChk.CheckState = CheckState.Unchecked

        ListBoxK2.Items.Clear()
        Dim strArr As String() = DirectCast(e.Data.GetData(DataFormats.FileDrop, True), String())


        For Each str As String In strArr
            ListBoxK2.Items.Add(str)
        Next

        Dim arr As String() = New String(ListBoxK2.Items.Count - 1) {}
        Dim arrTitlesK As String 'Declare the string
        Dim MrgV1K As String

        ListBoxK2.Items.CopyTo(arr, 0) 'Copy to array

        arrTitlesK = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", arr) 'merges them putting comma between each one
        MrgV1K = arrTitlesK

        ListBoxK2.SelectedIndex = "0"
        SoundAssignListBox.Items.Add(MrgV1K)
        My.Settings.soundsel37 = MrgV1K
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")

    End Sub

    Public Sub ListBoxK2_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxK2.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All

        End If

    End Sub


    ''' <summary>
    ''' Drop handler for slot 38, saved as soundsel38; the collage checkbox is unchecked on every
    ''' drop here too.
    ''' </summary>
    Public Sub ListBoxL2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxL2.DragDrop
        SelectionsCollageChk.CheckState = CheckState.Unchecked

        ListBoxL2.Items.Clear()
        Dim strArr As String() = DirectCast(e.Data.GetData(DataFormats.FileDrop, True), String())


        For Each str As String In strArr
            ListBoxL2.Items.Add(str)
        Next

        Dim arr As String() = New String(ListBoxL2.Items.Count - 1) {}
        Dim arrTitlesL As String 'Declare the string
        Dim MrgV1L As String

        ListBoxL2.Items.CopyTo(arr, 0) 'Copy to array

        arrTitlesL = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", arr) 'merges them putting comma between each one
        MrgV1L = arrTitlesL

        ListBoxL2.SelectedIndex = "0"
        SoundAssignListBox.Items.Add(MrgV1L)
        My.Settings.soundsel38 = MrgV1L
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")

    End Sub

    Public Sub ListBoxL2_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxL2.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All

        End If

    End Sub


    ''' <summary>
    ''' Drop handler for slot 39, saved as soundsel39; the dropped paths replace whatever ListBoxM2
    ''' showed before.
    ''' </summary>
    Public Sub ListBoxM2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxM2.DragDrop
        SelectionsCollageChk.CheckState = CheckState.Unchecked

        ListBoxM2.Items.Clear()
        Dim strArr As String() = DirectCast(e.Data.GetData(DataFormats.FileDrop, True), String())


        For Each str As String In strArr
            ListBoxM2.Items.Add(str)
        Next

        Dim arr As String() = New String(ListBoxM2.Items.Count - 1) {}
        Dim arrTitlesM As String 'Declare the string
        Dim MrgV1M As String

        ListBoxM2.Items.CopyTo(arr, 0) 'Copy to array

        arrTitlesM = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", arr) 'merges them putting comma between each one
        MrgV1M = arrTitlesM

        ListBoxM2.SelectedIndex = "0"
        SoundAssignListBox.Items.Add(MrgV1M)
        My.Settings.soundsel39 = MrgV1M
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")

    End Sub

    Public Sub ListBoxM2_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxM2.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All

        End If

    End Sub


    ''' <summary>
    ''' Drop handler for slot 40, saved as soundsel40; the joined string also becomes a new line in
    ''' SoundAssignListBox.
    ''' </summary>
    Public Sub ListBoxN2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxN2.DragDrop
        SelectionsCollageChk.CheckState = CheckState.Unchecked

        ListBoxN2.Items.Clear()
        Dim strArr As String() = DirectCast(e.Data.GetData(DataFormats.FileDrop, True), String())


        For Each str As String In strArr
            ListBoxN2.Items.Add(str)
        Next

        Dim arr As String() = New String(ListBoxN2.Items.Count - 1) {}
        Dim arrTitlesN As String 'Declare the string
        Dim MrgV1N As String

        ListBoxN2.Items.CopyTo(arr, 0) 'Copy to array

        arrTitlesN = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", arr) 'merges them putting comma between each one
        MrgV1N = arrTitlesN

        ListBoxN2.SelectedIndex = "0"
        SoundAssignListBox.Items.Add(MrgV1N)
        My.Settings.soundsel40 = MrgV1N
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")

    End Sub

    Public Sub ListBoxN2_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxN2.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All

        End If

    End Sub


    ''' <summary>
    ''' Drop handler for slot 41, saved as soundsel41; the first dropped path is selected before the
    ''' value is stored.
    ''' </summary>
    Public Sub ListBoxO2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxO2.DragDrop
        SelectionsCollageChk.CheckState = CheckState.Unchecked

        ListBoxO2.Items.Clear()
        Dim strArr As String() = DirectCast(e.Data.GetData(DataFormats.FileDrop, True), String())


        For Each str As String In strArr
            ListBoxO2.Items.Add(str)
        Next

        Dim arr As String() = New String(ListBoxO2.Items.Count - 1) {}
        Dim arrTitlesO As String 'Declare the string
        Dim MrgV1O As String

        ListBoxO2.Items.CopyTo(arr, 0) 'Copy to array

        arrTitlesO = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", arr) 'merges them putting comma between each one
        MrgV1O = arrTitlesO

        ListBoxO2.SelectedIndex = "0"
        SoundAssignListBox.Items.Add(MrgV1O)
        My.Settings.soundsel41 = MrgV1O
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")

    End Sub

    Public Sub ListBoxO2_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxO2.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All

        End If

    End Sub


    ''' <summary>
    ''' Drop handler for slot 42, saved as soundsel42; settings are saved before the bilingual
    ''' confirmation appears.
    ''' </summary>
    Public Sub ListBoxP2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxP2.DragDrop
        SelectionsCollageChk.CheckState = CheckState.Unchecked

        ListBoxP2.Items.Clear()
        Dim strArr As String() = DirectCast(e.Data.GetData(DataFormats.FileDrop, True), String())


        For Each str As String In strArr
            ListBoxP2.Items.Add(str)
        Next

        Dim arr As String() = New String(ListBoxP2.Items.Count - 1) {}
        Dim arrTitlesP As String 'Declare the string
        Dim MrgV1P As String

        ListBoxP2.Items.CopyTo(arr, 0) 'Copy to array

        arrTitlesP = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", arr) 'merges them putting comma between each one
        MrgV1P = arrTitlesP

        ListBoxP2.SelectedIndex = "0"
        SoundAssignListBox.Items.Add(MrgV1P)
        My.Settings.soundsel42 = MrgV1P
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")

    End Sub

    Public Sub ListBoxP2_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxP2.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All

        End If

    End Sub


    ''' <summary>
    ''' Drop handler for slot 43, saved as soundsel43, the highest setting number written in this
    ''' class.
    ''' </summary>
    Public Sub ListBoxQ2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxQ2.DragDrop
        SelectionsCollageChk.CheckState = CheckState.Unchecked

        ListBoxQ2.Items.Clear()
        Dim strArr As String() = DirectCast(e.Data.GetData(DataFormats.FileDrop, True), String())


        For Each str As String In strArr
            ListBoxQ2.Items.Add(str)
        Next

        Dim arr As String() = New String(ListBoxQ2.Items.Count - 1) {}
        Dim arrTitlesQ As String 'Declare the string
        Dim MrgV1Q As String

        ListBoxQ2.Items.CopyTo(arr, 0) 'Copy to array

        arrTitlesQ = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", arr) 'merges them putting comma between each one
        MrgV1Q = arrTitlesQ

        ListBoxQ2.SelectedIndex = "0"
        SoundAssignListBox.Items.Add(MrgV1Q)
        My.Settings.soundsel43 = MrgV1Q
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")

    End Sub

    ''' <summary>
    ''' Grants the All effect for file drags so that drops on ListBoxQ2 reach its handler.
    ''' </summary>
    Public Sub ListBoxQ2_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxQ2.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All

        End If

    End Sub


End Class

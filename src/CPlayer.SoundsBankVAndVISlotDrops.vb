' Lets the user fill fifteen sound slots by dropping files onto listboxes J3 through X3, each tied
' in letter order to its own user setting from soundsel62 to soundsel76. Every listbox has a
' DragOver handler that admits only file-drop data and a DragDrop handler that replaces the list
' with the dropped paths, joins them into one string, appends that string to SoundAssignListBox,
' writes it to the slot's setting and saves settings at once. Each drop also unchecks
' SelectionsCollageChk first, so all fifteen slots share that checkbox. Any exception is swallowed
' by an empty Catch, so a failed drop shows no message and keeps whatever steps already ran.
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

#Region "drag and drop for multiple selection listboxes"
    ''' <summary>
    ''' Drop handler for the slot stored in soundsel62. The steps run in a fixed order: reset the
    ''' collage checkbox, rebuild this list from the dropped paths, build the stored string, select
    ''' the top row, then record, persist and confirm. The confirmation appears only if every
    ''' earlier step succeeded.
    ''' </summary>
    Public Sub ListBoxJ3_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxJ3.DragDrop
        Try
            ' This runs before the drop data is read, so even a drop that later fails leaves the
            ' checkbox unchecked.
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ' Clearing makes each drop replace the previous contents instead of adding to them, so
            ' the list only ever shows the latest drop.
            ListBoxJ3.Items.Clear()
            ' FileDrop data is an array of full paths, and True allows conversion from compatible
            ' formats. If the drop carries no file list the result is Nothing, the loop below
            ' throws, and the empty Catch ends the handler with the list already cleared and
            ' nothing saved.
            Dim arrFilesName As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            Dim strFile As String
            ' Paths are added in the order the drag source supplies them, and that same order is
            ' carried into the joined string.
            For Each strFile In arrFilesName
                ListBoxJ3.Items.Add(strFile)
            Next strFile
            ' A VB array bound is the count minus one, so the array is exactly as long as the
            ' list. Zero items gives a zero-length array, and Join then returns an empty string.
            Dim fileNames(ListBoxJ3.Items.Count - 1) As String
            ListBoxJ3.Items.CopyTo(fileNames, 0)
            ' With one file, for example C:\a.wav, the stored value is just that path. With two
            ' files, a.wav and b.wav, it becomes "a.wav,  << Only Drag One Selection at a Time /
            ' Solo Arrastre Una Selección a la Vez >> ,b.wav". The warning text therefore sits
            ' between every pair of paths.
            Dim filesString As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", fileNames)
            ' The string "0" converts implicitly to Integer 0. If the list is empty this
            ' assignment throws, so a drop of zero files stops here before anything is added or
            ' saved.
            ListBoxJ3.SelectedIndex = "0" 'set selection index to the top of what is being dragged into listbox
            ' SoundAssignListBox is only appended to here, never cleared. Each successful drop
            ' adds another row, even when the same slot receives a second drop.
            SoundAssignListBox.Items.Add(filesString)
            ' This overwrites the slot's previous value, so only the latest drop per slot is kept,
            ' unlike the growing SoundAssignListBox.
            My.Settings.soundsel62 = filesString
            ' Saving immediately writes the user settings to disk, so the slot survives a restart
            ' even if the application later closes abnormally.
            My.Settings.Save()

            ' Reached only when every earlier step succeeded, so the box confirms that the setting
            ' was written.
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Without this handler Effect stays None and the form refuses the drop, so DragDrop would
    ''' never fire. Any file drop is accepted regardless of extension or count, and All lets the
    ''' source choose copy, move or link.
    ''' </summary>
    Public Sub ListBoxJ3_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxJ3.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then _
                e.Effect = DragDropEffects.All
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same sequence as the soundsel62 handler, applied to ListBoxK3 and stored under soundsel63.
    ''' </summary>
    Public Sub ListBoxK3_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxK3.DragDrop
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ListBoxK3.Items.Clear()
            ' A drag of text or other non-file data yields Nothing here, and the handler then
            ' exits silently through the Catch.
            Dim arrFilesName As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            Dim strFile As String
            For Each strFile In arrFilesName
                ListBoxK3.Items.Add(strFile)
            Next strFile
            Dim fileNames(ListBoxK3.Items.Count - 1) As String
            ListBoxK3.Items.CopyTo(fileNames, 0)
            ' Three dropped files produce three paths joined by two copies of the warning text.
            ' The whole result becomes a single row in SoundAssignListBox.
            Dim filesString As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", fileNames)
            ListBoxK3.SelectedIndex = "0" 'set selection index to the top of what is being dragged into listbox
            SoundAssignListBox.Items.Add(filesString)
            ' The setting key is 62 plus the letter's distance from J, so K gives 63.
            My.Settings.soundsel63 = filesString
            My.Settings.Save()

            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Admits file drops onto ListBoxK3; any other data format leaves the drop refused.
    ''' </summary>
    Public Sub ListBoxK3_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxK3.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then _
                e.Effect = DragDropEffects.All
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drop handler for the slot stored in soundsel64, working on ListBoxL3.
    ''' </summary>
    Public Sub ListBoxL3_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxL3.DragDrop
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ' The old paths are removed before the new data is checked, so a failed drop still
            ' leaves this list empty.
            ListBoxL3.Items.Clear()
            Dim arrFilesName As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            Dim strFile As String
            For Each strFile In arrFilesName
                ListBoxL3.Items.Add(strFile)
            Next strFile
            Dim fileNames(ListBoxL3.Items.Count - 1) As String
            ListBoxL3.Items.CopyTo(fileNames, 0)
            Dim filesString As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", fileNames)
            ListBoxL3.SelectedIndex = "0" 'set selection index to the top of what is being dragged into listbox
            SoundAssignListBox.Items.Add(filesString)
            ' Only this one key changes, and the other fourteen slots keep their saved values.
            My.Settings.soundsel64 = filesString
            My.Settings.Save()

            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Lets ListBoxL3 accept files.
    ''' </summary>
    Public Sub ListBoxL3_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxL3.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then _
                e.Effect = DragDropEffects.All
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drop handler for ListBoxM3, persisting to soundsel65.
    ''' </summary>
    Public Sub ListBoxM3_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxM3.DragDrop
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ListBoxM3.Items.Clear()
            Dim arrFilesName As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            Dim strFile As String
            For Each strFile In arrFilesName
                ListBoxM3.Items.Add(strFile)
            Next strFile
            Dim fileNames(ListBoxM3.Items.Count - 1) As String
            ListBoxM3.Items.CopyTo(fileNames, 0)
            ' Paths are stored exactly as dropped, with no check of their extension or of whether
            ' the file still exists.
            Dim filesString As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", fileNames)
            ListBoxM3.SelectedIndex = "0" 'set selection index to the top of what is being dragged into listbox
            SoundAssignListBox.Items.Add(filesString)
            ' The M slot corresponds to soundsel65.
            My.Settings.soundsel65 = filesString
            My.Settings.Save()

            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' File-drop gate for ListBoxM3.
    ''' </summary>
    Public Sub ListBoxM3_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxM3.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then _
                e.Effect = DragDropEffects.All
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drop handler for ListBoxN3, persisting to soundsel66.
    ''' </summary>
    Public Sub ListBoxN3_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxN3.DragDrop
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ListBoxN3.Items.Clear()
            Dim arrFilesName As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            Dim strFile As String
            For Each strFile In arrFilesName
                ListBoxN3.Items.Add(strFile)
            Next strFile
            Dim fileNames(ListBoxN3.Items.Count - 1) As String
            ListBoxN3.Items.CopyTo(fileNames, 0)
            Dim filesString As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", fileNames)
            ' Selecting index 0 highlights the first dropped path in this list.
            ListBoxN3.SelectedIndex = "0" 'set selection index to the top of what is being dragged into listbox
            SoundAssignListBox.Items.Add(filesString)
            ' The N slot corresponds to soundsel66.
            My.Settings.soundsel66 = filesString
            My.Settings.Save()

            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Lets ListBoxN3 receive dropped files.
    ''' </summary>
    Public Sub ListBoxN3_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxN3.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then _
                e.Effect = DragDropEffects.All
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drop handler for ListBoxO3, persisting to soundsel67.
    ''' </summary>
    Public Sub ListBoxO3_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxO3.DragDrop
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ListBoxO3.Items.Clear()
            Dim arrFilesName As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            Dim strFile As String
            For Each strFile In arrFilesName
                ListBoxO3.Items.Add(strFile)
            Next strFile
            Dim fileNames(ListBoxO3.Items.Count - 1) As String
            ListBoxO3.Items.CopyTo(fileNames, 0)
            Dim filesString As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", fileNames)
            ' When this line throws, SoundAssignListBox and soundsel67 are left unchanged, because
            ' both updates come after it.
            ListBoxO3.SelectedIndex = "0" 'set selection index to the top of what is being dragged into listbox
            SoundAssignListBox.Items.Add(filesString)
            ' The O slot corresponds to soundsel67.
            My.Settings.soundsel67 = filesString
            My.Settings.Save()

            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' File-drop gate for ListBoxO3.
    ''' </summary>
    Public Sub ListBoxO3_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxO3.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then _
                e.Effect = DragDropEffects.All
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drop handler for ListBoxP3, persisting to soundsel68.
    ''' </summary>
    Public Sub ListBoxP3_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxP3.DragDrop
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ListBoxP3.Items.Clear()
            Dim arrFilesName As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            Dim strFile As String
            For Each strFile In arrFilesName
                ListBoxP3.Items.Add(strFile)
            Next strFile
            Dim fileNames(ListBoxP3.Items.Count - 1) As String
            ListBoxP3.Items.CopyTo(fileNames, 0)
            Dim filesString As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", fileNames)
            ListBoxP3.SelectedIndex = "0" 'set selection index to the top of what is being dragged into listbox
            ' Repeating the drop on P3 adds a second, possibly identical row to
            ' SoundAssignListBox.
            SoundAssignListBox.Items.Add(filesString)
            ' The P slot corresponds to soundsel68.
            My.Settings.soundsel68 = filesString
            My.Settings.Save()

            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Accepts files over ListBoxP3.
    ''' </summary>
    Public Sub ListBoxP3_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxP3.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then _
                e.Effect = DragDropEffects.All
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drop handler for ListBoxQ3, persisting to soundsel69.
    ''' </summary>
    Public Sub ListBoxQ3_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxQ3.DragDrop
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ListBoxQ3.Items.Clear()
            Dim arrFilesName As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            Dim strFile As String
            For Each strFile In arrFilesName
                ListBoxQ3.Items.Add(strFile)
            Next strFile
            Dim fileNames(ListBoxQ3.Items.Count - 1) As String
            ListBoxQ3.Items.CopyTo(fileNames, 0)
            Dim filesString As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", fileNames)
            ListBoxQ3.SelectedIndex = "0" 'set selection index to the top of what is being dragged into listbox
            SoundAssignListBox.Items.Add(filesString)
            ' The Q slot corresponds to soundsel69.
            My.Settings.soundsel69 = filesString
            My.Settings.Save()

            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' File-drop gate for ListBoxQ3.
    ''' </summary>
    Public Sub ListBoxQ3_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxQ3.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then _
                e.Effect = DragDropEffects.All
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drop handler for ListBoxR3, persisting to soundsel70.
    ''' </summary>
    Public Sub ListBoxR3_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxR3.DragDrop
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ListBoxR3.Items.Clear()
            Dim arrFilesName As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            Dim strFile As String
            For Each strFile In arrFilesName
                ListBoxR3.Items.Add(strFile)
            Next strFile
            Dim fileNames(ListBoxR3.Items.Count - 1) As String
            ListBoxR3.Items.CopyTo(fileNames, 0)
            Dim filesString As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", fileNames)
            ListBoxR3.SelectedIndex = "0" 'set selection index to the top of what is being dragged into listbox
            SoundAssignListBox.Items.Add(filesString)
            ' The R slot corresponds to soundsel70.
            My.Settings.soundsel70 = filesString
            My.Settings.Save()

            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Lets ListBoxR3 accept a file drop.
    ''' </summary>
    Public Sub ListBoxR3_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxR3.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then _
                e.Effect = DragDropEffects.All
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drop handler for ListBoxS3, persisting to soundsel71.
    ''' </summary>
    Public Sub ListBoxS3_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxS3.DragDrop
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ListBoxS3.Items.Clear()
            Dim arrFilesName As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            Dim strFile As String
            For Each strFile In arrFilesName
                ListBoxS3.Items.Add(strFile)
            Next strFile
            Dim fileNames(ListBoxS3.Items.Count - 1) As String
            ListBoxS3.Items.CopyTo(fileNames, 0)
            Dim filesString As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", fileNames)
            ListBoxS3.SelectedIndex = "0" 'set selection index to the top of what is being dragged into listbox
            SoundAssignListBox.Items.Add(filesString)
            ' The S slot corresponds to soundsel71.
            My.Settings.soundsel71 = filesString
            My.Settings.Save()

            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' File-drop gate for ListBoxS3.
    ''' </summary>
    Public Sub ListBoxS3_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxS3.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then _
                e.Effect = DragDropEffects.All
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drop handler for ListBoxT3, persisting to soundsel72.
    ''' </summary>
    Public Sub ListBoxT3_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxT3.DragDrop
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ListBoxT3.Items.Clear()
            Dim arrFilesName As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            Dim strFile As String
            For Each strFile In arrFilesName
                ListBoxT3.Items.Add(strFile)
            Next strFile
            Dim fileNames(ListBoxT3.Items.Count - 1) As String
            ListBoxT3.Items.CopyTo(fileNames, 0)
            Dim filesString As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", fileNames)
            ListBoxT3.SelectedIndex = "0" 'set selection index to the top of what is being dragged into listbox
            SoundAssignListBox.Items.Add(filesString)
            ' The T slot corresponds to soundsel72.
            My.Settings.soundsel72 = filesString
            My.Settings.Save()

            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Accepts files over ListBoxT3.
    ''' </summary>
    Public Sub ListBoxT3_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxT3.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then _
                e.Effect = DragDropEffects.All
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drop handler for ListBoxU3, persisting to soundsel73.
    ''' </summary>
    Public Sub ListBoxU3_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxU3.DragDrop
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ListBoxU3.Items.Clear()
            Dim arrFilesName As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            Dim strFile As String
            For Each strFile In arrFilesName
                ListBoxU3.Items.Add(strFile)
            Next strFile
            Dim fileNames(ListBoxU3.Items.Count - 1) As String
            ListBoxU3.Items.CopyTo(fileNames, 0)
            Dim filesString As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", fileNames)
            ListBoxU3.SelectedIndex = "0" 'set selection index to the top of what is being dragged into listbox
            SoundAssignListBox.Items.Add(filesString)
            ' The U slot corresponds to soundsel73.
            My.Settings.soundsel73 = filesString
            My.Settings.Save()

            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' File-drop gate for ListBoxU3.
    ''' </summary>
    Public Sub ListBoxU3_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxU3.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then _
                e.Effect = DragDropEffects.All
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drop handler for ListBoxV3, persisting to soundsel74.
    ''' </summary>
    Public Sub ListBoxV3_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxV3.DragDrop
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ListBoxV3.Items.Clear()
            Dim arrFilesName As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            Dim strFile As String
            For Each strFile In arrFilesName
                ListBoxV3.Items.Add(strFile)
            Next strFile
            Dim fileNames(ListBoxV3.Items.Count - 1) As String
            ListBoxV3.Items.CopyTo(fileNames, 0)
            Dim filesString As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", fileNames)
            ListBoxV3.SelectedIndex = "0" 'set selection index to the top of what is being dragged into listbox
            SoundAssignListBox.Items.Add(filesString)
            ' The V slot corresponds to soundsel74.
            My.Settings.soundsel74 = filesString
            My.Settings.Save()

            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Lets ListBoxV3 receive dropped files.
    ''' </summary>
    Public Sub ListBoxV3_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxV3.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then _
                e.Effect = DragDropEffects.All
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drop handler for ListBoxW3, persisting to soundsel75.
    ''' </summary>
    Public Sub ListBoxW3_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxW3.DragDrop
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ListBoxW3.Items.Clear()
            Dim arrFilesName As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            Dim strFile As String
            For Each strFile In arrFilesName
                ListBoxW3.Items.Add(strFile)
            Next strFile
            Dim fileNames(ListBoxW3.Items.Count - 1) As String
            ListBoxW3.Items.CopyTo(fileNames, 0)
            Dim filesString As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", fileNames)
            ListBoxW3.SelectedIndex = "0" 'set selection index to the top of what is being dragged into listbox
            SoundAssignListBox.Items.Add(filesString)
            ' The W slot corresponds to soundsel75.
            My.Settings.soundsel75 = filesString
            My.Settings.Save()

            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' File-drop gate for ListBoxW3.
    ''' </summary>
    Public Sub ListBoxW3_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxW3.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then _
                e.Effect = DragDropEffects.All
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drop handler for the last slot, ListBoxX3, persisting to soundsel76. It closes the range 62
    ''' to 76, fifteen keys in all.
    ''' </summary>
    Public Sub ListBoxX3_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxX3.DragDrop
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ListBoxX3.Items.Clear()
            Dim arrFilesName As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            Dim strFile As String
            For Each strFile In arrFilesName
                ListBoxX3.Items.Add(strFile)
            Next strFile
            Dim fileNames(ListBoxX3.Items.Count - 1) As String
            ListBoxX3.Items.CopyTo(fileNames, 0)
            Dim filesString As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", fileNames)
            ListBoxX3.SelectedIndex = "0" 'set selection index to the top of what is being dragged into listbox
            SoundAssignListBox.Items.Add(filesString)
            ' The X slot corresponds to soundsel76, the highest key handled in this range.
            My.Settings.soundsel76 = filesString
            My.Settings.Save()

            ' The message is the same for every slot, so it does not say which slot was saved.
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' File-drop gate for ListBoxX3, the last of the fifteen DragOver handlers.
    ''' </summary>
    Public Sub ListBoxX3_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxX3.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then _
                e.Effect = DragDropEffects.All
        Catch
        End Try
    End Sub
#End Region

End Class

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Replaces slot R2's assignment with the dropped files, shows and records it, and saves it to
    ''' soundsel44. Every DragDrop handler below repeats these steps, and only the list and the
    ''' setting name differ.
    ''' </summary>
    Sub ListBoxR2_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxR2.DragDrop
        ' This runs before any step that can fail, so the checkbox ends up unchecked even when the
        ' drop is not saved.
        SelectionsCollageChk.CheckState = CheckState.Unchecked
        ' Clearing first means the slot list holds only the latest drop, so the join below covers
        ' just these files and not earlier ones.
        ListBoxR2.Items.Clear()
        ' The FileDrop data comes back as an Object and is converted to a String array at run
        ' time. Drops only reach this point when DragOver found FileDrop data.
        Dim sFiles() As String = e.Data.GetData(DataFormats.FileDrop, True)
        For Each sFile As String In sFiles
            ListBoxR2.Items.Add(sFile)
        Next
        ' An upper bound of Count - 1 gives exactly Count elements. For Count 0 the bound is -1,
        ' which makes an empty array.
        Dim MyArray(ListBoxR2.Items.Count - 1) As String ' Create the array.
        ' CopyTo needs room for every item, and the sizing above makes the array length equal to
        ' Count.
        ListBoxR2.Items.CopyTo(MyArray, 0) ' Copy the contents of the listbox to the array, remember listboxes are zero based ranges.

        ' When several files are dropped, each one is added and the paths are joined using the
        ' whole bilingual warning as the separator, so the stored value holds that warning text.
        ' Two files a.wav and b.wav give "a.wav,  << Only Drag One Selection ... >> ,b.wav". A
        ' single file gives just its path with no separator, and no files give an empty string.
        Dim s As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", MyArray) ' Join all items in the array together in a string separted by commas.
        ' The string "0" is converted to Integer at run time. If the list is empty, index 0 is out
        ' of range and this line throws before anything is added or saved.
        ListBoxR2.SelectedIndex = "0" ' set index pointer to first item in listbox.
        ' A line is appended on every drop. Earlier lines stay, including older ones for the same
        ' slot.
        SoundAssignListBox.Items.Add(s)
        ' The setting is assigned before Save, because Save writes the current in-memory values to
        ' the user's settings. Without Save, the value would last only for this session.
        My.Settings.soundsel44 = s
        My.Settings.Save()
        ' The notice appears only after Save returns without throwing, so it follows a completed
        ' write.
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Pelnelia")

    End Sub

    ''' <summary>
    ''' Every DragOver handler below follows this rule for its own list.
    ''' </summary>
    Sub ListBoxR2_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxR2.DragOver
        ' If Effect is not set, the DragDrop event is never raised. Data without FileDrop leaves
        ' Effect at None, so only file drops are accepted. All allows whichever effect the drag
        ' source offers.
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.All
    End Sub

    ''' <summary>
    ''' This is slot S2 and is saved to soundsel45. The steps and failure cases are the same as R2,
    ''' and an exception escapes to the caller.
    ''' </summary>
    Sub ListBoxS2_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxS2.DragDrop
        SelectionsCollageChk.CheckState = CheckState.Unchecked
        ListBoxS2.Items.Clear()
        Dim sFiles() As String = e.Data.GetData(DataFormats.FileDrop, True)
        For Each sFile As String In sFiles
            ListBoxS2.Items.Add(sFile)
        Next
        Dim MyArray(ListBoxS2.Items.Count - 1) As String ' Create the array.
        ListBoxS2.Items.CopyTo(MyArray, 0) ' Copy the contents of the listbox to the array, remember listboxes are zero based ranges.

        Dim s As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", MyArray) ' Join all items in the array together in a string separted by commas.
        ListBoxS2.SelectedIndex = "0" ' set index pointer to first item in listbox.
        SoundAssignListBox.Items.Add(s)
        My.Settings.soundsel45 = s
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Pelnelia")

    End Sub

    Sub ListBoxS2_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxS2.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.All
    End Sub

    ''' <summary>
    ''' This is slot T2 and is saved to soundsel46. Same steps as R2.
    ''' </summary>
    Sub ListBoxT2_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxT2.DragDrop
        SelectionsCollageChk.CheckState = CheckState.Unchecked
        ListBoxT2.Items.Clear()
        Dim sFiles() As String = e.Data.GetData(DataFormats.FileDrop, True)
        For Each sFile As String In sFiles
            ListBoxT2.Items.Add(sFile)
        Next
        Dim MyArray(ListBoxT2.Items.Count - 1) As String ' Create the array.
        ListBoxT2.Items.CopyTo(MyArray, 0) ' Copy the contents of the listbox to the array, remember listboxes are zero based ranges.

        Dim s As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", MyArray) ' Join all items in the array together in a string separted by commas.
        ListBoxT2.SelectedIndex = "0" ' set index pointer to first item in listbox.
        SoundAssignListBox.Items.Add(s)
        My.Settings.soundsel46 = s
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Pelnelia")
    End Sub

    Sub ListBoxT2_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxT2.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.All
    End Sub

    ''' <summary>
    ''' This is slot U2 and is saved to soundsel47. Same steps as R2.
    ''' </summary>
    Sub ListBoxU2_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxU2.DragDrop
        SelectionsCollageChk.CheckState = CheckState.Unchecked
        ListBoxU2.Items.Clear()
        Dim sFiles() As String = e.Data.GetData(DataFormats.FileDrop, True)
        For Each sFile As String In sFiles
            ListBoxU2.Items.Add(sFile)
        Next
        Dim MyArray(ListBoxU2.Items.Count - 1) As String ' Create the array.
        ListBoxU2.Items.CopyTo(MyArray, 0) ' Copy the contents of the listbox to the array, remember listboxes are zero based ranges.

        Dim s As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", MyArray) ' Join all items in the array together in a string separted by commas.
        ListBoxU2.SelectedIndex = "0" ' set index pointer to first item in listbox.
        SoundAssignListBox.Items.Add(s)
        My.Settings.soundsel47 = s
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Pelnelia")

    End Sub

    Sub ListBoxU2_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxU2.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.All
    End Sub

    ''' <summary>
    ''' This is slot V2 and is saved to soundsel48. Same steps as R2.
    ''' </summary>
    Sub ListBoxV2_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxV2.DragDrop
        SelectionsCollageChk.CheckState = CheckState.Unchecked
        ListBoxV2.Items.Clear()
        Dim sFiles() As String = e.Data.GetData(DataFormats.FileDrop, True)
        For Each sFile As String In sFiles
            ListBoxV2.Items.Add(sFile)
        Next
        Dim MyArray(ListBoxV2.Items.Count - 1) As String ' Create the array.
        ListBoxV2.Items.CopyTo(MyArray, 0) ' Copy the contents of the listbox to the array, remember listboxes are zero based ranges.

        Dim s As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", MyArray) ' Join all items in the array together in a string separted by commas.
        ListBoxV2.SelectedIndex = "0" ' set index pointer to first item in listbox.
        SoundAssignListBox.Items.Add(s)
        My.Settings.soundsel48 = s
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Pelnelia")

    End Sub

    Sub ListBoxV2_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxV2.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.All
    End Sub

    ''' <summary>
    ''' This is slot W2 and is saved to soundsel49. Same steps as R2.
    ''' </summary>
    Sub ListBoxW2_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxW2.DragDrop
        SelectionsCollageChk.CheckState = CheckState.Unchecked
        ListBoxW2.Items.Clear()
        Dim sFiles() As String = e.Data.GetData(DataFormats.FileDrop, True)
        For Each sFile As String In sFiles
            ListBoxW2.Items.Add(sFile)
        Next
        Dim MyArray(ListBoxW2.Items.Count - 1) As String ' Create the array.
        ListBoxW2.Items.CopyTo(MyArray, 0) ' Copy the contents of the listbox to the array, remember listboxes are zero based ranges.

        Dim s As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", MyArray) ' Join all items in the array together in a string separted by commas.
        ListBoxW2.SelectedIndex = "0" ' set index pointer to first item in listbox.
        SoundAssignListBox.Items.Add(s)
        My.Settings.soundsel49 = s
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Pelnelia")

    End Sub

    Sub ListBoxW2_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxW2.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.All
    End Sub

    ''' <summary>
    ''' This is slot X2 and is saved to soundsel50. Same steps as R2.
    ''' </summary>
    Sub ListBoxX2_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxX2.DragDrop
        SelectionsCollageChk.CheckState = CheckState.Unchecked
        ListBoxX2.Items.Clear()
        Dim sFiles() As String = e.Data.GetData(DataFormats.FileDrop, True)
        For Each sFile As String In sFiles
            ListBoxX2.Items.Add(sFile)
        Next
        Dim MyArray(ListBoxX2.Items.Count - 1) As String ' Create the array.
        ListBoxX2.Items.CopyTo(MyArray, 0) ' Copy the contents of the listbox to the array, remember listboxes are zero based ranges.

        Dim s As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", MyArray) ' Join all items in the array together in a string separted by commas.
        ListBoxX2.SelectedIndex = "0" ' set index pointer to first item in listbox.
        SoundAssignListBox.Items.Add(s)
        My.Settings.soundsel50 = s
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Pelnelia")

    End Sub

    Sub ListBoxX2_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxX2.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.All
    End Sub

    ''' <summary>
    ''' This is slot Y2 and is saved to soundsel51. Same steps as R2.
    ''' </summary>
    Sub ListBoxY2_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxY2.DragDrop
        SelectionsCollageChk.CheckState = CheckState.Unchecked
        ListBoxY2.Items.Clear()
        Dim sFiles() As String = e.Data.GetData(DataFormats.FileDrop, True)
        For Each sFile As String In sFiles
            ListBoxY2.Items.Add(sFile)
        Next
        Dim MyArray(ListBoxY2.Items.Count - 1) As String ' Create the array.
        ListBoxY2.Items.CopyTo(MyArray, 0) ' Copy the contents of the listbox to the array, remember listboxes are zero based ranges.

        Dim s As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", MyArray) ' Join all items in the array together in a string separted by commas.
        ListBoxY2.SelectedIndex = "0" ' set index pointer to first item in listbox.
        SoundAssignListBox.Items.Add(s)
        My.Settings.soundsel51 = s
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Pelnelia")

    End Sub

    Sub ListBoxY2_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxY2.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.All
    End Sub

    ''' <summary>
    ''' This is slot Z2 and is saved to soundsel52. Same steps as R2.
    ''' </summary>
    Sub ListBoxZ2_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxZ2.DragDrop
        SelectionsCollageChk.CheckState = CheckState.Unchecked
        ListBoxZ2.Items.Clear()
        Dim sFiles() As String = e.Data.GetData(DataFormats.FileDrop, True)
        For Each sFile As String In sFiles
            ListBoxZ2.Items.Add(sFile)
        Next
        Dim MyArray(ListBoxZ2.Items.Count - 1) As String ' Create the array.
        ListBoxZ2.Items.CopyTo(MyArray, 0) ' Copy the contents of the listbox to the array, remember listboxes are zero based ranges.

        Dim s As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", MyArray) ' Join all items in the array together in a string separted by commas.
        ListBoxZ2.SelectedIndex = "0" ' set index pointer to first item in listbox.
        SoundAssignListBox.Items.Add(s)
        My.Settings.soundsel52 = s
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Pelnelia")

    End Sub

    Sub ListBoxZ2_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxZ2.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.All
    End Sub

    ''' <summary>
    ''' This is slot A3 and is saved to soundsel53. Same steps as R2.
    ''' </summary>
    Sub ListBoxA3_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxA3.DragDrop
        SelectionsCollageChk.CheckState = CheckState.Unchecked
        ListBoxA3.Items.Clear()
        Dim sFiles() As String = e.Data.GetData(DataFormats.FileDrop, True)
        For Each sFile As String In sFiles
            ListBoxA3.Items.Add(sFile)
        Next
        Dim MyArray(ListBoxA3.Items.Count - 1) As String ' Create the array.
        ListBoxA3.Items.CopyTo(MyArray, 0) ' Copy the contents of the listbox to the array, remember listboxes are zero based ranges.

        Dim s As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", MyArray) ' Join all items in the array together in a string separted by commas.
        ListBoxA3.SelectedIndex = "0" ' set index pointer to first item in listbox.
        SoundAssignListBox.Items.Add(s)
        My.Settings.soundsel53 = s
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Pelnelia")

    End Sub

    Sub ListBoxA3_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxA3.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.All
    End Sub

    ''' <summary>
    ''' This is slot B3 and is saved to soundsel54. Same steps as R2.
    ''' </summary>
    Sub ListBoxB3_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxB3.DragDrop
        SelectionsCollageChk.CheckState = CheckState.Unchecked
        ListBoxB3.Items.Clear()
        Dim sFiles() As String = e.Data.GetData(DataFormats.FileDrop, True)
        For Each sFile As String In sFiles
            ListBoxB3.Items.Add(sFile)
        Next
        Dim MyArray(ListBoxB3.Items.Count - 1) As String ' Create the array.
        ListBoxB3.Items.CopyTo(MyArray, 0) ' Copy the contents of the listbox to the array, remember listboxes are zero based ranges.

        Dim s As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", MyArray) ' Join all items in the array together in a string separted by commas.
        ListBoxB3.SelectedIndex = "0" ' set index pointer to first item in listbox.
        SoundAssignListBox.Items.Add(s)
        My.Settings.soundsel54 = s
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Pelnelia")

    End Sub

    Sub ListBoxB3_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxB3.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.All
    End Sub

    ''' <summary>
    ''' This is slot C3 and is saved to soundsel55. It is the last slot without a Try, so an empty
    ''' or failing drop throws to the caller.
    ''' </summary>
    Sub ListBoxC3_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxC3.DragDrop
        SelectionsCollageChk.CheckState = CheckState.Unchecked
        ListBoxC3.Items.Clear()
        Dim sFiles() As String = e.Data.GetData(DataFormats.FileDrop, True)
        For Each sFile As String In sFiles
            ListBoxC3.Items.Add(sFile)
        Next
        Dim MyArray(ListBoxC3.Items.Count - 1) As String ' Create the array.
        ListBoxC3.Items.CopyTo(MyArray, 0) ' Copy the contents of the listbox to the array, remember listboxes are zero based ranges.

        Dim s As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", MyArray) ' Join all items in the array together in a string separted by commas.
        ListBoxC3.SelectedIndex = "0" ' set index pointer to first item in listbox.
        SoundAssignListBox.Items.Add(s)
        My.Settings.soundsel55 = s
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Pelnelia")

    End Sub

    Sub ListBoxC3_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxC3.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.All
    End Sub

    ''' <summary>
    ''' This is slot D3 and is saved to soundsel56. The steps match R2, but they sit inside a Try
    ''' whose Catch ignores every error.
    ''' </summary>
    Sub ListBoxD3_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxD3.DragDrop

        ' The empty Catch swallows any exception from the steps below. No message is shown, and
        ' any step not yet reached is skipped, such as the Save or the notice. The checkbox and
        ' this list may already have changed by then. Handlers D3 through I3 work this way, while
        ' R2 through C3 let the exception escape.
        Try

            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ListBoxD3.Items.Clear()
            Dim sFiles() As String = e.Data.GetData(DataFormats.FileDrop, True)
            For Each sFile As String In sFiles
                ListBoxD3.Items.Add(sFile)
            Next
            Dim MyArray(ListBoxD3.Items.Count - 1) As String ' Create the array.
            ListBoxD3.Items.CopyTo(MyArray, 0) ' Copy the contents of the listbox to the array, remember listboxes are zero based ranges.

            Dim s As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", MyArray) ' Join all items in the array together in a string separted by commas.
            ' On an empty list this throws, and the Catch then skips the save and the notice
            ' without a message.
            ListBoxD3.SelectedIndex = "0" ' set index pointer to first item in listbox.
            SoundAssignListBox.Items.Add(s)
            My.Settings.soundsel56 = s
            ' If Save throws here, the Catch hides it and no notice appears, although the
            ' in-memory setting already holds the new value.
            My.Settings.Save()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Pelnelia")

        Catch
        End Try

    End Sub

    Sub ListBoxD3_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxD3.DragOver
        Try
            ' If reading the drag data throws, the Catch leaves Effect as it was, so the drop is
            ' not allowed and no error shows.
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.All
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' This is slot E3 and is saved to soundsel57. Same steps and error handling as D3.
    ''' </summary>
    Sub ListBoxE3_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxE3.DragDrop

        Try

            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ListBoxE3.Items.Clear()
            Dim sFiles() As String = e.Data.GetData(DataFormats.FileDrop, True)
            For Each sFile As String In sFiles
                ListBoxE3.Items.Add(sFile)
            Next
            Dim MyArray(ListBoxE3.Items.Count - 1) As String ' Create the array.
            ListBoxE3.Items.CopyTo(MyArray, 0) ' Copy the contents of the listbox to the array, remember listboxes are zero based ranges.

            Dim s As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", MyArray) ' Join all items in the array together in a string separted by commas.
            ListBoxE3.SelectedIndex = "0" ' set index pointer to first item in listbox.
            SoundAssignListBox.Items.Add(s)
            My.Settings.soundsel57 = s
            My.Settings.Save()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Pelnelia")

        Catch
        End Try
    End Sub

    Sub ListBoxE3_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxE3.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.All
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' This is slot F3 and is saved to soundsel58. Same steps and error handling as D3.
    ''' </summary>
    Sub ListBoxF3_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxF3.DragDrop

        Try

            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ListBoxF3.Items.Clear()
            Dim sFiles() As String = e.Data.GetData(DataFormats.FileDrop, True)
            For Each sFile As String In sFiles
                ListBoxF3.Items.Add(sFile)
            Next
            Dim MyArray(ListBoxF3.Items.Count - 1) As String ' Create the array.
            ListBoxF3.Items.CopyTo(MyArray, 0) ' Copy the contents of the listbox to the array, remember listboxes are zero based ranges.

            Dim s As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", MyArray) ' Join all items in the array together in a string separted by commas.
            ListBoxF3.SelectedIndex = "0" ' set index pointer to first item in listbox.
            SoundAssignListBox.Items.Add(s)
            My.Settings.soundsel58 = s
            My.Settings.Save()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Pelnelia")

        Catch
        End Try
    End Sub

    Sub ListBoxF3_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxF3.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.All
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' This is slot G3 and is saved to soundsel59. Same steps and error handling as D3.
    ''' </summary>
    Sub ListBoxG3_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxG3.DragDrop

        Try

            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ListBoxG3.Items.Clear()
            Dim sFiles() As String = e.Data.GetData(DataFormats.FileDrop, True)
            For Each sFile As String In sFiles
                ListBoxG3.Items.Add(sFile)
            Next
            Dim MyArray(ListBoxG3.Items.Count - 1) As String ' Create the array.
            ListBoxG3.Items.CopyTo(MyArray, 0) ' Copy the contents of the listbox to the array, remember listboxes are zero based ranges.

            Dim s As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", MyArray) ' Join all items in the array together in a string separted by commas.
            ListBoxG3.SelectedIndex = "0" ' set index pointer to first item in listbox.
            SoundAssignListBox.Items.Add(s)
            My.Settings.soundsel59 = s
            My.Settings.Save()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Pelnelia")

        Catch
        End Try
    End Sub

    Sub ListBoxG3_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxG3.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.All
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' This is slot H3 and is saved to soundsel60. Same steps and error handling as D3.
    ''' </summary>
    Sub ListBoxH3_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxH3.DragDrop

        Try

            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ListBoxH3.Items.Clear()
            Dim sFiles() As String = e.Data.GetData(DataFormats.FileDrop, True)
            For Each sFile As String In sFiles
                ListBoxH3.Items.Add(sFile)
            Next
            Dim MyArray(ListBoxH3.Items.Count - 1) As String ' Create the array.
            ListBoxH3.Items.CopyTo(MyArray, 0) ' Copy the contents of the listbox to the array, remember listboxes are zero based ranges.

            Dim s As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", MyArray) ' Join all items in the array together in a string separted by commas.
            ListBoxH3.SelectedIndex = "0" ' set index pointer to first item in listbox.
            SoundAssignListBox.Items.Add(s)
            My.Settings.soundsel60 = s
            My.Settings.Save()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Pelnelia")

        Catch
        End Try
    End Sub

    Sub ListBoxH3_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxH3.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.All
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' This is slot I3 and is saved to soundsel61, the last of the eighteen. Same steps and error
    ''' handling as D3.
    ''' </summary>
    Sub ListBoxI3_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxI3.DragDrop

        Try

            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ListBoxI3.Items.Clear()
            Dim sFiles() As String = e.Data.GetData(DataFormats.FileDrop, True)
            For Each sFile As String In sFiles
                ListBoxI3.Items.Add(sFile)
            Next
            Dim MyArray(ListBoxI3.Items.Count - 1) As String ' Create the array.
            ' The array size above matches Count exactly, so CopyTo fills it with no empty entries
            ' left over.
            ListBoxI3.Items.CopyTo(MyArray, 0) ' Copy the contents of the listbox to the array, remember listboxes are zero based ranges.

            ' The same separator rule applies as for R2, so a drop of several files stores the
            ' warning text between the paths.
            Dim s As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", MyArray) ' Join all items in the array together in a string separted by commas.
            ListBoxI3.SelectedIndex = "0" ' set index pointer to first item in listbox.
            SoundAssignListBox.Items.Add(s)
            My.Settings.soundsel61 = s
            My.Settings.Save()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Pelnelia")

        Catch
        End Try
    End Sub

    Sub ListBoxI3_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxI3.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.All
        Catch
        End Try
    End Sub


End Class

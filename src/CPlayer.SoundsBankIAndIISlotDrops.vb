' Lets the user assign sound files to fifteen slots, numbered 10 through 24, by dragging files
' onto list boxes lettered J through X. For each slot, a DragOver handler accepts only file-drop
' data and a DragDrop handler replaces the list box contents with the dropped paths. That handler
' joins the paths into one line, appends it to SoundAssignListBox and saves it to the matching
' soundselNN setting. A Click handler shrinks the box to 80 by 15 and shows the matching
' AssignNameNN control. Each drop handler also unchecks SelectionsCollageChk, so the fifteen slots
' share that checkbox and the assignment list.
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Collapses slot 10's list box to an 80 by 15 strip and reveals AssignName10. Any exception
    ''' from either step is caught and discarded, so a click has no other visible effect.
    ''' </summary>
    Private Sub ListBoxJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxJ.Click
        Try
            Me.ListBoxJ.Size = New System.Drawing.Size(80, 15)
            Me.AssignName10.Visible = True
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Handles a file drop on slot 10. The order matters: the box is cleared first so it holds only
    ''' this drop's paths, those paths are read back out of the box, and only then is the joined
    ''' text shown, stored and confirmed.
    ''' </summary>
    Public Sub ListBoxJ_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxJ.DragDrop

        ' Unchecking happens before any other step, so it takes effect even if a later step in
        ' this handler throws.
        Me.SelectionsCollageChk.CheckState = CheckState.Unchecked
        Me.ListBoxJ.Items.Clear()
        ' The True argument permits conversion to the file-drop format, and the Object returned is
        ' assigned directly to a String array holding one full path per dropped item.
        Dim files() As String = e.Data.GetData(DataFormats.FileDrop, True)
        For Each fil As String In files
            Me.ListBoxJ.Items.Add(fil)
        Next
        ' A Visual Basic array declared with upper bound Count - 1 has exactly Count elements, so
        ' CopyTo from index 0 fills it with nothing left over; two dropped paths land in temp(0)
        ' and temp(1).
        Dim temp(Me.ListBoxJ.Items.Count - 1) As String
        Me.ListBoxJ.Items.CopyTo(temp, 0)
        Dim strLine As String
        ' Join places the bilingual warning only between paths, never before or after. One dropped
        ' file such as C:\s\a.wav yields just that path, but two files yield the first path, the
        ' warning separator, then the second path, so a multi-file drop is saved with the warning
        ' embedded in the value.
        strLine = Join(temp, _
        ",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,")
        ' CInt("0") converts the text to the integer 0, which selects the first dropped path.
        Me.ListBoxJ.SelectedIndex = CInt("0")
        ' SoundAssignListBox is appended to, never cleared here, so every drop on any slot adds
        ' another line, even when it repeats an earlier line exactly.
        SoundAssignListBox.Items.Add(strLine)
        ' Slot 10 writes soundsel10, and Save persists user settings so the assignment outlives a
        ' restart; the confirmation below appears only after Save returns.
        My.Settings.soundsel10 = strLine
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", _
                MsgBoxStyle.Information, _
                "Pelnelia")
    End Sub

    ''' <summary>
    ''' Sets Effect only while the dragged data offers file paths; for any other data Effect is left
    ''' as it arrived.
    ''' </summary>
    Public Sub ListBoxJ_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxJ.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        End If
    End Sub
    ''' <summary>
    ''' Slot 11 click: ListBoxK shrinks to 80 by 15 and AssignName11 is shown, with any exception
    ''' ignored.
    ''' </summary>
    Private Sub ListBoxK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxK.Click
        Try
            Me.ListBoxK.Size = New System.Drawing.Size(80, 15)
            Me.AssignName11.Visible = True
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Slot 11 drop. The letter K maps to the number 11 in both AssignName11 and soundsel11; a
    ''' copied handler must change all three names together or a drop would overwrite another slot's
    ''' setting.
    ''' </summary>
    Public Sub ListBoxK_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxK.DragDrop

        Me.SelectionsCollageChk.CheckState = CheckState.Unchecked
        Me.ListBoxK.Items.Clear()
        Dim files() As String = e.Data.GetData(DataFormats.FileDrop, True)
        For Each fil As String In files
            Me.ListBoxK.Items.Add(fil)
        Next
        Dim temp(Me.ListBoxK.Items.Count - 1) As String
        Me.ListBoxK.Items.CopyTo(temp, 0)
        Dim strLine As String
        strLine = Join(temp, _
        ",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,")
        Me.ListBoxK.SelectedIndex = CInt("0")
        SoundAssignListBox.Items.Add(strLine)
        ' Overwrites any earlier soundsel11 value, so only the latest drop on this slot is kept in
        ' settings.
        My.Settings.soundsel11 = strLine
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", _
                MsgBoxStyle.Information, _
                "Pelnelia")
    End Sub

    ''' <summary>
    ''' Allowing every effect only changes the drag cursor; the drop handler reads the paths and
    ''' neither copies nor moves any file.
    ''' </summary>
    Public Sub ListBoxK_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxK.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        End If
    End Sub

    ''' <summary>
    ''' Slot 12 click, pairing ListBoxL with AssignName12; it changes size and visibility only,
    ''' never items or settings.
    ''' </summary>
    Private Sub ListBoxL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxL.Click
        Try
            Me.ListBoxL.Size = New System.Drawing.Size(80, 15)
            Me.AssignName12.Visible = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Slot 12 drop, stored under soundsel12. No extension or type check is made, so any dropped
    ''' path, a folder included, is stored as given.
    ''' </summary>
    Public Sub ListBoxL_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxL.DragDrop

        Me.SelectionsCollageChk.CheckState = CheckState.Unchecked
        Me.ListBoxL.Items.Clear()
        Dim files() As String = e.Data.GetData(DataFormats.FileDrop, True)
        For Each fil As String In files
            Me.ListBoxL.Items.Add(fil)
        Next
        ' Three dropped paths give temp(0) through temp(2) and two copies of the warning separator
        ' in the joined line.
        Dim temp(Me.ListBoxL.Items.Count - 1) As String
        Me.ListBoxL.Items.CopyTo(temp, 0)
        Dim strLine As String
        strLine = Join(temp, _
        ",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,")
        Me.ListBoxL.SelectedIndex = CInt("0")
        SoundAssignListBox.Items.Add(strLine)
        My.Settings.soundsel12 = strLine
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", _
                MsgBoxStyle.Information, _
                "Pelnelia")
    End Sub

    ''' <summary>
    ''' File-drop gate for ListBoxL, identical in effect to the other slots' DragOver handlers.
    ''' </summary>
    Public Sub ListBoxL_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxL.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        End If
    End Sub
    ''' <summary>
    ''' Slot 13 click: ListBoxM becomes an 80 by 15 strip and AssignName13 becomes visible.
    ''' </summary>
    Private Sub ListBoxM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxM.Click
        Try
            Me.ListBoxM.Size = New System.Drawing.Size(80, 15)
            Me.AssignName13.Visible = True
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Slot 13 drop; whatever ListBoxM showed before, including an earlier drop, is replaced by
    ''' this drop's paths.
    ''' </summary>
    Public Sub ListBoxM_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxM.DragDrop

        Me.SelectionsCollageChk.CheckState = CheckState.Unchecked
        Me.ListBoxM.Items.Clear()
        Dim files() As String = e.Data.GetData(DataFormats.FileDrop, True)
        For Each fil As String In files
            Me.ListBoxM.Items.Add(fil)
        Next
        Dim temp(Me.ListBoxM.Items.Count - 1) As String
        Me.ListBoxM.Items.CopyTo(temp, 0)
        Dim strLine As String
        strLine = Join(temp, _
        ",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,")
        Me.ListBoxM.SelectedIndex = CInt("0")
        SoundAssignListBox.Items.Add(strLine)
        ' The same joined text goes to SoundAssignListBox and to soundsel13, so the visible line
        ' and the saved value match.
        My.Settings.soundsel13 = strLine
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", _
                MsgBoxStyle.Information, _
                "Pelnelia")
    End Sub

    ''' <summary>
    ''' ListBoxM accepts a drop only when file paths are present in the data.
    ''' </summary>
    Public Sub ListBoxM_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxM.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        End If
    End Sub
    ''' <summary>
    ''' Slot 14 click, showing AssignName14 after shrinking ListBoxN.
    ''' </summary>
    Private Sub ListBoxN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxN.Click
        Try
            Me.ListBoxN.Size = New System.Drawing.Size(80, 15)
            Me.AssignName14.Visible = True
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Slot 14 drop, saved as soundsel14 and confirmed by a modal information box whose message
    ''' puts the English and Spanish words for saved on lines separated by two carriage returns.
    ''' </summary>
    Public Sub ListBoxN_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxN.DragDrop

        Me.SelectionsCollageChk.CheckState = CheckState.Unchecked
        Me.ListBoxN.Items.Clear()
        Dim files() As String = e.Data.GetData(DataFormats.FileDrop, True)
        For Each fil As String In files
            Me.ListBoxN.Items.Add(fil)
        Next
        Dim temp(Me.ListBoxN.Items.Count - 1) As String
        Me.ListBoxN.Items.CopyTo(temp, 0)
        Dim strLine As String
        strLine = Join(temp, _
        ",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,")
        ' Selecting index 0 leaves the first dropped path highlighted in ListBoxN after the drop.
        Me.ListBoxN.SelectedIndex = CInt("0")
        SoundAssignListBox.Items.Add(strLine)
        My.Settings.soundsel14 = strLine
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", _
                MsgBoxStyle.Information, _
                "Pelnelia")
    End Sub

    ''' <summary>
    ''' File-drop check for ListBoxN.
    ''' </summary>
    Public Sub ListBoxN_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxN.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        End If
    End Sub
    ''' <summary>
    ''' Slot 15 click: resizes ListBoxO and shows AssignName15, discarding any exception.
    ''' </summary>
    Private Sub ListBoxO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxO.Click
        Try
            Me.ListBoxO.Size = New System.Drawing.Size(80, 15)
            Me.AssignName15.Visible = True
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Slot 15 drop, persisting to soundsel15; the message box blocks until dismissed, so this
    ''' handler returns only after the user confirms.
    ''' </summary>
    Public Sub ListBoxO_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxO.DragDrop

        Me.SelectionsCollageChk.CheckState = CheckState.Unchecked
        Me.ListBoxO.Items.Clear()
        Dim files() As String = e.Data.GetData(DataFormats.FileDrop, True)
        For Each fil As String In files
            Me.ListBoxO.Items.Add(fil)
        Next
        Dim temp(Me.ListBoxO.Items.Count - 1) As String
        Me.ListBoxO.Items.CopyTo(temp, 0)
        Dim strLine As String
        strLine = Join(temp, _
        ",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,")
        Me.ListBoxO.SelectedIndex = CInt("0")
        SoundAssignListBox.Items.Add(strLine)
        ' Settings are written and saved on every drop, even when the new line equals the stored
        ' one.
        My.Settings.soundsel15 = strLine
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", _
                MsgBoxStyle.Information, _
                "Pelnelia")
    End Sub

    ''' <summary>
    ''' Accepts file drops on ListBoxO; other data gets no effect from this handler.
    ''' </summary>
    Public Sub ListBoxO_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxO.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        End If
    End Sub
    ''' <summary>
    ''' Slot 16 click: ListBoxP to 80 by 15, AssignName16 shown.
    ''' </summary>
    Private Sub ListBoxP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxP.Click
        Try
            Me.ListBoxP.Size = New System.Drawing.Size(80, 15)
            Me.AssignName16.Visible = True
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Slot 16 drop, writing soundsel16. The clear-then-add sequence means the box always mirrors
    ''' exactly the paths of the most recent drop, in the order the drop supplied them.
    ''' </summary>
    Public Sub ListBoxP_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxP.DragDrop

        Me.SelectionsCollageChk.CheckState = CheckState.Unchecked
        Me.ListBoxP.Items.Clear()
        Dim files() As String = e.Data.GetData(DataFormats.FileDrop, True)
        For Each fil As String In files
            Me.ListBoxP.Items.Add(fil)
        Next
        Dim temp(Me.ListBoxP.Items.Count - 1) As String
        Me.ListBoxP.Items.CopyTo(temp, 0)
        Dim strLine As String
        strLine = Join(temp, _
        ",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,")
        Me.ListBoxP.SelectedIndex = CInt("0")
        SoundAssignListBox.Items.Add(strLine)
        ' Slot 16's setting receives the joined line exactly as built, separator text included
        ' when more than one path was dropped.
        My.Settings.soundsel16 = strLine
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", _
                MsgBoxStyle.Information, _
                "Pelnelia")
    End Sub

    Public Sub ListBoxP_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxP.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        End If
    End Sub
    ''' <summary>
    ''' Slot 17 click, revealing AssignName17 and shrinking ListBoxQ.
    ''' </summary>
    Private Sub ListBoxQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxQ.Click
        Try
            Me.ListBoxQ.Size = New System.Drawing.Size(80, 15)
            Me.AssignName17.Visible = True
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Slot 17 drop, saved to soundsel17; it follows the same clear, fill, join, store and confirm
    ''' steps as every other slot.
    ''' </summary>
    Public Sub ListBoxQ_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxQ.DragDrop

        Me.SelectionsCollageChk.CheckState = CheckState.Unchecked
        Me.ListBoxQ.Items.Clear()
        Dim files() As String = e.Data.GetData(DataFormats.FileDrop, True)
        For Each fil As String In files
            Me.ListBoxQ.Items.Add(fil)
        Next
        Dim temp(Me.ListBoxQ.Items.Count - 1) As String
        Me.ListBoxQ.Items.CopyTo(temp, 0)
        Dim strLine As String
        strLine = Join(temp, _
        ",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,")
        Me.ListBoxQ.SelectedIndex = CInt("0")
        SoundAssignListBox.Items.Add(strLine)
        ' Only soundsel17 changes here; the other slots' settings are untouched by this drop.
        My.Settings.soundsel17 = strLine
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", _
                MsgBoxStyle.Information, _
                "Pelnelia")
    End Sub

    Public Sub ListBoxQ_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxQ.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        End If
    End Sub
    ''' <summary>
    ''' Slot 18 click for ListBoxR and AssignName18.
    ''' </summary>
    Private Sub ListBoxR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxR.Click
        Try
            Me.ListBoxR.Size = New System.Drawing.Size(80, 15)
            Me.AssignName18.Visible = True
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Slot 18 drop, saved to soundsel18 and added as a new line in SoundAssignListBox.
    ''' </summary>
    Public Sub ListBoxR_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxR.DragDrop

        Me.SelectionsCollageChk.CheckState = CheckState.Unchecked
        Me.ListBoxR.Items.Clear()
        Dim files() As String = e.Data.GetData(DataFormats.FileDrop, True)
        For Each fil As String In files
            Me.ListBoxR.Items.Add(fil)
        Next
        Dim temp(Me.ListBoxR.Items.Count - 1) As String
        Me.ListBoxR.Items.CopyTo(temp, 0)
        Dim strLine As String
        strLine = Join(temp, _
        ",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,")
        Me.ListBoxR.SelectedIndex = CInt("0")
        SoundAssignListBox.Items.Add(strLine)
        ' The joined text of ListBoxR's paths is what soundsel18 holds afterward.
        My.Settings.soundsel18 = strLine
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", _
                MsgBoxStyle.Information, _
                "Pelnelia")
    End Sub

    Public Sub ListBoxR_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxR.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        End If
    End Sub
    ''' <summary>
    ''' Slot 19 click: ListBoxS shrinks and AssignName19 appears.
    ''' </summary>
    Private Sub ListBoxS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxS.Click
        Try
            Me.ListBoxS.Size = New System.Drawing.Size(80, 15)
            Me.AssignName19.Visible = True
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Slot 19 drop, stored as soundsel19; SelectionsCollageChk is unchecked here just as in every
    ''' other slot's drop.
    ''' </summary>
    Public Sub ListBoxS_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxS.DragDrop

        Me.SelectionsCollageChk.CheckState = CheckState.Unchecked
        Me.ListBoxS.Items.Clear()
        Dim files() As String = e.Data.GetData(DataFormats.FileDrop, True)
        For Each fil As String In files
            Me.ListBoxS.Items.Add(fil)
        Next
        Dim temp(Me.ListBoxS.Items.Count - 1) As String
        Me.ListBoxS.Items.CopyTo(temp, 0)
        Dim strLine As String
        strLine = Join(temp, _
        ",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,")
        Me.ListBoxS.SelectedIndex = CInt("0")
        SoundAssignListBox.Items.Add(strLine)
        My.Settings.soundsel19 = strLine
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", _
                MsgBoxStyle.Information, _
                "Pelnelia")
    End Sub

    ''' <summary>
    ''' File-drop gate for ListBoxS.
    ''' </summary>
    Public Sub ListBoxS_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxS.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        End If
    End Sub
    ''' <summary>
    ''' Slot 20 click for ListBoxT, showing AssignName20.
    ''' </summary>
    Private Sub ListBoxT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxT.Click
        Try
            Me.ListBoxT.Size = New System.Drawing.Size(80, 15)
            Me.AssignName20.Visible = True
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Slot 20 drop, persisted to soundsel20 and confirmed with the bilingual message.
    ''' </summary>
    Public Sub ListBoxT_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxT.DragDrop

        Me.SelectionsCollageChk.CheckState = CheckState.Unchecked
        Me.ListBoxT.Items.Clear()
        Dim files() As String = e.Data.GetData(DataFormats.FileDrop, True)
        For Each fil As String In files
            Me.ListBoxT.Items.Add(fil)
        Next
        Dim temp(Me.ListBoxT.Items.Count - 1) As String
        Me.ListBoxT.Items.CopyTo(temp, 0)
        Dim strLine As String
        strLine = Join(temp, _
        ",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,")
        Me.ListBoxT.SelectedIndex = CInt("0")
        SoundAssignListBox.Items.Add(strLine)
        ' Replaces the previous soundsel20 value outright; nothing is merged.
        My.Settings.soundsel20 = strLine
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", _
                MsgBoxStyle.Information, _
                "Pelnelia")
    End Sub

    Public Sub ListBoxT_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxT.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        End If
    End Sub
    ''' <summary>
    ''' Slot 21 click: ListBoxU to 80 by 15, AssignName21 visible.
    ''' </summary>
    Private Sub ListBoxU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxU.Click
        Try
            Me.ListBoxU.Size = New System.Drawing.Size(80, 15)
            Me.AssignName21.Visible = True
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Slot 21 drop, saved to soundsel21.
    ''' </summary>
    Public Sub ListBoxU_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxU.DragDrop

        Me.SelectionsCollageChk.CheckState = CheckState.Unchecked
        Me.ListBoxU.Items.Clear()
        Dim files() As String = e.Data.GetData(DataFormats.FileDrop, True)
        For Each fil As String In files
            Me.ListBoxU.Items.Add(fil)
        Next
        Dim temp(Me.ListBoxU.Items.Count - 1) As String
        Me.ListBoxU.Items.CopyTo(temp, 0)
        Dim strLine As String
        strLine = Join(temp, _
        ",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,")
        Me.ListBoxU.SelectedIndex = CInt("0")
        SoundAssignListBox.Items.Add(strLine)
        ' The save happens before the confirmation box is shown, so the value is already stored
        ' while the message is up.
        My.Settings.soundsel21 = strLine
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", _
                MsgBoxStyle.Information, _
                "Pelnelia")
    End Sub

    Public Sub ListBoxU_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxU.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        End If
    End Sub
    ''' <summary>
    ''' Slot 22 click for ListBoxV and AssignName22.
    ''' </summary>
    Private Sub ListBoxV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxV.Click
        Try
            Me.ListBoxV.Size = New System.Drawing.Size(80, 15)
            Me.AssignName22.Visible = True
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Slot 22 drop, written to soundsel22; dropping the same file twice adds two identical lines
    ''' to SoundAssignListBox but leaves one value in the setting.
    ''' </summary>
    Public Sub ListBoxV_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxV.DragDrop

        Me.SelectionsCollageChk.CheckState = CheckState.Unchecked
        Me.ListBoxV.Items.Clear()
        Dim files() As String = e.Data.GetData(DataFormats.FileDrop, True)
        For Each fil As String In files
            Me.ListBoxV.Items.Add(fil)
        Next
        Dim temp(Me.ListBoxV.Items.Count - 1) As String
        Me.ListBoxV.Items.CopyTo(temp, 0)
        Dim strLine As String
        strLine = Join(temp, _
        ",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,")
        Me.ListBoxV.SelectedIndex = CInt("0")
        SoundAssignListBox.Items.Add(strLine)
        My.Settings.soundsel22 = strLine
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", _
                MsgBoxStyle.Information, _
                "Pelnelia")
    End Sub

    ''' <summary>
    ''' File-drop gate for ListBoxV.
    ''' </summary>
    Public Sub ListBoxV_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxV.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        End If
    End Sub
    ''' <summary>
    ''' Slot 23 click: resizes ListBoxW and shows AssignName23.
    ''' </summary>
    Private Sub ListBoxW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxW.Click
        Try
            Me.ListBoxW.Size = New System.Drawing.Size(80, 15)
            Me.AssignName23.Visible = True
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Slot 23 drop, persisted under soundsel23.
    ''' </summary>
    Public Sub ListBoxW_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxW.DragDrop

        Me.SelectionsCollageChk.CheckState = CheckState.Unchecked
        Me.ListBoxW.Items.Clear()
        Dim files() As String = e.Data.GetData(DataFormats.FileDrop, True)
        For Each fil As String In files
            Me.ListBoxW.Items.Add(fil)
        Next
        Dim temp(Me.ListBoxW.Items.Count - 1) As String
        Me.ListBoxW.Items.CopyTo(temp, 0)
        Dim strLine As String
        strLine = Join(temp, _
        ",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,")
        Me.ListBoxW.SelectedIndex = CInt("0")
        SoundAssignListBox.Items.Add(strLine)
        My.Settings.soundsel23 = strLine
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", _
                MsgBoxStyle.Information, _
                "Pelnelia")
    End Sub

    ''' <summary>
    ''' Accepts only file-drop data over ListBoxW.
    ''' </summary>
    Public Sub ListBoxW_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxW.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        End If
    End Sub
    ''' <summary>
    ''' Slot 24 click, the last slot: ListBoxX shrinks and AssignName24 is shown.
    ''' </summary>
    Private Sub ListBoxX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxX.Click
        Try
            Me.ListBoxX.Size = New System.Drawing.Size(80, 15)
            Me.AssignName24.Visible = True
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Slot 24 drop, saved to soundsel24, the highest-numbered setting this class writes.
    ''' </summary>
    Public Sub ListBoxX_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxX.DragDrop

        Me.SelectionsCollageChk.CheckState = CheckState.Unchecked
        Me.ListBoxX.Items.Clear()
        Dim files() As String = e.Data.GetData(DataFormats.FileDrop, True)
        For Each fil As String In files
            Me.ListBoxX.Items.Add(fil)
        Next
        Dim temp(Me.ListBoxX.Items.Count - 1) As String
        Me.ListBoxX.Items.CopyTo(temp, 0)
        Dim strLine As String
        strLine = Join(temp, _
        ",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,")
        Me.ListBoxX.SelectedIndex = CInt("0")
        SoundAssignListBox.Items.Add(strLine)
        ' Slot 24's letter X maps to soundsel24, continuing the J-to-10 pairing through the final
        ' slot.
        My.Settings.soundsel24 = strLine
        My.Settings.Save()
        MsgBox("Saved." & vbCr & vbCr & "Guardado.", _
                MsgBoxStyle.Information, _
                "Pelnelia")
    End Sub

    ''' <summary>
    ''' File-drop gate for ListBoxX, the last of the fifteen slots.
    ''' </summary>
    Public Sub ListBoxX_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxX.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        End If
    End Sub
End Class

' Lets the user attach a chosen file path to each of the slots lettered O through Z, and pick
' letters for name positions 3 to 6, keeping the form's controls in step with those choices. Each
' of the twelve Click handlers shows the shared OpenFileDialog1. On a pick, it writes the path to
' one numbered setting, from soundsel15 for O up to soundsel26 for Z, which is the letter's place
' in the alphabet. It then saves the settings at once, appends the path to that letter's list box
' and to SoundAssignListBox, and clears SelectionsCollageChk. The four SelectedIndexChanged
' handlers turn a combo index from 0 to 25 into a letter from A to Z, write it into an NL control
' and copy it to the matching sb control, which is then shown. The only state these handlers share
' is the one dialog, the settings store and the form's controls.
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Slot O is the 15th letter, so it writes soundsel15. Every handler down to Z follows the same
    ''' steps: set up and show the dialog, then on a pick store, list and confirm the path. Any
    ''' exception inside the Try, whether from the dialog, the settings save or the controls, lands
    ''' in the empty Catch. The handler then returns with no message, and any steps that ran before
    ''' the failure stay done.
    ''' </summary>
    Sub listboxbtnO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnO.Click
        Try
            ' Title and Filter are set on every click because the Cancel branch calls Reset, which
            ' puts the dialog's properties back to their defaults. Without these lines, the next
            ' dialog would open with the default title and filter.
            OpenFileDialog1.Title = "CPlayer Selections"
            ' The filter pairs the label "All Files " with the pattern *.*, so any file type can
            ' be chosen.
            OpenFileDialog1.Filter = "All Files |*.*"
            ' Only Cancel is tested. Any other result, which for an open-file dialog means OK,
            ' takes the Else path with FileName holding the full chosen path.
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ' Reset also clears FileName, so a cancelled pick leaves no stale path for the
                ' next dialog, and neither the settings nor any list changes.
                OpenFileDialog1.Reset()
            Else
                ' Changing CheckState raises the checkbox's state-change events when the state
                ' really changes. Any handler wired to them therefore runs before the new path is
                ' stored.
                SelectionsCollageChk.CheckState = CheckState.Unchecked
                ' The setting keeps only the latest pick for slot O, while ListBoxO keeps every
                ' pick. After two picks, the setting holds the second path and the list holds
                ' both.
                My.Settings.soundsel15 = OpenFileDialog1.FileName
                ' Save writes the user settings straight away, so the choice is kept even if the
                ' form never saves again.
                My.Settings.Save()
                ListBoxO.Items.Add(OpenFileDialog1.FileName)
                ' Count is read after the Add, so the new path is the last entry at index Count -
                ' 1. With two earlier entries, Count becomes 3 and index 2 is selected. Picking
                ' the same file again adds a second, identical entry.
                ListBoxO.SelectedIndex = ListBoxO.Items.Count - 1
                ' SoundAssignListBox gets the path twice: first as its Text, then as a new item.
                ' It therefore collects picks from all twelve slots in the order they are made,
                ' duplicates included.
                SoundAssignListBox.Text = OpenFileDialog1.FileName
                SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
                ' The confirmation only appears after the save and both list updates have
                ' succeeded. An exception in any earlier step skips it.
                MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot P is the 16th letter, so it maps to soundsel16 and ListBoxP. The steps match the O
    ''' handler one for one.
    ''' </summary>
    Sub listboxbtnP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnP.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ' Whichever handler resets the dialog after a cancel clears the one shared
                ' instance, so every handler must set Title and Filter again before showing it.
                OpenFileDialog1.Reset()
            Else
                SelectionsCollageChk.CheckState = CheckState.Unchecked
                ' Each slot writes its own setting, so picks in different slots never overwrite
                ' each other. Only a later pick in slot P replaces soundsel16.
                My.Settings.soundsel16 = OpenFileDialog1.FileName
                My.Settings.Save()
                ListBoxP.Items.Add(OpenFileDialog1.FileName)
                ListBoxP.SelectedIndex = ListBoxP.Items.Count - 1
                SoundAssignListBox.Text = OpenFileDialog1.FileName
                SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
                MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot Q is the 17th letter, giving soundsel17 and ListBoxQ.
    ''' </summary>
    Sub listboxbtnQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnQ.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
            Else
                SelectionsCollageChk.CheckState = CheckState.Unchecked
                My.Settings.soundsel17 = OpenFileDialog1.FileName
                My.Settings.Save()
                ListBoxQ.Items.Add(OpenFileDialog1.FileName)
                ' Selecting the last index moves the highlight to the newest path, even when an
                ' older entry with the same text is already in ListBoxQ.
                ListBoxQ.SelectedIndex = ListBoxQ.Items.Count - 1
                SoundAssignListBox.Text = OpenFileDialog1.FileName
                SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
                MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot R is the 18th letter, giving soundsel18 and ListBoxR.
    ''' </summary>
    Sub listboxbtnR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnR.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
            Else
                SelectionsCollageChk.CheckState = CheckState.Unchecked
                ' Assigning the setting only changes it in memory; the Save on the next line is
                ' what writes it out.
                My.Settings.soundsel18 = OpenFileDialog1.FileName
                My.Settings.Save()
                ListBoxR.Items.Add(OpenFileDialog1.FileName)
                ListBoxR.SelectedIndex = ListBoxR.Items.Count - 1
                SoundAssignListBox.Text = OpenFileDialog1.FileName
                SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
                MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot S is the 19th letter, giving soundsel19 and ListBoxS.
    ''' </summary>
    Sub listboxbtnS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnS.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
            Else
                ' SelectionsCollageChk is cleared only on a successful pick; a cancel leaves it as
                ' it was.
                SelectionsCollageChk.CheckState = CheckState.Unchecked
                My.Settings.soundsel19 = OpenFileDialog1.FileName
                My.Settings.Save()
                ListBoxS.Items.Add(OpenFileDialog1.FileName)
                ListBoxS.SelectedIndex = ListBoxS.Items.Count - 1
                SoundAssignListBox.Text = OpenFileDialog1.FileName
                SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
                MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot T is the 20th letter, giving soundsel20 and ListBoxT.
    ''' </summary>
    Sub listboxbtnT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnT.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
            Else
                SelectionsCollageChk.CheckState = CheckState.Unchecked
                My.Settings.soundsel20 = OpenFileDialog1.FileName
                My.Settings.Save()
                ' ListBoxT grows by one entry per pick and is never trimmed here, so its length
                ' equals the number of successful picks made in slot T.
                ListBoxT.Items.Add(OpenFileDialog1.FileName)
                ListBoxT.SelectedIndex = ListBoxT.Items.Count - 1
                SoundAssignListBox.Text = OpenFileDialog1.FileName
                SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
                MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot U is the 21st letter, giving soundsel21 and ListBoxU.
    ''' </summary>
    Sub listboxbtnU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnU.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
            Else
                SelectionsCollageChk.CheckState = CheckState.Unchecked
                My.Settings.soundsel21 = OpenFileDialog1.FileName
                My.Settings.Save()
                ListBoxU.Items.Add(OpenFileDialog1.FileName)
                ListBoxU.SelectedIndex = ListBoxU.Items.Count - 1
                SoundAssignListBox.Text = OpenFileDialog1.FileName
                SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
                MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot V is the 22nd letter, giving soundsel22 and ListBoxV.
    ''' </summary>
    Sub listboxbtnV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnV.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
            Else
                SelectionsCollageChk.CheckState = CheckState.Unchecked
                ' If Save throws, the Catch swallows the error and ListBoxV and SoundAssignListBox
                ' are not updated, though the in-memory setting already holds the new path.
                My.Settings.soundsel22 = OpenFileDialog1.FileName
                My.Settings.Save()
                ListBoxV.Items.Add(OpenFileDialog1.FileName)
                ListBoxV.SelectedIndex = ListBoxV.Items.Count - 1
                SoundAssignListBox.Text = OpenFileDialog1.FileName
                SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
                MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot W is the 23rd letter, giving soundsel23 and ListBoxW.
    ''' </summary>
    Sub listboxbtnW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnW.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
            Else
                SelectionsCollageChk.CheckState = CheckState.Unchecked
                My.Settings.soundsel23 = OpenFileDialog1.FileName
                My.Settings.Save()
                ListBoxW.Items.Add(OpenFileDialog1.FileName)
                ListBoxW.SelectedIndex = ListBoxW.Items.Count - 1
                SoundAssignListBox.Text = OpenFileDialog1.FileName
                SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
                MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot X is the 24th letter, giving soundsel24 and ListBoxX.
    ''' </summary>
    Sub listboxbtnX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnX.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
            Else
                SelectionsCollageChk.CheckState = CheckState.Unchecked
                My.Settings.soundsel24 = OpenFileDialog1.FileName
                My.Settings.Save()
                ListBoxX.Items.Add(OpenFileDialog1.FileName)
                ListBoxX.SelectedIndex = ListBoxX.Items.Count - 1
                SoundAssignListBox.Text = OpenFileDialog1.FileName
                SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
                MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot Y is the 25th letter, giving soundsel25 and ListBoxY.
    ''' </summary>
    Sub listboxbtnY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnY.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
            Else
                SelectionsCollageChk.CheckState = CheckState.Unchecked
                My.Settings.soundsel25 = OpenFileDialog1.FileName
                My.Settings.Save()
                ListBoxY.Items.Add(OpenFileDialog1.FileName)
                ListBoxY.SelectedIndex = ListBoxY.Items.Count - 1
                SoundAssignListBox.Text = OpenFileDialog1.FileName
                SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
                MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot Z is the 26th letter, giving soundsel26 and ListBoxZ, the last of the twelve slots.
    ''' </summary>
    Sub listboxbtnZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnZ.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
            Else
                SelectionsCollageChk.CheckState = CheckState.Unchecked
                My.Settings.soundsel26 = OpenFileDialog1.FileName
                My.Settings.Save()
                ListBoxZ.Items.Add(OpenFileDialog1.FileName)
                ListBoxZ.SelectedIndex = ListBoxZ.Items.Count - 1
                SoundAssignListBox.Text = OpenFileDialog1.FileName
                SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
                ' The same two-language confirmation is shown by every slot, so it does not say
                ' which slot was saved.
                MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
            End If
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Turns ComboBox4's chosen index into a capital letter for position 4. Index i gives the
    ''' letter at place i + 1 in the alphabet, the same as Chr(65 + i): index 0 gives A (65) and
    ''' index 25 gives Z (90). The letter depends only on the index, not on the item's text, so
    ''' reordering the combo's items changes which letter a row produces.
    ''' </summary>
    Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        ' SelectedIndex is -1 when the selection is cleared. That value, and any index above 25,
        ' matches no Case, so NL4 and sb4 keep their previous text and visibility.
        Select Case (ComboBox4.SelectedIndex)
            Case (0)
                ' NL4 is written first and sb4 copies it, so after any handled index the two show
                ' the same letter.
                NL4.Text = "A"
                sb4.Text = NL4.Text
                ' sb4 is only ever made visible here, never hidden, so once a letter has been
                ' picked it stays shown.
                sb4.Visible = True
            Case (1)
                NL4.Text = "B"
                sb4.Text = NL4.Text
                sb4.Visible = True
            Case (2)
                NL4.Text = "C"
                sb4.Text = NL4.Text
                sb4.Visible = True
            Case (3)
                ' Index 3 lands here: 65 + 3 = 68, which is D.
                NL4.Text = "D"
                sb4.Text = NL4.Text
                sb4.Visible = True
            Case (4)
                NL4.Text = "E"
                sb4.Text = NL4.Text
                sb4.Visible = True
            Case (5)
                NL4.Text = "F"
                sb4.Text = NL4.Text
                sb4.Visible = True
            Case (6)
                NL4.Text = "G"
                sb4.Text = NL4.Text
                sb4.Visible = True
            Case (7)
                NL4.Text = "H"
                sb4.Text = NL4.Text
                sb4.Visible = True
            Case (8)
                NL4.Text = "I"
                sb4.Text = NL4.Text
                sb4.Visible = True
            Case (9)
                NL4.Text = "J"
                sb4.Text = NL4.Text
                sb4.Visible = True
            Case (10)
                NL4.Text = "K"
                sb4.Text = NL4.Text
                sb4.Visible = True
            Case (11)
                NL4.Text = "L"
                sb4.Text = NL4.Text
                sb4.Visible = True
            Case (12)
                NL4.Text = "M"
                sb4.Text = NL4.Text
                sb4.Visible = True
            Case (13)
                NL4.Text = "N"
                sb4.Text = NL4.Text
                sb4.Visible = True
            Case (14)
                NL4.Text = "O"
                sb4.Text = NL4.Text
                sb4.Visible = True
            Case (15)
                NL4.Text = "P"
                sb4.Text = NL4.Text
                sb4.Visible = True
            Case (16)
                NL4.Text = "Q"
                sb4.Text = NL4.Text
                sb4.Visible = True
            Case (17)
                NL4.Text = "R"
                sb4.Text = NL4.Text
                sb4.Visible = True
            Case (18)
                NL4.Text = "S"
                sb4.Text = NL4.Text
                sb4.Visible = True
            Case (19)
                NL4.Text = "T"
                sb4.Text = NL4.Text
                sb4.Visible = True
            Case (20)
                NL4.Text = "U"
                sb4.Text = NL4.Text
                sb4.Visible = True
            Case (21)
                NL4.Text = "V"
                sb4.Text = NL4.Text
                sb4.Visible = True
            Case (22)
                NL4.Text = "W"
                sb4.Text = NL4.Text
                sb4.Visible = True
            Case (23)
                NL4.Text = "X"
                sb4.Text = NL4.Text
                sb4.Visible = True
            Case (24)
                NL4.Text = "Y"
                sb4.Text = NL4.Text
                sb4.Visible = True
            Case (25)
                ' Index 25 is the highest value handled, so a 27th item in ComboBox4 would fall
                ' through with no change.
                NL4.Text = "Z"
                sb4.Text = NL4.Text
                sb4.Visible = True
        End Select
    End Sub
    ''' <summary>
    ''' This does the same index-to-letter mapping for position 3, writing NL3 and then mirroring it
    ''' into sb3. Each combo drives only its own NL and sb pair, so the four positions never affect
    ''' one another.
    ''' </summary>
    Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        ' A cleared selection at -1 leaves NL3 and sb3 untouched, and so does any index past 25.
        Select Case (ComboBox3.SelectedIndex)
            Case (0)
                NL3.Text = "A"
                sb3.Text = NL3.Text
                ' Showing sb3 on every handled index means it appears the first time any letter is
                ' picked for position 3.
                sb3.Visible = True
            Case (1)
                NL3.Text = "B"
                sb3.Text = NL3.Text
                sb3.Visible = True
            Case (2)
                NL3.Text = "C"
                sb3.Text = NL3.Text
                sb3.Visible = True
            Case (3)
                NL3.Text = "D"
                sb3.Text = NL3.Text
                sb3.Visible = True
            Case (4)
                NL3.Text = "E"
                sb3.Text = NL3.Text
                sb3.Visible = True
            Case (5)
                NL3.Text = "F"
                sb3.Text = NL3.Text
                sb3.Visible = True
            Case (6)
                NL3.Text = "G"
                sb3.Text = NL3.Text
                sb3.Visible = True
            Case (7)
                NL3.Text = "H"
                sb3.Text = NL3.Text
                sb3.Visible = True
            Case (8)
                NL3.Text = "I"
                sb3.Text = NL3.Text
                sb3.Visible = True
            Case (9)
                NL3.Text = "J"
                sb3.Text = NL3.Text
                sb3.Visible = True
            Case (10)
                NL3.Text = "K"
                sb3.Text = NL3.Text
                sb3.Visible = True
            Case (11)
                NL3.Text = "L"
                sb3.Text = NL3.Text
                sb3.Visible = True
            Case (12)
                NL3.Text = "M"
                sb3.Text = NL3.Text
                sb3.Visible = True
            Case (13)
                ' Index 13 gives 65 + 13 = 78, which is N.
                NL3.Text = "N"
                sb3.Text = NL3.Text
                sb3.Visible = True
            Case (14)
                NL3.Text = "O"
                sb3.Text = NL3.Text
                sb3.Visible = True
            Case (15)
                NL3.Text = "P"
                sb3.Text = NL3.Text
                sb3.Visible = True
            Case (16)
                NL3.Text = "Q"
                sb3.Text = NL3.Text
                sb3.Visible = True
            Case (17)
                NL3.Text = "R"
                sb3.Text = NL3.Text
                sb3.Visible = True
            Case (18)
                NL3.Text = "S"
                sb3.Text = NL3.Text
                sb3.Visible = True
            Case (19)
                NL3.Text = "T"
                sb3.Text = NL3.Text
                sb3.Visible = True
            Case (20)
                NL3.Text = "U"
                sb3.Text = NL3.Text
                sb3.Visible = True
            Case (21)
                NL3.Text = "V"
                sb3.Text = NL3.Text
                sb3.Visible = True
            Case (22)
                NL3.Text = "W"
                sb3.Text = NL3.Text
                sb3.Visible = True
            Case (23)
                NL3.Text = "X"
                sb3.Text = NL3.Text
                sb3.Visible = True
            Case (24)
                NL3.Text = "Y"
                sb3.Text = NL3.Text
                sb3.Visible = True
            Case (25)
                NL3.Text = "Z"
                sb3.Text = NL3.Text
                sb3.Visible = True
        End Select
    End Sub
    ''' <summary>
    ''' This maps the index to a letter for position 5 through NL5 and sb5, with the same 0 to 25
    ''' range and no reaction to other indexes.
    ''' </summary>
    Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        Select Case (ComboBox5.SelectedIndex)
            Case (0)
                NL5.Text = "A"
                ' sb5 takes its text from NL5 rather than from the literal, so both always hold
                ' one value for a handled index.
                sb5.Text = NL5.Text
                sb5.Visible = True
            Case (1)
                NL5.Text = "B"
                sb5.Text = NL5.Text
                sb5.Visible = True
            Case (2)
                NL5.Text = "C"
                sb5.Text = NL5.Text
                sb5.Visible = True
            Case (3)
                NL5.Text = "D"
                sb5.Text = NL5.Text
                sb5.Visible = True
            Case (4)
                NL5.Text = "E"
                sb5.Text = NL5.Text
                sb5.Visible = True
            Case (5)
                NL5.Text = "F"
                sb5.Text = NL5.Text
                sb5.Visible = True
            Case (6)
                NL5.Text = "G"
                sb5.Text = NL5.Text
                sb5.Visible = True
            Case (7)
                NL5.Text = "H"
                sb5.Text = NL5.Text
                sb5.Visible = True
            Case (8)
                NL5.Text = "I"
                sb5.Text = NL5.Text
                sb5.Visible = True
            Case (9)
                NL5.Text = "J"
                sb5.Text = NL5.Text
                sb5.Visible = True
            Case (10)
                ' Index 10 gives 65 + 10 = 75, which is K.
                NL5.Text = "K"
                sb5.Text = NL5.Text
                sb5.Visible = True
            Case (11)
                NL5.Text = "L"
                sb5.Text = NL5.Text
                sb5.Visible = True
            Case (12)
                NL5.Text = "M"
                sb5.Text = NL5.Text
                sb5.Visible = True
            Case (13)
                NL5.Text = "N"
                sb5.Text = NL5.Text
                sb5.Visible = True
            Case (14)
                NL5.Text = "O"
                sb5.Text = NL5.Text
                sb5.Visible = True
            Case (15)
                NL5.Text = "P"
                sb5.Text = NL5.Text
                sb5.Visible = True
            Case (16)
                NL5.Text = "Q"
                sb5.Text = NL5.Text
                sb5.Visible = True
            Case (17)
                NL5.Text = "R"
                sb5.Text = NL5.Text
                sb5.Visible = True
            Case (18)
                NL5.Text = "S"
                sb5.Text = NL5.Text
                sb5.Visible = True
            Case (19)
                NL5.Text = "T"
                sb5.Text = NL5.Text
                sb5.Visible = True
            Case (20)
                NL5.Text = "U"
                sb5.Text = NL5.Text
                sb5.Visible = True
            Case (21)
                NL5.Text = "V"
                sb5.Text = NL5.Text
                sb5.Visible = True
            Case (22)
                NL5.Text = "W"
                sb5.Text = NL5.Text
                sb5.Visible = True
            Case (23)
                NL5.Text = "X"
                sb5.Text = NL5.Text
                sb5.Visible = True
            Case (24)
                NL5.Text = "Y"
                sb5.Text = NL5.Text
                sb5.Visible = True
            Case (25)
                NL5.Text = "Z"
                sb5.Text = NL5.Text
                ' Z is the last case; every index above 25 falls through the Select with no
                ' change.
                sb5.Visible = True
        End Select
    End Sub
    ''' <summary>
    ''' This maps the index to a letter for position 6 through NL6 and sb6, following the same
    ''' order: label first, then the mirror, then visibility.
    ''' </summary>
    Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        ' Picking the same index twice in a row does not raise SelectedIndexChanged, so the
        ' handler only runs when the index really changes.
        Select Case (ComboBox6.SelectedIndex)
            Case (0)
                ' Index 0 is the first case and gives A, which is 65 + 0.
                NL6.Text = "A"
                sb6.Text = NL6.Text
                sb6.Visible = True
            Case (1)
                NL6.Text = "B"
                sb6.Text = NL6.Text
                sb6.Visible = True
            Case (2)
                NL6.Text = "C"
                sb6.Text = NL6.Text
                sb6.Visible = True
            Case (3)
                NL6.Text = "D"
                sb6.Text = NL6.Text
                sb6.Visible = True
            Case (4)
                NL6.Text = "E"
                sb6.Text = NL6.Text
                sb6.Visible = True
            Case (5)
                NL6.Text = "F"
                sb6.Text = NL6.Text
                sb6.Visible = True
            Case (6)
                NL6.Text = "G"
                sb6.Text = NL6.Text
                sb6.Visible = True
            Case (7)
                NL6.Text = "H"
                sb6.Text = NL6.Text
                sb6.Visible = True
            Case (8)
                NL6.Text = "I"
                sb6.Text = NL6.Text
                sb6.Visible = True
            Case (9)
                NL6.Text = "J"
                sb6.Text = NL6.Text
                sb6.Visible = True
            Case (10)
                NL6.Text = "K"
                sb6.Text = NL6.Text
                sb6.Visible = True
            Case (11)
                NL6.Text = "L"
                sb6.Text = NL6.Text
                sb6.Visible = True
            Case (12)
                NL6.Text = "M"
                sb6.Text = NL6.Text
                sb6.Visible = True
            Case (13)
                NL6.Text = "N"
                sb6.Text = NL6.Text
                sb6.Visible = True
            Case (14)
                NL6.Text = "O"
                sb6.Text = NL6.Text
                sb6.Visible = True
            Case (15)
                NL6.Text = "P"
                sb6.Text = NL6.Text
                sb6.Visible = True
            Case (16)
                NL6.Text = "Q"
                sb6.Text = NL6.Text
                sb6.Visible = True
            Case (17)
                NL6.Text = "R"
                sb6.Text = NL6.Text
                sb6.Visible = True
            Case (18)
                NL6.Text = "S"
                sb6.Text = NL6.Text
                sb6.Visible = True
            Case (19)
                NL6.Text = "T"
                sb6.Text = NL6.Text
                sb6.Visible = True
            Case (20)
                NL6.Text = "U"
                sb6.Text = NL6.Text
                sb6.Visible = True
            Case (21)
                NL6.Text = "V"
                sb6.Text = NL6.Text
                sb6.Visible = True
            Case (22)
                NL6.Text = "W"
                sb6.Text = NL6.Text
                sb6.Visible = True
            Case (23)
                NL6.Text = "X"
                sb6.Text = NL6.Text
                sb6.Visible = True
            Case (24)
                NL6.Text = "Y"
                sb6.Text = NL6.Text
                sb6.Visible = True
            Case (25)
                NL6.Text = "Z"
                sb6.Text = NL6.Text
                ' The setting of Visible is the last step in each case, so sb6 is shown only after
                ' its text already matches NL6.
                sb6.Visible = True
        End Select
    End Sub


End Class

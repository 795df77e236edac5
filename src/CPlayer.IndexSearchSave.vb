' Looks up the entry at a typed one-based position in one of eight lists while keeping the user's
' own selection in place, in two parallel routines that each serve one lookup slot. Each routine
' first records the list's current selection as a one-based number in the application settings and
' saves them. It then jumps the list to the typed position, copies that entry into a holding text
' box, and moves the selection back to the recorded number. The selection must be stored before
' the jump, because the jump overwrites it. Both routines write the same TextBox1 and indexingNum1
' controls, so whichever runs last decides what those show.
Imports AxWMPLib
Imports WMPLib
Imports System.Timers

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Example: list 1 has index 4 selected and indexBox1 holds "3". IndexSaver1 becomes 5, the
    ''' entry at index 2 goes to IndexTransitSaver, and TextBox1 shows 2. The selection then returns
    ''' to index 4, and indexingNum1 and CurrentIndex1 show 5.
    ''' </summary>
    Public Sub indexsearchsave()
        Try
            ' Nothing runs unless both the general index checkbox and this slot's activate
            ' checkbox are checked.
            If IndexSongFunctionsCheckbox.CheckState = Windows.Forms.CheckState.Checked AndAlso IndexChkActivateBox1.CheckState = Windows.Forms.CheckState.Checked Then
                ' In the ElseIf chain below, the first checked player box in order 1 to 8 picks
                ' the list and the settings entry. Later checked boxes are ignored, and nothing
                ' happens when none is checked.
                If PlayerIS1.CheckState = Windows.Forms.CheckState.Checked Then
                    ' Adding one turns "nothing selected" (-1) into a stored 0. The value is
                    ' written and saved before any later step can fail, so it persists even if the
                    ' lookup below throws.
                    My.Settings.IndexSaver1 = ChordsDJList1.SelectedIndex + 1
                    My.Settings.Save()
                    ' Visual Basic converts the string "0" to the integer 0 here. Starting from
                    ' the first entry makes the addition below an absolute jump to the typed
                    ' position rather than a move relative to the old selection.
                    ChordsDJList1.SelectedIndex = "0"
                    ' indexBox1 holds a one-based position, hence the minus one: "3" lands on
                    ' index 2. CInt throws on text that is not a number. The empty Catch then
                    ' skips every remaining step, so the list is left on the first entry and the
                    ' selection is not restored.
                    ChordsDJList1.SelectedIndex += CInt(indexBox1.Text) - 1
                    ' The looked-up entry is converted to text implicitly for the holding box.
                    IndexTransitSaver.Text = ChordsDJList1.SelectedItem
                    ' This shows the zero-based index of the looked-up entry. By contrast,
                    ' indexingNum1 below shows the restored selection one-based.
                    TextBox1.Text = ChordsDJList1.SelectedIndex
                    ' The saved position is one-based, so one is taken off to set the list back on
                    ' the entry it was on (none when nothing was selected).
                    ChordsDJList1.SelectedIndex = My.Settings.IndexSaver1 - 1
                    ' This is read back from the list after the restore, so it reflects what the
                    ' list actually accepted. With nothing selected it shows 0.
                    indexingNum1.Text = ChordsDJList1.SelectedIndex + 1
                    ' CurrentIndex1 belongs to this slot and gets a copy of the one-based value.
                    CurrentIndex1.Text = indexingNum1.Text
                ElseIf PlayerIS2.CheckState = Windows.Forms.CheckState.Checked Then
                    My.Settings.IndexSaver2 = ChordsDJList2.SelectedIndex + 1
                    My.Settings.Save()
                    ChordsDJList2.SelectedIndex = "0"
                    ChordsDJList2.SelectedIndex += CInt(indexBox1.Text) - 1
                    IndexTransitSaver.Text = ChordsDJList2.SelectedItem
                    TextBox1.Text = ChordsDJList2.SelectedIndex
                    ChordsDJList2.SelectedIndex = My.Settings.IndexSaver2 - 1
                    indexingNum1.Text = ChordsDJList2.SelectedIndex + 1
                    CurrentIndex1.Text = indexingNum1.Text
                ElseIf PlayerIS3.CheckState = Windows.Forms.CheckState.Checked Then
                    My.Settings.IndexSaver3 = ChordsDJList3.SelectedIndex + 1
                    My.Settings.Save()
                    ChordsDJList3.SelectedIndex = "0"
                    ChordsDJList3.SelectedIndex += CInt(indexBox1.Text) - 1
                    IndexTransitSaver.Text = ChordsDJList3.SelectedItem
                    TextBox1.Text = ChordsDJList3.SelectedIndex
                    ChordsDJList3.SelectedIndex = My.Settings.IndexSaver3 - 1
                    indexingNum1.Text = ChordsDJList3.SelectedIndex + 1
                    CurrentIndex1.Text = indexingNum1.Text
                ElseIf PlayerIS4.CheckState = Windows.Forms.CheckState.Checked Then
                    My.Settings.IndexSaver4 = ChordsDJList4.SelectedIndex + 1
                    My.Settings.Save()
                    ChordsDJList4.SelectedIndex = "0"
                    ChordsDJList4.SelectedIndex += CInt(indexBox1.Text) - 1
                    IndexTransitSaver.Text = ChordsDJList4.SelectedItem
                    TextBox1.Text = ChordsDJList4.SelectedIndex
                    ChordsDJList4.SelectedIndex = My.Settings.IndexSaver4 - 1
                    indexingNum1.Text = ChordsDJList4.SelectedIndex + 1
                    CurrentIndex1.Text = indexingNum1.Text
                ElseIf PlayerIS5.CheckState = Windows.Forms.CheckState.Checked Then
                    My.Settings.IndexSaver5 = ChordsDJList5.SelectedIndex + 1
                    My.Settings.Save()
                    ChordsDJList5.SelectedIndex = "0"
                    ChordsDJList5.SelectedIndex += CInt(indexBox1.Text) - 1
                    IndexTransitSaver.Text = ChordsDJList5.SelectedItem
                    TextBox1.Text = ChordsDJList5.SelectedIndex
                    ChordsDJList5.SelectedIndex = My.Settings.IndexSaver5 - 1
                    indexingNum1.Text = ChordsDJList5.SelectedIndex + 1
                    CurrentIndex1.Text = indexingNum1.Text
                ElseIf PlayerIS6.CheckState = Windows.Forms.CheckState.Checked Then
                    My.Settings.IndexSaver6 = ChordsDJList6.SelectedIndex + 1
                    My.Settings.Save()
                    ChordsDJList6.SelectedIndex = "0"
                    ChordsDJList6.SelectedIndex += CInt(indexBox1.Text) - 1
                    IndexTransitSaver.Text = ChordsDJList6.SelectedItem
                    TextBox1.Text = ChordsDJList6.SelectedIndex
                    ChordsDJList6.SelectedIndex = My.Settings.IndexSaver6 - 1
                    indexingNum1.Text = ChordsDJList6.SelectedIndex + 1
                    CurrentIndex1.Text = indexingNum1.Text
                ElseIf PlayerIS7.CheckState = Windows.Forms.CheckState.Checked Then
                    My.Settings.IndexSaver7 = ChordsDJList7.SelectedIndex + 1
                    My.Settings.Save()
                    ChordsDJList7.SelectedIndex = "0"
                    ChordsDJList7.SelectedIndex += CInt(indexBox1.Text) - 1
                    IndexTransitSaver.Text = ChordsDJList7.SelectedItem
                    TextBox1.Text = ChordsDJList7.SelectedIndex
                    ChordsDJList7.SelectedIndex = My.Settings.IndexSaver7 - 1
                    indexingNum1.Text = ChordsDJList7.SelectedIndex + 1
                    CurrentIndex1.Text = indexingNum1.Text
                ElseIf PlayerIS8.CheckState = Windows.Forms.CheckState.Checked Then
                    My.Settings.IndexSaver8 = ChordsDJList8.SelectedIndex + 1
                    My.Settings.Save()
                    ChordsDJList8.SelectedIndex = "0"
                    ChordsDJList8.SelectedIndex += CInt(indexBox1.Text) - 1
                    IndexTransitSaver.Text = ChordsDJList8.SelectedItem
                    TextBox1.Text = ChordsDJList8.SelectedIndex
                    ChordsDJList8.SelectedIndex = My.Settings.IndexSaver8 - 1
                    indexingNum1.Text = ChordsDJList8.SelectedIndex + 1
                    ' This is the last branch. If none of the eight player boxes is checked, the
                    ' routine ends having neither saved nor moved anything.
                    CurrentIndex1.Text = indexingNum1.Text
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' This runs the same steps for the second lookup slot. It is gated by IndexChkActivateBox2,
    ''' picks the list through the PlayerIS...b boxes, and reads the position from indexBox2. It
    ''' stores the selection in the separate IndexSaver...b settings, so the two slots never
    ''' overwrite each other's saved positions.
    ''' </summary>
    Public Sub indexsearchsave2()
        Try
            If IndexSongFunctionsCheckbox.CheckState = Windows.Forms.CheckState.Checked AndAlso IndexChkActivateBox2.CheckState = Windows.Forms.CheckState.Checked Then
                ' The first checked box among PlayerIS1b to PlayerIS8b wins, in the same priority
                ' order as the first slot.
                If PlayerIS1b.CheckState = Windows.Forms.CheckState.Checked Then
                    ' Both slots operate on the same eight lists. Each keeps its own copy of a
                    ' list's selection, and a lookup here leaves IndexSaver1 as it was.
                    My.Settings.IndexSaver1b = ChordsDJList1.SelectedIndex + 1
                    My.Settings.Save()
                    ChordsDJList1.SelectedIndex = "0"
                    ' The same one-based to zero-based step applies, reading indexBox2: "1"
                    ' selects the first entry, index 0.
                    ChordsDJList1.SelectedIndex += CInt(indexBox2.Text) - 1
                    ' The result goes to IndexTransitSaver2, so a lookup here leaves the first
                    ' slot's holding box untouched.
                    IndexTransitSaver2.Text = ChordsDJList1.SelectedItem
                    ' TextBox1 is shared with the first slot, so it holds the index from whichever
                    ' slot looked up last.
                    TextBox1.Text = ChordsDJList1.SelectedIndex
                    ChordsDJList1.SelectedIndex = My.Settings.IndexSaver1b - 1
                    ' indexingNum1 is also shared with the first slot. Only CurrentIndex2, on the
                    ' next line, belongs to this slot.
                    indexingNum1.Text = ChordsDJList1.SelectedIndex + 1
                    CurrentIndex2.Text = indexingNum1.Text
                ElseIf PlayerIS2b.CheckState = Windows.Forms.CheckState.Checked Then
                    My.Settings.IndexSaver2b = ChordsDJList2.SelectedIndex + 1
                    My.Settings.Save()
                    ChordsDJList2.SelectedIndex = "0"
                    ChordsDJList2.SelectedIndex += CInt(indexBox2.Text) - 1
                    IndexTransitSaver2.Text = ChordsDJList2.SelectedItem
                    TextBox1.Text = ChordsDJList2.SelectedIndex
                    ChordsDJList2.SelectedIndex = My.Settings.IndexSaver2b - 1
                    indexingNum1.Text = ChordsDJList2.SelectedIndex + 1
                    CurrentIndex2.Text = indexingNum1.Text
                ElseIf PlayerIS3b.CheckState = Windows.Forms.CheckState.Checked Then
                    My.Settings.IndexSaver3b = ChordsDJList3.SelectedIndex + 1
                    My.Settings.Save()
                    ChordsDJList3.SelectedIndex = "0"
                    ChordsDJList3.SelectedIndex += CInt(indexBox2.Text) - 1
                    IndexTransitSaver2.Text = ChordsDJList3.SelectedItem
                    TextBox1.Text = ChordsDJList3.SelectedIndex
                    ChordsDJList3.SelectedIndex = My.Settings.IndexSaver3b - 1
                    indexingNum1.Text = ChordsDJList3.SelectedIndex + 1
                    CurrentIndex2.Text = indexingNum1.Text
                ElseIf PlayerIS4b.CheckState = Windows.Forms.CheckState.Checked Then
                    My.Settings.IndexSaver4b = ChordsDJList4.SelectedIndex + 1
                    My.Settings.Save()
                    ChordsDJList4.SelectedIndex = "0"
                    ChordsDJList4.SelectedIndex += CInt(indexBox2.Text) - 1
                    IndexTransitSaver2.Text = ChordsDJList4.SelectedItem
                    TextBox1.Text = ChordsDJList4.SelectedIndex
                    ChordsDJList4.SelectedIndex = My.Settings.IndexSaver4b - 1
                    indexingNum1.Text = ChordsDJList4.SelectedIndex + 1
                    CurrentIndex2.Text = indexingNum1.Text
                ElseIf PlayerIS5b.CheckState = Windows.Forms.CheckState.Checked Then
                    ' In this branch, list 5 with index 0 selected and indexBox2 "4" stores
                    ' IndexSaver5b as 1, copies the entry at index 3, and restores index 0, so
                    ' CurrentIndex2 shows 1.
                    My.Settings.IndexSaver5b = ChordsDJList5.SelectedIndex + 1
                    My.Settings.Save()
                    ChordsDJList5.SelectedIndex = "0"
                    ChordsDJList5.SelectedIndex += CInt(indexBox2.Text) - 1
                    IndexTransitSaver2.Text = ChordsDJList5.SelectedItem
                    TextBox1.Text = ChordsDJList5.SelectedIndex
                    ChordsDJList5.SelectedIndex = My.Settings.IndexSaver5b - 1
                    indexingNum1.Text = ChordsDJList5.SelectedIndex + 1
                    CurrentIndex2.Text = indexingNum1.Text
                ElseIf PlayerIS6b.CheckState = Windows.Forms.CheckState.Checked Then
                    My.Settings.IndexSaver6b = ChordsDJList6.SelectedIndex + 1
                    My.Settings.Save()
                    ChordsDJList6.SelectedIndex = "0"
                    ChordsDJList6.SelectedIndex += CInt(indexBox2.Text) - 1
                    IndexTransitSaver2.Text = ChordsDJList6.SelectedItem
                    TextBox1.Text = ChordsDJList6.SelectedIndex
                    ChordsDJList6.SelectedIndex = My.Settings.IndexSaver6b - 1
                    indexingNum1.Text = ChordsDJList6.SelectedIndex + 1
                    CurrentIndex2.Text = indexingNum1.Text
                ElseIf PlayerIS7b.CheckState = Windows.Forms.CheckState.Checked Then
                    My.Settings.IndexSaver7b = ChordsDJList7.SelectedIndex + 1
                    My.Settings.Save()
                    ChordsDJList7.SelectedIndex = "0"
                    ChordsDJList7.SelectedIndex += CInt(indexBox2.Text) - 1
                    IndexTransitSaver2.Text = ChordsDJList7.SelectedItem
                    TextBox1.Text = ChordsDJList7.SelectedIndex
                    ChordsDJList7.SelectedIndex = My.Settings.IndexSaver7b - 1
                    indexingNum1.Text = ChordsDJList7.SelectedIndex + 1
                    CurrentIndex2.Text = indexingNum1.Text
                ElseIf PlayerIS8b.CheckState = Windows.Forms.CheckState.Checked Then
                    My.Settings.IndexSaver8b = ChordsDJList8.SelectedIndex + 1
                    My.Settings.Save()
                    ChordsDJList8.SelectedIndex = "0"
                    ChordsDJList8.SelectedIndex += CInt(indexBox2.Text) - 1
                    IndexTransitSaver2.Text = ChordsDJList8.SelectedItem
                    TextBox1.Text = ChordsDJList8.SelectedIndex
                    ' This restore depends on the setting written at the top of the branch. If the
                    ' lookup step threw, this line is never reached.
                    ChordsDJList8.SelectedIndex = My.Settings.IndexSaver8b - 1
                    indexingNum1.Text = ChordsDJList8.SelectedIndex + 1
                    ' This is the final step of the final branch. An exception anywhere above is
                    ' swallowed by the empty Catch without any message.
                    CurrentIndex2.Text = indexingNum1.Text
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class

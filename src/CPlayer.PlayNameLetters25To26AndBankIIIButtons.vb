' Handles two kinds of events on the CPlayer form. The two combo-box handlers turn a selected
' index from 0 to 25 into one capital letter, write it to NL25 or NL26, copy it to sb25 or sb26
' and make that control visible. The eighteen button handlers, A2 through R2, share
' OpenFileDialog1. Each one asks for a file, stores the chosen path in its own numbered user
' setting (soundsel27 through soundsel44) and saves settings at once. It then clears
' SelectionsCollageChk, appends the path to its own list box and to SoundAssignListBox, and
' confirms with a message box. Each button handler sets the dialog's Title and Filter again before
' showing it, because a cancel in any handler resets the shared dialog.
Imports System
Imports WMPLib
Imports System.Xml.Serialization
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.FileIO.FileSystem
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form
    'Functions.
    Sub ComboBox25_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox25.SelectedIndexChanged
        ' Index i gives the i-th capital letter: 0 gives A, 7 gives H and 25 gives Z. An index of
        ' -1 (nothing selected) or any value above 25 matches no Case, so NL25 and sb25 keep their
        ' current text and visibility.
        Select Case ComboBox25.SelectedIndex
            Case Is = 0
                Me.NL25.Text = "A"
                ' sb25 reads NL25 back after the assignment, so the two hold the same letter. If a
                ' case sets sb25 before NL25, sb25 would show the previous letter instead.
                sb25.Text = NL25.Text
                ' This handler only ever makes sb25 visible and never hides it, so it stays shown
                ' once any letter has been picked.
                sb25.Visible = True
            Case Is = 1
                NL25.Text = "B"
                sb25.Text = NL25.Text
                sb25.Visible = True
            Case Is = 2
                Me.NL25.Text = "C"
                sb25.Text = NL25.Text
                sb25.Visible = True
            Case Is = 3
                NL25.Text = "D"
                sb25.Text = NL25.Text
                sb25.Visible = True
            Case Is = 4
                Me.NL25.Text = "E"
                sb25.Text = NL25.Text
                sb25.Visible = True
            Case Is = 5
                NL25.Text = "F"
                sb25.Text = NL25.Text
                sb25.Visible = True
            Case Is = 6
                Me.NL25.Text = "G"
                sb25.Text = NL25.Text
                sb25.Visible = True
            Case Is = 7
                Me.NL25.Text = "H"
                sb25.Text = NL25.Text
                sb25.Visible = True
            Case Is = 8
                Me.NL25.Text = "I"
                sb25.Text = NL25.Text
                sb25.Visible = True
            Case Is = 9
                Me.NL25.Text = "J"
                sb25.Text = NL25.Text
                sb25.Visible = True
            Case Is = 10
                Me.NL25.Text = "K"
                sb25.Text = NL25.Text
                sb25.Visible = True
            Case Is = 11
                Me.NL25.Text = "L"
                sb25.Text = NL25.Text
                sb25.Visible = True
            Case Is = 12
                Me.NL25.Text = "M"
                sb25.Text = NL25.Text
                sb25.Visible = True
            Case Is = 13
                Me.NL25.Text = "N"
                sb25.Text = NL25.Text
                sb25.Visible = True
            Case Is = 14
                Me.NL25.Text = "O"
                sb25.Text = NL25.Text
                sb25.Visible = True
            Case Is = 15
                Me.NL25.Text = "P"
                sb25.Text = NL25.Text
                sb25.Visible = True
            Case Is = 16
                Me.NL25.Text = "Q"
                sb25.Text = NL25.Text
                sb25.Visible = True
            Case Is = 17
                Me.NL25.Text = "R"
                sb25.Text = NL25.Text
                sb25.Visible = True
            Case Is = 18
                Me.NL25.Text = "S"
                sb25.Text = NL25.Text
                sb25.Visible = True
            Case Is = 19
                Me.NL25.Text = "T"
                sb25.Text = NL25.Text
                sb25.Visible = True
            Case Is = 20
                Me.NL25.Text = "U"
                sb25.Text = NL25.Text
                sb25.Visible = True
            Case Is = 21
                Me.NL25.Text = "V"
                sb25.Text = NL25.Text
                sb25.Visible = True
            Case Is = 22
                Me.NL25.Text = "W"
                sb25.Text = NL25.Text
                sb25.Visible = True
            Case Is = 23
                Me.NL25.Text = "X"
                sb25.Text = NL25.Text
                sb25.Visible = True
            Case Is = 24
                Me.NL25.Text = "Y"
                sb25.Text = NL25.Text
                sb25.Visible = True
            Case Is = 25
                ' Z is the last case, so a 27th or later item in ComboBox25 would have no effect
                ' on NL25 or sb25.
                Me.NL25.Text = "Z"
                sb25.Text = NL25.Text
                sb25.Visible = True
        End Select
    End Sub
    Sub ComboBox26_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox26.SelectedIndexChanged
        ' Uses the same index-to-letter mapping as the ComboBox25 handler but works on NL26 and
        ' sb26; index 12, for example, yields M. The two handlers share no state, so a pick in one
        ' combo box never changes the other pair.
        Select Case ComboBox26.SelectedIndex
            Case Is = 0
                Me.NL26.Text = "A"
                ' As with sb25, the copy must follow the assignment to NL26 so that sb26 gets the
                ' new letter rather than the old one.
                sb26.Text = NL26.Text
                sb26.Visible = True
            Case Is = 1
                Me.NL26.Text = "B"
                sb26.Text = NL26.Text
                sb26.Visible = True
            Case Is = 2
                Me.NL26.Text = "C"
                sb26.Text = NL26.Text
                sb26.Visible = True
            Case Is = 3
                Me.NL26.Text = "D"
                sb26.Text = NL26.Text
                sb26.Visible = True
            Case Is = 4
                Me.NL26.Text = "E"
                sb26.Text = NL26.Text
                sb26.Visible = True
            Case Is = 5
                Me.NL26.Text = "F"
                sb26.Text = NL26.Text
                sb26.Visible = True
            Case Is = 6
                Me.NL26.Text = "G"
                sb26.Text = NL26.Text
                sb26.Visible = True
            Case Is = 7
                Me.NL26.Text = "H"
                sb26.Text = NL26.Text
                sb26.Visible = True
            Case Is = 8
                Me.NL26.Text = "I"
                sb26.Text = NL26.Text
                sb26.Visible = True
            Case Is = 9
                Me.NL26.Text = "J"
                sb26.Text = NL26.Text
                sb26.Visible = True
            Case Is = 10
                Me.NL26.Text = "K"
                sb26.Text = NL26.Text
                sb26.Visible = True
            Case Is = 11
                Me.NL26.Text = "L"
                sb26.Text = NL26.Text
                sb26.Visible = True
            Case Is = 12
                Me.NL26.Text = "M"
                sb26.Text = NL26.Text
                sb26.Visible = True
            Case Is = 13
                Me.NL26.Text = "N"
                sb26.Text = NL26.Text
                sb26.Visible = True
            Case Is = 14
                Me.NL26.Text = "O"
                sb26.Text = NL26.Text
                sb26.Visible = True
            Case Is = 15
                Me.NL26.Text = "P"
                sb26.Text = NL26.Text
                sb26.Visible = True
            Case Is = 16
                Me.NL26.Text = "Q"
                sb26.Text = NL26.Text
                sb26.Visible = True
            Case Is = 17
                Me.NL26.Text = "R"
                sb26.Text = NL26.Text
                sb26.Visible = True
            Case Is = 18
                Me.NL26.Text = "S"
                sb26.Text = NL26.Text
                sb26.Visible = True
            Case Is = 19
                Me.NL26.Text = "T"
                sb26.Text = NL26.Text
                sb26.Visible = True
            Case Is = 20
                Me.NL26.Text = "U"
                sb26.Text = NL26.Text
                sb26.Visible = True
            Case Is = 21
                Me.NL26.Text = "V"
                sb26.Text = NL26.Text
                sb26.Visible = True
            Case Is = 22
                Me.NL26.Text = "W"
                sb26.Text = NL26.Text
                sb26.Visible = True
            Case Is = 23
                Me.NL26.Text = "X"
                sb26.Text = NL26.Text
                sb26.Visible = True
            Case Is = 24
                Me.NL26.Text = "Y"
                sb26.Text = NL26.Text
                sb26.Visible = True
            Case Is = 25
                ' Index 25 is the last handled value; -1 or anything higher leaves NL26 and sb26
                ' unchanged and leaves sb26 hidden if it was hidden.
                Me.NL26.Text = "Z"
                sb26.Text = NL26.Text
                sb26.Visible = True
        End Select
    End Sub
    ''' <summary>
    ''' Assigns a file to the A2 slot by writing the path to setting soundsel27, ListBoxA2 and
    ''' SoundAssignListBox. The Try with an empty Catch swallows every exception in the body, so a
    ''' failure leaves the earlier steps done and shows no message.
    ''' </summary>
    Sub listboxbtnA2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnA2.Click
        Try
            ' Title and Filter are set on every click because a cancel in any of the eighteen
            ' handlers calls Reset, which returns the shared dialog's properties to their
            ' defaults.
            OpenFileDialog1.Title = "CPlayer Selections"
            ' The single description and pattern pair offers every file type, so nothing limits
            ' the pick to sound files.
            OpenFileDialog1.Filter = "All Files |*.*"

            ' Any result other than Cancel counts as a pick. On cancel the dialog is reset, which
            ' also clears the FileName left over from an earlier pick, and no setting or list
            ' changes.
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If

            ' The setting holds only the latest path for this slot, so a second pick overwrites it
            ' while ListBoxA2 keeps every pick. Save writes the setting out before any list box is
            ' touched.
            My.Settings.soundsel27 = OpenFileDialog1.FileName
            My.Settings.Save()

            ' In A2 and B2 the setting is saved before this uncheck. In C2 through R2 the uncheck
            ' comes first, so there an exception raised while unchecking skips the save as well.
            SelectionsCollageChk.CheckState = CheckState.Unchecked


            ' Nothing checks for duplicates, so picking the same file twice adds a second
            ' identical entry.
            ListBoxA2.Items.Add(OpenFileDialog1.FileName)
            ' The item just added, the last one, is selected. An index past the end would throw,
            ' and the empty Catch would then skip the assignment-list lines and the message below.
            ListBoxA2.SelectedIndex = ListBoxA2.Items.Count - 1
            ' SoundAssignListBox receives the path twice, first as its Text and then as a new
            ' item. Because every button handler adds to it, it collects paths from all eighteen
            ' slots.
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            ' The two vbCr characters put a blank line between the two parts of the confirmation.
            ' The message appears only if every earlier step succeeded.
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as A2 for the B2 slot, using setting soundsel28 and ListBoxB2. Like A2, it saves
    ''' the setting before it unchecks SelectionsCollageChk.
    ''' </summary>
    Sub listboxbtnB2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnB2.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"

            ' A cancel here also resets the dialog for every other button handler, which is why
            ' none of them relies on an earlier Title or Filter.
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If

            My.Settings.soundsel28 = OpenFileDialog1.FileName
            My.Settings.Save()

            SelectionsCollageChk.CheckState = CheckState.Unchecked

            ListBoxB2.Items.Add(OpenFileDialog1.FileName)
            ' With two earlier picks, Items.Count becomes 3 after the Add, and index 2, the new
            ' path, is selected.
            ListBoxB2.SelectedIndex = ListBoxB2.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' B2's flow for the C2 slot, with setting soundsel29 and ListBoxC2. From this handler on,
    ''' SelectionsCollageChk is unchecked before the setting is saved.
    ''' </summary>
    Sub listboxbtnC2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnC2.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"

            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If

            ' Unchecking comes before the save, so if this step throws, soundsel29 keeps its old
            ' value and no list changes.
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            My.Settings.soundsel29 = OpenFileDialog1.FileName
            My.Settings.Save()

            ListBoxC2.Items.Add(OpenFileDialog1.FileName)
            ListBoxC2.SelectedIndex = ListBoxC2.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' D2 slot: path goes to soundsel30 and ListBoxD2, in the same order as C2.
    ''' </summary>
    Sub listboxbtnD2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnD2.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"

            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If

            SelectionsCollageChk.CheckState = CheckState.Unchecked

            My.Settings.soundsel30 = OpenFileDialog1.FileName
            My.Settings.Save()

            ListBoxD2.Items.Add(OpenFileDialog1.FileName)
            ' Selecting the last index always marks the path just added, even when an identical
            ' path already sits earlier in the list.
            ListBoxD2.SelectedIndex = ListBoxD2.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' E2 slot: path goes to soundsel31 and ListBoxE2. The empty Catch hides any failure from the
    ''' user.
    ''' </summary>
    Sub listboxbtnE2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnE2.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"

            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If

            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ' Each slot owns exactly one setting, so this one is written only by the E2 button
            ' among the handlers here.
            My.Settings.soundsel31 = OpenFileDialog1.FileName
            My.Settings.Save()

            ListBoxE2.Items.Add(OpenFileDialog1.FileName)
            ListBoxE2.SelectedIndex = ListBoxE2.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' F2 slot: path goes to soundsel32 and ListBoxF2.
    ''' </summary>
    Sub listboxbtnF2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnF2.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"

            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If

            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ' The setting is overwritten on each pick, so only the latest path survives in
            ' settings while ListBoxF2 keeps the whole history.
            My.Settings.soundsel32 = OpenFileDialog1.FileName
            My.Settings.Save()

            ListBoxF2.Items.Add(OpenFileDialog1.FileName)
            ListBoxF2.SelectedIndex = ListBoxF2.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' G2 slot: path goes to soundsel33 and ListBoxG2.
    ''' </summary>
    Sub listboxbtnG2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnG2.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"

            ' Cancel leaves soundsel33, ListBoxG2 and SoundAssignListBox as they were and shows no
            ' message.
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If

            SelectionsCollageChk.CheckState = CheckState.Unchecked
            My.Settings.soundsel33 = OpenFileDialog1.FileName
            My.Settings.Save()

            ListBoxG2.Items.Add(OpenFileDialog1.FileName)
            ListBoxG2.SelectedIndex = ListBoxG2.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' H2 slot: path goes to soundsel34 and ListBoxH2.
    ''' </summary>
    Sub listboxbtnH2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnH2.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"

            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If

            SelectionsCollageChk.CheckState = CheckState.Unchecked
            My.Settings.soundsel34 = OpenFileDialog1.FileName
            My.Settings.Save()

            ListBoxH2.Items.Add(OpenFileDialog1.FileName)
            ListBoxH2.SelectedIndex = ListBoxH2.Items.Count - 1
            ' Setting Text before adding the item means SoundAssignListBox's text reflects the new
            ' path even if the following Add throws.
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' I2 slot: path goes to soundsel35 and ListBoxI2.
    ''' </summary>
    Sub listboxbtnI2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnI2.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"

            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If

            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ' Save runs on every successful pick, so the path is written out at once rather than
            ' when the form closes.
            My.Settings.soundsel35 = OpenFileDialog1.FileName
            My.Settings.Save()

            ListBoxI2.Items.Add(OpenFileDialog1.FileName)
            ListBoxI2.SelectedIndex = ListBoxI2.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' J2 slot: path goes to soundsel36 and ListBoxJ2.
    ''' </summary>
    Sub listboxbtnJ2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnJ2.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"

            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If

            SelectionsCollageChk.CheckState = CheckState.Unchecked
            My.Settings.soundsel36 = OpenFileDialog1.FileName
            My.Settings.Save()

            ' ListBoxJ2 is appended to and never cleared in this handler, so it grows by one entry
            ' for each successful pick.
            ListBoxJ2.Items.Add(OpenFileDialog1.FileName)
            ListBoxJ2.SelectedIndex = ListBoxJ2.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' K2 slot: path goes to soundsel37 and ListBoxK2.
    ''' </summary>
    Sub listboxbtnK2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnK2.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"

            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If

            ' Every successful pick in any slot unchecks SelectionsCollageChk, whatever its
            ' previous state.
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            My.Settings.soundsel37 = OpenFileDialog1.FileName
            My.Settings.Save()

            ListBoxK2.Items.Add(OpenFileDialog1.FileName)
            ListBoxK2.SelectedIndex = ListBoxK2.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' L2 slot: path goes to soundsel38 and ListBoxL2.
    ''' </summary>
    Sub listboxbtnL2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnL2.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"

            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If

            SelectionsCollageChk.CheckState = CheckState.Unchecked
            My.Settings.soundsel38 = OpenFileDialog1.FileName
            My.Settings.Save()

            ListBoxL2.Items.Add(OpenFileDialog1.FileName)
            ' After one earlier pick, Count is 2 after the Add, so index 1 is selected.
            ListBoxL2.SelectedIndex = ListBoxL2.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' M2 slot: path goes to soundsel39 and ListBoxM2.
    ''' </summary>
    Sub listboxbtnM2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnM2.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"

            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If

            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ' No check is made that the chosen file exists or can be played; any path the dialog
            ' returns is stored as is.
            My.Settings.soundsel39 = OpenFileDialog1.FileName
            My.Settings.Save()

            ListBoxM2.Items.Add(OpenFileDialog1.FileName)
            ListBoxM2.SelectedIndex = ListBoxM2.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' N2 slot: path goes to soundsel40 and ListBoxN2.
    ''' </summary>
    Sub listboxbtnN2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnN2.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"

            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If

            SelectionsCollageChk.CheckState = CheckState.Unchecked
            My.Settings.soundsel40 = OpenFileDialog1.FileName
            My.Settings.Save()

            ListBoxN2.Items.Add(OpenFileDialog1.FileName)
            ListBoxN2.SelectedIndex = ListBoxN2.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            ' SoundAssignListBox receives paths from all slots with no record of which button
            ' added each one.
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' O2 slot: path goes to soundsel41 and ListBoxO2.
    ''' </summary>
    Sub listboxbtnO2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnO2.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"

            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If

            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ' This setting is written only when the dialog returns something other than Cancel.
            My.Settings.soundsel41 = OpenFileDialog1.FileName
            My.Settings.Save()

            ListBoxO2.Items.Add(OpenFileDialog1.FileName)
            ListBoxO2.SelectedIndex = ListBoxO2.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' P2 slot: path goes to soundsel42 and ListBoxP2.
    ''' </summary>
    Sub listboxbtnP2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnP2.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"

            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If

            SelectionsCollageChk.CheckState = CheckState.Unchecked
            My.Settings.soundsel42 = OpenFileDialog1.FileName
            My.Settings.Save()

            ListBoxP2.Items.Add(OpenFileDialog1.FileName)
            ListBoxP2.SelectedIndex = ListBoxP2.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            ' The confirmation is the same for every slot and does not name the file or the slot.
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Q2 slot: path goes to soundsel43 and ListBoxQ2.
    ''' </summary>
    Sub listboxbtnQ2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnQ2.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"

            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If

            SelectionsCollageChk.CheckState = CheckState.Unchecked
            My.Settings.soundsel43 = OpenFileDialog1.FileName
            My.Settings.Save()

            ListBoxQ2.Items.Add(OpenFileDialog1.FileName)
            ' If the Add above throws, this selection and the later steps are skipped silently by
            ' the empty Catch.
            ListBoxQ2.SelectedIndex = ListBoxQ2.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' R2 slot, the last of the eighteen: path goes to soundsel44 and ListBoxR2, in the same order
    ''' as C2 through Q2.
    ''' </summary>
    Sub listboxbtnR2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnR2.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"

            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If

            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ' soundsel44 is the highest setting number written here, so the slots map A2 to
            ' soundsel27 up to R2 to soundsel44.
            My.Settings.soundsel44 = OpenFileDialog1.FileName
            My.Settings.Save()

            ListBoxR2.Items.Add(OpenFileDialog1.FileName)
            ListBoxR2.SelectedIndex = ListBoxR2.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            ' Like every handler here, it confirms only after the setting is saved and both list
            ' boxes are updated.
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch
        End Try
    End Sub
End Class

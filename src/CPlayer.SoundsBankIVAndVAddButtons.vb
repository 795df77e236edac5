' Lets the user add a file of any type to one of twenty-two selection lists, ListBoxS2 through
' ListBoxZ2 and ListBoxA3 through ListBoxN3, with one click handler per add button. Every handler
' takes the same path: it asks for a file with the shared OpenFileDialog1 and stops on Cancel.
' Otherwise it clears SelectionsCollageChk, stores the path in its own soundsel setting and saves
' settings, appends the path to its list and selects it, copies it into SoundAssignListBox, and
' shows a two-language confirmation. The settings run in button order, S2 to soundsel45 up to N3
' to soundsel66. Each setting keeps only the last pick for its button, while the lists keep every
' pick.
Imports AxWMPLib
Imports Microsoft.VisualBasic.FileIO
Imports System.Type
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

#Region " Selections Collage "

    ''' <summary>
    ''' Adds one picked file to ListBoxS2 and records it as soundsel45. Each handler below repeats
    ''' these steps with its own list and setting, so a change to the flow must be made in all
    ''' twenty-two.
    ''' </summary>
    Public Sub listboxbtnS2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnS2.Click
        ' Any exception from the dialog, settings or list steps lands in the empty Catch. That
        ' ends the handler with no message, and whatever steps already ran stay in effect.
        Try
            ' Title and Filter are set on every call because a Reset on Cancel, here or in any
            ' sibling handler, returns the shared dialog to its defaults.
            OpenFileDialog1.Title = "CPlayer Selections"
            ' The filter shows as "All Files " and its *.* pattern matches any name, so the chosen
            ' path is never checked for type.
            OpenFileDialog1.Filter = "All Files |*.*"
            ' Only Cancel exits early; any other dialog result goes on to read FileName.
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ' Reset also clears FileName, so a cancelled session leaves nothing prefilled for
                ' the next button.
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            ' A manual pick turns SelectionsCollageChk off before anything is stored.
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ' The setting is overwritten on each pick, so it holds only the latest path for this
            ' button, while ListBoxS2 keeps the earlier ones too.
            My.Settings.soundsel45 = OpenFileDialog1.FileName 'back-up
            ' Save writes the user settings at once instead of leaving them to be written at
            ' shutdown.
            My.Settings.Save()
            ' Add does not look for an existing entry, so picking the same file twice gives two
            ' entries.
            ListBoxS2.Items.Add(OpenFileDialog1.FileName)
            ' Count - 1 is the index of the item just added: with three items before the Add,
            ' Count becomes 4 and index 3 is selected.
            ListBoxS2.SelectedIndex = ListBoxS2.Items.Count - 1
            ' Every handler in this region feeds SoundAssignListBox, so it gathers the picks from
            ' all the lists in the order they were made.
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            ' The two vbCr characters put an empty line between the English and Spanish
            ' confirmations.
            MsgBox("Saved." + vbCr + vbCr + "Guardado.", vbInformation, "Pelnelia")

        Catch

        End Try

    End Sub


    ''' <summary>
    ''' Same flow as the S2 handler, bound to ListBoxT2 and setting soundsel46.
    ''' </summary>
    Public Sub listboxbtnT2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnT2.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            ' ShowDialog is modal, so none of the steps below run while the dialog is open.
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ' The setting number rises by one per button, so T2, the second button, uses 45 + 1 =
            ' 46.
            My.Settings.soundsel46 = OpenFileDialog1.FileName 'back-up
            My.Settings.Save()
            ListBoxT2.Items.Add(OpenFileDialog1.FileName)
            ListBoxT2.SelectedIndex = ListBoxT2.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." + vbCr + vbCr + "Guardado.", vbInformation, "Pelnelia")

        Catch

        End Try
    End Sub


    ''' <summary>
    ''' Adds the picked file to ListBoxU2 and keeps the latest one in soundsel47.
    ''' </summary>
    Public Sub listboxbtnU2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnU2.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ' The save comes before the list update, so if a later step throws, soundsel47 already
            ' holds the new path even though ListBoxU2 does not.
            My.Settings.soundsel47 = OpenFileDialog1.FileName 'back-up
            My.Settings.Save()
            ListBoxU2.Items.Add(OpenFileDialog1.FileName)
            ListBoxU2.SelectedIndex = ListBoxU2.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)

            ' The confirmation comes last, so it only appears when every step above finished
            ' without an exception.
            MsgBox("Saved." + vbCr + vbCr + "Guardado.", vbInformation, "Pelnelia")

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Fourth button in the row: V2 stores its path in soundsel48, which is 45 + 3.
    ''' </summary>
    Public Sub listboxbtnV2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnV2.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            My.Settings.soundsel48 = OpenFileDialog1.FileName 'back-up
            My.Settings.Save()
            ' The item is added before the index is set, so the new item becomes selected rather
            ' than the previous last one.
            ListBoxV2.Items.Add(OpenFileDialog1.FileName)
            ListBoxV2.SelectedIndex = ListBoxV2.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." + vbCr + vbCr + "Guardado.", vbInformation, "Pelnelia")

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Adds the picked file to ListBoxW2, with soundsel49 holding the latest pick.
    ''' </summary>
    Public Sub listboxbtnW2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnW2.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            My.Settings.soundsel49 = OpenFileDialog1.FileName 'back-up
            My.Settings.Save()
            ListBoxW2.Items.Add(OpenFileDialog1.FileName)
            ListBoxW2.SelectedIndex = ListBoxW2.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            ' The path is appended even if SoundAssignListBox already holds it from another list.
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." + vbCr + vbCr + "Guardado.", vbInformation, "Pelnelia")

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Adds the picked file to ListBoxX2 and stores it in soundsel50.
    ''' </summary>
    Public Sub listboxbtnX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnX2.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            ' On Cancel the checkbox, setting and both lists are left exactly as they were.
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            My.Settings.soundsel50 = OpenFileDialog1.FileName 'back-up
            My.Settings.Save()
            ListBoxX2.Items.Add(OpenFileDialog1.FileName)
            ListBoxX2.SelectedIndex = ListBoxX2.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." + vbCr + vbCr + "Guardado.", vbInformation, "Pelnelia")

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Adds the picked file to ListBoxY2, with soundsel51 as its setting.
    ''' </summary>
    Public Sub listboxbtnY2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnY2.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ' Picking again through this button replaces soundsel51, and ListBoxY2 grows by one
            ' entry.
            My.Settings.soundsel51 = OpenFileDialog1.FileName 'back-up
            My.Settings.Save()
            ListBoxY2.Items.Add(OpenFileDialog1.FileName)
            ListBoxY2.SelectedIndex = ListBoxY2.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." + vbCr + vbCr + "Guardado.", vbInformation, "Pelnelia")

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Last button of the row ending in 2: ListBoxZ2 and soundsel52.
    ''' </summary>
    Public Sub listboxbtnZ2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnZ2.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            My.Settings.soundsel52 = OpenFileDialog1.FileName 'back-up
            My.Settings.Save()
            ListBoxZ2.Items.Add(OpenFileDialog1.FileName)
            ' With an empty ListBoxZ2 before the Add, Count becomes 1 and index 0 is selected.
            ListBoxZ2.SelectedIndex = ListBoxZ2.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." + vbCr + vbCr + "Guardado.", vbInformation, "Pelnelia")

        Catch

        End Try
    End Sub
    ''' <summary>
    ''' The row ending in 3 continues the numbering from Z2's 52, so A3 uses soundsel53.
    ''' </summary>
    Public Sub listboxbtnA3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnA3.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            ' Here the setting is written and saved before SelectionsCollageChk is cleared, the
            ' reverse of most handlers. When nothing throws, both orders end in the same state.
            My.Settings.soundsel53 = OpenFileDialog1.FileName 'back-up
            My.Settings.Save()
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ListBoxA3.Items.Add(OpenFileDialog1.FileName)
            ListBoxA3.SelectedIndex = ListBoxA3.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." + vbCr + vbCr + "Guardado.", vbInformation, "Pelnelia")

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Adds the picked file to ListBoxB3 and keeps it in soundsel54, with the same step order as
    ''' the A3 handler.
    ''' </summary>
    Public Sub listboxbtnB3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnB3.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            ' Settings come first here too, so the path is saved even if clearing the checkbox or
            ' a list update then throws.
            My.Settings.soundsel54 = OpenFileDialog1.FileName 'back-up
            My.Settings.Save()
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ListBoxB3.Items.Add(OpenFileDialog1.FileName)
            ListBoxB3.SelectedIndex = ListBoxB3.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." + vbCr + vbCr + "Guardado.", vbInformation, "Pelnelia")

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Adds the picked file to ListBoxC3 and records it as soundsel55, which is 45 + 10.
    ''' </summary>
    Public Sub listboxbtnC3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnC3.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            My.Settings.soundsel55 = OpenFileDialog1.FileName 'back-up
            My.Settings.Save()
            ListBoxC3.Items.Add(OpenFileDialog1.FileName)
            ' The new path ends up both selected in ListBoxC3 and appended to SoundAssignListBox.
            ListBoxC3.SelectedIndex = ListBoxC3.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." + vbCr + vbCr + "Guardado.", vbInformation, "Pelnelia")

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Adds the picked file to ListBoxD3 and stores it in soundsel56.
    ''' </summary>
    Public Sub listboxbtnD3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnD3.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            ' The checkbox is cleared even when the chosen file matches one already listed.
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            My.Settings.soundsel56 = OpenFileDialog1.FileName 'back-up
            My.Settings.Save()
            ListBoxD3.Items.Add(OpenFileDialog1.FileName)
            ListBoxD3.SelectedIndex = ListBoxD3.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." + vbCr + vbCr + "Guardado.", vbInformation, "Pelnelia")

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Adds the picked file to ListBoxE3, with soundsel57 as its setting.
    ''' </summary>
    Public Sub listboxbtnE3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnE3.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            My.Settings.soundsel57 = OpenFileDialog1.FileName 'back-up
            My.Settings.Save()
            ListBoxE3.Items.Add(OpenFileDialog1.FileName)
            ListBoxE3.SelectedIndex = ListBoxE3.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." + vbCr + vbCr + "Guardado.", vbInformation, "Pelnelia")

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Adds the picked file to ListBoxF3 and stores it in soundsel58.
    ''' </summary>
    Public Sub listboxbtnF3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnF3.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            ' Cancel resets the shared dialog before leaving, so its Title and Filter are gone
            ' until the next handler sets them again.
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            My.Settings.soundsel58 = OpenFileDialog1.FileName 'back-up
            My.Settings.Save()
            ListBoxF3.Items.Add(OpenFileDialog1.FileName)
            ListBoxF3.SelectedIndex = ListBoxF3.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." + vbCr + vbCr + "Guardado.", vbInformation, "Pelnelia")

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Adds the picked file to ListBoxG3, with soundsel59 keeping the latest pick.
    ''' </summary>
    Public Sub listboxbtnG3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnG3.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            My.Settings.soundsel59 = OpenFileDialog1.FileName 'back-up
            My.Settings.Save()
            ListBoxG3.Items.Add(OpenFileDialog1.FileName)
            ListBoxG3.SelectedIndex = ListBoxG3.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." + vbCr + vbCr + "Guardado.", vbInformation, "Pelnelia")

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Adds the picked file to ListBoxH3 and stores it in soundsel60.
    ''' </summary>
    Public Sub listboxbtnH3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnH3.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            My.Settings.soundsel60 = OpenFileDialog1.FileName 'back-up
            My.Settings.Save()
            ListBoxH3.Items.Add(OpenFileDialog1.FileName)
            ListBoxH3.SelectedIndex = ListBoxH3.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." + vbCr + vbCr + "Guardado.", vbInformation, "Pelnelia")

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Adds the picked file to ListBoxI3, with soundsel61 as its setting.
    ''' </summary>
    Public Sub listboxbtnI3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnI3.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            My.Settings.soundsel61 = OpenFileDialog1.FileName 'back-up
            My.Settings.Save()
            ListBoxI3.Items.Add(OpenFileDialog1.FileName)
            ListBoxI3.SelectedIndex = ListBoxI3.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." + vbCr + vbCr + "Guardado.", vbInformation, "Pelnelia")

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Adds the picked file to ListBoxJ3 and stores it in soundsel62.
    ''' </summary>
    Public Sub listboxbtnJ3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnJ3.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            My.Settings.soundsel62 = OpenFileDialog1.FileName 'back-up
            My.Settings.Save()
            ListBoxJ3.Items.Add(OpenFileDialog1.FileName)
            ListBoxJ3.SelectedIndex = ListBoxJ3.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." + vbCr + vbCr + "Guardado.", vbInformation, "Pelnelia")

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Adds the picked file to ListBoxK3, with soundsel63 keeping the latest pick.
    ''' </summary>
    Public Sub listboxbtnK3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnK3.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            My.Settings.soundsel63 = OpenFileDialog1.FileName 'back-up
            My.Settings.Save()
            ListBoxK3.Items.Add(OpenFileDialog1.FileName)
            ListBoxK3.SelectedIndex = ListBoxK3.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." + vbCr + vbCr + "Guardado.", vbInformation, "Pelnelia")

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Adds the picked file to ListBoxL3 and stores it in soundsel64.
    ''' </summary>
    Public Sub listboxbtnL3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnL3.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            My.Settings.soundsel64 = OpenFileDialog1.FileName 'back-up
            My.Settings.Save()
            ListBoxL3.Items.Add(OpenFileDialog1.FileName)
            ListBoxL3.SelectedIndex = ListBoxL3.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." + vbCr + vbCr + "Guardado.", vbInformation, "Pelnelia")

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Adds the picked file to ListBoxM3, with soundsel65 as its setting.
    ''' </summary>
    Public Sub listboxbtnM3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnM3.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            My.Settings.soundsel65 = OpenFileDialog1.FileName 'back-up
            My.Settings.Save()
            ListBoxM3.Items.Add(OpenFileDialog1.FileName)
            ListBoxM3.SelectedIndex = ListBoxM3.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            MsgBox("Saved." + vbCr + vbCr + "Guardado.", vbInformation, "Pelnelia")

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Last handler: ListBoxN3 and soundsel66. The settings used in this region therefore run from
    ''' 45 to 66, one for each of the twenty-two buttons.
    ''' </summary>
    Public Sub listboxbtnN3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxbtnN3.Click
        Try
            OpenFileDialog1.Title = "CPlayer Selections"
            OpenFileDialog1.Filter = "All Files |*.*"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            ' soundsel66 is 45 + 21, the offset of N3 among the twenty-two buttons counted from
            ' zero.
            My.Settings.soundsel66 = OpenFileDialog1.FileName 'back-up
            My.Settings.Save()
            ListBoxN3.Items.Add(OpenFileDialog1.FileName)
            ListBoxN3.SelectedIndex = ListBoxN3.Items.Count - 1
            SoundAssignListBox.Text = OpenFileDialog1.FileName
            SoundAssignListBox.Items.Add(OpenFileDialog1.FileName)
            ' The message box waits for the user before the click handler returns.
            MsgBox("Saved." + vbCr + vbCr + "Guardado.", vbInformation, "Pelnelia")

        Catch

        End Try
    End Sub

#End Region

End Class

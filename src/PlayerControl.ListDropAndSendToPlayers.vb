' Collects file paths dropped from the shell into nine source list boxes, each with its own count
' label. A double-click then either opens the selected entry through the shell or copies it into
' destination lists on the CPlayer and Screener forms, depending on which check boxes are ticked.
' The check box theprocessor picks between these two paths: ticking it sets every destination box
' to Unchecked, and ticking any destination box unticks it. Both paths read these check states
' only at the moment of the double-click. Other buttons clear the source lists, stack the text
' frames, send LoadPage's text to CPlayer's browser or append it to SenderListBox.
Option Compare Text

Imports System.Threading.Thread
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.Net.Mail
Imports System.Media
Imports AxSHDocVw
Imports System.Security.Permissions
Imports System.Runtime.InteropServices.ComTypes
Imports System.Drawing.Imaging
Imports System.Text.RegularExpressions.Regex
Imports WMPLib
Imports System.Net.Sockets


Partial Public Class PlayerControl
    Inherits System.Windows.Forms.Form

#Region "Drag and Drop - Arrastrar y Soltar"

    ''' <summary>
    ''' Shared drop handler for eight of the source lists, so sender is whichever list received the
    ''' drop; sender is typed Object, so Items, SelectedIndex and Add are resolved late at run time.
    ''' </summary>
    Private Sub SenderGroupBoxA_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles SenderGroupBoxA.DragDrop, SenderListBox.DragDrop, SenderGroupBoxb.DragDrop, SenderGroupBoxc.DragDrop, SenderGroupBoxd.DragDrop, SenderGroupBoxE.DragDrop, SenderGroupBoxF.DragDrop, SenderGroupBoxG.DragDrop

        Try
            ' The True argument allows conversion, and the result is the array of full paths in
            ' the drop; if the drop carries no file list this is Nothing and the loop below
            ' throws, which the empty Catch absorbs, so nothing is added.
            Dim files() As String = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            For Each file As String In files
                ' Paths are appended in drop order with no duplicate check, so dropping the same
                ' file twice gives two entries and a higher count.
                sender.Items.Add(file)
            Next
            ' Each list has its own count label.
            If sender Is SenderGroupBoxA Then
                ' Items.Count is an Integer and is converted to text for the label, so a list that
                ' held 2 items and receives 3 more shows "5".
                PiclistboxLbQtyA.Text = SenderGroupBoxA.Items.Count
            ElseIf sender Is SenderListBox Then
                PiclistboxLbQty1.Text = SenderListBox.Items.Count
            ElseIf sender Is SenderGroupBoxb Then
                PiclistboxLbQtyb.Text = SenderGroupBoxb.Items.Count
            ElseIf sender Is SenderGroupBoxc Then
                PiclistboxLbQtyc.Text = SenderGroupBoxc.Items.Count
            ElseIf sender Is SenderGroupBoxd Then
                PiclistboxLbQtyd.Text = SenderGroupBoxd.Items.Count
            ElseIf sender Is SenderGroupBoxE Then
                PiclistboxLbQtye.Text = SenderGroupBoxE.Items.Count
            ElseIf sender Is SenderGroupBoxF Then
                PiclistboxLbQtyf.Text = SenderGroupBoxF.Items.Count
            ElseIf sender Is SenderGroupBoxG Then
                PiclistboxLbQtyg.Text = SenderGroupBoxG.Items.Count
            End If
            ' The string "-1" is converted to a number for this comparison, so it tests for no
            ' selection; selecting the first item gives the double-click handlers a SelectedItem
            ' to read, e.g. an empty list that receives 3 files ends with index 0 selected.
            If sender.SelectedIndex = "-1" Then
                sender.SelectedIndex = "0"
            End If
        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Same steps as the shared handler, but it addresses SenderGroupBoxH by name and updates its
    ''' own count label PiclistboxLbQtyh.
    ''' </summary>
    Private Sub SenderGroupBoxH_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles SenderGroupBoxH.DragDrop

        Try
            Dim files() As String = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            For Each file As String In files
                Me.SenderGroupBoxH.Items.Add(file)
            Next
            PiclistboxLbQtyh.Text = SenderGroupBoxH.Items.Count
            ' Only a list with no selection is moved to the first item; an existing selection is
            ' kept when more files arrive.
            If SenderGroupBoxH.SelectedIndex = "-1" Then
                SenderGroupBoxH.SelectedIndex = "0"
            End If
        Catch

        End Try

    End Sub

    ''' <summary>
    ''' During a drag, setting Effect is what lets the drop happen; when the data is not a file
    ''' list, Effect keeps its incoming value and this handler changes nothing.
    ''' </summary>
    Private Sub SenderGroupBoxA_DragOver(ByVal sender As Object, ByVal e As DragEventArgs) Handles SenderGroupBoxA.DragOver, SenderGroupBoxb.DragOver, SenderGroupBoxc.DragOver, SenderGroupBoxd.DragOver, SenderGroupBoxE.DragOver, SenderGroupBoxF.DragOver, SenderGroupBoxG.DragOver

        Try
            ' Only shell file lists are accepted here, matching the DataFormats.FileDrop read in
            ' the drop handler.
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Same acceptance test as the shared DragOver handler, applied to SenderGroupBoxH alone.
    ''' </summary>
    Private Sub SenderGroupBoxH_DragOver(ByVal sender As Object, ByVal e As DragEventArgs) Handles SenderGroupBoxH.DragOver

        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try

    End Sub

#End Region


#Region "Double Click Send Maximized - Doble Click en Enviar Maximizado"


    ''' <summary>
    ''' Routes the selected entry of the clicked list either to the shell or to every ticked
    ''' destination list; several destinations can be ticked at once, so one double-click may add
    ''' the same path to several lists.
    ''' </summary>
    Private Sub SenderGroupBoxA_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SenderGroupBoxA.MouseDoubleClick, SenderListBox.MouseDoubleClick, SenderGroupBoxb.MouseDoubleClick, SenderGroupBoxc.MouseDoubleClick, SenderGroupBoxd.MouseDoubleClick, SenderGroupBoxE.MouseDoubleClick, SenderGroupBoxF.MouseDoubleClick, SenderGroupBoxG.MouseDoubleClick
        Try
           ' In processor mode the entry is handed to Process.Start, which opens a file or URL
           ' with its associated program; a failure there only shows the bilingual message box and
           ' does not stop the handler.
           If theprocessor.CheckState = CheckState.Checked Then
                Try
                    Process.Start(sender.SelectedItem)
                Catch ex As Exception
                    ' An OK box with the information icon.
                    MsgBox("Please try with another file" & vbCr & "Favor de Intentar con otro archivo", MsgBoxStyle.Information, "Pelnelia")
                End Try
            End If

            ' This jump keeps processor mode from also copying the entry into any destination
            ' list, even if a destination box were still ticked.
            If theprocessor.CheckState = CheckState.Checked Then
                GoTo skip
            End If


            ' Each destination is tested independently, in this fixed order: the eight CPlayer DJ
            ' lists, then CPlayer's main list, then Screener's main list.
            If SelectPlayer1.CheckState = CheckState.Checked Then
                ' SelectedItem is added as-is; if the list has no selection this adds Nothing or
                ' throws, and the outer Catch ends the handler without reaching the later
                ' destinations.
                CPlayer.ChordsDJList1.Items.Add(sender.SelectedItem)
                ' A destination list that had no selection gets its first item selected, so the
                ' newly added entry becomes the current one only when the list was empty before.
                If CPlayer.ChordsDJList1.SelectedIndex = "-1" Then
                    CPlayer.ChordsDJList1.SelectedIndex = "0"
                End If
            End If

            If SelectPlayer2.CheckState = CheckState.Checked Then
                CPlayer.ChordsDJList2.Items.Add(sender.SelectedItem)
                If CPlayer.ChordsDJList2.SelectedIndex = "-1" Then
                    CPlayer.ChordsDJList2.SelectedIndex = "0"
                End If
            End If

            If SelectPlayer3.CheckState = CheckState.Checked Then
                CPlayer.ChordsDJList3.Items.Add(sender.SelectedItem)
                If CPlayer.ChordsDJList3.SelectedIndex = "-1" Then
                    CPlayer.ChordsDJList3.SelectedIndex = "0"
                End If
            End If

            If SelectPlayer4.CheckState = CheckState.Checked Then
                CPlayer.ChordsDJList4.Items.Add(sender.SelectedItem)
                If CPlayer.ChordsDJList4.SelectedIndex = "-1" Then
                    CPlayer.ChordsDJList4.SelectedIndex = "0"
                End If
            End If

            If SelectPlayer5.CheckState = CheckState.Checked Then
                CPlayer.ChordsDJList5.Items.Add(sender.SelectedItem)
                If CPlayer.ChordsDJList5.SelectedIndex = "-1" Then
                    CPlayer.ChordsDJList5.SelectedIndex = "0"
                End If
            End If

            If SelectPlayer6.CheckState = CheckState.Checked Then
                CPlayer.ChordsDJList6.Items.Add(sender.SelectedItem)
                If CPlayer.ChordsDJList6.SelectedIndex = "-1" Then
                    CPlayer.ChordsDJList6.SelectedIndex = "0"
                End If
            End If

            If SelectPlayer7.CheckState = CheckState.Checked Then
                CPlayer.ChordsDJList7.Items.Add(sender.SelectedItem)
                If CPlayer.ChordsDJList7.SelectedIndex = "-1" Then
                    CPlayer.ChordsDJList7.SelectedIndex = "0"
                End If
            End If

            If SelectPlayer8.CheckState = CheckState.Checked Then
                CPlayer.ChordsDJList8.Items.Add(sender.SelectedItem)
                If CPlayer.ChordsDJList8.SelectedIndex = "-1" Then
                    CPlayer.ChordsDJList8.SelectedIndex = "0"
                End If
            End If

            If SelectMainPlayer.CheckState = CheckState.Checked Then
                CPlayer.MainListBox1.Items.Add(sender.SelectedItem)
                If CPlayer.MainListBox1.SelectedIndex = "-1" Then
                    CPlayer.MainListBox1.SelectedIndex = "0"
                End If
            End If

            ' Screener's list is filled only while that form is visible, so a double-click made
            ' while it is hidden leaves that list unchanged even with MonitorMainPlayer ticked.
            If MonitorMainPlayer.CheckState = CheckState.Checked Then
                If Screener.Visible = True Then
                    Screener.MainListBox1.Items.Add(sender.SelectedItem)
                    If Screener.MainListBox1.SelectedIndex = "-1" Then
                        Screener.MainListBox1.SelectedIndex = "0"
                    End If
                End If
            End If


skip:

            ' Both the normal path and the processor-mode jump end here; the Catch below swallows
            ' any exception from the destination lists without a message.
            Exit Sub

        Catch er As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Copy of the shared double-click handler for SenderGroupBoxH, reading the selection from that
    ''' list by name instead of through sender.
    ''' </summary>
    Private Sub SenderGroupBoxH_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SenderGroupBoxH.MouseDoubleClick
        Try

            ' Opens the selected entry with its associated program when processor mode is on; an
            ' open failure shows the same bilingual notice.
            If theprocessor.CheckState = CheckState.Checked Then
                Try
                    Process.Start(SenderGroupBoxH.SelectedItem)
                Catch ex As Exception
                    MsgBox("Please try with another file" & vbCr & "Favor de Intentar con otro archivo", MsgBoxStyle.Information, "Pelnelia")
                End Try
            End If

            ' Skips every destination below in processor mode, so the entry is opened but never
            ' queued.
            If theprocessor.CheckState = CheckState.Checked Then
                GoTo skip
            End If

            If SelectPlayer1.CheckState = CheckState.Checked Then
                CPlayer.ChordsDJList1.Items.Add(SenderGroupBoxH.SelectedItem)
                If CPlayer.ChordsDJList1.SelectedIndex = "-1" Then
                    CPlayer.ChordsDJList1.SelectedIndex = "0"
                End If
            End If

            If SelectPlayer2.CheckState = CheckState.Checked Then
                CPlayer.ChordsDJList2.Items.Add(SenderGroupBoxH.SelectedItem)
                If CPlayer.ChordsDJList2.SelectedIndex = "-1" Then
                    CPlayer.ChordsDJList2.SelectedIndex = "0"
                End If
            End If

            If SelectPlayer3.CheckState = CheckState.Checked Then
                CPlayer.ChordsDJList3.Items.Add(SenderGroupBoxH.SelectedItem)
                If CPlayer.ChordsDJList3.SelectedIndex = "-1" Then
                    CPlayer.ChordsDJList3.SelectedIndex = "0"
                End If
            End If

            If SelectPlayer4.CheckState = CheckState.Checked Then
                CPlayer.ChordsDJList4.Items.Add(SenderGroupBoxH.SelectedItem)
                If CPlayer.ChordsDJList4.SelectedIndex = "-1" Then
                    CPlayer.ChordsDJList4.SelectedIndex = "0"
                End If
            End If

            If SelectPlayer5.CheckState = CheckState.Checked Then
                CPlayer.ChordsDJList5.Items.Add(SenderGroupBoxH.SelectedItem)
                If CPlayer.ChordsDJList5.SelectedIndex = "-1" Then
                    CPlayer.ChordsDJList5.SelectedIndex = "0"
                End If
            End If

            If SelectPlayer6.CheckState = CheckState.Checked Then
                CPlayer.ChordsDJList6.Items.Add(SenderGroupBoxH.SelectedItem)
                If CPlayer.ChordsDJList6.SelectedIndex = "-1" Then
                    CPlayer.ChordsDJList6.SelectedIndex = "0"
                End If
            End If

            If SelectPlayer7.CheckState = CheckState.Checked Then
                CPlayer.ChordsDJList7.Items.Add(SenderGroupBoxH.SelectedItem)
                If CPlayer.ChordsDJList7.SelectedIndex = "-1" Then
                    CPlayer.ChordsDJList7.SelectedIndex = "0"
                End If
            End If

            If SelectPlayer8.CheckState = CheckState.Checked Then
                CPlayer.ChordsDJList8.Items.Add(SenderGroupBoxH.SelectedItem)
                If CPlayer.ChordsDJList8.SelectedIndex = "-1" Then
                    CPlayer.ChordsDJList8.SelectedIndex = "0"
                End If
            End If

            ' CPlayer's main list is filled after the eight DJ lists; the selection rule is the
            ' same, so only an empty list gets its new first entry selected.
            If SelectMainPlayer.CheckState = CheckState.Checked Then
                CPlayer.MainListBox1.Items.Add(SenderGroupBoxH.SelectedItem)
                If CPlayer.MainListBox1.SelectedIndex = "-1" Then
                    CPlayer.MainListBox1.SelectedIndex = "0"
                End If
            End If

            If MonitorMainPlayer.CheckState = CheckState.Checked Then
                If Screener.Visible = True Then
                    Screener.MainListBox1.Items.Add(SenderGroupBoxH.SelectedItem)
                    If Screener.MainListBox1.SelectedIndex = "-1" Then
                        Screener.MainListBox1.SelectedIndex = "0"
                    End If
                End If
            End If

skip:

            Exit Sub

        Catch ex As Exception

        End Try

    End Sub

#End Region

    ''' <summary>
    ''' Keeps processor mode and the destination boxes apart; setting a CheckState to the value it
    ''' already has raises no event, so the assignments below trigger the other handlers only when a
    ''' box actually changes.
    ''' </summary>
    Private Sub theprocessor_CheckedChanged(sender As Object, e As EventArgs) Handles theprocessor.CheckedChanged
        Try

            ' Entering processor mode sets all eight player boxes plus the three other destination
            ' boxes to Unchecked, so a later double-click has nowhere to copy to.
            If theprocessor.CheckState = CheckState.Checked Then
                SelectPlayer1.CheckState = CheckState.Unchecked
                SelectPlayer2.CheckState = CheckState.Unchecked
                SelectPlayer3.CheckState = CheckState.Unchecked
                SelectPlayer4.CheckState = CheckState.Unchecked
                SelectPlayer5.CheckState = CheckState.Unchecked
                SelectPlayer6.CheckState = CheckState.Unchecked
                SelectPlayer7.CheckState = CheckState.Unchecked
                SelectPlayer8.CheckState = CheckState.Unchecked
                SelectCVideoPlayer.CheckState = CheckState.Unchecked
                SelectMainPlayer.CheckState = CheckState.Unchecked
                MonitorMainPlayer.CheckState = CheckState.Unchecked
            Else
                ' Leaving processor mode falls back to SelectPlayer1 as the single default
                ' destination. For example, ticking SelectPlayer2 while in processor mode unticks
                ' theprocessor through SelectPlayer2's handler, and this branch then ticks
                ' SelectPlayer1 as well.
                theprocessor.CheckState = CheckState.Unchecked
                SelectPlayer1.CheckState = CheckState.Checked
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Empties every source list, including SenderGroupBoxi, which has no drop or double-click
    ''' handler of its own.
    ''' </summary>
    Private Sub ClearSelecFiles_Click(sender As Object, e As EventArgs) Handles ClearSelecFiles.Click

        Try
            SenderListBox.Items.Clear()
            SenderGroupBoxA.Items.Clear()
            SenderGroupBoxb.Items.Clear()
            SenderGroupBoxc.Items.Clear()
            SenderGroupBoxd.Items.Clear()
            SenderGroupBoxE.Items.Clear()
            SenderGroupBoxF.Items.Clear()
            SenderGroupBoxG.Items.Clear()
            SenderGroupBoxH.Items.Clear()
            SenderGroupBoxi.Items.Clear()
        Catch ex As Exception

        End Try

    End Sub

#Region "Screen Creators - Pantallas Creadoras"

    ''' <summary>
    ''' Shows the eight CreateText frames and stacks them in one column at x = 10.
    ''' </summary>
    Private Sub AddTransparency_Click(sender As Object, e As EventArgs) Handles SetTextFrames.Click

        Try
            CreateText8.Show()
            CreateText7.Show()
            CreateText6.Show()
            CreateText5.Show()
            CreateText4.Show()
            CreateText3.Show()
            CreateText2.Show()
            CreateText1.Show()
            ' Each frame sits 45 pixels below the previous one, starting at y = 15, so frame n
            ' lands at 15 + 45 × (n − 1); frame 8, for example, is at 15 + 315 = 330.
            CreateText1.Location = New Point(10, 15)
            CreateText2.Location = New Point(10, 60)
            CreateText3.Location = New Point(10, 105)
            CreateText4.Location = New Point(10, 150)
            CreateText5.Location = New Point(10, 195)
            CreateText6.Location = New Point(10, 240)
            CreateText7.Location = New Point(10, 285)
            CreateText8.Location = New Point(10, 330)

        Catch ex As Exception

        End Try

    End Sub

#End Region

    ''' <summary>
    ''' Sends the address typed in LoadPage to CPlayer's MainWebrowser.
    ''' </summary>
    Private Sub PageEditor_Click(sender As Object, e As EventArgs) Handles PageEditor.Click

        Try
            CPlayer.MainWebrowser.Navigate(LoadPage.Text)
            ' The notice appears only after Navigate returns without throwing; if the call fails,
            ' the Catch skips the message.
            MsgBox("This may take several minutes, please wait..." & vbCr & "Esto podría tardar unos minutos, favor de esperar...", MsgBoxStyle.Information, "Pelnelia")
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Lets an address or path typed in LoadPage be queued in SenderListBox like a dropped file, so
    ''' the double-click handlers can later open or forward it.
    ''' </summary>
    Private Sub addtoSenderList_Click(sender As Object, e As EventArgs) Handles addtoSenderList.Click
        Try
            ' Only an empty box is rejected; text of spaces alone, or text that names no file, is
            ' still added.
            If LoadPage.Text = "" Then
                Exit Sub
            End If
            ' The count label and the selection are not updated here, unlike after a drop, so a
            ' list with no selection stays at index -1.
            SenderListBox.Items.Add(LoadPage.Text)
        Catch ex As Exception

        End Try

    End Sub


#Region "Checkstate changed - Cambiar Estado de Revisión"

#Region "Check True"

    ''' <summary>
    ''' Ticking player 1 takes the form out of processor mode; unticking it changes nothing else.
    ''' </summary>
    Private Sub SelectPlayer1_CheckedChanged(sender As Object, e As EventArgs) Handles SelectPlayer1.CheckedChanged

        Try

            If SelectPlayer1.CheckState = CheckState.Checked Then
                theprocessor.CheckState = CheckState.Unchecked
            Else
                ' The box is already Unchecked in this branch, so this assignment raises no
                ' further event.
                SelectPlayer1.CheckState = CheckState.Unchecked
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub SelectPlayer2_CheckedChanged(sender As Object, e As EventArgs) Handles SelectPlayer2.CheckedChanged

        Try
            If SelectPlayer2.CheckState = CheckState.Checked Then
                theprocessor.CheckState = CheckState.Unchecked
            Else
                SelectPlayer2.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub SelectPlayer3_CheckedChanged(sender As Object, e As EventArgs) Handles SelectPlayer3.CheckedChanged

        Try
            If SelectPlayer3.CheckState = CheckState.Checked Then
                theprocessor.CheckState = CheckState.Unchecked
            Else
                SelectPlayer3.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Players 4 to 6 listen to CheckStateChanged rather than CheckedChanged; for a two-state check
    ''' box both fire on the same clicks, and the rule is the same as for the other players.
    ''' </summary>
    Private Sub SelectPlayer4_CheckStateChanged(sender As Object, e As EventArgs) Handles SelectPlayer4.CheckStateChanged

        Try
            If SelectPlayer4.CheckState = CheckState.Checked Then
                theprocessor.CheckState = CheckState.Unchecked
            Else
                SelectPlayer4.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub SelectPlayer5_CheckStateChanged(sender As Object, e As EventArgs) Handles SelectPlayer5.CheckStateChanged

        Try
            If SelectPlayer5.CheckState = CheckState.Checked Then
                theprocessor.CheckState = CheckState.Unchecked
            Else
                SelectPlayer5.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub SelectPlayer6_CheckStateChanged(sender As Object, e As EventArgs) Handles SelectPlayer6.CheckStateChanged

        Try
            If SelectPlayer6.CheckState = CheckState.Checked Then
                theprocessor.CheckState = CheckState.Unchecked
            Else
                SelectPlayer6.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub SelectPlayer7_CheckedChanged(sender As Object, e As EventArgs) Handles SelectPlayer7.CheckedChanged

        Try
            If SelectPlayer7.CheckState = CheckState.Checked Then
                theprocessor.CheckState = CheckState.Unchecked
            Else
                SelectPlayer7.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub SelectPlayer8_CheckedChanged(sender As Object, e As EventArgs) Handles SelectPlayer8.CheckedChanged

        Try
            If SelectPlayer8.CheckState = CheckState.Checked Then
                theprocessor.CheckState = CheckState.Unchecked
            Else
                SelectPlayer8.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Unlike the player boxes, any change to this box, ticking or unticking, turns processor mode
    ''' off.
    ''' </summary>
    Private Sub SelectCVideoPlayer_CheckedChanged(sender As Object, e As EventArgs) Handles SelectCVideoPlayer.CheckedChanged

        Try
            theprocessor.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Any change to the main-player box, on or off, also turns processor mode off; if that unticks
    ''' theprocessor, its own handler then ticks SelectPlayer1.
    ''' </summary>
    Private Sub SelectMainPlayer_CheckedChanged(sender As Object, e As EventArgs) Handles SelectMainPlayer.CheckedChanged

        Try
            theprocessor.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' The same rule applies to the Screener box: any change turns processor mode off, whether
    ''' Screener is visible or not.
    ''' </summary>
    Private Sub MonitorMainPlayer_CheckedChanged(sender As Object, e As EventArgs) Handles MonitorMainPlayer.CheckedChanged

        Try
            theprocessor.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try

    End Sub

#End Region

#End Region

End Class

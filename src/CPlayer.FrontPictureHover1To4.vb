' Rebuilds the ChordsDJList8 media list when playPicCh8 is clicked, and handles mouse and drag
' events for the first four picture boxes on the CPlayer form. The click handler scans the user's
' Music and Desktop folders and C:\CmMusic, restores the earlier selection when it still fits, and
' may start player8. Hover handlers grow or shrink a box by 5 pixels per event, driven by per-box
' checkboxes and by frame checkboxes shared by all boxes, which act on the box whose number is
' typed in PicEnlrgSel. MouseMove handlers for boxes 2 to 4 either resize a box while _mouseDown
' is True or drag it with the left button, and all three use the same _mouseDown and mPrevPos.
' Every handler swallows its exceptions, so a failed step ends that handler without any notice.
Option Compare Text

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One flag for all picture boxes: while it is True, the resize branch of each MouseMove
    ''' handler sets the box size from the pointer instead of changing the cursor.
    ''' </summary>
    Private _mouseDown As Boolean

    ''' <summary>
    ''' Does nothing unless ViewReprod8 is checked, then requires playchk8 as well, and otherwise
    ''' shows the bilingual message. The list is cleared and rescanned on every click, so repeated
    ''' clicks reread the disk and do not pile up entries from earlier scans.
    ''' </summary>
    Private Sub playPicCh8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playPicCh8.Click 'list of files Pic8
        Try
            Dim directory8 As String
            If ViewReprod8.CheckState = CheckState.Checked Then
                If playchk8.CheckState = CheckState.Checked Then
                    ' Saved before Clear, because clearing drops the selection. If nothing was
                    ' selected the saved value is -1, which the range check below turns into 0.
                    My.Settings.AutTimS8 = ChordsDJList8.SelectedIndex
                    ChordsDJList8.Items.Clear()
                    ' Entries are full paths in the order they are added: Music first, then
                    ' Desktop, then C:\CmMusic. The saved index refers to a position in this
                    ' order.
                    For Each files In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                        ChordsDJList8.Items.Add(files)
                    Next
                    For Each filesDsk In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                        ChordsDJList8.Items.Add(filesDsk)
                    Next
                    directory8 = ("C:\CmMusic")
                    ' This folder is searched only when it exists. If it is missing, it is
                    ' skipped, and the count, restored selection and autoplay below still follow
                    ' the Music and Desktop entries. A subfolder that cannot be read still makes
                    ' GetFiles throw, and the outer Catch then ends the handler silently.
                    If My.Computer.FileSystem.DirectoryExists(directory8) Then
                    For Each filesDir In My.Computer.FileSystem.GetFiles(directory8, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                        ChordsDJList8.Items.Add(filesDir)
                    Next
                    End If
                    ' On an empty list no index is selected, and the handler goes on to update
                    ' TCount8 and autoplay.
                    If ChordsDJList8.Items.Count > 0 Then
                        ' Clear leaves no selection, so when items exist this picks the first one.
                        ' The string "-1" is converted to a number for the comparison.
                        If ChordsDJList8.SelectedIndex = "-1" Then
                            ChordsDJList8.SelectedIndex = "0"
                        End If
                    End If
                    ' Set here so that an empty list still shows 0. The branch below writes the
                    ' same count again.
                    TCount8.Text = ChordsDJList8.Items.Count
                    If ChordsDJList8.Items.Count > 0 Then
                        ' Example: the saved index was 5 and the rescan finds 3 files, so 5 >= 3
                        ' and the first item is selected. With 8 files, index 5 is restored.
                        If My.Settings.AutTimS8 = vbNullString OrElse My.Settings.AutTimS8 < 0 OrElse My.Settings.AutTimS8 >= ChordsDJList8.Items.Count Then
                            ChordsDJList8.SelectedIndex = "0"
                        Else
                            ' A saved index inside the new item count is restored, even if it
                            ' now lands on a different file.
                            ChordsDJList8.SelectedIndex = My.Settings.AutTimS8
                        End If
                        TCount8.Text = ChordsDJList8.Items.Count
                    End If
                    ' The controls are switched before player8 runs. If it throws, the inner Catch
                    ' leaves playselec8 hidden and Pause8 shown, and cmplayer8 keeps its earlier
                    ' visibility.
                    If AutoTimSearchPlay.CheckState = CheckState.Checked Then
                        Try
                            playselec8.Visible = False
                            Pause8.Visible = True
                            player8()
                            cmplayer8.Visible = True
                        Catch
                        End Try
                    End If
                Else
                    MsgBox("Select a Player" + Chr(13) + "Seleccionar un Reproductor", MsgBoxStyle.Information, "Pelnelia")
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Accepts only file-drop data. For any other data Effect keeps its default, and the box
    ''' refuses the drop.
    ''' </summary>
    Private Sub DjPicbox1_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DjPicbox1.DragEnter
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Each hover event applies every checked option in turn, so the changes add up. With
    ''' picsizemovPos1 and picsizemovNeg1 both checked the size stays the same, and if
    ''' PicsFrmsEnlWidth1 is also checked with PicEnlrgSel at 1, the width ends 5 pixels larger.
    ''' </summary>
    Private Sub DjPicbox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles DjPicbox1.MouseHover
        Try
            If picsizemovPos1.CheckState = CheckState.Checked Then
                DjPicbox1.Width += 5
                DjPicbox1.Height += 5
            End If
            If picsizemovNeg1.CheckState = CheckState.Checked Then
                DjPicbox1.Width -= 5
                DjPicbox1.Height -= 5
            End If
            ' The four PicsFrms checkboxes are shared by all picture boxes, and PicEnlrgSel picks
            ' the box they act on, so this handler reacts only to frame 1. Invalid text raises one
            ' message for each checked frame box, up to four per hover.
            If PicsFrmsEnlWidth1.CheckState = CheckState.Checked Then
                ' Under Option Strict Off the text is converted to a number for these comparisons.
                ' Non-numeric or empty text gets the message before any conversion. Text such as
                ' "1.5" passes the range check but matches no frame, so nothing changes.
                If Not IsNumeric(PicEnlrgSel.Text) OrElse (PicEnlrgSel.Text < 1 Or PicEnlrgSel.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" + Chr(13) + "Entre el Marco de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                ElseIf PicEnlrgSel.Text = 1 Then
                    DjPicbox1.Width += 5
                End If
            End If
            If PicsFrmsRdWidth2.CheckState = CheckState.Checked Then
                If Not IsNumeric(PicEnlrgSel.Text) OrElse (PicEnlrgSel.Text < 1 Or PicEnlrgSel.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" + Chr(13) + "Entre el Marco de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                ElseIf PicEnlrgSel.Text = 1 Then
                    DjPicbox1.Width -= 5
                End If
            End If
            If PicsFrmsEnlHeight1.CheckState = CheckState.Checked Then
                If Not IsNumeric(PicEnlrgSel.Text) OrElse (PicEnlrgSel.Text < 1 Or PicEnlrgSel.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" + Chr(13) + "Entre el Marco de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                ElseIf PicEnlrgSel.Text = 1 Then
                    DjPicbox1.Height += 5
                End If
            End If
            If PicsFrmsRdHeight2.CheckState = CheckState.Checked Then
                If Not IsNumeric(PicEnlrgSel.Text) OrElse (PicEnlrgSel.Text < 1 Or PicEnlrgSel.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" + Chr(13) + "Entre el Marco de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                ElseIf PicEnlrgSel.Text = 1 Then
                    DjPicbox1.Height -= 5
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Handles DragOver rather than DragEnter, so the effect is set again on every pointer move
    ''' during the drag.
    ''' </summary>
    Private Sub DjPicbox2_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DjPicbox2.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as DjPicbox1_MouseHover, with its own picsizemov checkboxes and with the frame
    ''' checks matching PicEnlrgSel 2.
    ''' </summary>
    Private Sub DjPicbox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles DjPicbox2.MouseHover
        Try
            If picsizemovPos2.CheckState = CheckState.Checked Then
                DjPicbox2.Width += 5
                DjPicbox2.Height += 5
            End If
            If picsizemovNeg2.CheckState = CheckState.Checked Then
                DjPicbox2.Width -= 5
                DjPicbox2.Height -= 5
            End If
            If PicsFrmsEnlWidth1.CheckState = CheckState.Checked Then
                If Not IsNumeric(PicEnlrgSel.Text) OrElse (PicEnlrgSel.Text < 1 Or PicEnlrgSel.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" + Chr(13) + "Entre el Marco de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                ElseIf PicEnlrgSel.Text = 2 Then
                    DjPicbox2.Width += 5
                End If
            End If
            If PicsFrmsRdWidth2.CheckState = CheckState.Checked Then
                If Not IsNumeric(PicEnlrgSel.Text) OrElse (PicEnlrgSel.Text < 1 Or PicEnlrgSel.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" + Chr(13) + "Entre el Marco de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                ElseIf PicEnlrgSel.Text = 2 Then
                    DjPicbox2.Width -= 5
                End If
            End If
            If PicsFrmsEnlHeight1.CheckState = CheckState.Checked Then
                If Not IsNumeric(PicEnlrgSel.Text) OrElse (PicEnlrgSel.Text < 1 Or PicEnlrgSel.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" + Chr(13) + "Entre el Marco de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                ElseIf PicEnlrgSel.Text = 2 Then
                    DjPicbox2.Height += 5
                End If
            End If
            If PicsFrmsRdHeight2.CheckState = CheckState.Checked Then
                If Not IsNumeric(PicEnlrgSel.Text) OrElse (PicEnlrgSel.Text < 1 Or PicEnlrgSel.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" + Chr(13) + "Entre el Marco de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                ElseIf PicEnlrgSel.Text = 2 Then
                    DjPicbox2.Height -= 5
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Resizes the box when picsizemovPos2 or PictureFrameSizer.MainPicRbtn is checked, and drags
    ''' it otherwise. Mouse coordinates are relative to DjPicbox2, so setting Width and Height to
    ''' e.X and e.Y puts the bottom-right corner under the pointer.
    ''' </summary>
    Private Sub DjPicbox2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DjPicbox2.MouseMove
        Try
            If picsizemovPos2.CheckState = CheckState.Checked Or PictureFrameSizer.MainPicRbtn.Checked = True Then 'Press and Mov
                If _mouseDown Then
                    DjPicbox2.Width = e.X
                ElseIf e.X >= DjPicbox2.Width - 3 Then
                    DjPicbox2.Cursor = Cursors.VSplit
                Else
                    DjPicbox2.Cursor = Me.Cursor
                End If
                ' This check runs after the width check, so at the corner its cursor choice
                ' replaces the width one. Near the right edge but above the bottom band, the
                ' cursor stays VSplit, and at the corner HSplit wins.
                If _mouseDown Then
                    DjPicbox2.Height = e.Y
                ElseIf e.Y >= DjPicbox2.Height - 3 Then
                    DjPicbox2.Cursor = Cursors.HSplit
                ElseIf e.X < DjPicbox2.Width - 3 Then
                    DjPicbox2.Cursor = Me.Cursor
                End If
            Else
                ' Drag mode: mPrevPos holds the grab point inside the box, measured in the box's
                ' own coordinates.
                Dim tempDelta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    DjPicbox2.Location += tempDelta
                    ' Subtracting the delta keeps mPrevPos at the grab point. If the box was
                    ' grabbed at (10,10) and the pointer moves to (15,12), the box shifts by (5,2)
                    ' and mPrevPos becomes (10,10) again, which is where the pointer now sits
                    ' relative to the moved box.
                    mPrevPos = e.Location - tempDelta
                Else
                    ' Without the left button the point just follows the pointer, so the last
                    ' position seen before the button goes down becomes the grab point.
                    mPrevPos = e.Location
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as DjPicbox1_MouseHover, with the frame checks matching PicEnlrgSel 3.
    ''' </summary>
    Private Sub DjPicbox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles DjPicbox3.MouseHover
        Try
            If picsizemovPos3.CheckState = CheckState.Checked Then
                DjPicbox3.Width += 5
                DjPicbox3.Height += 5
            End If
            If picsizemovNeg3.CheckState = CheckState.Checked Then
                DjPicbox3.Width -= 5
                DjPicbox3.Height -= 5
            End If
            If PicsFrmsEnlWidth1.CheckState = CheckState.Checked Then
                If Not IsNumeric(PicEnlrgSel.Text) OrElse (PicEnlrgSel.Text < 1 Or PicEnlrgSel.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" + Chr(13) + "Entre el Marco de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                ElseIf PicEnlrgSel.Text = 3 Then
                    DjPicbox3.Width += 5
                End If
            End If
            If PicsFrmsRdWidth2.CheckState = CheckState.Checked Then
                If Not IsNumeric(PicEnlrgSel.Text) OrElse (PicEnlrgSel.Text < 1 Or PicEnlrgSel.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" + Chr(13) + "Entre el Marco de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                ElseIf PicEnlrgSel.Text = 3 Then
                    DjPicbox3.Width -= 5
                End If
            End If
            If PicsFrmsEnlHeight1.CheckState = CheckState.Checked Then
                If Not IsNumeric(PicEnlrgSel.Text) OrElse (PicEnlrgSel.Text < 1 Or PicEnlrgSel.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" + Chr(13) + "Entre el Marco de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                ElseIf PicEnlrgSel.Text = 3 Then
                    DjPicbox3.Height += 5
                End If
            End If
            If PicsFrmsRdHeight2.CheckState = CheckState.Checked Then
                If Not IsNumeric(PicEnlrgSel.Text) OrElse (PicEnlrgSel.Text < 1 Or PicEnlrgSel.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" + Chr(13) + "Entre el Marco de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                ElseIf PicEnlrgSel.Text = 3 Then
                    DjPicbox3.Height -= 5
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same resize and drag logic as DjPicbox2_MouseMove, applied to DjPicbox3. It uses the same
    ''' _mouseDown flag and mPrevPos, so a grab point left by one box is replaced on the next move
    ''' without a button.
    ''' </summary>
    Private Sub DjPicbox3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DjPicbox3.MouseMove
        Try
            If picsizemovPos3.CheckState = CheckState.Checked Or PictureFrameSizer.MainPicRbtn.Checked = True Then 'Press and Mov
                If _mouseDown Then
                    DjPicbox3.Width = e.X
                ElseIf e.X >= DjPicbox3.Width - 3 Then
                    DjPicbox3.Cursor = Cursors.VSplit
                Else
                    DjPicbox3.Cursor = Me.Cursor
                End If
                If _mouseDown Then
                    DjPicbox3.Height = e.Y
                ElseIf e.Y >= DjPicbox3.Height - 3 Then
                    DjPicbox3.Cursor = Cursors.HSplit
                ElseIf e.X < DjPicbox3.Width - 3 Then
                    DjPicbox3.Cursor = Me.Cursor
                End If
            Else
                Dim tempDelta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    DjPicbox3.Location += tempDelta
                    ' Point minus Size gives the grab point back, just as for DjPicbox2.
                    mPrevPos = e.Location - tempDelta
                Else
                    mPrevPos = e.Location
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as DjPicbox1_MouseHover, with the frame checks matching PicEnlrgSel 4. Here too,
    ''' invalid text can show up to four messages per hover.
    ''' </summary>
    Private Sub DjPicbox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles DjPicbox4.MouseHover
        Try
            If picsizemovPos4.CheckState = CheckState.Checked Then
                DjPicbox4.Width += 5
                DjPicbox4.Height += 5
            End If
            If picsizemovNeg4.CheckState = CheckState.Checked Then
                DjPicbox4.Width -= 5
                DjPicbox4.Height -= 5
            End If
            If PicsFrmsEnlWidth1.CheckState = CheckState.Checked Then
                If Not IsNumeric(PicEnlrgSel.Text) OrElse (PicEnlrgSel.Text < 1 Or PicEnlrgSel.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" + Chr(13) + "Entre el Marco de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                ElseIf PicEnlrgSel.Text = 4 Then
                    DjPicbox4.Width += 5
                End If
            End If
            If PicsFrmsRdWidth2.CheckState = CheckState.Checked Then
                If Not IsNumeric(PicEnlrgSel.Text) OrElse (PicEnlrgSel.Text < 1 Or PicEnlrgSel.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" + Chr(13) + "Entre el Marco de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                ElseIf PicEnlrgSel.Text = 4 Then
                    DjPicbox4.Width -= 5
                End If
            End If
            If PicsFrmsEnlHeight1.CheckState = CheckState.Checked Then
                If Not IsNumeric(PicEnlrgSel.Text) OrElse (PicEnlrgSel.Text < 1 Or PicEnlrgSel.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" + Chr(13) + "Entre el Marco de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                ElseIf PicEnlrgSel.Text = 4 Then
                    DjPicbox4.Height += 5
                End If
            End If
            If PicsFrmsRdHeight2.CheckState = CheckState.Checked Then
                If Not IsNumeric(PicEnlrgSel.Text) OrElse (PicEnlrgSel.Text < 1 Or PicEnlrgSel.Text >= 9) Then
                    MsgBox("Enter Picture Frame from: 1 - 8" + Chr(13) + "Entre el Marco de la Fotografía desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                ElseIf PicEnlrgSel.Text = 4 Then
                    DjPicbox4.Height -= 5
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same resize and drag logic as DjPicbox2_MouseMove, applied to DjPicbox4, with its resize
    ''' mode turned on by picsizemovPos4 or PictureFrameSizer.MainPicRbtn.
    ''' </summary>
    Private Sub DjPicbox4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DjPicbox4.MouseMove
        Try
            If picsizemovPos4.CheckState = CheckState.Checked Or PictureFrameSizer.MainPicRbtn.Checked = True Then 'Press and Mov
                If _mouseDown Then
                    DjPicbox4.Width = e.X
                ElseIf e.X >= DjPicbox4.Width - 3 Then
                    DjPicbox4.Cursor = Cursors.VSplit
                Else
                    DjPicbox4.Cursor = Me.Cursor
                End If
                If _mouseDown Then
                    DjPicbox4.Height = e.Y
                ElseIf e.Y >= DjPicbox4.Height - 3 Then
                    ' At the bottom band HSplit replaces any VSplit chosen above, so the corner
                    ' shows HSplit.
                    DjPicbox4.Cursor = Cursors.HSplit
                ElseIf e.X < DjPicbox4.Width - 3 Then
                    DjPicbox4.Cursor = Me.Cursor
                End If
            Else
                Dim tempDelta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    ' Adding a Size to a Point shifts both coordinates, so the box moves by the
                    ' same amount the pointer moved past the grab point.
                    DjPicbox4.Location += tempDelta
                    mPrevPos = e.Location - tempDelta
                Else
                    mPrevPos = e.Location
                End If
            End If
        Catch
        End Try
    End Sub
End Class

' Lets the user resize and move the playlist list controls numbered 3 to 6 with the mouse, and
' also handles the MouseDown of list 7. PictureFrameSizer.MainPlayListsRbtn picks the mode. When
' it is checked, MouseDown sets the shared _mouseDown flag, and MouseMove then either sizes the
' list so its bottom-right corner follows the pointer or shows edge cursors. When it is not
' checked, MouseMove drags the list with the left button, using the shared mPrevPos as the grab
' point. MouseHover separately grows or shrinks, by 5 pixels, the list whose number is typed in
' PrszSel. Every handler ends in an empty Catch, so any failure ends it silently.
Imports System.Data.OleDb
Imports WMPLib
Imports AxWMPLib.AxWindowsMediaPlayer
Imports AxAcroPDFLib
Imports AxShockwaveFlashObjects
Imports AxSHDocVw

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form


#Region "Controls Sizers"
    ''' <summary>
    ''' Sets the resize flag for list 3, but only in resize mode. _mouseDown is one field that every
    ''' list here reads and writes. Once it is True, MouseMove on any of these lists resizes instead
    ''' of only showing edge cursors.
    ''' </summary>
    Private Sub ChordsDJList3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChordsDJList3.MouseDown
        Try
            If PictureFrameSizer.MainPlayListsRbtn.Checked = True Then
                _mouseDown = True
                ChordsDJList3.Cursor = Cursors.HSplit
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Runs on each hover event and checks the four RszPlayersLists boxes in a fixed order. Each
    ''' checked box applies one 5 pixel step, and only when PrszSel holds 3. For example, with text
    ''' "3" and both width boxes checked, the width rises by 5 and then falls by 5, for a net change
    ''' of zero.
    ''' </summary>
    Private Sub ChordsDJList3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChordsDJList3.MouseHover
        Try
            If RszPlayersListsWidth1.CheckState = CheckState.Checked Then
                ' Each box has its own inner Try, so a conversion failure in one block still lets
                ' the later blocks run. The outer Catch only sees errors outside these blocks.
                Try
                    ' PrszSel.Text is converted to a number for these comparisons. Anything
                    ' outside 1 to under 9 shows the prompt, and so does text that isn't a
                    ' number.
                    If Not IsNumeric(PrszSel.Text) OrElse (PrszSel.Text < 1 Or PrszSel.Text >= 9) Then
                        ' The prompt is in English and Spanish. It appears once for each checked
                        ' box, so bad text with all four boxes checked shows it four times in one
                        ' hover.
                        MsgBox("Enter Playlist from: 1 - 8" & Chr(13) & "Entre Listado de Selecciones desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                        ' Skips the rest of this block and goes on to the next box's test. Leaving
                        ' the inner Try this way is allowed and does not trigger its Catch.
                        GoTo L0
                    End If
                    ' The comparison converts the text to a number, so "3.0" also selects list 3.
                    ' "2.5" passes the range test but matches no list, so nothing changes.
                    If PrszSel.Text = 3 Then
                        ' Undocking must come first, because a docked control's size is set by its
                        ' parent's layout, which would override the new width.
                        ChordsDJList3.Dock = DockStyle.None : ChordsDJList3.Width += 5
                    End If
                Catch
                End Try
            End If
L0:
            If RszPlayersListsWidth2.CheckState = CheckState.Checked Then
                Try
                    If Not IsNumeric(PrszSel.Text) OrElse (PrszSel.Text < 1 Or PrszSel.Text >= 9) Then
                        MsgBox("Enter Playlist from: 1 - 8" & Chr(13) & "Entre Listado de Selecciones desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                        GoTo L1
                    End If
                    If PrszSel.Text = 3 Then
                        ' The shrinking step runs after the growing one, so when both width boxes
                        ' are checked they cancel out within the same hover.
                        ChordsDJList3.Dock = DockStyle.None : ChordsDJList3.Width -= 5
                    End If
                Catch
                End Try
            End If
L1:
            If RszPlayersListsHeight1.CheckState = CheckState.Checked Then
                Try
                    If Not IsNumeric(PrszSel.Text) OrElse (PrszSel.Text < 1 Or PrszSel.Text >= 9) Then
                        MsgBox("Enter Playlist from: 1 - 8" & Chr(13) & "Entre Listado de Selecciones desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                        GoTo L2
                    End If
                    If PrszSel.Text = 3 Then
                        ' Height uses the same 5 pixel steps as width, again only after the list
                        ' has been undocked.
                        ChordsDJList3.Dock = DockStyle.None : ChordsDJList3.Height += 5
                    End If
                Catch
                End Try
            End If
L2:
            If RszPlayersListsHeight2.CheckState = CheckState.Checked Then
                Try
                    If Not IsNumeric(PrszSel.Text) OrElse (PrszSel.Text < 1 Or PrszSel.Text >= 9) Then
                        MsgBox("Enter Playlist from: 1 - 8" & Chr(13) & "Entre Listado de Selecciones desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                        GoTo L3
                    End If
                    If PrszSel.Text = 3 Then
                        ChordsDJList3.Dock = DockStyle.None : ChordsDJList3.Height -= 5
                    End If
                Catch
                End Try
            End If
L3:
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Handles both modes for list 3. In resize mode it reads _mouseDown, which any list's
    ''' MouseDown may have set. In drag mode it reads and updates mPrevPos, which is shared with the
    ''' other lists' MouseMove handlers.
    ''' </summary>
    Private Sub ChordsDJList3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChordsDJList3.MouseMove
        Try
            If PictureFrameSizer.MainPlayListsRbtn.Checked = True Then
                ' Undocks on every move in resize mode, even when only hovering. This makes sure
                ' the list is free of its dock before any size change below.
                ChordsDJList3.Dock = DockStyle.None
                If _mouseDown Then
                    ' e.X and e.Y are in the list's own client coordinates, so using them as the
                    ' size puts the bottom-right corner under the pointer. For example, a pointer
                    ' at (120, 80) gives a list 120 wide and 80 high.
                    ChordsDJList3.Width = e.X
                Else
                    ' The edge band is 3 pixels wide. With Width 200, VSplit shows for e.X of 197
                    ' or more.
                    If (e.X >= ChordsDJList3.Width - 3) Then
                        ChordsDJList3.Cursor = Cursors.VSplit
                    Else
                        ChordsDJList3.Cursor = Me.Cursor
                    End If
                End If

                If _mouseDown Then
                    ChordsDJList3.Height = e.Y
                Else
                    ' This test runs after the width test, so in the bottom-right corner HSplit
                    ' wins. The ElseIf restores the form's cursor only when the pointer is also
                    ' away from the right edge, which keeps a VSplit chosen just above.
                    If (e.Y >= ChordsDJList3.Height - 3) Then
                        ChordsDJList3.Cursor = Cursors.HSplit
                    ElseIf (e.X < ChordsDJList3.Width - 3) Then
                        ChordsDJList3.Cursor = Me.Cursor
                    End If
                End If

            Else
                ' Drag mode. Diff is how far the pointer has moved from the grab point mPrevPos,
                ' with both in the list's client coordinates.
                Dim Diff = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    ChordsDJList3.Location += Diff
                    ' Moving the list shifts its client coordinates by Diff, so subtracting Diff
                    ' keeps mPrevPos fixed at the grab point. For example, with mPrevPos (10, 10)
                    ' and the pointer at (15, 12), Diff is (5, 2), the list moves by (5, 2), and
                    ' mPrevPos stays (10, 10).
                    mPrevPos = e.Location - Diff
                Else
                    ' Without the left button, the grab point follows the pointer. So the first
                    ' drag step after a press starts from the last hovered spot, and the list does
                    ' not jump.
                    mPrevPos = e.Location
                End If
            End If

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Same resize setup as list 3. Setting the shared flag here also affects MouseMove on the
    ''' other lists.
    ''' </summary>
    Private Sub ChordsDJList4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChordsDJList4.MouseDown
        Try
            If PictureFrameSizer.MainPlayListsRbtn.Checked = True Then
                _mouseDown = True
                ChordsDJList4.Cursor = Cursors.HSplit
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same hover resizing as list 3, but it acts only when PrszSel holds 4. Typing 3 there makes
    ''' this handler only run the range checks.
    ''' </summary>
    Private Sub ChordsDJList4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChordsDJList4.MouseHover

        Try
            If RszPlayersListsWidth1.CheckState = CheckState.Checked Then
                Try
                    If Not IsNumeric(PrszSel.Text) OrElse (PrszSel.Text < 1 Or PrszSel.Text >= 9) Then
                        MsgBox("Enter Playlist from: 1 - 8" & Chr(13) & "Entre Listado de Selecciones desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                        GoTo L0
                    End If
                    ' Text from 1 up to 9 that is not 4 passes validation here but leaves list 4
                    ' unchanged.
                    If PrszSel.Text = 4 Then
                        ChordsDJList4.Dock = DockStyle.None : ChordsDJList4.Width += 5
                    End If
                Catch
                End Try
            End If
L0:
            If RszPlayersListsWidth2.CheckState = CheckState.Checked Then
                Try
                    If Not IsNumeric(PrszSel.Text) OrElse (PrszSel.Text < 1 Or PrszSel.Text >= 9) Then
                        MsgBox("Enter Playlist from: 1 - 8" & Chr(13) & "Entre Listado de Selecciones desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                        GoTo L1
                    End If
                    If PrszSel.Text = 4 Then
                        ' Follows the Width1 block, so the two width steps cancel out when both
                        ' boxes are checked.
                        ChordsDJList4.Dock = DockStyle.None : ChordsDJList4.Width -= 5
                    End If
                Catch
                End Try
            End If
L1:
            If RszPlayersListsHeight1.CheckState = CheckState.Checked Then
                Try
                    If Not IsNumeric(PrszSel.Text) OrElse (PrszSel.Text < 1 Or PrszSel.Text >= 9) Then
                        MsgBox("Enter Playlist from: 1 - 8" & Chr(13) & "Entre Listado de Selecciones desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                        GoTo L2
                    End If
                    If PrszSel.Text = 4 Then
                        ChordsDJList4.Dock = DockStyle.None : ChordsDJList4.Height += 5
                    End If
                Catch
                End Try
            End If
L2:
            If RszPlayersListsHeight2.CheckState = CheckState.Checked Then
                Try
                    If Not IsNumeric(PrszSel.Text) OrElse (PrszSel.Text < 1 Or PrszSel.Text >= 9) Then
                        MsgBox("Enter Playlist from: 1 - 8" & Chr(13) & "Entre Listado de Selecciones desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                        GoTo L3
                    End If
                    If PrszSel.Text = 4 Then
                        ChordsDJList4.Dock = DockStyle.None : ChordsDJList4.Height -= 5
                    End If
                Catch
                End Try
            End If
L3:
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same resize and drag logic as list 3, applied to list 4. The same _mouseDown and mPrevPos
    ''' fields are shared with the other lists.
    ''' </summary>
    Private Sub ChordsDJList4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChordsDJList4.MouseMove
        Try
            If PictureFrameSizer.MainPlayListsRbtn.Checked = True Then

                ChordsDJList4.Dock = DockStyle.None
                If _mouseDown Then
                    ' The size comes straight from the pointer's client position. A pointer left
                    ' of or above the list gives a negative value.
                    ChordsDJList4.Width = e.X
                Else
                    If (e.X >= ChordsDJList4.Width - 3) Then
                        ChordsDJList4.Cursor = Cursors.VSplit
                    Else
                        ChordsDJList4.Cursor = Me.Cursor
                    End If
                End If

                If _mouseDown Then
                    ChordsDJList4.Height = e.Y
                Else
                    ' Checked after the width test, so the bottom-right corner shows HSplit rather
                    ' than VSplit.
                    If (e.Y >= ChordsDJList4.Height - 3) Then
                        ChordsDJList4.Cursor = Cursors.HSplit
                    ElseIf (e.X < ChordsDJList4.Width - 3) Then
                        ChordsDJList4.Cursor = Me.Cursor
                    End If
                End If

            Else
                ' mPrevPos may hold a position recorded over another list. A plain move with no
                ' button over this list replaces it before any drag starts.
                Dim Diff = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    ChordsDJList4.Location += Diff
                    ' Keeps the grab point fixed, because the list's client coordinates shift by
                    ' the same Diff that the list moved.
                    mPrevPos = e.Location - Diff
                Else
                    mPrevPos = e.Location
                End If
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Starts resizing for list 5 in resize mode. The HSplit cursor shows at once, before MouseMove
    ''' runs any edge test.
    ''' </summary>
    Private Sub ChordsDJList5_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChordsDJList5.MouseDown
        Try
            If PictureFrameSizer.MainPlayListsRbtn.Checked = True Then
                _mouseDown = True
                ChordsDJList5.Cursor = Cursors.HSplit
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same hover resizing as the other lists, but it acts only when PrszSel holds 5. Each of the
    ''' four boxes is validated separately.
    ''' </summary>
    Private Sub ChordsDJList5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChordsDJList5.MouseHover
        Try
            If RszPlayersListsWidth1.CheckState = CheckState.Checked Then
                Try
                    If Not IsNumeric(PrszSel.Text) OrElse (PrszSel.Text < 1 Or PrszSel.Text >= 9) Then
                        MsgBox("Enter Playlist from: 1 - 8" & Chr(13) & "Entre Listado de Selecciones desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                        GoTo L0
                    End If
                    ' A value of 5 changes only list 5. The handlers for the other lists test for
                    ' their own numbers.
                    If PrszSel.Text = 5 Then
                        ChordsDJList5.Dock = DockStyle.None : ChordsDJList5.Width += 5
                    End If
                Catch
                End Try
            End If
L0:
            If RszPlayersListsWidth2.CheckState = CheckState.Checked Then
                Try
                    If Not IsNumeric(PrszSel.Text) OrElse (PrszSel.Text < 1 Or PrszSel.Text >= 9) Then
                        MsgBox("Enter Playlist from: 1 - 8" & Chr(13) & "Entre Listado de Selecciones desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                        GoTo L1
                    End If
                    If PrszSel.Text = 5 Then
                        ChordsDJList5.Dock = DockStyle.None : ChordsDJList5.Width -= 5
                    End If
                Catch
                End Try
            End If
L1:
            If RszPlayersListsHeight1.CheckState = CheckState.Checked Then
                Try
                    If Not IsNumeric(PrszSel.Text) OrElse (PrszSel.Text < 1 Or PrszSel.Text >= 9) Then
                        MsgBox("Enter Playlist from: 1 - 8" & Chr(13) & "Entre Listado de Selecciones desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                        GoTo L2
                    End If
                    If PrszSel.Text = 5 Then
                        ' Grows the height by 5 per hover, after undocking so the parent's layout
                        ' does not reset it.
                        ChordsDJList5.Dock = DockStyle.None : ChordsDJList5.Height += 5
                    End If
                Catch
                End Try
            End If
L2:
            If RszPlayersListsHeight2.CheckState = CheckState.Checked Then
                Try
                    If Not IsNumeric(PrszSel.Text) OrElse (PrszSel.Text < 1 Or PrszSel.Text >= 9) Then
                        MsgBox("Enter Playlist from: 1 - 8" & Chr(13) & "Entre Listado de Selecciones desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                        GoTo L3
                    End If
                    If PrszSel.Text = 5 Then
                        ChordsDJList5.Dock = DockStyle.None : ChordsDJList5.Height -= 5
                    End If
                Catch
                End Try
            End If
L3:
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same resize and drag logic for list 5, using the shared _mouseDown flag and grab point.
    ''' </summary>
    Private Sub ChordsDJList5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChordsDJList5.MouseMove
        Try
            If PictureFrameSizer.MainPlayListsRbtn.Checked = True Then

                ChordsDJList5.Dock = DockStyle.None
                If _mouseDown Then
                    ChordsDJList5.Width = e.X
                Else
                    ' Within 3 pixels of the right edge, the VSplit cursor shows. Further left,
                    ' the form's own cursor is restored.
                    If (e.X >= ChordsDJList5.Width - 3) Then
                        ChordsDJList5.Cursor = Cursors.VSplit
                    Else
                        ChordsDJList5.Cursor = Me.Cursor
                    End If
                End If

                If _mouseDown Then
                    ChordsDJList5.Height = e.Y
                Else
                    If (e.Y >= ChordsDJList5.Height - 3) Then
                        ChordsDJList5.Cursor = Cursors.HSplit
                    ElseIf (e.X < ChordsDJList5.Width - 3) Then
                        ChordsDJList5.Cursor = Me.Cursor
                    End If
                End If

            Else

                ' Diff is measured from the shared grab point in list 5's client coordinates.
                Dim Diff = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    ChordsDJList5.Location += Diff
                    ' After the list moves by Diff, the pointer sits at the same client point as
                    ' before, so mPrevPos stays unchanged while dragging.
                    mPrevPos = e.Location - Diff
                Else
                    mPrevPos = e.Location
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Starts resizing for list 6 only when the resize radio button is checked. In drag mode a
    ''' press changes nothing here.
    ''' </summary>
    Private Sub ChordsDJList6_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChordsDJList6.MouseDown
        Try
            If PictureFrameSizer.MainPlayListsRbtn.Checked = True Then
                _mouseDown = True
                ChordsDJList6.Cursor = Cursors.HSplit
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same hover resizing for list 6. The GoTo labels move on to the next box when validation
    ''' fails.
    ''' </summary>
    Private Sub ChordsDJList6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChordsDJList6.MouseHover
        Try
            If RszPlayersListsWidth1.CheckState = CheckState.Checked Then
                Try
                    If Not IsNumeric(PrszSel.Text) OrElse (PrszSel.Text < 1 Or PrszSel.Text >= 9) Then
                        MsgBox("Enter Playlist from: 1 - 8" & Chr(13) & "Entre Listado de Selecciones desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                        GoTo L0
                    End If
                    ' Only the value 6 changes list 6. Width steps are applied before height steps
                    ' within one hover.
                    If PrszSel.Text = 6 Then
                        ChordsDJList6.Dock = DockStyle.None : ChordsDJList6.Width += 5
                    End If
                Catch

                End Try
            End If
L0:
            If RszPlayersListsWidth2.CheckState = CheckState.Checked Then
                Try
                    If Not IsNumeric(PrszSel.Text) OrElse (PrszSel.Text < 1 Or PrszSel.Text >= 9) Then
                        MsgBox("Enter Playlist from: 1 - 8" & Chr(13) & "Entre Listado de Selecciones desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                        GoTo L1
                    End If
                    If PrszSel.Text = 6 Then
                        ChordsDJList6.Dock = DockStyle.None : ChordsDJList6.Width -= 5
                    End If
                Catch
                End Try
            End If
L1:
            If RszPlayersListsHeight1.CheckState = CheckState.Checked Then
                Try
                    If Not IsNumeric(PrszSel.Text) OrElse (PrszSel.Text < 1 Or PrszSel.Text >= 9) Then
                        MsgBox("Enter Playlist from: 1 - 8" & Chr(13) & "Entre Listado de Selecciones desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                        GoTo L2
                    End If
                    If PrszSel.Text = 6 Then
                        ' Height grows by 5 pixels for each hover while RszPlayersListsHeight1 is
                        ' checked.
                        ChordsDJList6.Dock = DockStyle.None : ChordsDJList6.Height += 5
                    End If
                Catch
                End Try
            End If
L2:
            If RszPlayersListsHeight2.CheckState = CheckState.Checked Then
                Try
                    If Not IsNumeric(PrszSel.Text) OrElse (PrszSel.Text < 1 Or PrszSel.Text >= 9) Then
                        MsgBox("Enter Playlist from: 1 - 8" & Chr(13) & "Entre Listado de Selecciones desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                        GoTo L3
                    End If
                    If PrszSel.Text = 6 Then
                        ChordsDJList6.Dock = DockStyle.None : ChordsDJList6.Height -= 5
                    End If
                Catch
                End Try
            End If
L3:
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same resize and drag logic for list 6. All lists share the same mode radio button, flag and
    ''' grab point.
    ''' </summary>
    Private Sub ChordsDJList6_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChordsDJList6.MouseMove
        Try

            If PictureFrameSizer.MainPlayListsRbtn.Checked = True Then

                ChordsDJList6.Dock = DockStyle.None
                If _mouseDown Then
                    ChordsDJList6.Width = e.X
                Else
                    If (e.X >= ChordsDJList6.Width - 3) Then
                        ChordsDJList6.Cursor = Cursors.VSplit
                    Else
                        ChordsDJList6.Cursor = Me.Cursor
                    End If
                End If

                ' While the flag is set, Height follows e.Y on every move, just as Width follows
                ' e.X above.
                If _mouseDown Then
                    ChordsDJList6.Height = e.Y
                Else
                    If (e.Y >= ChordsDJList6.Height - 3) Then
                        ChordsDJList6.Cursor = Cursors.HSplit
                    ElseIf (e.X < ChordsDJList6.Width - 3) Then
                        ChordsDJList6.Cursor = Me.Cursor
                    End If
                End If

            Else

                ' Drag mode for list 6. The offset is taken from the grab point shared with the
                ' other lists.
                Dim Diff = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    ChordsDJList6.Location += Diff
                    mPrevPos = e.Location - Diff
                Else
                    ' Tracks the pointer while no button is held, so the next left-button drag
                    ' starts from here.
                    mPrevPos = e.Location
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Starts resizing for list 7 the same way as the other lists, only in resize mode.
    ''' </summary>
    Private Sub ChordsDJList7_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChordsDJList7.MouseDown
        Try
            If PictureFrameSizer.MainPlayListsRbtn.Checked = True Then
                ' Sets the flag shared with lists 3 to 6, so their MouseMove handlers also switch
                ' to sizing.
                _mouseDown = True
                ChordsDJList7.Cursor = Cursors.HSplit
            End If
        Catch
        End Try
    End Sub
#End Region

End Class

' Lets the user resize the two playlist controls ChordsDJList7 and ChordsDJList8, and drag many
' other controls of the form around with the mouse. A list is resized in one of two ways. Hovering
' over it adds or removes 5 pixels per hover, driven by four check boxes and the playlist number
' typed in PrszSel. Dragging sets its size to the pointer position while
' PictureFrameSizer.MainPlayListsRbtn is checked. When that radio button is clear, the lists are
' dragged like every other control here. All drag handlers keep their grab point in the one form
' field mPrevPos, and every handler catches and discards its exceptions.
Imports System.Data.OleDb
Imports Microsoft.Win32
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Math
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.Threading.Thread
Imports System.Media
Imports WMPLib
Imports System.Net.Mail


Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' On each hover over ChordsDJList7, the four resize boxes are tested in turn. Width1 adds 5
    ''' pixels of width, Width2 takes 5 off, Height1 adds 5 of height and Height2 takes 5 off, but
    ''' only while PrszSel holds 7. The boxes act independently, so with Width1 and Width2 both
    ''' checked the width goes +5 then −5 and ends where it began. With invalid text, the message is
    ''' shown once for each checked box.
    ''' </summary>
    Private Sub ChordsDJList7_MouseHover(sender As Object, e As EventArgs) Handles ChordsDJList7.MouseHover
        Try
            If RszPlayersListsWidth1.CheckState = CheckState.Checked Then
                Try
                    ' PrszSel.Text is converted to a number for each comparison. Text that is not
                    ' numeric, empty text included, gets the message before any conversion, and
                    ' that block does nothing else. Values 1 to 8 pass. A fraction such as 7.5
                    ' passes the range check but matches no playlist.
                    If Not IsNumeric(PrszSel.Text) OrElse (PrszSel.Text < 1 Or PrszSel.Text >= 9) Then
                        MsgBox("Enter Playlist from: 1 - 8" & vbCr & "Entre Listado de Selecciones desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                        ' Leaves only this inner Try, so the outer handler still goes on to the
                        ' shrink and height checks, which test the same text again.
                        Exit Try
                    Else
                        ' Only 7 selects this list. The values 1 to 6 and 8 pass the check above
                        ' but change nothing here; 8 is acted on by ChordsDJList8_MouseHover.
                        If PrszSel.Text = 7 Then
                            ' Undocking first lets the new size hold, since a docked control takes
                            ' its size from its container. Each hover event is one step: a list
                            ' 300 pixels wide becomes 305.
                            ChordsDJList7.Dock = DockStyle.None
                            ChordsDJList7.Width += 5
                        End If
                    End If
                Catch ex As Exception
                End Try
            End If
            ' Same validation repeated, so shrinking works whether or not the grow box is checked;
            ' a 305 pixel list goes back to 300.
            If RszPlayersListsWidth2.CheckState = CheckState.Checked Then
                Try
                    If Not IsNumeric(PrszSel.Text) OrElse (PrszSel.Text < 1 Or PrszSel.Text >= 9) Then
                        MsgBox("Enter Playlist from: 1 - 8" & vbCr & "Entre Listado de Selecciones desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                        Exit Try
                    Else
                        If PrszSel.Text = 7 Then
                            ChordsDJList7.Dock = DockStyle.None
                            ChordsDJList7.Width -= 5
                        End If
                    End If
                Catch ex As Exception
                End Try
            End If
            ' Height grows by 5 per hover when Height1 is checked, independently of the width
            ' boxes above.
            If RszPlayersListsHeight1.CheckState = CheckState.Checked Then
                Try
                    If Not IsNumeric(PrszSel.Text) OrElse (PrszSel.Text < 1 Or PrszSel.Text >= 9) Then
                        MsgBox("Enter Playlist from: 1 - 8" & vbCr & "Entre Listado de Selecciones desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                        Exit Try
                    Else
                        If PrszSel.Text = 7 Then
                            ChordsDJList7.Dock = DockStyle.None
                            ChordsDJList7.Height += 5
                        End If
                    End If
                Catch ex As Exception
                End Try
            End If
            ' Height shrinks by 5 per hover; with both height boxes checked the two steps cancel
            ' out.
            If RszPlayersListsHeight2.CheckState = CheckState.Checked Then
                Try
                    If Not IsNumeric(PrszSel.Text) OrElse (PrszSel.Text < 1 Or PrszSel.Text >= 9) Then
                        MsgBox("Enter Playlist from: 1 - 8" & vbCr & "Entre Listado de Selecciones desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                        Exit Try
                    Else
                        If PrszSel.Text = 7 Then
                            ChordsDJList7.Dock = DockStyle.None
                            ChordsDJList7.Height -= 5
                        End If
                    End If
                Catch ex As Exception
                End Try
            End If
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Works in two modes chosen by PictureFrameSizer.MainPlayListsRbtn. When it is checked and
    ''' _mouseDown is set, the list is resized from its bottom-right corner, with width and height
    ''' taken straight from the pointer position inside the list. When it is checked and _mouseDown
    ''' is clear, the cursor marks a 3 pixel grip band along the right and bottom edges. When it is
    ''' clear, the list is dragged like the other controls.
    ''' </summary>
    Private Sub ChordsDJList7_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChordsDJList7.MouseMove
        Try
            If PictureFrameSizer.MainPlayListsRbtn.Checked = True Then
                ' Undocked on every move in resize mode, even with no button held, so the sizes
                ' set below are not overridden by docking.
                ChordsDJList7.Dock = DockStyle.None
                ' e.X and e.Y are measured from the list's top-left corner. With the pointer at
                ' (220, 140), the list becomes 220 by 140. Both sizes follow the pointer together,
                ' whichever edge the press began on.
                If _mouseDown Then
                    ChordsDJList7.Width = e.X
                Else
                    ' Grip band for the right edge. With a width of 200, e.X of 197 or more shows
                    ' the vertical splitter, and 196 or less restores the normal cursor.
                    If e.X >= (ChordsDJList7.Width - 3) Then
                        ChordsDJList7.Cursor = Cursors.VSplit
                    Else
                        ' The unqualified Cursor is the form's own Cursor property, so away from
                        ' the edges the list shows whatever cursor the form has.
                        ChordsDJList7.Cursor = Cursor
                    End If
                End If
                If _mouseDown Then
                    ChordsDJList7.Height = e.Y
                Else
                    ' This check runs after the width check and sets the cursor last, so near the
                    ' bottom its choice is the one shown.
                    If e.Y >= (ChordsDJList7.Height - 3) Then
                        ChordsDJList7.Cursor = Cursors.HSplit
                    ElseIf e.X < (ChordsDJList7.Width - 3) Then
                        ' Reached only away from both edges. Near the right edge but above the
                        ' bottom band, the VSplit set above is kept. For a 200 by 150 list, (198,
                        ' 50) keeps VSplit and (100, 50) gets the form cursor.
                        ChordsDJList7.Cursor = Cursor
                    End If
                End If
            Else
                ' diff is the pointer's offset from mPrevPos, both in the list's own coordinates.
                ' Moving the list by diff brings the grabbed point back under the pointer, so
                ' e.Location - diff equals the old mPrevPos. Example: grabbed at (30, 12), the
                ' next event at (40, 15) gives diff (10, 3); the list moves 10 right and 3 down,
                ' and mPrevPos stays (30, 12).
                Dim diff As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
                ' Tested by equality against a flags value, so only the left button alone drags.
                ' Left plus right gives a different value and falls to the tracking branch.
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    ChordsDJList7.Location += diff
                    mPrevPos = e.Location - diff
                Else
                    ' Without the left button, mPrevPos follows the pointer, so the point under it
                    ' at the moment of the press becomes the grab point. The field is shared by
                    ' all drag handlers, so it holds a point of this list only after a buttonless
                    ' move over it.
                    mPrevPos = e.Location
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' In resize mode, sets the form-level _mouseDown flag read by both lists' MouseMove handlers
    ''' and shows the horizontal splitter cursor. In move mode it does nothing, and dragging depends
    ''' only on the left button test in MouseMove.
    ''' </summary>
    Private Sub ChordsDJList8_MouseDown(sender As Object, e As MouseEventArgs) Handles ChordsDJList8.MouseDown
        Try
            If PictureFrameSizer.MainPlayListsRbtn.Checked = True Then
                _mouseDown = True
                ChordsDJList8.Cursor = Cursors.HSplit
            End If
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' The same four-step hover resize as for ChordsDJList7, acting on ChordsDJList8 when PrszSel
    ''' holds 8. Since the check admits any number from 1 up to but not including 9, a value such as
    ''' 8.5 passes it yet matches neither list.
    ''' </summary>
    Private Sub ChordsDJList8_MouseHover(sender As Object, e As EventArgs) Handles ChordsDJList8.MouseHover
        Try
            If RszPlayersListsWidth1.CheckState = CheckState.Checked Then
                Try
                    If Not IsNumeric(PrszSel.Text) OrElse (PrszSel.Text < 1 Or PrszSel.Text >= 9) Then
                        MsgBox("Enter Playlist from: 1 - 8" & vbCr & "Entre Listado de Selecciones desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                        Exit Try
                    Else
                        ' Only 8 selects this list; 1 to 7 pass validation and leave it untouched.
                        If PrszSel.Text = 8 Then
                            ' Undocked before resizing so the 5 pixel step is not undone by
                            ' docking; 250 pixels become 255.
                            ChordsDJList8.Dock = DockStyle.None
                            ChordsDJList8.Width += 5
                        End If
                    End If
                Catch ex As Exception
                End Try
            End If
            ' Independent shrink step; with both width boxes checked the net change per hover is
            ' zero.
            If RszPlayersListsWidth2.CheckState = CheckState.Checked Then
                Try
                    If Not IsNumeric(PrszSel.Text) OrElse (PrszSel.Text < 1 Or PrszSel.Text >= 9) Then
                        MsgBox("Enter Playlist from: 1 - 8" & vbCr & "Entre Listado de Selecciones desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                        Exit Try
                    Else
                        If PrszSel.Text = 8 Then
                            ChordsDJList8.Dock = DockStyle.None
                            ChordsDJList8.Width -= 5
                        End If
                    End If
                Catch ex As Exception
                End Try

            End If
            ' Height grows by 5 per hover; for example 180 becomes 185.
            If RszPlayersListsHeight1.CheckState = CheckState.Checked Then
                Try
                    If Not IsNumeric(PrszSel.Text) OrElse (PrszSel.Text < 1 Or PrszSel.Text >= 9) Then
                        MsgBox("Enter Playlist from: 1 - 8" & vbCr & "Entre Listado de Selecciones desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                        Exit Try
                    Else
                        If PrszSel.Text = 8 Then
                            ChordsDJList8.Dock = DockStyle.None
                            ChordsDJList8.Height += 5
                        End If
                    End If
                Catch ex As Exception
                End Try
            End If
            ' Height shrinks by 5 per hover, tested after the three checks above.
            If RszPlayersListsHeight2.CheckState = CheckState.Checked Then
                Try
                    If Not IsNumeric(PrszSel.Text) OrElse (PrszSel.Text < 1 Or PrszSel.Text >= 9) Then
                        MsgBox("Enter Playlist from: 1 - 8" & vbCr & "Entre Listado de Selecciones desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
                        Exit Try
                    Else
                        If PrszSel.Text = 8 Then
                            ChordsDJList8.Dock = DockStyle.None
                            ChordsDJList8.Height -= 5

                        End If
                    End If
                Catch ex As Exception
                End Try

            End If
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Same two modes as ChordsDJList7_MouseMove, applied to ChordsDJList8. It reads the same
    ''' _mouseDown and mPrevPos fields, which ChordsDJList8_MouseDown and the drag handlers also
    ''' use.
    ''' </summary>
    Private Sub ChordsDJList8_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChordsDJList8.MouseMove
        Try
            If PictureFrameSizer.MainPlayListsRbtn.Checked = True Then
                ChordsDJList8.Dock = DockStyle.None
                ' While _mouseDown is set, a move to (150, 90) inside the list makes it 150 wide
                ' here and 90 high below.
                If _mouseDown Then
                    ChordsDJList8.Width = e.X
                Else
                    ' Right-edge grip band, 3 pixels wide: with a width of 240, e.X from 237 shows
                    ' VSplit.
                    If e.X >= (ChordsDJList8.Width - 3) Then
                        ChordsDJList8.Cursor = Cursors.VSplit
                    Else
                        ' Falls back to the form's Cursor property.
                        ChordsDJList8.Cursor = Cursor
                    End If
                End If
                If _mouseDown Then
                    ChordsDJList8.Height = e.Y
                Else
                    ' Checked after the width test, so near the bottom this one decides the
                    ' cursor shown.
                    If e.Y >= (ChordsDJList8.Height - 3) Then
                        ChordsDJList8.Cursor = Cursors.HSplit
                    ElseIf e.X < (ChordsDJList8.Width - 3) Then
                        ' Only away from both bands; near the right edge and above the bottom the
                        ' VSplit is kept.
                        ChordsDJList8.Cursor = Cursor
                    End If
                End If
            Else
                ' Drag step as in move mode for ChordsDJList7: the list moves by the pointer's
                ' offset from the grab point in mPrevPos.
                Dim diff As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    ChordsDJList8.Location += diff
                    mPrevPos = e.Location - diff
                Else
                    ' Tracks the pointer so the next left press grabs the point under it.
                    mPrevPos = e.Location
                End If
            End If
        Catch ex As Exception
        End Try

    End Sub


    ''' <summary>
    ''' Drags playbview1 with the left button alone. Each move shifts it by the pointer's offset
    ''' from mPrevPos, and mPrevPos stays at the grabbed point.
    ''' </summary>
    Private Sub playbview1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles playbview1.MouseMove
        Try
            Dim diff As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                playbview1.Location += diff
                ' After the move, the pointer sits at e.Location - diff in the control's new
                ' coordinates, which is the original grab point.
                mPrevPos = e.Location - diff
            Else
                ' With no left button, this records where a drag would start.
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same drag step for playbview2. A move of (−5, 8) from the grab point moves it 5 left and 8
    ''' down.
    ''' </summary>
    Private Sub playbview2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles playbview2.MouseMove
        Try
            Dim diff As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                playbview2.Location += diff
                mPrevPos = e.Location - diff
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same drag step for playbview3, sharing mPrevPos with every other drag handler.
    ''' </summary>
    Private Sub playbview3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles playbview3.MouseMove
        Try
            Dim diff As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                playbview3.Location += diff
                mPrevPos = e.Location - diff
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same drag step for playbview4; any exception is discarded and the control keeps its place.
    ''' </summary>
    Private Sub playbview4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles playbview4.MouseMove
        Try
            Dim diff As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                playbview4.Location += diff
                mPrevPos = e.Location - diff
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same drag step for playbview5.
    ''' </summary>
    Private Sub playbview5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles playbview5.MouseMove
        Try
            Dim diff As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                playbview5.Location += diff
                mPrevPos = e.Location - diff
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same drag step for playbview6.
    ''' </summary>
    Private Sub playbview6_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles playbview6.MouseMove
        Try
            Dim diff As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                playbview6.Location += diff
                mPrevPos = e.Location - diff
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same drag step for playbview7. The bare Catch discards any exception, as the named ones
    ''' above do.
    ''' </summary>
    Private Sub playbview7_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles playbview7.MouseMove
        Try
            Dim diff As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                playbview7.Location += diff
                mPrevPos = e.Location - diff
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same drag step for playbview8.
    ''' </summary>
    Private Sub playbview8_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles playbview8.MouseMove
        Try
            Dim diff As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                playbview8.Location += diff
                mPrevPos = e.Location - diff
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drags oneplayerview with the left button alone; mPrevPos follows the pointer whenever the
    ''' left button is not held alone.
    ''' </summary>
    Private Sub oneplayerview_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles oneplayerview.MouseMove
        Try
            Dim diff As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                oneplayerview.Location += diff
                mPrevPos = e.Location - diff
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same drag step for twoplayerview.
    ''' </summary>
    Private Sub twoplayerview_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles twoplayerview.MouseMove
        Try
            Dim diff As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                twoplayerview.Location += diff
                mPrevPos = e.Location - diff
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same drag step for eightplayerview.
    ''' </summary>
    Private Sub eightplayerview_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles eightplayerview.MouseMove
        Try
            Dim diff As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                eightplayerview.Location += diff
                mPrevPos = e.Location - diff
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Drags PicContrlsIcon; a move of (12, 0) from the grab point shifts it 12 pixels right.
    ''' </summary>
    Private Sub PicContrlsIcon_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicContrlsIcon.MouseMove
        Try
            Dim diff As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                PicContrlsIcon.Location += diff
                mPrevPos = e.Location - diff
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same drag step for ViewAllFrontPictures.
    ''' </summary>
    Private Sub ViewAllFrontPictures_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ViewAllFrontPictures.MouseMove
        Try
            Dim diff As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ViewAllFrontPictures.Location += diff
                mPrevPos = e.Location - diff
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same drag step for PicWebPanel.
    ''' </summary>
    Private Sub PicWebPanel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicWebPanel.MouseMove
        Try
            Dim diff As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                PicWebPanel.Location += diff
                mPrevPos = e.Location - diff
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same drag step for Functions.
    ''' </summary>
    Private Sub Functions_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Functions.MouseMove
        Try
            Dim diff As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Functions.Location += diff
                mPrevPos = e.Location - diff
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same drag step for tracksInf.
    ''' </summary>
    Private Sub tracksInf_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tracksInf.MouseMove
        Try
            Dim diff As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                tracksInf.Location += diff
                mPrevPos = e.Location - diff
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same drag step for SongFunctionAccessMnu.
    ''' </summary>
    Private Sub SongFunctionAccessMnu_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SongFunctionAccessMnu.MouseMove
        Try
            Dim diff As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                SongFunctionAccessMnu.Location += diff
                mPrevPos = e.Location - diff
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Handles and moves AccessLocationSrc, with the same grab-point drag as above.
    ''' </summary>
    Private Sub WebPanelView_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AccessLocationSrc.MouseMove
        Try
            Dim diff As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                AccessLocationSrc.Location += diff
                mPrevPos = e.Location - diff
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same drag step for LoadAllWebPages.
    ''' </summary>
    Private Sub LoadAllWebPages_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LoadAllWebPages.MouseMove
        Try
            Dim diff As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                LoadAllWebPages.Location += diff
                mPrevPos = e.Location - diff
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Handles and moves MovingIcons with the same drag step.
    ''' </summary>
    Private Sub ViewAllPlayers_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MovingIcons.MouseMove
        Try
            Dim diff As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                MovingIcons.Location += diff
                mPrevPos = e.Location - diff
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Handles and moves StopIconMoving with the same drag step.
    ''' </summary>
    Private Sub HideAllPlayers_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles StopIconMoving.MouseMove
        Try
            Dim diff As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                StopIconMoving.Location += diff
                mPrevPos = e.Location - diff
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same drag step for PlayNamePanelAccess.
    ''' </summary>
    Private Sub PlayNamePanelAccess_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PlayNamePanelAccess.MouseMove
        Try
            Dim diff As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                PlayNamePanelAccess.Location += diff
                mPrevPos = e.Location - diff
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same drag step for ViewPlayNamesPnl.
    ''' </summary>
    Private Sub ViewPlayNamesPnl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ViewPlayNamesPnl.MouseMove
        Try
            Dim diff As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ViewPlayNamesPnl.Location += diff
                mPrevPos = e.Location - diff
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same drag step for CloseCollageM. Its buttonless moves also rewrite the shared mPrevPos.
    ''' </summary>
    Private Sub CloseCollageM_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CloseCollageM.MouseMove
        Try
            Dim diff As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                CloseCollageM.Location += diff
                mPrevPos = e.Location - diff
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

End Class

' Option Compare Text makes string comparisons in this file ignore case. The rest gives three
' floating text labels on the player form, MovingText3, MovingText4 and MovingText6, the same two
' behaviours. Dragging with the left button moves a label, using the form-level mPrevPos field
' that all three move handlers read and overwrite. Double-clicking does one of two things, chosen
' by the processor option on PlayerControl. When it is ticked, the label's text is opened through
' the shell. Otherwise the matching TactCodePlay routine runs, and the text is copied into every
' player list, the main list and the Screener list whose selector is ticked. Code play and list
' copying sit in separate Try blocks, so an error in one does not stop the other, and errors are
' swallowed silently except a failed launch, which shows a message.
Option Compare Text

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles a double-click on MovingText3 with two paths that never both run, since
    ''' PlayerControl.theprocessor picks either the shell launch or code play plus list routing.
    ''' </summary>
    Private Sub MovingText3_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MovingText3.MouseDoubleClick
        Try '<----------------------------- Player3 --> Chords Display Double Click
            ' When ticked, the label text is treated as something the shell can open, such as a
            ' file path; nothing is added to any list on this path.
            If PlayerControl.theprocessor.CheckState = CheckState.Checked Then
                Try
                    ' Process.Start with a single string asks the operating system shell to open
                    ' it, so a document path opens in its associated program; a path that cannot
                    ' be opened throws and lands in the Catch below.
                    System.Diagnostics.Process.Start(Me.MovingText3.Text)
                Catch ex As Exception
                    ' The message is in English and Spanish, and after it the handler ends with no
                    ' other action.
                    MsgBox("Please try with another file" & vbCr & vbCr & "Favor de Intentar con otro archivo", vbInformation)
                End Try
            Else
                ' This Try is separate from the list copying below, so an exception from
                ' TactCodePlay3 is swallowed and the text is still routed to the lists.
                Try
                    ' Code play runs only when Programming is ticked and the third option input
                    ' box holds some text, and it always runs before the list copying.
                    If Programming.CheckState = CheckState.Checked Then
                        If TAtextOptInput3.Text <> "" Then
                            TactCodePlay3()
                        End If
                    End If
                Catch : End Try

                Try
                    ' Routing to lists is opt-in: nothing is added unless ExtendToControllerTxts
                    ' is ticked.
                    If PlayerControl.ExtendToControllerTxts.CheckState = CheckState.Checked Then 'checko if we want cue controll or not
                        If PlayerControl.theprocessor.CheckState <> CheckState.Checked Then
                            ' Each selector is tested on its own, so ticking several adds the same
                            ' text to several lists in one double-click. No duplicate check is
                            ' made, so double-clicking again adds the text again.
                            If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                                Me.ChordsDJList1.Items.Add(Me.MovingText3.Text)
                                ' FormatNumber with zero decimals shows the count as a whole
                                ' number with the locale's digit grouping, e.g. 1234 items shows
                                ' as 1,234 in an English locale, while the other count boxes use
                                ' plain CStr and show 1234.
                                Me.TCount.Text = FormatNumber(CStr(Me.ChordsDJList1.Items.Count), 0)
                                ' SelectedIndex -1 means nothing is selected. The Add just above
                                ' guarantees at least one item, so index 0 is valid here, and an
                                ' existing selection is left untouched.
                                If Me.ChordsDJList1.SelectedIndex = CInt("-1") Then
                                    Me.ChordsDJList1.SelectedIndex = CInt("0")
                                End If
                            End If
                            ' Lists 2 to 8 follow the same add, count and select-first pattern,
                            ' each with its own count box TCount2 to TCount8.
                            If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                                ChordsDJList2.Items.Add(MovingText3.Text)
                                TCount2.Text = CStr(ChordsDJList2.Items.Count)
                                If ChordsDJList2.SelectedIndex = CInt("-1") Then
                                    ChordsDJList2.SelectedIndex = CInt("0")
                                End If
                            End If
                            If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                                ChordsDJList3.Items.Add(MovingText3.Text)
                                TCount3.Text = CStr(ChordsDJList3.Items.Count)
                                If ChordsDJList3.SelectedIndex = CInt("-1") Then
                                    ChordsDJList3.SelectedIndex = CInt("0")
                                End If
                            End If
                            If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                                ChordsDJList4.Items.Add(MovingText3.Text)
                                TCount4.Text = CStr(ChordsDJList4.Items.Count)
                                If ChordsDJList4.SelectedIndex = CInt("-1") Then
                                    ChordsDJList4.SelectedIndex = CInt("0")
                                End If
                            End If
                            If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                                ChordsDJList5.Items.Add(MovingText3.Text)
                                TCount5.Text = CStr(ChordsDJList5.Items.Count)
                                If ChordsDJList5.SelectedIndex = CInt("-1") Then
                                    ChordsDJList5.SelectedIndex = CInt("0")
                                End If
                            End If
                            If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                                ChordsDJList6.Items.Add(MovingText3.Text)
                                TCount6.Text = CStr(ChordsDJList6.Items.Count)
                                If ChordsDJList6.SelectedIndex = CInt("-1") Then
                                    ChordsDJList6.SelectedIndex = CInt("0")
                                End If
                            End If
                            If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                                ChordsDJList7.Items.Add(MovingText3.Text)
                                TCount7.Text = CStr(ChordsDJList7.Items.Count)
                                If ChordsDJList7.SelectedIndex = CInt("-1") Then
                                    ChordsDJList7.SelectedIndex = CInt("0")
                                End If
                            End If
                            If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                                ChordsDJList8.Items.Add(MovingText3.Text)
                                TCount8.Text = CStr(ChordsDJList8.Items.Count)
                                If ChordsDJList8.SelectedIndex = CInt("-1") Then
                                    ChordsDJList8.SelectedIndex = CInt("0")
                                End If
                            End If
                            ' The main list keeps its count in MainListBoxQty.
                            If PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then
                                MainListBox1.Items.Add(MovingText3.Text)
                                MainListBoxQty.Text = CStr(MainListBox1.Items.Count)
                                If MainListBox1.SelectedIndex = CInt("-1") Then
                                    MainListBox1.SelectedIndex = CInt("0")
                                End If
                            End If

                            'To Screener ===========================================
                            If PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                                ' This copy is driven by MonitorMainPlayer rather than a Select
                                ' box, so the Screener form's main list is fed independently of
                                ' SelectMainPlayer, with the same count and select-first rules
                                ' applied to that form's controls.
                                Screener.MainListBox1.Items.Add(MovingText3.Text)
                                Screener.MainListBoxQty.Text = CStr(Screener.MainListBox1.Items.Count)
                                If Screener.MainListBox1.SelectedIndex = CInt("-1") Then
                                    Screener.MainListBox1.SelectedIndex = CInt("0")
                                End If
                            End If
                        End If
                    End If
                Catch ex As Exception '<-- do nothin'
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Drags MovingText3 with the left button. mPrevPos holds the point, in the label's own
    ''' coordinates, where the pointer grabbed it, and it is shared with the MovingText4 and
    ''' MovingText6 handlers.
    ''' </summary>
    Private Sub MovingText3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MovingText3.MouseMove
        Try
            ' delta is how far the pointer has moved from the grab point, e.g. a grab at (10,5)
            ' with the pointer now at (13,7) gives (3,2).
            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = MouseButtons.Left Then
                ' Moving the label by delta puts the grab point back under the pointer.
                MovingText3.Location += delta
                ' After the move the pointer sits at e.Location - delta in the label's
                ' coordinates, which equals the old mPrevPos. In the example (13,7)-(3,2)=(10,5),
                ' so the grab point stays fixed for the whole drag instead of drifting.
                mPrevPos = e.Location - delta
            Else
                ' With no left button held, each move records the pointer position, so a drag
                ' measures from where the pointer last moved before the press. Because the field
                ' is shared, hovering over this label resets it after another label's drag.
                mPrevPos = e.Location
            End If
        Catch : End Try
    End Sub

    ''' <summary>
    ''' Same two paths as the MovingText3 double-click, here using MovingText4's text,
    ''' TAtextOptInput4 and TactCodePlay4.
    ''' </summary>
    Private Sub MovingText4_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MovingText4.MouseDoubleClick
        Try
            If PlayerControl.theprocessor.CheckState = CheckState.Checked Then
                Try
                    ' Any launch failure, such as text that is not an openable path, shows the
                    ' bilingual message and skips the list routing.
                    System.Diagnostics.Process.Start(Me.MovingText4.Text)
                Catch ex As Exception
                    MsgBox("Please try with another file" & vbCr & vbCr & "Favor de Intentar con otro archivo", vbInformation)
                End Try
            Else
                ' Kept apart from the routing Try so a failure in TactCodePlay4 does not block the
                ' list copying.
                Try
                    If Programming.CheckState = CheckState.Checked Then
                        If TAtextOptInput4.Text <> "" Then
                            TactCodePlay4()
                        End If
                    End If
                Catch : End Try

                Try
                    ' Without ExtendToControllerTxts ticked, this label's double-click only ever
                    ' does code play.
                    If PlayerControl.ExtendToControllerTxts.CheckState = CheckState.Checked Then 'checko if we want cue controll or not
                        If PlayerControl.theprocessor.CheckState <> CheckState.Checked Then
                            ' Every ticked selector gets its own copy of the text with no
                            ' duplicate check, and a list with no selection gets its first item
                            ' selected right after the add.
                            If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                                Me.ChordsDJList1.Items.Add(Me.MovingText4.Text)
                                ' Only this count box is grouped by FormatNumber; the rest use
                                ' CStr.
                                Me.TCount.Text = FormatNumber(CStr(Me.ChordsDJList1.Items.Count), 0)
                                If Me.ChordsDJList1.SelectedIndex = CInt("-1") Then
                                    Me.ChordsDJList1.SelectedIndex = CInt("0")
                                End If
                            End If
                            If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                                ChordsDJList2.Items.Add(MovingText4.Text)
                                TCount2.Text = CStr(ChordsDJList2.Items.Count)
                                If ChordsDJList2.SelectedIndex = CInt("-1") Then
                                    ChordsDJList2.SelectedIndex = CInt("0")
                                End If
                            End If
                            If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                                ChordsDJList3.Items.Add(MovingText4.Text)
                                TCount3.Text = CStr(ChordsDJList3.Items.Count)
                                If ChordsDJList3.SelectedIndex = CInt("-1") Then
                                    ChordsDJList3.SelectedIndex = CInt("0")
                                End If
                            End If
                            If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                                ChordsDJList4.Items.Add(MovingText4.Text)
                                TCount4.Text = CStr(ChordsDJList4.Items.Count)
                                If ChordsDJList4.SelectedIndex = CInt("-1") Then
                                    ChordsDJList4.SelectedIndex = CInt("0")
                                End If
                            End If
                            If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                                ChordsDJList5.Items.Add(MovingText4.Text)
                                TCount5.Text = CStr(ChordsDJList5.Items.Count)
                                If ChordsDJList5.SelectedIndex = CInt("-1") Then
                                    ChordsDJList5.SelectedIndex = CInt("0")
                                End If
                            End If
                            If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                                ChordsDJList6.Items.Add(MovingText4.Text)
                                TCount6.Text = CStr(ChordsDJList6.Items.Count)
                                If ChordsDJList6.SelectedIndex = CInt("-1") Then
                                    ChordsDJList6.SelectedIndex = CInt("0")
                                End If
                            End If
                            If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                                ChordsDJList7.Items.Add(MovingText4.Text)
                                TCount7.Text = CStr(ChordsDJList7.Items.Count)
                                If ChordsDJList7.SelectedIndex = CInt("-1") Then
                                    ChordsDJList7.SelectedIndex = CInt("0")
                                End If
                            End If
                            If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                                ChordsDJList8.Items.Add(MovingText4.Text)
                                TCount8.Text = CStr(ChordsDJList8.Items.Count)
                                If ChordsDJList8.SelectedIndex = CInt("-1") Then
                                    ChordsDJList8.SelectedIndex = CInt("0")
                                End If
                            End If
                            If PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then
                                MainListBox1.Items.Add(MovingText4.Text)
                                MainListBoxQty.Text = CStr(MainListBox1.Items.Count)
                                If MainListBox1.SelectedIndex = CInt("-1") Then
                                    MainListBox1.SelectedIndex = CInt("0")
                                End If
                            End If

                            'To Screener ===========================================
                            If PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                                ' The Screener copy follows MonitorMainPlayer only, not
                                ' SelectMainPlayer.
                                Screener.MainListBox1.Items.Add(MovingText4.Text)
                                Screener.MainListBoxQty.Text = CStr(Screener.MainListBox1.Items.Count)
                                If Screener.MainListBox1.SelectedIndex = CInt("-1") Then
                                    Screener.MainListBox1.SelectedIndex = CInt("0")
                                End If
                            End If
                        End If
                    End If
                Catch ex As Exception '<-- do nothin'
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same drag logic as MovingText3, reading and writing the shared mPrevPos.
    ''' </summary>
    Private Sub MovingText4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MovingText4.MouseMove
        Try
            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = MouseButtons.Left Then
                MovingText4.Location += delta
                ' Setting mPrevPos to e.Location - delta leaves it at the original grab point,
                ' because the label has just moved by delta under a pointer that did not move on
                ' screen.
                mPrevPos = e.Location - delta
            Else
                ' Hover moves keep mPrevPos current, so a press starts measuring from the last
                ' pointer position over this label.
                mPrevPos = e.Location
            End If
        Catch : End Try
    End Sub

    ''' <summary>
    ''' Same two paths for MovingText6, using TAtextOptInput6 and TactCodePlay6; a ticked
    ''' theprocessor skips code play and routing entirely.
    ''' </summary>
    Private Sub MovingText6_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MovingText6.MouseDoubleClick
        Try
            If PlayerControl.theprocessor.CheckState = CheckState.Checked Then
                Try
                    ' A launch failure is caught here and answered with the bilingual message.
                    System.Diagnostics.Process.Start(Me.MovingText6.Text)
                Catch ex As Exception
                    MsgBox("Please try with another file" & vbCr & vbCr & "Favor de Intentar con otro archivo", vbInformation)
                End Try
            Else
                ' A failure in TactCodePlay6 is swallowed here so the routing Try below still
                ' runs.
                Try
                    If Programming.CheckState = CheckState.Checked Then
                        If TAtextOptInput6.Text <> "" Then
                            ' Called only when Programming is ticked and the sixth input box is
                            ' not empty.
                            TactCodePlay6()
                        End If
                    End If
                Catch : End Try

                Try
                    ' List copying happens only when ExtendToControllerTxts is ticked.
                    If PlayerControl.ExtendToControllerTxts.CheckState = CheckState.Checked Then 'checko if we want cue controll or not
                        If PlayerControl.theprocessor.CheckState <> CheckState.Checked Then
                            ' The same text can land in any mix of lists 1 to 8, the main list and
                            ' the Screener list, depending on which boxes are ticked.
                            If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                                Me.ChordsDJList1.Items.Add(Me.MovingText6.Text)
                                Me.TCount.Text = FormatNumber(CStr(Me.ChordsDJList1.Items.Count), 0)
                                ' Index 0 is chosen only when the list had no selection, and the
                                ' add above ensures that item exists.
                                If Me.ChordsDJList1.SelectedIndex = CInt("-1") Then
                                    Me.ChordsDJList1.SelectedIndex = CInt("0")
                                End If
                            End If
                            If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                                ChordsDJList2.Items.Add(MovingText6.Text)
                                TCount2.Text = CStr(ChordsDJList2.Items.Count)
                                If ChordsDJList2.SelectedIndex = CInt("-1") Then
                                    ChordsDJList2.SelectedIndex = CInt("0")
                                End If
                            End If
                            If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                                ChordsDJList3.Items.Add(MovingText6.Text)
                                TCount3.Text = CStr(ChordsDJList3.Items.Count)
                                If ChordsDJList3.SelectedIndex = CInt("-1") Then
                                    ChordsDJList3.SelectedIndex = CInt("0")
                                End If
                            End If
                            If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                                ChordsDJList4.Items.Add(MovingText6.Text)
                                TCount4.Text = CStr(ChordsDJList4.Items.Count)
                                If ChordsDJList4.SelectedIndex = CInt("-1") Then
                                    ChordsDJList4.SelectedIndex = CInt("0")
                                End If
                            End If
                            If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                                ChordsDJList5.Items.Add(MovingText6.Text)
                                TCount5.Text = CStr(ChordsDJList5.Items.Count)
                                If ChordsDJList5.SelectedIndex = CInt("-1") Then
                                    ChordsDJList5.SelectedIndex = CInt("0")
                                End If
                            End If
                            If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                                ChordsDJList6.Items.Add(MovingText6.Text)
                                TCount6.Text = CStr(ChordsDJList6.Items.Count)
                                If ChordsDJList6.SelectedIndex = CInt("-1") Then
                                    ChordsDJList6.SelectedIndex = CInt("0")
                                End If
                            End If
                            If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                                ChordsDJList7.Items.Add(MovingText6.Text)
                                TCount7.Text = CStr(ChordsDJList7.Items.Count)
                                If ChordsDJList7.SelectedIndex = CInt("-1") Then
                                    ChordsDJList7.SelectedIndex = CInt("0")
                                End If
                            End If
                            If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                                ChordsDJList8.Items.Add(MovingText6.Text)
                                TCount8.Text = CStr(ChordsDJList8.Items.Count)
                                If ChordsDJList8.SelectedIndex = CInt("-1") Then
                                    ChordsDJList8.SelectedIndex = CInt("0")
                                End If
                            End If
                            If PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then
                                MainListBox1.Items.Add(MovingText6.Text)
                                MainListBoxQty.Text = CStr(MainListBox1.Items.Count)
                                If MainListBox1.SelectedIndex = CInt("-1") Then
                                    MainListBox1.SelectedIndex = CInt("0")
                                End If
                            End If

                            'To Screener ===========================================
                            If PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                                ' The Screener form gets the text when MonitorMainPlayer is
                                ' ticked, with its own count box updated from its list.
                                Screener.MainListBox1.Items.Add(MovingText6.Text)
                                Screener.MainListBoxQty.Text = CStr(Screener.MainListBox1.Items.Count)
                                If Screener.MainListBox1.SelectedIndex = CInt("-1") Then
                                    Screener.MainListBox1.SelectedIndex = CInt("0")
                                End If
                            End If
                        End If
                    End If
                Catch ex As Exception '<-- do nothin'
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same drag logic as the other labels. A drag that starts right after moving over another
    ''' label still works, because the move events before the press reset mPrevPos for this one.
    ''' </summary>
    Private Sub MovingText6_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MovingText6.MouseMove
        Try
            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = MouseButtons.Left Then
                ' The label's Location is in its parent's coordinates, and delta adds the
                ' pointer's movement so the label follows the cursor.
                MovingText6.Location += delta
                mPrevPos = e.Location - delta
            Else
                ' Recording the position here is what the next left-button move measures delta
                ' from.
                mPrevPos = e.Location
            End If
        Catch : End Try
    End Sub

End Class

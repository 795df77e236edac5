' Three movable text controls, MovingText1, MovingText2 and MovingText5, share two behaviours:
' they can be dragged with the left mouse button, and they respond to a double-click. When
' PlayerControl's theprocessor box is checked, a double-click passes the control's text to
' Process.Start. Otherwise it first runs that control's playback routine, provided Programming is
' checked and the matching TAtextOptInput box has text. Then, if ExtendToControllerTxts is
' checked, it appends the text to every list whose selector box on PlayerControl is checked and
' refreshes that list's counter. The three drag handlers read and write the single field mPrevPos,
' so they share that state, and each handler catches its exceptions inside itself. Option Compare
' Text makes this file's string comparisons case-insensitive.
Option Compare Text

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles a double-click on MovingText5. The theprocessor box chooses between two exclusive
    ''' paths: launching the text, or the playback-and-queue path. If Programming and
    ''' ExtendToControllerTxts are both unchecked and theprocessor is unchecked, the double-click
    ''' changes nothing.
    ''' </summary>
    Private Sub MovingText5_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MovingText5.MouseDoubleClick
        Try
            If PlayerControl.theprocessor.CheckState = CheckState.Checked Then
                Try
                    ' The raw text goes straight to Process.Start, so it must be something the
                    ' system can open, such as a file path. Any failure, including an empty or
                    ' unknown path, ends in the catch below.
                    Process.Start(MovingText5.Text)
                Catch ex As Exception
                    ' The notice is bilingual, English then Spanish, with two carriage returns
                    ' putting the two versions in separate paragraphs.
                    MsgBox("Please try with another file" + vbCr + vbCr & "Favor de Intentar con otro archivo", MsgBoxStyle.Information)
                End Try
            Else
                Try
                    ' Playback runs only when Programming is checked and the input box is not
                    ' exactly empty; a box holding only spaces still counts as filled. The
                    ' surrounding Try has an empty Catch, so an error inside TactCodePlay5 is
                    ' ignored and the queuing step below still runs.
                    If Programming.CheckState = CheckState.Checked Then
                        If Not TAtextOptInput5.Text = "" Then
                            TactCodePlay5()
                        End If
                    End If

                Catch
                End Try

                Try
                    ' Queuing happens only with ExtendToControllerTxts checked. Each selector box
                    ' is tested independently, so one double-click can add the same text to
                    ' several lists. Nothing checks for duplicates, so repeated double-clicks add
                    ' the text again each time.
                    If PlayerControl.ExtendToControllerTxts.CheckState = CheckState.Checked Then
                        If PlayerControl.theprocessor.CheckState = CheckState.Checked Then
                        Else
                            ' Selector boxes map one to one onto lists and counters: SelectPlayer1
                            ' to ChordsDJList1 and TCount, and SelectPlayer2 through SelectPlayer8
                            ' to ChordsDJList2 through ChordsDJList8 and TCount2 through TCount8.
                            If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                                ChordsDJList1.Items.Add(MovingText5.Text)
                                ' Only the first list's counter goes through FormatNumber with
                                ' zero decimals, which applies the current culture's digit
                                ' grouping. With 1234 items under an en-US culture it shows 1,234.
                                ' The other counters are assigned the Integer count directly and
                                ' show 1234.
                                TCount.Text = FormatNumber(CStr(ChordsDJList1.Items.Count), 0)
                                ' SelectedIndex is an Integer, so the string -1 is converted to a
                                ' number before the comparison, and the test is true only when
                                ' nothing is selected. Setting index 0 then makes the first item
                                ' current, which after the first add is the item just added. An
                                ' existing selection is left as it was.
                                If ChordsDJList1.SelectedIndex = "-1" Then
                                    ChordsDJList1.SelectedIndex = "0"
                                End If
                            End If
                            If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                                ChordsDJList2.Items.Add(MovingText5.Text)
                                TCount2.Text = ChordsDJList2.Items.Count
                                If ChordsDJList2.SelectedIndex = "-1" Then
                                    ChordsDJList2.SelectedIndex = "0"
                                End If
                            End If
                            If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                                ChordsDJList3.Items.Add(MovingText5.Text)
                                TCount3.Text = ChordsDJList3.Items.Count
                                If ChordsDJList3.SelectedIndex = "-1" Then
                                    ChordsDJList3.SelectedIndex = "0"
                                End If
                            End If
                            If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                                ChordsDJList4.Items.Add(MovingText5.Text)
                                TCount4.Text = ChordsDJList4.Items.Count
                                If ChordsDJList4.SelectedIndex = "-1" Then
                                    ChordsDJList4.SelectedIndex = "0"
                                End If
                            End If
                            If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                                ChordsDJList5.Items.Add(MovingText5.Text)
                                TCount5.Text = ChordsDJList5.Items.Count
                                If ChordsDJList5.SelectedIndex = "-1" Then
                                    ChordsDJList5.SelectedIndex = "0"
                                End If
                            End If
                            If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                                ChordsDJList6.Items.Add(MovingText5.Text)
                                TCount6.Text = ChordsDJList6.Items.Count
                                If ChordsDJList6.SelectedIndex = "-1" Then
                                    ChordsDJList6.SelectedIndex = "0"
                                End If
                            End If
                            If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                                ChordsDJList7.Items.Add(MovingText5.Text)
                                TCount7.Text = ChordsDJList7.Items.Count
                                If ChordsDJList7.SelectedIndex = "-1" Then
                                    ChordsDJList7.SelectedIndex = "0"
                                End If
                            End If
                            If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                                ChordsDJList8.Items.Add(MovingText5.Text)
                                TCount8.Text = ChordsDJList8.Items.Count
                                If ChordsDJList8.SelectedIndex = "-1" Then
                                    ChordsDJList8.SelectedIndex = "0"
                                End If
                            End If
                            ' SelectMainPlayer routes the text to this form's MainListBox1, with
                            ' MainListBoxQty as its counter.
                            If PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then
                                MainListBox1.Items.Add(MovingText5.Text)
                                MainListBoxQty.Text = MainListBox1.Items.Count
                                If MainListBox1.SelectedIndex = "-1" Then
                                    MainListBox1.SelectedIndex = "0"
                                End If
                            End If
                            ' MonitorMainPlayer routes the text to the list and counter of the
                            ' same names on the Screener form, independently of this form's
                            ' MainListBox1.
                            If PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                                Screener.MainListBox1.Items.Add(MovingText5.Text)
                                Screener.MainListBoxQty.Text = Screener.MainListBox1.Items.Count
                                If Screener.MainListBox1.SelectedIndex = "-1" Then
                                    Screener.MainListBox1.SelectedIndex = "0"
                                End If
                            End If
                        End If
                    End If
                Catch ex As Exception
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Moves MovingText5 while the left button is held. The coordinates in e are relative to the
    ''' control itself, and mPrevPos holds the grab point in those same coordinates.
    ''' </summary>
    Private Sub MovingText5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MovingText5.MouseMove
        Try
            ' Offset of the cursor from the stored grab point, in the control's own coordinates.
            Dim mDiffPos As Size = New Size(CInt(e.X - mPrevPos.X),
                                            CInt(e.Y - mPrevPos.Y))
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' Worked example: grabbed at (10,5), the cursor reaches (14,8), so mDiffPos is
                ' (4,3) and the control shifts 4 right and 3 down. After the shift the cursor sits
                ' at (14-4, 8-3) = (10,5) relative to the control, which is exactly what the next
                ' line stores. The grab point therefore stays under the cursor from move to move.
                MovingText5.Location += mDiffPos
                mPrevPos = CType(e.Location - mDiffPos, Point)
            Else
                ' Any move without the left button, hovering included, records the cursor as the
                ' next grab point, and this is how mPrevPos gets set before a drag starts. The
                ' field is shared with the other two drag handlers, so the latest non-dragging
                ' move over any of the three controls is the one that counts.
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same flow as the MovingText5 double-click, driven by MovingText1's text,
    ''' TAtextOptInput1 and TActCodePlay.
    ''' </summary>
    Private Sub MovingText1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MovingText1.MouseDoubleClick
        Try
            If PlayerControl.theprocessor.CheckState = CheckState.Checked Then
                Try
                    Process.Start(MovingText1.Text)
                Catch ex As Exception
                    MsgBox("Please try with another file" + vbCr + vbCr & "Favor de Intentar con otro archivo", MsgBoxStyle.Information)
                End Try
            Else
                Try
                    If Programming.CheckState = CheckState.Checked Then
                        If Not TAtextOptInput1.Text = "" Then
                            ' Playback for MovingText1. As in the other handlers, a failure here
                            ' is swallowed and does not stop the queuing step.
                            TActCodePlay()
                        End If
                    End If

                Catch
                End Try
                Try
                    If PlayerControl.ExtendToControllerTxts.CheckState = CheckState.Checked Then
                        If PlayerControl.theprocessor.CheckState = CheckState.Checked Then
                        Else
                            If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                                ChordsDJList1.Items.Add(MovingText1.Text)
                                ' The first list's counter is formatted with FormatNumber here as
                                ' well, unlike the other counters.
                                TCount.Text = FormatNumber(CStr(ChordsDJList1.Items.Count), 0)
                                If ChordsDJList1.SelectedIndex = "-1" Then
                                    ChordsDJList1.SelectedIndex = "0"
                                End If
                            End If
                            If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                                ChordsDJList2.Items.Add(MovingText1.Text)
                                TCount2.Text = ChordsDJList2.Items.Count
                                If ChordsDJList2.SelectedIndex = "-1" Then
                                    ChordsDJList2.SelectedIndex = "0"
                                End If
                            End If
                            If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                                ChordsDJList3.Items.Add(MovingText1.Text)
                                TCount3.Text = ChordsDJList3.Items.Count
                                If ChordsDJList3.SelectedIndex = "-1" Then
                                    ChordsDJList3.SelectedIndex = "0"
                                End If
                            End If
                            If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                                ChordsDJList4.Items.Add(MovingText1.Text)
                                TCount4.Text = ChordsDJList4.Items.Count
                                If ChordsDJList4.SelectedIndex = "-1" Then
                                    ChordsDJList4.SelectedIndex = "0"
                                End If
                            End If
                            If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                                ChordsDJList5.Items.Add(MovingText1.Text)
                                TCount5.Text = ChordsDJList5.Items.Count
                                If ChordsDJList5.SelectedIndex = "-1" Then
                                    ChordsDJList5.SelectedIndex = "0"
                                End If
                            End If
                            If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                                ChordsDJList6.Items.Add(MovingText1.Text)
                                TCount6.Text = ChordsDJList6.Items.Count
                                If ChordsDJList6.SelectedIndex = "-1" Then
                                    ChordsDJList6.SelectedIndex = "0"
                                End If
                            End If
                            If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                                ChordsDJList7.Items.Add(MovingText1.Text)
                                TCount7.Text = ChordsDJList7.Items.Count
                                If ChordsDJList7.SelectedIndex = "-1" Then
                                    ChordsDJList7.SelectedIndex = "0"
                                End If
                            End If
                            If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                                ChordsDJList8.Items.Add(MovingText1.Text)
                                TCount8.Text = ChordsDJList8.Items.Count
                                If ChordsDJList8.SelectedIndex = "-1" Then
                                    ChordsDJList8.SelectedIndex = "0"
                                End If
                            End If
                            If PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then
                                MainListBox1.Items.Add(MovingText1.Text)
                                MainListBoxQty.Text = MainListBox1.Items.Count
                                If MainListBox1.SelectedIndex = "-1" Then
                                    MainListBox1.SelectedIndex = "0"
                                End If
                            End If
                            If PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                                Screener.MainListBox1.Items.Add(MovingText1.Text)
                                Screener.MainListBoxQty.Text = Screener.MainListBox1.Items.Count
                                If Screener.MainListBox1.SelectedIndex = "-1" Then
                                    Screener.MainListBox1.SelectedIndex = "0"
                                End If
                            End If
                        End If
                    End If
                Catch ex As Exception
                End Try
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same drag arithmetic as the MovingText5 handler, applied to MovingText1 and sharing
    ''' mPrevPos with it.
    ''' </summary>
    Private Sub MovingText1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MovingText1.MouseMove
        Try
            Dim mDiffPos As Size = New Size(CInt(e.X - mPrevPos.X),
                                            CInt(e.Y - mPrevPos.Y))
            If e.Button = Windows.Forms.MouseButtons.Left Then
                MovingText1.Location += mDiffPos
                ' Stores the grab point back, unchanged by the move, as traced in the MovingText5
                ' drag handler.
                mPrevPos = CType(e.Location - mDiffPos, Point)
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Handles a double-click on MovingText2. Unlike the other two handlers, the theprocessor test
    ''' is repeated inside each selector block and wraps only the Add call. The counter refresh and
    ''' the empty-selection step run whenever that selector box is checked.
    ''' </summary>
    Private Sub MovingText2_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MovingText2.MouseDoubleClick
        Try
            If PlayerControl.theprocessor.CheckState = CheckState.Checked Then
                Try
                    Process.Start(MovingText2.Text)
                Catch ex As Exception
                    MsgBox("Please try with another file" + vbCr + vbCr & "Favor de Intentar con otro archivo", MsgBoxStyle.Information)
                End Try

            Else
                Try
                    If Programming.CheckState = CheckState.Checked Then
                        If Not TAtextOptInput2.Text = "" Then
                            ' Playback for MovingText2. Errors are swallowed so that queuing still
                            ' runs afterwards.
                            TactCodePlay2()
                        End If
                    End If

                Catch
                End Try
                Try
                    If PlayerControl.ExtendToControllerTxts.CheckState = CheckState.Checked Then
                        If PlayerControl.SelectPlayer1.CheckState = CheckState.Checked Then
                            If PlayerControl.theprocessor.CheckState = CheckState.Checked Then
                            Else
                                ChordsDJList1.Items.Add(MovingText2.Text)
                            End If
                            ' This counter refresh sits outside the inner If, so it reports the
                            ' list's current size whether or not the Add above ran.
                            TCount.Text = FormatNumber(CStr(ChordsDJList1.Items.Count), 0)
                            If ChordsDJList1.SelectedIndex = "-1" Then
                                ChordsDJList1.SelectedIndex = "0"
                            End If
                        End If
                        If PlayerControl.SelectPlayer2.CheckState = CheckState.Checked Then
                            If PlayerControl.theprocessor.CheckState = CheckState.Checked Then
                            Else
                                ChordsDJList2.Items.Add(MovingText2.Text)
                            End If
                            TCount2.Text = ChordsDJList2.Items.Count
                            If ChordsDJList2.SelectedIndex = "-1" Then
                                ChordsDJList2.SelectedIndex = "0"
                            End If
                        End If
                        If PlayerControl.SelectPlayer3.CheckState = CheckState.Checked Then
                            If PlayerControl.theprocessor.CheckState = CheckState.Checked Then
                            Else
                                ChordsDJList3.Items.Add(MovingText2.Text)
                            End If
                            TCount3.Text = ChordsDJList3.Items.Count
                            If ChordsDJList3.SelectedIndex = "-1" Then
                                ChordsDJList3.SelectedIndex = "0"
                            End If
                        End If
                        If PlayerControl.SelectPlayer4.CheckState = CheckState.Checked Then
                            If PlayerControl.theprocessor.CheckState = CheckState.Checked Then
                            Else
                                ChordsDJList4.Items.Add(MovingText2.Text)
                            End If
                            TCount4.Text = ChordsDJList4.Items.Count
                            If ChordsDJList4.SelectedIndex = "-1" Then
                                ChordsDJList4.SelectedIndex = "0"
                            End If
                        End If
                        If PlayerControl.SelectPlayer5.CheckState = CheckState.Checked Then
                            If PlayerControl.theprocessor.CheckState = CheckState.Checked Then
                            Else
                                ChordsDJList5.Items.Add(MovingText2.Text)
                            End If
                            TCount5.Text = ChordsDJList5.Items.Count
                            If ChordsDJList5.SelectedIndex = "-1" Then
                                ChordsDJList5.SelectedIndex = "0"
                            End If
                        End If
                        If PlayerControl.SelectPlayer6.CheckState = CheckState.Checked Then
                            If PlayerControl.theprocessor.CheckState = CheckState.Checked Then
                            Else
                                ChordsDJList6.Items.Add(MovingText2.Text)
                            End If
                            TCount6.Text = ChordsDJList6.Items.Count
                            If ChordsDJList6.SelectedIndex = "-1" Then
                                ChordsDJList6.SelectedIndex = "0"
                            End If
                        End If
                        If PlayerControl.SelectPlayer7.CheckState = CheckState.Checked Then
                            If PlayerControl.theprocessor.CheckState = CheckState.Checked Then
                            Else
                                ChordsDJList7.Items.Add(MovingText2.Text)
                            End If
                            TCount7.Text = ChordsDJList7.Items.Count
                            If ChordsDJList7.SelectedIndex = "-1" Then
                                ChordsDJList7.SelectedIndex = "0"
                            End If
                        End If
                        If PlayerControl.SelectPlayer8.CheckState = CheckState.Checked Then
                            If PlayerControl.theprocessor.CheckState = CheckState.Checked Then
                            Else
                                ChordsDJList8.Items.Add(MovingText2.Text)
                            End If
                            TCount8.Text = ChordsDJList8.Items.Count
                            If ChordsDJList8.SelectedIndex = "-1" Then
                                ChordsDJList8.SelectedIndex = "0"
                            End If
                        End If
                        If PlayerControl.SelectMainPlayer.CheckState = CheckState.Checked Then
                            If PlayerControl.theprocessor.CheckState = CheckState.Checked Then
                            Else
                                MainListBox1.Items.Add(MovingText2.Text)
                            End If
                            MainListBoxQty.Text = MainListBox1.Items.Count
                            If MainListBox1.SelectedIndex = "-1" Then
                                MainListBox1.SelectedIndex = "0"
                            End If
                        End If
                        ' The Screener form's list and counter follow the same pattern as the
                        ' lists above.
                        If PlayerControl.MonitorMainPlayer.CheckState = CheckState.Checked Then
                            If PlayerControl.theprocessor.CheckState = CheckState.Checked Then
                            Else
                                Screener.MainListBox1.Items.Add(MovingText2.Text)
                            End If
                            Screener.MainListBoxQty.Text = Screener.MainListBox1.Items.Count
                            If Screener.MainListBox1.SelectedIndex = "-1" Then
                                Screener.MainListBox1.SelectedIndex = "0"
                            End If
                        End If
                    End If
                Catch ex As Exception
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Drag handler for MovingText2. Its arithmetic is identical to the MovingText5 one, and it
    ''' writes the same shared mPrevPos.
    ''' </summary>
    Private Sub MovingText2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MovingText2.MouseMove
        Try
            Dim mDiffPos As Size = New Size(CInt(e.X - mPrevPos.X),
                                            CInt(e.Y - mPrevPos.Y))
            If e.Button = Windows.Forms.MouseButtons.Left Then
                MovingText2.Location += mDiffPos
                mPrevPos = CType(e.Location - mDiffPos, Point)
            Else
                ' A move without the left button resets the grab point, as in the other drag
                ' handlers.
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

End Class

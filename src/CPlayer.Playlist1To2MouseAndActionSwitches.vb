' Event handlers for the CPlayer form that keep groups of check boxes mutually exclusive, mirror
' some states to the Menu form, clear lists, fade the main player's volume, and let the user drag
' or resize panels and playlists with the mouse. The drag handlers all share the mPrevPos field,
' and the playlist handlers share the _mouseDown flag, so a press or move on one control affects
' what the next handler sees. Option Compare Text makes string comparisons culture-aware and
' case-insensitive, which governs the TCount.Text > "0" test below.
Option Compare Text

Imports WMPLib

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Makes PlayerIS6b exclusive among the eight PlayerIS boxes. Writing Unchecked to another box
    ''' raises that box's own CheckedChanged, and the handler for 7 or 8 then sees 6 still checked
    ''' and does nothing.
    ''' </summary>
    Private Sub PlayerIS6b_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayerIS6b.CheckedChanged
        Try
            If PlayerIS6b.CheckState = CheckState.Checked Then
                PlayerIS1b.CheckState = CheckState.Unchecked
                PlayerIS2b.CheckState = CheckState.Unchecked
                PlayerIS3b.CheckState = CheckState.Unchecked
                PlayerIS4b.CheckState = CheckState.Unchecked
                PlayerIS5b.CheckState = CheckState.Unchecked
                PlayerIS7b.CheckState = CheckState.Unchecked
                PlayerIS8b.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerIS1b.Checked Or PlayerIS2b.Checked Or PlayerIS3b.Checked Or PlayerIS4b.Checked Or PlayerIS5b.Checked Or PlayerIS7b.Checked Or PlayerIS8b.Checked) Then
                ' Reached when this box has left Checked and no other box reports Checked, which
                ' in WinForms is also true for Indeterminate. Writing Unchecked to all eight,
                ' including this one, turns any box left Indeterminate into Unchecked.
                PlayerIS1b.CheckState = CheckState.Unchecked
                PlayerIS2b.CheckState = CheckState.Unchecked
                PlayerIS3b.CheckState = CheckState.Unchecked
                PlayerIS4b.CheckState = CheckState.Unchecked
                PlayerIS5b.CheckState = CheckState.Unchecked
                PlayerIS6b.CheckState = CheckState.Unchecked
                PlayerIS7b.CheckState = CheckState.Unchecked
                PlayerIS8b.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same exclusivity rule as the PlayerIS6b handler, applied to PlayerIS7b.
    ''' </summary>
    Private Sub PlayerIS7b_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayerIS7b.CheckedChanged
        Try
            If PlayerIS7b.CheckState = CheckState.Checked Then
                PlayerIS1b.CheckState = CheckState.Unchecked
                PlayerIS2b.CheckState = CheckState.Unchecked
                PlayerIS3b.CheckState = CheckState.Unchecked
                PlayerIS4b.CheckState = CheckState.Unchecked
                PlayerIS5b.CheckState = CheckState.Unchecked
                PlayerIS6b.CheckState = CheckState.Unchecked
                PlayerIS8b.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerIS1b.Checked Or PlayerIS2b.Checked Or PlayerIS3b.Checked Or PlayerIS4b.Checked Or PlayerIS5b.Checked Or PlayerIS6b.Checked Or PlayerIS8b.Checked) Then
                PlayerIS1b.CheckState = CheckState.Unchecked
                PlayerIS2b.CheckState = CheckState.Unchecked
                PlayerIS3b.CheckState = CheckState.Unchecked
                PlayerIS4b.CheckState = CheckState.Unchecked
                PlayerIS5b.CheckState = CheckState.Unchecked
                PlayerIS6b.CheckState = CheckState.Unchecked
                PlayerIS7b.CheckState = CheckState.Unchecked
                PlayerIS8b.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same exclusivity rule as the PlayerIS6b handler, applied to PlayerIS8b.
    ''' </summary>
    Private Sub PlayerIS8b_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayerIS8b.CheckedChanged
        Try
            If PlayerIS8b.CheckState = CheckState.Checked Then
                PlayerIS1b.CheckState = CheckState.Unchecked
                PlayerIS2b.CheckState = CheckState.Unchecked
                PlayerIS3b.CheckState = CheckState.Unchecked
                PlayerIS4b.CheckState = CheckState.Unchecked
                PlayerIS5b.CheckState = CheckState.Unchecked
                PlayerIS6b.CheckState = CheckState.Unchecked
                PlayerIS7b.CheckState = CheckState.Unchecked
            ElseIf Not (PlayerIS1b.Checked Or PlayerIS2b.Checked Or PlayerIS3b.Checked Or PlayerIS4b.Checked Or PlayerIS5b.Checked Or PlayerIS6b.Checked Or PlayerIS7b.Checked) Then
                PlayerIS1b.CheckState = CheckState.Unchecked
                PlayerIS2b.CheckState = CheckState.Unchecked
                PlayerIS3b.CheckState = CheckState.Unchecked
                PlayerIS4b.CheckState = CheckState.Unchecked
                PlayerIS5b.CheckState = CheckState.Unchecked
                PlayerIS6b.CheckState = CheckState.Unchecked
                PlayerIS7b.CheckState = CheckState.Unchecked
                PlayerIS8b.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every change, checking or unchecking. Of the four function boxes, it leaves only
    ''' IndexSongFunctionsCheckbox checked.
    ''' </summary>
    Private Sub IndexChkActivateBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IndexChkActivateBox1.CheckedChanged
        Try
            SongFunctionsCheckBox.CheckState = CheckState.Unchecked
            DateTimeFunctionsCheckBox.CheckState = CheckState.Unchecked
            PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked
            IndexSongFunctionsCheckbox.CheckState = CheckState.Checked
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Like the other activate-box handlers, it ignores the sender's new state and always leaves
    ''' SongFunctionsCheckBox as the only checked function box.
    ''' </summary>
    Private Sub schkActivatebox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles schkActivatebox1.CheckedChanged
        Try
            SongFunctionsCheckBox.CheckState = CheckState.Checked
            PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked
            DateTimeFunctionsCheckBox.CheckState = CheckState.Unchecked
            IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shares its result with schkActivatebox1, so either song box selects song functions.
    ''' </summary>
    Private Sub schkActivatebox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles schkActivatebox2.CheckedChanged
        Try
            SongFunctionsCheckBox.CheckState = CheckState.Checked
            PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked
            DateTimeFunctionsCheckBox.CheckState = CheckState.Unchecked
            IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Leaves PhotoFunctionsCheckBox as the only checked function box, whichever way
    ''' PchkActivatebox1 changed.
    ''' </summary>
    Private Sub PchkActivatebox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PchkActivatebox1.CheckedChanged
        Try
            SongFunctionsCheckBox.CheckState = CheckState.Unchecked
            PhotoFunctionsCheckBox.CheckState = CheckState.Checked
            DateTimeFunctionsCheckBox.CheckState = CheckState.Unchecked
            IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shares its result with PchkActivatebox1.
    ''' </summary>
    Private Sub PchkActivatebox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PchkActivatebox2.CheckedChanged
        Try
            SongFunctionsCheckBox.CheckState = CheckState.Unchecked
            PhotoFunctionsCheckBox.CheckState = CheckState.Checked
            DateTimeFunctionsCheckBox.CheckState = CheckState.Unchecked
            IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Shares its result with IndexChkActivateBox1, selecting index song functions only.
    ''' </summary>
    Private Sub IndexChkActivateBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IndexChkActivateBox2.CheckedChanged
        Try
            SongFunctionsCheckBox.CheckState = CheckState.Unchecked
            PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked
            DateTimeFunctionsCheckBox.CheckState = CheckState.Unchecked
            IndexSongFunctionsCheckbox.CheckState = CheckState.Checked
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Copies the text on every edit, so SelectionRunDummy always matches SelectionRunning.
    ''' </summary>
    Private Sub SelectionRunning_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectionRunning.TextChanged
        Try
            SelectionRunDummy.Text = SelectionRunning.Text
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Both CurrentIndex boxes are kept equal to indexingNum1 on every keystroke or assignment.
    ''' </summary>
    Private Sub indexingNum1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles indexingNum1.TextChanged
        Try
            CurrentIndex1.Text = indexingNum1.Text
            CurrentIndex2.Text = indexingNum1.Text

        Catch ex As Exception
        End Try
    End Sub


    ' Handle objects
    '----------------

    'REMOVE / ELIMINATE
    Private Sub RemoveAllBackGPics_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveAllBackGPics.Click
        Try

            BackGPictureListbox.Items.Clear()
            ' The count is 0 after Clear, and it is converted implicitly from Integer to the
            ' label's String.
            BAckGMainPicLbQty.Text = BackGPictureListbox.Items.Count
            MainPicTimmingSel.CheckState = CheckState.Unchecked
            MainPicRandomChk.CheckState = CheckState.Unchecked

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Starts playback from playlist 1 on double-click, but only when TCount holds something above
    ''' "0". Any exception inside is swallowed by the inner Try, so the handler simply stops.
    ''' </summary>
    Private Sub ChordsDJList1_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChordsDJList1.MouseDoubleClick
        Try
            Try
                ' This is a string comparison under Option Compare Text, not a numeric one. For
                ' example "5" passes, while "0" and an empty string fail.
                If TCount.Text > "0" Then

                    REVERSEPLAYER.CreatePictureBox1.Enabled = True
                    FOWARDPLAYER.CreatePictureBox1.Enabled = True

                    Unpause1.Enabled = True
                    ' The controls around this call are enabled before and after it, so the
                    ' Unpause control is usable whatever Player1 changes.
                    Player1()
                    cmplayer1.Visible = True
                    Unpause1.Enabled = True
                    Unpause1.Visible = False
                    backselec1.Enabled = True
                    fowardselec1.Enabled = True
                    My.Forms.Menu.Unpause.Enabled = True
                End If
            Catch : End Try
        Catch
        End Try
    End Sub

    Private Sub ChordsDJList1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChordsDJList1.MouseDown
        Try
            ' The flag is set only in sizer mode. It is shared, and ChordsDJList2_MouseMove reads
            ' it, so a press on either playlist turns on resizing there.
            If PictureFrameSizer.MainPlayListsRbtn.Checked = True Then
                _mouseDown = True
                ChordsDJList1.Cursor = Cursors.HSplit

            End If

        Catch

        End Try

    End Sub

    Private Sub ChordsDJList1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChordsDJList1.MouseHover
    End Sub

    ''' <summary>
    ''' Drags ChordsDJList1 with the left button. Because e is relative to the moving list, the
    ''' cursor returns to the grab point after each move.
    ''' </summary>
    Private Sub ChordsDJList1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChordsDJList1.MouseMove
        Try
            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ChordsDJList1.Location += delta
                ' e.Location - delta equals the old mPrevPos, so the grab point is kept while
                ' dragging. For example, grab at (10,10) and move to (15,12): the list shifts by
                ' (5,2) and mPrevPos stays (10,10).
                mPrevPos = e.Location - delta
            Else
                ' With no left button, the position is tracked so that the next press starts its
                ' delta from here and does not jump.
                mPrevPos = e.Location
            End If

        Catch

        End Try
    End Sub


    ''' <summary>
    ''' Clears all eight WidgPicSav settings by setting them to Nothing. The WidgSavedP text boxes
    ''' and the WidgListBox lists are not touched.
    ''' </summary>
    Private Sub ResetAllWidgets_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetAllWidgets.Click
        Try

            'Restore SITUATIONS
            My.Settings.WidgPicSav1 = Nothing
            My.Settings.WidgPicSav2 = Nothing
            My.Settings.WidgPicSav3 = Nothing
            My.Settings.WidgPicSav4 = Nothing
            My.Settings.WidgPicSav5 = Nothing
            My.Settings.WidgPicSav6 = Nothing
            My.Settings.WidgPicSav7 = Nothing
            My.Settings.WidgPicSav8 = Nothing
        Catch
        End Try
    End Sub

    Private Sub UseAllSavedPics_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UseAllSavedPics.Click
        Try

            ' Each WidgSavedPn text goes to the matching WidgListBoxn. Repeated clicks add
            ' duplicates, and empty text is still added as an item.
            WidgListBox1.Items.Add(WidgSavedP1.Text)
            WidgListBox2.Items.Add(WidgSavedP2.Text)
            WidgListBox3.Items.Add(WidgSavedP3.Text)
            WidgListBox4.Items.Add(WidgSavedP4.Text)
            WidgListBox5.Items.Add(WidgSavedP5.Text)
            WidgListBox6.Items.Add(WidgSavedP6.Text)
            WidgListBox7.Items.Add(WidgSavedP7.Text)
            WidgListBox8.Items.Add(WidgSavedP8.Text)

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Fades volume in by one step per tick until it reaches 100, then stops itself.
    ''' </summary>
    Private Sub Timer368_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer368.Tick
        Try
            ' The step size is read from Interval, so fixing it at 1 makes the fade 1 volume unit
            ' per 1 ms tick. Going from 40 to 100 takes 60 ticks.
            Timer368.Interval = 1
            ' Math.Min keeps the value at or below 100, the top of the Windows Media Player volume
            ' range.
            MainTrackBar.Value = Math.Min(100, MainTrackBar.Value + Timer368.Interval)
            MainMediaPlayer.settings.volume = MainTrackBar.Value
            If MainTrackBar.Value >= 100 Then
                Timer368.Stop()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Empties the main playlist, shows its count as 0 and turns random selection off.
    ''' </summary>
    Private Sub EliminatePlayAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EliminatePlayAll.Click
        Try

            MainListBox1.Items.Clear()
            MainListBoxQty.Text = MainListBox1.Items.Count
            RandmMPSelChk.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The mirror of Timer368: it lowers volume by 1 per tick and stops at 0.
    ''' </summary>
    Private Sub Timer369_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer369.Tick
        Try

            Timer369.Interval = 1
            ' Math.Max keeps the track bar at or above 0. For example, a start at 3 reaches 0
            ' after 3 ticks.
            MainTrackBar.Value = Math.Max(0, MainTrackBar.Value - Timer369.Interval)
            MainMediaPlayer.settings.volume = MainTrackBar.Value
            If MainTrackBar.Value <= 0 Then
                Timer369.Stop()
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the Menu form's random box in step with this one.
    ''' </summary>
    Private Sub RandmMPSelChk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RandmMPSelChk.CheckedChanged
        Try
            If RandmMPSelChk.CheckState = CheckState.Checked Then
                My.Forms.Menu.RandmMPSelChk.CheckState = CheckState.Checked
                ' Random and repeat exclude each other. Unchecking MainListRepeat here fires its
                ' handler, which re-enables the Menu's RepeatMPlayer.
                MainListRepeat.CheckState = CheckState.Unchecked
            Else
                My.Forms.Menu.RandmMPSelChk.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MainListPause_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainListPause.CheckedChanged
        Try
            If MainListPause.CheckState = CheckState.Checked Then
                MainMediaPlayer.Ctlcontrols.pause()
            Else
                ' Unchecking calls play(), so clearing this box starts playback even if nothing
                ' was paused.
                MainMediaPlayer.Ctlcontrols.play()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Checking repeat clears random on both forms. Clearing this form's box fires
    ''' RandmMPSelChk_CheckedChanged, which writes Unchecked to the Menu box again.
    ''' </summary>
    Private Sub MainListRepeat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainListRepeat.CheckedChanged
        Try
            If MainListRepeat.CheckState = CheckState.Checked Then
                My.Forms.Menu.RandmMPSelChk.CheckState = CheckState.Unchecked
                RandmMPSelChk.CheckState = CheckState.Unchecked
            ElseIf MainListRepeat.CheckState = CheckState.Unchecked Then
                ' The Menu's RepeatMPlayer is re-enabled only when repeat goes off. Nothing here
                ' disables it.
                My.Forms.Menu.RepeatMPlayer.Enabled = True
            End If
        Catch : End Try
    End Sub

    ''' <summary>
    ''' Enables the Menu's RepeatCMPlayer only when repeat is turned off.
    ''' </summary>
    Private Sub RepeatCB1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RepeatCB1.CheckedChanged
        Try
            If Not RepeatCB1.Checked Then
                My.Forms.Menu.RepeatCMPlayer.Enabled = True
            End If
            ' When Player1 is visible, exactly one of MainRepeat and MainUnRepeater is shown,
            ' chosen by RepeatCB1.
            If My.Forms.Player1.Visible Then
                My.Forms.Player1.MainRepeat.Visible = Not RepeatCB1.Checked
                My.Forms.Player1.MainUnRepeater.Visible = RepeatCB1.Checked
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors this box to the Menu form. When checked, it clears the two other output targets so
    ''' that only the video collage is used.
    ''' </summary>
    Private Sub ExtToVidCollageChk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtToVidCollageChk.CheckedChanged
        Try
            If ExtToVidCollageChk.CheckState = CheckState.Checked Then
                My.Forms.Menu.ExtToVidCollageChk.CheckState = CheckState.Checked
                ExtendToMainPlayer.CheckState = CheckState.Unchecked
                ScreenPlayerCall.CheckState = CheckState.Unchecked
            Else
                My.Forms.Menu.ExtToVidCollageChk.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' This handler is wired to Programming.CheckedChanged and runs on every change, always
    ''' unchecking the Menu's ExtendToPictures.
    ''' </summary>
    Private Sub tPActionP1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Programming.CheckedChanged
        Try
            My.Forms.Menu.ExtendToPictures.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Uses the same grab-point drag as ChordsDJList1_MouseMove and shares mPrevPos, moving
    ''' SearchOptPanel.
    ''' </summary>
    Private Sub SearchOptPanel_MouseMove_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SearchOptPanel.MouseMove
        Try

            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                SearchOptPanel.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Drags the whole form by its client area. e is relative to the form, so moving the form
    ''' brings the cursor back to the grab point.
    ''' </summary>
    Private Sub CPlayer_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try

            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If

        Catch

        End Try
    End Sub


    ''' <summary>
    ''' e is relative to the control that raised the event, while PlayerGroup1 is
    ''' the control that moves.
    ''' </summary>
    Private Sub ProgressBar1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ProgressBar1.MouseMove, PlayerGroup1.MouseMove, playergrpcontrls.MouseMove
        ' The same grab-point drag, shared by three controls. Since e is relative to the sender
        ' while PlayerGroup1 moves, dragging on a child control relies on that child moving with
        ' the group.
        Try

            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                PlayerGroup1.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If

        Catch

        End Try
    End Sub

    '''' RESIZE Playlist 2------ RESZIE/SIZER---------------

    Private Sub ChordsDJList2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChordsDJList2.MouseDown
        Try
            If PictureFrameSizer.MainPlayListsRbtn.Checked = True Then
                _mouseDown = True
                ChordsDJList2.Cursor = Cursors.HSplit

            End If

        Catch

        End Try
    End Sub
    ''' <summary>
    ''' On each hover it applies up to four 5-pixel steps to playlist 2, one per checked resize box.
    ''' If both width boxes are checked, the +5 and -5 cancel.
    ''' </summary>
    Private Sub ChordsDJList2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChordsDJList2.MouseHover
        Try
            If RszPlayersListsWidth1.CheckState = CheckState.Checked Then
                Try
                    ' PrszSel.Text is converted to a number for this test. Text that is not
                    ' numeric gets the message before any conversion. Valid playlists are 1 to 8,
                    ' and only playlist 2 is resized here.
                    If Not IsNumeric(PrszSel.Text) OrElse (PrszSel.Text < 1 Or PrszSel.Text >= 9) Then
                        ' Each checked resize box tests the text separately, so invalid text can
                        ' show this message up to four times on one hover.
                        MsgBox("Enter Playlist from: 1 - 8" & Chr(13) & "Entre Listado de Selecciones desde el: 1 - 8", vbInformation, "Pelnelia")

                    Else
                        ' Text such as "0" or "9" is rejected above, "3" passes but does nothing
                        ' here, and only "2" resizes.
                        If PrszSel.Text = 2 Then
                            ' Undocking first lets the new Width take effect, since a docked
                            ' control's size is set by its parent.
                            ChordsDJList2.Dock = DockStyle.None 'To respanse RESIZE list
                            With ChordsDJList2
                                .Width += 5
                            End With

                        End If
                    End If

                Catch
                End Try
            End If

            ' Shrinks the width by 5 under the same playlist-number rule as the width increase.
            If RszPlayersListsWidth2.CheckState = CheckState.Checked Then
                Try
                    If Not IsNumeric(PrszSel.Text) OrElse (PrszSel.Text < 1 Or PrszSel.Text >= 9) Then
                        MsgBox("Enter Playlist from: 1 - 8" & Chr(13) & "Entre Listado de Selecciones desde el: 1 - 8", vbInformation, "Pelnelia")

                    Else
                        If PrszSel.Text = 2 Then
                            ChordsDJList2.Dock = DockStyle.None ' To reponse - list width adj
                            With ChordsDJList2
                                .Width -= 5
                            End With

                        End If
                    End If

                Catch
                End Try
            End If

            ' Grows the height by 5 under the same rule.
            If RszPlayersListsHeight1.CheckState = CheckState.Checked Then
                Try
                    If Not IsNumeric(PrszSel.Text) OrElse (PrszSel.Text < 1 Or PrszSel.Text >= 9) Then
                        MsgBox("Enter Playlist from: 1 - 8" & Chr(13) & "Entre Listado de Selecciones desde el: 1 - 8", vbInformation, "Pelnelia")

                    Else
                        If PrszSel.Text = 2 Then
                            ChordsDJList2.Dock = DockStyle.None ' to RESPONSE reximization
                            With ChordsDJList2
                                .Height += 5
                            End With
                        End If
                    End If
                Catch
                End Try
            End If

            ' Shrinks the height by 5 under the same rule.
            If RszPlayersListsHeight2.CheckState = CheckState.Checked Then
                Try
                    If Not IsNumeric(PrszSel.Text) OrElse (PrszSel.Text < 1 Or PrszSel.Text >= 9) Then
                        MsgBox("Enter Playlist from: 1 - 8" & Chr(13) & "Entre Listado de Selecciones desde el: 1 - 8", vbInformation, "Pelnelia")

                    Else
                        If PrszSel.Text = 2 Then
                            ChordsDJList2.Dock = DockStyle.None ' to respond layer from reximization
                            With ChordsDJList2
                                .Height -= 5
                            End With
                        End If
                    End If
                Catch
                End Try
            End If

        Catch
        End Try
    End Sub


    ''' <summary>
    ''' In sizer mode, it resizes playlist 2 while _mouseDown is set and otherwise shows edge
    ''' cursors. Outside sizer mode, it drags the list like the other MouseMove handlers.
    ''' </summary>
    Private Sub ChordsDJList2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChordsDJList2.MouseMove
        Try
            If PictureFrameSizer.MainPlayListsRbtn.Checked = True Then

                ChordsDJList2.Dock = DockStyle.None
                If _mouseDown Then
                    ' Width and height both follow e while the flag is set, so the bottom-right
                    ' corner tracks the cursor.
                    ChordsDJList2.Width = e.X
                ElseIf e.X >= ChordsDJList2.Width - 3 Then
                    ' Within 3 pixels of the right edge: with width 200, e.X of 197 or more shows
                    ' VSplit.
                    ChordsDJList2.Cursor = Cursors.VSplit

                Else
                    ChordsDJList2.Cursor = Cursor
                End If

                If _mouseDown Then
                    ChordsDJList2.Height = e.Y
                ElseIf e.Y >= ChordsDJList2.Height - 3 Then
                    ChordsDJList2.Cursor = Cursors.HSplit
                ElseIf e.X < ChordsDJList2.Width - 3 Then
                    ' The cursor returns to the form's Cursor only when the pointer is near
                    ' neither edge, so a VSplit set above is kept along the right edge.
                    ChordsDJList2.Cursor = Cursor
                End If

            Else
                ' Outside sizer mode, this is the same grab-point drag, sharing mPrevPos.
                Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    ChordsDJList2.Location += delta
                    mPrevPos = e.Location - delta
                Else
                    mPrevPos = e.Location
                End If
            End If

        Catch

        End Try
    End Sub

End Class

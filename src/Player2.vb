' Compact floating control window for the second player. Its buttons and slider start, pause,
' stop, skip and repeat playback, set volume, cue or search tracks and add files. The media player
' control, the playlist ChordsDJList2, the timers, the counters and the mode checkboxes all live
' on CPlayer, and this form reads and writes them directly. Option Compare Text makes the plain =,
' < and > string comparisons in this file ignore case. Load copies CPlayer.TrackBar2 into the
' local slider and Scroll copies it back, and window dragging works through the mPrevPos field,
' which two MouseMove handlers share.
Option Compare Text
Imports System.Threading


Public Class Player2

    ''' <summary>
    ''' A file that is not a Byte array fails the cast and nothing is written.
    ''' </summary>
    Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        Try ' Save resource stream into readable file like .wav or other audio format file type (I) in disk.
            Dim B() As Byte = CType(file, Byte())
            ' WriteAllBytes with append set to False replaces any file already at filepath. Write
            ' errors, such as a bad path, fall into the same empty Catch, so the caller gets no
            ' signal either way.
            My.Computer.FileSystem.WriteAllBytes(filepath, B, False)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Hides the local volume slider; LowerVolume_Click is the handler that shows it again, and the
    ''' level itself is set only in MainTrackBar_Scroll.
    ''' </summary>
    Private Sub RaiseVolume_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RaiseVolume.Click
        Try
            MainTrackBar.Visible = False
        Catch ex As System.Exception
        End Try
    End Sub
    ''' <summary>
    ''' Pushes the slider value to three places in order: the player's volume setting,
    ''' CPlayer.TrackBar2 so the main window's slider matches, and the label. For example, a value
    ''' of 65 sets player volume 65 and shows "65%".
    ''' </summary>
    Private Sub MainTrackBar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainTrackBar.Scroll
        Try
            CPlayer.cmplayer2.settings.volume = MainTrackBar.Value
            CPlayer.TrackBar2.Value = MainTrackBar.Value
            LabelOpacity.Text = MainTrackBar.Value & "%"
        Catch
        End Try
    End Sub
    Private Sub LowerVolume_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LowerVolume.Click
        Try
            MainTrackBar.Visible = True
        Catch ex As System.Exception
        End Try
    End Sub
    ''' <summary>
    ''' Cue search: asks for text, selects the last list item that contains it, then steps the
    ''' selection back one item. If randomItems, randomplayers or FadeOutInScnds on CPlayer is
    ''' checked, the user must first agree to clear all three, and answering No does nothing. Both
    ''' branches then run the same cue steps, and both require ViewReprod2 to be checked.
    ''' </summary>
    Private Sub MesgFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MesgFont.Click
        Try
            If CPlayer.randomItems.CheckState = CheckState.Checked Or CPlayer.randomplayers.CheckState = CheckState.Checked Or CPlayer.FadeOutInScnds.CheckState = CheckState.Checked Then
                If MessageBox.Show("Your Player mode will be set to normal upon this action." & vbCr & vbCr & "Would you like to Continue?" & vbCr & vbCr & "El modo de Reproducir regresará al estado normal en la ejecución de esta acción." & vbCr & vbCr & "¿Desea Continuar?", "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    CPlayer.randomItems.CheckState = CheckState.Unchecked
                    CPlayer.randomplayers.CheckState = CheckState.Unchecked
                    CPlayer.FadeOutInScnds.CheckState = CheckState.Unchecked

                    If CPlayer.ViewReprod2.CheckState = CheckState.Checked Then
                        ' InStr returns a match for an empty search string, so an empty entry
                        ' (also what Cancel returns) would match every item, so it ends the cue.
                        Dim input As String = InputBox("Enter Selection to Cue for Play." & vbCr & vbCr & "Entrar Selección a Programar para Escuchar.", "Collage Music Cue", "")
                        If input = "" Then Exit Sub
                        CPlayer.search.Text = input.ToString

                        Dim item As String
                        Dim found As Boolean = False
                        ' The loop runs to the end instead of stopping at the first hit, so the
                        ' last match wins. InStr returns a 1-based position or 0, and a nonzero
                        ' Integer counts as True here. With items a.mp3, b.mp3 and ab.mp3 and the
                        ' text "a", index 2 ends selected.
                        For i As Integer = 0 To CPlayer.ChordsDJList2.Items.Count - 1
                            item = CPlayer.ChordsDJList2.Items.Item(i)
                            If InStr(item.ToLower, CPlayer.search.Text.ToLower) Then
                                CPlayer.ChordsDJList2.SelectedIndex = i
                                found = True
                            End If
                            ' srchnum is rewritten on every pass, misses included, so after the
                            ' loop it holds the last match's index plus one.
                            CPlayer.srchnum.Text = CPlayer.ChordsDJList2.SelectedIndex + 1
                        Next
                        ' When nothing matched, the handler leaves here and the current selection
                        ' stays as it was.
                        If Not found Then Exit Sub
                        ''character before the selection
                        Try
                            ' srchnum is 1-based, so "1" means the match was the first item and
                            ' the selection stays at index 0. Otherwise the selection moves back
                            ' one. Example: a last match at index 4 gives srchnum "5" and a final
                            ' selection of 3.
                            If CPlayer.srchnum.Text = "-1" Then
                                CPlayer.ChordsDJList2.SelectedIndex = "0"
                            Else
                                ' A number beyond the item count also falls back to the first item
                                ' rather than being used as an index.
                                If CPlayer.srchnum.Text > CPlayer.ChordsDJList2.Items.Count Or CPlayer.srchnum.Text < "-1" Then
                                    CPlayer.ChordsDJList2.SelectedIndex = "0"
                                ElseIf CPlayer.srchnum.Text = "1" Then
                                    CPlayer.ChordsDJList2.SelectedIndex = "0"
                                Else
                                    CPlayer.ChordsDJList2.SelectedIndex = CPlayer.ChordsDJList2.SelectedIndex - 1
                                End If
                            End If
                        Catch
                        End Try

                    Else : MsgBox("Activate Player 2." & vbCr & vbCr & "Activar el Reproductor 2.", MsgBoxStyle.Information, "Pelnelia")
                    End If
                End If
            Else
                ' The same cue steps as the branch above, reached when none of the three modes
                ' needed clearing.
                If CPlayer.ViewReprod2.CheckState = CheckState.Checked Then
                    Dim input As String = InputBox("Enter Selection to Cue for Play." & vbCr & vbCr & "Entrar Selección a Programar para Escuchar.", "Collage Music Cue", "")
                    If input = "" Then Exit Sub
                    CPlayer.search.Text = input.ToString

                    Dim item As String
                    Dim found As Boolean = False
                    For i As Integer = 0 To CPlayer.ChordsDJList2.Items.Count - 1
                        item = CPlayer.ChordsDJList2.Items.Item(i)
                        If InStr(item.ToLower, CPlayer.search.Text.ToLower) Then
                            CPlayer.ChordsDJList2.SelectedIndex = i
                            found = True
                        End If
                        CPlayer.srchnum.Text = CPlayer.ChordsDJList2.SelectedIndex + 1
                    Next
                    If Not found Then Exit Sub
                    ''character before the selection
                    Try
                        If CPlayer.srchnum.Text = "-1" Then
                            CPlayer.ChordsDJList2.SelectedIndex = "0"
                        Else
                            If CPlayer.srchnum.Text > CPlayer.ChordsDJList2.Items.Count Or CPlayer.srchnum.Text < "-1" Then
                                CPlayer.ChordsDJList2.SelectedIndex = "0"
                            ElseIf CPlayer.srchnum.Text = "1" Then
                                CPlayer.ChordsDJList2.SelectedIndex = "0"
                            Else
                                CPlayer.ChordsDJList2.SelectedIndex = CPlayer.ChordsDJList2.SelectedIndex - 1
                            End If
                        End If
                    Catch
                    End Try
                Else : MsgBox("Activate Player 2." & vbCr & vbCr & "Activar el Reproductor 2.", MsgBoxStyle.Information, "Pelnelia")
                End If
            End If
        Catch ex As System.Exception
        End Try
    End Sub
    ''' <summary>
    ''' The pause icon replaces play before playback starts, so the buttons show playing even if
    ''' CPlayer.player2 then fails, because the empty Catch leaves them that way. The handler also
    ''' enables Unpause on the Menu form.
    ''' </summary>
    Private Sub MainPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainPlay.Click
        Try
            MainPause.Visible = True
            MainPlay.Visible = False
            CPlayer.player2()
            CPlayer.cmplayer2.Visible = True
            My.Forms.Menu.Unpause.Enabled = True
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Stop: the three local icon changes sit outside the Try, so they happen even if the CPlayer
    ''' reset fails partway. The reset stops Timer2 and Timer8, zeroes ProgressBar2, restores the
    ''' default picture and clears the player's URL. The skip handlers repeat the same sequence when
    ''' randomplayers is checked.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainStop.Click
        MainPause.Visible = False
        MainUnpause.Visible = False
        MainPlay.Visible = True
        Try
            CPlayer.playselec2.Visible = True
            CPlayer.Pause2.Visible = False
            CPlayer.Unpause2.Visible = False
            CPlayer.Timer2.Stop()
            CPlayer.Timer8.Stop()
            CPlayer.PicQuick2.BackgroundImage = My.Resources.photo
            CPlayer.ProgressBar2.Value = 0
            CPlayer.cmplayer2.URL = ""
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Fades the form out before it closes: opacity goes from 0.9 down to 0.1 in nine steps of 50
    ''' ms, about 450 ms in all. Refresh forces each step to paint, since Sleep blocks the UI
    ''' thread.
    ''' </summary>
    Private Sub Player1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            For i As Integer = 90 To 10 Step -10
                Me.Opacity = (i / 100)
                Me.Refresh()
                Thread.Sleep(50)
            Next
        Catch ex As System.Exception
        End Try
    End Sub
    Private Sub Player1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' With black as the transparency key, any black area of the form is drawn see-through.
            ' The form then starts at the compact 216 by 34 size.
            Me.AllowTransparency = True
            Me.TransparencyKey = Color.Black
            Try
                Me.Size = New System.Drawing.Size(216, 34)
            Catch ex As System.Exception
            End Try
            ' Fade-in in 0.1 opacity steps with a 25 ms pause each. As in the closing fade,
            ' Refresh paints each step while Sleep holds the UI thread.
            For i As Double = 0 To 1.1 Step 0.1
                Me.Opacity = i
                Me.Refresh()
                Thread.Sleep(25)
            Next
            CPlayer.matchPlayersIcons()
            ' The slider is copied from CPlayer.TrackBar2 only after the fade, so it opens showing
            ' the main window's volume, and Scroll keeps the two in step afterwards.
            MainTrackBar.Value = CPlayer.TrackBar2.Value
            MainTrackBar.Size = New System.Drawing.Size(136, 45)
            LabelOpacity.Text = MainTrackBar.Value & "%"
        Catch ex As System.Exception
        End Try
    End Sub

    ''' <summary>
    ''' Previous track. With randomplayers checked, playback is first fully stopped, and the local
    ''' icons reset to play only if this form is visible. The selection then moves back one unless
    ''' it is already at index 0, so on the first item that item plays again. Volume is reapplied
    ''' from TrackBar2 before player2 runs. indexingNum1 shows the 1-based position: index 3 becomes
    ''' 2 and shows "3".
    ''' </summary>
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainReverse.Click
        Try
            If CPlayer.randomplayers.CheckState = CheckState.Checked Then
                Try
                    CPlayer.playselec2.Visible = True
                    CPlayer.Pause2.Visible = False
                    CPlayer.Unpause2.Visible = False
                    CPlayer.Timer2.Stop()
                    CPlayer.Timer8.Stop()
                    CPlayer.PicQuick2.BackgroundImage = My.Resources.photo
                    CPlayer.ProgressBar2.Value = 0
                    CPlayer.cmplayer2.URL = ""
                    If Me.Visible = True Then
                        MainUnpause.Visible = False
                        MainPause.Visible = False
                        MainPlay.Visible = True
                    End If
                Catch : End Try
            End If
            If CPlayer.ChordsDJList2.SelectedIndex > 0 Then CPlayer.ChordsDJList2.SelectedIndex = CPlayer.ChordsDJList2.SelectedIndex - 1
            CPlayer.cmplayer2.settings.volume = CPlayer.TrackBar2.Value
            CPlayer.player2()
            CPlayer.cmplayer2.Visible = True
            CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList2.SelectedItem
            CPlayer.indexingNum1.Text = CPlayer.ChordsDJList2.SelectedIndex + 1
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Next track, with the same optional stop first. The list must hold at least two items, so
    ''' with one item nothing plays. On the last item the new index equals the item count, the
    ''' ListBox rejects it by throwing, and the inner Catch skips playing, so there is no wrap to
    ''' the start.
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainFoward.Click
        Try
            If CPlayer.randomplayers.CheckState = CheckState.Checked Then
                Try
                    CPlayer.playselec2.Visible = True
                    CPlayer.Pause2.Visible = False
                    CPlayer.Unpause2.Visible = False
                    CPlayer.Timer2.Stop()
                    CPlayer.Timer8.Stop()
                    CPlayer.PicQuick2.BackgroundImage = My.Resources.photo
                    CPlayer.ProgressBar2.Value = 0
                    CPlayer.cmplayer2.URL = ""
                    If Me.Visible = True Then
                        MainUnpause.Visible = False
                        MainPause.Visible = False
                        MainPlay.Visible = True
                    End If
                Catch : End Try
            End If
            If CPlayer.ChordsDJList2.Items.Count > 1 Then
                Try
                    CPlayer.ChordsDJList2.SelectedIndex = CPlayer.ChordsDJList2.SelectedIndex + 1
                    CPlayer.cmplayer2.settings.volume = CPlayer.TrackBar2.Value
                    CPlayer.player2()
                    CPlayer.cmplayer2.Visible = True
                    CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList2.SelectedItem
                    CPlayer.indexingNum1.Text = CPlayer.ChordsDJList2.SelectedIndex + 1
                Catch
                End Try
            End If
        Catch ex As System.Exception
        End Try
    End Sub
    ''' <summary>
    ''' The icons swap before the state check. A stopped player gets no pause call, and CPlayer's
    ''' Unpause2 is left as it was.
    ''' </summary>
    Private Sub MainPause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainPause.Click
        Try
            MainUnpause.Visible = True
            MainPause.Visible = False
            If CPlayer.cmplayer2.playState = WMPLib.WMPPlayState.wmppsStopped Then Exit Sub
            CPlayer.Unpause2.Visible = True
            CPlayer.cmplayer2.Ctlcontrols.pause()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Resumes with play() without checking the player state, then sets CPlayer's Pause2 and
    ''' Unpause2 to match the local icons.
    ''' </summary>
    Private Sub MainUnpause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainUnpause.Click
        Try
            MainPause.Visible = True
            MainUnpause.Visible = False
            CPlayer.cmplayer2.Ctlcontrols.play()
            CPlayer.Unpause2.Visible = False
            CPlayer.Pause2.Visible = True
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' MainRepeat and MainUnRepeater form a toggle with one of the two visible at a time, and
    ''' CPlayer.RepeatCB2 holds the repeat state itself.
    ''' </summary>
    Private Sub MainRepeat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainRepeat.Click
        Try
            MainRepeat.Visible = False
            MainUnRepeater.Visible = True
            CPlayer.RepeatCB2.CheckState = CheckState.Checked
        Catch ex As System.Exception
        End Try
    End Sub
    Private Sub MainUnRepeater_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainUnRepeater.Click
        Try
            MainRepeat.Visible = True
            MainUnRepeater.Visible = False
            CPlayer.RepeatCB2.CheckState = CheckState.Unchecked
        Catch ex As System.Exception
        End Try
    End Sub
    ''' <summary>
    ''' Last cursor position in client coordinates, shared by both drag handlers.
    ''' </summary>
    Private mPrevPos As New Point
    ''' <summary>
    ''' Drags the window while the left button is held. Moving the form by df shifts the client
    ''' origin under the cursor, so e.Location minus df equals the old mPrevPos and the grab point
    ''' stays fixed. Example: grab at (10,10) and move the cursor to (15,12). df is (5,2), the form
    ''' moves 5 right and 2 down, and mPrevPos stays (10,10). Without the button held, mPrevPos just
    ''' tracks the cursor, so a drag starts from where the button was pressed.
    ''' </summary>
    Private Sub Player1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        Try
            Dim difX As Integer = e.X - mPrevPos.X
            Dim difY As Integer = e.Y - mPrevPos.Y
            Dim df As New Size(difX, difY)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += df
                mPrevPos = e.Location - df
            Else : mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Closing raises FormClosing, so the fade-out runs first.
    ''' </summary>
    Private Sub MesgColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MesgColor.Click
        Try
            Me.Close()
        Catch ex As System.Exception
        End Try
    End Sub
    ''' <summary>
    ''' Adds files picked in a multi-select dialog. TransitionList is cleared first, so in the
    ''' non-empty case it holds only this batch. When the playlist was empty, the counters restart:
    ''' total and not-played take the new count, and played and FadesInTime2 go to 0. Cancel resets
    ''' the dialog, which clears Multiselect, so Multiselect is set again before every ShowDialog.
    ''' </summary>
    Private Sub MainAddSel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainAddSel.Click
        Try
            CPlayer.TransitionList.Items.Clear()
            If CPlayer.ChordsDJList2.Items.Count = 0 Then
                Try
                    Dim regreso As String
                    OpenFileDialog1.Multiselect = True
                    If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then OpenFileDialog1.Reset() : Exit Sub
                    For Each regreso In OpenFileDialog1.FileNames
                        CPlayer.ChordsDJList2.Items.Add(regreso)
                    Next
                    CPlayer.trackPlayer2Notplay.Text = CPlayer.ChordsDJList2.Items.Count
                    CPlayer.trackPlayer2.Text = CPlayer.ChordsDJList2.Items.Count
                    CPlayer.trackPlayer2Played.Text = 0
                    CPlayer.FadesInTime2.Text = 0
                    CPlayer.TCount2.Text = CPlayer.ChordsDJList2.Items.Count
                    ' A freshly filled list has no selection (-1), so the first item becomes
                    ' selected.
                    If CPlayer.ChordsDJList2.SelectedIndex = "-1" Then CPlayer.ChordsDJList2.SelectedIndex = "0"
                Catch ex As System.Exception
                End Try
            Else
                CPlayer.TransitionList.Items.Clear()
                Try
                    Dim regreso2 As String
                    OpenFileDialog1.Multiselect = True
                    If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then OpenFileDialog1.Reset() : Exit Sub
                    For Each regreso2 In OpenFileDialog1.FileNames
                        CPlayer.ChordsDJList2.Items.Add(regreso2)
                        CPlayer.TransitionList.Items.Add(regreso2)
                    Next
                    CPlayer.TCount2.Text = CPlayer.ChordsDJList2.Items.Count
                    If CPlayer.ChordsDJList2.SelectedIndex = "-1" Then CPlayer.ChordsDJList2.SelectedIndex = "0"
                    ' The counters are strings added to an Integer, which VB turns into a numeric
                    ' sum rather than joined text: "5" plus a batch of 3 gives 8.
                    CPlayer.trackPlayer2Notplay.Text = CPlayer.trackPlayer2Notplay.Text + CPlayer.TransitionList.Items.Count
                    CPlayer.trackPlayer2.Text = CPlayer.trackPlayer2.Text + CPlayer.TransitionList.Items.Count
                Catch ex As System.Exception
                End Try
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Starts CPlayer.Timer26, and this handler does nothing more. RaiseVolumeTimer does the same
    ''' with Timer34.
    ''' </summary>
    Private Sub LowerVolumeTimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LowerVolumeTimer.Click
        Try
            CPlayer.Timer26.Start()
        Catch ex As System.Exception
        End Try
    End Sub
    Private Sub RaiseVolumeTimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RaiseVolumeTimer.Click
        Try
            CPlayer.Timer34.Start()
        Catch ex As System.Exception
        End Try
    End Sub
    ''' <summary>
    ''' The percent label shows while the pointer rests on either volume-timer button, and the
    ''' MouseLeave handlers hide it again.
    ''' </summary>
    Private Sub LowerVolumeTimer_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LowerVolumeTimer.MouseHover
        Try
            LabelOpacity.Visible = True
        Catch ex As System.Exception
        End Try
    End Sub
    Private Sub RaiseVolumeTimer_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RaiseVolumeTimer.MouseHover
        Try
            LabelOpacity.Visible = True
        Catch ex As System.Exception
        End Try
    End Sub
    Private Sub RaiseVolumeTimer_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RaiseVolumeTimer.MouseLeave
        Try
            LabelOpacity.Visible = False
        Catch ex As System.Exception
        End Try
    End Sub
    Private Sub LowerVolumeTimer_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LowerVolumeTimer.MouseLeave
        Try
            LabelOpacity.Visible = False
        Catch ex As System.Exception
        End Try
    End Sub
    Private Sub playerframe2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles playerframe2.MouseHover
        Try
            ' Hovering the frame expands the window to 216 by 60. A click on the frame returns it
            ' to the 216 by 34 size set at load.
            Me.Size = New System.Drawing.Size(216, 60)
        Catch ex As System.Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same drag logic as Player1_MouseMove on the shared mPrevPos, so the window can also be
    ''' dragged by the frame.
    ''' </summary>
    Private Sub StopCollagebtn_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles playerframe2.MouseMove
        Try
            Dim difX As Integer = e.X - mPrevPos.X
            Dim difY As Integer = e.Y - mPrevPos.Y
            Dim df As New Size(difX, difY)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += df
                mPrevPos = e.Location - df
            Else
                mPrevPos = e.Location
            End If
        Catch ex As System.Exception
        End Try
    End Sub
    Private Sub SelSearchTBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelSearchTBox.TextChanged
        Try
            ' Copies the text into CPlayer.search on every change, and that is the text Go
            ' searches for.
            CPlayer.search.Text = Me.SelSearchTBox.Text
        Catch ex As System.Exception
        End Try
    End Sub
    ''' <summary>
    ''' Keeps CPlayer's SrchAutoPlay in step, while Go reads this form's own checkbox.
    ''' </summary>
    Private Sub SrchAutoPlay_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SrchAutoPlay.CheckedChanged
        Try
            If SrchAutoPlay.CheckState = CheckState.Checked Then
                CPlayer.SrchAutoPlay.CheckState = CheckState.Checked
            Else
                CPlayer.SrchAutoPlay.CheckState = CheckState.Unchecked
            End If
        Catch ex As System.Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same last-match search as the cue, except that it writes srchnum2, has no empty-text guard
    ''' and does not step back. Empty search text matches every item, so the last item ends
    ''' selected. Auto-play runs even when nothing matched and plays the current selection. Timer26
    ''' starts before player2 and Timer34 after it, and a player2 failure is caught inline, so
    ''' Timer34 still starts.
    ''' </summary>
    Private Sub Go_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Go.MouseClick
        Try
            Dim item As String
            For i As Integer = 0 To CPlayer.ChordsDJList2.Items.Count - 1
                item = CPlayer.ChordsDJList2.Items.Item(i)
                If InStr(item.ToLower, CPlayer.search.Text.ToLower) Then
                    CPlayer.ChordsDJList2.SelectedIndex = i
                End If
                CPlayer.srchnum2.Text = CPlayer.ChordsDJList2.SelectedIndex + 1
            Next
            If Me.SrchAutoPlay.Checked = True Then : CPlayer.Timer26.Start() : Try : CPlayer.player2() : CPlayer.cmplayer2.Visible = True : Catch : End Try : CPlayer.Timer34.Start() : End If
        Catch ex As System.Exception
        End Try
    End Sub
    Private Sub playerframe2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerframe2.Click
        Try
            Me.Size = New System.Drawing.Size(216, 34)
        Catch ex As System.Exception
        End Try
    End Sub
    Private Sub MinimzPlayer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinimzPlayer.Click
        Try : Me.WindowState = FormWindowState.Minimized : Catch : End Try
    End Sub

    Private Sub Player2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Key presses are passed to CPlayer.keydwnRoutine, so keys on this window are handled by
        ' that routine.
        Try : CPlayer.keydwnRoutine() : Catch ex As Exception : End Try
    End Sub
End Class

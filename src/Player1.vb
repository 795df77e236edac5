' Runs a small borderless floating panel for player 1 whose buttons mostly forward to controls,
' timers and the player (cmplayer1) on the CPlayer form, which holds the playlist ChordsDJList1
' and the mode checkboxes. This form itself mostly swaps pairs of its own button images, such as
' play and pause or repeat and unrepeat. Reverse, forward and the Go search change the
' ChordsDJList1 selection first and only then call CPlayer.player1, so that order must be kept.
' Volume is shared with the slider on CreatePic15: loading reads it, scrolling writes it, and
' reverse and forward push it into the player before playing. Nearly every step sits in a Try with
' an empty Catch, so a failing step skips the rest of its block without any message. Option
' Compare Text makes the plain string comparisons in this file ignore case.
Option Compare Text

Public Class Player1
    ''' <summary>
    ''' A non-byte-array argument or a write error is silently ignored.
    ''' </summary>
    Public Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        ' WriteAllBytes with append set to False replaces any existing file at filepath rather
        ' than adding to it, and the caller gets no result saying whether the write happened.
        Try
            Dim value As Byte() = DirectCast(file, Byte())
            My.Computer.FileSystem.WriteAllBytes(filepath, value, False)
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' This button and LowerVolume only toggle the volume slider's visibility: this one hides it
    ''' and LowerVolume shows it again.
    ''' </summary>
    Private Sub RaiseVolume_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RaiseVolume.Click
        Try
            MainTrackBar.Visible = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MainTrackBar_Scroll(ByVal sender As Object, ByVal e As EventArgs) Handles MainTrackBar.Scroll
        Try
            ' The TrackBar's Maximum is 100, which matches the player's 0–100 volume scale.
            ' Player 1's slider on OPTIONS MENU I (CreatePic15.TrackBar1) is kept in step, as the
            ' level that CPlayer's play and fade paths read, so both show the same level.
            CPlayer.cmplayer1.settings.volume = MainTrackBar.Value
            My.Forms.CreatePic15.TrackBar1.Value = MainTrackBar.Value
            ' The percentage label is shown only while the mouse hovers over one of the two
            ' volume-timer buttons, but it is updated here on every scroll.
            LabelOpacity.Text = MainTrackBar.Value & "%"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LowerVolume_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LowerVolume.Click
        Try
            MainTrackBar.Visible = True
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Handles CueSel: asks for a search text, selects a matching playlist entry in CPlayer and
    ''' then adjusts the selection. If random items, random players or fade-out mode is on, the user
    ''' must first agree to turn all three off. Answering No leaves everything unchanged, and Yes
    ''' runs the same cue steps as the normal branch below.
    ''' </summary>
    Private Sub MesgFont_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CueSel.Click
        Try
            If CPlayer.randomItems.CheckState = CheckState.Checked Or CPlayer.randomplayers.CheckState = CheckState.Checked Or CPlayer.FadeOutInScnds.CheckState = CheckState.Checked Then
                If MessageBox.Show("Your Player mode will be set to normal upon this action." & Chr(13) & Chr(13) & "Would you like to Continue?" & Chr(13) & Chr(13) & "El modo de Reproducir regresará al estado normal en la ejecución de esta acción." & Chr(13) & Chr(13) & "¿Desea Continuar?", "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    CPlayer.randomItems.CheckState = CheckState.Unchecked
                    CPlayer.randomplayers.CheckState = CheckState.Unchecked
                    CPlayer.FadeOutInScnds.CheckState = CheckState.Unchecked
                    ' Cueing works only while player 1 is active on CPlayer; otherwise a bilingual
                    ' notice is shown and nothing is selected.
                    If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                        Dim stringToSelect As String
                        stringToSelect = InputBox("Enter Selection to Cue for Play." & Chr(13) & Chr(13) & "Entrar Selección a Programar para Escuchar.", "Collage Music Cue")
                        If stringToSelect = "" Then Exit Sub
                        CPlayer.search.Text = stringToSelect.ToString
                        Dim count As Integer = CInt(CPlayer.ChordsDJList1.Items.Count - 1)
                        Dim i As Integer
                        Dim found As Boolean = False
                        ' The loop does not stop at the first hit, so the last matching item stays
                        ' selected, and srchnum ends up as that index plus one.
                        For i = 0 To count
                            ' An empty search text would make InStr return 1 for every item, so a
                            ' cancelled input box ends the cue above.
                            Dim item As String = CPlayer.ChordsDJList1.Items.Item(i)

                            ' Does the item contain the search text?
                            If InStr(item.ToLower(), CPlayer.search.Text.ToLower()) Then
                                ' Select the matched item.
                                CPlayer.ChordsDJList1.SelectedIndex = i
                                found = True
                            End If
                            CPlayer.srchnum.Text = CPlayer.ChordsDJList1.SelectedIndex + 1
                        Next
                        ' With no match the list selection and srchnum stay as the loop left them,
                        ' and no step-back is applied.
                        If Not found Then Exit Sub
                        Try
                            ' srchnum is compared with the item count as a number and with "-1" as
                            ' text. Example: items a.mp3, b.mp3, ab.mp3 with search "b" match
                            ' indexes 1 and 2, so srchnum becomes "3"; none of the first three
                            ' tests hold, and the final branch moves the selection back to index
                            ' 1. If only the first item matches, srchnum is "1" and the selection
                            ' is set to index 0.
                            If CPlayer.srchnum.Text = "-1" Then
                                CPlayer.ChordsDJList1.SelectedIndex = "0"
                            ElseIf CPlayer.srchnum.Text > CPlayer.ChordsDJList1.Items.Count Or CPlayer.srchnum.Text < "-1" Then
                                CPlayer.ChordsDJList1.SelectedIndex = "0"
                            ElseIf CPlayer.srchnum.Text = "1" Then
                                CPlayer.ChordsDJList1.SelectedIndex = "0"
                            Else
                                CPlayer.ChordsDJList1.SelectedIndex = CPlayer.ChordsDJList1.SelectedIndex - 1
                            End If
                        Catch
                        End Try

                    Else
                        MsgBox("Activate Player 1." & Chr(13) & Chr(13) & "Activar el Reproductor 1.", MsgBoxStyle.Information, "Pelnelia")
                    End If
                End If
            Else
                ' Normal-mode path: it is the same cue search and step-back as above, without the
                ' mode-reset prompt.
                If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                    Dim stringToSelect As String
                    stringToSelect = InputBox("Enter Selection to Cue for Play." & Chr(13) & Chr(13) & "Entrar Selección a Programar para Escuchar.", "Collage Music Cue")
                    If stringToSelect = "" Then Exit Sub
                    CPlayer.search.Text = stringToSelect.ToString
                    Dim count As Integer = CInt(CPlayer.ChordsDJList1.Items.Count - 1)
                    Dim i As Integer
                    Dim found As Boolean = False
                    For i = 0 To count
                        Dim item As String = CPlayer.ChordsDJList1.Items.Item(i)

                        ' Does the item contain the search text?
                        If InStr(item.ToLower(), CPlayer.search.Text.ToLower()) Then
                            ' Select the matched item.
                            CPlayer.ChordsDJList1.SelectedIndex = i
                            found = True
                        End If
                        CPlayer.srchnum.Text = CPlayer.ChordsDJList1.SelectedIndex + 1
                    Next
                    If Not found Then Exit Sub
                    Try
                        If CPlayer.srchnum.Text = "-1" Then
                            CPlayer.ChordsDJList1.SelectedIndex = "0"
                        ElseIf CPlayer.srchnum.Text > CPlayer.ChordsDJList1.Items.Count Or CPlayer.srchnum.Text < "-1" Then
                            CPlayer.ChordsDJList1.SelectedIndex = "0"
                        ElseIf CPlayer.srchnum.Text = "1" Then
                            CPlayer.ChordsDJList1.SelectedIndex = "0"
                        Else
                            CPlayer.ChordsDJList1.SelectedIndex = CPlayer.ChordsDJList1.SelectedIndex - 1
                        End If
                    Catch
                    End Try

                Else
                    MsgBox("Activate Player 1." & Chr(13) & Chr(13) & "Activar el Reproductor 1.", MsgBoxStyle.Information, "Pelnelia")
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The play button hides itself and shows pause before calling CPlayer.player1, so the images
    ''' swap even if the call then fails.
    ''' </summary>
    Private Sub MainPlay_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MainPlay.Click
        Try
            MainPause.Visible = True
            MainPlay.Visible = False
            CPlayer.player1()
            CPlayer.cmplayer1.Visible = True
            My.Forms.Menu.Unpause.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Handles MainStop: resets this panel to show only play, then puts CPlayer's player-1 controls
    ''' into their stopped look. It stops Timer1 and Timer7, zeroes the progress bar and clears the
    ''' player URL, which ends playback. The three image swaps sit outside the Try and always
    ''' happen.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MainStop.Click
        MainPause.Visible = False
        MainUnpause.Visible = False
        MainPlay.Visible = True
        Try
            CPlayer.playselec1.Visible = True
            CPlayer.Pause1.Visible = False
            CPlayer.Unpause1.Visible = False
            CPlayer.Timer1.Stop()
            CPlayer.Timer7.Stop()
            CPlayer.PicQuick1.BackgroundImage = My.Resources.photo
            CPlayer.ProgressBar1.Value = 0
            CPlayer.cmplayer1.URL = ""
            My.Forms.Menu.Unpause.Enabled = True
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Fades the form from 90% to 10% opacity in nine steps of 50 ms, about 0.45 s. Thread.Sleep
    ''' blocks the UI thread during the fade, and the close then proceeds.
    ''' </summary>
    Private Sub Player1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            For i As Integer = 90 To 10 Step -10
                Me.Opacity = i / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
            Next
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' TransparencyKey Black makes any black pixels of the form see-through, and the form starts
    ''' collapsed at 216 by 34. Hovering over playerframe1 expands it to 216 by 60, and clicking
    ''' that frame collapses it again.
    ''' </summary>
    Private Sub Player1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.AllowTransparency = True
            Me.TransparencyKey = Color.Black
            Try
                Me.Size = New System.Drawing.Size(216, 34)
            Catch ex As Exception
            End Try
            ' Fades in from 0 in steps of 0.1 with a 25 ms sleep each, about a dozen steps on the
            ' UI thread before the rest of loading runs.
            For i As Double = 0 To 1.1 Step 0.1
                Me.Opacity = i
                Me.Refresh()
                System.Threading.Thread.Sleep(25)
            Next
            CPlayer.matchPlayersIcons()
            ' The panel opens at player 1's current level, its slider on OPTIONS MENU I.
            MainTrackBar.Value = My.Forms.CreatePic15.TrackBar1.Value
            LabelOpacity.Text = MainTrackBar.Value & "%"
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Handles MainReverse: in random-players mode it first applies the same stopped state as
    ''' MainStop, then steps the playlist back one entry. It sets the player volume from the
    ''' CreatePic15 slider before calling player1. Afterward it copies the selected item and its
    ''' 1-based position into CPlayer's labels.
    ''' </summary>
    Private Sub PictureBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MainReverse.Click
        Try
            If CPlayer.randomplayers.CheckState = CheckState.Checked Then
                Try
                    CPlayer.playselec1.Visible = True
                    CPlayer.Pause1.Visible = False
                    CPlayer.Unpause1.Visible = False
                    CPlayer.Timer1.Stop()
                    CPlayer.Timer7.Stop()
                    CPlayer.PicQuick1.BackgroundImage = My.Resources.photo
                    CPlayer.ProgressBar1.Value = 0
                    CPlayer.cmplayer1.URL = ""
                    If Me.Visible = True Then
                        MainUnpause.Visible = False
                        MainPause.Visible = False
                        MainPlay.Visible = True
                    End If
                Catch
                End Try
            End If
            ' At the first item the index stays, and player1 plays that item again.
            If CPlayer.ChordsDJList1.SelectedIndex > 0 Then CPlayer.ChordsDJList1.SelectedIndex = CPlayer.ChordsDJList1.SelectedIndex - 1
            ' The volume is set before player1 is called, so the new selection starts at the
            ' shared slider level.
            CPlayer.cmplayer1.settings.volume = My.Forms.CreatePic15.TrackBar1.Value
            CPlayer.player1()
            CPlayer.cmplayer1.Visible = True
            My.Forms.Menu.Unpause.Enabled = True
            CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList1.SelectedItem
            CPlayer.indexingNum1.Text = CPlayer.ChordsDJList1.SelectedIndex + 1
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Handles MainFoward and mirrors reverse, including the random-players reset, but moves one
    ''' entry forward. Nothing happens with fewer than two items in the list. At the last item,
    ''' setting SelectedIndex past the end throws ArgumentOutOfRangeException, and the inner Catch
    ''' then skips playing and the label updates. With no selection (-1), the step lands on index 0.
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MainFoward.Click
        Try
            If CPlayer.randomplayers.CheckState = CheckState.Checked Then
                Try
                    CPlayer.playselec1.Visible = True
                    CPlayer.Pause1.Visible = False
                    CPlayer.Unpause1.Visible = False
                    CPlayer.Timer1.Stop()
                    CPlayer.Timer7.Stop()
                    CPlayer.PicQuick1.BackgroundImage = My.Resources.photo
                    CPlayer.ProgressBar1.Value = 0
                    CPlayer.cmplayer1.URL = ""
                    If Me.Visible = True Then
                        MainUnpause.Visible = False
                        MainPause.Visible = False
                        MainPlay.Visible = True
                    End If
                Catch
                End Try
            End If
            If CPlayer.ChordsDJList1.Items.Count > 1 Then
                Try
                    CPlayer.ChordsDJList1.SelectedIndex = CPlayer.ChordsDJList1.SelectedIndex + 1
                    CPlayer.cmplayer1.settings.volume = My.Forms.CreatePic15.TrackBar1.Value
                    CPlayer.player1()
                    CPlayer.cmplayer1.Visible = True
                    My.Forms.Menu.Unpause.Enabled = True
                    CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList1.SelectedItem
                    CPlayer.indexingNum1.Text = CPlayer.ChordsDJList1.SelectedIndex + 1
                Catch
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The pause and unpause images swap before the state check, so they change even when the
    ''' player is stopped and nothing is paused.
    ''' </summary>
    Private Sub MainPause_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MainPause.Click
        Try
            MainUnpause.Visible = True
            MainPause.Visible = False
            If CPlayer.cmplayer1.playState = WMPLib.WMPPlayState.wmppsStopped Then
                Exit Sub
            Else
                CPlayer.Unpause1.Visible = True
                CPlayer.cmplayer1.Ctlcontrols.pause()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Resumes through the player's play control and puts both this panel and CPlayer's
    ''' Pause1/Unpause1 images back into the playing state.
    ''' </summary>
    Private Sub MainUnpause_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MainUnpause.Click
        Try
            MainPause.Visible = True
            MainUnpause.Visible = False
            CPlayer.cmplayer1.Ctlcontrols.play()
            CPlayer.Unpause1.Visible = False
            CPlayer.Pause1.Visible = True
            My.Forms.Menu.Unpause.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Repeat is kept in CPlayer.RepeatCB1; this button and MainUnRepeater only toggle that
    ''' checkbox and swap their own images.
    ''' </summary>
    Private Sub MainRepeat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MainRepeat.Click
        Try
            MainRepeat.Visible = False
            MainUnRepeater.Visible = True
            CPlayer.RepeatCB1.Checked = True
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MainUnRepeater_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MainUnRepeater.Click
        Try
            MainRepeat.Visible = True
            MainUnRepeater.Visible = False
            CPlayer.RepeatCB1.Checked = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Last mouse position in client coordinates, shared by the form and playerframe1 drag handlers
    ''' so the borderless window can be dragged from either.
    ''' </summary>
    Private mPrevPos As New Point
    ''' <summary>
    ''' When the left button is held, the form moves by the change in position. mPrevPos keeps the
    ''' original grab point because moving the form shifts client coordinates back by the same
    ''' amount. Example: grabbed at (10,10), the mouse reaches (15,12), so delta is (5,2), the form
    ''' moves 5 right and 2 down, and mPrevPos stays (10,10).
    ''' </summary>
    Private Sub Player1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        Dim delta As Size
        Try
            delta = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Location += delta
                mPrevPos = e.Location - delta
            Else
                ' Track last normal position
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Closing here triggers the FormClosing fade-out before the form goes away.
    ''' </summary>
    Private Sub MesgColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MesgColor.Click
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Adds files picked in a multi-select dialog to CPlayer's playlist and keeps CPlayer's track
    ''' counters in step with it. An empty list starts the counters fresh from the new count, with
    ''' played and fade counts at 0. A non-empty list gets only the number of newly added files
    ''' added to its counters.
    ''' </summary>
    Private Sub MainAddSel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MainAddSel.Click
        Try
            CPlayer.TransitionList.Items.Clear()
            If CPlayer.ChordsDJList1.Items.Count = 0 Then
                Try
                    OpenFileDialog1.Multiselect = True
                    If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                        ' Cancelling resets the dialog, which clears Multiselect; that is why it
                        ' is set again before every ShowDialog.
                        OpenFileDialog1.Reset()
                    Else
                        Dim strFileName As String
                        For Each strFileName In OpenFileDialog1.FileNames
                            CPlayer.ChordsDJList1.Items.Add(strFileName)
                        Next
                        CPlayer.trackPlayer1Notplay.Text = CPlayer.ChordsDJList1.Items.Count
                        CPlayer.trackPlayer1.Text = CPlayer.ChordsDJList1.Items.Count
                        CPlayer.trackPlayer1Played.Text = 0
                        CPlayer.FadesInTime.Text = 0
                        CPlayer.TCount.Text = CPlayer.ChordsDJList1.Items.Count
                        If CPlayer.ChordsDJList1.SelectedIndex = "-1" Then CPlayer.ChordsDJList1.SelectedIndex = "0"
                    End If
                Catch ex As Exception

                End Try
            Else
                CPlayer.TransitionList.Items.Clear()
                Try
                    OpenFileDialog1.Multiselect = True
                    If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                    Else
                        Dim strFileName As String
                        For Each strFileName In OpenFileDialog1.FileNames
                            CPlayer.ChordsDJList1.Items.Add(strFileName)
                            ' TransitionList was cleared above, so it ends holding just this
                            ' batch, and its count is the number of files just added. Example:
                            ' with 5 tracks and counters at 5, adding 3 files makes both counters
                            ' 8.
                            CPlayer.TransitionList.Items.Add(strFileName)
                        Next
                        CPlayer.TCount.Text = CPlayer.ChordsDJList1.Items.Count
                        If CPlayer.ChordsDJList1.SelectedIndex = "-1" Then CPlayer.ChordsDJList1.SelectedIndex = "0"
                        ' CDbl parses the current counter text, so a non-numeric label throws
                        ' here, and the Catch skips both counter updates.
                        CPlayer.trackPlayer1Notplay.Text = CDbl(CPlayer.trackPlayer1Notplay.Text) + CPlayer.TransitionList.Items.Count
                        CPlayer.trackPlayer1.Text = CDbl(CPlayer.trackPlayer1.Text) + CPlayer.TransitionList.Items.Count
                    End If
                Catch ex As Exception

                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' These two buttons only start CPlayer's Timer25 and Timer33; the Go auto-play path starts the
    ''' same two timers around its call to player1.
    ''' </summary>
    Private Sub LowerVolumeTimer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LowerVolumeTimer.Click
        Try
            CPlayer.Timer25.Start()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RaiseVolumeTimer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RaiseVolumeTimer.Click
        Try
            CPlayer.Timer33.Start()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The volume percentage label is visible only while the mouse is over one of the two
    ''' volume-timer buttons.
    ''' </summary>
    Private Sub LowerVolumeTimer_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LowerVolumeTimer.MouseHover
        Try
            LabelOpacity.Visible = True
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RaiseVolumeTimer_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RaiseVolumeTimer.MouseHover
        Try
            LabelOpacity.Visible = True
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RaiseVolumeTimer_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RaiseVolumeTimer.MouseLeave
        Try
            LabelOpacity.Visible = False
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LowerVolumeTimer_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LowerVolumeTimer.MouseLeave
        Try
            LabelOpacity.Visible = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Hovering over the frame expands the panel to 216 by 60, which reveals the controls below the
    ''' 34-pixel collapsed strip.
    ''' </summary>
    Private Sub playerframe1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerframe1.MouseHover
        Try
            Me.Size = New System.Drawing.Size(216, 60)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Handles playerframe1.MouseMove with the same drag logic as the form's handler, sharing
    ''' mPrevPos, so a drag that starts over the frame also moves the window.
    ''' </summary>
    Private Sub StopCollagebtn_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles playerframe1.MouseMove
        Dim delta As Size
        Try
            delta = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Location += delta
                mPrevPos = e.Location - delta
            Else
                ' Track last normal position
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Copies the text into CPlayer.search, which the Go button reads, so Go matches on whatever
    ''' was last typed here.
    ''' </summary>
    Private Sub SelSearchTBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelSearchTBox.TextChanged
        Try
            CPlayer.search.Text = SelSearchTBox.Text
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Mirrors this checkbox into CPlayer.SrchAutoPlay; Go reads only this form's own checkbox.
    ''' </summary>
    Private Sub SrchAutoPlay_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SrchAutoPlay.CheckedChanged
        Try
            If SrchAutoPlay.CheckState = CheckState.Checked Then
                CPlayer.SrchAutoPlay.CheckState = CheckState.Checked
            Else
                CPlayer.SrchAutoPlay.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Selects the last playlist entry containing CPlayer.search. Unlike the cue handler, Go has no
    ''' found check and no step-back afterwards. With auto-play on, it starts Timer25, calls player1
    ''' and then starts Timer33, the same pair the two volume-timer buttons start.
    ''' </summary>
    Private Sub Go_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Go.MouseClick
        Try
            Dim count As Integer = CInt(CPlayer.ChordsDJList1.Items.Count - 1)
            Dim i As Integer
            For i = 0 To count
                ' Empty search text matches every item, so Go then selects the last entry of the
                ' list.
                Dim item As String = CPlayer.ChordsDJList1.Items.Item(i)

                ' Does the item contain the search text?
                If InStr(item.ToLower(), CPlayer.search.Text.ToLower()) Then
                    ' Select the matched item.
                    CPlayer.ChordsDJList1.SelectedIndex = i
                End If
                CPlayer.srchnum.Text = CPlayer.ChordsDJList1.SelectedIndex + 1
            Next
            If SrchAutoPlay.Checked = True Then
                CPlayer.Timer25.Start()
                Try
                    CPlayer.player1()
                    My.Forms.Menu.Unpause.Enabled = True
                    CPlayer.cmplayer1.Visible = True
                Catch
                End Try
                CPlayer.Timer33.Start()

            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub playerframe1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerframe1.Click
        Try
            ' Clicking the frame collapses the panel back to its 216 by 34 strip.
            Me.Size = New System.Drawing.Size(216, 34)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MinimzPlayer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinimzPlayer.Click
        Try
            Me.WindowState = FormWindowState.Minimized
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Key presses on this panel go to CPlayer's shared key routine, so its shortcuts work from
    ''' this form too.
    ''' </summary>
    Private Sub Player1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            CPlayer.keydwnRoutine()
        Catch ex As Exception
        End Try
    End Sub
End Class

' Event handlers on the main player form drive eight numbered player slots, each built from a list
' (ChordsDJListN), a media control (cmplayerN), a pair of timers, a progress bar and play, pause
' and unpause buttons. Forward and back buttons move a slot's list selection by one and call that
' slot's playerN routine to play the new item. They then write the item and its 1-based position
' into the SelectionRunning and indexingNum1 labels, which all slots share, so the labels show
' whichever slot moved last. When randomplayers is checked, the slot is first stopped and reset,
' and its own Player window, if shown, is switched back to its play button. Stop-all gives all
' eight slots a similar reset, Timer33 to Timer35 ramp up the volumes of slots 1 to 3, and the
' remaining handlers set bilingual tooltips, close FormOpacity and fill list 8 with image paths.
Partial Public Class CPlayer
    Inherits Form

    ''' <summary>
    ''' Despite its name, this handler is wired to fowardselec4 and drives slot 4. The outer Try
    ''' drops any exception silently, so a failure leaves the slot in whatever state it had reached.
    ''' </summary>
    Public Sub fowardselec7_Click(sender As Object, e As EventArgs) Handles fowardselec4.Click
        Try

            ' With randomplayers checked, the slot is stopped before stepping: the play button
            ' comes back, both of the slot's timers stop, the progress bar and picture reset and
            ' the URL is cleared. Any error in this reset is swallowed, and the step below still
            ' runs.
            If (randomplayers.CheckState = CheckState.Checked) Then

                Try
                    playselec4.Visible = True
                    Pause4.Visible = False
                    Unpause4.Visible = False
                    Timer4.Stop()
                    Timer10.Stop()
                    ProgressBar4.Value = 0
                    PicQuick4.BackgroundImage = My.Resources.photo
                    cmplayer4.URL = ""
                    ' Player4 is the slot's separate window. Its buttons are switched to the
                    ' stopped state only while it is shown, so a hidden window keeps its old
                    ' buttons.
                    If My.Forms.Player4.Visible Then
                        My.Forms.Player4.MainUnpause.Visible = False
                        My.Forms.Player4.MainPause.Visible = False
                        My.Forms.Player4.MainPlay.Visible = True
                    End If
                Catch
                End Try

            End If

            ' Stepping needs at least two items. At the last item, index + 1 equals Count, so the
            ' assignment throws and the inner catch swallows it: player4 is not called and the
            ' labels keep their old text. With no selection (-1), the step lands on item 0.
            If ChordsDJList4.Items.Count > 1 Then

                Try
                    ChordsDJList4.SelectedIndex = ChordsDJList4.SelectedIndex + 1

                    player4()
                    cmplayer4.Visible = True
                    SelectionRunning.Text = ChordsDJList4.SelectedItem
                    ' The label shows the 1-based position: index 2 of 5 steps to 3, and the label
                    ' reads 4.
                    indexingNum1.Text = ChordsDJList4.SelectedIndex + 1
                Catch
                End Try

            End If

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Forward for slot 8, following the same flow as slot 4. Here the slot's timers are Timer14
    ''' and Timer20, and its window is PlayerOcho rather than a My.Forms entry.
    ''' </summary>
    Public Sub fowardselec8_Click(sender As Object, e As EventArgs) Handles fowardselec8.Click
        Try

            If (randomplayers.CheckState = CheckState.Checked) Then

                Try
                    playselec8.Visible = True
                    Pause8.Visible = False
                    Unpause8.Visible = False
                    Timer14.Stop()
                    Timer20.Stop()
                    ProgressBar8.Value = 0
                    PicQuick8.BackgroundImage = My.Resources.photo
                    cmplayer8.URL = ""
                    If PlayerOcho.Visible Then
                        PlayerOcho.MainUnpause.Visible = False
                        PlayerOcho.MainPause.Visible = False
                        PlayerOcho.MainPlay.Visible = True
                    End If
                Catch
                End Try

            End If

            If ChordsDJList8.Items.Count > 1 Then

                Try
                    ChordsDJList8.SelectedIndex = ChordsDJList8.SelectedIndex + 1

                    player8()
                    cmplayer8.Visible = True
                    SelectionRunning.Text = ChordsDJList8.SelectedItem
                    indexingNum1.Text = ChordsDJList8.SelectedIndex + 1

                Catch
                End Try

            End If

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Back steps have no item-count check, unlike the forward handlers, so player2 runs even when
    ''' the index could not move.
    ''' </summary>
    Public Sub backselec2_Click(sender As Object, e As EventArgs) Handles backselec2.Click
        Try
            If (randomplayers.CheckState = CheckState.Checked) Then
                Try
                    playselec2.Visible = True
                    Pause2.Visible = False
                    Unpause2.Visible = False
                    Timer2.Stop()
                    Timer8.Stop()
                    PicQuick2.BackgroundImage = My.Resources.photo
                    ProgressBar2.Value = 0
                    cmplayer2.URL = ""
                    If (My.Forms.Player2.Visible = True) Then
                        My.Forms.Player2.MainUnpause.Visible = False
                        My.Forms.Player2.MainPause.Visible = False
                        My.Forms.Player2.MainPlay.Visible = True
                    End If
                Catch
                End Try
            End If
            ' At the first item the index stays, and player2 plays that item again.
            If ChordsDJList2.SelectedIndex > 0 Then ChordsDJList2.SelectedIndex = ChordsDJList2.SelectedIndex - 1
            player2()
            cmplayer2.Visible = True
            SelectionRunning.Text = ChordsDJList2.SelectedItem
            ' With no selection, the index stays -1, SelectedItem is Nothing and the position
            ' label reads 0.
            indexingNum1.Text = ChordsDJList2.SelectedIndex + 1
        Catch

        End Try

    End Sub
    ''' <summary>
    ''' Back for slot 3, using Timer3 and Timer9. As with slot 2, index 0 stays put and replays the
    ''' first item.
    ''' </summary>
    Public Sub backselec3_Click(sender As Object, e As EventArgs) Handles backselec3.Click
        Try

            If (randomplayers.CheckState = CheckState.Checked) Then
                Try
                    playselec3.Visible = True
                    Pause3.Visible = False
                    Unpause3.Visible = False
                    Timer3.Stop()
                    Timer9.Stop()
                    ProgressBar3.Value = 0
                    PicQuick3.BackgroundImage = My.Resources.photo
                    cmplayer3.URL = ""
                    If (My.Forms.Player3.Visible) Then
                        My.Forms.Player3.MainUnpause.Visible = False
                        My.Forms.Player3.MainPause.Visible = False
                        My.Forms.Player3.MainPlay.Visible = True
                    End If
                Catch
                End Try
            End If
            If ChordsDJList3.SelectedIndex > 0 Then ChordsDJList3.SelectedIndex = ChordsDJList3.SelectedIndex - 1
            player3()
            cmplayer3.Visible = True
            SelectionRunning.Text = ChordsDJList3.SelectedItem
            indexingNum1.Text = ChordsDJList3.SelectedIndex + 1
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Despite its name, this handler is wired to backselec6 and steps slot 6 back, using Timer6
    ''' and Timer12.
    ''' </summary>
    Public Sub backselec5_Click(sender As Object, e As EventArgs) Handles backselec6.Click

        Try
            If (randomplayers.CheckState = CheckState.Checked) Then
                Try
                    playselec6.Visible = True
                    Pause6.Visible = False
                    Unpause6.Visible = False
                    Timer6.Stop()
                    Timer12.Stop()
                    ProgressBar6.Value = 0
                    PicQuick6.BackgroundImage = My.Resources.photo
                    cmplayer6.URL = ""
                    If (My.Forms.Player6.Visible) Then
                        My.Forms.Player6.MainUnpause.Visible = False
                        My.Forms.Player6.MainPause.Visible = False
                        My.Forms.Player6.MainPlay.Visible = True
                    End If
                Catch ex As Exception

                End Try
            End If
            If ChordsDJList6.SelectedIndex > 0 Then ChordsDJList6.SelectedIndex = ChordsDJList6.SelectedIndex - 1
            player6()
            cmplayer6.Visible = True
            SelectionRunning.Text = ChordsDJList6.SelectedItem
            indexingNum1.Text = ChordsDJList6.SelectedIndex + 1
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Despite its name, this handler is wired to backselec7 and steps slot 7 back. Slot 7's timers
    ''' are Timer13 and Timer19, not Timer7.
    ''' </summary>
    Public Sub backselec6_Click(sender As Object, e As EventArgs) Handles backselec7.Click

        Try
            If (randomplayers.CheckState = CheckState.Checked) Then
                Try
                    playselec7.Visible = True
                    Pause7.Visible = False
                    Unpause7.Visible = False
                    Timer13.Stop()
                    Timer19.Stop()
                    ProgressBar7.Value = 0
                    PicQuick7.BackgroundImage = My.Resources.photo
                    cmplayer7.URL = ""
                    If (My.Forms.Player7.Visible) Then
                        My.Forms.Player7.MainUnpause.Visible = False
                        My.Forms.Player7.MainPause.Visible = False
                        My.Forms.Player7.MainPlay.Visible = True
                    End If
                Catch ex As Exception

                End Try
            End If
            If ChordsDJList7.SelectedIndex > 0 Then ChordsDJList7.SelectedIndex = ChordsDJList7.SelectedIndex - 1
            player7()
            cmplayer7.Visible = True
            SelectionRunning.Text = ChordsDJList7.SelectedItem
            indexingNum1.Text = ChordsDJList7.SelectedIndex + 1
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Despite its name, this handler is wired to backselec4 and steps slot 4 back, which pairs it
    ''' with the forward handler above.
    ''' </summary>
    Public Sub backselec7_Click(sender As Object, e As EventArgs) Handles backselec4.Click
        Try

            If (randomplayers.CheckState = CheckState.Checked) Then
                Try
                    playselec4.Visible = True
                    Pause4.Visible = False
                    Unpause4.Visible = False
                    Timer4.Stop()
                    Timer10.Stop()
                    ProgressBar4.Value = 0
                    PicQuick4.BackgroundImage = My.Resources.photo
                    cmplayer4.URL = ""
                    If (My.Forms.Player4.Visible) Then
                        My.Forms.Player4.MainUnpause.Visible = False
                        My.Forms.Player4.MainPause.Visible = False
                        My.Forms.Player4.MainPlay.Visible = True
                    End If
                Catch
                End Try

            End If
            If ChordsDJList4.SelectedIndex > 0 Then ChordsDJList4.SelectedIndex = ChordsDJList4.SelectedIndex - 1
            player4()
            cmplayer4.Visible = True
            SelectionRunning.Text = ChordsDJList4.SelectedItem
            indexingNum1.Text = ChordsDJList4.SelectedIndex + 1
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Back for slot 8. Its window is PlayerOcho, and any failure in the step or in player8 is
    ''' swallowed by the outer catch.
    ''' </summary>
    Public Sub backselec8_Click(sender As Object, e As EventArgs) Handles backselec8.Click
        Try

            If (randomplayers.CheckState = CheckState.Checked) Then
                Try
                    playselec8.Visible = True
                    Pause8.Visible = False
                    Unpause8.Visible = False
                    Timer14.Stop()
                    Timer20.Stop()
                    ProgressBar8.Value = 0
                    PicQuick8.BackgroundImage = My.Resources.photo
                    cmplayer8.URL = ""
                    If (PlayerOcho.Visible) Then
                        PlayerOcho.MainUnpause.Visible = False
                        PlayerOcho.MainPause.Visible = False
                        PlayerOcho.MainPlay.Visible = True
                    End If
                Catch
                End Try

            End If
            If ChordsDJList8.SelectedIndex > 0 Then ChordsDJList8.SelectedIndex = ChordsDJList8.SelectedIndex - 1
            player8()
            cmplayer8.Visible = True
            SelectionRunning.Text = ChordsDJList8.SelectedItem
            indexingNum1.Text = ChordsDJList8.SelectedIndex + 1
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' A double-click replays the current selection without moving the index or updating the shared
    ''' labels.
    ''' </summary>
    Public Sub playselec8_DoubleClick(sender As Object, e As EventArgs) Handles playselec8.DoubleClick
        Try

            player8()
            cmplayer8.Visible = True

        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Removing an item updates all three count labels for slot 8 to the new Count, e.g. 3 items
    ''' minus one shows 2.
    ''' </summary>
    Public Sub removeselec8_Click(sender As Object, e As EventArgs) Handles removeselec8.Click
        Try
            If ChordsDJList8.SelectedIndex >= 0 Then ChordsDJList8.Items.RemoveAt(ChordsDJList8.SelectedIndex)
            trackPlayer8Notplay.Text = ChordsDJList8.Items.Count
            trackPlayer8.Text = ChordsDJList8.Items.Count
            TCount8.Text = ChordsDJList8.Items.Count
            ' When no item is selected afterwards, the first item is selected, so the selection
            ' jumps to the top, not to a neighbour. On an empty list, assigning index 0 throws and
            ' the catch swallows it. The string "0" is converted to the integer 0 by Visual
            ' Basic's implicit conversion.
            If (ChordsDJList8.SelectedIndex = CInt("-1")) Then
                ChordsDJList8.SelectedIndex = "0"
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Chr(13) splits each tooltip into an English line and a Spanish line. The tooltip is set
    ''' again on every hover, which replaces the earlier text for that control.
    ''' </summary>
    Public Sub VolumeAll_MouseHover(sender As Object, e As EventArgs) Handles VolumeAll.MouseHover
        Try

            ToolTip2.SetToolTip(VolumeAll, "Raise the volumes of all Players." + Chr(13) + "Subir el volumen de todos los Reproductores.")

        Catch ex As Exception

        End Try
    End Sub
    Public Sub VolumeOffAll_MouseHover(sender As Object, e As EventArgs) Handles VolumeOffAll.MouseHover
        Try

            ToolTip2.SetToolTip(VolumeOffAll, "Lower the volumes of all Players." + Chr(13) + "Bajar el volumen de todos los Reproductores.")

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Despite its name, this handler is wired to TransOn's hover and describes the transparent
    ''' menu.
    ''' </summary>
    Public Sub PauseAll_MouseHover(sender As Object, e As EventArgs) Handles TransOn.MouseHover
        Try

            ToolTip2.SetToolTip(TransOn, "Activate Transparent Menu." + Chr(13) + "Activar Menú Transparente.")

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Wired to TransOff's hover, the counterpart of the TransOn tooltip.
    ''' </summary>
    Public Sub UnPauseAll_MouseHover(sender As Object, e As EventArgs) Handles TransOff.MouseHover
        Try

            ToolTip2.SetToolTip(TransOff, "Desactivate Transparent Menu." + Chr(13) + "Desactivar Menú Transparente.")

        Catch ex As Exception

        End Try
    End Sub
    Public Sub PlaySimultaneous_MouseHover(sender As Object, e As EventArgs) Handles PlaySimultaneous.MouseHover
        Try

            ToolTip2.SetToolTip(PlaySimultaneous, "Play simultaneously all Players." + Chr(13) + "Poner en Marcha todos los Reproductores Simultáneamente.")

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Despite its name, this handler is wired to CloseAllPlysApps, and its tooltip text describes
    ''' a fade-out on all players.
    ''' </summary>
    Public Sub FadeOutAllVolumes_MouseHover(sender As Object, e As EventArgs) Handles CloseAllPlysApps.MouseHover
        Try

            ToolTip2.SetToolTip(CloseAllPlysApps, "Cross Fade out Volume on all Players." + Chr(13) + "Bajar el Volumen de todos los Reproductores.")

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Wired to SearchPicfiles8's Click. It fills list 8 with full file paths, not file names.
    ''' </summary>
    Public Sub hideCtrlGroupView8_Click(sender As Object, e As EventArgs) Handles SearchPicfiles8.Click

        Try
            Dim mymusic As String
            Dim mydesktop As String
            Dim CmPictures As String

            ' Image paths from Pictures, Music, Desktop and C:\CmPictures are added recursively to
            ' list 8. All four loops share one Try. A missing folder or an unreadable subfolder
            ' ends that loop and every later one, but items already added stay. The list is
            ' cleared first, so each click replaces the entries instead of appending them again.
            ChordsDJList8.Items.Clear()
            ' GetFiles takes several wildcard patterns in one call and walks every subfolder of
            ' the root.
            For Each mypicture As String In My.Computer.FileSystem.GetFiles(
    My.Computer.FileSystem.SpecialDirectories.MyPictures, FileIO.SearchOption.SearchAllSubDirectories,
    "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")

                ChordsDJList8.Items.Add(mypicture)

            Next


            For Each mymusic In My.Computer.FileSystem.GetFiles(
    My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories,
    "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")

                ChordsDJList8.Items.Add(mymusic)

            Next

            For Each mydesktop In My.Computer.FileSystem.GetFiles(
    My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories,
    "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")

                ChordsDJList8.Items.Add(mydesktop)

            Next

            Dim CmPics As String
            CmPics = "C:\CmPictures"

            ' C:\CmPictures is a fixed path and is searched last. If it is missing, its loop fails
            ' after the three earlier roots are already in the list.
            For Each CmPictures In My.Computer.FileSystem.GetFiles(
    CmPics, FileIO.SearchOption.SearchAllSubDirectories,
    "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")

                ChordsDJList8.Items.Add(CmPictures)

            Next
        Catch ex As Exception
            ' The message shows a bilingual notice followed by the exception text, so the user
            ' sees which folder or permission failed.
            MsgBox("The search could not finish." & vbCr & vbCr & "La búsqueda no pudo terminar." & vbCr & vbCr & ex.Message, MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub
    ''' <summary>
    ''' Each slot is reset inside its own Try, so an error in one slot never stops the reset of
    ''' later slots. Unlike the reset before a random step, this one leaves the PicQuick images and
    ''' the separate Player windows untouched. Timer pairs run slot n with Timer n and Timer n+6 for
    ''' slots 1 to 6, and Timer13/Timer19 and Timer14/Timer20 for slots 7 and 8.
    ''' </summary>
    Public Sub StopAllPlayers_Click(sender As Object, e As EventArgs) Handles StopAllPlayers.Click
        Try
            playselec1.Visible = True
            Pause1.Visible = False
            Unpause1.Visible = False
            Timer1.Stop()
            Timer7.Stop()
            ProgressBar1.Value = 0
            ' Clearing the URL is what stops the media control. The other lines before it only
            ' reset the slot's controls.
            cmplayer1.URL = ""
        Catch
        End Try
        Try
            playselec2.Visible = True
            Pause2.Visible = False
            Unpause2.Visible = False
            Timer2.Stop()
            Timer8.Stop()
            ProgressBar2.Value = 0
            cmplayer2.URL = ""
        Catch
        End Try
        Try
            playselec3.Visible = True
            Pause3.Visible = False
            Unpause3.Visible = False
            Timer3.Stop()
            Timer9.Stop()
            ProgressBar3.Value = 0
            cmplayer3.URL = ""
        Catch
        End Try
        Try
            playselec4.Visible = True
            Pause4.Visible = False
            Unpause4.Visible = False
            Timer4.Stop()
            Timer10.Stop()
            ProgressBar4.Value = 0
            cmplayer4.URL = ""
        Catch ex As Exception
        End Try
        Try
            playselec5.Visible = True
            Pause5.Visible = False
            Unpause5.Visible = False
            Timer5.Stop()
            Timer11.Stop()
            ProgressBar5.Value = 0
            cmplayer5.URL = ""
        Catch ex As Exception

        End Try
        Try
            playselec6.Visible = True
            Pause6.Visible = False
            Unpause6.Visible = False
            Timer6.Stop()
            Timer12.Stop()
            ProgressBar6.Value = 0
            cmplayer6.URL = ""
        Catch ex As Exception

        End Try
        Try
            playselec7.Visible = True
            Pause7.Visible = False
            Unpause7.Visible = False
            ' Slot 7 breaks the numbering pattern: it uses Timer13 and Timer19.
            Timer13.Stop()
            Timer19.Stop()
            ProgressBar7.Value = 0
            cmplayer7.URL = ""
        Catch
        End Try
        Try
            playselec8.Visible = True
            Pause8.Visible = False
            Unpause8.Visible = False
            Timer14.Stop()
            Timer20.Stop()
            ProgressBar8.Value = 0
            cmplayer8.URL = ""
        Catch
        End Try

    End Sub
    Public Sub StopAllPlayers_MouseHover(sender As Object, e As EventArgs) Handles StopAllPlayers.MouseHover
        Try

            ToolTip2.SetToolTip(StopAllPlayers, "Stop Simultaneously all Players." + Chr(13) + "Detener todos los Reproductores Simultáneamente.")

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Despite its name, this handler is wired to HideShadowOff and only closes the FormOpacity
    ''' window. Errors, such as the window having no open instance, are swallowed.
    ''' </summary>
    Public Sub RemoveSelectedAll_Click(sender As Object, e As EventArgs) Handles HideShadowOff.Click
        Try
            FormOpacity.Close()

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Fades slot 1's volume up. The level is kept in CreatePic15's TrackBar1 rather than a
    ''' trackbar on this form, and each tick copies it into cmplayer1's volume.
    ''' </summary>
    Public Sub Timer33_Tick(sender As Object, e As EventArgs) Handles Timer33.Tick

        Try
            ' The interval is set to 1 on every tick and is also used as the step size. Each tick
            ' therefore adds 1, and a fade from 0 needs 100 ticks to reach the stop value.
            Timer33.Interval = 1
            ' The value is held at 100, the trackbar's Maximum, so a fade started at 100 still
            ' reaches the stop check below.
            CreatePic15.TrackBar1.Value = Math.Min(100, CreatePic15.TrackBar1.Value + Timer33.Interval)
            cmplayer1.settings.volume = CreatePic15.TrackBar1.Value

            ' While Player1's window is shown, its trackbar mirrors the level. Its label shows the
            ' value plus one, so a level of 49 reads "50%".
            If My.Forms.Player1.Visible = True Then
                My.Forms.Player1.MainTrackBar.Value = CreatePic15.TrackBar1.Value
                My.Forms.Player1.LabelOpacity.Text = CType(My.Forms.Player1.MainTrackBar.Value + 1, String) + "%"
            End If

            ' The timer stops itself at 100, so starting it again at 100 runs a single tick that
            ' holds the value and stops.
            If CreatePic15.TrackBar1.Value >= 100 Then
                Timer33.Stop()
            End If

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' The same fade for slot 2, driven by this form's TrackBar2 and mirrored into Player2's
    ''' window. Any out-of-range assignment is swallowed by the catch.
    ''' </summary>
    Public Sub Timer34_Tick(sender As Object, e As EventArgs) Handles Timer34.Tick

        Try
            Timer34.Interval = 1
            Me.TrackBar2.Value = Math.Min(100, Me.TrackBar2.Value + Timer34.Interval)
            cmplayer2.settings.volume = Me.TrackBar2.Value

            If My.Forms.Player2.Visible = True Then
                My.Forms.Player2.MainTrackBar.Value = TrackBar2.Value
                My.Forms.Player2.LabelOpacity.Text = CType(My.Forms.Player2.MainTrackBar.Value + 1, String) + "%"
            End If

            If Me.TrackBar2.Value >= 100 Then
                Timer34.Stop()
            End If

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' The same fade for slot 3, using this form's TrackBar3, cmplayer3 and Player3's window. It
    ''' stops once the trackbar reaches 100.
    ''' </summary>
    Public Sub Timer35_Tick(sender As Object, e As EventArgs) Handles Timer35.Tick
        Try
            Timer35.Interval = 1
            TrackBar3.Value = Math.Min(100, TrackBar3.Value + Timer35.Interval)
            cmplayer3.settings.volume = TrackBar3.Value

            If My.Forms.Player3.Visible = True Then
                My.Forms.Player3.MainTrackBar.Value = TrackBar3.Value
                My.Forms.Player3.LabelOpacity.Text = CType(My.Forms.Player3.MainTrackBar.Value + 1, String) + "%"
            End If

            If Me.TrackBar3.Value >= 100 Then
                Timer35.Stop()
            End If

        Catch
        End Try
    End Sub

End Class

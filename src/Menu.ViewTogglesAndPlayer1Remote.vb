' Drives a second control window for the main player form CPlayer, a separate form this partial
' class reaches directly. It sets visibility and layout on CPlayer's toolbar icons and eight
' picture boxes, and mirrors its own view checkboxes onto CPlayer's matching ones. It also works
' player 1 (cmplayer1) through ChordsDJList1, adding files, skipping, stopping and reading volume
' from CreatePic15.TrackBar1. Most handlers act only while CPlayer is visible, and each wraps its
' work in a Try with an empty Catch, so a failing step quietly ends that handler. Option Compare
' Text makes the string comparisons below, such as TCount.Text > "1", use text ordering rather
' than binary ordering.
Option Compare Text

Partial Public Class Menu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Makes a fixed set of CPlayer toolbar icons visible and lines most of them up in one row at y
    ''' = 4, then stops Timer367. Icons that are shown but not given a location here, such as
    ''' IconProfSelect, cmChangeSz and the five MainSel items, keep whatever position they already
    ''' had.
    ''' </summary>
    Private Sub ViewAllControls_Click(sender As System.Object, e As System.EventArgs) Handles ViewAllControls.Click

        Try
            If CPlayer.Visible = True Then

                CPlayer.PicContrlsIcon.Visible = True
                CPlayer.ViewAllFrontPictures.Visible = True
                CPlayer.PicWebPanel.Visible = True
                CPlayer.Functions.Visible = True
                CPlayer.tracksInf.Visible = True
                CPlayer.OpenMixingIcon.Visible = True
                CPlayer.SongFunctionAccessMnu.Visible = True
                CPlayer.AccessLocationSrc.Visible = True
                CPlayer.LoadAllWebPages.Visible = True
                CPlayer.ViewPlayNamesPnl.Visible = True
                CPlayer.PlayNamePanelAccess.Visible = True
                CPlayer.MovingIcons.Visible = True
                CPlayer.StopIconMoving.Visible = True
                CPlayer.CloseCollageM.Visible = True
                CPlayer.IconProfSelect.Visible = True
                CPlayer.IconSimpSelect.Visible = True
                CPlayer.cmChangeSz.Visible = True
                CPlayer.cmChangeSz2.Visible = True
                CPlayer.oneplayerview.Visible = True
                CPlayer.twoplayerview.Visible = True
                CPlayer.eightplayerview.Visible = True
                CPlayer.playbview1.Visible = True
                CPlayer.playbview2.Visible = True
                CPlayer.playbview3.Visible = True
                CPlayer.playbview4.Visible = True
                CPlayer.playbview5.Visible = True
                CPlayer.playbview6.Visible = True
                CPlayer.playbview7.Visible = True
                CPlayer.playbview8.Visible = True
                CPlayer.PicturesMainSel.Visible = True
                CPlayer.ConfigMainSel.Visible = True
                CPlayer.PlayersMainSel.Visible = True
                CPlayer.MiscMainSel.Visible = True
                CPlayer.HelpMainSel.Visible = True

                ' The x positions are not in statement order: Functions (131) and tracksInf (158)
                ' sit left of OpenMixingIcon (182), and the eight playbview icons run from 358 to
                ' 555 in steps of about 27 to 30.
                CPlayer.PicContrlsIcon.Location = New Point(4, 4)
                CPlayer.ViewAllFrontPictures.Location = New Point(28, 4)
                CPlayer.PicWebPanel.Location = New Point(52, 4)
                CPlayer.OpenMixingIcon.Location = New Point(182, 4)
                CPlayer.Functions.Location = New Point(131, 4)
                CPlayer.tracksInf.Location = New Point(158, 4)
                CPlayer.SongFunctionAccessMnu.Location = New Point(208, 4)
                CPlayer.oneplayerview.Location = New Point(283, 4)
                CPlayer.twoplayerview.Location = New Point(307, 4)
                CPlayer.eightplayerview.Location = New Point(331, 4)
                CPlayer.playbview1.Location = New Point(358, 4)
                CPlayer.playbview2.Location = New Point(386, 4)
                CPlayer.playbview3.Location = New Point(412, 4)
                CPlayer.playbview4.Location = New Point(442, 4)
                CPlayer.playbview5.Location = New Point(469, 4)
                CPlayer.playbview6.Location = New Point(498, 4)
                CPlayer.playbview7.Location = New Point(527, 4)
                CPlayer.playbview8.Location = New Point(555, 4)
                CPlayer.AccessLocationSrc.Location = New Point(632, 4)
                CPlayer.LoadAllWebPages.Location = New Point(658, 4)
                CPlayer.MovingIcons.Location = New Point(686, 4)
                CPlayer.StopIconMoving.Location = New Point(712, 4)
                CPlayer.PlayNamePanelAccess.Location = New Point(797, 4)
                CPlayer.ViewPlayNamesPnl.Location = New Point(820, 4)
                CPlayer.CloseCollageM.Location = New Point(843, 4)

                CPlayer.Timer367.Stop()

            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Hides all eight DjPicbox controls. ViewAllFrontPictures_Click shows them again and rebuilds
    ''' their grid.
    ''' </summary>
    Private Sub PicContrlsIcon_Click(sender As System.Object, e As System.EventArgs) Handles PicContrlsIcon.Click

        Try

            If CPlayer.Visible = True Then

                CPlayer.DjPicbox1.Visible = False
                CPlayer.DjPicbox2.Visible = False
                CPlayer.DjPicbox3.Visible = False
                CPlayer.DjPicbox4.Visible = False
                CPlayer.DjPicbox5.Visible = False
                CPlayer.DjPicbox6.Visible = False
                CPlayer.DjPicbox7.Visible = False
                CPlayer.DjPicbox8.Visible = False

            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows the eight DjPicbox controls and resets them to a 2-by-4 grid, so any earlier resizing
    ''' or moving is undone.
    ''' </summary>
    Private Sub ViewAllFrontPictures_Click(sender As System.Object, e As System.EventArgs) Handles ViewAllFrontPictures.Click

        Try
            If CPlayer.Visible = True Then


                CPlayer.DjPicbox1.Visible = True
                CPlayer.DjPicbox2.Visible = True
                CPlayer.DjPicbox3.Visible = True
                CPlayer.DjPicbox4.Visible = True
                CPlayer.DjPicbox5.Visible = True
                CPlayer.DjPicbox6.Visible = True
                CPlayer.DjPicbox7.Visible = True
                CPlayer.DjPicbox8.Visible = True

                ' The top row is 305 high and the bottom row 325. Columns 1 to 3 are 217 wide and
                ' column 4 is 222.
                CPlayer.DjPicbox1.Size = New Size(217, 305)
                CPlayer.DjPicbox2.Size = New Size(217, 305)
                CPlayer.DjPicbox3.Size = New Size(217, 305)
                CPlayer.DjPicbox4.Size = New Size(222, 305)
                CPlayer.DjPicbox5.Size = New Size(217, 325)
                CPlayer.DjPicbox6.Size = New Size(217, 325)
                CPlayer.DjPicbox7.Size = New Size(217, 325)
                CPlayer.DjPicbox8.Size = New Size(222, 325)

                ' Each column starts where the one to its left ends: 1 + 217 = 218, 218 + 217 =
                ' 435, 435 + 217 = 652. The bottom row starts at y 330, which is 25 + 305, so the
                ' rows touch without overlapping.
                CPlayer.DjPicbox1.Location = New Point(1, 25)
                CPlayer.DjPicbox2.Location = New Point(218, 25)
                CPlayer.DjPicbox3.Location = New Point(435, 25)
                CPlayer.DjPicbox4.Location = New Point(652, 25)
                CPlayer.DjPicbox5.Location = New Point(1, 330)
                CPlayer.DjPicbox6.Location = New Point(218, 330)
                CPlayer.DjPicbox7.Location = New Point(435, 330)
                CPlayer.DjPicbox8.Location = New Point(652, 330)

            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Copies this menu's checkbox state onto CPlayer's box of the same name. Any state other than
    ''' Checked, including Indeterminate, is forced to Unchecked on both boxes.
    ''' </summary>
    Private Sub ViewHidePlayers_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ViewHidePlayers.CheckedChanged
        Try

            If ViewHidePlayers.CheckState = CheckState.Checked Then

                CPlayer.ViewHidePlayers.CheckState = CheckState.Checked

            Else

                ViewHidePlayers.CheckState = CheckState.Unchecked
                CPlayer.ViewHidePlayers.CheckState = CheckState.Unchecked


            End If


        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Mirrors the list checkbox onto CPlayer in the same way as ViewHidePlayers_CheckedChanged,
    ''' collapsing any non-Checked state to Unchecked.
    ''' </summary>
    Private Sub ViewHideLists_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ViewHideLists.CheckedChanged
        Try

            If ViewHideLists.CheckState = CheckState.Checked Then

                CPlayer.ViewHideLists.CheckState = CheckState.Checked

            Else

                ViewHideLists.CheckState = CheckState.Unchecked
                CPlayer.ViewHideLists.CheckState = CheckState.Unchecked


            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Starts the switch to player 1 only while player 1 is playing and TCount holds more than one
    ''' track.
    ''' </summary>
    Private Sub SwitchToP1_Click(sender As System.Object, e As System.EventArgs) Handles SwitchToP1.Click

        Try
            If CPlayer.Visible = True Then

                ' TCount.Text is compared as a string, not a number. "2" and "10" pass, while "1",
                ' "0" and an empty text fail. The And evaluates both sides.
                If CPlayer.TCount.Text > "1" And CPlayer.cmplayer1.playState = WMPLib.WMPPlayState.wmppsPlaying Then

                    CPlayer.Timer369.Start()

                    If CPlayer.cmplayer1.playState = WMPLib.WMPPlayState.wmppsPlaying Then

                        CPlayer.Timer33.Start()

                    End If

                End If

            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Counterpart of SwitchToP1_Click for the main media player. It needs more than one entry in
    ''' MainListBoxQty (compared as text) and the main player playing.
    ''' </summary>
    Private Sub SwitchToMainP_Click(sender As System.Object, e As System.EventArgs) Handles SwitchToMainP.Click

        Try

            If CPlayer.Visible = True Then

                If CPlayer.MainListBoxQty.Text > "1" And CPlayer.MainMediaPlayer.playState = WMPLib.WMPPlayState.wmppsPlaying Then

                    ' Timer25 starts only while MainTrackBar is below 100, whereas Timer368 starts
                    ' whenever the main player is playing.
                    If CPlayer.MainTrackBar.Value < 100 Then

                        CPlayer.Timer25.Start()

                    End If

                    If CPlayer.MainMediaPlayer.playState = WMPLib.WMPPlayState.wmppsPlaying Then

                        CPlayer.Timer368.Start()

                    End If

                End If

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Skips player 1 to the next list item. It first clears the URL, progress, timers and cover
    ''' image, and the play button is shown again.
    ''' </summary>
    Private Sub fowardselec1_Click(sender As System.Object, e As System.EventArgs) Handles fowardselec1.Click

        Try
            CPlayer.playselec1.Visible = True
            CPlayer.Timer1.Stop()
            CPlayer.Timer7.Stop()
            CPlayer.ProgressBar1.Value = 0
            CPlayer.PicQuick1.BackgroundImage = My.Resources.photo
            CPlayer.cmplayer1.URL = ""
            ' With only one item the index is not advanced. At the last item the new index is out
            ' of range, so the ListBox throws and the Catch leaves player 1 with an empty URL.
            If CPlayer.ChordsDJList1.Items.Count > 1 Then

                CPlayer.ChordsDJList1.SelectedIndex = CPlayer.ChordsDJList1.SelectedIndex + 1
                ' Volume is taken from player 1's slider on OPTIONS MENU I (CreatePic15.TrackBar1)
                ' before the URL is assigned, so the new track uses the slider's level.
                CPlayer.cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
                CPlayer.cmplayer1.URL = CPlayer.ChordsDJList1.SelectedItem
                CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList1.SelectedItem
                ' Shows a 1-based position, so SelectedIndex 0 displays as 1.
                CPlayer.indexingNum1.Text = CPlayer.ChordsDJList1.SelectedIndex + 1

            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Unpause.Enabled works as a flag: False means player 1 was paused and only needs to resume.
    ''' True means the selection is started fresh through CPlayer.player1().
    ''' </summary>
    Private Sub playselec_Click(sender As System.Object, e As System.EventArgs) Handles playselec.Click

        Try

            If Unpause.Enabled = False Then

                CPlayer.cmplayer1.Ctlcontrols.play()
                CPlayer.Unpause1.Visible = False
                CPlayer.Pause1.Visible = True
                ' Setting the flag back to True makes the next click take the fresh-start branch.
                Unpause.Enabled = True

            Else

                CPlayer.playselec1.Visible = False
                CPlayer.Pause1.Visible = True
                CPlayer.player1()
                CPlayer.cmplayer1.Visible = True

                ' Timer33 fades player 1 up on its slider on OPTIONS MENU I (CreatePic15.TrackBar1)
                ' and is started only while that slider is off 100. The same timer is started by
                ' SwitchToP1_Click.
                If CreatePic15.TrackBar1.Value <> 100 Then

                    CPlayer.Timer33.Start()

                End If

            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Adds files chosen in a multi-select dialog to player 1's list. The counters are handled one
    ''' way when the list was empty and another way when it already had items.
    ''' </summary>
    Private Sub Seleclist_Click(sender As System.Object, e As System.EventArgs) Handles Seleclist.Click

        Try
            CPlayer.TransitionList.Items.Clear()
            If CPlayer.ChordsDJList1.Items.Count = 0 Then
                Try
                    OpenFileDialog1.Multiselect = True
                    ' Reset clears the dialog's file names, so a cancelled dialog leaves the loop
                    ' below with nothing to add.
                    If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                    End If
                    For Each mytrack1 As String In OpenFileDialog1.FileNames
                        CPlayer.ChordsDJList1.Items.Add(mytrack1)

                    Next
                    ' In an empty list every added file counts as unplayed, so the total, the
                    ' unplayed count and TCount all equal the item count, and the played count and
                    ' fade time are zeroed.
                    CPlayer.trackPlayer1Notplay.Text = CPlayer.ChordsDJList1.Items.Count
                    CPlayer.trackPlayer1.Text = CPlayer.ChordsDJList1.Items.Count
                    CPlayer.trackPlayer1Played.Text = 0
                    CPlayer.FadesInTime.Text = 0
                    CPlayer.TCount.Text = CPlayer.ChordsDJList1.Items.Count
                    ' The string "-1" converts to an integer for the comparison. When nothing is
                    ' selected, the first item becomes selected.
                    If CPlayer.ChordsDJList1.SelectedIndex = "-1" Then

                        CPlayer.ChordsDJList1.SelectedIndex = "0"

                    End If
                Catch ex As Exception

                End Try
            Else


                ' TransitionList is cleared again so it holds only the files added by this click.
                ' Their count is then added to the existing totals.
                CPlayer.TransitionList.Items.Clear()
                Try
                    OpenFileDialog1.Multiselect = True
                    If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                    End If
                    Dim mytrack2 As String
                    For Each mytrack2 In OpenFileDialog1.FileNames
                        CPlayer.ChordsDJList1.Items.Add(mytrack2)
                        CPlayer.TransitionList.Items.Add(mytrack2)
                    Next
                    CPlayer.TCount.Text = CPlayer.ChordsDJList1.Items.Count
                    If CPlayer.ChordsDJList1.SelectedIndex = "-1" Then

                        CPlayer.ChordsDJList1.SelectedIndex = "0"

                    End If
                    ' Text + Integer adds numerically here: with "5" unplayed and 3 new files the
                    ' text becomes 8. A non-numeric text throws, and the inner Catch skips the
                    ' remaining counter update.
                    CPlayer.trackPlayer1Notplay.Text = CPlayer.trackPlayer1Notplay.Text + CPlayer.TransitionList.Items.Count
                    CPlayer.trackPlayer1.Text = CPlayer.trackPlayer1.Text + CPlayer.TransitionList.Items.Count
                Catch ex As Exception

                End Try
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows CPlayer's playlist dialog, then recounts player 1's list. It resets the total and
    ''' unplayed counts to the current item count and the played count to 0, whether or not the
    ''' dialog was cancelled.
    ''' </summary>
    Private Sub openplaylist1_Click(sender As System.Object, e As System.EventArgs) Handles openplaylist1.Click

        Try

            If CPlayer.OpenFileDialog9.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                CPlayer.OpenFileDialog9.Reset()
            End If

            CPlayer.trackPlayer1.Text = CPlayer.ChordsDJList1.Items.Count
            CPlayer.trackPlayer1Notplay.Text = CPlayer.ChordsDJList1.Items.Count
            CPlayer.trackPlayer1Played.Text = 0
            CPlayer.TCount.Text = CPlayer.ChordsDJList1.Items.Count

            ' Selects the first item when nothing is selected, matching the behaviour after adding
            ' files in Seleclist_Click.
            If CPlayer.ChordsDJList1.SelectedIndex = "-1" Then

                CPlayer.ChordsDJList1.SelectedIndex = "0"

            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' These are the same reset steps as the skip handlers, without loading another track. Stop
    ''' also clears the pause flag, so the next play loads the selection.
    ''' </summary>
    Private Sub stopselec_Click(sender As System.Object, e As System.EventArgs) Handles stopselec.Click

        Try

            CPlayer.playselec1.Visible = True
            CPlayer.Timer1.Stop()
            CPlayer.Timer7.Stop()
            CPlayer.ProgressBar1.Value = 0
            CPlayer.PicQuick1.BackgroundImage = My.Resources.photo
            CPlayer.cmplayer1.URL = ""
            Unpause.Enabled = True

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Steps player 1 back one item with the same reset sequence as fowardselec1_Click.
    ''' </summary>
    Private Sub backselec1_Click(sender As System.Object, e As System.EventArgs) Handles backselec1.Click

        Try
            CPlayer.playselec1.Visible = True
            CPlayer.Timer1.Stop()
            CPlayer.Timer7.Stop()
            CPlayer.ProgressBar1.Value = 0
            CPlayer.PicQuick1.BackgroundImage = My.Resources.photo
            CPlayer.cmplayer1.URL = ""

            ' At the first item the index stays, and that item plays again.
            If CPlayer.ChordsDJList1.SelectedIndex > 0 Then CPlayer.ChordsDJList1.SelectedIndex = CPlayer.ChordsDJList1.SelectedIndex - 1
            ' The new track takes player 1's slider on OPTIONS MENU I (CreatePic15.TrackBar1).
            CPlayer.cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
            ' The URL is set after the volume so the track starts at the slider's level. An empty
            ' list leaves SelectedItem as Nothing.
            CPlayer.cmplayer1.URL = CPlayer.ChordsDJList1.SelectedItem
            CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList1.SelectedItem
            CPlayer.indexingNum1.Text = CPlayer.ChordsDJList1.SelectedIndex + 1

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Only shows CPlayer's save dialog, and its result is not used in this handler.
    ''' </summary>
    Private Sub saveplaylist1_Click(sender As System.Object, e As System.EventArgs) Handles saveplaylist1.Click

        Try
            CPlayer.SaveFileDialog1.ShowDialog()
        Catch ex As Exception

        End Try

    End Sub

End Class

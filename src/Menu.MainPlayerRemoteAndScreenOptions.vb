' Handlers for the Menu form that act as a remote for the CPlayer form and its companion forms.
' They drive two players: cmplayer1 with ChordsDJList1, and MainMediaPlayer with MainListBox1. For
' the second player they load, play, pause, step through and remove playlist entries. Many
' checkboxes here mirror their state onto same-named controls on CPlayer. Other handlers resize
' the control group panels, set the border styles of collage, CPlayer and Screener, close those
' forms, and open CPlayer's browser. Playlist handlers share state through CPlayer: MainListBoxQty
' holds the item count as text, and Unpause2.Enabled tells playselec2 whether to resume or load a
' new track. Every handler wraps its body in a Try with an empty Catch, so any exception silently
' ends that handler.
Option Compare Text

Partial Public Class Menu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Removes the selected entry from ChordsDJList1, if there is one, then writes the new count
    ''' into three CPlayer labels. With no selection, only the counts are refreshed.
    ''' </summary>
    Private Sub removeselec_Click(sender As Object, e As EventArgs) Handles removeselec.Click
        Try
            If CPlayer.ChordsDJList1.SelectedIndex >= 0 Then CPlayer.ChordsDJList1.Items.RemoveAt(CPlayer.ChordsDJList1.SelectedIndex)
            CPlayer.trackPlayer1Notplay.Text = CPlayer.ChordsDJList1.Items.Count
            CPlayer.trackPlayer1.Text = CPlayer.ChordsDJList1.Items.Count
            CPlayer.TCount.Text = CPlayer.ChordsDJList1.Items.Count
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' This handler is bound to RepeatCMPlayer.Click. It checks CPlayer's RepeatCB1 and then
    ''' disables the picture.
    ''' </summary>
    Private Sub RemoveAllSelec_Click(sender As Object, e As EventArgs) Handles RepeatCMPlayer.Click
        Try
            CPlayer.RepeatCB1.Checked = True
            RepeatCMPlayer.Enabled = False

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Pauses cmplayer1, hides CPlayer's Unpause1 and shows Pause1 in its place, then disables this
    ''' button.
    ''' </summary>
    Private Sub Unpause_Click(sender As Object, e As EventArgs) Handles Unpause.Click
        Try

            CPlayer.cmplayer1.Ctlcontrols.pause()

            CPlayer.Unpause1.Visible = False
            CPlayer.Pause1.Visible = True
            Unpause.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Pauses MainMediaPlayer and disables Unpause2. playselec2 reads that disabled state as
    ''' "paused" and resumes rather than loading a track.
    ''' </summary>
    Private Sub Unpause2_Click(sender As Object, e As EventArgs) Handles Unpause2.Click
        Try
            CPlayer.MainMediaPlayer.Ctlcontrols.pause()
            Unpause2.Enabled = False
        Catch ex As Exception

        End Try

    End Sub

    Private Sub playselec2_Click(sender As Object, e As EventArgs) Handles playselec2.Click
        Try

            ' Paused state set by Unpause2_Click: the current media resumes where it stopped
            ' instead of reloading the URL, and Unpause2 is re-enabled.
            If Unpause2.Enabled = False Then
                CPlayer.MainMediaPlayer.Ctlcontrols.play()
                Unpause2.Enabled = True
            Else
                Try
                    Dim counter As Integer
                    counter = CPlayer.MainListBox1.SelectedIndex

                    ' The seed comes from a fresh GUID hash, so quick repeated clicks do not get
                    ' the same time-based seed. The upper bound is exclusive and is converted
                    ' implicitly from MainListBoxQty's text: "5" gives an index from 0 to 4. If
                    ' that text is not numeric or is stale, the conversion or the index assignment
                    ' throws, the inner Catch swallows it, and nothing starts.
                    If CPlayer.RandmMPSelChk.CheckState = CheckState.Checked Then
                        Dim RandomClass As New Random(Guid.NewGuid().GetHashCode())
                        Dim RandomNumber As Integer
                        RandomNumber = RandomClass.Next(0, CPlayer.MainListBoxQty.Text)
                        CPlayer.MainListBox1.SelectedIndex = RandomNumber
                    End If

                    ' Marks the player as playing, so the next click on playselec2 loads from the
                    ' list instead of resuming.
                    Unpause2.Enabled = True

                    ' Volume is set from MainTrackBar before the URL is assigned. SelectedItem is
                    ' one of the file paths that Seleclist2 added.
                    CPlayer.MainMediaPlayer.settings.volume = CPlayer.MainTrackBar.Value
                    CPlayer.MainMediaPlayer.URL = CPlayer.MainListBox1.SelectedItem

                    ' Timer368 starts only when the track bar is not at 100. backselec2 and
                    ' fowardselec2 always start it after forcing the bar to 0.
                    If CPlayer.MainTrackBar.Value <> 100 Then
                        CPlayer.Timer368.Start()
                    End If

                    ' These two timers start together here, and stopselec2, backselec2 and
                    ' fowardselec2 stop them together while resetting ProgressBar15.
                    CPlayer.Timer154.Start()
                    CPlayer.Timer155.Start()

                Catch ex As Exception

                End Try
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Stops both timers, zeroes the progress bar and unloads the media by clearing the URL.
    ''' Unpause2 is re-enabled so the next playselec2 click loads the selected item rather than
    ''' calling play() on nothing.
    ''' </summary>
    Private Sub stopselec2_Click(sender As Object, e As EventArgs) Handles stopselec2.Click
        Try
            CPlayer.Timer154.Stop()
            CPlayer.Timer155.Stop()
            CPlayer.ProgressBar15.Value = 0

            CPlayer.MainMediaPlayer.URL = ""
            Unpause2.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Clears TransitionList, then appends files from a multi-select dialog. If MainListBox1 was
    ''' empty, files go only to MainListBox1. Otherwise each file goes to both lists, so
    ''' TransitionList ends up holding just the newly added batch.
    ''' </summary>
    Private Sub Seleclist2_Click(sender As Object, e As EventArgs) Handles Seleclist2.Click
        Try
            CPlayer.TransitionList.Items.Clear()
            If CPlayer.MainListBox1.Items.Count = 0 Then
                Try
                    OpenFileDialog1.Multiselect = True
                    ' Reset on cancel empties FileNames. Without it, the previous dialog's
                    ' selection would be appended again. Reset also restores Multiselect to its
                    ' default, which is why it is set before every ShowDialog.
                    If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                    End If

                    For Each file In Me.OpenFileDialog1.FileNames
                        CPlayer.MainListBox1.Items.Add(file)
                    Next


                    ' Stored as text because playselec2 converts it back to an integer as the
                    ' exclusive bound of its random pick.
                    CPlayer.MainListBoxQty.Text = CPlayer.MainListBox1.Items.Count

                    ' With no selection, the first item is selected so playselec2 has a
                    ' SelectedItem. The string "-1" is converted to a number for the comparison.
                    ' If the list is still empty, for example after a cancel, setting index 0
                    ' throws and the inner Catch ends the handler quietly.
                    If CPlayer.MainListBox1.SelectedIndex = "-1" Then
                        CPlayer.MainListBox1.SelectedIndex = "0"
                    End If

                Catch ex As Exception

                End Try
            Else
                CPlayer.TransitionList.Items.Clear()
                Try
                    OpenFileDialog1.Multiselect = True
                    If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                    End If

                    ' Both lists get the same paths in the same order.
                    For Each file In Me.OpenFileDialog1.FileNames
                        CPlayer.MainListBox1.Items.Add(file)
                        CPlayer.TransitionList.Items.Add(file)
                    Next

                    CPlayer.MainListBoxQty.Text = CPlayer.MainListBox1.Items.Count


                    If CPlayer.MainListBox1.SelectedIndex = "-1" Then
                        CPlayer.MainListBox1.SelectedIndex = "0"
                    End If

                Catch ex As Exception

                End Try
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Always stops playback and clears progress. Only with more than one item does it reload a
    ''' track, with volume 0 and Timer368 started.
    ''' </summary>
    Private Sub backselec2_Click(sender As Object, e As EventArgs) Handles backselec2.Click
        Try
            CPlayer.Timer154.Stop()
            CPlayer.Timer155.Stop()
            CPlayer.ProgressBar15.Value = 0

            CPlayer.MainMediaPlayer.URL = ""

            If CPlayer.MainListBox1.Items.Count > 1 Then

                CPlayer.Timer154.Start()
                CPlayer.Timer155.Start()

                CPlayer.MainTrackBar.Value = 0

                ' At the first item the selection stays put and the same track reloads. With 3
                ' items, index 2 becomes 1, and index 0 stays 0. With one item, playback just
                ' stops.
                If CPlayer.MainListBox1.SelectedIndex > 0 Then CPlayer.MainListBox1.SelectedIndex = CPlayer.MainListBox1.SelectedIndex - 1
                CPlayer.MainMediaPlayer.URL = CPlayer.MainListBox1.SelectedItem
                CPlayer.MainMediaPlayer.settings.volume = CPlayer.MainTrackBar.Value
                CPlayer.Timer368.Start()


            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Mirror of backselec2, moving the selection one step forward.
    ''' </summary>
    Private Sub fowardselec2_Click(sender As Object, e As EventArgs) Handles fowardselec2.Click
        Try
            CPlayer.Timer154.Stop()
            CPlayer.Timer155.Stop()
            CPlayer.ProgressBar15.Value = 0

            CPlayer.MainMediaPlayer.URL = ""

            ' With zero or one item, or at the last item, this method only stops playback and
            ' resets the progress bar. It never moves the selection.
            If CPlayer.MainListBox1.Items.Count > 1 AndAlso CPlayer.MainListBox1.SelectedIndex + 1 < CPlayer.MainListBox1.Items.Count Then

                CPlayer.Timer154.Start()
                CPlayer.Timer155.Start()

                ' The track bar goes to 0 before the volume is copied from it, so the new track
                ' starts silent with Timer368 running.
                CPlayer.MainTrackBar.Value = 0

                CPlayer.MainListBox1.SelectedIndex = CPlayer.MainListBox1.SelectedIndex + 1
                CPlayer.MainMediaPlayer.URL = CPlayer.MainListBox1.SelectedItem
                CPlayer.MainMediaPlayer.settings.volume = CPlayer.MainTrackBar.Value
                CPlayer.Timer368.Start()


            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Removes the selected entry and refreshes MainListBoxQty. If the count were not refreshed, a
    ''' random pick in playselec2 could return the old last index, such as 3 after shrinking from 4
    ''' items to 3.
    ''' </summary>
    Private Sub removeselec2_Click(sender As Object, e As EventArgs) Handles removeselec2.Click
        Try

            If CPlayer.MainListBox1.SelectedIndex >= 0 Then CPlayer.MainListBox1.Items.RemoveAt(CPlayer.MainListBox1.SelectedIndex)
            CPlayer.MainListBoxQty.Text = CPlayer.MainListBox1.Items.Count


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Checks CPlayer's MainListRepeat and disables this button, the same pattern
    ''' RemoveAllSelec_Click uses for RepeatCB1.
    ''' </summary>
    Private Sub RepeatMPlayer_Click(sender As Object, e As EventArgs) Handles RepeatMPlayer.Click
        Try
            CPlayer.MainListRepeat.CheckState = CheckState.Checked
            RepeatMPlayer.Enabled = False

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Expands playergrpcontrls2 to 192×38 and shows ReduceGroupFld. ReduceGroupFld_Click collapses
    ''' the panel to a 5 px strip and hides itself, so the two handlers toggle the panel.
    ''' </summary>
    Private Sub NormalGrouper_Click(sender As Object, e As EventArgs) Handles NormalGrouper.Click
        Try
            playergrpcontrls2.Size = New Size(192, 38)
            ReduceGroupFld.Visible = True
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Mirror pattern shared by the CheckedChanged handlers below: Checked is copied to CPlayer's
    ''' counterpart. Any other state writes Unchecked into both boxes, so an Indeterminate box
    ''' becomes Unchecked. Re-setting the same value raises no further event.
    ''' </summary>
    Private Sub ViewHideMainPlayer_CheckedChanged(sender As Object, e As EventArgs) Handles ViewHideMainPlayer.CheckedChanged
        Try
            If ViewHideMainPlayer.CheckState = CheckState.Checked Then
                CPlayer.ExtendToMainPlayer.CheckState = CheckState.Checked


            Else
                ViewHideMainPlayer.CheckState = CheckState.Unchecked
                CPlayer.ExtendToMainPlayer.CheckState = CheckState.Unchecked

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same mirror pattern for CPlayer.ScreenPlayerCall. There is no visibility check, so it also
    ''' applies while CPlayer is hidden.
    ''' </summary>
    Private Sub ScreenPlayerCall_CheckedChanged(sender As Object, e As EventArgs) Handles ScreenPlayerCall.CheckedChanged
        Try
            If ScreenPlayerCall.CheckState = CheckState.Checked Then
                CPlayer.ScreenPlayerCall.CheckState = CheckState.Checked


            Else

                ScreenPlayerCall.CheckState = CheckState.Unchecked
                CPlayer.ScreenPlayerCall.CheckState = CheckState.Unchecked
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same mirror pattern for CPlayer's ExtToVidCollageChk.
    ''' </summary>
    Private Sub ExtToVidCollageChk_CheckedChanged(sender As Object, e As EventArgs) Handles ExtToVidCollageChk.CheckedChanged
        Try
            If ExtToVidCollageChk.CheckState = CheckState.Checked Then
                CPlayer.ExtToVidCollageChk.CheckState = CheckState.Checked

            Else

                ExtToVidCollageChk.CheckState = CheckState.Unchecked
                CPlayer.ExtToVidCollageChk.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Collapses playergrpcontrls2 to 5×38 and hides this button. NormalGrouper_Click restores the
    ''' panel and the button.
    ''' </summary>
    Private Sub ReduceGroupFld_Click(sender As Object, e As EventArgs) Handles ReduceGroupFld.Click
        Try
            playergrpcontrls2.Size = New Size(5, 38)
            ReduceGroupFld.Visible = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Collapses playergrpcontrls to 5×38. NormalGrouper2_Click restores it to 232×38 and shows
    ''' this button again.
    ''' </summary>
    Private Sub ReduceGrpFld2_Click(sender As Object, e As EventArgs) Handles ReduceGrpFld2.Click
        Try
            playergrpcontrls.Size = New Size(5, 38)
            ReduceGrpFld2.Visible = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same mirror pattern, targeting CPlayer.randomItems.
    ''' </summary>
    Private Sub ActvRandomMP_CheckedChanged(sender As Object, e As EventArgs) Handles ActvRandomMP.CheckedChanged
        Try
            If ActvRandomMP.CheckState = CheckState.Checked Then
                CPlayer.randomItems.CheckState = CheckState.Checked

            Else
                ActvRandomMP.CheckState = CheckState.Unchecked
                CPlayer.randomItems.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub NormalGrouper2_Click(sender As Object, e As EventArgs) Handles NormalGrouper2.Click
        Try
            playergrpcontrls.Size = New Size(232, 38)
            ReduceGrpFld2.Visible = True
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Any change, checking or unchecking, unchecks CPlayer.Programming.
    ''' </summary>
    Private Sub ExtendToPictures_CheckedChanged(sender As Object, e As EventArgs) Handles ExtendToPictures.CheckedChanged
        Try
            CPlayer.Programming.CheckState = CheckState.Unchecked
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Assigns this text box object itself, not its text, to CPlayer.mainWebNavtxt. After that,
    ''' CPlayer's field refers to this control.
    ''' </summary>
    Private Sub mainWebNavtxt_TextChanged(sender As Object, e As EventArgs) Handles mainWebNavtxt.TextChanged
        Try
            CPlayer.mainWebNavtxt = mainWebNavtxt
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The two branches differ only in navigation. With no saved page and an empty box, the browser
    ''' goes home. Otherwise it navigates to the typed text, or to the saved page when the box is
    ''' empty. Both branches fade and minimize Menu when the LoadScreen setting is Nothing, then
    ''' show CPlayer's browser docked full and hide the eight DjPicbox pictures so the browser is
    ''' not covered.
    ''' </summary>
    Private Sub GotoWebPage_Click(sender As Object, e As EventArgs) Handles GotoWebPage.Click
        Try
            ' In Visual Basic, a string compared with = Nothing is tested against the empty
            ' string, so a missing and a blank MainNavPage both count as unset. And evaluates both
            ' sides.
            If My.Settings.MainNavPage = Nothing And mainWebNavtxt.Text = "" Then
                If My.Settings.LoadScreen = Nothing Then

                    ' i runs 90, 80, … 10, giving opacity 0.9 down to 0.1 in nine steps. The 50 ms
                    ' sleeps block the UI thread for about 450 ms, and Refresh forces each step to
                    ' repaint.
                    For i = 90 To 10 Step -10
                        Me.Opacity = i / 100
                        Me.Refresh()
                        System.Threading.Thread.Sleep(50)

                    Next

                    Me.WindowState = FormWindowState.Minimized
                    LoadScreen.Show()
                End If

                ' Full opacity is restored after minimizing, so the window is opaque when it is
                ' brought back.
                Opacity = 100 / 100

                CPlayer.Show()
                CPlayer.MainWebrowser.Dock = DockStyle.Fill
                CPlayer.MainWebrowser.Visible = True
                CPlayer.MainWebrowser.GoHome()
                CPlayer.DjPicbox1.Visible = False
                CPlayer.DjPicbox2.Visible = False
                CPlayer.DjPicbox3.Visible = False
                CPlayer.DjPicbox4.Visible = False
                CPlayer.DjPicbox5.Visible = False
                CPlayer.DjPicbox6.Visible = False
                CPlayer.DjPicbox7.Visible = False
                CPlayer.DjPicbox8.Visible = False
            Else
                If My.Settings.LoadScreen = Nothing Then
                    For i = 90 To 10 Step -10
                        Me.Opacity = i / 100
                        Me.Refresh()
                        System.Threading.Thread.Sleep(50)

                    Next

                    Me.WindowState = FormWindowState.Minimized
                    LoadScreen.Show()
                End If
                Opacity = 100 / 100

                CPlayer.Show()
                CPlayer.MainWebrowser.Dock = DockStyle.Fill
                CPlayer.MainWebrowser.Visible = True
                ' Example: an empty box with MainNavPage set navigates to MainNavPage, and any
                ' typed text takes precedence over it.
                CPlayer.MainWebrowser.Navigate(If(mainWebNavtxt.Text = "", My.Settings.MainNavPage, mainWebNavtxt.Text))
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
    ''' Same mirror pattern, applied only while CPlayer is visible. While it is hidden, changes here
    ''' are not pushed.
    ''' </summary>
    Private Sub ScreenBrowserCall_CheckedChanged(sender As Object, e As EventArgs) Handles ScreenBrowserCall.CheckedChanged
        Try
            If CPlayer.Visible = True Then
                If ScreenBrowserCall.CheckState = CheckState.Checked Then
                    CPlayer.ScreenBrowserCall.CheckState = CheckState.Checked

                Else

                    ScreenBrowserCall.CheckState = CheckState.Unchecked
                    CPlayer.ScreenBrowserCall.CheckState = CheckState.Unchecked

                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Guarded mirror for CPlayer's ExtendWebColChk.
    ''' </summary>
    Private Sub ExtendWebColChk_CheckedChanged(sender As Object, e As EventArgs) Handles ExtendWebColChk.CheckedChanged
        Try
            If CPlayer.Visible = True Then
                If ExtendWebColChk.CheckState = CheckState.Checked Then
                    CPlayer.ExtendWebColChk.CheckState = CheckState.Checked
                Else
                    ExtendWebColChk.CheckState = CheckState.Unchecked
                    CPlayer.ExtendWebColChk.CheckState = CheckState.Unchecked
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TwoPScanActv_CheckedChanged(sender As Object, e As EventArgs) Handles TwoPScanActv.CheckedChanged
        Try
            ' The scan boxes follow CPlayer's own (its handlers set these), and only while CPlayer
            ' is visible, like the browser boxes below.
            If CPlayer.Visible = True Then
                If TwoPScanActv.CheckState = CheckState.Checked Then
                    CPlayer.VolumeSlidTwoP.CheckState = CheckState.Checked
                Else
                    TwoPScanActv.CheckState = CheckState.Unchecked
                    CPlayer.VolumeSlidTwoP.CheckState = CheckState.Unchecked
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Guarded mirror for CPlayer's eight-player volume scan box.
    ''' </summary>
    Private Sub EightPScanActv_CheckedChanged(sender As Object, e As EventArgs) Handles EightPScanActv.CheckedChanged
        Try
            If CPlayer.Visible = True Then
                If EightPScanActv.CheckState = CheckState.Checked Then
                    CPlayer.VolumeSlidEightP.CheckState = CheckState.Checked
                Else
                    EightPScanActv.CheckState = CheckState.Unchecked
                    CPlayer.VolumeSlidEightP.CheckState = CheckState.Unchecked
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Guarded mirror for CPlayer's main-player volume scan box.
    ''' </summary>
    Private Sub MainPScanActv_CheckedChanged(sender As Object, e As EventArgs) Handles MainPScanActv.CheckedChanged
        Try
            If CPlayer.Visible = True Then
                If MainPScanActv.CheckState = CheckState.Checked Then
                    CPlayer.VolumeSlidMainP.CheckState = CheckState.Checked
                Else
                    MainPScanActv.CheckState = CheckState.Unchecked
                    CPlayer.VolumeSlidMainP.CheckState = CheckState.Unchecked
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Guarded mirror for CPlayer's VolumeSliderActv.
    ''' </summary>
    Private Sub ScanActv_CheckedChanged(sender As Object, e As EventArgs) Handles ScanActv.CheckedChanged
        Try
            If CPlayer.Visible = True Then
                If ScanActv.CheckState = CheckState.Checked Then
                    CPlayer.VolumeSliderActv.CheckState = CheckState.Checked
                Else
                    ScanActv.CheckState = CheckState.Unchecked
                    CPlayer.VolumeSliderActv.CheckState = CheckState.Unchecked
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ScanTiming_TextChanged(sender As Object, e As EventArgs) Handles ScanTiming.TextChanged
        Try
            ' CPlayer's VolumeSliderTime copies its text here, and this copies it back.
            If CPlayer.Visible = True Then
                CPlayer.VolumeSliderTime.Text = ScanTiming.Text
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Guarded mirror for CPlayer's ViewHideMainNav.
    ''' </summary>
    Private Sub ViewHideMainNav_CheckedChanged(sender As Object, e As EventArgs) Handles ViewHideMainNav.CheckedChanged
        Try
            If CPlayer.Visible = True Then
                If ViewHideMainNav.CheckState = CheckState.Checked Then
                    CPlayer.ViewHideMainNav.CheckState = CheckState.Checked
                Else

                    ViewHideMainNav.CheckState = CheckState.Unchecked
                    CPlayer.ViewHideMainNav.CheckState = CheckState.Unchecked
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sizable border on the collage form when checked, no border otherwise. ViewCMBorder and
    ''' ViewESBorder do the same for CPlayer and Screener.
    ''' </summary>
    Private Sub ViewCBorder_CheckedChanged(sender As Object, e As EventArgs) Handles ViewCBorder.CheckedChanged
        Try
            If ViewCBorder.CheckState = CheckState.Checked Then
                collage.FormBorderStyle = FormBorderStyle.Sizable

            Else
                collage.FormBorderStyle = FormBorderStyle.None
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ViewCMBorder_CheckedChanged(sender As Object, e As EventArgs) Handles ViewCMBorder.CheckedChanged
        Try
            If ViewCMBorder.CheckState = CheckState.Checked Then
                CPlayer.FormBorderStyle = FormBorderStyle.Sizable

            Else
                CPlayer.FormBorderStyle = FormBorderStyle.None
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ViewESBorder_CheckedChanged(sender As Object, e As EventArgs) Handles ViewESBorder.CheckedChanged
        Try
            If ViewESBorder.CheckState = CheckState.Checked Then
                Screener.FormBorderStyle = FormBorderStyle.Sizable

            Else
                Screener.FormBorderStyle = FormBorderStyle.None
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Closes CPlayer. CloseCollage and CloseScreenMon close collage and Screener the same way.
    ''' </summary>
    Private Sub CloseMainContr_Click(sender As Object, e As EventArgs) Handles CloseMainContr.Click
        Try
            CPlayer.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CloseCollage_Click(sender As Object, e As EventArgs) Handles CloseCollage.Click
        Try
            collage.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CloseScreenMon_Click(sender As Object, e As EventArgs) Handles CloseScreenMon.Click
        Try
            Screener.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Unguarded mirror onto CPlayer.RandmMPSelChk, the box playselec2 reads to choose a random
    ''' track.
    ''' </summary>
    Private Sub RandmMPSelChk_CheckedChanged(sender As Object, e As EventArgs) Handles RandmMPSelChk.CheckedChanged
        Try
            If RandmMPSelChk.CheckState = CheckState.Checked Then
                CPlayer.RandmMPSelChk.CheckState = CheckState.Checked

            Else
                RandmMPSelChk.CheckState = CheckState.Unchecked

                CPlayer.RandmMPSelChk.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class

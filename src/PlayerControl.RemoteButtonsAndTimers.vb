' Keeps this form in step with the CPlayer form: most handlers apply the same change to CPlayer's
' controls and to this form's same-named controls. Clicks only flip visibility and start or stop
' timers, and the timer ticks do the work by moving a group's height one pixel per tick to a fixed
' end value: PlayerGroup1 between 45 and 153, and playergrpcontrls between 38 and 170. Timer7
' copies time labels from CPlayer and drives both progress bars from cmplayer1's media. Every
' handler wraps its body in a Try with an empty Catch, so a failing line ends that handler without
' any notice. Option Compare Text makes the string comparisons here case-insensitive.
Option Compare Text
Imports System.Windows.Forms.Keys
Partial Public Class PlayerControl
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills CPlayer.ChordsDJList1 with the paths of matching files found under the Pictures, Music
    ''' and Desktop folders and all their subfolders. They are added in that order.
    ''' </summary>
    Private Sub SearchPicfiles1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchPicfiles1.Click
        Try



            ' Each folder scan has its own Try, so an exception in an earlier folder does not skip
            ' the later ones. The list is cleared first, so each click lists the files once.
            CPlayer.ChordsDJList1.Items.Clear()
            ' GetFiles builds its whole result before the loop starts. If the search fails
            ' anywhere in a folder tree, no files from that folder are added.
            For Each Picfiles1 As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyPictures, FileIO.SearchOption.SearchAllSubDirectories, "*.txt", "*.pdf", "*.doc", "*.avi", "*.mpeg", "*.wmv", "*.vid", "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")
                CPlayer.ChordsDJList1.Items.Add(Picfiles1)
            Next
        Catch ex As Exception
        End Try
        Try
            For Each Picfiles2 As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.txt", "*.pdf", "*.doc", "*.avi", "*.mpeg", "*.wmv", "*.vid", "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")
                CPlayer.ChordsDJList1.Items.Add(Picfiles2)
            Next
        Catch ex As Exception
        End Try
        Try
            For Each Picfiles3 As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.txt", "*.pdf", "*.doc", "*.avi", "*.mpeg", "*.wmv", "*.vid", "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")
                CPlayer.ChordsDJList1.Items.Add(Picfiles3)
            Next



        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Starts both expand animations. Timer50 grows PlayerGroup1 to 153 and Timer81 grows
    ''' playergrpcontrls to 170. The songsearch button is swapped for songsearcherup on CPlayer, but
    ''' on this form songsearch is only hidden.
    ''' </summary>
    Private Sub songsearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles songsearch.Click
        Try
            CPlayer.Groupdown.Visible = False
            CPlayer.Timer50.Enabled = True
            CPlayer.GroupUp.Visible = True
            CPlayer.songsearch.Visible = False

            ' Only CPlayer's songsearcherup is made visible, so this form shows neither search
            ' button until GroupUp_Click brings songsearch back.
            CPlayer.Timer81.Enabled = True
            CPlayer.songsearcherup.Visible = True


            Groupdown.Visible = False
            Timer50.Enabled = True
            GroupUp.Visible = True
            songsearch.Visible = False

            Timer81.Enabled = True
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Changes cmplayer1 only. The other seven players keep their visibility.
    ''' </summary>
    Private Sub playerhide1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerhide1.Click
        Try
            CPlayer.cmplayer1.Visible = False

        Catch
        End Try
    End Sub

    Private Sub playerView1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerView1.Click
        Try
            CPlayer.cmplayer1.Visible = True
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Hides CPlayer's player group. When the ConfPlayView2 setting is "Active" (any letter case,
    ''' because of Option Compare Text), the first list and player are hidden too.
    ''' </summary>
    Private Sub plyerPCbox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles plyerPCbox.Click
        Try
            CPlayer.PlayerGroup1.Visible = False
            If My.Settings.ConfPlayView2 = "Active" Then
                CPlayer.ChordsDJList1.Visible = False

                CPlayer.cmplayer1.Visible = False
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Does the same as songsearch_Click but without the controls-group expansion, so only
    ''' PlayerGroup1 grows toward 153.
    ''' </summary>
    Private Sub Groupdown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Groupdown.Click
        Try

            CPlayer.Groupdown.Visible = False
            CPlayer.Timer50.Enabled = True
            CPlayer.GroupUp.Visible = True

            Groupdown.Visible = False
            Timer50.Enabled = True
            GroupUp.Visible = True

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Starts Timer33 on both forms. Start on a timer that is already running has no further
    ''' effect, so repeated clicks do not speed it up.
    ''' </summary>
    Private Sub volumeminzer1raiser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles volumeminzer1raiser.Click
        Try

            Timer33.Start()
            CPlayer.Timer33.Start()
        Catch
        End Try
    End Sub

    Private Sub volumeminzer1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles volumeminzer1.Click
        Try

            Timer25.Start()
            CPlayer.Timer25.Start()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The slider value is passed to the player volume unscaled, so TrackBar1's Minimum and Maximum
    ''' set the range of volumes the user can pick.
    ''' </summary>
    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        Try

            CPlayer.cmplayer1.settings.volume = TrackBar1.Value
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Reverses the expand. Each form checks its own playergrpcontrls height, and if it is not
    ''' fully collapsed at 38, Timer89 shrinks it. Timer51 then shrinks PlayerGroup1 back to 45.
    ''' </summary>
    Private Sub GroupUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupUp.Click
        Try
            If CPlayer.playergrpcontrls.Height <> 38 Then
                CPlayer.songsearcherup.Visible = False
                CPlayer.Timer89.Enabled = True
                CPlayer.songsearch.Visible = True
            End If
            CPlayer.GroupUp.Visible = False

            CPlayer.Timer51.Enabled = True

            CPlayer.Groupdown.Visible = True

            If playergrpcontrls.Height <> 38 Then
                songsearcherup.Visible = False
                ' Stopping the grow timer before starting the shrink timer matters. Otherwise one
                ' would add a pixel and the other would take it away on alternate ticks, and the
                ' height would never reach 38 or 170.
                Timer81.Enabled = False
                Timer89.Enabled = True
                songsearch.Visible = True
            End If
            GroupUp.Visible = False

            ' Stopping Timer50 first has the same purpose for PlayerGroup1: Timer50's +1 and
            ' Timer51's -1 would otherwise cancel out.
            Timer50.Enabled = False
            Timer51.Enabled = True

            Groupdown.Visible = True
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Runs on each Timer7 tick. The label copies come first, so they still update when the player
    ''' part below throws, for example when currentMedia is Nothing because no media is loaded.
    ''' </summary>
    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer7.Tick
        Try
            PlayStime.Text = CPlayer.PlayStime.Text
            songinMin1.Text = CPlayer.songinMin1.Text
            songMinleft1.Text = CPlayer.songMinleft1.Text
            TCount.Text = CPlayer.TCount.Text
            ' This increment is replaced a few lines later when Value is set from the playback
            ' position.
            CPlayer.ProgressBar1.Increment(1)
            Dim lengthsong As Integer
            Dim progressbarinstance As Integer

            ' Duration and position come back in seconds as Double, and CInt rounds them. For
            ' example, 215.6 s becomes a Maximum of 216 and a position of 107.4 s becomes a Value
            ' of 107.
            lengthsong = CInt(CPlayer.cmplayer1.currentMedia.duration)
            progressbarinstance = CInt(CPlayer.cmplayer1.Ctlcontrols.currentPosition)
            ' Maximum must be set before Value, because a Value above Maximum throws. If rounding
            ' still puts the position above the duration, the throw skips the rest of this tick,
            ' including this form's copy.
            CPlayer.ProgressBar1.Maximum = lengthsong
            CPlayer.ProgressBar1.Value = progressbarinstance
            ' When the position rounds to the full length, only CPlayer's bar is reset to 0. This
            ' form's bar keeps the end value until the next tick.
            If CPlayer.ProgressBar1.Value = CPlayer.ProgressBar1.Maximum Then
                CPlayer.ProgressBar1.Value = 0
            End If
            fintimetxt.Text = CPlayer.fintimetxt.Text
            ProgressBar1.Maximum = lengthsong
            ProgressBar1.Value = progressbarinstance

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Grows PlayerGroup1 one pixel per tick and stops at exactly 153. Starting from the collapsed
    ''' 45, it takes 108 ticks.
    ''' </summary>
    Private Sub Timer50_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer50.Tick
        Try
            ' The guard keeps a tick that arrives at the full size from pushing the height past
            ' 153, where the equality check below would never stop it.
            If PlayerGroup1.Height = 153 Then Exit Sub
            PlayerGroup1.Height += 1
            If PlayerGroup1.Height = 153 Then
                Timer50.Enabled = False
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Grows the controls group one pixel per tick until it equals 170, which takes 132 ticks from
    ''' 38. Unlike Timer50 there is no check before the step.
    ''' </summary>
    Private Sub Timer81_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer81.Tick
        Try

            playergrpcontrls.Height += 1
            If playergrpcontrls.Height = 170 Then
                Timer81.Enabled = False
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The reverse of Timer81: it subtracts a pixel per tick until the height equals 38, which
    ''' takes 132 ticks from 170.
    ''' </summary>
    Private Sub Timer89_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer89.Tick
        Try

            playergrpcontrls.Height -= 1
            If playergrpcontrls.Height = 38 Then
                Timer89.Enabled = False
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Shrinks PlayerGroup1 until it equals 45, which takes 108 ticks from 153.
    ''' </summary>
    Private Sub Timer51_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer51.Tick
        Try

            PlayerGroup1.Height -= 1
            If PlayerGroup1.Height = 45 Then
                Timer51.Enabled = False
            End If
        Catch
        End Try
    End Sub

    Private Sub InfoBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoBox1.Click
        Try
            ' The progress bar holds the playback position in whole seconds, set by Timer7. Past 1
            ' second the info box is hidden and cleared. Otherwise it shows the message and stays
            ' visible.
            If CPlayer.ProgressBar1.Value > 1 Then

                CPlayer.InfoBox1.Visible = False
                CPlayer.InfoBox1.Text = ""
            Else


                CPlayer.InfoBox1.Text = "Fixing Data - Arreglando Data"
            End If
            ' This form's box is checked in its own Try, but it is still skipped if CPlayer's part
            ' above throws.
            Try

                If ProgressBar1.Value > 1 Then

                    InfoBox1.Visible = False
                    InfoBox1.Text = ""
                Else


                    InfoBox1.Text = "Fixing Data - Arreglando Data"
                End If
            Catch
            End Try
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Only ever turns CPlayer's random option on. Nothing in this handler turns it off.
    ''' </summary>
    Private Sub ExtInputAccess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TurnRandomOn.Click


        Try
            CPlayer.randomItems.CheckState = CheckState.Checked

        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Shows CPlayer's toolbar and menu controls. It then lays the toolbar out in one row at y = 4
    ''' with fixed x positions, mostly 24 to 30 pixels apart, with wider gaps before 632 and 797.
    ''' </summary>
    Private Sub ControlsAccess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ControlsAccess.Click
        Try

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


            CPlayer.PicContrlsIcon.Visible = True
            CPlayer.PicWebPanel.Visible = True
            CPlayer.Functions.Visible = True
            CPlayer.tracksInf.Visible = True

            CPlayer.SongFunctionAccessMnu.Visible = True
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


            CPlayer.AccessLocationSrc.Visible = True
            CPlayer.LoadAllWebPages.Visible = True
            CPlayer.MovingIcons.Visible = True

            CPlayer.StopIconMoving.Visible = True

            CPlayer.PlayNamePanelAccess.Visible = True
            CPlayer.ViewPlayNamesPnl.Visible = True
            CPlayer.CloseCollageM.Visible = True

            ' These five menu entries are only made visible and are never moved.
            CPlayer.PicturesMainSel.Visible = True
            CPlayer.ConfigMainSel.Visible = True
            CPlayer.PlayersMainSel.Visible = True
            CPlayer.MiscMainSel.Visible = True
            CPlayer.HelpMainSel.Visible = True


            CPlayer.PicContrlsIcon.Location = New Point(4, 4)
            CPlayer.ViewAllFrontPictures.Location = New Point(28, 4)
            CPlayer.PicWebPanel.Location = New Point(52, 4)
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
            ' Timer367 is stopped last. If any earlier line throws, the remaining positions and
            ' this Stop are skipped.
            CPlayer.Timer367.Stop()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Hides all eight CPlayer players and their eight lists, in pairs by number.
    ''' nowplayingmnu_Click reverses it exactly.
    ''' </summary>
    Private Sub nowplayingmnuhider_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nowplayingmnuhider.Click
        Try
            CPlayer.cmplayer1.Visible = False
            CPlayer.cmplayer2.Visible = False
            CPlayer.cmplayer3.Visible = False
            CPlayer.cmplayer4.Visible = False

            CPlayer.cmplayer5.Visible = False
            CPlayer.cmplayer6.Visible = False
            CPlayer.cmplayer7.Visible = False
            CPlayer.cmplayer8.Visible = False


            CPlayer.ChordsDJList1.Visible = False
            CPlayer.ChordsDJList2.Visible = False
            CPlayer.ChordsDJList3.Visible = False
            CPlayer.ChordsDJList4.Visible = False

            CPlayer.ChordsDJList5.Visible = False
            CPlayer.ChordsDJList6.Visible = False
            CPlayer.ChordsDJList7.Visible = False
            CPlayer.ChordsDJList8.Visible = False

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Shows the same sixteen controls that nowplayingmnuhider_Click hides.
    ''' </summary>
    Private Sub nowplayingmnu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nowplayingmnu.Click
        Try
            CPlayer.cmplayer1.Visible = True
            CPlayer.cmplayer2.Visible = True
            CPlayer.cmplayer3.Visible = True
            CPlayer.cmplayer4.Visible = True

            CPlayer.cmplayer5.Visible = True
            CPlayer.cmplayer6.Visible = True
            CPlayer.cmplayer7.Visible = True
            CPlayer.cmplayer8.Visible = True


            CPlayer.ChordsDJList1.Visible = True
            CPlayer.ChordsDJList2.Visible = True
            CPlayer.ChordsDJList3.Visible = True
            CPlayer.ChordsDJList4.Visible = True


            CPlayer.ChordsDJList5.Visible = True
            CPlayer.ChordsDJList6.Visible = True
            CPlayer.ChordsDJList7.Visible = True
            CPlayer.ChordsDJList8.Visible = True
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Acts only on the Screener form's MainTrackBar, not on CPlayer.
    ''' </summary>
    Private Sub ScrnTrkVolOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScrnTrkVolOn.Click
        Try
            Screener.MainTrackBar.Visible = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ScrnTrkVolOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScrnTrkVolOff.Click

        Try
            Screener.MainTrackBar.Visible = False
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Copies this checkbox's state to CPlayer's. Setting a state equal to the current one raises
    ''' no event, so the copy does not loop back.
    ''' </summary>
    Private Sub CheckBoxPly1AutVol_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxPly1AutVol.CheckedChanged
        Try

            If CheckBoxPly1AutVol.CheckState = CheckState.Checked Then


                CPlayer.CheckBoxPly1AutVol.CheckState = CheckState.Checked
            Else

                ' An Indeterminate box counts as not Checked above and is forced to Unchecked.
                ' That change turns Checked from True to False, so this handler runs once more and
                ' then finds nothing left to change.
                CheckBoxPly1AutVol.CheckState = CheckState.Unchecked
                CPlayer.CheckBoxPly1AutVol.CheckState = CheckState.Unchecked
            End If
        Catch
        End Try
    End Sub

    Private Sub MuteCB1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MuteCB1.CheckedChanged
        Try
            If MuteCB1.CheckState = CheckState.Checked Then

                CPlayer.MuteCB1.CheckState = CheckState.Checked
            Else
                MuteCB1.CheckState = CheckState.Unchecked
                CPlayer.MuteCB1.CheckState = CheckState.Unchecked
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' This handler tests the Boolean Checked rather than CheckState, so an Indeterminate box turns
    ''' CPlayer's repeat on, while the two handlers above would set it to Unchecked.
    ''' </summary>
    Private Sub RepeatCB1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RepeatCB1.CheckedChanged
        Try
            If (RepeatCB1.Checked) Then
                CPlayer.RepeatCB1.Checked = True
            Else
                CPlayer.RepeatCB1.Checked = False
            End If
        Catch
        End Try
    End Sub

End Class

' Resets the layout of controls on the CPlayer form and lets the user pick an image for the menu's
' side boxes. Each handler acts only while CPlayer is visible and wraps its work in a Try whose
' empty Catch discards any exception. Because of that, a failing statement silently skips every
' statement after it in that handler. The two picture handlers share OpenFileDialog1 and pass the
' chosen path to CPlayer.SetGroupBackground, once for a box on this form and once for each of two
' CPlayer controls.
Option Compare Text
Imports System.Windows.Forms
Partial Public Class Menu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sends all eight list controls to the same point, (32, 375), so they overlap in one spot. If
    ''' the move of list 4 threw, lists 5 to 8 would keep their old places, because the Catch ends
    ''' the handler.
    ''' </summary>
    Private Sub ResetPlaylistsIL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetPlaylistsIL.Click
        Try

            ' When CPlayer is hidden, the handler does nothing, so no layout is changed on a form
            ' the user can't see.
            If CPlayer.Visible = True Then

                CPlayer.ChordsDJList1.Location = New Point(32, 375)
                CPlayer.ChordsDJList2.Location = New Point(32, 375)
                CPlayer.ChordsDJList3.Location = New Point(32, 375)
                CPlayer.ChordsDJList4.Location = New Point(32, 375)
                CPlayer.ChordsDJList5.Location = New Point(32, 375)
                CPlayer.ChordsDJList6.Location = New Point(32, 375)
                CPlayer.ChordsDJList7.Location = New Point(32, 375)
                CPlayer.ChordsDJList8.Location = New Point(32, 375)
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Moves the eight player groups to one shared point, (326, 155), without changing their size.
    ''' It then copies each group's current width and height into its matching playerW and playerH
    ''' fields, so those fields agree with the groups after the reset.
    ''' </summary>
    Private Sub ResetTPlyIL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetTPlyIL.Click
        Try


            If CPlayer.Visible = True Then


                CPlayer.PlayerGroup1.Location = New Point(326, 155)
                ' Width is an Integer written into Text, so VB converts it to its decimal string;
                ' a group 400 pixels wide shows "400".
                CPlayer.playerW1.Text = CPlayer.PlayerGroup1.Width
                CPlayer.playerH1.Text = CPlayer.PlayerGroup1.Height


                CPlayer.PlayerGroup2.Location = New Point(326, 155)
                CPlayer.playerW2.Text = CPlayer.PlayerGroup2.Width
                CPlayer.playerH2.Text = CPlayer.PlayerGroup2.Height


                CPlayer.PlayerGroup3.Location = New Point(326, 155)
                CPlayer.playerW3.Text = CPlayer.PlayerGroup3.Width
                CPlayer.playerH3.Text = CPlayer.PlayerGroup3.Height

                CPlayer.PlayerGroup4.Location = New Point(326, 155)
                CPlayer.playerW4.Text = CPlayer.PlayerGroup4.Width
                CPlayer.playerH4.Text = CPlayer.PlayerGroup4.Height


                CPlayer.PlayerGroup5.Location = New Point(326, 155)
                CPlayer.playerW5.Text = CPlayer.PlayerGroup5.Width
                CPlayer.playerH5.Text = CPlayer.PlayerGroup5.Height


                CPlayer.PlayerGroup6.Location = New Point(326, 155)
                CPlayer.playerW6.Text = CPlayer.PlayerGroup6.Width
                CPlayer.playerH6.Text = CPlayer.PlayerGroup6.Height


                CPlayer.PlayerGroup7.Location = New Point(326, 155)
                CPlayer.playerW7.Text = CPlayer.PlayerGroup7.Width
                CPlayer.playerH7.Text = CPlayer.PlayerGroup7.Height


                CPlayer.PlayerGroup8.Location = New Point(326, 155)
                CPlayer.playerW8.Text = CPlayer.PlayerGroup8.Width
                CPlayer.playerH8.Text = CPlayer.PlayerGroup8.Height

            End If

        Catch er As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Uses a different point from the lists, so screens and lists don't share a slot. A failing
    ''' move skips the remaining screens, as in the other reset handlers.
    ''' </summary>
    Private Sub ResetPlysViewers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetPlysViewers.Click
        Try
            If CPlayer.Visible = True Then

                ' The eight video screens go back to the one slot CPlayer's single-player views use,
                ' above the lists' slot at (32, 375), so they end up stacked on one another.
                CPlayer.cmplayer1.Location = New Point(32, 59)
                CPlayer.cmplayer2.Location = New Point(32, 59)
                CPlayer.cmplayer3.Location = New Point(32, 59)
                CPlayer.cmplayer4.Location = New Point(32, 59)
                CPlayer.cmplayer5.Location = New Point(32, 59)
                CPlayer.cmplayer6.Location = New Point(32, 59)
                CPlayer.cmplayer7.Location = New Point(32, 59)
                CPlayer.cmplayer8.Location = New Point(32, 59)
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The menu calls ControlReset's ScanBtn_Click directly and hands on its own sender and e, so
    ''' that handler runs with the CompactView item as its sender. The form is shown first, so it is
    ''' visible while the scan handler runs. Minimizing the menu comes last.
    ''' </summary>
    Private Sub CompactView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompactView.Click
        Try
            ' Puts the main controller in Collage III mode with ControlReset's Start button, and the
            ' menu is minimized.
            If CPlayer.Visible = True Then
                ControlReset.Show()
                ControlReset.ScanBtn_Click(sender, e)
                Me.WindowState = FormWindowState.Minimized
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Shows CPlayer's toolbar controls and lays most of them out in one row at y = 4.
    ''' IconProfSelect, IconSimpSelect, cmChangeSz, cmChangeSz2 and the five MainSel items are only
    ''' made visible and keep their current positions.
    ''' </summary>
    Private Sub ResetControlsIL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetControlsIL.Click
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

                ' The x positions rise left to right. A gap between SongFunctionAccessMnu at 208
                ' and oneplayerview at 283 leaves room before the view buttons.
                CPlayer.PicContrlsIcon.Location = New Point(4, 4)
                CPlayer.ViewAllFrontPictures.Location = New Point(28, 4)
                CPlayer.PicWebPanel.Location = New Point(52, 4)
                CPlayer.Functions.Location = New Point(131, 4)
                CPlayer.tracksInf.Location = New Point(158, 4)
                CPlayer.OpenMixingIcon.Location = New Point(182, 4)
                CPlayer.SongFunctionAccessMnu.Location = New Point(208, 4)

                ' The three view buttons are spaced evenly, 24 pixels apart: 283, 307, 331.
                CPlayer.oneplayerview.Location = New Point(283, 4)
                CPlayer.twoplayerview.Location = New Point(307, 4)
                CPlayer.eightplayerview.Location = New Point(331, 4)

                ' The steps between the playback buttons are uneven, from 26 to 30 pixels, for
                ' example 386 to 412 and then 412 to 442. Change these points one by one rather
                ' than by a fixed step.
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
                CPlayer.PlayNamePanelAccess.Location = New Point(800, 4)
                CPlayer.ViewPlayNamesPnl.Location = New Point(823, 4)
                CPlayer.CloseCollageM.Location = New Point(849, 4)

                ' Timer367 is stopped only after every earlier statement has succeeded. If any
                ' show or move throws, the timer keeps running.
                CPlayer.Timer367.Stop()

            End If

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Applies the picked file to the left-side box lsbox on this form and to IconSimpSelect and
    ''' cmChangeSz on CPlayer. Unlike the reset handlers, this one doesn't check whether CPlayer is
    ''' visible.
    ''' </summary>
    Private Sub ChangelfMpicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangelfMpicture.Click
        Try


            OpenFileDialog1.Title = "Collage Mania Menu Picture"

            ' The filter lists every file, so the dialog doesn't limit the choice by extension.
            OpenFileDialog1.Filter = "All Files |*.*"

            ' Reset on Cancel puts the dialog's properties, Title and Filter among them, back to
            ' their defaults. That is why both are set again before each ShowDialog.
            If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then

                OpenFileDialog1.Reset()

            Else


                ' The three calls run in order. If one throws, the Catch skips the rest, so the
                ' later controls keep their old backgrounds.
                CPlayer.SetGroupBackground(lsbox, OpenFileDialog1.FileName)
                CPlayer.SetGroupBackground(CPlayer.IconSimpSelect, OpenFileDialog1.FileName)
                CPlayer.SetGroupBackground(CPlayer.cmChangeSz, OpenFileDialog1.FileName)

            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the left-side handler for the right side: rsbox on this form, plus cmChangeSz2 and
    ''' IconProfSelect on CPlayer. It reuses the same OpenFileDialog1 and the same Title and Filter.
    ''' </summary>
    Private Sub ChangeRtMPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeRtMPicture.Click
        Try


            OpenFileDialog1.Title = "Collage Mania Menu Picture"

            OpenFileDialog1.Filter = "All Files |*.*"

            If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then

                OpenFileDialog1.Reset()

            Else

                ' The order matters in the same way as on the left side. An exception in the rsbox
                ' call leaves both CPlayer controls unchanged.
                CPlayer.SetGroupBackground(rsbox, OpenFileDialog1.FileName)
                CPlayer.SetGroupBackground(CPlayer.cmChangeSz2, OpenFileDialog1.FileName)
                CPlayer.SetGroupBackground(CPlayer.IconProfSelect, OpenFileDialog1.FileName)

            End If


        Catch
        End Try
    End Sub


    Private Sub StartFromVideo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartFromVideo.CheckedChanged

        Try

            If StartFromVideo.CheckState = CheckState.Checked Then

            End If

        Catch

        End Try
    End Sub

End Class

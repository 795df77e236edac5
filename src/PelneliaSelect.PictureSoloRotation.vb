' Drives the form's timed display and playback rotation by reaching into other forms (the
' CreatePic windows, PLAYLISTCOLOR, PlayerControl, CPlayer) rather than holding state of its own.
' On each tick, Timer8 re-reads its interval from VideoTimng and maximizes a randomly chosen
' window alongside CreatePic1. On each tick, Timer9 loads a random entry from
' PlayerControl.ListBox1 into CreatePic2's player whenever that player is not playing. Both timers
' read the HideWOrld check box to show or hide CreatePic18. The check-box handlers persist list
' selections to My.Settings, and the two buttons stop or start CPlayer's Timer197; every handler
' swallows its exceptions, so a failure simply ends that call early.
Partial Public Class PelneliaSelect
    Inherits System.Windows.Forms.Form

    Private Sub Timer8_Tick(sender As Object, e As EventArgs) Handles Timer8.Tick
        Try
            ' The interval is recomputed on every tick, so an edit to VideoTimng takes effect from
            ' the next period: "5" gives 5000 ms. Text that does not convert to a number throws
            ' here, and the outer Catch then skips the rest of this tick, leaving the window
            ' layout unchanged.
            Me.Timer8.Interval = Me.VideoTimng.Text * 1000
            ' Unlike Timer9, this hides or shows the inner CreatePictureBox1 as well as the
            ' CreatePic18 form itself.
            If Me.HideWOrld.CheckState = CheckState.Checked Then
                CreatePic18.Visible = False
                CreatePic18.CreatePictureBox1.Visible = False
            Else
                CreatePic18.Visible = True
                CreatePic18.CreatePictureBox1.Visible = True
            End If
            Dim aRandomNumber As Integer
            ' A new Random is built on every tick and seeded from a fresh GUID's hash, so two
            ' generators created close together in time still get different seeds.
            Dim myFactory As New System.Random(Guid.NewGuid().GetHashCode())
            ' Next's upper bound is exclusive, so this yields 1 to 8. Across those eight values
            ' CreatePic17, CreatePic15 and CreatePic9 each win two of them (a quarter each), while
            ' CreatePic16 and PLAYLISTCOLOR win one each (an eighth each).
            aRandomNumber = myFactory.Next(1, 9)
            ' Every branch follows the same pattern: maximize one chosen window plus CreatePic1,
            ' then minimize the other candidates and CreatePic5 to CreatePic8. CreatePic1 is
            ' therefore maximized on every tick, and CreatePic5 to CreatePic8 are minimized on
            ' every tick.
            If aRandomNumber = 1 Then
                ' If any assignment in this inner Try throws, the rest of this branch's
                ' assignments are skipped, leaving some windows in their previous state, but the
                ' timer keeps running.
                Try
                    CreatePic16.WindowState = FormWindowState.Maximized
                    CreatePic1.WindowState = FormWindowState.Maximized
                    CreatePic15.WindowState = FormWindowState.Minimized
                    CreatePic17.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    CreatePic9.WindowState = FormWindowState.Minimized
                    CreatePic5.WindowState = FormWindowState.Minimized
                    CreatePic6.WindowState = FormWindowState.Minimized
                    CreatePic7.WindowState = FormWindowState.Minimized
                    CreatePic8.WindowState = FormWindowState.Minimized
                Catch
                End Try

            ElseIf aRandomNumber = 2 Then
                Try
                    CreatePic15.WindowState = FormWindowState.Maximized
                    CreatePic1.WindowState = FormWindowState.Maximized
                    CreatePic16.WindowState = FormWindowState.Minimized
                    CreatePic17.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    CreatePic9.WindowState = FormWindowState.Minimized
                    CreatePic5.WindowState = FormWindowState.Minimized
                    CreatePic6.WindowState = FormWindowState.Minimized
                    CreatePic7.WindowState = FormWindowState.Minimized
                    CreatePic8.WindowState = FormWindowState.Minimized
                Catch
                End Try

            ElseIf aRandomNumber = 3 Then
                Try
                    CreatePic17.WindowState = FormWindowState.Maximized
                    CreatePic1.WindowState = FormWindowState.Maximized
                    CreatePic16.WindowState = FormWindowState.Minimized
                    CreatePic15.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    CreatePic9.WindowState = FormWindowState.Minimized
                    CreatePic5.WindowState = FormWindowState.Minimized
                    CreatePic6.WindowState = FormWindowState.Minimized
                    CreatePic7.WindowState = FormWindowState.Minimized
                    CreatePic8.WindowState = FormWindowState.Minimized
                Catch
                End Try

            ElseIf aRandomNumber = 4 Then
                Try
                    PLAYLISTCOLOR.WindowState = FormWindowState.Maximized
                    CreatePic1.WindowState = FormWindowState.Maximized
                    CreatePic16.WindowState = FormWindowState.Minimized
                    CreatePic15.WindowState = FormWindowState.Minimized
                    CreatePic17.WindowState = FormWindowState.Minimized
                    CreatePic9.WindowState = FormWindowState.Minimized
                    CreatePic5.WindowState = FormWindowState.Minimized
                    CreatePic6.WindowState = FormWindowState.Minimized
                    CreatePic7.WindowState = FormWindowState.Minimized
                    CreatePic8.WindowState = FormWindowState.Minimized
                Catch
                End Try

            ElseIf aRandomNumber = 5 Then
                Try
                    CreatePic9.WindowState = FormWindowState.Maximized
                    CreatePic1.WindowState = FormWindowState.Maximized
                    CreatePic16.WindowState = FormWindowState.Minimized
                    CreatePic15.WindowState = FormWindowState.Minimized
                    CreatePic17.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    CreatePic5.WindowState = FormWindowState.Minimized
                    CreatePic6.WindowState = FormWindowState.Minimized
                    CreatePic7.WindowState = FormWindowState.Minimized
                    CreatePic8.WindowState = FormWindowState.Minimized
                Catch
                End Try

            ElseIf aRandomNumber = 6 Then
                Try
                    CreatePic17.WindowState = FormWindowState.Maximized
                    CreatePic1.WindowState = FormWindowState.Maximized
                    CreatePic16.WindowState = FormWindowState.Minimized
                    CreatePic15.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    CreatePic9.WindowState = FormWindowState.Minimized
                    CreatePic5.WindowState = FormWindowState.Minimized
                    CreatePic6.WindowState = FormWindowState.Minimized
                    CreatePic7.WindowState = FormWindowState.Minimized
                    CreatePic8.WindowState = FormWindowState.Minimized
                Catch
                End Try

            ElseIf aRandomNumber = 7 Then
                Try
                    CreatePic15.WindowState = FormWindowState.Maximized
                    CreatePic1.WindowState = FormWindowState.Maximized
                    CreatePic16.WindowState = FormWindowState.Minimized
                    CreatePic17.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    CreatePic9.WindowState = FormWindowState.Minimized
                    CreatePic5.WindowState = FormWindowState.Minimized
                    CreatePic6.WindowState = FormWindowState.Minimized
                    CreatePic7.WindowState = FormWindowState.Minimized
                    CreatePic8.WindowState = FormWindowState.Minimized
                Catch
                End Try

            ElseIf aRandomNumber = 8 Then
                Try
                    CreatePic9.WindowState = FormWindowState.Maximized
                    CreatePic1.WindowState = FormWindowState.Maximized
                    CreatePic16.WindowState = FormWindowState.Minimized
                    CreatePic15.WindowState = FormWindowState.Minimized
                    CreatePic17.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    CreatePic5.WindowState = FormWindowState.Minimized
                    CreatePic6.WindowState = FormWindowState.Minimized
                    CreatePic7.WindowState = FormWindowState.Minimized
                    CreatePic8.WindowState = FormWindowState.Minimized
                Catch
                End Try

            ElseIf aRandomNumber = 9 Then
                Try
                    CreatePic16.WindowState = FormWindowState.Maximized
                    CreatePic1.WindowState = FormWindowState.Maximized
                    CreatePic15.WindowState = FormWindowState.Minimized
                    CreatePic17.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    CreatePic9.WindowState = FormWindowState.Minimized
                    CreatePic5.WindowState = FormWindowState.Minimized
                    CreatePic6.WindowState = FormWindowState.Minimized
                    CreatePic7.WindowState = FormWindowState.Minimized
                    CreatePic8.WindowState = FormWindowState.Minimized
                Catch
                End Try

            End If

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' This handler runs on both checking and unchecking VidNone, so either action clears every
    ''' other mode check box. Each of those Checked changes can raise that box's own CheckedChanged
    ''' handler.
    ''' </summary>
    Private Sub VidNone_CheckedChanged(sender As Object, e As EventArgs) Handles VidNone.CheckedChanged
        Try
            MultipleVideoView.Checked = False
            VideoSolo.Checked = False
            VideoMix.Checked = False
            VideoWeb.Checked = False
            MaxiMode.Checked = False
            PictureSolo.Checked = False
            DeskMix.Checked = False
            VideoDeskMix.Checked = False
            ' Form.Opacity is a fraction from 0 to 1. WinForms caps larger values, so 100 makes
            ' each of these windows fully opaque.
            CreatePic5.Opacity = 100
            CreatePic8.Opacity = 100
            CreatePic2.Opacity = 100
            CreatePic3.Opacity = 100
            CreatePic17.Opacity = 100
            PLAYLISTCOLOR.Opacity = 100

        Catch ex As Exception
        End Try

    End Sub

    Private Sub Timer9_Tick(sender As Object, e As EventArgs) Handles Timer9.Tick
        Try
            ' Only the CreatePic18 form is toggled here. Its CreatePictureBox1 follows HideWOrld
            ' only on Timer8's ticks.
            If Me.HideWOrld.CheckState = CheckState.Checked Then
                CreatePic18.Visible = False
            Else
                CreatePic18.Visible = True
            End If
            ' A playing track is left untouched. Every other state, including paused, waiting,
            ' undefined and anything else such as stopped or ended, is treated as needing a new
            ' random track, so a track paused by the user is replaced on the next tick.
            If CreatePic2.cmplayer1.playState = WMPLib.WMPPlayState.wmppsPlaying Then
            ElseIf CreatePic2.cmplayer1.playState = WMPLib.WMPPlayState.wmppsPaused Then
                ' The URL is cleared before the new one is set, so if picking an entry throws
                ' below, the player is left with no media rather than the old track.
                CreatePic2.cmplayer1.URL = Nothing
                ' Only the paused case calls Refresh after clearing. The other branches otherwise
                ' repeat the same pick-and-load steps.
                CreatePic2.cmplayer1.Refresh()
                Dim myFactory As New System.Random(Guid.NewGuid().GetHashCode())
                Dim myMaxNumber As Integer
                myMaxNumber = (PlayerControl.ListBox1.Items.Count)
                Dim aRandomNumber As Integer
                ' Next(1, Count + 1) returns 1 to Count, and the line after shifts it to a
                ' zero-based index: with 5 items this yields 1 to 5, selecting index 0 to 4. With
                ' an empty list, Next(1, 1) returns 1, so setting index 0 throws and the Catch
                ' leaves the URL cleared.
                aRandomNumber = myFactory.Next(1, myMaxNumber + 1)
                PlayerControl.ListBox1.SelectedIndex = aRandomNumber - 1
                ' The selected list item is assigned directly as the media URL, and the volume is
                ' then reapplied from TrackBar1 for the new media.
                CreatePic2.cmplayer1.URL = PlayerControl.ListBox1.SelectedItem
                CreatePic2.cmplayer1.settings.volume = Me.TrackBar1.Value
            ElseIf CreatePic2.cmplayer1.playState = WMPLib.WMPPlayState.wmppsWaiting Then
                CreatePic2.cmplayer1.URL = Nothing
                Dim myFactory As New System.Random(Guid.NewGuid().GetHashCode())
                Dim myMaxNumber As Integer
                myMaxNumber = (PlayerControl.ListBox1.Items.Count)
                Dim aRandomNumber As Integer
                aRandomNumber = myFactory.Next(1, myMaxNumber + 1)
                PlayerControl.ListBox1.SelectedIndex = aRandomNumber - 1
                CreatePic2.cmplayer1.URL = PlayerControl.ListBox1.SelectedItem
                CreatePic2.cmplayer1.settings.volume = Me.TrackBar1.Value
            ElseIf CreatePic2.cmplayer1.playState = WMPLib.WMPPlayState.wmppsUndefined Then
                CreatePic2.cmplayer1.URL = Nothing
                Dim myFactory As New System.Random(Guid.NewGuid().GetHashCode())
                Dim myMaxNumber As Integer
                myMaxNumber = (PlayerControl.ListBox1.Items.Count)
                Dim aRandomNumber As Integer
                aRandomNumber = myFactory.Next(1, myMaxNumber + 1)
                PlayerControl.ListBox1.SelectedIndex = aRandomNumber - 1
                CreatePic2.cmplayer1.URL = PlayerControl.ListBox1.SelectedItem
                CreatePic2.cmplayer1.settings.volume = Me.TrackBar1.Value
            Else
                CreatePic2.cmplayer1.URL = Nothing
                Dim myFactory As New System.Random(Guid.NewGuid().GetHashCode())
                Dim myMaxNumber As Integer
                myMaxNumber = (PlayerControl.ListBox1.Items.Count)
                Dim aRandomNumber As Integer
                aRandomNumber = myFactory.Next(1, myMaxNumber + 1)
                PlayerControl.ListBox1.SelectedIndex = aRandomNumber - 1
                CreatePic2.cmplayer1.URL = PlayerControl.ListBox1.SelectedItem
                CreatePic2.cmplayer1.settings.volume = Me.TrackBar1.Value
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Checking RepeatVid2 saves PlayerControl.ListBox2's current selection to soundsel2, and
    ''' unchecking it clears and saves that setting. If no entry is selected while the list has
    ''' items, SelectedItem is Nothing and Nothing is stored.
    ''' </summary>
    Private Sub RepeatVid2_CheckedChanged(sender As Object, e As EventArgs) Handles RepeatVid2.CheckedChanged
        Try
            If Me.RepeatVid2.CheckState = CheckState.Checked Then
                If PlayerControl.ListBox2.Items.Count > 0 Then
                    Dim listindex As String = PlayerControl.ListBox2.SelectedItem
                    My.Settings.soundsel2 = listindex
                    My.Settings.Save()
                Else
                    ' Unchecking here re-enters this same handler through the Else branch, which
                    ' also clears soundsel2 and saves it. Trying to check the box with an empty
                    ' list therefore leaves both the box and the setting cleared.
                    Me.RepeatVid2.CheckState = CheckState.Unchecked

                End If

            Else
                My.Settings.soundsel2 = Nothing
                My.Settings.Save()

            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Follows the same rules as RepeatVid2, applied to PlayerControl.ListBox3 and the soundsel3
    ''' setting.
    ''' </summary>
    Private Sub RepeatVid3_CheckedChanged(sender As Object, e As EventArgs) Handles RepeatVid3.CheckedChanged
        Try
            If Me.RepeatVid3.CheckState = CheckState.Checked Then
                If PlayerControl.ListBox3.Items.Count > 0 Then
                    Dim listindex As String = PlayerControl.ListBox3.SelectedItem
                    My.Settings.soundsel3 = listindex
                    My.Settings.Save()
                Else
                    ' Re-enters this handler unchecked, so soundsel3 is cleared and saved as well.
                    Me.RepeatVid3.CheckState = CheckState.Unchecked

                End If

            Else
                My.Settings.soundsel3 = Nothing
                My.Settings.Save()

            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Follows the same rules as RepeatVid2, applied to PlayerControl.ListBox4 and the soundsel4
    ''' setting.
    ''' </summary>
    Private Sub RepeatVid4_CheckedChanged(sender As Object, e As EventArgs) Handles RepeatVid4.CheckedChanged
        Try
            If Me.RepeatVid4.CheckState = CheckState.Checked Then
                If PlayerControl.ListBox4.Items.Count > 0 Then
                    Dim listindex As String = PlayerControl.ListBox4.SelectedItem
                    My.Settings.soundsel4 = listindex
                    My.Settings.Save()
                Else
                    ' Re-enters this handler unchecked, so soundsel4 is cleared and saved as well.
                    Me.RepeatVid4.CheckState = CheckState.Unchecked

                End If

            Else
                My.Settings.soundsel4 = Nothing
                My.Settings.Save()

            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Refreshes CPlayer's count label from PictureListBox9 before stopping Timer197, so the label
    ''' shows the list size at the moment of pausing.
    ''' </summary>
    Private Sub PicPause_Click(sender As Object, e As EventArgs) Handles PicPause.Click
        Try
            CPlayer.PiclistboxLbQty9.Text = CStr(CPlayer.PictureListBox9.Items.Count)
            CPlayer.Timer197.Stop()
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Refreshes the same count label and then starts Timer197 again. Calling Start on a timer that
    ''' is already running just leaves it enabled.
    ''' </summary>
    Private Sub PicStart_Click(sender As Object, e As EventArgs) Handles PicStart.Click
        Try
            CPlayer.PiclistboxLbQty9.Text = CStr(CPlayer.PictureListBox9.Items.Count)
            CPlayer.Timer197.Start()
        Catch
        End Try

    End Sub

End Class

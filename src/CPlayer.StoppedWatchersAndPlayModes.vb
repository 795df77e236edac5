' Pauses players 5 to 8, runs the random-play timers for players 1 to 8, opens and closes every
' player group at once, and keeps the DJ mode checkboxes exclusive of each other. Timer66 to
' Timer72 each wait for their player to reach the stopped state. They then load a randomly chosen
' list item, optionally start opening that player's group, start a follow-up timer (Timer74 to
' Timer80), and stop themselves. Each follow-up timer waits for the stopped state again and calls
' randomplyer once. The randomnum text box is shared scratch space that every pick timer writes to
' and reads back.
Option Compare Text
Imports System.Threading
Imports System.Threading.Thread
Imports System.Timers
Imports System.Media
Imports WMPLib
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form
#Region "Pause5_Click"
    ''' <summary>
    ''' Pauses player 5 and swaps its buttons to the paused layout, both here and on the separate
    ''' Player5 window when that window is shown.
    ''' </summary>
    Public Sub Pause5_Click(sender As Object, e As EventArgs) Handles Pause5.Click
        Try
            ' A stopped player has nothing to pause, so the handler leaves the buttons alone
            ' rather than show Unpause for a track that is not loaded or playing.
            If cmplayer5.playState = WMPLib.WMPPlayState.wmppsStopped Then
                Return
            End If
            ' Unpause5 is shown before pause() is called, so if pause() throws, the empty Catch
            ' leaves Unpause5 visible while the player may still be playing.
            Unpause5.Visible = True
            cmplayer5.Ctlcontrols.pause()
            ' The Player5 window's Unpause, Play and Pause buttons are only changed while that
            ' window is visible; a hidden window keeps whatever state it had until something else
            ' updates it.
            If My.Forms.Player5.Visible = True Then

                My.Forms.Player5.MainUnpause.Visible = True
                My.Forms.Player5.MainPlay.Visible = False
                My.Forms.Player5.MainPause.Visible = False

            End If
        Catch
        End Try
    End Sub
#End Region
#Region "Pause6_Click"
    ''' <summary>
    ''' Same steps as Pause5_Click, applied to player 6 and the Player6 window.
    ''' </summary>
    Public Sub Pause6_Click(sender As Object, e As EventArgs) Handles Pause6.Click
        Try
            If cmplayer6.playState = WMPLib.WMPPlayState.wmppsStopped Then
                Return
            End If
            Unpause6.Visible = True
            cmplayer6.Ctlcontrols.pause()
            If My.Forms.Player6.Visible = True Then

                My.Forms.Player6.MainUnpause.Visible = True
                My.Forms.Player6.MainPlay.Visible = False
                My.Forms.Player6.MainPause.Visible = False

            End If
        Catch
        End Try
    End Sub
#End Region
#Region "Pause7_Click"
    ''' <summary>
    ''' Same steps as Pause5_Click, applied to player 7 and the Player7 window.
    ''' </summary>
    Public Sub Pause7_Click(sender As Object, e As EventArgs) Handles Pause7.Click
        Try
            If cmplayer7.playState = WMPLib.WMPPlayState.wmppsStopped Then
                Return
            End If
            Unpause7.Visible = True
            cmplayer7.Ctlcontrols.pause()
            If My.Forms.Player7.Visible = True Then

                My.Forms.Player7.MainUnpause.Visible = True
                My.Forms.Player7.MainPlay.Visible = False
                My.Forms.Player7.MainPause.Visible = False

            End If
        Catch
        End Try
    End Sub
#End Region
#Region "Pause8_Click"
    ''' <summary>
    ''' Same steps as the other pause handlers for player 8, except that the extra window is reached
    ''' through PlayerOcho instead of a My.Forms default instance.
    ''' </summary>
    Public Sub Pause8_Click(sender As Object, e As EventArgs) Handles Pause8.Click
        Try
            If cmplayer8.playState = WMPLib.WMPPlayState.wmppsStopped Then
                Return
            End If
            Unpause8.Visible = True
            cmplayer8.Ctlcontrols.pause()
            ' The visibility check and button swap act only on the form object held in PlayerOcho,
            ' so another Player8 instance would not be updated.
            If PlayerOcho.Visible = True Then

                PlayerOcho.MainUnpause.Visible = True
                PlayerOcho.MainPlay.Visible = False
                PlayerOcho.MainPause.Visible = False

            End If
        Catch
        End Try
    End Sub
#End Region

#Region "Timer66 tick"
    ''' <summary>
    ''' Polls player 2 and, once it stops, loads a random entry from ChordsDJList2 and stops
    ''' polling. Every exception is swallowed before Timer66.Stop runs, so a failed tick leaves the
    ''' timer running and the whole pick is retried on the next tick.
    ''' </summary>
    Public Sub Timer66_Tick(sender As Object, e As EventArgs) Handles Timer66.Tick
        Try
            Dim last As Integer = ChordsDJList2.SelectedIndex
            ' Nothing happens on a tick while player 2 is playing, paused or in any other
            ' non-stopped state.
            If cmplayer2.playState = WMPLib.WMPPlayState.wmppsStopped Then
                ' The track counter shows the list size; assigning an Integer to Text converts it
                ' to its string form.
                trackPlayer2.Text = ChordsDJList2.Items.Count
                ' String-minus-number arithmetic converts the Notplay text to a number first; "7"
                ' gives "6". Non-numeric text throws InvalidCastException here, which aborts the
                ' tick before a track is chosen.
                trackPlayer2Played.Text = trackPlayer2Notplay.Text - 1
                ' Each tick builds a new generator seeded from a fresh GUID hash, so two
                ' generators created within the same clock tick do not repeat each other's
                ' sequence.
                Dim generator As New Random(Guid.NewGuid().GetHashCode())
                ' With an empty list Count is 0, so the index set below is out of range and throws
                ' ArgumentOutOfRangeException. With one item Next(1, 2) returns 1.
                Dim high As Integer = ChordsDJList2.Items.Count
                ' The upper bound of Next is exclusive, so num runs from 1 to Count inclusive.
                ' With 5 items, Next(1, 6) can give 4.
                Dim num As Integer = generator.Next(1, high + 1)
                randomnum.Text = num
                ' The number goes through the shared randomnum text box and back through CInt,
                ' then 1 is subtracted for the zero-based index. The 4 from the example becomes
                ' SelectedIndex 3, the fourth item.
                ChordsDJList2.SelectedIndex = CInt(randomnum.Text()) - 1
                ' Volume is copied from TrackBar2 before the URL is assigned, so the new track
                ' starts at the slider's level.
                cmplayer2.settings.volume = TrackBar2.Value
                ' SelectedItem is the list entry itself and is used directly as the media path or
                ' address to load.
                cmplayer2.URL = ChordsDJList2.SelectedItem
                ' Any group height other than exactly 195 leads to the open sequence; a height of
                ' 38, for example, enters this branch. Timer74 and Timer8 are started only inside
                ' this branch, so at height 195 neither is started from here.
                If PlayerGroup2.Height <> 195 Then
                    ' The group is animated open only when AutoOpenPlayers is ticked. The arrow
                    ' swap (Groupdown hidden, GroupUp shown) and Timer52 match the player 2 step
                    ' in OpenAllPlayerGrps_Click.
                    If AutoOpenPlayers.Checked = True Then
                        Groupdown2.Visible = False
                        Timer52.Enabled = True
                        GroupUp2.Visible = True
                    End If
                    Timer74.Start()
                    Timer8.Start()
                End If
                ' playselec2 is shown whether or not the group was opened; Timer66 is then stopped
                ' so only one random track is loaded per start.
                playselec2.Visible = True
                Timer66.Stop()
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region
#Region "Timer67 tick"
    ''' <summary>
    ''' Same pick sequence as Timer66_Tick for player 3 and ChordsDJList3, using Timer54 to open and
    ''' Timer75 and Timer9 as follow-ups.
    ''' </summary>
    Public Sub Timer67_Tick(sender As Object, e As EventArgs) Handles Timer67.Tick
        Try
            Dim last As Integer = ChordsDJList3.SelectedIndex
            If cmplayer3.playState = WMPLib.WMPPlayState.wmppsStopped Then
                trackPlayer3.Text = ChordsDJList3.Items.Count
                ' As with player 2, the played counter receives the Notplay value minus one, and
                ' Notplay itself is left unchanged.
                trackPlayer3Played.Text = trackPlayer3Notplay.Text - 1
                Dim generator As New Random(Guid.NewGuid().GetHashCode())
                Dim high As Integer = ChordsDJList3.Items.Count
                Dim num As Integer = generator.Next(1, high + 1)
                randomnum.Text = num
                ChordsDJList3.SelectedIndex = CInt(randomnum.Text()) - 1
                cmplayer3.settings.volume = TrackBar3.Value
                cmplayer3.URL = ChordsDJList3.SelectedItem
                If PlayerGroup3.Height <> 195 Then
                    If AutoOpenPlayers.Checked = True Then
                        Groupdown3.Visible = False
                        Timer54.Enabled = True
                        GroupUp3.Visible = True
                    End If
                    Timer75.Start()
                    Timer9.Start()
                End If
                playselec3.Visible = True
                Timer67.Stop()
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region
#Region "Timer"
    ''' <summary>
    ''' Same pick sequence for player 4 and ChordsDJList4, using Timer56 to open and Timer76 and
    ''' Timer10 as follow-ups.
    ''' </summary>
    Public Sub Timer68_Tick(sender As Object, e As EventArgs) Handles Timer68.Tick
        Try
            Dim last As Integer = ChordsDJList4.SelectedIndex
            If cmplayer4.playState = WMPLib.WMPPlayState.wmppsStopped Then
                trackPlayer4.Text = ChordsDJList4.Items.Count
                trackPlayer4Played.Text = trackPlayer4Notplay.Text - 1
                Dim generator As New Random(Guid.NewGuid().GetHashCode())
                Dim high As Integer = ChordsDJList4.Items.Count
                Dim num As Integer = generator.Next(1, high + 1)
                randomnum.Text = num
                ChordsDJList4.SelectedIndex = CInt(randomnum.Text()) - 1
                cmplayer4.settings.volume = TrackBar4.Value
                cmplayer4.URL = ChordsDJList4.SelectedItem
                If PlayerGroup4.Height <> 195 Then
                    If AutoOpenPlayers.Checked = True Then
                        Groupdown4.Visible = False
                        Timer56.Enabled = True
                        GroupUp4.Visible = True
                    End If
                    Timer76.Start()
                    Timer10.Start()
                End If
                playselec4.Visible = True
                Timer68.Stop()
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region
#Region "Timer69 tick"
    ''' <summary>
    ''' Same pick sequence for player 5, using Timer58, Timer77 and Timer11.
    ''' </summary>
    Public Sub Timer69_Tick(sender As Object, e As EventArgs) Handles Timer69.Tick
        Try
            Dim last As Integer = ChordsDJList5.SelectedIndex
            If cmplayer5.playState = WMPLib.WMPPlayState.wmppsStopped Then
                trackPlayer5.Text = ChordsDJList5.Items.Count
                ' For this player the Notplay counter itself is decremented, so every successful
                ' tick lowers it by one; "3" becomes "2".
                trackPlayer5Notplay.Text = trackPlayer5Notplay.Text - 1
                Dim generator As New Random(Guid.NewGuid().GetHashCode())
                Dim high As Integer = ChordsDJList5.Items.Count
                Dim num As Integer = generator.Next(1, high + 1)
                randomnum.Text = num
                ChordsDJList5.SelectedIndex = CInt(randomnum.Text()) - 1
                cmplayer5.settings.volume = TrackBar5.Value
                cmplayer5.URL = ChordsDJList5.SelectedItem
                If PlayerGroup5.Height <> 195 Then
                    If AutoOpenPlayers.Checked = True Then
                        Groupdown5.Visible = False
                        Timer58.Enabled = True
                        GroupUp5.Visible = True
                    End If
                    Timer77.Start()
                    Timer11.Start()
                End If
                playselec5.Visible = True
                Timer69.Stop()
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region
#Region "Timer70 tick"
    ''' <summary>
    ''' Same pick sequence for player 6, using Timer60, Timer78 and Timer12, and decrementing
    ''' trackPlayer6Notplay in place.
    ''' </summary>
    Public Sub Timer70_Tick(sender As Object, e As EventArgs) Handles Timer70.Tick
        Try
            Dim last As Integer = ChordsDJList6.SelectedIndex
            If cmplayer6.playState = WMPLib.WMPPlayState.wmppsStopped Then
                trackPlayer6.Text = ChordsDJList6.Items.Count
                trackPlayer6Notplay.Text = trackPlayer6Notplay.Text - 1
                Dim generator As New Random(Guid.NewGuid().GetHashCode())
                Dim high As Integer = ChordsDJList6.Items.Count
                Dim num As Integer = generator.Next(1, high + 1)
                randomnum.Text = num
                ChordsDJList6.SelectedIndex = CInt(randomnum.Text()) - 1
                cmplayer6.settings.volume = TrackBar6.Value
                cmplayer6.URL = ChordsDJList6.SelectedItem
                If PlayerGroup6.Height <> 195 Then
                    If AutoOpenPlayers.Checked = True Then
                        Groupdown6.Visible = False
                        Timer60.Enabled = True
                        GroupUp6.Visible = True
                    End If
                    Timer78.Start()
                    Timer12.Start()
                End If
                playselec6.Visible = True
                Timer70.Stop()
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region
#Region "Timer71 tick"
    ''' <summary>
    ''' Same pick sequence for player 7, using Timer62 and Timer79, and decrementing
    ''' trackPlayer7Notplay in place.
    ''' </summary>
    Public Sub Timer71_Tick(sender As Object, e As EventArgs) Handles Timer71.Tick
        Try
            Dim last As Integer = ChordsDJList7.SelectedIndex
            If cmplayer7.playState = WMPLib.WMPPlayState.wmppsStopped Then
                trackPlayer7.Text = ChordsDJList7.Items.Count
                trackPlayer7Notplay.Text = trackPlayer7Notplay.Text - 1
                Dim generator As New Random(Guid.NewGuid().GetHashCode())
                Dim high As Integer = ChordsDJList7.Items.Count
                Dim num As Integer = generator.Next(1, high + 1)
                randomnum.Text = num
                ChordsDJList7.SelectedIndex = CInt(randomnum.Text()) - 1
                cmplayer7.settings.volume = TrackBar7.Value
                cmplayer7.URL = ChordsDJList7.SelectedItem
                If PlayerGroup7.Height <> 195 Then
                    If AutoOpenPlayers.Checked = True Then
                        Groupdown7.Visible = False
                        Timer62.Enabled = True
                        GroupUp7.Visible = True
                    End If
                    Timer79.Start()
                    ' The second follow-up timer for player 7 is Timer19, not one that continues
                    ' the Timer8 to Timer12 series.
                    Timer19.Start()
                End If
                playselec7.Visible = True
                Timer71.Stop()
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region
#Region "Timer"
    ''' <summary>
    ''' Same pick sequence for player 8, using Timer64, Timer80 and Timer20, and decrementing
    ''' trackPlayer8Notplay in place.
    ''' </summary>
    Public Sub Timer72_Tick(sender As Object, e As EventArgs) Handles Timer72.Tick
        Try
            Dim last As Integer = ChordsDJList8.SelectedIndex
            If cmplayer8.playState = WMPLib.WMPPlayState.wmppsStopped Then
                trackPlayer8.Text = ChordsDJList8.Items.Count
                trackPlayer8Notplay.Text = trackPlayer8Notplay.Text - 1
                Dim generator As New Random(Guid.NewGuid().GetHashCode())
                Dim high As Integer = ChordsDJList8.Items.Count
                Dim num As Integer = generator.Next(1, high + 1)
                randomnum.Text = num
                ChordsDJList8.SelectedIndex = CInt(randomnum.Text()) - 1
                cmplayer8.settings.volume = TrackBar8.Value
                cmplayer8.URL = ChordsDJList8.SelectedItem
                If PlayerGroup8.Height <> 195 Then
                    If AutoOpenPlayers.Checked = True Then
                        Groupdown8.Visible = False
                        Timer64.Enabled = True
                        GroupUp8.Visible = True
                    End If
                    Timer80.Start()
                    Timer20.Start()
                End If
                playselec8.Visible = True
                Timer72.Stop()
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region
#Region "Timer73 tick"
    ''' <summary>
    ''' Player 1 takes a shorter route. Once it stops, this timer hands off straight to randomplyer
    ''' instead of choosing from ChordsDJList1 itself.
    ''' </summary>
    Public Sub Timer73_Tick(sender As Object, e As EventArgs) Handles Timer73.Tick
        Try
            Dim last As Integer = ChordsDJList1.SelectedIndex
            If cmplayer1.playState = WMPLib.WMPPlayState.wmppsStopped Then
                ' randomplyer runs before Timer73 is stopped, so an exception inside it skips the
                ' Stop call and it is called again on the next tick.
                randomplyer()
                playselec1.Visible = True
                ' Pause1 is hidden because player 1 is stopped at this point and there is nothing
                ' for it to pause.
                Me.Pause1.Visible = False
                Timer73.Stop()
            End If
        Catch
        End Try
    End Sub
#End Region
#Region "Timer74 tick"
    ''' <summary>
    ''' Follow-up to Timer66. Once player 2 reports stopped, randomplyer is called exactly once and
    ''' this timer stops itself.
    ''' </summary>
    Public Sub Timer74_Tick(sender As Object, e As EventArgs) Handles Timer74.Tick
        Try
            If cmplayer2.playState = WMPLib.WMPPlayState.wmppsStopped Then
                randomplyer()
                playselec2.Visible = True
                Timer74.Stop()
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region
#Region "Timer75 tick"
    ''' <summary>
    ''' Follow-up to Timer67: calls randomplyer once when player 3 stops, then stops.
    ''' </summary>
    Public Sub Timer75_Tick(sender As Object, e As EventArgs) Handles Timer75.Tick
        Try
            If cmplayer3.playState = WMPLib.WMPPlayState.wmppsStopped Then
                randomplyer()
                playselec3.Visible = True
                Timer75.Stop()
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region
#Region "Timer76 tick"
    ''' <summary>
    ''' Follow-up to Timer68: calls randomplyer once when player 4 stops, then stops.
    ''' </summary>
    Public Sub Timer76_Tick(sender As Object, e As EventArgs) Handles Timer76.Tick
        Try
            If cmplayer4.playState = WMPLib.WMPPlayState.wmppsStopped Then
                randomplyer()
                playselec4.Visible = True
                Timer76.Stop()
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region
#Region "Timer77 tick"
    ''' <summary>
    ''' Follow-up to Timer69: calls randomplyer once when player 5 stops, then stops.
    ''' </summary>
    Public Sub Timer77_Tick(sender As Object, e As EventArgs) Handles Timer77.Tick
        Try
            If cmplayer5.playState = WMPLib.WMPPlayState.wmppsStopped Then
                randomplyer()
                playselec5.Visible = True
                Timer77.Stop()
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region
#Region "Timer78 tick"
    ''' <summary>
    ''' Follow-up to Timer70: calls randomplyer once when player 6 stops, then stops.
    ''' </summary>
    Public Sub Timer78_Tick(sender As Object, e As EventArgs) Handles Timer78.Tick
        Try
            If cmplayer6.playState = WMPLib.WMPPlayState.wmppsStopped Then
                randomplyer()
                playselec6.Visible = True
                Timer78.Stop()
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region
#Region "Timer79 tick"
    ''' <summary>
    ''' Follow-up to Timer71: calls randomplyer once when player 7 stops, then stops.
    ''' </summary>
    Public Sub Timer79_Tick(sender As Object, e As EventArgs) Handles Timer79.Tick
        Try
            If cmplayer7.playState = WMPLib.WMPPlayState.wmppsStopped Then
                randomplyer()
                playselec7.Visible = True
                Timer79.Stop()
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region
#Region "Timer80 tick"
    ''' <summary>
    ''' Follow-up to Timer72: calls randomplyer once when player 8 stops, then stops.
    ''' </summary>
    Public Sub Timer80_Tick(sender As Object, e As EventArgs) Handles Timer80.Tick
        Try
            If cmplayer8.playState = WMPLib.WMPPlayState.wmppsStopped Then
                randomplyer()
                playselec8.Visible = True
                Timer80.Stop()
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region
#Region "OpenAllPlayerGrps_Click"
    ''' <summary>
    ''' Starts the open animation for every group whose ViewReprod box is checked. Each group uses
    ''' its even-numbered timer, Timer50 for group 1 up to Timer64 for group 8. Unlike the close
    ''' handler, it does not check the current height, so a group that is already open is started
    ''' again.
    ''' </summary>
    Public Sub OpenAllPlayerGrps_Click(sender As Object, e As EventArgs) Handles OpenAllPlayerGrps.Click

        Try
            ' Group 1's controls have no numeric suffix (Groupdown, GroupUp) while groups 2 to 8
            ' carry theirs. Hiding the down arrow and showing the up arrow marks the group as
            ' opening.
            If ViewReprod1.CheckState = CheckState.Checked Then
                Groupdown.Visible = False
                Timer50.Enabled = True
                GroupUp.Visible = True
            End If

            If ViewReprod2.CheckState = CheckState.Checked Then
                Groupdown2.Visible = False
                Timer52.Enabled = True
                GroupUp2.Visible = True
            End If
            If ViewReprod3.CheckState = CheckState.Checked Then
                Groupdown3.Visible = False
                Timer54.Enabled = True
                GroupUp3.Visible = True
            End If
            If ViewReprod4.CheckState = CheckState.Checked Then
                Groupdown4.Visible = False
                Timer56.Enabled = True
                GroupUp4.Visible = True
            End If
            If ViewReprod5.CheckState = CheckState.Checked Then
                Groupdown5.Visible = False
                Timer58.Enabled = True
                GroupUp5.Visible = True
            End If
            If ViewReprod6.CheckState = CheckState.Checked Then
                Groupdown6.Visible = False
                Timer60.Enabled = True
                GroupUp6.Visible = True
            End If
            If ViewReprod7.CheckState = CheckState.Checked Then
                Groupdown7.Visible = False
                Timer62.Enabled = True
                GroupUp7.Visible = True
            End If
            If ViewReprod8.CheckState = CheckState.Checked Then
                Groupdown8.Visible = False
                Timer64.Enabled = True
                GroupUp8.Visible = True
            End If
        Catch
        End Try
    End Sub
#End Region
#Region "CloseAllPlayerGrps_Click"
    ''' <summary>
    ''' Closes every checked group that is taller than 38, using the odd-numbered timers Timer51 to
    ''' Timer65. It reverses the arrow swap done by the open handler.
    ''' </summary>
    Public Sub CloseAllPlayerGrps_Click(sender As Object, e As EventArgs) Handles CloseAllPlayerGrps.Click

        Try
            If ViewReprod1.CheckState = CheckState.Checked Then
                ' Only groups taller than 38 are closed, which avoids restarting the close
                ' animation on a group that is already collapsed; a height of 38 or less is
                ' skipped.
                If PlayerGroup1.Height > 38 Then
                    GroupUp.Visible = False
                    Timer51.Enabled = True
                    Groupdown.Visible = True
                End If
            End If

            If ViewReprod2.CheckState = CheckState.Checked Then
                If PlayerGroup2.Height > 38 Then
                    GroupUp2.Visible = False
                    Timer53.Enabled = True
                    Groupdown2.Visible = True
                End If
            End If
            If ViewReprod3.CheckState = CheckState.Checked Then
                If PlayerGroup3.Height > 38 Then
                    GroupUp3.Visible = False
                    Timer55.Enabled = True
                    Groupdown3.Visible = True
                End If
            End If
            If ViewReprod4.CheckState = CheckState.Checked Then
                If PlayerGroup4.Height > 38 Then
                    GroupUp4.Visible = False
                    Timer57.Enabled = True
                    Groupdown4.Visible = True
                End If
            End If
            If ViewReprod5.CheckState = CheckState.Checked Then
                If PlayerGroup5.Height > 38 Then
                    GroupUp5.Visible = False
                    Timer59.Enabled = True
                    Groupdown5.Visible = True
                End If
            End If
            If ViewReprod6.CheckState = CheckState.Checked Then
                If PlayerGroup6.Height > 38 Then
                    GroupUp6.Visible = False
                    Timer61.Enabled = True
                    Groupdown6.Visible = True
                End If
            End If
            If ViewReprod7.CheckState = CheckState.Checked Then
                If PlayerGroup7.Height > 38 Then
                    GroupUp7.Visible = False
                    Timer63.Enabled = True
                    Groupdown7.Visible = True
                End If
            End If
            If ViewReprod8.CheckState = CheckState.Checked Then
                If PlayerGroup8.Height > 38 Then
                    GroupUp8.Visible = False
                    Timer65.Enabled = True
                    Groupdown8.Visible = True
                End If
            End If
        Catch
        End Try
    End Sub
#End Region
#Region "randomItems_CheckedChanged"
    ''' <summary>
    ''' Random mode excludes automatic DJ, random players and fade timing. Checking it disables
    ''' those three controls, and unchecking enables them again. The new state is copied to the
    ''' randomItems box on the Menu form.
    ''' </summary>
    Public Sub randomItems_CheckedChanged(sender As Object, e As EventArgs) Handles randomItems.CheckedChanged
        Try
            If randomItems.Checked = True Then
                AutomaticDJ.Enabled = False
                randomplayers.Enabled = False
                FadeOutInScnds.Enabled = False
                ' Only this handler copies its state to the Menu form; the AutomaticDJ and fade
                ' handlers change nothing there.
                My.Forms.Menu.randomItems.CheckState = CheckState.Checked
            Else
                AutomaticDJ.Enabled = True
                FadeOutInScnds.Enabled = True
                randomItems.Enabled = True
                randomplayers.Enabled = True
                My.Forms.Menu.randomItems.CheckState = CheckState.Unchecked
            End If
        Catch
        End Try
    End Sub
#End Region
#Region "AutomaticDJ_CheckedChanged"
    ''' <summary>
    ''' Automatic DJ mode ticks all eight ViewReprod boxes, so the open-all and close-all handlers
    ''' act on every group. It also disables the fade, random items and random players options while
    ''' it is on.
    ''' </summary>
    Public Sub AutomaticDJ_CheckedChanged(sender As Object, e As EventArgs) Handles AutomaticDJ.CheckedChanged
        Try
            If AutomaticDJ.Checked = True Then
                ' These boxes stay checked when AutomaticDJ is later unchecked; the Else branch
                ' only re-enables the other mode controls.
                ViewReprod1.CheckState = CheckState.Checked
                ViewReprod2.CheckState = CheckState.Checked
                ViewReprod3.CheckState = CheckState.Checked
                ViewReprod4.CheckState = CheckState.Checked
                ViewReprod5.CheckState = CheckState.Checked
                ViewReprod6.CheckState = CheckState.Checked
                ViewReprod7.CheckState = CheckState.Checked
                ViewReprod8.CheckState = CheckState.Checked
                FadeOutInScnds.Enabled = False
                randomItems.Enabled = False
                randomplayers.Enabled = False
            Else
                AutomaticDJ.Enabled = True
                FadeOutInScnds.Enabled = True
                randomItems.Enabled = True
                randomplayers.Enabled = True
            End If
        Catch
        End Try
    End Sub
#End Region
#Region "FadeInTime_CheckedChanged"
    ''' <summary>
    ''' Turning on fade timing forces volume control on and locks out the other modes. Turning it
    ''' off enables them again without clearing the volume checkbox or the seconds value.
    ''' </summary>
    Public Sub FadeInTime_CheckedChanged(sender As Object, e As EventArgs) Handles FadeOutInScnds.CheckedChanged
        Try
            If FadeOutInScnds.Checked = True Then
                CheckBoxVolumeControl.CheckState = CheckState.Checked
                AutomaticDJ.Enabled = False
                randomItems.Enabled = False
                randomplayers.Enabled = False
                ' Each time fade timing is checked, the seconds field is reset to "5", replacing
                ' whatever the user had typed.
                UserInputSeconds.Text = "5"
            Else
                AutomaticDJ.Enabled = True
                FadeOutInScnds.Enabled = True
                randomItems.Enabled = True
                randomplayers.Enabled = True
            End If
        Catch
        End Try
    End Sub
#End Region 
End Class

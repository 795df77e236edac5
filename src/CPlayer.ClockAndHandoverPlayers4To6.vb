' Runs decks 4, 5 and 6 of the player form on timer ticks and hands playback on to another deck
' near the end of each track. Each tick refreshes the clock and date labels and reads the deck's
' media length and position. It mirrors these to the progress bar and to second and minute labels,
' then counts the seconds left before the hand-off. When the fade option is checked and five
' seconds or fewer remain, or the user's lead-in seconds are used up, the tick starts a hand-off
' timer. It then moves on to the deck after it when that deck's list has a selection, and
' otherwise calls the routine for the deck before it. Small click and scroll handlers open the
' search panel, minimize windows, set volumes for decks 6 and 7 and show the opacity form.
Option Compare Text

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Tick handler for deck 4 (cmplayer4). Everything sits in one Try whose Catch is empty, so any
    ''' exception, such as a progress value out of range, silently ends the rest of this tick,
    ''' including the hand-off check.
    ''' </summary>
    Public Sub Timer10_Tick(sender As Object, e As EventArgs) Handles Timer10.Tick

        Try


            STimeLabel.Text = TimeOfDay

            DaTeLabel.Text = Today

            PicQuick4.BackgroundImage = My.Resources.media

            ' This one-step increment is replaced a few lines down, when Value is set from the
            ' real playback position.
            ProgressBar4.Increment(1)

            ' Assigning the Double duration and position to Integer rounds them to whole seconds.
            ' Example: a duration of 245.6 becomes 246.
            Dim maxGet4 As Integer = cmplayer4.currentMedia.duration
            Dim currentSongStatus As Integer = cmplayer4.Ctlcontrols.currentPosition

            ' Maximum is set before Value, so a position above the previous Maximum fits.
            ProgressBar4.Maximum = cmplayer4.currentMedia.duration
            ' A ProgressBar throws if Value is above Maximum, so a position past the reported
            ' duration ends the tick here through the outer Catch.
            ProgressBar4.Value = cmplayer4.Ctlcontrols.currentPosition

            ' Icons are only synced while the separate Player4 form is open.
            If My.Forms.Player4.Visible = True Then

                matchPlayersIcons()

            End If

            SongMaxSeconds4.Text = maxGet4
            SongsCurrentStatus4.Text = currentSongStatus

            ' Length in minutes, kept as a decimal fraction rather than minutes and seconds.
            ' Example: 246 seconds gives 4.1, shown as "4.10".
            Dim MaxSongtimeInMin4 As Decimal = CDec(CStr(maxGet4 / 60))
            SongsMinutes4.Text = FormatNumber((MaxSongtimeInMin4), 2)

            ' FormatNumber returns strings, and the division converts them back to numbers.
            ' Example: 246 seconds long at position 96 gives 4.1 - 1.6 = 2.5 minutes left, shown
            ' as "2.50".
            Dim MaxTimeLeft As Decimal = CDec(CStr((FormatNumber(maxGet4, 2) / 60) - (FormatNumber(currentSongStatus, 2) / 60)))

            songinMin4.Text = SongsMinutes4.Text
            songMinleft4.Text = FormatNumber((MaxTimeLeft), 2)
            SongsTimeLeft4.Text = songMinleft4.Text

            ' Whole seconds left. Example: 246 - 96 = 150. The text written to PlayStime4 is what
            ' the hand-off test below reads back.
            Dim romoveTimeMin4 As Integer = maxGet4 - currentSongStatus
            PlayStime4.Text = romoveTimeMin4

            ' Text fields are subtracted as numbers, and an empty or non-numeric UserInputSeconds
            ' counts as 0. Example: 120 seconds left and 10 entered gives 110,
            ' and the next deck fires once this reaches 0, i.e. with 10 seconds left.
            Dim finaltimePLAY4 As Integer = PlayStime4.Text - Val(UserInputSeconds.Text)
            ' fintimetxt4 holds the lead-in countdown that the ElseIf branch compares with zero.
            fintimetxt4.Text = finaltimePLAY4

            ' No hand-off happens at all unless the fade option is checked. Deck 4 then just plays
            ' to its end.
            If FadeOutInScnds.CheckState = CheckState.Checked Then

                ' The label text is converted to a number for this comparison. This test comes
                ' first, so with five or fewer seconds left this branch runs even when the lead-in
                ' countdown is also at or below zero. Nothing in this handler stops Timer10, so
                ' the branch repeats on each later tick while the condition holds.
                If PlayStime4.Text <= 5 Then

                    ' Both fade fields are set to 5, matching the five-second threshold just
                    ' tested.
                    FadeOverride.Text = 5
                    FadesInTime4.Text = "5"

                    ' CStr of a missing selection is an empty string, so an empty deck 5 list
                    ' routes the hand-off back to player3 and list 3. Otherwise it goes forward to
                    ' player5 and list 5.
                    If CStr(ChordsDJList5.SelectedItem) = "" Then
                        ' The timer starts before the inner Try, so it runs even if player3
                        ' throws.
                        Timer45.Start()
                        Try
                            player3()
                            SelectionRunning.Text = ChordsDJList3.SelectedItem
                            ' One-based track number for display. With no selection SelectedIndex
                            ' is -1, giving 0.
                            indexingNum1.Text = ChordsDJList3.SelectedIndex + 1

                            ' At a height of 195 the group is left as it is. At any other height,
                            ' and only with AutoOpenPlayers checked, the down icon is hidden, the
                            ' up icon shown and Timer54 enabled.
                            If PlayerGroup3.Height = 195 Then


                            Else

                                If AutoOpenPlayers.Checked = True Then
                                    Groupdown3.Visible = False
                                    Timer54.Enabled = True
                                    GroupUp3.Visible = True
                                End If

                            End If


                        Catch ex As Exception

                        End Try

                    Else

                        ' Forward hand-off to deck 5, mirroring the branch above with player5,
                        ' list 5, PlayerGroup5 and Timer58.
                        Timer45.Start()
                        Try
                            player5()
                            SelectionRunning.Text = ChordsDJList5.SelectedItem
                            indexingNum1.Text = ChordsDJList5.SelectedIndex + 1

                            If PlayerGroup5.Height = 195 Then


                            Else

                                If AutoOpenPlayers.Checked = True Then
                                    Groupdown5.Visible = False
                                    Timer58.Enabled = True
                                    GroupUp5.Visible = True
                                End If

                            End If
                        Catch ex As Exception

                        End Try

                    End If


                ElseIf fintimetxt4.Text <= 0 Then

                    ' Reached when more than five seconds remain but the lead-in countdown has run
                    ' out. Example: 8 seconds left and UserInputSeconds of 10 gives -2, so the
                    ' next deck starts 10 seconds before the end. The routing is the same as in
                    ' the five-second branch, minus the fade overrides.
                    If CStr(ChordsDJList5.SelectedItem) = "" Then
                        Timer45.Start()

                        Try
                            player3()
                            SelectionRunning.Text = ChordsDJList3.SelectedItem
                            indexingNum1.Text = ChordsDJList3.SelectedIndex + 1


                            If PlayerGroup3.Height = 195 Then

                            Else

                                If AutoOpenPlayers.Checked = True Then
                                    Groupdown3.Visible = False
                                    Timer54.Enabled = True
                                    GroupUp3.Visible = True
                                End If


                            End If

                        Catch ex As Exception

                        End Try


                    Else

                        ' Forward to deck 5 once the lead-in elapses, with Timer45 started first,
                        ' as above.
                        Timer45.Start()
                        Try
                            player5()
                            SelectionRunning.Text = ChordsDJList5.SelectedItem
                            indexingNum1.Text = ChordsDJList5.SelectedIndex + 1

                            If PlayerGroup5.Height = 195 Then

                            Else

                                If AutoOpenPlayers.Checked = True Then
                                    Groupdown5.Visible = False
                                    Timer58.Enabled = True
                                    GroupUp5.Visible = True
                                End If

                            End If

                        Catch ex As Exception

                        End Try


                    End If

                End If

            End If


        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Tick handler for deck 5 (cmplayer5). It follows the same steps as the deck 4 handler, but
    ''' its forward hand-off loads deck 6 directly instead of calling a player routine.
    ''' </summary>
    Public Sub Timer11_Tick(sender As Object, e As EventArgs) Handles Timer11.Tick

        Try

            STimeLabel.Text = TimeOfDay

            DaTeLabel.Text = Today

            PicQuick5.BackgroundImage = My.Resources.media

            ProgressBar5.Increment(1)


            ' Rounded to whole seconds on assignment, as in the deck 4 handler.
            Dim maxGet5 As Integer = cmplayer5.currentMedia.duration
            Dim currentSongStatus As Integer = cmplayer5.Ctlcontrols.currentPosition

            ProgressBar5.Maximum = cmplayer5.currentMedia.duration
            ' Throws when the position exceeds the duration, and the outer Catch then skips the
            ' rest of the tick.
            ProgressBar5.Value = cmplayer5.Ctlcontrols.currentPosition


            If My.Forms.Player5.Visible = True Then

                matchPlayersIcons()

            End If

            SongMaxSeconds5.Text = maxGet5
            SongsCurrentStatus5.Text = currentSongStatus

            Dim MaxSongtimeInMin5 As Decimal = CDec(CStr(maxGet5 / 60))
            SongsMinutes5.Text = FormatNumber((MaxSongtimeInMin5), 2)

            ' Minutes left as a fraction. Example: 300 seconds long at position 240 gives 5 - 4 =
            ' 1, shown as "1.00".
            Dim MaxTimeLeft As Decimal = CDec(CStr((FormatNumber(maxGet5, 2) / 60) - (FormatNumber(currentSongStatus, 2) / 60)))

            songinMin5.Text = SongsMinutes5.Text
            songMinleft5.Text = FormatNumber((MaxTimeLeft), 2)
            SongsTimeLeft5.Text = songMinleft5.Text

            Dim romoveTimeMin5 As Integer = maxGet5 - currentSongStatus
            PlayStime5.Text = romoveTimeMin5

            ' Example: 60 seconds left with 15 entered gives 45. The hand-off fires once this
            ' reaches 0, with 15 seconds left.
            Dim finaltimePLAY5 As Integer = PlayStime5.Text - Val(UserInputSeconds.Text)
            fintimetxt5.Text = finaltimePLAY5


            If FadeOutInScnds.CheckState = CheckState.Checked Then

                ' The five-second check wins over the lead-in check, and both fade fields are
                ' forced to 5.
                If PlayStime5.Text <= 5 Then

                    FadeOverride.Text = 5
                    FadesInTime5.Text = "5"

                    ' An empty deck 6 list sends the hand-off back to player4 and list 4. A
                    ' selection there is loaded straight into cmplayer6.
                    If CStr(ChordsDJList6.SelectedItem) = "" Then

                        Timer46.Start()
                        Try
                            player4()
                            SelectionRunning.Text = ChordsDJList4.SelectedItem
                            indexingNum1.Text = ChordsDJList4.SelectedIndex + 1

                            If PlayerGroup4.Height = 195 Then


                            Else

                                If AutoOpenPlayers.Checked = True Then
                                    Groupdown4.Visible = False
                                    Timer56.Enabled = True
                                    GroupUp4.Visible = True
                                End If


                            End If

                        Catch ex As Exception

                        End Try


                    Else
                        Timer46.Start()
                        Try

                            ' Volume is applied before URL, so the new item loads at the slider's
                            ' level.
                            cmplayer6.settings.volume = TrackBar6.Value

                            ' Setting URL loads the selected list entry into cmplayer6.
                            cmplayer6.URL = CStr(ChordsDJList6.SelectedItem)
                            SelectionRunning.Text = ChordsDJList6.SelectedItem

                            indexingNum1.Text = ChordsDJList6.SelectedIndex + 1

                            If PlayerGroup6.Height = 195 Then
                            Else

                                If AutoOpenPlayers.Checked = True Then
                                    Groupdown6.Visible = False
                                    Timer60.Enabled = True
                                    GroupUp6.Visible = True
                                End If
                            End If

                            ' Enabling Timer12 switches on Timer12_Tick below, which then monitors
                            ' deck 6 and hands off from it in turn.
                            Timer6.Start()
                            Timer12.Enabled = True

                        Catch ex As Exception

                        End Try


                    End If


                ElseIf fintimetxt5.Text <= 0 Then

                    If FadeOutInScnds.CheckState = CheckState.Checked Then

                        ' Lead-in branch, with the same routing as the five-second branch: back to
                        ' deck 4 when list 6 has no selection, otherwise forward to cmplayer6.
                        If CStr(ChordsDJList6.SelectedItem) = "" Then

                            Timer46.Start()
                            Try
                                player4()
                                SelectionRunning.Text = ChordsDJList4.SelectedItem
                                indexingNum1.Text = ChordsDJList4.SelectedIndex + 1

                                If PlayerGroup4.Height = 195 Then


                                Else

                                    If AutoOpenPlayers.Checked = True Then
                                        Groupdown4.Visible = False
                                        Timer56.Enabled = True
                                        GroupUp4.Visible = True
                                    End If

                                End If

                            Catch ex As Exception

                            End Try


                        Else
                            Timer46.Start()
                            Try

                                ' Same forward start as above: volume first, then the URL.
                                cmplayer6.settings.volume = TrackBar6.Value

                                cmplayer6.URL = CStr(ChordsDJList6.SelectedItem)
                                SelectionRunning.Text = ChordsDJList6.SelectedItem

                                indexingNum1.Text = ChordsDJList6.SelectedIndex + 1

                                If PlayerGroup6.Height = 195 Then
                                Else

                                    If AutoOpenPlayers.Checked = True Then
                                        Groupdown6.Visible = False
                                        Timer60.Enabled = True
                                        GroupUp6.Visible = True
                                    End If
                                End If

                                ' Starts monitoring deck 6 through Timer12_Tick.
                                Timer6.Start()
                                Timer12.Enabled = True
                            Catch ex As Exception

                            End Try


                        End If


                    End If

                End If

            End If

        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Tick handler for deck 6 (cmplayer6), enabled by the deck 5 handler's forward hand-off. It
    ''' goes back to player5 or forward into cmplayer7.
    ''' </summary>
    Public Sub Timer12_Tick(sender As Object, e As EventArgs) Handles Timer12.Tick

        Try
            STimeLabel.Text = TimeOfDay

            DaTeLabel.Text = Today

            PicQuick6.BackgroundImage = My.Resources.media

            ProgressBar6.Increment(1)


            Dim maxGet6 As Integer = cmplayer6.currentMedia.duration
            Dim currentSongStatus As Integer = cmplayer6.Ctlcontrols.currentPosition

            ProgressBar6.Maximum = cmplayer6.currentMedia.duration
            ' Out-of-range positions throw here, and the outer Catch ends the tick.
            ProgressBar6.Value = cmplayer6.Ctlcontrols.currentPosition


            If My.Forms.Player6.Visible = True Then

                matchPlayersIcons()

            End If

            SongMaxSeconds6.Text = maxGet6
            SongsCurrentStatus6.Text = currentSongStatus

            Dim MaxSongtimeInMin6 As Decimal = CDec(CStr(maxGet6 / 60))
            SongsMinutes6.Text = FormatNumber((MaxSongtimeInMin6), 2)

            ' Example: 180 seconds long at position 150 gives 3 - 2.5 = 0.5, shown as "0.50".
            Dim MaxTimeLeft As Decimal = CDec(CStr((FormatNumber(maxGet6, 2) / 60) - (FormatNumber(currentSongStatus, 2) / 60)))
            'End This is the way to Calculate the Time Left on the song.......
            songinMin6.Text = SongsMinutes6.Text
            songMinleft6.Text = FormatNumber((MaxTimeLeft), 2)
            SongsTimeLeft6.Text = songMinleft6.Text

            Dim romoveTimeMin6 As Integer = maxGet6 - currentSongStatus
            PlayStime6.Text = romoveTimeMin6

            ' Val treats an empty or non-numeric lead-in as 0. The hand-off then waits until no
            ' seconds remain or until the five-second test fires.
            Dim finaltimePLAY6 As Integer = PlayStime6.Text - Val(UserInputSeconds.Text)
            fintimetxt6.Text = finaltimePLAY6


            If FadeOutInScnds.CheckState = CheckState.Checked Then

                ' At five seconds or less this branch is taken whatever the lead-in value is.
                If PlayStime6.Text <= 5 Then

                    FadeOverride.Text = 5
                    FadesInTime6.Text = "5"

                    If FadeOutInScnds.CheckState = CheckState.Checked Then

                        ' An empty deck 7 list returns the hand-off to deck 5 through player5.
                        ' Otherwise cmplayer7 is loaded directly.
                        If CStr(ChordsDJList7.SelectedItem) = "" Then

                            Timer47.Start()
                            Try
                                player5()
                                SelectionRunning.Text = ChordsDJList5.SelectedItem
                                indexingNum1.Text = ChordsDJList5.SelectedIndex + 1

                                If PlayerGroup5.Height = 195 Then


                                Else

                                    If AutoOpenPlayers.Checked = True Then
                                        Groupdown5.Visible = False
                                        Timer58.Enabled = True
                                        GroupUp5.Visible = True
                                    End If

                                End If

                            Catch ex As Exception

                            End Try


                        Else
                            Timer47.Start()
                            Try

                                ' Volume from TrackBar7 is set before the URL is loaded.
                                cmplayer7.settings.volume = TrackBar7.Value

                                cmplayer7.URL = CStr(ChordsDJList7.SelectedItem)
                                SelectionRunning.Text = ChordsDJList7.SelectedItem

                                indexingNum1.Text = ChordsDJList7.SelectedIndex + 1

                                If PlayerGroup7.Height = 195 Then

                                Else

                                    If AutoOpenPlayers.Checked = True Then
                                        Groupdown7.Visible = False
                                        Timer62.Enabled = True
                                        GroupUp7.Visible = True
                                    End If
                                End If

                                ' Timer13 is started and Timer19 enabled once deck 7 is loaded, as
                                ' Timer6 and Timer12 are for deck 6.
                                Timer13.Start()
                                Timer19.Enabled = True

                            Catch ex As Exception

                            End Try

                        End If


                    End If


                ElseIf fintimetxt6.Text <= 0 Then

                    If FadeOutInScnds.CheckState = CheckState.Checked Then

                        ' Lead-in branch, with the same routing as the five-second branch for deck
                        ' 6.
                        If CStr(ChordsDJList7.SelectedItem) = "" Then

                            Timer47.Start()
                            Try
                                player5()
                                SelectionRunning.Text = ChordsDJList5.SelectedItem
                                indexingNum1.Text = ChordsDJList5.SelectedIndex + 1

                                If PlayerGroup5.Height = 195 Then


                                Else

                                    If AutoOpenPlayers.Checked = True Then
                                        Groupdown5.Visible = False
                                        Timer58.Enabled = True
                                        GroupUp5.Visible = True
                                    End If

                                End If

                            Catch ex As Exception

                            End Try


                        Else
                            Timer47.Start()
                            Try

                                ' Same forward start into cmplayer7 as above.
                                cmplayer7.settings.volume = TrackBar7.Value

                                cmplayer7.URL = CStr(ChordsDJList7.SelectedItem)
                                SelectionRunning.Text = ChordsDJList7.SelectedItem

                                indexingNum1.Text = ChordsDJList7.SelectedIndex + 1

                                If PlayerGroup7.Height = 195 Then

                                Else

                                    If AutoOpenPlayers.Checked = True Then
                                        Groupdown7.Visible = False
                                        Timer62.Enabled = True
                                        GroupUp7.Visible = True
                                    End If
                                End If

                                ' Same timer start-up as the five-second branch.
                                Timer13.Start()
                                Timer19.Enabled = True

                            Catch ex As Exception

                            End Try


                        End If


                    End If

                End If

            End If


        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Opens the search options panel at a fixed 273 by 239 size.
    ''' </summary>
    Public Sub player3zoom_Click(sender As Object, e As EventArgs) Handles SearchFiles3.Click
        Try
            SearchOptPanel.Size = New Size(273, 239)
            SearchOptPanel.Visible = True

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the same search options panel, at the same fixed size, from the SearchFiles7 button.
    ''' </summary>
    Public Sub player6zoom_Click(sender As Object, e As EventArgs) Handles SearchFiles7.Click
        Try

            SearchOptPanel.Size = New Size(273, 239)
            SearchOptPanel.Visible = True

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Minimizes both this form and the Menu form together.
    ''' </summary>
    Public Sub PictureBox1_Click_1(sender As Object, e As EventArgs) Handles CloseCollageM.Click

        Try

            Me.WindowState = FormWindowState.Minimized
            My.Forms.Menu.WindowState = FormWindowState.Minimized

        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Handles TrackBar6. It sets deck 6's volume, then mirrors the value and a percentage label
    ''' onto the Player6 form only while that form is open. A value outside MainTrackBar's range
    ''' throws, and the empty Catch leaves the label unchanged.
    ''' </summary>
    Public Sub TrackBar5_Scroll(sender As Object, e As EventArgs) Handles TrackBar6.Scroll
        Try


            cmplayer6.settings.volume = TrackBar6.Value

            If My.Forms.Player6.Visible = True Then
                My.Forms.Player6.MainTrackBar.Value = TrackBar6.Value
                My.Forms.Player6.LabelOpacity.Text = CStr(TrackBar6.Value) + "%"
            End If


        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Handles TrackBar7, doing for deck 7 and the Player7 form what the handler above does for
    ''' deck 6.
    ''' </summary>
    Public Sub TrackBar6_Scroll(sender As Object, e As EventArgs) Handles TrackBar7.Scroll
        Try


            cmplayer7.settings.volume = TrackBar7.Value

            If My.Forms.Player7.Visible = True Then
                My.Forms.Player7.MainTrackBar.Value = TrackBar7.Value
                My.Forms.Player7.LabelOpacity.Text = CStr(TrackBar7.Value) + "%"
            End If

        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Makes the cmplayer1 control visible and changes nothing else.
    ''' </summary>
    Public Sub PicView1_Click(sender As Object, e As EventArgs) Handles playerView1.Click

        Try
            cmplayer1.Visible = True


        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Opens the search options panel at the same fixed size as the other search buttons.
    ''' </summary>
    Public Sub ViewFrontPic1_Click(sender As Object, e As EventArgs) Handles SearchFiles.Click

        Try

            SearchOptPanel.Size = New Size(273, 239)
            SearchOptPanel.Visible = True

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Shows FormOpacity. Setting its window state to Minimized and then back to Normal restores it
    ''' to normal size even if it was already open and minimized.
    ''' </summary>
    Public Sub SelectionSetTop_Click(sender As Object, e As EventArgs) Handles ViewShadowOn.Click

        Try
            FormOpacity.Show()
            FormOpacity.WindowState = FormWindowState.Minimized
            FormOpacity.WindowState = FormWindowState.Normal
        Catch ex As Exception

        End Try

    End Sub

End Class

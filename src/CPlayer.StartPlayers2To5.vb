' Starts playback on decks two to five, one routine per deck. Each routine reads its deck's
' playlist box, repeat and auto-volume boxes and volume bar, loads the chosen row into its
' cmplayerN control by setting URL, and starts that deck's pair of timers. The shared
' randomplayers and randomItems boxes pick the path: randomplayers without repeat hands off to
' randomplyer, randomItems without repeat picks a random row, and with neither box checked the
' selected row plays; when the deck's repeat box is checked, each path plays the selected row
' again. Option Compare Text makes string tests here, such as SelectedItem = "" and TCount.Text >
' "0", compare as text rather than in binary order.
Option Compare Text

Imports WMPLib
Imports System.Data.OleDb
Imports System.Drawing.Imaging

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    'start second player
    Sub player2()
        ' Outer Try with an empty Catch: any exception below ends the routine with no message, and
        ' any icon, volume or timer changes already made stay in place.
        Try
            ' These show the deck as playing and start its timers, but only when the playlist
            ' has tracks.
            If ChordsDJList2.Items.Count > 0 Then
                Pause2.Visible = True
                playselec2.Visible = False
                ' Reading My.Forms.Player2 gives that form's default instance; matchPlayersIcons
                ' runs only while that form is showing.
                If My.Forms.Player2.Visible = True Then matchPlayersIcons()
                ' Timer2 and Timer8 are this deck's pair; each branch below that plays a track
                ' starts the same two again.
                Timer2.Start()
                Timer8.Start()
            End If
            ' Auto volume forces the bar to 100 and copies it to the player before any track
            ' loads, so each later volume = TrackBar2.Value assignment in this call also sends
            ' 100.
            If CheckBoxPly2AutVol.CheckState = CheckState.Checked Then
                TrackBar2.Value = 100
                cmplayer2.settings.volume() = TrackBar2.Value
            End If
            ' Past this point the list has at least one row, which the count tests and random pick
            ' below rely on.
            If ChordsDJList2.Items.Count = 0 Then Exit Sub
            'check random playback
            If randomplayers.CheckState = CheckState.Checked Then
                ' randomplayers mode: with repeat on, this deck plays its selected row again;
                ' without repeat, the choice goes to randomplyer.
                If RepeatCB2.CheckState = CheckState.Checked Then
                    TCount2.Text = ChordsDJList2.Items.Count
                    ' TCount2 holds the row count as text; the list is non-empty here, so a count
                    ' such as "3" sorts after "0" as text and the test passes.
                    If TCount2.Text > "0" Then
                        Pause2.Visible = True
                        playselec2.Visible = False
                        If My.Forms.Player2.Visible = True Then matchPlayersIcons()
                        cmplayer2.settings.volume() = TrackBar2.Value
                        ' The selected row's text becomes the media URL; with the control's
                        ' autoStart setting on, assigning URL begins playback at the volume set on
                        ' the line before.
                        cmplayer2.URL = ChordsDJList2.SelectedItem
                        Timer2.Start()
                        Timer8.Start()
                    End If
                Else
                    ' On this path the routine sets no URL of its own; only the icon and timer
                    ' changes made at the top have happened for this deck.
                    randomplyer()
                End If
            ElseIf randomItems.CheckState = CheckState.Checked Then
                ' randomItems with repeat plays the selected row again, the same steps as the
                ' randomplayers repeat case.
                If RepeatCB2.CheckState = CheckState.Checked Then
                    TCount2.Text = ChordsDJList2.Items.Count
                    If TCount2.Text > "0" Then
                        Pause2.Visible = True
                        playselec2.Visible = False
                        If My.Forms.Player2.Visible = True Then matchPlayersIcons()
                        cmplayer2.settings.volume() = TrackBar2.Value
                        cmplayer2.URL = ChordsDJList2.SelectedItem
                        Timer2.Start()
                        Timer8.Start()
                    End If
                Else
                    Dim N = ChordsDJList2.SelectedIndex
                    'pause or do not play if no item is selected
                    If ChordsDJList2.SelectedItem = "" Then
                        ' With no selection, SelectedItem is Nothing, which VB counts as equal to
                        ' "". The string "0" converts to index 0, so the first row becomes
                        ' selected and nothing plays in this call.
                        ChordsDJList2.SelectedIndex() = "0"
                    Else
                        Try
                            N = ChordsDJList2.SelectedIndex
                            ' Seeding from a new Guid's hash gives each call a fresh seed, so
                            ' calls made in quick succession don't share the same sequence as
                            ' time-based seeds can.
                            Dim r = New Random(Guid.NewGuid().GetHashCode())
                            Dim first As Integer = ChordsDJList2.Items.Count
                            ' Next(1, count + 1) returns 1 through count inclusive; with 5 rows it
                            ' yields 1 to 5, stored as text in randomnum.
                            randomnum.Text = r.Next(1, first + 1)
                            ' Subtracting 1 turns the 1-based pick into a 0-based index: a pick of
                            ' 5 selects index 4, the last row. The pick can be the row already
                            ' selected.
                            ChordsDJList2.SelectedIndex = CInt(randomnum.Text) - 1
                            Pause2.Visible = True
                            playselec2.Visible = False
                            If My.Forms.Player2.Visible = True Then matchPlayersIcons()
                            cmplayer2.settings.volume() = TrackBar2.Value
                            cmplayer2.URL = ChordsDJList2.SelectedItem
                            TCount2.Text = ChordsDJList2.Items.Count
                            ' When the deck's panel is not at height 195 and auto-open is on, the
                            ' down button is hidden, the up button shown and Timer52 enabled; at
                            ' height 195 the panel is left as it is.
                            If PlayerGroup2.Height <> 195 AndAlso AutoOpenPlayers.Checked = True Then
                                Groupdown2.Visible = False
                                Timer52.Enabled = True
                                GroupUp2.Visible = True
                            End If
                            Timer2.Start()
                            Timer8.Start()
                        Catch
                        End Try
                    End If
                End If
            Else
                ' Plain mode: neither shared random box is checked, so the row the user selected
                ' is the one played.
                Try
                    'pause or do not play if no item is selected
                    If ChordsDJList2.SelectedItem = "" Then
                        ' Same rule as the random-items branch: with nothing selected, the first
                        ' row is selected and playback waits for the next call.
                        ChordsDJList2.SelectedIndex() = "0"
                    Else
                        Try
                            ' Repeat plays the selected row again, without the label updates and
                            ' panel handling of the non-repeat branch.
                            If RepeatCB2.CheckState = CheckState.Checked Then
                                TCount2.Text = ChordsDJList2.Items.Count
                                If TCount2.Text > "0" Then
                                    Pause2.Visible = True
                                    playselec2.Visible = False
                                    If My.Forms.Player2.Visible = True Then matchPlayersIcons()
                                    cmplayer2.settings.volume() = TrackBar2.Value
                                    cmplayer2.URL = ChordsDJList2.SelectedItem
                                    Timer2.Start()
                                    Timer8.Start()
                                End If
                            Else
                                ' Normal play of the selected row. Of all paths in this routine,
                                ' only this one records the running title and position.
                                Pause2.Visible = True
                                playselec2.Visible = False
                                If My.Forms.Player2.Visible = True Then matchPlayersIcons()
                                cmplayer2.settings.volume() = TrackBar2.Value
                                cmplayer2.URL = ChordsDJList2.SelectedItem
                                SelectionRunning.Text = ChordsDJList2.SelectedItem
                                ' indexingNum1 shows a 1-based position: selected index 2 is shown
                                ' as 3.
                                indexingNum1.Text = ChordsDJList2.SelectedIndex + 1
                                TCount2.Text = ChordsDJList2.Items.Count
                                ' trackPlayer2Notplay gets the same row count as TCount2.
                                trackPlayer2Notplay.Text = ChordsDJList2.Items.Count
                                If PlayerGroup2.Height <> 195 AndAlso AutoOpenPlayers.Checked = True Then
                                    Groupdown2.Visible = False
                                    Timer52.Enabled = True
                                    GroupUp2.Visible = True
                                End If
                                Timer2.Start()
                                Timer8.Start()
                            End If
                        Catch
                        End Try
                    End If
                Catch
                End Try
            End If
        Catch
        End Try
    End Sub

    'start third player
    Sub player3()
        ' Same flow as player2, but on deck three's list, player, volume bar and repeat box, with
        ' Timer3 and Timer9 as its pair; the shared random boxes still choose the path.
        Try
            If ChordsDJList3.Items.Count > 0 Then
                Pause3.Visible = True
                playselec3.Visible = False
                ' The icons are matched only while the Player3 default form instance is visible.
                If My.Forms.Player3.Visible = True Then matchPlayersIcons()
                Timer3.Start()
                Timer9.Start()
            End If
            ' Auto volume puts the bar at 100 before any branch runs, so each volume =
            ' TrackBar3.Value below sends 100.
            If CheckBoxPly3AutVol.CheckState = CheckState.Checked Then
                TrackBar3.Value = 100
                cmplayer3.settings.volume() = TrackBar3.Value
            End If
            ' An empty playlist stops here; the icons and timers above are switched only when
            ' it has tracks.
            If ChordsDJList3.Items.Count = 0 Then Exit Sub
            ' randomplayers is read by every deck routine, so checking it sends every deck's start
            ' through this branch.
            If randomplayers.CheckState = CheckState.Checked Then
                If RepeatCB3.CheckState = CheckState.Checked Then
                    TCount3.Text = ChordsDJList3.Items.Count
                    ' The list is non-empty here, so the count text, e.g. "2", sorts after "0" and
                    ' this block runs.
                    If TCount3.Text > "0" Then
                        Pause3.Visible = True
                        playselec3.Visible = False
                        If My.Forms.Player3.Visible = True Then matchPlayersIcons()
                        cmplayer3.settings.volume() = TrackBar3.Value
                        cmplayer3.URL = ChordsDJList3.SelectedItem
                        Timer3.Start()
                        Timer9.Start()
                    End If
                Else
                    ' Without repeat, randomplyer chooses what plays; this routine sets no URL for
                    ' deck three on this path.
                    randomplyer()
                End If
            ElseIf randomItems.CheckState = CheckState.Checked Then
                If RepeatCB3.CheckState = CheckState.Checked Then
                    TCount3.Text = ChordsDJList3.Items.Count
                    If TCount3.Text > "0" Then
                        Pause3.Visible = True
                        playselec3.Visible = False
                        If My.Forms.Player3.Visible = True Then matchPlayersIcons()
                        cmplayer3.settings.volume() = TrackBar3.Value
                        cmplayer3.URL = ChordsDJList3.SelectedItem
                        Timer3.Start()
                        Timer9.Start()
                    End If
                Else
                    Dim N = ChordsDJList3.SelectedIndex
                    'pause or do not play if no item is selected
                    If ChordsDJList3.SelectedItem = "" Then
                        ' No selection: the text "0" converts to index 0, the first row is
                        ' selected and this call plays nothing.
                        ChordsDJList3.SelectedIndex() = "0"
                    Else
                        Try
                            N = ChordsDJList3.SelectedIndex
                            ' A Guid-hash seed gives each call its own seed, independent of the
                            ' clock.
                            Dim r = New Random(Guid.NewGuid().GetHashCode())
                            Dim first As Integer = ChordsDJList3.Items.Count
                            ' Next's upper bound is exclusive, so count + 1 allows picks 1 through
                            ' count; with 8 rows the pick is 1 to 8.
                            randomnum.Text = r.Next(1, first + 1)
                            ' The 1-based pick minus 1 is the row index, e.g. 1 selects row 0.
                            ChordsDJList3.SelectedIndex = CInt(randomnum.Text) - 1
                            Pause3.Visible = True
                            playselec3.Visible = False
                            If My.Forms.Player3.Visible = True Then matchPlayersIcons()
                            cmplayer3.settings.volume() = TrackBar3.Value
                            cmplayer3.URL = ChordsDJList3.SelectedItem
                            TCount3.Text = ChordsDJList3.Items.Count
                            ' The panel changes only when its height is not 195 and auto-open is
                            ' checked; deck three enables Timer54 here.
                            If PlayerGroup3.Height <> 195 AndAlso AutoOpenPlayers.Checked = True Then
                                Groupdown3.Visible = False
                                Timer54.Enabled = True
                                GroupUp3.Visible = True
                            End If
                            Timer3.Start()
                            Timer9.Start()
                        Catch
                        End Try
                    End If
                End If
            Else
                Try
                    'pause or do not play if no item is selected
                    If ChordsDJList3.SelectedItem = "" Then
                        ChordsDJList3.SelectedIndex() = "0"
                    Else
                        Try
                            ' With repeat on, the selected row plays again and no labels are
                            ' updated.
                            If RepeatCB3.CheckState = CheckState.Checked Then
                                TCount3.Text = ChordsDJList3.Items.Count
                                If TCount3.Text > "0" Then
                                    Pause3.Visible = True
                                    playselec3.Visible = False
                                    If My.Forms.Player3.Visible = True Then matchPlayersIcons()
                                    cmplayer3.settings.volume() = TrackBar3.Value
                                    cmplayer3.URL = ChordsDJList3.SelectedItem
                                    Timer3.Start()
                                    Timer9.Start()
                                End If
                            Else
                                Pause3.Visible = True
                                playselec3.Visible = False
                                If My.Forms.Player3.Visible = True Then matchPlayersIcons()
                                cmplayer3.settings.volume() = TrackBar3.Value
                                cmplayer3.URL = ChordsDJList3.SelectedItem
                                ' Unlike player2, this path leaves the running-title and position
                                ' labels alone and sets only the two count labels.
                                trackPlayer3Notplay.Text = ChordsDJList3.Items.Count
                                TCount3.Text = ChordsDJList3.Items.Count
                                ' Same panel rule as the random branch: height other than 195 plus
                                ' auto-open hides the down button, shows the up button and enables
                                ' Timer54.
                                If PlayerGroup3.Height <> 195 AndAlso AutoOpenPlayers.Checked = True Then
                                    Groupdown3.Visible = False
                                    Timer54.Enabled = True
                                    GroupUp3.Visible = True
                                End If
                                Timer3.Start()
                                Timer9.Start()
                            End If
                        Catch ex As Exception
                        End Try
                    End If
                Catch
                End Try
            End If
        Catch
        End Try
    End Sub

    'start fourth player
    Sub player4()
        ' Deck four runs the same steps with ChordsDJList4, cmplayer4, TrackBar4 and RepeatCB4,
        ' starting Timer4 and Timer10.
        Try
            If ChordsDJList4.Items.Count > 0 Then
                Pause4.Visible = True
                playselec4.Visible = False
                ' matchPlayersIcons runs only while the Player4 default form instance is visible.
                If My.Forms.Player4.Visible = True Then matchPlayersIcons()
                Timer4.Start()
                Timer10.Start()
            End If
            ' Auto volume sets the bar to 100 first, so each branch's volume assignment sends 100.
            If CheckBoxPly4AutVol.CheckState = CheckState.Checked Then
                TrackBar4.Value = 100
                cmplayer4.settings.volume() = TrackBar4.Value
            End If
            ' An empty playlist stops here; the icons and timers above are switched only when
            ' it has tracks.
            If ChordsDJList4.Items.Count = 0 Then Exit Sub
            ' Shared randomplayers box: repeat plays deck four's selected row again, otherwise
            ' randomplyer takes over.
            If randomplayers.CheckState = CheckState.Checked Then
                If RepeatCB4.CheckState = CheckState.Checked Then
                    TCount4.Text = ChordsDJList4.Items.Count
                    ' A non-empty list gives count text such as "4", which sorts after "0", so
                    ' this test passes.
                    If TCount4.Text > "0" Then
                        Pause4.Visible = True
                        playselec4.Visible = False
                        If My.Forms.Player4.Visible = True Then matchPlayersIcons()
                        cmplayer4.settings.volume() = TrackBar4.Value
                        cmplayer4.URL = ChordsDJList4.SelectedItem
                        Timer4.Start()
                        Timer10.Start()
                    End If
                Else
                    ' On this path only the top-of-routine icon and timer changes happen for deck
                    ' four.
                    randomplyer()
                End If
            ElseIf randomItems.CheckState = CheckState.Checked Then
                If RepeatCB4.CheckState = CheckState.Checked Then
                    TCount4.Text = ChordsDJList4.Items.Count
                    If TCount4.Text > "0" Then
                        Pause4.Visible = True
                        playselec4.Visible = False
                        If My.Forms.Player4.Visible = True Then matchPlayersIcons()
                        cmplayer4.settings.volume() = TrackBar4.Value
                        cmplayer4.URL = ChordsDJList4.SelectedItem
                        Timer4.Start()
                        Timer10.Start()
                    End If
                Else
                    Dim N = ChordsDJList4.SelectedIndex
                    'pause or do not play if no item is selected
                    If ChordsDJList4.SelectedItem = "" Then
                        ' With no row selected, index 0 is selected and nothing plays until the
                        ' next call.
                        ChordsDJList4.SelectedIndex() = "0"
                    Else
                        Try
                            N = ChordsDJList4.SelectedIndex
                            Dim r = New Random(Guid.NewGuid().GetHashCode())
                            Dim first As Integer = ChordsDJList4.Items.Count
                            ' The pick runs from 1 to the row count inclusive; with 3 rows it is
                            ' 1, 2 or 3.
                            randomnum.Text = r.Next(1, first + 1)
                            ' Minus 1 gives a 0-based index: a pick of 3 selects row 2, the last
                            ' of three.
                            ChordsDJList4.SelectedIndex = CInt(randomnum.Text) - 1
                            Pause4.Visible = True
                            playselec4.Visible = False
                            If My.Forms.Player4.Visible = True Then matchPlayersIcons()
                            cmplayer4.settings.volume() = TrackBar4.Value
                            cmplayer4.URL = ChordsDJList4.SelectedItem
                            TCount4.Text = ChordsDJList4.Items.Count
                            ' Deck four's panel uses Timer56 under the same height-195 and
                            ' auto-open test.
                            If PlayerGroup4.Height <> 195 AndAlso AutoOpenPlayers.Checked = True Then
                                Groupdown4.Visible = False
                                Timer56.Enabled = True
                                GroupUp4.Visible = True
                            End If
                            Timer4.Start()
                            Timer10.Start()
                        Catch
                        End Try
                    End If
                End If
            Else
                Try
                    'pause or do not play if no item is selected
                    If ChordsDJList4.SelectedItem = "" Then
                        ChordsDJList4.SelectedIndex() = "0"
                    Else
                        Try
                            ' Repeat plays the selected row again without touching the count or
                            ' panel controls beyond TCount4.
                            If RepeatCB4.CheckState = CheckState.Checked Then
                                TCount4.Text = ChordsDJList4.Items.Count
                                If TCount4.Text > "0" Then
                                    Pause4.Visible = True
                                    playselec4.Visible = False
                                    If My.Forms.Player4.Visible = True Then matchPlayersIcons()
                                    cmplayer4.settings.volume() = TrackBar4.Value
                                    cmplayer4.URL = ChordsDJList4.SelectedItem
                                    Timer4.Start()
                                    Timer10.Start()
                                End If
                            Else
                                Pause4.Visible = True
                                playselec4.Visible = False
                                If My.Forms.Player4.Visible = True Then matchPlayersIcons()
                                cmplayer4.settings.volume() = TrackBar4.Value
                                cmplayer4.URL = ChordsDJList4.SelectedItem
                                ' Both count labels receive the row count; the running-title and
                                ' position labels are not set for this deck.
                                trackPlayer4Notplay.Text = ChordsDJList4.Items.Count
                                TCount4.Text = ChordsDJList4.Items.Count
                                ' The panel opens by the same rule as elsewhere: not at height
                                ' 195, with auto-open checked.
                                If PlayerGroup4.Height <> 195 AndAlso AutoOpenPlayers.Checked = True Then
                                    Groupdown4.Visible = False
                                    Timer56.Enabled = True
                                    GroupUp4.Visible = True
                                End If
                                Timer4.Start()
                                Timer10.Start()
                            End If
                        Catch ex As Exception
                        End Try
                    End If
                Catch
                End Try
            End If
        Catch
        End Try
    End Sub

    'start fifth player
    Sub player5()
        ' Deck five runs the same steps with ChordsDJList5, cmplayer5, TrackBar5 and RepeatCB5,
        ' starting Timer5 and Timer11.
        Try
            If ChordsDJList5.Items.Count > 0 Then
                Pause5.Visible = True
                playselec5.Visible = False
                ' matchPlayersIcons runs only while the Player5 default form instance is visible.
                If My.Forms.Player5.Visible = True Then matchPlayersIcons()
                Timer5.Start()
                Timer11.Start()
            End If
            ' Auto volume sets the bar and player to 100 before the mode is checked, so later
            ' assignments keep 100.
            If CheckBoxPly5AutVol.CheckState = CheckState.Checked Then
                TrackBar5.Value = 100
                cmplayer5.settings.volume() = TrackBar5.Value
            End If
            ' An empty playlist stops here; the icons and timers above are switched only when
            ' it has tracks.
            If ChordsDJList5.Items.Count = 0 Then Exit Sub
            ' randomplayers with repeat plays the selected row again; without repeat, randomplyer
            ' picks.
            If randomplayers.CheckState = CheckState.Checked Then
                If RepeatCB5.CheckState = CheckState.Checked Then
                    TCount5.Text = ChordsDJList5.Items.Count
                    ' The count text is at least "1" at this point, so as text it sorts after "0".
                    If TCount5.Text > "0" Then
                        Pause5.Visible = True
                        playselec5.Visible = False
                        If My.Forms.Player5.Visible = True Then matchPlayersIcons()
                        cmplayer5.settings.volume() = TrackBar5.Value
                        cmplayer5.URL = ChordsDJList5.SelectedItem
                        Timer5.Start()
                        Timer11.Start()
                    End If
                Else
                    ' randomplyer decides deck five's track; this routine sets no URL on this
                    ' path.
                    randomplyer()
                End If
            ElseIf randomItems.CheckState = CheckState.Checked Then
                If RepeatCB5.CheckState = CheckState.Checked Then
                    TCount5.Text = ChordsDJList5.Items.Count
                    If TCount5.Text > "0" Then
                        Pause5.Visible = True
                        playselec5.Visible = False
                        If My.Forms.Player5.Visible = True Then matchPlayersIcons()
                        cmplayer5.settings.volume() = TrackBar5.Value
                        cmplayer5.URL = ChordsDJList5.SelectedItem
                        Timer5.Start()
                        Timer11.Start()
                    End If
                Else
                    Dim N = ChordsDJList5.SelectedIndex
                    'pause or do not play if no item is selected
                    If ChordsDJList5.SelectedItem = "" Then
                        ' Empty selection: the first row is selected and playback waits for the
                        ' next call.
                        ChordsDJList5.SelectedIndex() = "0"
                    Else
                        Try
                            N = ChordsDJList5.SelectedIndex
                            Dim r = New Random(Guid.NewGuid().GetHashCode())
                            Dim first As Integer = ChordsDJList5.Items.Count
                            ' Next(1, count + 1) yields 1 to count; with 10 rows the pick is 1 to
                            ' 10.
                            randomnum.Text = r.Next(1, first + 1)
                            ' The 1-based pick minus 1 selects the row, e.g. a pick of 10 selects
                            ' row 9.
                            ChordsDJList5.SelectedIndex = CInt(randomnum.Text) - 1
                            Pause5.Visible = True
                            playselec5.Visible = False
                            If My.Forms.Player5.Visible = True Then matchPlayersIcons()
                            cmplayer5.settings.volume() = TrackBar5.Value
                            cmplayer5.URL = ChordsDJList5.SelectedItem
                            TCount5.Text = ChordsDJList5.Items.Count
                            ' Deck five's panel enables Timer58 when its height is not 195 and
                            ' auto-open is checked.
                            If PlayerGroup5.Height <> 195 AndAlso AutoOpenPlayers.Checked = True Then
                                Groupdown5.Visible = False
                                Timer58.Enabled = True
                                GroupUp5.Visible = True
                            End If
                            Timer5.Start()
                            Timer11.Start()
                        Catch
                        End Try
                    End If
                End If
            Else
                Try
                    'pause or do not play if no item is selected
                    If ChordsDJList5.SelectedItem = "" Then
                        ChordsDJList5.SelectedIndex() = "0"
                    Else
                        Try
                            ' With repeat, the selected row plays again with only TCount5 updated.
                            If RepeatCB5.CheckState = CheckState.Checked Then
                                TCount5.Text = ChordsDJList5.Items.Count
                                If TCount5.Text > "0" Then
                                    Pause5.Visible = True
                                    playselec5.Visible = False
                                    If My.Forms.Player5.Visible = True Then matchPlayersIcons()
                                    cmplayer5.settings.volume() = TrackBar5.Value
                                    cmplayer5.URL = ChordsDJList5.SelectedItem
                                    Timer5.Start()
                                    Timer11.Start()
                                End If
                            Else
                                Pause5.Visible = True
                                playselec5.Visible = False
                                If My.Forms.Player5.Visible = True Then matchPlayersIcons()
                                cmplayer5.settings.volume() = TrackBar5.Value
                                cmplayer5.URL = ChordsDJList5.SelectedItem
                                ' Only the two count labels are set here; the running-title and
                                ' position labels stay as they were.
                                trackPlayer5Notplay.Text = ChordsDJList5.Items.Count
                                TCount5.Text = ChordsDJList5.Items.Count
                                ' Panel rule again: height other than 195 plus auto-open hides the
                                ' down button, shows the up button and enables Timer58.
                                If PlayerGroup5.Height <> 195 AndAlso AutoOpenPlayers.Checked = True Then
                                    Groupdown5.Visible = False
                                    Timer58.Enabled = True
                                    GroupUp5.Visible = True
                                End If
                                Timer5.Start()
                                Timer11.Start()
                            End If
                        Catch ex As Exception
                        End Try
                    End If
                Catch
                End Try
            End If
        Catch
        End Try
    End Sub

End Class

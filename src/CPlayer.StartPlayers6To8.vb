' Starts playback on decks six, seven and eight, one method per deck, each with the same decision
' order. Each method first marks the deck as playing, starts its timers and may force its volume
' to full. It then picks what to load from the shared randomplayers, randomItems and
' AutoOpenPlayers checkboxes and the deck's own repeat box. Option Compare Text makes the string
' tests below, such as TCount6.Text > "0" and CStr(SelectedItem) = "", use text comparison. Every
' exception is caught and dropped, so a failure leaves the controls as far as the method had got.
Option Compare Text

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Goes through three levels of choice. If randomplayers is checked, repeat replays the
    ''' selected track and anything else hands control to randomplyer. If randomItems is checked,
    ''' repeat replays the selected track and anything else plays a random track from this list. If
    ''' neither is checked, the selected track plays.
    ''' </summary>
    Public Sub player6()
        Try
            ' These show the pause icon, hide the play icon and start Timer6 and Timer12, but
            ' only when the list has tracks.
            If ChordsDJList6.Items.Count > 0 Then
                Pause6.Visible = True
                playselec6.Visible = False

                ' Icons are synchronised only while PELNELIA.Player6 is visible.
                If PELNELIA.Player6.Visible = True Then
                    matchPlayersIcons()
                End If
                Timer6.Start()
                Timer12.Start()
            End If
            ' Runs before the empty-list exit, so a checked auto-volume box still forces TrackBar6
            ' to 100 on an empty deck. Every later volume assignment reads TrackBar6, so it also
            ' passes on 100.
            If CheckBoxPly6AutVol.CheckState = CheckState.Checked Then
                TrackBar6.Value = 100
                cmplayer6.settings.volume = TrackBar6.Value
            End If


            ' After this point the list holds at least one item, which every branch below relies
            ' on.
            If ChordsDJList6.Items.Count = 0 Then

                Exit Sub
            End If
            ' randomplayers is tested before randomItems, so when both are checked randomItems is
            ' never read.
            If randomplayers.CheckState = CheckState.Checked Then
                If RepeatCB6.CheckState = CheckState.Checked Then
                    ' The count is stored as text in TCount6, and the next line compares that text
                    ' rather than a number.
                    TCount6.Text = ChordsDJList6.Items.Count

                    ' This is a text comparison under Option Compare Text. Because the count is at
                    ' least 1 here, strings such as "3" or "12" sort after "0", and the test
                    ' passes whenever it is reached.
                    If TCount6.Text > "0" Then

                        Pause6.Visible = True
                        playselec6.Visible = False
                        If PELNELIA.Player6.Visible = True Then
                            matchPlayersIcons()
                        End If

                        cmplayer6.settings.volume = TrackBar6.Value
                        ' Repeat reloads the current selection instead of moving on. The item
                        ' becomes the media URL through implicit conversion to String.
                        cmplayer6.URL = ChordsDJList6.SelectedItem
                        Timer6.Start()
                        Timer12.Start()
                    End If

                Else
                    ' Without repeat, the choice of what plays next is handed to randomplyer. This
                    ' deck's volume and URL are not set in this call.
                    randomplyer()


                End If

            Else
                ' randomItems shuffles within this deck's own list, unlike randomplayers, which
                ' defers to randomplyer.
                If randomItems.CheckState = CheckState.Checked Then
                    If RepeatCB6.CheckState = CheckState.Checked Then
                        TCount6.Text = ChordsDJList6.Items.Count

                        If TCount6.Text > "0" Then

                            Pause6.Visible = True
                            playselec6.Visible = False
                            If PELNELIA.Player6.Visible = True Then
                                matchPlayersIcons()
                            End If

                            cmplayer6.settings.volume = TrackBar6.Value
                            cmplayer6.URL = ChordsDJList6.SelectedItem

                            Timer6.Start()
                            Timer12.Start()
                        End If

                    Else

                        Dim indextocct As Integer
                        indextocct = ChordsDJList6.SelectedIndex

                        ' CStr turns a missing selection into "", so with nothing selected the
                        ' first item is selected. Nothing is loaded or played in that case, and no
                        ' timers are started beyond those at the top.
                        If CStr(ChordsDJList6.SelectedItem) = "" Then
                            ' The string "0" is converted implicitly to the integer index 0.
                            ChordsDJList6.SelectedIndex = "0"
                        Else


                            Try


                                indextocct = ChordsDJList6.SelectedIndex
                                ' The seed is taken from a new GUID's hash, so Random instances
                                ' created in quick succession still get unrelated seeds.
                                Dim rd As New Random(Guid.NewGuid().GetHashCode())


                                ' The count goes through a String and back to an Integer by
                                ' implicit conversion, and its value stays the same.
                                Dim ind As String = ChordsDJList6.Items.Count

                                Dim ind1 As Integer = ind
                                ' The upper bound of Next is exclusive, so the result runs from 1
                                ' to the count. With 5 items it is one of 1 to 5. The value is
                                ' kept in the shared randomnum text box, which the other decks
                                ' also write.
                                randomnum.Text = rd.Next(1, ind1 + 1)

                                ' Subtracting 1 maps the pick to a zero-based index. A pick of 5
                                ' selects index 4 and a pick of 1 selects index 0. The current
                                ' track can be picked again.
                                ChordsDJList6.SelectedIndex = CInt(randomnum.Text) - 1

                                Pause6.Visible = True
                                playselec6.Visible = False
                                If PELNELIA.Player6.Visible = True Then
                                    matchPlayersIcons()
                                End If

                                cmplayer6.settings.volume = TrackBar6.Value
                                ' The track just chosen at random becomes the media URL.
                                cmplayer6.URL = ChordsDJList6.SelectedItem
                                TCount6.Text = ChordsDJList6.Items.Count


                                ' Only when the group is not at height 195 and AutoOpenPlayers is
                                ' checked does this hide Groupdown6, show GroupUp6 and enable
                                ' Timer60. Otherwise the group's controls are left unchanged.
                                If PlayerGroup6.Height <> 195 Then
                                    If AutoOpenPlayers.Checked = True Then
                                        Groupdown6.Visible = False
                                        Timer60.Enabled = True
                                        GroupUp6.Visible = True

                                    Else

                                    End If
                                Else

                                End If

                                Timer6.Start()
                                Timer12.Start()


                            Catch ex As Exception


                            End Try
                        End If

                    End If

                Else
                    ' Neither random mode is checked, so the selected item plays in order.
                    Try

                        ' This is the same empty-selection rule as the shuffle branch: the first
                        ' item is selected and nothing plays in this call.
                        If CStr(ChordsDJList6.SelectedItem) = "" Then
                            ChordsDJList6.SelectedIndex = "0"
                        Else
                            Try
                                ' Repeat replays the selected track without the auto-open step,
                                ' which only the non-repeat path takes.
                                If RepeatCB6.CheckState = CheckState.Checked Then
                                    TCount6.Text = ChordsDJList6.Items.Count

                                    If TCount6.Text > "0" Then

                                        Pause6.Visible = True
                                        playselec6.Visible = False
                                        If PELNELIA.Player6.Visible = True Then
                                            matchPlayersIcons()
                                        End If

                                        cmplayer6.settings.volume = TrackBar6.Value
                                        cmplayer6.URL = ChordsDJList6.SelectedItem
                                        Timer6.Start()
                                        Timer12.Start()
                                    End If

                                Else
                                    ' Without repeat, the selected track is loaded as is and the
                                    ' selection is not moved. This path also writes the list count
                                    ' into trackPlayer6Notplay and runs the same auto-open check
                                    ' as the shuffle branch.
                                    Pause6.Visible = True
                                    playselec6.Visible = False
                                    If PELNELIA.Player6.Visible = True Then
                                        matchPlayersIcons()
                                    End If

                                    cmplayer6.settings.volume = TrackBar6.Value
                                    cmplayer6.URL = ChordsDJList6.SelectedItem
                                    trackPlayer6Notplay.Text = ChordsDJList6.Items.Count

                                    TCount6.Text = ChordsDJList6.Items.Count
                                    If PlayerGroup6.Height <> 195 Then
                                        If AutoOpenPlayers.Checked = True Then
                                            Groupdown6.Visible = False
                                            Timer60.Enabled = True
                                            GroupUp6.Visible = True

                                        Else

                                        End If

                                    Else

                                    End If
                                    Timer6.Start()
                                    Timer12.Start()
                                End If
                            Catch ex As Exception

                            End Try
                        End If
                    Catch ex As Exception

                    End Try
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Follows the same decision order as player6 for deck seven. It uses Timer13 and Timer19 for
    ''' playback, Timer62 for auto-open and PELNELIA.Player7 for the icon check.
    ''' </summary>
    Public Sub player7()

        Try
            ' With a non-empty list the deck is marked playing before any mode is chosen. In the
            ' first-item case further down, that marking stands even though no URL is loaded.
            If ChordsDJList7.Items.Count > 0 Then
                Pause7.Visible = True
                playselec7.Visible = False

                If PELNELIA.Player7.Visible = True Then
                    matchPlayersIcons()
                End If
                Timer13.Start()
                Timer19.Start()
            End If
            ' Full volume is applied before the empty check, so it also takes effect on an empty
            ' deck.
            If CheckBoxPly7AutVol.CheckState = CheckState.Checked Then
                TrackBar7.Value = 100
                cmplayer7.settings.volume = TrackBar7.Value
            End If
            ' Auto-volume above already ran; the icons and timers are switched only when the list
            ' has tracks.
            If ChordsDJList7.Items.Count = 0 Then

                Exit Sub
            End If
            ' The shared randomplayers box wins over randomItems here too.
            If randomplayers.CheckState = CheckState.Checked Then

                If RepeatCB7.CheckState = CheckState.Checked Then
                    TCount7.Text = ChordsDJList7.Items.Count

                    ' Text comparison under Option Compare Text. The count is at least 1 here, so
                    ' the test holds.
                    If TCount7.Text > "0" Then

                        Pause7.Visible = True
                        playselec7.Visible = False
                        If PELNELIA.Player7.Visible = True Then
                            matchPlayersIcons()
                        End If

                        cmplayer7.settings.volume = TrackBar7.Value
                        cmplayer7.URL = ChordsDJList7.SelectedItem
                        Timer13.Start()
                        Timer19.Start()
                    End If

                Else
                    ' The next track is left to randomplyer. cmplayer7 is not touched in this
                    ' call.
                    randomplyer()


                End If

            Else
                If randomItems.CheckState = CheckState.Checked Then
                    If RepeatCB7.CheckState = CheckState.Checked Then
                        TCount7.Text = ChordsDJList7.Items.Count

                        If TCount7.Text > "0" Then

                            Pause7.Visible = True
                            playselec7.Visible = False
                            If PELNELIA.Player7.Visible = True Then
                                matchPlayersIcons()
                            End If

                            cmplayer7.settings.volume = TrackBar7.Value
                            cmplayer7.URL = ChordsDJList7.SelectedItem
                            Timer13.Start()
                            Timer19.Start()
                        End If

                    Else

                        Dim indextocct As Integer
                        indextocct = ChordsDJList7.SelectedIndex

                        ' An empty selection only selects the first item. Playback is not started
                        ' in this call.
                        If CStr(ChordsDJList7.SelectedItem) = "" Then
                            ChordsDJList7.SelectedIndex = "0"
                        Else
                            Try


                                indextocct = ChordsDJList7.SelectedIndex
                                ' The GUID-hash seed keeps this Random unrelated to one created
                                ' moments earlier by another deck.
                                Dim rd As New Random(Guid.NewGuid().GetHashCode())


                                Dim ind As String = ChordsDJList7.Items.Count

                                Dim ind1 As Integer = ind
                                ' Next returns a pick from 1 to the count, because its upper bound
                                ' is exclusive. It is written to the same randomnum box that decks
                                ' six and eight use.
                                randomnum.Text = rd.Next(1, ind1 + 1)

                                ' The 1-based pick becomes a 0-based index. With 3 items the index
                                ' is 0, 1 or 2.
                                ChordsDJList7.SelectedIndex = CInt(randomnum.Text) - 1

                                Pause7.Visible = True
                                playselec7.Visible = False
                                If PELNELIA.Player7.Visible = True Then
                                    matchPlayersIcons()
                                End If

                                cmplayer7.settings.volume = TrackBar7.Value
                                cmplayer7.URL = ChordsDJList7.SelectedItem
                                TCount7.Text = ChordsDJList7.Items.Count


                                ' Auto-open for deck seven hides Groupdown7, shows GroupUp7 and
                                ' enables Timer62. It happens only when the group is not at height
                                ' 195 and AutoOpenPlayers is checked.
                                If PlayerGroup7.Height <> 195 Then
                                    If AutoOpenPlayers.Checked = True Then
                                        Groupdown7.Visible = False
                                        Timer62.Enabled = True
                                        GroupUp7.Visible = True

                                    Else

                                    End If
                                Else

                                End If

                                Timer13.Start()
                                Timer19.Start()


                            Catch ex As Exception


                            End Try
                        End If

                    End If

                Else
                    Try
                        ' Sequential mode begins here. An empty selection falls back to index 0
                        ' without playing.
                        If CStr(ChordsDJList7.SelectedItem) = "" Then
                            ChordsDJList7.SelectedIndex = "0"
                        Else
                            Try
                                ' Repeat replays the selected track and skips the auto-open check.
                                If RepeatCB7.CheckState = CheckState.Checked Then
                                    TCount7.Text = ChordsDJList7.Items.Count

                                    If TCount7.Text > "0" Then

                                        Pause7.Visible = True
                                        playselec7.Visible = False
                                        If PELNELIA.Player7.Visible = True Then
                                            matchPlayersIcons()
                                        End If

                                        cmplayer7.settings.volume = TrackBar7.Value
                                        cmplayer7.URL = ChordsDJList7.SelectedItem
                                        Timer13.Start()
                                        Timer19.Start()
                                    End If

                                Else
                                    ' Plays the selected track in place, records the list count in
                                    ' trackPlayer7Notplay and may auto-open the group.
                                    Pause7.Visible = True
                                    playselec7.Visible = False
                                    If PELNELIA.Player7.Visible = True Then
                                        matchPlayersIcons()
                                    End If

                                    cmplayer7.settings.volume = TrackBar7.Value
                                    cmplayer7.URL = ChordsDJList7.SelectedItem
                                    trackPlayer7Notplay.Text = ChordsDJList7.Items.Count

                                    TCount7.Text = ChordsDJList7.Items.Count
                                    If PlayerGroup7.Height <> 195 Then
                                        If AutoOpenPlayers.Checked = True Then
                                            Groupdown7.Visible = False
                                            Timer62.Enabled = True
                                            GroupUp7.Visible = True

                                        Else

                                        End If
                                    Else

                                    End If
                                    Timer13.Start()
                                    Timer19.Start()
                                End If
                            Catch ex As Exception

                            End Try
                        End If
                    Catch ex As Exception

                    End Try
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' This follows the same decision order as player6 for deck 8, with Timer14 and Timer20, and
    ''' Timer64 for auto-open. Icon synchronisation checks PELNELIA.PlayerOcho.
    ''' </summary>
    Public Sub player8()


        Try
            ' The deck is marked playing only when its list has tracks. The empty case is handled
            ' by the exit after the auto-volume step.
            If ChordsDJList8.Items.Count > 0 Then
                Pause8.Visible = True
                playselec8.Visible = False


                If PELNELIA.PlayerOcho.Visible = True Then
                    matchPlayersIcons()
                End If
                Timer14.Start()
                Timer20.Start()
            End If
            ' The auto-volume box forces TrackBar8 and cmplayer8 to 100 before any mode check,
            ' even on an empty deck.
            If CheckBoxPly8AutVol.CheckState = CheckState.Checked Then
                TrackBar8.Value = 100
                cmplayer8.settings.volume = TrackBar8.Value
            End If
            ' Every branch below may assume at least one item is in the list.
            If ChordsDJList8.Items.Count = 0 Then

                Exit Sub
            End If
            ' If randomplayers is checked, randomItems is ignored for this deck.
            If randomplayers.CheckState = CheckState.Checked Then

                If RepeatCB8.CheckState = CheckState.Checked Then
                    TCount8.Text = ChordsDJList8.Items.Count

                    ' TCount8 holds the count as text. Under Option Compare Text any positive
                    ' count compares above "0".
                    If TCount8.Text > "0" Then

                        Pause8.Visible = True
                        playselec8.Visible = False
                        If PELNELIA.PlayerOcho.Visible = True Then
                            matchPlayersIcons()
                        End If

                        cmplayer8.settings.volume = TrackBar8.Value
                        cmplayer8.URL = ChordsDJList8.SelectedItem
                        Timer14.Start()
                        Timer20.Start()
                    End If

                Else
                    ' Control goes to randomplyer, which is shared by all decks, and no URL is set
                    ' on cmplayer8 here.
                    randomplyer()


                End If

            Else
                If randomItems.CheckState = CheckState.Checked Then
                    If RepeatCB8.CheckState = CheckState.Checked Then
                        TCount8.Text = ChordsDJList8.Items.Count

                        If TCount8.Text > "0" Then

                            Pause8.Visible = True
                            playselec8.Visible = False
                            If PELNELIA.PlayerOcho.Visible = True Then
                                matchPlayersIcons()
                            End If

                            cmplayer8.settings.volume = TrackBar8.Value
                            cmplayer8.URL = ChordsDJList8.SelectedItem
                            Timer14.Start()
                            Timer20.Start()
                        End If

                    Else

                        Dim indextocct As Integer
                        indextocct = ChordsDJList8.SelectedIndex

                        ' A missing selection becomes "" through CStr, so the first item is
                        ' selected and nothing is played in this call.
                        If CStr(ChordsDJList8.SelectedItem) = "" Then
                            ChordsDJList8.SelectedIndex = "0"
                        Else
                            Try


                                indextocct = ChordsDJList8.SelectedIndex
                                ' The GUID-based seed avoids matching seeds between Random objects
                                ' made back to back.
                                Dim rd As New Random(Guid.NewGuid().GetHashCode())


                                Dim ind As String = ChordsDJList8.Items.Count

                                Dim ind1 As Integer = ind
                                ' Picks from 1 to the count inclusive. With 8 items the pick is
                                ' from 1 to 8. It is stored in the shared randomnum box.
                                randomnum.Text = rd.Next(1, ind1 + 1)

                                ' Moves the pick down by one to a valid index, so 8 becomes 7 and
                                ' 1 becomes 0.
                                ChordsDJList8.SelectedIndex = CInt(randomnum.Text) - 1

                                Pause8.Visible = True
                                playselec8.Visible = False
                                If PELNELIA.PlayerOcho.Visible = True Then
                                    matchPlayersIcons()
                                End If

                                cmplayer8.settings.volume = TrackBar8.Value
                                cmplayer8.URL = ChordsDJList8.SelectedItem
                                TCount8.Text = ChordsDJList8.Items.Count


                                ' Only when the group is not at height 195 and AutoOpenPlayers is
                                ' checked does this swap the arrow buttons and enable Timer64.
                                If PlayerGroup8.Height <> 195 Then
                                    If AutoOpenPlayers.Checked = True Then
                                        Groupdown8.Visible = False
                                        Timer64.Enabled = True
                                        GroupUp8.Visible = True

                                    Else

                                    End If
                                Else

                                End If
                                Timer14.Start()
                                Timer20.Start()


                            Catch ex As Exception


                            End Try
                        End If

                    End If

                Else
                    Try
                        ' Sequential mode, with the same first-item fallback for an empty
                        ' selection.
                        If CStr(ChordsDJList8.SelectedItem) = "" Then
                            ChordsDJList8.SelectedIndex = "0"
                        Else
                            Try
                                ' Repeat replays the selected track without the auto-open step.
                                If RepeatCB8.CheckState = CheckState.Checked Then
                                    TCount8.Text = ChordsDJList8.Items.Count

                                    If TCount8.Text > "0" Then

                                        Pause8.Visible = True
                                        playselec8.Visible = False
                                        If PELNELIA.PlayerOcho.Visible = True Then
                                            matchPlayersIcons()
                                        End If

                                        cmplayer8.settings.volume = TrackBar8.Value
                                        cmplayer8.URL = ChordsDJList8.SelectedItem
                                        Timer14.Start()
                                        Timer20.Start()
                                    End If

                                Else
                                    ' Without repeat, the selected track plays unchanged. The
                                    ' count is written to trackPlayer8Notplay and TCount8, then
                                    ' auto-open may follow.
                                    Pause8.Visible = True
                                    playselec8.Visible = False
                                    If PELNELIA.PlayerOcho.Visible = True Then
                                        matchPlayersIcons()
                                    End If

                                    cmplayer8.settings.volume = TrackBar8.Value
                                    cmplayer8.URL = ChordsDJList8.SelectedItem
                                    trackPlayer8Notplay.Text = ChordsDJList8.Items.Count
                                    TCount8.Text = ChordsDJList8.Items.Count
                                    If PlayerGroup8.Height <> 195 Then
                                        If AutoOpenPlayers.Checked = True Then
                                            Groupdown8.Visible = False
                                            Timer64.Enabled = True
                                            GroupUp8.Visible = True

                                        Else

                                        End If
                                    Else

                                    End If
                                    Timer14.Start()
                                    Timer20.Start()
                                End If
                            Catch ex As Exception

                            End Try
                        End If
                    Catch ex As Exception

                    End Try
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class

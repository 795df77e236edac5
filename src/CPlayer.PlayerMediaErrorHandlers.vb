' Handles playback failures for the main player and for deck players 2 to 8, and each handler
' picks what its control loads next from its own list box. Each deck handler reads its own repeat
' box first. It then reads the shared AutomaticDJ, randomplayers and randomItems boxes in that
' order, and finally either steps to the next list item or stops that deck's two timers. The
' ErrorEvent methods repeat the MediaError bodies but declare no Handles clause. The main player
' has its own repeat, random-pick and next-item choice, and the last three handlers mirror
' reminder text into MessageBoard, drag Reminder1 and show MessageBoard. Option Compare Text
' governs the string comparisons the repeat branches use.
Option Compare Text
Imports WMPLib
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when deck 2's control reports a failed file, and the first branch that applies ends the
    ''' handler. Unlike decks 3 to 8, its repeat branch starts only Timer8, and its AutomaticDJ
    ''' branch also shows playselec2 and hides Pause2.
    ''' </summary>
    Private Sub cmplayer2_MediaError(sender As Object, e As AxWMPLib._WMPOCXEvents_MediaErrorEvent) Handles cmplayer2.MediaError
        Try

            ' Repeat does not advance: it reloads whatever item is selected in ChordsDJList2, so
            ' the same entry is tried again.
            If RepeatCB2.Checked = True Then
                ' The count is written into TCount2 as text. The sequential branch below reads
                ' this label as its bound.
                TCount2.Text = ChordsDJList2.Items.Count
                ' This is a string comparison under Option Compare Text. A count of 12 gives "12"
                ' > "0", which is true because '1' sorts after '0'. An empty list gives "0" > "0",
                ' which is false, so the handler falls through and returns without loading
                ' anything.
                If TCount2.Text > "0" Then
                    ' Volume is applied before URL, so the file loaded by the URL assignment opens
                    ' at the slider's level.
                    cmplayer2.settings.volume = TrackBar2.Value
                    cmplayer2.URL = ChordsDJList2.SelectedItem
                    Timer8.Start()
                    Exit Sub
                End If
            Else
                ' Captured before the mode checks. It is -1 when nothing is selected, which makes
                ' the sequential step pick index 0 if the list has items.
                Dim CmpIndex As Integer = ChordsDJList2.SelectedIndex
                ' The mode boxes are tested in a fixed order: if several are checked, AutomaticDJ
                ' wins, then randomplayers, then randomItems. Each of them stops this deck's
                ' timers before passing control on.
                If AutomaticDJ.CheckState = CheckState.Checked Then
                    Timer2.Stop()
                    Timer8.Stop()
                    playselec2.Visible = True
                    Pause2.Visible = False
                    ' AutomaticDJ calls player3, the routine numbered one above this deck. Every
                    ' deck follows that pattern, and deck 8 wraps round to player1.
                    player3()
                    Exit Sub
                ElseIf randomplayers.CheckState = CheckState.Checked Then
                    Timer2.Stop()
                    Timer8.Stop()
                    randomplyer()
                    playselec2.Visible = True
                    Pause2.Visible = False
                    Exit Sub
                ElseIf randomItems.CheckState = CheckState.Checked Then
                    Timer2.Stop()
                    Timer8.Stop()
                    ' randomItems calls the routine numbered the same as this deck, player2,
                    ' instead of stepping through the list here.
                    player2()
                    Exit Sub
                End If
                ' The Integer is compared with the label text, which VB converts to a number. With
                ' SelectedIndex 3 and TCount2 holding "5", 4 < 5, so index 4 is chosen. At index
                ' 4, 5 < 5 fails and the deck stops. TCount2 is read here but written only in the
                ' repeat branch.
                If CmpIndex + 1 < TCount2.Text Then
                    ' The selection moves first, so SelectedItem on the following lines is the new
                    ' entry.
                    ChordsDJList2.SelectedIndex = CmpIndex + 1
                    cmplayer2.settings.volume = TrackBar2.Value
                    cmplayer2.URL = ChordsDJList2.SelectedItem
                    Timer8.Start()
                    Exit Sub
                Else
                    ' Past the last item, both timers stop and nothing new is loaded.
                    Timer2.Stop()
                    Timer8.Stop()
                    Exit Sub
                End If
            End If
        Catch
            ' Any exception ends the handler silently, for example label text that cannot be read
            ' as a number. The deck is left in whatever state the earlier steps reached.
            Exit Sub
        End Try
        Exit Sub
    End Sub

    ''' <summary>
    ''' Deck 3 follows the same flow as deck 2. This body must stay identical to
    ''' cmplayer3_MediaError. It is not wired to ErrorEvent: a file that cannot be played raises
    ''' MediaError too, and cmplayer3_MediaError alone moves the list on, once.
    ''' </summary>
    Private Sub cmplayer3_ErrorEvent(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            ' A nonempty ChordsDJList3 reloads its selected item and starts both Timer3 and
            ' Timer9.
            If RepeatCB3.Checked = True Then
                TCount3.Text = ChordsDJList3.Items.Count
                If TCount3.Text > "0" Then
                    cmplayer3.settings.volume = TrackBar3.Value
                    cmplayer3.URL = ChordsDJList3.SelectedItem
                    Timer3.Start()
                    Timer9.Start()
                    Exit Sub
                End If
            Else
                Dim CmpIndex As Integer = ChordsDJList3.SelectedIndex
                If AutomaticDJ.CheckState = CheckState.Checked Then
                    Timer3.Stop()
                    Timer9.Stop()
                    player4()
                    Exit Sub
                ElseIf randomplayers.CheckState = CheckState.Checked Then
                    Timer3.Stop()
                    Timer9.Stop()
                    randomplyer()
                    Exit Sub
                ElseIf randomItems.CheckState = CheckState.Checked Then
                    Timer3.Stop()
                    Timer9.Stop()
                    player3()
                    Exit Sub
                End If
                ' The bound is TCount3's text as last written. A label holding 7 lets the index
                ' climb to 6 and no further.
                If CmpIndex + 1 < TCount3.Text Then
                    ChordsDJList3.SelectedIndex = CmpIndex + 1
                    cmplayer3.settings.volume = TrackBar3.Value
                    cmplayer3.URL = ChordsDJList3.SelectedItem
                    Timer9.Start()
                    Exit Sub
                Else
                    Timer3.Stop()
                    Timer9.Stop()
                    Exit Sub
                End If
            End If
        Catch
            Exit Sub
        End Try
        Exit Sub
    End Sub

    ''' <summary>
    ''' Deck 3's failure handler, with Timer3 and Timer9 as its pair. AutomaticDJ calls player4 and
    ''' randomItems calls player3, and no play or pause button changes on hand-over.
    ''' </summary>
    Private Sub cmplayer3_MediaError(sender As Object, e As AxWMPLib._WMPOCXEvents_MediaErrorEvent) Handles cmplayer3.MediaError
        Try

            If RepeatCB3.Checked = True Then
                TCount3.Text = ChordsDJList3.Items.Count
                If TCount3.Text > "0" Then
                    cmplayer3.settings.volume = TrackBar3.Value
                    cmplayer3.URL = ChordsDJList3.SelectedItem
                    ' Repeat starts both timers of the pair, while the sequential step at the end
                    ' restarts only Timer9.
                    Timer3.Start()
                    Timer9.Start()
                    Exit Sub
                End If
            Else
                Dim CmpIndex As Integer = ChordsDJList3.SelectedIndex
                If AutomaticDJ.CheckState = CheckState.Checked Then
                    Timer3.Stop()
                    Timer9.Stop()
                    player4()
                    Exit Sub
                ElseIf randomplayers.CheckState = CheckState.Checked Then
                    Timer3.Stop()
                    Timer9.Stop()
                    ' Every deck calls the same randomplyer; only the timers stopped before the
                    ' call differ.
                    randomplyer()
                    Exit Sub
                ElseIf randomItems.CheckState = CheckState.Checked Then
                    Timer3.Stop()
                    Timer9.Stop()
                    player3()
                    Exit Sub
                End If
                ' The same numeric bound check as deck 2, taken from TCount3's text.
                If CmpIndex + 1 < TCount3.Text Then
                    ChordsDJList3.SelectedIndex = CmpIndex + 1
                    cmplayer3.settings.volume = TrackBar3.Value
                    cmplayer3.URL = ChordsDJList3.SelectedItem
                    Timer9.Start()
                    Exit Sub
                Else
                    Timer3.Stop()
                    Timer9.Stop()
                    Exit Sub
                End If
            End If
        Catch
            Exit Sub
        End Try
        Exit Sub
    End Sub

    ''' <summary>
    ''' Deck 4 follows the same flow. It must stay identical to cmplayer4_MediaError.
    ''' Not wired to ErrorEvent, as deck 3's: cmplayer4_MediaError alone answers a bad file.
    ''' </summary>
    Private Sub cmplayer4_ErrorEvent(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            If RepeatCB4.Checked = True Then
                TCount4.Text = ChordsDJList4.Items.Count
                ' An empty ChordsDJList4 writes "0", which fails the text comparison, so repeat
                ' then loads nothing.
                If TCount4.Text > "0" Then
                    cmplayer4.settings.volume = TrackBar4.Value
                    cmplayer4.URL = ChordsDJList4.SelectedItem
                    Timer4.Start()
                    Timer10.Start()
                    Exit Sub
                End If
            Else
                Dim CmpIndex As Integer = ChordsDJList4.SelectedIndex
                If AutomaticDJ.CheckState = CheckState.Checked Then
                    Timer4.Stop()
                    Timer10.Stop()
                    player5()
                    Exit Sub
                ElseIf randomplayers.CheckState = CheckState.Checked Then
                    Timer4.Stop()
                    Timer10.Stop()
                    randomplyer()
                    Exit Sub
                ElseIf randomItems.CheckState = CheckState.Checked Then
                    Timer4.Stop()
                    Timer10.Stop()
                    player4()
                    Exit Sub
                End If
                ' With SelectedIndex -1 and a nonempty list, 0 < count selects the first item, so
                ' an error with no selection starts from the top.
                If CmpIndex + 1 < TCount4.Text Then
                    ChordsDJList4.SelectedIndex = CmpIndex + 1
                    cmplayer4.settings.volume = TrackBar4.Value
                    cmplayer4.URL = ChordsDJList4.SelectedItem
                    Timer10.Start()
                    Exit Sub
                Else
                    Timer4.Stop()
                    Timer10.Stop()
                    Exit Sub
                End If
            End If
        Catch
            Exit Sub
        End Try
        Exit Sub
    End Sub

    ''' <summary>
    ''' Deck 4's failure handler, with Timer4 and Timer10 as its pair. AutomaticDJ calls player5 and
    ''' randomItems calls player4.
    ''' </summary>
    Private Sub cmplayer4_MediaError(sender As Object, e As AxWMPLib._WMPOCXEvents_MediaErrorEvent) Handles cmplayer4.MediaError
        Try

            If RepeatCB4.Checked = True Then
                TCount4.Text = ChordsDJList4.Items.Count
                If TCount4.Text > "0" Then
                    cmplayer4.settings.volume = TrackBar4.Value
                    cmplayer4.URL = ChordsDJList4.SelectedItem
                    Timer4.Start()
                    Timer10.Start()
                    Exit Sub
                End If
            Else
                Dim CmpIndex As Integer = ChordsDJList4.SelectedIndex
                If AutomaticDJ.CheckState = CheckState.Checked Then
                    Timer4.Stop()
                    Timer10.Stop()
                    player5()
                    Exit Sub
                ElseIf randomplayers.CheckState = CheckState.Checked Then
                    Timer4.Stop()
                    Timer10.Stop()
                    randomplyer()
                    Exit Sub
                ElseIf randomItems.CheckState = CheckState.Checked Then
                    Timer4.Stop()
                    Timer10.Stop()
                    player4()
                    Exit Sub
                End If
                ' Example: SelectedIndex 2 with TCount4 holding "3" gives 3 < 3, which is false,
                ' so both timers stop instead of loading.
                If CmpIndex + 1 < TCount4.Text Then
                    ChordsDJList4.SelectedIndex = CmpIndex + 1
                    cmplayer4.settings.volume = TrackBar4.Value
                    cmplayer4.URL = ChordsDJList4.SelectedItem
                    Timer10.Start()
                    Exit Sub
                Else
                    Timer4.Stop()
                    Timer10.Stop()
                    Exit Sub
                End If
            End If
        Catch
            Exit Sub
        End Try
        Exit Sub
    End Sub

    ''' <summary>
    ''' Deck 5 follows the same flow. It must stay identical to cmplayer5_MediaError.
    ''' Not wired to ErrorEvent, as deck 3's: cmplayer5_MediaError alone answers a bad file.
    ''' </summary>
    Private Sub cmplayer5_ErrorEvent(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            If RepeatCB5.Checked = True Then
                TCount5.Text = ChordsDJList5.Items.Count
                If TCount5.Text > "0" Then
                    cmplayer5.settings.volume = TrackBar5.Value
                    cmplayer5.URL = ChordsDJList5.SelectedItem
                    Timer5.Start()
                    Timer11.Start()
                    Exit Sub
                End If
            Else
                Dim CmpIndex As Integer = ChordsDJList5.SelectedIndex
                If AutomaticDJ.CheckState = CheckState.Checked Then
                    Timer5.Stop()
                    Timer11.Stop()
                    ' In AutomaticDJ mode, deck 5 hands over to player6.
                    player6()
                    Exit Sub
                ElseIf randomplayers.CheckState = CheckState.Checked Then
                    Timer5.Stop()
                    Timer11.Stop()
                    randomplyer()
                    Exit Sub
                ElseIf randomItems.CheckState = CheckState.Checked Then
                    Timer5.Stop()
                    Timer11.Stop()
                    player5()
                    Exit Sub
                End If
                If CmpIndex + 1 < TCount5.Text Then
                    ChordsDJList5.SelectedIndex = CmpIndex + 1
                    cmplayer5.settings.volume = TrackBar5.Value
                    cmplayer5.URL = ChordsDJList5.SelectedItem
                    ' Only Timer11 restarts here; Timer5 keeps its current state.
                    Timer11.Start()
                    Exit Sub
                Else
                    Timer5.Stop()
                    Timer11.Stop()
                    Exit Sub
                End If
            End If
        Catch
            Exit Sub
        End Try
        Exit Sub
    End Sub

    ''' <summary>
    ''' Deck 5's failure handler, with Timer5 and Timer11 as its pair. AutomaticDJ calls player6 and
    ''' randomItems calls player5.
    ''' </summary>
    Private Sub cmplayer5_MediaError(sender As Object, e As AxWMPLib._WMPOCXEvents_MediaErrorEvent) Handles cmplayer5.MediaError
        Try

            If RepeatCB5.Checked = True Then
                TCount5.Text = ChordsDJList5.Items.Count
                If TCount5.Text > "0" Then
                    cmplayer5.settings.volume = TrackBar5.Value
                    cmplayer5.URL = ChordsDJList5.SelectedItem
                    Timer5.Start()
                    Timer11.Start()
                    Exit Sub
                End If
            Else
                Dim CmpIndex As Integer = ChordsDJList5.SelectedIndex
                If AutomaticDJ.CheckState = CheckState.Checked Then
                    Timer5.Stop()
                    Timer11.Stop()
                    player6()
                    Exit Sub
                ElseIf randomplayers.CheckState = CheckState.Checked Then
                    Timer5.Stop()
                    Timer11.Stop()
                    randomplyer()
                    Exit Sub
                ElseIf randomItems.CheckState = CheckState.Checked Then
                    Timer5.Stop()
                    Timer11.Stop()
                    player5()
                    Exit Sub
                End If
                ' Example: SelectedIndex 0 with TCount5 holding "4" gives 1 < 4, so the second
                ' item loads.
                If CmpIndex + 1 < TCount5.Text Then
                    ChordsDJList5.SelectedIndex = CmpIndex + 1
                    cmplayer5.settings.volume = TrackBar5.Value
                    cmplayer5.URL = ChordsDJList5.SelectedItem
                    Timer11.Start()
                    Exit Sub
                Else
                    Timer5.Stop()
                    Timer11.Stop()
                    Exit Sub
                End If
            End If
        Catch
            Exit Sub
        End Try
        Exit Sub
    End Sub

    ''' <summary>
    ''' Deck 6 follows the same flow. It must stay identical to cmplayer6_MediaError.
    ''' Not wired to ErrorEvent, as deck 3's: cmplayer6_MediaError alone answers a bad file.
    ''' </summary>
    Private Sub cmplayer6_ErrorEvent(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            If RepeatCB6.Checked = True Then
                TCount6.Text = ChordsDJList6.Items.Count
                If TCount6.Text > "0" Then
                    cmplayer6.settings.volume = TrackBar6.Value
                    cmplayer6.URL = ChordsDJList6.SelectedItem
                    Timer6.Start()
                    Timer12.Start()
                    Exit Sub
                End If
            Else
                Dim CmpIndex As Integer = ChordsDJList6.SelectedIndex
                If AutomaticDJ.CheckState = CheckState.Checked Then
                    Timer6.Stop()
                    Timer12.Stop()
                    ' In AutomaticDJ mode, deck 6 hands over to player7.
                    player7()
                    Exit Sub
                ElseIf randomplayers.CheckState = CheckState.Checked Then
                    Timer6.Stop()
                    Timer12.Stop()
                    randomplyer()
                    Exit Sub
                ElseIf randomItems.CheckState = CheckState.Checked Then
                    Timer6.Stop()
                    Timer12.Stop()
                    player6()
                    Exit Sub
                End If
                If CmpIndex + 1 < TCount6.Text Then
                    ChordsDJList6.SelectedIndex = CmpIndex + 1
                    cmplayer6.settings.volume = TrackBar6.Value
                    cmplayer6.URL = ChordsDJList6.SelectedItem
                    Timer12.Start()
                    Exit Sub
                Else
                    ' At the end of ChordsDJList6, both Timer6 and Timer12 stop.
                    Timer6.Stop()
                    Timer12.Stop()
                    Exit Sub
                End If
            End If
        Catch
            Exit Sub
        End Try
        Exit Sub
    End Sub

    ''' <summary>
    ''' Deck 6's failure handler, with Timer6 and Timer12 as its pair. AutomaticDJ calls player7 and
    ''' randomItems calls player6.
    ''' </summary>
    Private Sub cmplayer6_MediaError(sender As Object, e As AxWMPLib._WMPOCXEvents_MediaErrorEvent) Handles cmplayer6.MediaError
        Try

            If RepeatCB6.Checked = True Then
                TCount6.Text = ChordsDJList6.Items.Count
                If TCount6.Text > "0" Then
                    cmplayer6.settings.volume = TrackBar6.Value
                    cmplayer6.URL = ChordsDJList6.SelectedItem
                    Timer6.Start()
                    Timer12.Start()
                    Exit Sub
                End If
            Else
                Dim CmpIndex As Integer = ChordsDJList6.SelectedIndex
                If AutomaticDJ.CheckState = CheckState.Checked Then
                    Timer6.Stop()
                    Timer12.Stop()
                    player7()
                    Exit Sub
                ElseIf randomplayers.CheckState = CheckState.Checked Then
                    Timer6.Stop()
                    Timer12.Stop()
                    randomplyer()
                    Exit Sub
                ElseIf randomItems.CheckState = CheckState.Checked Then
                    Timer6.Stop()
                    Timer12.Stop()
                    player6()
                    Exit Sub
                End If
                If CmpIndex + 1 < TCount6.Text Then
                    ChordsDJList6.SelectedIndex = CmpIndex + 1
                    cmplayer6.settings.volume = TrackBar6.Value
                    cmplayer6.URL = ChordsDJList6.SelectedItem
                    Timer12.Start()
                    Exit Sub
                Else
                    Timer6.Stop()
                    Timer12.Stop()
                    Exit Sub
                End If
            End If
        Catch
            Exit Sub
        End Try
        Exit Sub
    End Sub

    ''' <summary>
    ''' Deck 7 follows the same flow with Timer13 and Timer19. It must stay identical to
    ''' cmplayer7_MediaError.
    ''' Not wired to ErrorEvent, as deck 3's: cmplayer7_MediaError alone answers a bad file.
    ''' </summary>
    Private Sub cmplayer7_ErrorEvent(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            If RepeatCB7.Checked = True Then
                TCount7.Text = ChordsDJList7.Items.Count
                If TCount7.Text > "0" Then
                    cmplayer7.settings.volume = TrackBar7.Value
                    cmplayer7.URL = ChordsDJList7.SelectedItem
                    ' Repeat starts both timers of this deck's pair, Timer13 and Timer19.
                    Timer13.Start()
                    Timer19.Start()
                    Exit Sub
                End If
            Else
                Dim CmpIndex As Integer = ChordsDJList7.SelectedIndex
                If AutomaticDJ.CheckState = CheckState.Checked Then
                    Timer13.Stop()
                    Timer19.Stop()
                    player8()
                    Exit Sub
                ElseIf randomplayers.CheckState = CheckState.Checked Then
                    Timer13.Stop()
                    Timer19.Stop()
                    randomplyer()
                    Exit Sub
                ElseIf randomItems.CheckState = CheckState.Checked Then
                    Timer13.Stop()
                    Timer19.Stop()
                    player7()
                    Exit Sub
                End If
                ' The bound is TCount7's text converted to a number, and the index may reach one
                ' less than it.
                If CmpIndex + 1 < TCount7.Text Then
                    ChordsDJList7.SelectedIndex = CmpIndex + 1
                    cmplayer7.settings.volume = TrackBar7.Value
                    cmplayer7.URL = ChordsDJList7.SelectedItem
                    Timer19.Start()
                    Exit Sub
                Else
                    Timer13.Stop()
                    Timer19.Stop()
                    Exit Sub
                End If
            End If
        Catch
            Exit Sub
        End Try
        Exit Sub
    End Sub

    ''' <summary>
    ''' Deck 7's failure handler, using Timer13 and Timer19. AutomaticDJ calls player8 and
    ''' randomItems calls player7.
    ''' </summary>
    Private Sub cmplayer7_MediaError(sender As Object, e As AxWMPLib._WMPOCXEvents_MediaErrorEvent) Handles cmplayer7.MediaError
        Try

            If RepeatCB7.Checked = True Then
                TCount7.Text = ChordsDJList7.Items.Count
                If TCount7.Text > "0" Then
                    cmplayer7.settings.volume = TrackBar7.Value
                    cmplayer7.URL = ChordsDJList7.SelectedItem
                    Timer13.Start()
                    Timer19.Start()
                    Exit Sub
                End If
            Else
                Dim CmpIndex As Integer = ChordsDJList7.SelectedIndex
                If AutomaticDJ.CheckState = CheckState.Checked Then
                    Timer13.Stop()
                    Timer19.Stop()
                    player8()
                    Exit Sub
                ElseIf randomplayers.CheckState = CheckState.Checked Then
                    Timer13.Stop()
                    Timer19.Stop()
                    randomplyer()
                    Exit Sub
                ElseIf randomItems.CheckState = CheckState.Checked Then
                    Timer13.Stop()
                    Timer19.Stop()
                    player7()
                    Exit Sub
                End If
                If CmpIndex + 1 < TCount7.Text Then
                    ChordsDJList7.SelectedIndex = CmpIndex + 1
                    cmplayer7.settings.volume = TrackBar7.Value
                    cmplayer7.URL = ChordsDJList7.SelectedItem
                    ' Only Timer19 restarts when stepping forward; Timer13 is left as it was.
                    Timer19.Start()
                    Exit Sub
                Else
                    Timer13.Stop()
                    Timer19.Stop()
                    Exit Sub
                End If
            End If
        Catch
            Exit Sub
        End Try
        Exit Sub
    End Sub

    ''' <summary>
    ''' Deck 8 is the last deck. It must stay identical to cmplayer8_MediaError.
    ''' Not wired to ErrorEvent, as deck 3's: cmplayer8_MediaError alone answers a bad file.
    ''' </summary>
    Private Sub cmplayer8_ErrorEvent(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If RepeatCB8.Checked = True Then
                TCount8.Text = ChordsDJList8.Items.Count
                If TCount8.Text > "0" Then
                    cmplayer8.settings.volume = TrackBar8.Value
                    cmplayer8.URL = ChordsDJList8.SelectedItem
                    Timer14.Start()
                    Timer20.Start()
                    Exit Sub
                End If
            Else
                Dim CmpIndex As Integer = ChordsDJList8.SelectedIndex
                If AutomaticDJ.CheckState = CheckState.Checked Then
                    Timer14.Stop()
                    Timer20.Stop()
                    ' In AutomaticDJ mode, deck 8 wraps round to player1.
                    player1()
                    My.Forms.Menu.Unpause.Enabled = True
                    Exit Sub
                ElseIf randomplayers.CheckState = CheckState.Checked Then
                    Timer14.Stop()
                    Timer20.Stop()
                    randomplyer()
                    Exit Sub
                ElseIf randomItems.CheckState = CheckState.Checked Then
                    Timer14.Stop()
                    Timer20.Stop()
                    player8()
                    Exit Sub
                End If
                ' At the last index, the next position equals the count, so the check fails and
                ' the deck stops.
                If CmpIndex + 1 < TCount8.Text Then
                    ChordsDJList8.SelectedIndex = CmpIndex + 1
                    cmplayer8.settings.volume = TrackBar8.Value
                    cmplayer8.URL = ChordsDJList8.SelectedItem
                    Timer20.Start()
                    Exit Sub
                Else
                    Timer14.Stop()
                    Timer20.Stop()
                    Exit Sub
                End If
            End If
        Catch
            Exit Sub
        End Try
        Exit Sub
    End Sub

    ''' <summary>
    ''' Deck 8's failure handler, using Timer14 and Timer20. AutomaticDJ wraps to player1 and
    ''' randomItems calls player8.
    ''' </summary>
    Private Sub cmplayer8_MediaError(sender As Object, e As AxWMPLib._WMPOCXEvents_MediaErrorEvent) Handles cmplayer8.MediaError
        Try
            If RepeatCB8.Checked = True Then
                TCount8.Text = ChordsDJList8.Items.Count
                If TCount8.Text > "0" Then
                    cmplayer8.settings.volume = TrackBar8.Value
                    cmplayer8.URL = ChordsDJList8.SelectedItem
                    Timer14.Start()
                    Timer20.Start()
                    Exit Sub
                End If
            Else
                Dim CmpIndex As Integer = ChordsDJList8.SelectedIndex
                If AutomaticDJ.CheckState = CheckState.Checked Then
                    Timer14.Stop()
                    Timer20.Stop()
                    player1()
                    ' After player1, the Unpause control on the Menu form is enabled. Menu is
                    ' reached through its VB default instance, which is created on first use.
                    My.Forms.Menu.Unpause.Enabled = True
                    Exit Sub
                ElseIf randomplayers.CheckState = CheckState.Checked Then
                    Timer14.Stop()
                    Timer20.Stop()
                    randomplyer()
                    Exit Sub
                ElseIf randomItems.CheckState = CheckState.Checked Then
                    Timer14.Stop()
                    Timer20.Stop()
                    player8()
                    Exit Sub
                End If
                If CmpIndex + 1 < TCount8.Text Then
                    ChordsDJList8.SelectedIndex = CmpIndex + 1
                    cmplayer8.settings.volume = TrackBar8.Value
                    cmplayer8.URL = ChordsDJList8.SelectedItem
                    Timer20.Start()
                    Exit Sub
                Else
                    Timer14.Stop()
                    Timer20.Stop()
                    Exit Sub
                End If
            End If
        Catch
            Exit Sub
        End Try
        Exit Sub
    End Sub

    ''' <summary>
    ''' Main player failure handler. Repeat wins, then a random pick, then the next item. There are
    ''' no deck hand-over modes here. Not wired to ErrorEvent, as deck 3's:
    ''' MainMediaPlayer_MediaError alone answers a bad file.
    ''' </summary>
    Private Sub MainMediaPlayer_ErrorEvent(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim CmpIndex As Integer = MainListBox1.SelectedIndex
            ' Unlike the decks, repeat here reloads without first checking that the list has
            ' items.
            If MainListRepeat.Checked = True Then
                MainMediaPlayer.settings.volume = MainTrackBar.Value
                MainMediaPlayer.URL = MainListBox1.SelectedItem
                MainListBoxQty.Text = MainListBox1.Items.Count
                Timer154.Start()
                Timer155.Start()
                Exit Sub
            End If
            If RandmMPSelChk.CheckState = CheckState.Checked Then
                Dim selrandmp As Integer
                ' A new Random is created per error and seeded from a Guid, so two errors close
                ' together pick independently.
                Dim getrand As New Random(Guid.NewGuid().GetHashCode())
                selrandmp = getrand.Next(0, MainListBoxQty.Text)
                MainListBox1.SelectedIndex = selrandmp
                MainMediaPlayer.settings.volume = MainTrackBar.Value
                MainMediaPlayer.URL = MainListBox1.SelectedItem
                Timer154.Start()
                Timer155.Start()
            ElseIf CmpIndex + 1 < MainListBoxQty.Text Then
                MainListBox1.SelectedIndex = CmpIndex + 1
                MainMediaPlayer.settings.volume = MainTrackBar.Value
                MainMediaPlayer.URL = MainListBox1.SelectedItem
                Timer155.Start()
                Exit Sub
            Else
                ' Past the last item, both main timers stop.
                Timer154.Stop()
                Timer155.Stop()
                Exit Sub
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Both the random pick and the sequential step are bounded by MainListBoxQty's text, which
    ''' this handler refreshes only in the repeat branch.
    ''' </summary>
    Private Sub MainMediaPlayer_MediaError(sender As Object, e As AxWMPLib._WMPOCXEvents_MediaErrorEvent) Handles MainMediaPlayer.MediaError
        Try
            Dim CmpIndex As Integer = MainListBox1.SelectedIndex
            If MainListRepeat.Checked = True Then
                MainMediaPlayer.settings.volume = MainTrackBar.Value
                MainMediaPlayer.URL = MainListBox1.SelectedItem
                ' The count label is refreshed after the reload, so the next random or sequential
                ' choice sees the current item count.
                MainListBoxQty.Text = MainListBox1.Items.Count
                Timer154.Start()
                Timer155.Start()
                Exit Sub
            End If
            If RandmMPSelChk.CheckState = CheckState.Checked Then
                Dim selrandmp As Integer
                Dim getrand As New Random(Guid.NewGuid().GetHashCode())
                ' The label text is converted to Integer and used as the exclusive upper bound, so
                ' "5" yields an index from 0 to 4. With "0", Next(0, 0) returns 0, and selecting
                ' index 0 in an empty list throws, which the empty Catch absorbs.
                selrandmp = getrand.Next(0, MainListBoxQty.Text)
                MainListBox1.SelectedIndex = selrandmp
                MainMediaPlayer.settings.volume = MainTrackBar.Value
                MainMediaPlayer.URL = MainListBox1.SelectedItem
                Timer154.Start()
                ' This branch has no Exit Sub, but nothing follows the If, so it ends here too.
                Timer155.Start()
            ElseIf CmpIndex + 1 < MainListBoxQty.Text Then
                MainListBox1.SelectedIndex = CmpIndex + 1
                MainMediaPlayer.settings.volume = MainTrackBar.Value
                MainMediaPlayer.URL = MainListBox1.SelectedItem
                Timer155.Start()
                Exit Sub
            Else
                Timer154.Stop()
                Timer155.Stop()
                Exit Sub
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Copies every edit into MessageBoard's box on each keystroke, through MessageBoard's VB
    ''' default instance, which is created on first use. Errors are ignored.
    ''' </summary>
    Private Sub RemindMeTBox_TextChanged(sender As Object, e As EventArgs) Handles RemindMeTBox.TextChanged
        Try
            MessageBoard.RemindMeTBox.Text = RemindMeTBox.Text
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Drags Reminder1 while the left button is held. Mouse coordinates are relative to Reminder1
    ''' itself, so they shift whenever the control moves.
    ''' </summary>
    Private Sub Reminder1_MouseMove(sender As Object, e As MouseEventArgs) Handles Reminder1.MouseMove
        Dim mDelta As Size
        Try
            ' Example: mPrevPos (10,10) and the pointer at (15,12) give a delta of (5,2).
            mDelta = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = MouseButtons.Left Then
                ' The control moves by that delta, here (5,2).
                Reminder1.Location += mDelta
                ' (15,12) minus (5,2) is (10,10) again, because in the moved control's coordinates
                ' the pointer is back at the grab point. Storing e.Location here would measure the
                ' next delta against a frame that has already shifted.
                mPrevPos = e.Location - mDelta
                Exit Sub
            Else
                ' Without the left button, the stored point just follows the pointer. The first
                ' drag event then moves the control only by the real movement.
                mPrevPos = e.Location
                Exit Sub
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Shows MessageBoard's default instance; any exception is ignored.
    ''' </summary>
    Private Sub showMessage_Click(sender As Object, e As EventArgs) Handles showMessage.Click
        Try
            MessageBoard.Show()
        Catch ex As Exception

        End Try
    End Sub

End Class

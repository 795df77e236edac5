' Lets the user drag each of the eight player panels, PlayerGroup1 to PlayerGroup8, around the
' form with the left mouse button. It also shows or hides each panel when its ViewReprod check box
' changes. Every drag handler reads and writes the one shared field mPrevPos, which holds the grab
' point in the coordinates of the control under the mouse. Moving without a button keeps that
' point current, so a drag starts from where the button went down. Each check-box handler ties
' panel N to its cmplayerN, list, ProgressBarN, two playback timers and a volume TrackBar, and on
' hiding it stops playback and resets the play and pause buttons. Every handler swallows its
' exceptions, so a failing step leaves the interface as far as it got.
Imports System
Imports Microsoft.Win32
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Drags PlayerGroup3 when the mouse is over the progress bar, the panel itself or its
    ''' playergrpcontrls3 strip; e.X and e.Y are relative to whichever of these raised the event.
    ''' </summary>
    Private Sub ProgressBar3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ProgressBar3.MouseMove, PlayerGroup3.MouseMove, playergrpcontrls3.MouseMove
        ' Any exception is swallowed, leaving the panel and mPrevPos as they were at the failing
        ' step.
        Try
            ' The offset is how far the cursor has moved from the grab point stored in mPrevPos;
            ' it is applied only while the left button is held.
            Dim MouseOffset As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y) ' offset: wydzielenie swiadomych ruchw
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                ' Worked example: mPrevPos is (10,10) and the cursor reaches (15,12), so
                ' MouseOffset is (5,2) and the panel shifts 5 px right and 2 px down.
                PlayerGroup3.Location += MouseOffset ' przesunicie o wybrany offset 
                ' The control moved by the same offset, so e.Location - MouseOffset equals the old
                ' mPrevPos: (15,12)-(5,2) gives (10,10). The grab point stays fixed inside the
                ' control. Storing e.Location here would make the next event read the panel's own
                ' shift as cursor motion and pull the panel back, so the panel would jitter.
                mPrevPos = e.Location - MouseOffset ' pamita pozycj myszki dla obliczania dla nast wyowania zdarzenia
            Else
                ' With no left button the grab point follows the cursor, so pressing the button
                ' starts the drag from the press position with a zero offset.
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    '----------------------------------------------------------------------------------------------------
    Private Sub ProgressBar4_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ProgressBar4.MouseMove, PlayerGroup4.MouseMove, playergrpcontrls4.MouseMove
        Try
            ' This handler uses the same mPrevPos as every other drag handler, and any hover over
            ' a draggable control overwrites it, so the grab point belongs to the control the
            ' mouse was last over.
            Dim MouseOffset As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y) ' offset: wydzielenie swiadomych ruchw
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                ' Negative offsets move the panel left or up; Location is not clamped here, so the
                ' panel can be dragged partly off the form.
                PlayerGroup4.Location += MouseOffset ' przesunicie o wybrany offset 
                mPrevPos = e.Location - MouseOffset ' pamita pozycj myszki dla obliczania dla nast wyowania zdarzenia
            Else
                ' Example: hovering at (40,7) stores (40,7); pressing there and moving to (42,7)
                ' gives an offset of (2,0).
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' The same drag logic for PlayerGroup5, driven by ProgressBar5, the panel or
    ''' playergrpcontrls5.
    ''' </summary>
    Private Sub ProgressBar5_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ProgressBar5.MouseMove, PlayerGroup5.MouseMove, playergrpcontrls5.MouseMove
        Try
            Dim MouseOffset As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y) ' offset: wydzielenie swiadomych ruchw
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                ' Only the panel moves; the control that raised the event moves with it because it
                ' sits inside the panel or is the panel.
                PlayerGroup5.Location += MouseOffset ' przesunicie o wybrany offset 
                mPrevPos = e.Location - MouseOffset ' pamita pozycj myszki dla obliczania dla nast wyowania zdarzenia
            Else
                ' Keeping mPrevPos current while no button is held avoids a jump on the first
                ' dragged event.
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    '---------------------------------------------------------------------------------------------------
    Private Sub ProgressBar6_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ProgressBar6.MouseMove, PlayerGroup6.MouseMove, playergrpcontrls6.MouseMove
        ' The same drag logic for PlayerGroup6 and its progress bar and control strip.
        Try
            Dim MouseOffset As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y) ' offset: wydzielenie swiadomych ruchw
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                ' Each left-button move shifts the panel by exactly the cursor's movement since
                ' the grab, so the panel follows the cursor one to one.
                PlayerGroup6.Location += MouseOffset ' przesunicie o wybrany offset 
                mPrevPos = e.Location - MouseOffset ' pamita pozycj myszki dla obliczania dla nast wyowania zdarzenia
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    '---------------------------------------------------------------------------------------------------
    Private Sub ProgressBar7_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ProgressBar7.MouseMove, PlayerGroup7.MouseMove, playergrpcontrls7.MouseMove
        ' The same drag logic for PlayerGroup7.
        Try
            Dim MouseOffset As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y) ' offset: wydzielenie swiadomych ruchw
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                PlayerGroup7.Location += MouseOffset ' przesunicie o wybrany offset 
                ' This leaves mPrevPos unchanged in value, which keeps the same grab point for the
                ' whole drag.
                mPrevPos = e.Location - MouseOffset ' pamita pozycj myszki dla obliczania dla nast wyowania zdarzenia
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    '---------------------------------------------------------------------------------------------------
    Private Sub ProgressBar8_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ProgressBar8.MouseMove, PlayerGroup8.MouseMove, playergrpcontrls8.MouseMove
        ' The same drag logic for PlayerGroup8, the last of the numbered progress-bar handlers.
        Try
            Dim MouseOffset As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y) ' offset: wydzielenie swiadomych ruchw
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                PlayerGroup8.Location += MouseOffset ' przesunicie o wybrany offset 
                mPrevPos = e.Location - MouseOffset ' pamita pozycj myszki dla obliczania dla nast wyowania zdarzenia
            Else
                ' A right or middle button press takes this branch, so those buttons never move
                ' the panel.
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' RemoveAllSelec acts as one more drag handle, moving PlayerGroup1 with the same offset
    ''' arithmetic as above.
    ''' </summary>
    Private Sub RemoveAllSelec_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RemoveAllSelec.MouseMove
        Try
            Dim MouseOffset As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y) ' offset: wydzielenie swiadomych ruchw
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                ' PlayerGroup1 is moved even though the event comes from RemoveAllSelec, so e.X
                ' and e.Y are measured in RemoveAllSelec's coordinates; the grab point stays fixed
                ' only when that control moves with the panel.
                PlayerGroup1.Location += MouseOffset ' przesunicie o wybrany offset 
                mPrevPos = e.Location - MouseOffset ' pamita pozycj myszki dla obliczania dla nast wyowania zdarzenia
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' RemoveAllSelec2 is the drag handle for PlayerGroup2.
    ''' </summary>
    Private Sub RemoveAllSelec2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RemoveAllSelec2.MouseMove
        Try
            Dim MouseOffset As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y) ' offset: wydzielenie swiadomych ruchw
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                ' Example: with mPrevPos at (3,4) and the cursor at (1,9), the offset is (-2,5),
                ' so the panel moves 2 px left and 5 px down.
                PlayerGroup2.Location += MouseOffset ' przesunicie o wybrany offset 
                mPrevPos = e.Location - MouseOffset ' pamita pozycj myszki dla obliczania dla nast wyowania zdarzenia
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' RemoveAllSelec3 is a further drag handle for PlayerGroup3, besides the progress-bar handler
    ''' above.
    ''' </summary>
    Private Sub RemoveAllSelec3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RemoveAllSelec3.MouseMove
        Try
            Dim MouseOffset As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y) ' offset: wydzielenie swiadomych ruchw
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                PlayerGroup3.Location += MouseOffset ' przesunicie o wybrany offset 
                mPrevPos = e.Location - MouseOffset ' pamita pozycj myszki dla obliczania dla nast wyowania zdarzenia
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' RemoveAllSelec4 is a further drag handle for PlayerGroup4.
    ''' </summary>
    Private Sub RemoveAllSelec4_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RemoveAllSelec4.MouseMove
        Try
            Dim MouseOffset As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y) ' offset: wydzielenie swiadomych ruchw
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                PlayerGroup4.Location += MouseOffset ' przesunicie o wybrany offset 
                mPrevPos = e.Location - MouseOffset ' pamita pozycj myszki dla obliczania dla nast wyowania zdarzenia
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' RemoveAllSelec5 is a further drag handle for PlayerGroup5.
    ''' </summary>
    Private Sub RemoveAllSelec5_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RemoveAllSelec5.MouseMove
        Try
            Dim MouseOffset As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y) ' offset: wydzielenie swiadomych ruchw
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                PlayerGroup5.Location += MouseOffset ' przesunicie o wybrany offset 
                mPrevPos = e.Location - MouseOffset ' pamita pozycj myszki dla obliczania dla nast wyowania zdarzenia
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' RemoveAllSelec6 is a further drag handle for PlayerGroup6.
    ''' </summary>
    Private Sub RemoveAllSelec6_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RemoveAllSelec6.MouseMove
        Try
            Dim MouseOffset As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y) ' offset: wydzielenie swiadomych ruchw
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                PlayerGroup6.Location += MouseOffset ' przesunicie o wybrany offset 
                mPrevPos = e.Location - MouseOffset ' pamita pozycj myszki dla obliczania dla nast wyowania zdarzenia
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' RemoveAllSelec7 is a further drag handle for PlayerGroup7.
    ''' </summary>
    Private Sub RemoveAllSelec7_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RemoveAllSelec7.MouseMove
        Try
            Dim MouseOffset As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y) ' offset: wydzielenie swiadomych ruchw
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                PlayerGroup7.Location += MouseOffset ' przesunicie o wybrany offset 
                mPrevPos = e.Location - MouseOffset ' pamita pozycj myszki dla obliczania dla nast wyowania zdarzenia
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' RemoveAllSelec8 is a further drag handle for PlayerGroup8; like all the others, it shares
    ''' mPrevPos.
    ''' </summary>
    Private Sub RemoveAllSelec8_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RemoveAllSelec8.MouseMove
        Try
            Dim MouseOffset As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y) ' offset: wydzielenie swiadomych ruchw
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                PlayerGroup8.Location += MouseOffset ' przesunicie o wybrany offset 
                mPrevPos = e.Location - MouseOffset ' pamita pozycj myszki dla obliczania dla nast wyowania zdarzenia
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub


    'viewss
    Private Sub ViewReprod1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewReprod1.CheckedChanged
        ' Runs on every change of ViewReprod1: the Checked branch shows and enables the first
        ' player's parts, and any other state hides them and stops playback.
        Try
            ' Only CheckState.Checked counts as shown; Unchecked and Indeterminate both fall
            ' through to the hiding branch.
            If ViewReprod1.CheckState = CheckState.Checked Then
                PlayerGroup1.Visible = True
                ' The panel gets a fixed 217 by 195 size on every show, which replaces any size
                ' set elsewhere.
                PlayerGroup1.Size = New System.Drawing.Size(217, 195)
                ChordsDJList1.Visible = True
                cmplayer1.Visible = True
                WebNavSel1.Enabled = True
                Playerchk.Enabled = True
                playerbounce1.Enabled = True
            Else
                PlayerGroup1.Visible = False
                ' Forces the box to Unchecked so it matches the hidden panel. If the state was
                ' Indeterminate, this changes Checked and raises CheckedChanged again, which runs
                ' this branch a second time.
                ViewReprod1.CheckState = CheckState.Unchecked
                ' A 0 by 0 panel draws nothing even if Visible is later set back to True
                ' elsewhere; showing restores 217 by 195.
                PlayerGroup1.Size = New System.Drawing.Size(0, 0)
                ChordsDJList1.Visible = False
                cmplayer1.Visible = False
                ' These controls are disabled, not hidden, so they stay on screen but cannot be
                ' used while the player is off.
                WebNavSel1.Enabled = False
                Playerchk.Enabled = False
                playerbounce1.Enabled = False
                ' A trackbar value of 0 skips both steps, so the volume stays as it was and
                ' Timer25 does not start. A value such as 60 becomes cmplayer1's volume before
                ' Timer25 starts.
                If CreatePic15.TrackBar1.Value > 0 Then
                    cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
                    Timer25.Start()
                End If
                ' A failure while resetting playback is swallowed here and does not undo the
                ' hiding done above.
                Try
                    ' Puts the buttons back in the stopped layout: the select-and-play button
                    ' shows, and both pause buttons hide.
                    playselec1.Visible = True
                    Pause1.Visible = False
                    Unpause1.Visible = False
                    ' Timer1 and Timer7 are the pair stopped for the first player; each player
                    ' stops its own pair, for example Timer13 and Timer19 for the seventh.
                    Timer1.Stop()
                    Timer7.Stop()
                    ProgressBar1.Value = 0
                    ' An empty URL unloads the current media, which stops cmplayer1's playback.
                    cmplayer1.URL = ""
                    ' My.Forms creates the default Player1 instance on first access; a form never
                    ' shown reports Visible False, so its buttons are left alone.
                    If My.Forms.Player1.Visible Then
                        ' When the Player1 window is open, its main play and repeat buttons show
                        ' again to match the stopped player.
                        My.Forms.Player1.MainPlay.Visible = True
                        My.Forms.Player1.MainRepeat.Visible = True
                    End If
                Catch
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ViewReprod2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewReprod2.CheckedChanged
        Try
            ' The same show and hide pattern for the second player, using TrackBar2, Timer26 and
            ' the Timer2 and Timer8 pair.
            If ViewReprod2.CheckState = CheckState.Checked Then
                PlayerGroup2.Visible = True
                PlayerGroup2.Size = New System.Drawing.Size(217, 195)
                ChordsDJList2.Visible = True
                cmplayer2.Visible = True
                WebNavSel2.Enabled = True
                Playerchk2.Enabled = True
                playerbounce2.Enabled = True
            Else
                ' This branch does not reset ViewReprod2's CheckState, so an Indeterminate box
                ' stays Indeterminate while the panel is hidden.
                PlayerGroup2.Visible = False
                PlayerGroup2.Size = New System.Drawing.Size(0, 0)
                ChordsDJList2.Visible = False
                cmplayer2.Visible = False
                WebNavSel2.Enabled = False
                Playerchk2.Enabled = False
                playerbounce2.Enabled = False
                ' Example: with TrackBar2 at 0, cmplayer2 keeps its volume and Timer26 is not
                ' started.
                If TrackBar2.Value > 0 Then
                    cmplayer2.settings.volume = TrackBar2.Value
                    Timer26.Start()
                End If
                Try
                    playselec2.Visible = True
                    Pause2.Visible = False
                    Unpause2.Visible = False
                    Timer2.Stop()
                    Timer8.Stop()
                    ProgressBar2.Value = 0
                    ' Clearing the URL after the timers are stopped and the bar is zeroed leaves
                    ' the second player fully at rest.
                    cmplayer2.URL = ""
                    If My.Forms.Player2.Visible Then
                        My.Forms.Player2.MainPlay.Visible = True
                        My.Forms.Player2.MainRepeat.Visible = True
                    End If
                Catch
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ViewReprod3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewReprod3.CheckedChanged
        Try
            ' The third player uses TrackBar3, Timer27 and the Timer3 and Timer9 pair.
            If ViewReprod3.CheckState = CheckState.Checked Then
                PlayerGroup3.Visible = True
                PlayerGroup3.Size = New System.Drawing.Size(217, 195)
                ChordsDJList3.Visible = True
                cmplayer3.Visible = True
                WebNavSel3.Enabled = True
                Playerchk3.Enabled = True
                playerbounce3.Enabled = True
            Else
                PlayerGroup3.Visible = False
                ' Normalises an Indeterminate box to Unchecked, which raises CheckedChanged once
                ' more.
                ViewReprod3.CheckState = CheckState.Unchecked
                PlayerGroup3.Size = New System.Drawing.Size(0, 0)
                ChordsDJList3.Visible = False
                cmplayer3.Visible = False
                WebNavSel3.Enabled = False
                Playerchk3.Enabled = False
                playerbounce3.Enabled = False
                If TrackBar3.Value > 0 Then
                    cmplayer3.settings.volume = TrackBar3.Value
                    Timer27.Start()
                End If
                Try
                    playselec3.Visible = True
                    Pause3.Visible = False
                    Unpause3.Visible = False
                    Timer3.Stop()
                    Timer9.Stop()
                    ' Resets the panel's progress bar, which is also one of PlayerGroup3's drag
                    ' handles.
                    ProgressBar3.Value = 0
                    cmplayer3.URL = ""
                    If My.Forms.Player3.Visible Then
                        My.Forms.Player3.MainPlay.Visible = True
                        My.Forms.Player3.MainRepeat.Visible = True
                    End If
                Catch
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ViewReprod4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewReprod4.CheckedChanged
        Try
            ' The fourth player uses TrackBar4, Timer28 and the Timer4 and Timer10 pair.
            If ViewReprod4.CheckState = CheckState.Checked Then
                PlayerGroup4.Visible = True
                PlayerGroup4.Size = New System.Drawing.Size(217, 195)
                ChordsDJList4.Visible = True
                cmplayer4.Visible = True
                WebNavSel4.Enabled = True
                Playerchk4.Enabled = True
                playerbounce4.Enabled = True
            Else
                PlayerGroup4.Visible = False
                ViewReprod4.CheckState = CheckState.Unchecked
                PlayerGroup4.Size = New System.Drawing.Size(0, 0)
                ChordsDJList4.Visible = False
                cmplayer4.Visible = False
                WebNavSel4.Enabled = False
                Playerchk4.Enabled = False
                playerbounce4.Enabled = False
                ' The volume is copied only when positive, so a trackbar at 0 does not mute
                ' cmplayer4 here.
                If TrackBar4.Value > 0 Then
                    cmplayer4.settings.volume = TrackBar4.Value
                    Timer28.Start()
                End If
                Try
                    playselec4.Visible = True
                    Pause4.Visible = False
                    Unpause4.Visible = False
                    Timer4.Stop()
                    Timer10.Stop()
                    ProgressBar4.Value = 0
                    cmplayer4.URL = ""
                    ' Player4's extra buttons are restored only when that window is visible.
                    If My.Forms.Player4.Visible Then
                        My.Forms.Player4.MainPlay.Visible = True
                        My.Forms.Player4.MainRepeat.Visible = True
                    End If
                Catch ex As Exception
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ViewReprod5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewReprod5.CheckedChanged
        Try
            ' The fifth player uses TrackBar5, Timer29 and the Timer5 and Timer11 pair.
            If ViewReprod5.CheckState = CheckState.Checked Then
                PlayerGroup5.Visible = True
                PlayerGroup5.Size = New System.Drawing.Size(217, 195)
                ChordsDJList5.Visible = True
                cmplayer5.Visible = True
                WebNavSel5.Enabled = True
                Playerchk5.Enabled = True
                playerbounce5.Enabled = True
            Else
                PlayerGroup5.Visible = False
                ViewReprod5.CheckState = CheckState.Unchecked
                PlayerGroup5.Size = New System.Drawing.Size(0, 0)
                ChordsDJList5.Visible = False
                cmplayer5.Visible = False
                WebNavSel5.Enabled = False
                Playerchk5.Enabled = False
                playerbounce5.Enabled = False
                If TrackBar5.Value > 0 Then
                    cmplayer5.settings.volume = TrackBar5.Value
                    Timer29.Start()
                End If
                ' Hiding above is already done before this inner Try, so an error while stopping
                ' playback still leaves the panel hidden.
                Try
                    playselec5.Visible = True
                    Pause5.Visible = False
                    Unpause5.Visible = False
                    Timer5.Stop()
                    Timer11.Stop()
                    ProgressBar5.Value = 0
                    cmplayer5.URL = ""
                    If My.Forms.Player5.Visible Then
                        My.Forms.Player5.MainPlay.Visible = True
                        My.Forms.Player5.MainRepeat.Visible = True
                    End If
                Catch ex As Exception
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ViewReprod6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewReprod6.CheckedChanged
        Try
            ' The sixth player uses TrackBar6, Timer30 and the Timer6 and Timer12 pair.
            If ViewReprod6.CheckState = CheckState.Checked Then
                PlayerGroup6.Visible = True
                PlayerGroup6.Size = New System.Drawing.Size(217, 195)
                ChordsDJList6.Visible = True
                cmplayer6.Visible = True
                WebNavSel6.Enabled = True
                Playerchk6.Enabled = True
                playerbounce6.Enabled = True
            Else
                PlayerGroup6.Visible = False
                ViewReprod6.CheckState = CheckState.Unchecked
                PlayerGroup6.Size = New System.Drawing.Size(0, 0)
                ChordsDJList6.Visible = False
                cmplayer6.Visible = False
                WebNavSel6.Enabled = False
                Playerchk6.Enabled = False
                playerbounce6.Enabled = False
                If TrackBar6.Value > 0 Then
                    cmplayer6.settings.volume = TrackBar6.Value
                    Timer30.Start()
                End If
                Try
                    playselec6.Visible = True
                    Pause6.Visible = False
                    Unpause6.Visible = False
                    Timer6.Stop()
                    Timer12.Stop()
                    ProgressBar6.Value = 0
                    ' An empty URL stops cmplayer6 so that nothing plays from a hidden panel.
                    cmplayer6.URL = ""
                    If My.Forms.Player6.Visible Then
                        My.Forms.Player6.MainPlay.Visible = True
                        My.Forms.Player6.MainRepeat.Visible = True
                    End If
                Catch ex As Exception
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ViewReprod7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewReprod7.CheckedChanged
        Try
            ' The seventh player uses TrackBar7, Timer31 and the Timer13 and Timer19 pair.
            If ViewReprod7.CheckState = CheckState.Checked Then
                PlayerGroup7.Visible = True
                PlayerGroup7.Size = New System.Drawing.Size(217, 195)
                ChordsDJList7.Visible = True
                cmplayer7.Visible = True
                WebNavSel7.Enabled = True
                Playerchk7.Enabled = True
                playerbounce7.Enabled = True
            Else
                PlayerGroup7.Visible = False
                ViewReprod7.CheckState = CheckState.Unchecked
                PlayerGroup7.Size = New System.Drawing.Size(0, 0)
                ChordsDJList7.Visible = False
                cmplayer7.Visible = False
                WebNavSel7.Enabled = False
                Playerchk7.Enabled = False
                playerbounce7.Enabled = False
                ' A positive TrackBar7 value becomes the player's volume before Timer31 starts.
                If TrackBar7.Value > 0 Then
                    cmplayer7.settings.volume = TrackBar7.Value
                    Timer31.Start()
                End If
                Try
                    playselec7.Visible = True
                    Pause7.Visible = False
                    Unpause7.Visible = False
                    Timer13.Stop()
                    Timer19.Stop()
                    ProgressBar7.Value = 0
                    cmplayer7.URL = ""
                    If My.Forms.Player7.Visible Then
                        My.Forms.Player7.MainPlay.Visible = True
                        My.Forms.Player7.MainRepeat.Visible = True
                    End If
                Catch
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ViewReprod8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewReprod8.CheckedChanged
        Try
            ' The eighth player uses TrackBar8, Timer32 and the Timer14 and Timer20 pair.
            If ViewReprod8.CheckState = CheckState.Checked Then
                PlayerGroup8.Visible = True
                PlayerGroup8.Size = New System.Drawing.Size(217, 195)
                ChordsDJList8.Visible = True
                cmplayer8.Visible = True
                WebNavSel8.Enabled = True
                Playerchk8.Enabled = True
                playerbounce8.Enabled = True
            Else
                ' Here the box is set to Unchecked before anything is hidden. From Indeterminate,
                ' the nested CheckedChanged runs the whole branch first, and then this call
                ' repeats the remaining steps.
                ViewReprod8.CheckState = CheckState.Unchecked
                PlayerGroup8.Visible = False
                PlayerGroup8.Size = New System.Drawing.Size(0, 0)
                ChordsDJList8.Visible = False
                cmplayer8.Visible = False
                WebNavSel8.Enabled = False
                Playerchk8.Enabled = False
                playerbounce8.Enabled = False
                If TrackBar8.Value > 0 Then
                    cmplayer8.settings.volume = TrackBar8.Value
                    Timer32.Start()
                End If
                Try
                    playselec8.Visible = True
                    Pause8.Visible = False
                    Unpause8.Visible = False
                    Timer14.Stop()
                    Timer20.Stop()
                    ProgressBar8.Value = 0
                    cmplayer8.URL = ""
                    ' This handler checks the PlayerOcho reference rather than a My.Forms default
                    ' instance.
                    If PlayerOcho.Visible Then
                        PlayerOcho.MainPlay.Visible = True
                        PlayerOcho.MainRepeat.Visible = True
                    End If
                Catch
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class

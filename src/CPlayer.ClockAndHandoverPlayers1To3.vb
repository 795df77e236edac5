' Drives the once-per-tick display and automatic handover for the first three song players of
' CPlayer, plus the volume sliders and double-click starters for other players. Each of Timer7,
' Timer8 and Timer9 reads its player's media duration and position, fills the progress bar and the
' seconds and minutes labels, and, while FadeOutInScnds is checked, starts the next player near
' the song's end: player2 from Timer7, player1 or player3 from Timer8, and player2 or player4 from
' Timer9. The handlers share labels such as STimeLabel, SelectionRunning, indexingNum1 and
' FadeOverride, so whichever tick runs last sets them. Option Compare Text makes the string
' equality tests here case-insensitive.
Option Compare Text

Imports WMPLib

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs on every Timer7 interval for player 1. Handover to player 2 happens only when
    ''' FadeOutInScnds is checked; with it unchecked, this handler only refreshes the labels and the
    ''' progress bar.
    ''' </summary>
    Public Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer7.Tick

        ' Any failure lands in the empty Catch at the end and skips the rest of this tick.
        ' An example is no media loaded.
        Try

            ' Keeps the player reached through CreatePic5 silent on every tick, so anything that
            ' raises its volume is undone within one interval.
            CreatePic5.cmplayer1.settings.volume = 0
            STimeLabel.Text = TimeOfDay
            DaTeLabel.Text = Today
            PicQuick1.BackgroundImage = My.Resources.media
            ' Increment is clamped to Maximum and is overwritten below by the real position. It
            ' only shows if reading the media throws first, because the bar then keeps the
            ' incremented value.
            ProgressBar1.Increment(1)
            Dim SmaxSeconds As Integer
            Dim StiMe As Integer

            ' duration and currentPosition are Doubles. Assigning them to Integer rounds to the
            ' nearest whole second, with ties going to even, so 209.6 becomes 210.
            SmaxSeconds = cmplayer1.currentMedia.duration
            StiMe = cmplayer1.Ctlcontrols.currentPosition

            ' ProgressBar accepts Value only within Minimum to Maximum, so Maximum is set first.
            ProgressBar1.Maximum = cmplayer1.currentMedia.duration
            ProgressBar1.Value = cmplayer1.Ctlcontrols.currentPosition

            ' While the Scan form is open, its now-playing label mirrors the ChordsDJList1
            ' selection on each tick.
            If Scan.Visible = True Then Scan.NowPlayingDj.Text = ChordsDJList1.SelectedItem
            If My.Forms.Player1.Visible = True Then matchPlayersIcons()

            ' This inner Try stops an empty or non-numeric TCount from ending the tick before the
            ' time labels below are written.
            Try

                ' The bar is at zero when the position rounds to 0, as when a track has just
                ' started, and InfoBox1 is then shown.
                If ProgressBar1.Value <= 0 Then
                    InfoBox1.Visible = True
                End If
                If CDbl(TCount.Text) >= 9999 Then
                    InfoBox1.Size = New System.Drawing.Size(209, 19)
                End If
            Catch ex As Exception
            End Try



            ' The seconds labels hold whole seconds, while the minute labels below are decimal
            ' minutes rather than minutes:seconds, so 150 seconds shows as 2.50, not 2:30.
            SongMaxSeconds.Text = SmaxSeconds
            SongsCurrentStatus.Text = StiMe
            Dim ComeMinutes As Decimal
            ' Concatenating with empty strings turns the quotient into text, which is then
            ' converted back to Decimal in the current culture. For a 210-second song this gives
            ' 3.5, shown as 3.50.
            Dim ComeMinutes2 As Decimal = "" & SmaxSeconds / 60 & ""
            SongsMinutes.Text = FormatNumber(ComeMinutes2, 2)
            ' Minutes left is total minutes minus elapsed minutes. With 210 seconds total and
            ' position 150, this is 3.5 - 2.5 = 1, shown as 1.00 in songMinleft1 and
            ' SongsTimeLeft.
            ComeMinutes = "" & FormatNumber(SmaxSeconds, 2) / 60 - FormatNumber(StiMe, 2) / 60 & ""
            songinMin1.Text = SongsMinutes.Text
            songMinleft1.Text = FormatNumber(ComeMinutes, 2)
            SongsTimeLeft.Text = songMinleft1.Text
            Dim TimeLeft As Integer
            ' With 210 seconds total and position 150, PlayStime shows 60.
            TimeLeft = SmaxSeconds - StiMe
            PlayStime.Text = TimeLeft
            Dim RiDddTimeleft As Integer
            ' Subtracts the user's lead time. Val reads leading digits and gives 0 for empty or
            ' non-numeric text. With 10 in UserInputSeconds and 60 seconds left, fintimetxt shows
            ' 50, and the handover below fires once it reaches 0, ten seconds before the end.
            RiDddTimeleft = CDbl(PlayStime.Text) - Val(UserInputSeconds.Text)
            fintimetxt.Text = RiDddTimeleft


            If FadeOutInScnds.CheckState = CheckState.Checked Then
                ' Comparing the label text with 5 converts the text to Double, so this is a
                ' numeric test. It hands over in the last five seconds even when the user's lead
                ' time is smaller.
                If PlayStime.Text <= 5 Then
                    FadeOverride.Text = 5
                    FadesInTime.Text = "5"
                    ' CStr of an empty selection is empty, so with no next song in ChordsDJList2
                    ' the tick ends without starting Timer42 or player2.
                    If CStr(ChordsDJList2.SelectedItem) = "" Then
                        Exit Sub
                    End If
                    Timer42.Start()
                    Try
                        player2()
                        SelectionRunning.Text = (ChordsDJList2.SelectedItem)
                        ' The shown position is one-based, so SelectedIndex 0 appears as 1.
                        indexingNum1.Text = ChordsDJList2.SelectedIndex + 1

                        ' When PlayerGroup2 is already 195 high, the button swap and Timer52 are
                        ' skipped. Otherwise AutoOpenPlayers decides whether they run.
                        If PlayerGroup2.Height = 195 Then
                            Exit Sub
                        Else
                            If AutoOpenPlayers.Checked = True Then
                                Groupdown2.Visible = False
                                Timer52.Enabled = True
                                GroupUp2.Visible = True
                            End If
                        End If

                    Catch ex As Exception
                    End Try
                    ' Ends the tick so the lead-time check below cannot start player 2 a second
                    ' time in the same tick.
                    Exit Sub
                End If

                ' Same handover as above, reached when more than five seconds remain but the
                ' seconds left minus the lead time are zero or less.
                If fintimetxt.Text <= 0 Then
                    If CStr(ChordsDJList2.SelectedItem) = "" Then
                        Exit Sub
                    End If
                    Timer42.Start()
                    Try
                        player2()
                        SelectionRunning.Text = (ChordsDJList2.SelectedItem)
                        indexingNum1.Text = ChordsDJList2.SelectedIndex + 1
                        If PlayerGroup2.Height = 195 Then
                            Exit Sub
                        Else
                            If AutoOpenPlayers.Checked = True Then
                                Groupdown2.Visible = False
                                Timer52.Enabled = True
                                GroupUp2.Visible = True
                            End If
                        End If

                    Catch ex As Exception

                    End Try

                End If
            End If


        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Player 2 volume takes the slider value directly. When the Player2 form is open, its slider
    ''' and label mirror the value, so 70 shows as 70%. If the mirrored slider rejects the value,
    ''' the exception is swallowed after the volume has already changed.
    ''' </summary>
    Public Sub TrackBar2_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar2.Scroll

        Try
            cmplayer2.settings.volume = TrackBar2.Value
            If My.Forms.Player2.Visible = True Then
                My.Forms.Player2.MainTrackBar.Value = TrackBar2.Value
                My.Forms.Player2.LabelOpacity.Text = "" & TrackBar2.Value & "%"
            End If

        Catch
        End Try


    End Sub


    ''' <summary>
    ''' Same as TrackBar2_Scroll, for player 3 and the Player3 form.
    ''' </summary>
    Public Sub TrackBar3_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar3.Scroll
        Try
            cmplayer3.settings.volume = TrackBar3.Value
            If My.Forms.Player3.Visible = True Then
                My.Forms.Player3.MainTrackBar.Value = TrackBar3.Value
                My.Forms.Player3.LabelOpacity.Text = "" & TrackBar3.Value & "%"
            End If
        Catch
        End Try

    End Sub


    Public Sub playselec3_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playselec3.DoubleClick
        Try
            ' player3 runs before the control is made visible; if it throws, cmplayer3's
            ' visibility is left unchanged.
            player3()
            cmplayer3.Visible = True
        Catch

        End Try

    End Sub
    ''' <summary>
    ''' Has no Handles clause, so it responds only where attached with AddHandler. It loads the
    ''' ChordsDJList5 selection straight into cmplayer4 at volume 0, stores the list's item count in
    ''' trackPlayer4Notplay, then starts Timer4 and enables Timer10.
    ''' </summary>
    Public Sub playselec4_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' With no selection, the bilingual warning is shown and cmplayer4 is left untouched.
            If CStr(ChordsDJList5.SelectedItem) = "" Then
                MsgBox("No selection available." & vbCr & vbCr & "No hay selección disponible.", MsgBoxStyle.Exclamation, "Pelnelia")
                Exit Sub
            End If
            Try
                cmplayer4.settings.volume = 0
                cmplayer4.URL = CStr(ChordsDJList5.SelectedItem)
                trackPlayer4Notplay.Text = ChordsDJList5.Items.Count
                Timer4.Start()
                Timer10.Enabled = True

            Catch

            End Try
        Catch

        End Try

    End Sub
    ''' <summary>
    ''' This handles double-clicks on playselec6, not playselec5, and starts player6.
    ''' </summary>
    Public Sub playselec5_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playselec6.DoubleClick
        Try
            player6()
            cmplayer6.Visible = True
        Catch

        End Try

    End Sub

    ''' <summary>
    ''' This handles double-clicks on playselec7 and starts player7.
    ''' </summary>
    Public Sub playselec6_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playselec7.DoubleClick
        Try
            player7()
            cmplayer7.Visible = True
        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Mirrors Timer7_Tick for player 2, except that the next song is taken from ChordsDJList3 for
    ''' player 3. With nothing selected there, the rotation returns to player 1 and re-enables
    ''' Unpause on the Menu form.
    ''' </summary>
    Public Sub Timer8_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer8.Tick

        Try
            Dim SmaxSeconds As Integer
            Dim StiMe As Integer
            STimeLabel.Text = TimeOfDay
            DaTeLabel.Text = Today
            PicQuick2.BackgroundImage = My.Resources.media
            ProgressBar2.Increment(1)
            SmaxSeconds = cmplayer2.currentMedia.duration
            StiMe = cmplayer2.Ctlcontrols.currentPosition
            ProgressBar2.Maximum = cmplayer2.currentMedia.duration
            ProgressBar2.Value = cmplayer2.Ctlcontrols.currentPosition
            If My.Forms.Player2.Visible = True Then matchPlayersIcons()

            SongMaxSeconds2.Text = SmaxSeconds
            SongsCurrentStatus2.Text = StiMe
            Dim ComeMinutes As Decimal
            Dim ComeMinutes2 As Decimal = "" & SmaxSeconds / 60 & ""
            SongsMinutes2.Text = FormatNumber(ComeMinutes2, 2)
            ComeMinutes = "" & FormatNumber(SmaxSeconds, 2) / 60 - FormatNumber(StiMe, 2) / 60 & ""
            songinMin2.Text = SongsMinutes2.Text
            songMinleft2.Text = FormatNumber(ComeMinutes, 2)
            SongsTimeLeft2.Text = songMinleft2.Text

            Dim TimeLeft As Integer
            TimeLeft = SmaxSeconds - StiMe
            PlayStime2.Text = TimeLeft
            Dim RiDddTimeleft As Integer
            ' Uses the same UserInputSeconds lead time as player 1, so all players hand over the
            ' same number of seconds before their end.
            RiDddTimeleft = CDbl(PlayStime2.Text) - Val(UserInputSeconds.Text)
            fintimetxt2.Text = RiDddTimeleft
            If FadeOutInScnds.CheckState = CheckState.Checked Then
                If PlayStime2.Text <= 5 Then
                    FadeOverride.Text = 5
                    FadesInTime2.Text = "5"
                    ' An empty ChordsDJList3 selection sends control back to player 1, where
                    ' Timer7_Tick would instead end the tick.
                    If CStr(ChordsDJList3.SelectedItem) = "" Then
                        Timer43.Start()
                        Try
                            player1()
                            My.Forms.Menu.Unpause.Enabled = True
                            ' The running selection and index come from ChordsDJList1, the list of
                            ' the player being started, not the one ending.
                            SelectionRunning.Text = (ChordsDJList1.SelectedItem)
                            indexingNum1.Text = ChordsDJList1.SelectedIndex + 1
                            If PlayerGroup1.Height = 195 Then
                                Exit Sub
                            Else
                                If AutoOpenPlayers.Checked = True Then
                                    Groupdown.Visible = False
                                    Timer50.Enabled = True
                                    GroupUp.Visible = True
                                End If
                            End If

                        Catch ex As Exception

                        End Try
                    Else
                        Timer43.Start()
                        Try
                            player3()
                            SelectionRunning.Text = (ChordsDJList3.SelectedItem)
                            indexingNum1.Text = ChordsDJList3.SelectedIndex + 1
                            If PlayerGroup3.Height = 195 Then
                                Exit Sub
                            Else
                                If AutoOpenPlayers.Checked = True Then
                                    Groupdown3.Visible = False
                                    Timer54.Enabled = True
                                    GroupUp3.Visible = True
                                End If
                            End If

                        Catch ex As Exception
                        End Try
                    End If
                    ' Ends the tick so the lead-time branch below cannot start the next player
                    ' again in the same tick.
                    Exit Sub
                End If


                If fintimetxt2.Text <= 0 Then
                    If CStr(ChordsDJList3.SelectedItem) = "" Then
                        Timer43.Start()
                        Try
                            player1()
                            My.Forms.Menu.Unpause.Enabled = True
                            SelectionRunning.Text = (ChordsDJList1.SelectedItem)
                            indexingNum1.Text = ChordsDJList1.SelectedIndex + 1
                            If PlayerGroup1.Height = 195 Then
                                Exit Sub
                            Else
                                If AutoOpenPlayers.Checked = True Then
                                    Groupdown.Visible = False
                                    Timer50.Enabled = True
                                    GroupUp.Visible = True
                                End If
                            End If
                        Catch ex As Exception

                        End Try
                    Else
                        ' Only this lead-time branch starts Timer3 and enables Timer9, player 3's
                        ' own tick, after player3; the five-second branch above does not.
                        Timer43.Start()
                        Try
                            player3()
                            SelectionRunning.Text = (ChordsDJList3.SelectedItem)
                            indexingNum1.Text = ChordsDJList3.SelectedIndex + 1
                            If PlayerGroup3.Height = 195 Then
                                ' Timer3 and Timer9 are started even on this early exit at height
                                ' 195, so player 3's tick runs whether or not its group is
                                ' resized.
                                Timer3.Start()
                                Timer9.Enabled = True
                                Exit Sub
                            Else
                                If AutoOpenPlayers.Checked = True Then
                                    Groupdown3.Visible = False
                                    Timer54.Enabled = True
                                    GroupUp3.Visible = True
                                End If
                            End If

                            Timer3.Start()
                            Timer9.Enabled = True
                        Catch ex As Exception
                        End Try
                    End If
                End If
            End If

        Catch
        End Try


    End Sub


    'Fading out...Song Player 3

    Public Sub Timer9_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer9.Tick

        ' Player 3's tick sends the next song from ChordsDJList4 to player 4. With nothing
        ' selected there, the rotation goes to player 2 using ChordsDJList2's selection, and
        ' Timer44 starts either way.
        Try
            STimeLabel.Text = TimeOfDay
            DaTeLabel.Text = Today
            PicQuick3.BackgroundImage = My.Resources.media
            ProgressBar3.Increment(1)
            Dim SmaxSeconds As Integer
            Dim StiMe As Integer
            SmaxSeconds = cmplayer3.currentMedia.duration
            StiMe = cmplayer3.Ctlcontrols.currentPosition
            ProgressBar3.Maximum = cmplayer3.currentMedia.duration
            ProgressBar3.Value = cmplayer3.Ctlcontrols.currentPosition
            If My.Forms.Player3.Visible = True Then matchPlayersIcons()

            SongMaxSeconds3.Text = SmaxSeconds
            SongsCurrentStatus3.Text = StiMe
            Dim ComeMinutes As Decimal
            Dim ComeMinutes2 As Decimal = "" & SmaxSeconds / 60 & ""
            SongsMinutes3.Text = FormatNumber(ComeMinutes2, 2)
            ComeMinutes = "" & FormatNumber(SmaxSeconds, 2) / 60 - FormatNumber(StiMe, 2) / 60 & ""
            songinMin3.Text = SongsMinutes3.Text
            songMinleft3.Text = FormatNumber(ComeMinutes, 2)
            SongsTimeLeft3.Text = songMinleft3.Text
            Dim TimeLeft As Integer
            TimeLeft = SmaxSeconds - StiMe
            PlayStime3.Text = TimeLeft
            Dim RiDddTimeleft As Integer
            RiDddTimeleft = CDbl(PlayStime3.Text) - Val(UserInputSeconds.Text)
            fintimetxt3.Text = RiDddTimeleft
            If FadeOutInScnds.CheckState = CheckState.Checked Then
                ' Here the lead-time check sits in the Else, so it is not evaluated within the
                ' last five seconds and no Exit Sub is needed after this branch.
                If PlayStime3.Text <= 5 Then
                    FadeOverride.Text = 5
                    FadesInTime3.Text = "5"
                    If CStr(ChordsDJList4.SelectedItem) = "" Then
                        Timer44.Start()
                        Try
                            player2()
                            SelectionRunning.Text = (ChordsDJList2.SelectedItem)
                            indexingNum1.Text = ChordsDJList2.SelectedIndex + 1
                            If PlayerGroup2.Height = 195 Then
                                Exit Sub
                            Else
                                If AutoOpenPlayers.Checked = True Then
                                    Groupdown2.Visible = False
                                    Timer52.Enabled = True
                                    GroupUp2.Visible = True
                                End If
                            End If


                        Catch ex As Exception

                        End Try

                    Else
                        Timer44.Start()
                        Try
                            player4()
                            SelectionRunning.Text = (ChordsDJList4.SelectedItem)
                            indexingNum1.Text = ChordsDJList4.SelectedIndex + 1
                            ' When PlayerGroup4 is already 195 high, the button swap and Timer56
                            ' are skipped.
                            If PlayerGroup4.Height = 195 Then
                                Exit Sub
                            Else
                                If AutoOpenPlayers.Checked = True Then
                                    Groupdown4.Visible = False
                                    Timer56.Enabled = True
                                    GroupUp4.Visible = True
                                End If
                            End If



                        Catch ex As Exception

                        End Try
                    End If

                Else
                    ' Reached only with more than five seconds left; with 20 seconds left and a
                    ' lead of 20, fintimetxt3 is 0 and the handover runs.
                    If fintimetxt3.Text <= 0 Then
                        If CStr(ChordsDJList4.SelectedItem) = "" Then
                            Timer44.Start()
                            Try
                                player2()
                                SelectionRunning.Text = (ChordsDJList2.SelectedItem)
                                indexingNum1.Text = ChordsDJList2.SelectedIndex + 1
                                If PlayerGroup2.Height = 195 Then
                                    Exit Sub
                                Else
                                    If AutoOpenPlayers.Checked = True Then
                                        Groupdown2.Visible = False
                                        Timer52.Enabled = True
                                        GroupUp2.Visible = True
                                    End If
                                End If
                            Catch ex As Exception
                            End Try
                        Else
                            Timer44.Start()
                            Try
                                player4()
                                SelectionRunning.Text = (ChordsDJList4.SelectedItem)
                                indexingNum1.Text = ChordsDJList4.SelectedIndex + 1
                                If PlayerGroup4.Height = 195 Then
                                    Exit Sub
                                Else
                                    If AutoOpenPlayers.Checked = True Then
                                        Groupdown4.Visible = False
                                        Timer56.Enabled = True
                                        GroupUp4.Visible = True
                                    End If
                                End If
                            Catch ex As Exception
                            End Try
                        End If
                    End If
                End If
            End If

        Catch

        End Try
    End Sub

End Class

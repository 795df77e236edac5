' Handles events for the player form: collage transparency, window state, clearing playlists,
' growing panels, and a set of timers that fade player volumes and hand off to one another. The
' fade timers lower a shared trackbar value by one step per tick, copy it into the matching
' cmplayer volume and, while the matching player form is visible, into that form's trackbar and
' label. Each fade timer then stops itself and starts a successor timer once the value reaches its
' floor. The two-player and eight-player mode checkboxes exclude each other, and turning either
' off stops timers 341 through 362 together. Each handler with a body runs inside a Try that
' discards exceptions, so a failure partway through leaves the earlier assignments in place.
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    Private Sub collageTranspncy1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        collageTranspncy1.Click

        Try


            ' Transparency is enabled before the dialog opens, so it stays on even when the user
            ' cancels.
            collage.AllowTransparency = True
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ' On cancel the dialog is reset to its default color, and the lines below still
                ' use that color. The form's key and background therefore follow the dialog
                ' whether or not a color was chosen.
                ColorDialog1.Reset()
            Else
                collage.BackColor = ColorDialog1.Color
            End If

            ' Key and background are set to the same color, so every background pixel of the
            ' collage form becomes see-through and only the pictures stay visible.
            collage.TransparencyKey = ColorDialog1.Color
            collage.BackColor = ColorDialog1.Color

            ' Borders are removed from all eight picture boxes so that no frame is drawn around
            ' them on the transparent background.
            collage.PictureBox1.BorderStyle = Windows.Forms.BorderStyle.None
            collage.PictureBox2.BorderStyle = Windows.Forms.BorderStyle.None
            collage.PictureBox3.BorderStyle = Windows.Forms.BorderStyle.None
            collage.PictureBox4.BorderStyle = Windows.Forms.BorderStyle.None
            collage.PictureBox5.BorderStyle = Windows.Forms.BorderStyle.None
            collage.PictureBox6.BorderStyle = Windows.Forms.BorderStyle.None
            collage.PictureBox7.BorderStyle = Windows.Forms.BorderStyle.None
            collage.PictureBox8.BorderStyle = Windows.Forms.BorderStyle.None

        Catch ex As Exception
        End Try
    End Sub

    Private Sub collageTranscyOff1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles collageTranscyOff1.Click
        Try

            ' This undoes the transparency handler: a black background and 3D borders on the same
            ' eight picture boxes. The transparency key is left as it was.
            collage.AllowTransparency = False
            collage.BackColor = Color.Black
            collage.PictureBox1.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            collage.PictureBox2.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            collage.PictureBox3.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            collage.PictureBox4.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            collage.PictureBox5.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            collage.PictureBox6.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            collage.PictureBox7.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            collage.PictureBox8.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        Catch ex As Exception
        End Try
    End Sub

    Private Sub groupboxview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles groupboxview.Click
        Try
            ' The text box content is passed as a path or command to start. Empty or unknown text
            ' throws, and the error is discarded with no message.
            Process.Start(appname1.Text)
        Catch ex As Exception

        End Try
    End Sub


    Private Sub Timer331_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer331.Tick
        Try
            ' When the box is unchecked, this tick does nothing, and nothing on this path stops
            ' the timer, so it keeps ticking idle.
            If ActvSmartCollage.CheckState = CheckState.Checked Then
                ' The box holds seconds; for example "5" gives 5000 ms. Text that isn't a number,
                ' "0", or a value past Integer range when multiplied by 1000 throws; the interval
                ' then stays as it was and CollageAutomationI still runs.
                Try
                    Timer331.Interval = CInt(SmartCollageInp.Text) * 1000
                Catch
                End Try
                ' The interval is updated before the call, so a changed value governs the wait
                ' before the next tick.
                CollageAutomationI()
            End If
        Catch
            ' This is reached when CollageAutomationI throws. The timer keeps running only while
            ' the smart collage box is checked.
            If ActvSmartCollage.CheckState = CheckState.Checked Then
                Timer331.Start()
            Else
                Timer331.Stop()

            End If
        End Try


    End Sub

    Private Sub Timer332_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer332.Tick
        Try
            ' The interval is forced to 1 on every tick, so the fade runs as fast as the timer
            ' allows. The next line also uses this value as the step, so each tick subtracts one.
            Timer332.Interval = 1
            ' This subtraction is not clamped. Starting from 50, the bar reaches 3 after 47 ticks,
            ' and the check below then ends the fade.
            CreatePic15.TrackBar1.Value = CreatePic15.TrackBar1.Value - Timer332.Interval

            cmplayer1.settings.volume = CreatePic15.TrackBar1.Value

                ' The fade stops at 3 or below instead of 0, then hands off to Timer33.
                If CreatePic15.TrackBar1.Value <= 3 Then
                    Timer33.Start()
                    Timer332.Stop()
                End If
        Catch

        End Try


    End Sub

    Private Sub MaxzeExtScrn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaxzeExtScrn.Click
        Try
            ' Despite the button's name, this returns the form to its normal, restored size.
            WindowState = FormWindowState.Normal

        Catch
        End Try

    End Sub

    Private Sub MinmzeExtScrn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinmzeExtScrn.Click
        Try

            WindowState = FormWindowState.Minimized
            ' The menu form is minimized together with this form, so both leave the screen at
            ' once.
            My.Forms.Menu.WindowState = FormWindowState.Minimized

        Catch
        End Try

    End Sub

    Private Sub MainPictureChordM_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles MainPictureChordM.DragDrop
    End Sub

    Private Sub Timer333_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer333.Tick
        Try
            ' Each tick grows the panel by one pixel until it reaches 195. From a height of 150,
            ' that takes 45 ticks. When the height is already exactly 195, this branch does
            ' nothing and the timer stays enabled.
            If PlayerGroup1.Height = 195 Then
            Else
                PlayerGroup1.Height += 1
                ' The >= test also ends the growth when the panel started above the target: a
                ' height of 200 becomes 201 and the timer is disabled.
                If PlayerGroup1.Height >= 195 Then
                    Timer333.Enabled = False
                End If

                ' The up button is shown on every growing tick, not only on the last.
                GroupUp.Visible = True
            End If
        Catch

        End Try
        

    End Sub

    Private Sub Timer334_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer334.Tick
        Try

            ' Same one-pixel growth as the first panel, with a target height of 73. From 40, this
            ' takes 33 ticks.
            If PlayerGroup2.Height = 73 Then
            Else
                PlayerGroup2.Height += 1
                If PlayerGroup2.Height >= 73 Then
                    Timer334.Enabled = False
                End If

            End If
        Catch

        End Try


    End Sub

    Private Sub Timer335_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer335.Tick
        Try
            ' Grows the third panel to 73 with the same rule. An exact 73 leaves the timer
            ' enabled, and a larger height grows once more before the timer stops.
            If PlayerGroup3.Height = 73 Then
            Else
                PlayerGroup3.Height += 1
                If PlayerGroup3.Height >= 73 Then
                    Timer335.Enabled = False
                End If

            End If
        Catch

        End Try

    End Sub

    Private Sub Timer336_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer336.Tick
        Try
            ' Grows the fourth panel one pixel per tick to 73.
            If PlayerGroup4.Height = 73 Then
            Else
                PlayerGroup4.Height += 1
                If PlayerGroup4.Height >= 73 Then
                    Timer336.Enabled = False
                End If

            End If
        Catch

        End Try

    End Sub

    Private Sub Timer337_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer337.Tick
        Try
            ' Grows the fifth panel one pixel per tick to 73.
            If PlayerGroup5.Height = 73 Then
            Else
                PlayerGroup5.Height += 1
                If PlayerGroup5.Height >= 73 Then
                    Timer337.Enabled = False
                End If

            End If
        Catch

        End Try


    End Sub

    Private Sub Timer338_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer338.Tick
        Try
            ' Grows the sixth panel one pixel per tick to 73.
            If PlayerGroup6.Height = 73 Then
            Else
                PlayerGroup6.Height += 1
                If PlayerGroup6.Height >= 73 Then
                    Timer338.Enabled = False
                End If

            End If
        Catch

        End Try

    End Sub

    Private Sub Timer339_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer339.Tick
        Try
            ' Grows the seventh panel one pixel per tick to 73.
            If PlayerGroup7.Height = 73 Then
            Else
                PlayerGroup7.Height += 1
                If PlayerGroup7.Height >= 73 Then
                    Timer339.Enabled = False
                End If

            End If
        Catch

        End Try


    End Sub

    Private Sub Timer340_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer340.Tick
        Try
            ' Grows the eighth panel one pixel per tick to 73.
            If PlayerGroup8.Height = 73 Then
            Else
                PlayerGroup8.Height += 1
                If PlayerGroup8.Height >= 73 Then
                    Timer340.Enabled = False
                End If

            End If
        Catch

        End Try


    End Sub


    ''' <summary>
    ''' Two buttons, this one and the playlist clear button, share this handler and empty the first
    ''' list.
    ''' </summary>
    Private Sub ElimNateAllSelec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        ElimNateAllSelec.Click, ClearPlaylist.Click
        Try
            ChordsDJList1.Items.Clear()

            ' After Clear the count is 0. FormatNumber with zero decimals gives "0", matching the
            ' plain CStr text used for the other seven lists.
            TCount.Text = FormatNumber(CStr(ChordsDJList1.Items.Count), 0)
        Catch
        End Try

    End Sub

    Private Sub ElimNateAllSelec2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles ElimNateAllSelec2.Click
        Try
            ' Empties the second list and resets its count label to "0".
            ChordsDJList2.Items.Clear()

            TCount2.Text = CStr(ChordsDJList2.Items.Count)
        Catch
        End Try

    End Sub

    Private Sub ElimNateAllSelec3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles ElimNateAllSelec3.Click
        Try
            ' Empties the third list and resets its count label.
            ChordsDJList3.Items.Clear()

            TCount3.Text = CStr(ChordsDJList3.Items.Count)
        Catch
        End Try

    End Sub

    Private Sub ElimNateAllSelec4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles ElimNateAllSelec4.Click
        Try
            ' Empties the fourth list and resets its count label.
            ChordsDJList4.Items.Clear()

            TCount4.Text = CStr(ChordsDJList4.Items.Count)
        Catch
        End Try

    End Sub

    Private Sub ElimNateAllSelec5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles ElimNateAllSelec5.Click
        Try
            ' Empties the fifth list and resets its count label.
            ChordsDJList5.Items.Clear()

            TCount5.Text = CStr(ChordsDJList5.Items.Count)
        Catch
        End Try

    End Sub

    Private Sub ElimNateAllSelec6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles ElimNateAllSelec6.Click
        Try
            ' Empties the sixth list and resets its count label.
            ChordsDJList6.Items.Clear()

            TCount6.Text = CStr(ChordsDJList6.Items.Count)
        Catch
        End Try

    End Sub

    Private Sub ElimNateAllSelec7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles ElimNateAllSelec7.Click
        Try
            ' Empties the seventh list and resets its count label.
            ChordsDJList7.Items.Clear()

            TCount7.Text = CStr(ChordsDJList7.Items.Count)
        Catch
        End Try

    End Sub

    Private Sub ElimNateAllSelec8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles ElimNateAllSelec8.Click
        Try
            ' Empties the eighth list and resets its count label.
            ChordsDJList8.Items.Clear()

            TCount8.Text = CStr(ChordsDJList8.Items.Count)
        Catch
        End Try

    End Sub


    Private Sub Timer341_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer341.Tick
        Try
            Timer341.Interval = 1
            ' Value is lowered by Interval, which is fixed at 1 above, so each tick subtracts
            ' exactly one, down to the TrackBar minimum of 0; a bar already at 0 stops at once.
            CreatePic15.TrackBar1.Value = Math.Max(0, CreatePic15.TrackBar1.Value - Timer341.Interval)

            ' The bar value serves directly as the player's volume, so the audible level follows
            ' each one-step drop.
            cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
            If My.Forms.Player1.Visible = True Then
                My.Forms.Player1.MainTrackBar.Value = CreatePic15.TrackBar1.Value
                ' The label shows one less than the bar value: 40 is shown as "39%", and 0 as
                ' "-1%".
                My.Forms.Player1.LabelOpacity.Text = (My.Forms.Player1.MainTrackBar.Value - 1) & "%"
            End If

                ' At zero the fade of player 1 is finished. Timer353 is started before this timer
                ' stops, so the chain passes straight on to the next stage.
                If CreatePic15.TrackBar1.Value <= 0 Then
                    Timer353.Start()
                Timer341.Stop()
                End If
        Catch

        End Try

    End Sub

    Private Sub Timer342_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer342.Tick
        Try
            Timer342.Interval = 1
            ' Fades player 2 with the same clamped step down to 0.
            TrackBar2.Value = Math.Max(0, TrackBar2.Value - Timer342.Interval)

            cmplayer2.settings.volume = TrackBar2.Value
            If My.Forms.Player2.Visible = True Then
                My.Forms.Player2.MainTrackBar.Value = TrackBar2.Value
                My.Forms.Player2.LabelOpacity.Text = (My.Forms.Player2.MainTrackBar.Value - 1) & "%"
            End If

                ' Player 2's fade hands off to Timer354.
                If TrackBar2.Value <= 0 Then
                    Timer354.Start()
                Timer342.Stop()
                End If
        Catch

        End Try

    End Sub

    Private Sub Timer343_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer343.Tick
        Try
            Timer343.Interval = 1
            ' Fades player 3 by one step per tick, clamped at 0.
            TrackBar3.Value = Math.Max(0, TrackBar3.Value - Timer343.Interval)

            cmplayer3.settings.volume = TrackBar3.Value
            If My.Forms.Player3.Visible = True Then
                My.Forms.Player3.MainTrackBar.Value = TrackBar3.Value
                My.Forms.Player3.LabelOpacity.Text = (My.Forms.Player3.MainTrackBar.Value - 1) & "%"
            End If

                ' Player 3's fade hands off to Timer355.
                If TrackBar3.Value <= 0 Then
                    Timer355.Start()
                Timer343.Stop()
                End If
        Catch

        End Try

    End Sub

    Private Sub Timer344_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer344.Tick
        Try
            Timer344.Interval = 1
            ' Fades player 4 by one step per tick, clamped at 0.
            TrackBar4.Value = Math.Max(0, TrackBar4.Value - Timer344.Interval)

            cmplayer4.settings.volume = TrackBar4.Value
            If My.Forms.Player4.Visible = True Then
                My.Forms.Player4.MainTrackBar.Value = TrackBar4.Value
                My.Forms.Player4.LabelOpacity.Text = (My.Forms.Player4.MainTrackBar.Value - 1) & "%"
            End If

                ' Player 4's fade hands off to Timer356.
                If TrackBar4.Value <= 0 Then
                    Timer356.Start()
                Timer344.Stop()
                End If
        Catch

        End Try

    End Sub

    Private Sub Timer345_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer345.Tick
        Try
            Timer345.Interval = 1
            ' Fades player 5 by one step per tick, clamped at 0.
            TrackBar5.Value = Math.Max(0, TrackBar5.Value - Timer345.Interval)

            cmplayer5.settings.volume = TrackBar5.Value
            If My.Forms.Player5.Visible = True Then
                My.Forms.Player5.MainTrackBar.Value = TrackBar5.Value
                My.Forms.Player5.LabelOpacity.Text = (My.Forms.Player5.MainTrackBar.Value - 1) & "%"
            End If

                ' Player 5's fade hands off to Timer357.
                If TrackBar5.Value <= 0 Then
                    Timer357.Start()
                Timer345.Stop()
                End If
        Catch

        End Try


    End Sub

    Private Sub Timer346_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer346.Tick
        Try
            Timer346.Interval = 1
            ' Fades player 6 by one step per tick, clamped at 0.
            TrackBar6.Value = Math.Max(0, TrackBar6.Value - Timer346.Interval)

            cmplayer6.settings.volume = TrackBar6.Value
            If My.Forms.Player6.Visible = True Then
                My.Forms.Player6.MainTrackBar.Value = TrackBar6.Value
                My.Forms.Player6.LabelOpacity.Text = (My.Forms.Player6.MainTrackBar.Value - 1) & "%"
            End If

                ' Player 6's fade hands off to Timer358.
                If TrackBar6.Value <= 0 Then
                    Timer358.Start()
                Timer346.Stop()
                End If
        Catch

        End Try

    End Sub

    Private Sub Timer347_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer347.Tick
        Try
            Timer347.Interval = 1
            ' Fades player 7 by one step per tick, clamped at 0.
            TrackBar7.Value = Math.Max(0, TrackBar7.Value - Timer347.Interval)

            cmplayer7.settings.volume = TrackBar7.Value
            If My.Forms.Player7.Visible = True Then
                My.Forms.Player7.MainTrackBar.Value = TrackBar7.Value
                My.Forms.Player7.LabelOpacity.Text = (My.Forms.Player7.MainTrackBar.Value - 1) & "%"
            End If

                ' Player 7's fade hands off to Timer359.
                If TrackBar7.Value <= 0 Then
                    Timer359.Start()
                Timer347.Stop()
                End If
        Catch

        End Try

    End Sub

    Private Sub Timer348_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer348.Tick
        Try
            Timer348.Interval = 1
            TrackBar8.Value = Math.Max(0, TrackBar8.Value - Timer348.Interval)

            cmplayer8.settings.volume = TrackBar8.Value
            ' For player 8 the mirrored trackbar and label belong to PlayerOcho instead of a
            ' numbered Player form.
            If PlayerOcho.Visible = True Then
                PlayerOcho.MainTrackBar.Value = TrackBar8.Value
                PlayerOcho.LabelOpacity.Text = (PlayerOcho.MainTrackBar.Value - 1) & "%"
            End If
                ' Player 8's fade hands off to Timer352, which breaks the +12 pattern used by the
                ' other seven players.
                If TrackBar8.Value <= 0 Then
                    Timer352.Start()
                Timer348.Stop()
                End If
        Catch

        End Try

    End Sub

    Private Sub VolumeSlideGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        VolumeSlideGo.Click
        Try
            ' Random play is turned off before the scan window opens.
            randomplayers.CheckState = CheckState.Unchecked
            Scan.Show()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub Timer349_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer349.Tick
        Try
            Timer349.Interval = 1
            ' This is a second fade of player 1 with the same steps as Timer341. Only its
            ' successor differs.
            CreatePic15.TrackBar1.Value = Math.Max(0, CreatePic15.TrackBar1.Value - Timer349.Interval)

            cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
            If My.Forms.Player1.Visible = True Then
                My.Forms.Player1.MainTrackBar.Value = CreatePic15.TrackBar1.Value
                My.Forms.Player1.LabelOpacity.Text = (My.Forms.Player1.MainTrackBar.Value - 1) & "%"
            End If

                ' This fade hands off to Timer361, while Timer341 hands off to Timer353.
                If CreatePic15.TrackBar1.Value <= 0 Then
                    Timer361.Start()
                Timer349.Stop()
                End If


        Catch

        End Try

    End Sub

    Private Sub Timer350_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer350.Tick
        Try
            Timer350.Interval = 1
            ' A second fade of player 2, the same as Timer342 except for its successor.
            TrackBar2.Value = Math.Max(0, TrackBar2.Value - Timer350.Interval)

            cmplayer2.settings.volume = TrackBar2.Value
            If My.Forms.Player2.Visible = True Then
                My.Forms.Player2.MainTrackBar.Value = TrackBar2.Value
                My.Forms.Player2.LabelOpacity.Text = (My.Forms.Player2.MainTrackBar.Value - 1) & "%"
            End If

                ' This fade hands off to Timer360, while Timer342 hands off to Timer354.
                If TrackBar2.Value <= 0 Then
                    Timer360.Start()
                Timer350.Stop()
                End If
        Catch

        End Try

    End Sub

    Private Sub VolumeSlidTwoP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        VolumeSlidTwoP.CheckedChanged
        Try

            ' Checking this box sets up two-player mode. Unchecking it tears down the whole fade
            ' system.
            If VolumeSlidTwoP.CheckState = CheckState.Checked Then
                randomplayers.CheckState = CheckState.Unchecked

                VolumeSlideGo.Enabled = True

                ViewReprod1.CheckState = CheckState.Checked
                ViewReprod2.CheckState = CheckState.Checked

                ' Unchecking a mode box that was checked raises its own CheckedChanged event. For
                ' the eight-player box, that event runs its teardown branch, which stops all fade
                ' timers before this handler continues.
                VolumeSlidEightP.CheckState = CheckState.Unchecked
                VolumeSlidMainP.CheckState = CheckState.Unchecked
                My.Forms.Menu.TwoPScanActv.CheckState = CheckState.Checked


                ' Timer33 starts only when player 1's bar is already at zero.
                If CreatePic15.TrackBar1.Value <= 0 Then
                    Timer33.Start()
                End If

            Else

                My.Forms.Menu.TwoPScanActv.CheckState = CheckState.Unchecked
                ' Turning the mode off also clears the general slider flag and puts the scan
                ' window back in its start state.
                VolumeSliderActv.CheckState = CheckState.Unchecked

                Scan.ScanBtn.Visible = True
                Scan.StopScanBtn.Visible = False
                ' All 22 timers from 341 to 362 are stopped so that no chain stage can start
                ' another. Timer33 and Timer332 are not in this list and keep running.
                Timer341.Stop()
                Timer342.Stop()
                Timer343.Stop()
                Timer344.Stop()
                Timer345.Stop()
                Timer346.Stop()
                Timer347.Stop()
                Timer348.Stop()
                Timer349.Stop()
            Timer350.Stop()
                Timer351.Stop()
                Timer352.Stop()
                Timer353.Stop()
                Timer354.Stop()
                Timer355.Stop()
                Timer356.Stop()
                Timer357.Stop()
                Timer358.Stop()
                Timer359.Stop()
                Timer360.Stop()
                Timer361.Stop()
                Timer362.Stop()
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub VolumeSlidEightP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles VolumeSlidEightP.CheckedChanged
        Try
            ' This mirrors the two-player handler, but all eight player views are shown.
            If VolumeSlidEightP.CheckState = CheckState.Checked Then
                randomplayers.CheckState = CheckState.Unchecked

                VolumeSlideGo.Enabled = True


                ViewReprod1.CheckState = CheckState.Checked
                ViewReprod2.CheckState = CheckState.Checked
                ViewReprod3.CheckState = CheckState.Checked
                ViewReprod4.CheckState = CheckState.Checked
                ViewReprod5.CheckState = CheckState.Checked
                ViewReprod6.CheckState = CheckState.Checked
                ViewReprod7.CheckState = CheckState.Checked
                ViewReprod8.CheckState = CheckState.Checked

                ' Unchecking the two-player box, if it was checked, runs its teardown branch and
                ' stops all fade timers first.
                VolumeSlidTwoP.CheckState = CheckState.Unchecked
                VolumeSlidMainP.CheckState = CheckState.Unchecked
                My.Forms.Menu.EightPScanActv.CheckState = CheckState.Checked


                ' As in two-player mode, Timer33 starts only when player 1's bar is at zero.
                If CreatePic15.TrackBar1.Value <= 0 Then
                    Timer33.Start()
                End If

            Else
                My.Forms.Menu.EightPScanActv.CheckState = CheckState.Unchecked
                VolumeSliderActv.CheckState = CheckState.Unchecked

                Scan.ScanBtn.Visible = True
                Scan.StopScanBtn.Visible = False

                ' This stops the same 22 timers, 341 to 362, as the two-player teardown.
                Timer341.Stop()
                Timer342.Stop()
                Timer343.Stop()
                Timer344.Stop()
                Timer345.Stop()
                Timer346.Stop()
                Timer347.Stop()
                Timer348.Stop()
                Timer349.Stop()
            Timer350.Stop()
                Timer351.Stop()
                Timer352.Stop()
                Timer353.Stop()
                Timer354.Stop()
                Timer355.Stop()
                Timer356.Stop()
                Timer357.Stop()
                Timer358.Stop()
                Timer359.Stop()
                Timer360.Stop()
                Timer361.Stop()
                Timer362.Stop()
            End If
        Catch ex As Exception

        End Try


    End Sub


    Private Sub Timer351_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer351.Tick
        Try
            ' Moves to the next playlist entry: with no selection, -1 becomes 0, the first item.
            ' On the last item the new index is out of range and throws, so the rest of this tick
            ' is skipped.
            MainListBox1.SelectedIndex = MainListBox1.SelectedIndex + 1

            ' The volume rises one step per tick. At the trackbar's maximum this throws after the
            ' selection has already moved, so the new entry is not loaded.
            MainTrackBar.Value = MainTrackBar.Value + 1

            MainMediaPlayer.settings.volume = MainTrackBar.Value

            ' The selected item must be a string holding the media path. Any other item type makes
            ' the cast throw.
            MainMediaPlayer.URL = CType(MainListBox1.SelectedItem, String)

            ' Timer154 and Timer155 start only after the new URL is set, so they run against the
            ' newly loaded entry.
            Timer154.Start()
            Timer155.Start()
        Catch ex As Exception

        End Try
    End Sub


End Class

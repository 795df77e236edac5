' Runs a repeating volume cycle on MainMediaPlayer and manages eight lists of widget image paths.
' Wait timers read a delay in seconds from VolumeSliderTime, start two further timers and stop
' themselves. Timer362 instead starts Timer363, which lowers MainTrackBar to zero and then starts
' both Timer364, to raise it back to 100, and Timer362, to wait again. Two check boxes set the
' cycle up when checked and stop its timers when unchecked. For each widget, an Add button opens a
' file dialog whose FileOk handler loads one path per line, Subtract removes the selected path,
' and Save stores the selected path in My.Settings.
Option Compare Text

Partial Public Class CPlayer
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Fires once per start: it sets the interval for its next wait, starts Timer341 and Timer34,
	''' and then stops itself, so it ticks again only if something starts it again.
	''' </summary>
	Private Sub Timer352_Tick(sender As System.Object, e As System.EventArgs) Handles Timer352.Tick
		Try
			' The interval is in whole seconds and applies only from this timer's next start; "10"
			' gives 10000 ms. A non-number, zero, or a value above 2147483 throws; the interval
			' then stays as it was and the next step still starts.
			Try
				Timer352.Interval = CInt(VolumeSliderTime.Text) * 1000
			Catch
			End Try
			Timer341.Start()
			Timer34.Start()
			' Stopping comes last, so both follow-up timers are already running when this wait
			' ends.
			Timer352.Stop()
		Catch
		End Try
	End Sub
	''' <summary>
	''' Follows the same pattern as Timer352_Tick. The pairs are 353 with 342 and 35, 354 with 343
	''' and 36, 355 with 344 and 37, 356 with 345 and 38, 357 with 346 and 39, and 358 with 347 and
	''' 40.
	''' </summary>
	Private Sub Timer353_Tick(sender As System.Object, e As System.EventArgs) Handles Timer353.Tick
		Try
			Try
				' CInt rounds a fractional entry half to even before the multiply, so "2.5" gives
				' 2000 ms and "3.5" gives 4000 ms.
				Timer353.Interval = CInt(VolumeSliderTime.Text) * 1000
			Catch
			End Try
			Timer342.Start()
			Timer35.Start()
			Timer353.Stop()
		Catch
		End Try
	End Sub
	Private Sub Timer354_Tick(sender As System.Object, e As System.EventArgs) Handles Timer354.Tick
		Try
			Try
				Timer354.Interval = CInt(VolumeSliderTime.Text) * 1000
			Catch
			End Try
			Timer343.Start()
			Timer36.Start()
			Timer354.Stop()
		Catch
		End Try
	End Sub
	Private Sub Timer355_Tick(sender As System.Object, e As System.EventArgs) Handles Timer355.Tick
		Try
			Try
				Timer355.Interval = CInt(VolumeSliderTime.Text) * 1000
			Catch
			End Try
			Timer344.Start()
			Timer37.Start()
			Timer355.Stop()
		Catch
		End Try
	End Sub
	Private Sub Timer356_Tick(sender As System.Object, e As System.EventArgs) Handles Timer356.Tick
		Try
			Try
				Timer356.Interval = CInt(VolumeSliderTime.Text) * 1000
			Catch
			End Try
			Timer345.Start()
			Timer38.Start()
			Timer356.Stop()
		Catch
		End Try
	End Sub
	Private Sub Timer357_Tick(sender As System.Object, e As System.EventArgs) Handles Timer357.Tick
		Try
			Try
				Timer357.Interval = CInt(VolumeSliderTime.Text) * 1000
			Catch
			End Try
			Timer346.Start()
			Timer39.Start()
			Timer357.Stop()
		Catch
		End Try
	End Sub
	Private Sub Timer358_Tick(sender As System.Object, e As System.EventArgs) Handles Timer358.Tick
		Try
			Try
				Timer358.Interval = CInt(VolumeSliderTime.Text) * 1000
			Catch
			End Try
			Timer347.Start()
			Timer40.Start()
			Timer358.Stop()
		Catch
		End Try
	End Sub
	''' <summary>
	''' Unlike 352 to 358, this wait starts Timer33 alongside Timer348. Timer33 is also the timer
	''' VolumeSlidMainP_CheckedChanged starts when CreatePic15.TrackBar1 is at zero or below.
	''' </summary>
	Private Sub Timer359_Tick(sender As System.Object, e As System.EventArgs) Handles Timer359.Tick
		Try
			Try
				Timer359.Interval = CInt(VolumeSliderTime.Text) * 1000
			Catch
			End Try
			Timer348.Start()
			Timer33.Start()
			Timer359.Stop()
		Catch
		End Try
	End Sub
	''' <summary>
	''' Starts Timer349 together with Timer34, the same second timer that Timer352_Tick starts.
	''' </summary>
	Private Sub Timer360_Tick(sender As System.Object, e As System.EventArgs) Handles Timer360.Tick
		Try
			Try
				Timer360.Interval = CInt(VolumeSliderTime.Text) * 1000
			Catch
			End Try
			Timer349.Start()
			Timer34.Start()
			Timer360.Stop()
		Catch
		End Try
	End Sub
	''' <summary>
	''' Pairs Timer350 with Timer33, as Timer359_Tick does with Timer348.
	''' </summary>
	Private Sub Timer361_Tick(sender As System.Object, e As System.EventArgs) Handles Timer361.Tick
		Try
			Try
				Timer361.Interval = CInt(VolumeSliderTime.Text) * 1000
			Catch
			End Try
			Timer350.Start()
			Timer33.Start()
			Timer361.Stop()
		Catch
		End Try
	End Sub
	''' <summary>
	''' Checking switches this mode on and unchecking tears it down. Each CheckState assignment
	''' raises that control's own CheckedChanged only when its state actually changes, so the
	''' handlers of the boxes set here may run from inside this one.
	''' </summary>
	Private Sub VolumeSlidMainP_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles VolumeSlidMainP.CheckedChanged
		Try
			If Me.VolumeSlidMainP.CheckState = CheckState.Checked Then
				Me.randomplayers.CheckState = CheckState.Unchecked
				Me.VolumeSlideGo.Enabled = True
				Me.ViewReprod1.CheckState = CheckState.Checked
				' Clearing VolumeSlidTwoP and VolumeSlidEightP means checking this box always
				' leaves both of them unchecked.
				Me.VolumeSlidTwoP.CheckState = CheckState.Unchecked
				Me.VolumeSlidEightP.CheckState = CheckState.Unchecked
				' My.Forms.Menu is the default instance of the Menu form. Its MainPScanActv box
				' follows this check box in both branches.
				My.Forms.Menu.MainPScanActv.CheckState = CheckState.Checked
				' Timer33 is started only when CreatePic15's TrackBar1 is at zero or below;
				' otherwise this branch starts no timer.
				If CreatePic15.TrackBar1.Value <= 0 Then
					Timer33.Start()
				End If
			Else
				My.Forms.Menu.MainPScanActv.CheckState = CheckState.Unchecked
				' If VolumeSliderActv was checked, unchecking it runs
				' VolumeSliderActv_CheckedChanged. That handler repeats the stops below and also
				' stops Timer374 and Timer376.
				Me.VolumeSliderActv.CheckState = CheckState.Unchecked
				Scan.ScanBtn.Visible = True
				Scan.StopScanBtn.Visible = False
				' The stops cover every timer numbered 341 to 362. Stopping a timer that is not
				' running has no effect, so the order of these calls does not matter.
				Me.Timer341.Stop()
				Me.Timer342.Stop()
				Me.Timer343.Stop()
				Me.Timer344.Stop()
				Me.Timer345.Stop()
				Me.Timer346.Stop()
				Me.Timer347.Stop()
				Me.Timer348.Stop()
				Me.Timer349.Stop()
				Me.Timer350.Stop()
				Me.Timer351.Stop()
				Me.Timer352.Stop()
				Me.Timer353.Stop()
				Me.Timer354.Stop()
				Me.Timer355.Stop()
				Me.Timer356.Stop()
				Me.Timer357.Stop()
				Me.Timer358.Stop()
				Me.Timer359.Stop()
				Me.Timer360.Stop()
				Me.Timer361.Stop()
				Me.Timer362.Stop()
			End If
		Catch ex As Exception
		End Try
	End Sub
	''' <summary>
	''' Ends a wait of the fade cycle by handing over to the downward ramp Timer363. Timer363
	''' restarts this timer when the volume reaches zero, so the cycle runs as wait, ramp down, wait
	''' again.
	''' </summary>
	Private Sub Timer362_Tick(sender As System.Object, e As System.EventArgs) Handles Timer362.Tick
		Try
			Try
				Timer362.Interval = CInt(VolumeSliderTime.Text) * 1000
			Catch
			End Try
			Timer363.Start()
			Timer362.Stop()
		Catch
		End Try
	End Sub
	Private Sub Timer363_Tick(sender As System.Object, e As System.EventArgs) Handles Timer363.Tick
		Try
			' Interval serves as both the tick period and the step size: 1 ms per tick and 1
			' volume unit per tick. A full fade from 100 to 0 therefore needs 100 ticks, and
			' because the Windows Forms timer cannot tick faster than the system timer resolution,
			' it takes longer than 100 ms.
			Timer363.Interval = 1
			' Math.Max clamps at zero, so a bar at 1 goes to 0 rather than below it, and the check
			' further down then ends the ramp.
			MainTrackBar.Value = Math.Max(0, MainTrackBar.Value - Timer363.Interval)
			' The player volume is copied from the track bar after every step, so the bar and the
			' audible volume stay equal.
			MainMediaPlayer.settings.volume = MainTrackBar.Value
			' At zero, the upward ramp and the next wait start together and the downward ramp
			' stops. Timer364 therefore climbs back toward 100 while Timer362 counts down the
			' delay.
			If MainTrackBar.Value <= 0 Then
				Timer364.Start()
				Timer362.Start()
				Timer363.Stop()
			End If
		Catch
		End Try
	End Sub
	''' <summary>
	''' Mirrors Timer363_Tick in the other direction. It stops itself at 100 and starts nothing, so
	''' the next fade begins only when Timer362 fires.
	''' </summary>
	Private Sub Timer364_Tick(sender As System.Object, e As System.EventArgs) Handles Timer364.Tick
		Try
			Timer364.Interval = 1
			' Math.Min caps the value at 100. Starting from 0, the bar needs 100 ticks to reach
			' 100, and then this timer stops.
			MainTrackBar.Value = Math.Min(100, MainTrackBar.Value + Timer364.Interval)
			MainMediaPlayer.settings.volume = MainTrackBar.Value
			If MainTrackBar.Value >= 100 Then
				Timer364.Stop()
			End If
		Catch
		End Try
	End Sub
	''' <summary>
	''' Checking prepares the scan mode and shows the Scan form. Unchecking restores the Scan
	''' buttons and stops the cycle timers.
	''' </summary>
	Private Sub VolumeSliderActv_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles VolumeSliderActv.CheckedChanged
		Try
			If VolumeSliderActv.CheckState = CheckState.Checked Then
				' An empty delay is filled with "10", so each wait handler's CInt read succeeds
				' and gives 10000 ms. A box holding only spaces is not caught by this test, and
				' the wait handlers then keep their previous interval.
				If VolumeSliderTime.Text = "" Then
					VolumeSliderTime.Text = "10"
				End If
				' Clearing randomplayers and FadeOutInScnds here means checking this box always
				' leaves both of them unchecked.
				Me.randomplayers.CheckState = CheckState.Unchecked
				Me.FadeOutInScnds.CheckState = CheckState.Unchecked
				' TrackBar2 to TrackBar8 are set to zero; TrackBar1 and MainTrackBar are left as
				' they are.
				TrackBar2.Value = 0
				TrackBar3.Value = 0
				TrackBar4.Value = 0
				TrackBar5.Value = 0
				TrackBar6.Value = 0
				TrackBar7.Value = 0
				TrackBar8.Value = 0
				' Scan refers to the default instance of the Scan form. Show is called only when
				' that form is hidden, so a form already on screen is left in place.
				If Scan.Visible = False Then
					Scan.Show()
				End If
			Else
				' ScanBtn is shown and StopScanBtn hidden, the same reset that
				' VolumeSlidMainP_CheckedChanged performs.
				Scan.ScanBtn.Visible = True
				Scan.StopScanBtn.Visible = False
				Me.Timer341.Stop()
				Me.Timer342.Stop()
				Me.Timer343.Stop()
				Me.Timer344.Stop()
				Me.Timer345.Stop()
				Me.Timer346.Stop()
				Me.Timer347.Stop()
				Me.Timer348.Stop()
				Me.Timer349.Stop()
				Me.Timer350.Stop()
				Me.Timer351.Stop()
				Me.Timer352.Stop()
				Me.Timer353.Stop()
				Me.Timer354.Stop()
				Me.Timer355.Stop()
				Me.Timer356.Stop()
				Me.Timer357.Stop()
				Me.Timer358.Stop()
				Me.Timer359.Stop()
				Me.Timer360.Stop()
				Me.Timer361.Stop()
				Me.Timer362.Stop()
				' Timer374 and Timer376 are stopped here but not in
				' VolumeSlidMainP_CheckedChanged, which reaches them only by unchecking this box.
				Me.Timer374.Stop()
				Me.Timer376.Stop()
			End If
		Catch ex As Exception
		End Try
	End Sub
	''' <summary>
	''' This and the next three menu items hide the panel but keep its size, so making it visible
	''' again shows it at the same size.
	''' </summary>
	Private Sub CloseWPTPnlMnu4_Click(sender As System.Object, e As System.EventArgs) Handles CloseWPTPnlMnu4.Click
		Try
			Me.WebAndPicturesPanel.Visible = False
		Catch ex As Exception
		End Try
	End Sub
	Private Sub CloseWPTPnlMnu2_Click(sender As System.Object, e As System.EventArgs) Handles CloseWPTPnlMnu2.Click
		Try
			Me.WebAndPicturesPanel.Visible = False
		Catch ex As Exception
		End Try
	End Sub
	Private Sub CloseWPTPnlMnu3_Click(sender As System.Object, e As System.EventArgs) Handles CloseWPTPnlMnu3.Click
		Try
			Me.WebAndPicturesPanel.Visible = False
		Catch ex As Exception
		End Try
	End Sub
	Private Sub CloseWPTPnlMnu5_Click(sender As System.Object, e As System.EventArgs) Handles CloseWPTPnlMnu5.Click
		Try
			Me.WebAndPicturesPanel.Visible = False
		Catch ex As Exception
		End Try
	End Sub
	''' <summary>
	''' Besides hiding the panel, this also shrinks it to 0 by 0. Setting Visible back to True alone
	''' would therefore show nothing until a size is given again.
	''' </summary>
	Private Sub CloseWebPagTexto2_Click(sender As System.Object, e As System.EventArgs) Handles CloseWebPagTexto2.Click
		Try
			Me.WebAndPicturesPanel.Size = New System.Drawing.Size(0, 0)
			Me.WebAndPicturesPanel.Visible = False
		Catch ex As Exception
		End Try
	End Sub
	Private Sub CloseWebPagTexto3_Click(sender As System.Object, e As System.EventArgs) Handles CloseWebPagTexto3.Click
		Try
			Me.WebAndPicturesPanel.Size = New System.Drawing.Size(0, 0)
			Me.WebAndPicturesPanel.Visible = False
		Catch ex As Exception
		End Try
	End Sub
	''' <summary>
	''' Stores the selected list entry as widget 1's image, then refreshes the preview and the label
	''' from it.
	''' </summary>
	Private Sub WidgPicSave1_Click(sender As System.Object, e As System.EventArgs) Handles WidgPicSave1.Click
		Try
			' SelectedItem is used as the image path as it stands.
			Me.WidgtPicPrev1.ImageLocation = Me.WidgListBox1.SelectedItem
			' The stored value is read back from ImageLocation rather than from the list, so the
			' setting matches what the preview box holds.
			My.Settings.WidgPicSav1 = Me.WidgtPicPrev1.ImageLocation
			' Save writes the settings at once instead of leaving them in memory, so the choice is
			' already on disk before the form closes.
			My.Settings.Save()
			' The label is filled from My.Settings, so it shows the value that was actually
			' stored.
			Me.WidgSavedP1.Text = My.Settings.WidgPicSav1
			' This message is reached only when every step above succeeded. Any exception skips it
			' and is swallowed by the empty Catch.
			MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
		Catch
		End Try
	End Sub
	''' <summary>
	''' Repeats WidgPicSave1_Click for widget 2. Widgets 3 to 8 follow with their own list, preview,
	''' setting and label, numbered the same way.
	''' </summary>
	Private Sub WidgPicSave2_Click(sender As System.Object, e As System.EventArgs) Handles WidgPicSave2.Click
		Try
			Me.WidgtPicPrev2.ImageLocation = Me.WidgListBox2.SelectedItem
			My.Settings.WidgPicSav2 = Me.WidgtPicPrev2.ImageLocation
			My.Settings.Save()
			Me.WidgSavedP2.Text = My.Settings.WidgPicSav2
			MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
		Catch
		End Try
	End Sub
	Private Sub WidgPicSave3_Click(sender As System.Object, e As System.EventArgs) Handles WidgPicSave3.Click
		Try
			Me.WidgtPicPrev3.ImageLocation = Me.WidgListBox3.SelectedItem
			My.Settings.WidgPicSav3 = Me.WidgtPicPrev3.ImageLocation
			My.Settings.Save()
			Me.WidgSavedP3.Text = My.Settings.WidgPicSav3
			MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
		Catch
		End Try
	End Sub
	Private Sub WidgPicSave4_Click(sender As System.Object, e As System.EventArgs) Handles WidgPicSave4.Click
		Try
			Me.WidgtPicPrev4.ImageLocation = Me.WidgListBox4.SelectedItem
			My.Settings.WidgPicSav4 = Me.WidgtPicPrev4.ImageLocation
			My.Settings.Save()
			Me.WidgSavedP4.Text = My.Settings.WidgPicSav4
			MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
		Catch
		End Try
	End Sub
	Private Sub WidgPicSave5_Click(sender As System.Object, e As System.EventArgs) Handles WidgPicSave5.Click
		Try
			Me.WidgtPicPrev5.ImageLocation = Me.WidgListBox5.SelectedItem
			My.Settings.WidgPicSav5 = Me.WidgtPicPrev5.ImageLocation
			My.Settings.Save()
			Me.WidgSavedP5.Text = My.Settings.WidgPicSav5
			MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
		Catch
		End Try
	End Sub
	Private Sub WidgPicSave6_Click(sender As System.Object, e As System.EventArgs) Handles WidgPicSave6.Click
		Try
			Me.WidgtPicPrev6.ImageLocation = Me.WidgListBox6.SelectedItem
			My.Settings.WidgPicSav6 = Me.WidgtPicPrev6.ImageLocation
			My.Settings.Save()
			Me.WidgSavedP6.Text = My.Settings.WidgPicSav6
			MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
		Catch
		End Try
	End Sub
	Private Sub WidgPicSave7_Click(sender As System.Object, e As System.EventArgs) Handles WidgPicSave7.Click
		Try
			Me.WidgtPicPrev7.ImageLocation = Me.WidgListBox7.SelectedItem
			My.Settings.WidgPicSav7 = Me.WidgtPicPrev7.ImageLocation
			My.Settings.Save()
			Me.WidgSavedP7.Text = My.Settings.WidgPicSav7
			MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
		Catch
		End Try
	End Sub
	Private Sub WidgPicSave8_Click(sender As System.Object, e As System.EventArgs) Handles WidgPicSave8.Click
		Try
			Me.WidgtPicPrev8.ImageLocation = Me.WidgListBox8.SelectedItem
			My.Settings.WidgPicSav8 = Me.WidgtPicPrev8.ImageLocation
			My.Settings.Save()
			Me.WidgSavedP8.Text = My.Settings.WidgPicSav8
			MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
		Catch
		End Try
	End Sub
	''' <summary>
	''' On Cancel, Reset returns every property of OpenFileDialog54, including FileName, Filter and
	''' InitialDirectory, to its default value.
	''' </summary>
	Private Sub WidgPicAdd1_Click(sender As System.Object, e As System.EventArgs) Handles WidgPicAdd1.Click
		Try
			' The list is read in OpenFileDialog54_FileOk (55 to 61 for widgets 2 to 8), which runs
			' before ShowDialog returns.
			If Me.OpenFileDialog54.ShowDialog = Windows.Forms.DialogResult.Cancel Then
				Me.OpenFileDialog54.Reset()
			End If
		Catch
		End Try
	End Sub
	''' <summary>
	''' Only a real selection is removed. With nothing selected, SelectedIndex is -1 and the list is
	''' left alone, but the count label is still refreshed; for example, three items with one
	''' selected leave "2".
	''' </summary>
	Private Sub WidgPicSubtr1_Click(sender As System.Object, e As System.EventArgs) Handles WidgPicSubtr1.Click
		Try
			If Me.WidgListBox1.SelectedIndex >= 0 Then Me.WidgListBox1.Items.RemoveAt(Me.WidgListBox1.SelectedIndex)
			Me.WidgCount1.Text = Me.WidgListBox1.Items.Count
		Catch
		End Try
	End Sub
	''' <summary>
	''' Same as WidgPicAdd1_Click but with widget 2's dialog. The Add and Subtract pairs for widgets
	''' 3 to 8 below repeat this pattern.
	''' </summary>
	Private Sub WidgPicAdd2_Click(sender As System.Object, e As System.EventArgs) Handles WidgPicAdd2.Click
		Try
			If Me.OpenFileDialog55.ShowDialog = Windows.Forms.DialogResult.Cancel Then
				Me.OpenFileDialog55.Reset()
			End If
		Catch
		End Try
	End Sub
	Private Sub WidgPicSubtr2_Click(sender As System.Object, e As System.EventArgs) Handles WidgPicSubtr2.Click
		Try
			If Me.WidgListBox2.SelectedIndex >= 0 Then Me.WidgListBox2.Items.RemoveAt(Me.WidgListBox2.SelectedIndex)
			Me.WidgCount2.Text = Me.WidgListBox2.Items.Count
		Catch
		End Try
	End Sub
	Private Sub WidgPicAdd3_Click(sender As System.Object, e As System.EventArgs) Handles WidgPicAdd3.Click
		Try
			If Me.OpenFileDialog56.ShowDialog = Windows.Forms.DialogResult.Cancel Then
				Me.OpenFileDialog56.Reset()
			End If
		Catch
		End Try
	End Sub
	Private Sub WidgPicSubtr3_Click(sender As System.Object, e As System.EventArgs) Handles WidgPicSubtr3.Click
		Try
			If Me.WidgListBox3.SelectedIndex >= 0 Then Me.WidgListBox3.Items.RemoveAt(Me.WidgListBox3.SelectedIndex)
			Me.WidgCount3.Text = Me.WidgListBox3.Items.Count
		Catch
		End Try
	End Sub
	Private Sub WidgPicAdd4_Click(sender As System.Object, e As System.EventArgs) Handles WidgPicAdd4.Click
		Try
			If Me.OpenFileDialog57.ShowDialog = Windows.Forms.DialogResult.Cancel Then
				Me.OpenFileDialog57.Reset()
			End If
		Catch
		End Try
	End Sub
	Private Sub WidgPicSubtr4_Click(sender As System.Object, e As System.EventArgs) Handles WidgPicSubtr4.Click
		Try
			If Me.WidgListBox4.SelectedIndex >= 0 Then Me.WidgListBox4.Items.RemoveAt(Me.WidgListBox4.SelectedIndex)
			Me.WidgCount4.Text = Me.WidgListBox4.Items.Count
		Catch
		End Try
	End Sub
	Private Sub WidgPicAdd5_Click(sender As System.Object, e As System.EventArgs) Handles WidgPicAdd5.Click
		Try
			If Me.OpenFileDialog58.ShowDialog = Windows.Forms.DialogResult.Cancel Then
				Me.OpenFileDialog58.Reset()
			End If
		Catch
		End Try
	End Sub
	Private Sub WidgPicSubtr5_Click(sender As System.Object, e As System.EventArgs) Handles WidgPicSubtr5.Click
		Try
			If Me.WidgListBox5.SelectedIndex >= 0 Then Me.WidgListBox5.Items.RemoveAt(Me.WidgListBox5.SelectedIndex)
			Me.WidgCount5.Text = Me.WidgListBox5.Items.Count
		Catch
		End Try
	End Sub
	Private Sub WidgPicAdd6_Click(sender As System.Object, e As System.EventArgs) Handles WidgPicAdd6.Click
		Try
			If Me.OpenFileDialog59.ShowDialog = Windows.Forms.DialogResult.Cancel Then
				Me.OpenFileDialog59.Reset()
			End If
		Catch
		End Try
	End Sub
	Private Sub WidgPicSubtr6_Click(sender As System.Object, e As System.EventArgs) Handles WidgPicSubtr6.Click
		Try
			If Me.WidgListBox6.SelectedIndex >= 0 Then Me.WidgListBox6.Items.RemoveAt(Me.WidgListBox6.SelectedIndex)
			Me.WidgCount6.Text = Me.WidgListBox6.Items.Count
		Catch
		End Try
	End Sub
	Private Sub WidgPicAdd7_Click(sender As System.Object, e As System.EventArgs) Handles WidgPicAdd7.Click
		Try
			If Me.OpenFileDialog60.ShowDialog = Windows.Forms.DialogResult.Cancel Then
				Me.OpenFileDialog60.Reset()
			End If
		Catch
		End Try
	End Sub
	Private Sub WidgPicSubtr7_Click(sender As System.Object, e As System.EventArgs) Handles WidgPicSubtr7.Click
		Try
			If Me.WidgListBox7.SelectedIndex >= 0 Then Me.WidgListBox7.Items.RemoveAt(Me.WidgListBox7.SelectedIndex)
			Me.WidgCount7.Text = Me.WidgListBox7.Items.Count
		Catch
		End Try
	End Sub
	Private Sub WidgPicAdd8_Click(sender As System.Object, e As System.EventArgs) Handles WidgPicAdd8.Click
		Try
			If Me.OpenFileDialog61.ShowDialog = Windows.Forms.DialogResult.Cancel Then
				Me.OpenFileDialog61.Reset()
			End If
		Catch
		End Try
	End Sub
	Private Sub WidgPicSubtr8_Click(sender As System.Object, e As System.EventArgs) Handles WidgPicSubtr8.Click
		Try
			If Me.WidgListBox8.SelectedIndex >= 0 Then Me.WidgListBox8.Items.RemoveAt(Me.WidgListBox8.SelectedIndex)
			Me.WidgCount8.Text = Me.WidgListBox8.Items.Count
		Catch
		End Try
	End Sub
	''' <summary>
	''' Appends the lines of the chosen text file to widget 1's list, drops blank entries, updates
	''' the count, and selects the first entry if nothing is selected.
	''' </summary>
	Private Sub OpenFileDialog54_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog54.FileOk
		Try
			' The whole file is read into one string, and the reader is closed before the list is
			' touched. If opening or reading throws, the list stays as it was.
			Dim SR As New System.IO.StreamReader(Me.OpenFileDialog54.FileName)
			Dim line As String = SR.ReadToEnd()
			SR.Close()
			Dim Delimeter4() As Char = {CChar(vbCr), CChar(vbLf)}
			Dim itemsArray4() As String
			Dim CleanMainSearch4 As String
			Dim n4 As Integer

			' Splits on CR and on LF, so a CR LF file and an LF file both give one item a line. The
			' empty pieces between CR and LF are removed below as blank.
			itemsArray4 = line.Split(Delimeter4)
			' AddRange appends to whatever the list already holds, so loading the same file twice
			' lists every path twice. For "a.jpg" CR LF "b.jpg" CR LF, the split gives "a.jpg",
			' "", "b.jpg", "", "" – five items in all.
			WidgListBox1.Items.AddRange(itemsArray4)
			CleanMainSearch4 = ""

			' The loop walks from the last index down, so each RemoveAt shifts only items already
			' checked. It covers older entries too; in the example, the three blanks go and a.jpg
			' and b.jpg remain.
			For n4 = Me.WidgListBox1.Items.Count - 1 To 0 Step -1
				' Because of Trim, a line holding only spaces or tabs counts as blank. Entries
				' that are kept are stored untrimmed.
				If Me.WidgListBox1.Items(n4).ToString().Trim().Length = 0 Then
					Me.WidgListBox1.Items.RemoveAt(n4)
				Else
					' With CleanMainSearch4 empty, IndexOf returns 0 for every entry, so every
					' non-blank entry is kept.
					If WidgListBox1.Items(n4).ToString().IndexOf(CleanMainSearch4) > -1 Then
					Else
						Me.WidgListBox1.Items.RemoveAt(n4)
					End If
				End If
			Next
			Me.WidgCount1.Text = Me.WidgListBox1.Items.Count
			' The string "-1" is converted to a number for this comparison, and "0" to the Integer
			' 0 below. An existing selection is kept because new items are appended after it. On a
			' list left empty, setting index 0 throws and the Catch ends the handler, with the
			' count already shown as 0.
			If Me.WidgListBox1.SelectedIndex = "-1" Then
				Me.WidgListBox1.SelectedIndex = "0"
			End If
		Catch
		End Try
	End Sub
	''' <summary>
	''' Same steps as OpenFileDialog54_FileOk, applied to WidgListBox2 and WidgCount2.
	''' </summary>
	Private Sub OpenFileDialog55_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog55.FileOk
		Try
			Dim SR As New System.IO.StreamReader(Me.OpenFileDialog55.FileName)
			Dim line As String = SR.ReadToEnd()
			SR.Close()
			Dim Delimeter4() As Char = {CChar(vbCr), CChar(vbLf)}
			Dim itemsArray4() As String
			Dim CleanMainSearch4 As String
			Dim n4 As Integer

			itemsArray4 = line.Split(Delimeter4)
			WidgListBox2.Items.AddRange(itemsArray4)
			CleanMainSearch4 = ""

			For n4 = Me.WidgListBox2.Items.Count - 1 To 0 Step -1
				If Me.WidgListBox2.Items(n4).ToString().Trim().Length = 0 Then
					Me.WidgListBox2.Items.RemoveAt(n4)
				Else
					If WidgListBox2.Items(n4).ToString().IndexOf(CleanMainSearch4) > -1 Then
					Else
						Me.WidgListBox2.Items.RemoveAt(n4)
					End If
				End If
			Next
			Me.WidgCount2.Text = Me.WidgListBox2.Items.Count
			If Me.WidgListBox2.SelectedIndex = "-1" Then
				Me.WidgListBox2.SelectedIndex = "0"
			End If
		Catch
		End Try
	End Sub
	''' <summary>
	''' Same steps as OpenFileDialog54_FileOk, applied to WidgListBox3 and WidgCount3.
	''' </summary>
	Private Sub OpenFileDialog56_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog56.FileOk
		Try
			Dim SR As New System.IO.StreamReader(Me.OpenFileDialog56.FileName)
			Dim line As String = SR.ReadToEnd()
			SR.Close()
			Dim Delimeter4() As Char = {CChar(vbCr), CChar(vbLf)}
			Dim itemsArray4() As String
			Dim CleanMainSearch4 As String
			Dim n4 As Integer

			itemsArray4 = line.Split(Delimeter4)
			WidgListBox3.Items.AddRange(itemsArray4)
			CleanMainSearch4 = ""

			For n4 = Me.WidgListBox3.Items.Count - 1 To 0 Step -1
				If Me.WidgListBox3.Items(n4).ToString().Trim().Length = 0 Then
					Me.WidgListBox3.Items.RemoveAt(n4)
				Else
					If WidgListBox3.Items(n4).ToString().IndexOf(CleanMainSearch4) > -1 Then
					Else
						Me.WidgListBox3.Items.RemoveAt(n4)
					End If
				End If
			Next
			Me.WidgCount3.Text = Me.WidgListBox3.Items.Count
			If Me.WidgListBox3.SelectedIndex = "-1" Then
				Me.WidgListBox3.SelectedIndex = "0"
			End If
		Catch
		End Try
	End Sub
	''' <summary>
	''' Same steps as OpenFileDialog54_FileOk, applied to WidgListBox4 and WidgCount4.
	''' </summary>
	Private Sub OpenFileDialog57_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog57.FileOk
		Try
			Dim SR As New System.IO.StreamReader(Me.OpenFileDialog57.FileName)
			Dim line As String = SR.ReadToEnd()
			SR.Close()
			Dim Delimeter4() As Char = {CChar(vbCr), CChar(vbLf)}
			Dim itemsArray4() As String
			Dim CleanMainSearch4 As String
			Dim n4 As Integer

			itemsArray4 = line.Split(Delimeter4)
			WidgListBox4.Items.AddRange(itemsArray4)
			CleanMainSearch4 = ""

			For n4 = Me.WidgListBox4.Items.Count - 1 To 0 Step -1
				If Me.WidgListBox4.Items(n4).ToString().Trim().Length = 0 Then
					Me.WidgListBox4.Items.RemoveAt(n4)
				Else
					If WidgListBox4.Items(n4).ToString().IndexOf(CleanMainSearch4) > -1 Then
					Else
						Me.WidgListBox4.Items.RemoveAt(n4)
					End If
				End If
			Next
			Me.WidgCount4.Text = Me.WidgListBox4.Items.Count
			If Me.WidgListBox4.SelectedIndex = "-1" Then
				Me.WidgListBox4.SelectedIndex = "0"
			End If
		Catch
		End Try
	End Sub
	''' <summary>
	''' Same steps as OpenFileDialog54_FileOk, applied to WidgListBox5 and WidgCount5.
	''' </summary>
	Private Sub OpenFileDialog58_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog58.FileOk
		Try
			Dim SR As New System.IO.StreamReader(Me.OpenFileDialog58.FileName)
			Dim line As String = SR.ReadToEnd()
			SR.Close()
			Dim Delimeter4() As Char = {CChar(vbCr), CChar(vbLf)}
			Dim itemsArray4() As String
			Dim CleanMainSearch4 As String
			Dim n4 As Integer

			itemsArray4 = line.Split(Delimeter4)
			WidgListBox5.Items.AddRange(itemsArray4)
			CleanMainSearch4 = ""

			For n4 = Me.WidgListBox5.Items.Count - 1 To 0 Step -1
				If Me.WidgListBox5.Items(n4).ToString().Trim().Length = 0 Then
					Me.WidgListBox5.Items.RemoveAt(n4)
				Else
					If WidgListBox5.Items(n4).ToString().IndexOf(CleanMainSearch4) > -1 Then
					Else
						Me.WidgListBox5.Items.RemoveAt(n4)
					End If
				End If
			Next
			Me.WidgCount5.Text = Me.WidgListBox5.Items.Count
			If Me.WidgListBox5.SelectedIndex = "-1" Then
				Me.WidgListBox5.SelectedIndex = "0"
			End If
		Catch
		End Try
	End Sub
	''' <summary>
	''' Same steps as OpenFileDialog54_FileOk, applied to WidgListBox6 and WidgCount6.
	''' </summary>
	Private Sub OpenFileDialog59_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog59.FileOk
		Try
			Dim SR As New System.IO.StreamReader(Me.OpenFileDialog59.FileName)
			Dim line As String = SR.ReadToEnd()
			SR.Close()
			Dim Delimeter4() As Char = {CChar(vbCr), CChar(vbLf)}
			Dim itemsArray4() As String
			Dim CleanMainSearch4 As String
			Dim n4 As Integer

			itemsArray4 = line.Split(Delimeter4)
			WidgListBox6.Items.AddRange(itemsArray4)
			CleanMainSearch4 = ""

			For n4 = Me.WidgListBox6.Items.Count - 1 To 0 Step -1
				If Me.WidgListBox6.Items(n4).ToString().Trim().Length = 0 Then
					Me.WidgListBox6.Items.RemoveAt(n4)
				Else
					If WidgListBox6.Items(n4).ToString().IndexOf(CleanMainSearch4) > -1 Then
					Else
						Me.WidgListBox6.Items.RemoveAt(n4)
					End If
				End If
			Next
			Me.WidgCount6.Text = Me.WidgListBox6.Items.Count
			If Me.WidgListBox6.SelectedIndex = "-1" Then
				Me.WidgListBox6.SelectedIndex = "0"
			End If
		Catch
		End Try
	End Sub
	''' <summary>
	''' Same steps as OpenFileDialog54_FileOk, applied to WidgListBox7 and WidgCount7.
	''' </summary>
	Private Sub OpenFileDialog60_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog60.FileOk
		Try
			Dim SR As New System.IO.StreamReader(Me.OpenFileDialog60.FileName)
			Dim line As String = SR.ReadToEnd()
			SR.Close()
			Dim Delimeter4() As Char = {CChar(vbCr), CChar(vbLf)}
			Dim itemsArray4() As String
			Dim CleanMainSearch4 As String
			Dim n4 As Integer

			itemsArray4 = line.Split(Delimeter4)
			WidgListBox7.Items.AddRange(itemsArray4)
			CleanMainSearch4 = ""

			For n4 = Me.WidgListBox7.Items.Count - 1 To 0 Step -1
				If Me.WidgListBox7.Items(n4).ToString().Trim().Length = 0 Then
					Me.WidgListBox7.Items.RemoveAt(n4)
				Else
					If WidgListBox7.Items(n4).ToString().IndexOf(CleanMainSearch4) > -1 Then
					Else
						Me.WidgListBox7.Items.RemoveAt(n4)
					End If
				End If
			Next
			Me.WidgCount7.Text = Me.WidgListBox7.Items.Count
			If Me.WidgListBox7.SelectedIndex = "-1" Then
				Me.WidgListBox7.SelectedIndex = "0"
			End If
		Catch
		End Try
	End Sub
End Class

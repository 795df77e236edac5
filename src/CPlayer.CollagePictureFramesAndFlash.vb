' Handles the form's controls for eight picture pop-outs (CreatePic1 to CreatePic8), eight text
' pop-outs (CreateText1 to CreateText8), a flash file list and a pair of keyboard-mode checkboxes,
' mostly by showing or closing those forms and by starting or stopping their Timer1 and Timer2
' from checkbox events. Four timers form a repeating volume cycle: Timer374 waits, Timer375 steps
' the CreatePic15 slider and cmplayer1 volume down to 0, Timer376 waits again, Timer377 steps
' MainTrackBar and MainMediaPlayer volume down to 0, and then Timer374 starts over. The length of
' each wait comes from VolumeSliderTime in seconds. FlsQty holds the flash list's item count as
' text after every add or removal, and the flash activation check reads it. Each handler with a
' body wraps its work in a Try block with an empty Catch, so a failing step ends that handler
' silently.
Option Compare Text
Imports System.Data.SqlClient
Imports WMPLib
Imports System.IO
Imports PELNELIA.CPlayer

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checking this box selects the first of two mutually exclusive pop-out motion modes. Both
    ''' modes share each picture window's Timer1, so this handler only switches those timers on or
    ''' off and clears the other box.
    ''' </summary>
    Private Sub PopOutAutoMovmnt_CheckedChanged(sender As Object, e As System.EventArgs) Handles PopOutAutoMovmnt.CheckedChanged
        Try
            ' The chained comparison evaluates as (CheckState = Checked) = True, so it is a plain
            ' test for the checked state.
            If PopOutAutoMovmnt.CheckState = CheckState.Checked = True Then
                ' This line must run before the Start calls. If the other box was checked,
                ' unchecking it fires that box's handler, and its Else branch stops all eight
                ' timers. The starts below then turn the timers of the visible windows back on.
                PopOutAutoMoveRsize.CheckState = CheckState.Unchecked
                ' Hidden windows are skipped, and nothing in this handler starts their timers
                ' later.
                If CreatePic1.Visible = True Then CreatePic1.Timer1.Start()
                If CreatePic2.Visible = True Then CreatePic2.Timer1.Start()
                If CreatePic3.Visible = True Then CreatePic3.Timer1.Start()
                If CreatePic4.Visible = True Then CreatePic4.Timer1.Start()
                If CreatePic5.Visible = True Then CreatePic5.Timer1.Start()
                If CreatePic6.Visible = True Then CreatePic6.Timer1.Start()
                If CreatePic7.Visible = True Then CreatePic7.Timer1.Start()
                If CreatePic8.Visible = True Then CreatePic8.Timer1.Start()
            Else
                ' Unchecking stops all eight timers, whether or not their windows are visible.
                CreatePic1.Timer1.Stop()
                CreatePic2.Timer1.Stop()
                CreatePic3.Timer1.Stop()
                CreatePic4.Timer1.Stop()
                CreatePic5.Timer1.Stop()
                CreatePic6.Timer1.Stop()
                CreatePic7.Timer1.Stop()
                CreatePic8.Timer1.Stop()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' This mirrors the handler above for the second motion mode. Each box clears the other, and
    ''' the same uncheck-then-start order keeps the newly started timers running.
    ''' </summary>
    Private Sub PopOutAutoMoveRsize_CheckedChanged(sender As Object, e As System.EventArgs) Handles PopOutAutoMoveRsize.CheckedChanged
        Try
            If PopOutAutoMoveRsize.CheckState = CheckState.Checked = True Then
                PopOutAutoMovmnt.CheckState = CheckState.Unchecked
                If CreatePic1.Visible = True Then CreatePic1.Timer1.Start()
                If CreatePic2.Visible = True Then CreatePic2.Timer1.Start()
                If CreatePic3.Visible = True Then CreatePic3.Timer1.Start()
                If CreatePic4.Visible = True Then CreatePic4.Timer1.Start()
                If CreatePic5.Visible = True Then CreatePic5.Timer1.Start()
                If CreatePic6.Visible = True Then CreatePic6.Timer1.Start()
                If CreatePic7.Visible = True Then CreatePic7.Timer1.Start()
                If CreatePic8.Visible = True Then CreatePic8.Timer1.Start()
            Else
                CreatePic1.Timer1.Stop()
                CreatePic2.Timer1.Stop()
                CreatePic3.Timer1.Stop()
                CreatePic4.Timer1.Stop()
                CreatePic5.Timer1.Stop()
                CreatePic6.Timer1.Stop()
                CreatePic7.Timer1.Stop()
                CreatePic8.Timer1.Stop()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opening a picture pop-out enables its AddEffect checkbox. The matching CollageFrameClose
    ''' handler closes the window and disables the box again, and frames 2 to 8 follow the same
    ''' pairing.
    ''' </summary>
    Private Sub CollageFrame1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CollageFrame1.Click
        Try
            CreatePic1.Show()
            AddEffect1.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CollageFrame2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CollageFrame2.Click
        Try
            CreatePic2.Show()
            AddEffect2.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CollageFrame3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CollageFrame3.Click
        Try
            CreatePic3.Show()
            AddEffect3.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CollageFrame4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CollageFrame4.Click
        Try
            CreatePic4.Show()
            AddEffect4.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CollageFrame5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CollageFrame5.Click
        Try
            CreatePic5.Show()
            AddEffect5.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CollageFrame6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CollageFrame6.Click
        Try
            CreatePic6.Show()
            AddEffect6.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CollageFrame7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CollageFrame7.Click
        Try
            CreatePic7.Show()
            AddEffect7.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CollageFrame8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CollageFrame8.Click
        Try
            CreatePic8.Show()
            AddEffect8.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' This is the first stage of the volume cycle. After its wait it hands off to Timer375,
    ''' together with Timer368, and stops itself, so it fires once per cycle.
    ''' </summary>
    Private Sub Timer374_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer374.Tick
        Try
            ' The interval is changed here, but Timer374 stops below, so the new value only
            ' applies the next time Timer377 restarts it. The first wait uses the designer
            ' interval. For example, "4" in VolumeSliderTime gives a 4000 ms wait. If the text
            ' does not parse, CInt throws; the interval then stays as it was and the next step
            ' still starts.
            Try
                Timer374.Interval = CInt(VolumeSliderTime.Text) * 1000
            Catch
            End Try
            Timer375.Start()
            Timer368.Start()
            Timer374.Stop()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' AddEffect1 is unchecked before it is disabled, so a closed window cannot leave the effect
    ''' box ticked. AddEffect1's own CheckedChanged handler is empty, so the uncheck triggers
    ''' nothing further.
    ''' </summary>
    Private Sub CollageFrameClose1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CollageFrameClose1.Click
        Try
            CreatePic1.Close()
            AddEffect1.CheckState = CheckState.Unchecked
            AddEffect1.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CollageFrameClose2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CollageFrameClose2.Click
        Try
            CreatePic2.Close()
            AddEffect2.CheckState = CheckState.Unchecked
            AddEffect2.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CollageFrameClose3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CollageFrameClose3.Click
        Try
            CreatePic3.Close()
            AddEffect3.CheckState = CheckState.Unchecked
            AddEffect3.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CollageFrameClose4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CollageFrameClose4.Click
        Try
            CreatePic4.Close()
            AddEffect4.CheckState = CheckState.Unchecked
            AddEffect4.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CollageFrameClose5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CollageFrameClose5.Click
        Try
            CreatePic5.Close()
            AddEffect5.CheckState = CheckState.Unchecked
            AddEffect5.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CollageFrameClose6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CollageFrameClose6.Click
        Try
            CreatePic6.Close()
            AddEffect6.CheckState = CheckState.Unchecked
            AddEffect6.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CollageFrameClose7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CollageFrameClose7.Click
        Try
            CreatePic7.Close()
            AddEffect7.CheckState = CheckState.Unchecked
            AddEffect7.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CollageFrameClose8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CollageFrameClose8.Click
        Try
            CreatePic8.Close()
            AddEffect8.CheckState = CheckState.Unchecked
            AddEffect8.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' This is the second stage. Each tick it steps the CreatePic15 slider down and copies the
    ''' value into cmplayer1's volume. For example, a slider at 30 takes 30 ticks to reach 0, and
    ''' then Timer376 starts the next wait.
    ''' </summary>
    Private Sub Timer375_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer375.Tick
        Try
            ' The interval also serves as the step size in the subtraction below, so changing this
            ' value changes both the tick rate and how much each tick removes.
            Timer375.Interval = 1
            ' This relies on TrackBar1.Minimum being 0 or lower. The value is held at 0, so a fade
            ' started with the slider already at 0 still reaches the check below.
            CreatePic15.TrackBar1.Value = Math.Max(0, CreatePic15.TrackBar1.Value - Timer375.Interval)
            ' The slider value is written straight to the player volume, so the two stay equal
            ' throughout the fade.
            cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
            If CreatePic15.TrackBar1.Value <= 0 Then
                ' Starting Timer376 and then stopping this timer hands control to the next stage.
                ' Without the Stop, this timer would keep ticking at 0 and keep restarting
                ' Timer376.
                Timer376.Start()
                Timer375.Stop()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' This is the third stage, a second wait of VolumeSliderTime seconds. After it, Timer377 fades
    ''' the main player and Timer33 starts alongside it.
    ''' </summary>
    Private Sub Timer376_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer376.Tick
        Try
            ' This follows the same pattern as Timer374. The interval applies from the next start,
            ' and unparsable text leaves the interval as it was.
            Try
                Timer376.Interval = CInt(VolumeSliderTime.Text) * 1000
            Catch
            End Try
            Timer377.Start()
            Timer33.Start()
            Timer376.Stop()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' This is the fourth stage and mirrors Timer375 for MainTrackBar and MainMediaPlayer. It
    ''' removes one unit per tick down to 0, then restarts the whole cycle.
    ''' </summary>
    Private Sub Timer377_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer377.Tick
        Try
            Timer377.Interval = 1
            ' The clamp at 0 relies on MainTrackBar.Minimum being 0 or lower, as with the
            ' CreatePic15 slider.
            MainTrackBar.Value = Math.Max(0, MainTrackBar.Value - Timer377.Interval)
            MainMediaPlayer.settings.volume = MainTrackBar.Value
            If MainTrackBar.Value <= 0 Then
                ' Restarting Timer374 makes the cycle loop with no end. Once both sliders sit at
                ' 0, later fades finish on their first tick unless the sliders have been raised in
                ' the meantime.
                Timer374.Start()
                Timer377.Stop()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Despite its name, this handles SwitchContrlsFkeys2. Together with the handler further down,
    ''' it keeps the two keyboard-mode boxes mutually exclusive.
    ''' </summary>
    Private Sub SwitchContrlsFkeys1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwitchContrlsFkeys2.CheckedChanged
        Try
            If SwitchContrlsFkeys2.CheckState = CheckState.Checked Then
                ' Unchecking the other box fires that box's handler, but the handler acts only on
                ' a check, so the pair does not bounce back and forth.
                SwitchContrlsFkeys1.CheckState = CheckState.Unchecked
            Else
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Clears both modes. Each uncheck fires a handler that does nothing when its box is unchecked,
    ''' so the order of these two lines does not matter.
    ''' </summary>
    Private Sub KeyBControlsReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyBControlsReset.Click
        Try
            SwitchContrlsFkeys2.CheckState = CheckState.Unchecked
            SwitchContrlsFkeys1.CheckState = CheckState.Unchecked
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Despite its name, this handles SwitchContrlsFkeys1, and checking that box clears
    ''' SwitchContrlsFkeys2.
    ''' </summary>
    Private Sub SwitchContrlsFkeys3_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwitchContrlsFkeys1.CheckedChanged
        Try
            If SwitchContrlsFkeys1.CheckState = CheckState.Checked Then
                SwitchContrlsFkeys2.CheckState = CheckState.Unchecked
            Else
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Shows the first text pop-out. Unlike the picture frames, no effect checkbox is enabled or
    ''' disabled here.
    ''' </summary>
    Private Sub CollageTxtFrame1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CollageTxtFrame1.Click
        Try
            CreateText1.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub AddEffect1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddEffect1.CheckedChanged
    End Sub

    ''' <summary>
    ''' Closes the first text pop-out. This handler does not stop CreateText1.Timer1, and
    ''' AddEffectTxt1 keeps its state.
    ''' </summary>
    Private Sub CollageTxtFrameClose1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CollageTxtFrameClose1.Click
        Try
            CreateText1.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Starts or stops CreateText1's Timer1 directly from the checkbox, whether or not the window
    ''' is visible. AddEffectTxt2 to AddEffectTxt8 below do the same for their own windows.
    ''' </summary>
    Private Sub AddEffectTxt1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddEffectTxt1.CheckedChanged
        Try
            If AddEffectTxt1.CheckState = CheckState.Checked Then
                CreateText1.Timer1.Start()
            Else
                CreateText1.Timer1.Stop()
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Controls Timer2 on all eight text windows, separately from the Timer1 that each AddEffectTxt
    ''' box controls.
    ''' </summary>
    Private Sub ExtTextScrollToPOuts_CheckedChanged(sender As Object, e As System.EventArgs) Handles ExtTextScrollToPOuts.CheckedChanged
        Try
            If ExtTextScrollToPOuts.CheckState = CheckState.Checked Then
                ' Only visible text windows are started. This handler does not start windows that
                ' open afterwards.
                If CreateText1.Visible = True Then CreateText1.Timer2.Start()
                If CreateText2.Visible = True Then CreateText2.Timer2.Start()
                If CreateText3.Visible = True Then CreateText3.Timer2.Start()
                If CreateText4.Visible = True Then CreateText4.Timer2.Start()
                If CreateText5.Visible = True Then CreateText5.Timer2.Start()
                If CreateText6.Visible = True Then CreateText6.Timer2.Start()
                If CreateText7.Visible = True Then CreateText7.Timer2.Start()
                If CreateText8.Visible = True Then CreateText8.Timer2.Start()
            Else
                ' Unchecking stops every Timer2, visible or not.
                CreateText1.Timer2.Stop()
                CreateText2.Timer2.Stop()
                CreateText3.Timer2.Stop()
                CreateText4.Timer2.Stop()
                CreateText5.Timer2.Stop()
                CreateText6.Timer2.Stop()
                CreateText7.Timer2.Stop()
                CreateText8.Timer2.Stop()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' When the list is empty, checking this box shows a bilingual notice instead of activating
    ''' flash. Unchecking stops Timer303, the same timer that FlashTimeActivate starts.
    ''' </summary>
    Private Sub flshActivteChk_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles flshActivteChk.CheckedChanged
        Try
            If flshActivteChk.CheckState = CheckState.Checked Then
                ' Both sides are strings, so this is a text comparison, not a numeric one. "" and
                ' "0" show the notice, while a count such as "3" or "10" sorts after "0" and
                ' passes.
                If FlsQty.Text <= "0" Then
                    MsgBox("Add Selections to the Flash List Box" & vbCr & vbCr & "Añadir Selecciones al Listado de Flash", MsgBoxStyle.Information, "Pelnelia")
                Else
                    If Screener.Visible = True Then
                    End If
                End If
            Else
                Timer303.Stop()
            End If
        Catch
        End Try
    End Sub

    Private Sub flshMonActivteChk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles flshMonActivteChk.CheckedChanged
        Try
            If flshMonActivteChk.CheckState = CheckState.Checked Then
                If Screener.Visible = True Then
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' When checked, this starts Timer303, first filling an empty FlshTiming with "5" so the timing
    ''' field has a value before the timer runs. Unchecking stops Timer303.
    ''' </summary>
    Private Sub FlashTimeActivate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FlashTimeActivate.CheckedChanged
        Try
            If FlashTimeActivate.CheckState = CheckState.Checked Then

                If FlshTiming.Text = "" Then
                    FlshTiming.Text = "5"
                End If
                If FlashTimeActivate.CheckState = CheckState.Checked Then

                    Timer303.Start()
                End If
            Else
                ' Unchecking either this box or flshActivteChk stops Timer303.
                Timer303.Stop()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Adds each file picked in the dialog to the flash list, selects the first item when nothing
    ''' is selected, and refreshes FlsQty with the new count.
    ''' </summary>
    Private Sub swfAddbtn_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles swfAddbtn.Click
        Try
            ' This is set before every ShowDialog because Reset on cancel returns the dialog's
            ' properties, including Multiselect, to their defaults.
            OpenFileDialog1.Multiselect = True
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
            Else
                Dim file As String
                For Each file In OpenFileDialog1.FileNames
                    ' Files are appended without a duplicate check, so picking the same file twice
                    ' lists it twice.
                    FlashListBox.Items.Add(file)
                Next
                ' Visual Basic converts the string to a number for this comparison. -1 means no
                ' selection, so the first item becomes selected only when none was.
                If FlashListBox.SelectedIndex = "-1" Then
                    FlashListBox.SelectedIndex = "0"
                End If
                ' The Integer count is converted to text implicitly, and this is the value
                ' flshActivteChk compares against "0".
                FlsQty.Text = FlashListBox.Items.Count
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Follows the same add, select and count steps as swfAddbtn, but the files come from a drop
    ''' onto the list.
    ''' </summary>
    Private Sub FlashListBox_DragDrop1(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles FlashListBox.DragDrop
        Try
            ' If the drop carries no file list, GetData returns Nothing and the loop throws. The
            ' empty Catch absorbs the exception, so the list and count stay unchanged.
            Dim files() As String = e.Data.GetData(DataFormats.FileDrop, True)
            Dim file As String
            For Each file In files
                FlashListBox.Items.Add(file)
            Next
            If FlashListBox.SelectedIndex = "-1" Then
                FlashListBox.SelectedIndex = "0"
            End If
            FlsQty.Text = FlashListBox.Items.Count
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Only file drops get a drop effect. Other data keeps the default effect of None, so the list
    ''' does not accept it as a drop.
    ''' </summary>
    Private Sub FlashListBox_DragOver1(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles FlashListBox.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub

    Private Sub FlashListBox_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FlashListBox.SelectedIndexChanged
        Try

        Catch
        End Try
    End Sub
    Private Sub flshEliminatebtn_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles flshEliminatebtn.Click
        Try
            ' RemoveAt deletes the highlighted row itself, even with duplicate entries.
            If FlashListBox.SelectedIndex >= 0 Then FlashListBox.Items.RemoveAt(FlashListBox.SelectedIndex)
            ' The count is rewritten even when no row was selected and nothing was removed, so
            ' FlsQty always matches the list after this click.
            FlsQty.Text = FlashListBox.Items.Count
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same start and stop pattern as AddEffectTxt1, here for CreateText2's Timer1.
    ''' </summary>
    Private Sub AddEffectTxt2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddEffectTxt2.CheckedChanged
        Try
            If AddEffectTxt2.CheckState = CheckState.Checked Then
                CreateText2.Timer1.Start()
            Else
                CreateText2.Timer1.Stop()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub AddEffectTxt3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddEffectTxt3.CheckedChanged
        Try
            If AddEffectTxt3.CheckState = CheckState.Checked Then
                CreateText3.Timer1.Start()
            Else
                CreateText3.Timer1.Stop()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub AddEffectTxt4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddEffectTxt4.CheckedChanged
        Try
            If AddEffectTxt4.CheckState = CheckState.Checked Then
                CreateText4.Timer1.Start()
            Else
                CreateText4.Timer1.Stop()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub AddEffectTxt5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddEffectTxt5.CheckedChanged
        Try
            If AddEffectTxt5.CheckState = CheckState.Checked Then
                CreateText5.Timer1.Start()
            Else
                CreateText5.Timer1.Stop()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub AddEffectTxt6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddEffectTxt6.CheckedChanged
        Try
            If AddEffectTxt6.CheckState = CheckState.Checked Then
                CreateText6.Timer1.Start()
            Else
                CreateText6.Timer1.Stop()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub AddEffectTxt7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddEffectTxt7.CheckedChanged
        Try
            If AddEffectTxt7.CheckState = CheckState.Checked Then
                CreateText7.Timer1.Start()
            Else
                CreateText7.Timer1.Stop()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub AddEffectTxt8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddEffectTxt8.CheckedChanged
        Try
            If AddEffectTxt8.CheckState = CheckState.Checked Then
                CreateText8.Timer1.Start()
            Else
                CreateText8.Timer1.Stop()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows the second text pop-out, as CollageTxtFrame1 does for the first, without touching any
    ''' effect checkbox.
    ''' </summary>
    Private Sub CollageTxtFrame2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CollageTxtFrame2.Click
        Try
            CreateText2.Show()
        Catch ex As Exception

        End Try
    End Sub
End Class

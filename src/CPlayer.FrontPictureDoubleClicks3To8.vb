' Handles double-clicks on the picture boxes DjPicbox3 to DjPicbox8, plus two layout buttons and
' the AssignName text boxes, on the CPlayer form. Each double-click handler first runs its
' matching TactCodePlayN routine when Programming and that picture's PictureProgN are checked and
' TAtextOptInputN is not empty. It then acts on playback only when the Menu form's
' ExtendToPictures box is checked: DjPicbox3 and DjPicbox4 load MainMediaPlayer and can mirror it
' on the Screener form, DjPicbox5 and DjPicbox8 drive cmplayer1 through player1(), and DjPicbox6
' and DjPicbox7 step through ChordsDJList1. Empty Catch blocks swallow every exception, so a
' failing step silently skips the rest of its block. Option Compare Text makes the string
' comparisons below text comparisons that ignore case.
Option Compare Text
Imports WMPLib
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The programmed action runs first and the playback block runs after it whatever it did; the
    ''' two are gated independently, so one double-click can trigger both, either or neither.
    ''' </summary>
    Private Sub DjPicbox3_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles DjPicbox3.MouseDoubleClick
        Try

            ' All three conditions must hold; an empty TAtextOptInput3 means no programmed action
            ' even when both boxes are checked.
            If Programming.CheckState = CheckState.Checked Then
                If PictureProg3.CheckState = CheckState.Checked Then
                    If TAtextOptInput3.Text <> "" Then

                        TactCodePlay3()
                    End If
                End If
            End If
            If My.Forms.Menu.ExtendToPictures.CheckState = CheckState.Checked Then
                Try
                    ' This compares strings, not numbers: "2" and "10" are greater than "1", but
                    ' "1", "05" and "" are not, so a count of 10 passes while a count written as
                    ' 05 does not.
                    If MainListBoxQty.Text > "1" Then
                        ' Timer25 starts only while the main slider is below 100; at exactly 100
                        ' it is skipped, and the branch below runs either way.
                        If MainTrackBar.Value < 100 Then
                            Timer25.Start()
                        End If

                        ' With ProgressBar15 above 2, only Timer368 starts and the current media
                        ' is left alone; otherwise the selected item is loaded and Timer368 starts
                        ' together with Timer154 and Timer155.
                        If ProgressBar15.Value > 2 Then
                            Timer368.Start()
                        Else

                            ' Volume is set before the URL, so the newly loaded item starts at the
                            ' slider's level rather than at the player's previous volume.
                            MainMediaPlayer.settings.volume = MainTrackBar.Value
                            MainMediaPlayer.URL = MainListBox1.SelectedItem
                            Timer154.Start()
                            Timer155.Start()
                            Timer368.Start()
                            ' The Screener form is shown and its player is docked to fill it in
                            ' place of ScreenPic, then loaded with the same item as
                            ' MainMediaPlayer.
                            If ScreenPlayerCall.CheckState = CheckState.Checked Then
                                Screener.Show()
                                Screener.MainCmMediaPlayer.Visible = True
                                Screener.MainCmMediaPlayer.Dock = Windows.Forms.DockStyle.Fill
                                Screener.ScreenPic.Dock = Windows.Forms.DockStyle.None
                                ' Screener's own slider goes to 0, but its player's volume is
                                ' copied from this form's MainTrackBar, so the two can differ
                                ' until the slider is moved.
                                Screener.MainTrackBar.Value = 0
                                Screener.MainCmMediaPlayer.settings.volume = MainTrackBar.Value
                                Screener.MainCmMediaPlayer.URL = MainListBox1.SelectedItem
                                Screener.ScreenPic.Visible = False

                            End If
                        End If
                    End If
                Catch ex As Exception
                End Try
            End If

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Loads MainListBox1's selected item, or a random one, into MainMediaPlayer at zero volume,
    ''' and mirrors it on Screener when ScreenPlayerCall is checked.
    ''' </summary>
    Private Sub DjPicbox4_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles DjPicbox4.MouseDoubleClick
        Try

            If Programming.CheckState = CheckState.Checked Then
                If PictureProg4.CheckState = CheckState.Checked Then
                    If TAtextOptInput4.Text <> "" Then
                        TactCodePlay4()
                    End If
                End If
            End If
            If My.Forms.Menu.ExtendToPictures.CheckState = CheckState.Checked Then
                Try
                    Dim Indexs As Integer = MainListBox1.SelectedIndex
                    If RandmMPSelChk.CheckState = CheckState.Checked Then
                        Dim randomValue As Integer
                        ' A new Random is seeded from a Guid each time, so double-clicks close
                        ' together pick independently.
                        Dim random As New Random(Guid.NewGuid().GetHashCode())
                        ' Random.Next excludes its upper bound, so with MainListBoxQty reading "5"
                        ' the index is 0 to 4; non-numeric text makes CInt throw, and a quantity
                        ' larger than the list gives an out-of-range index, and either way the
                        ' Catch ends the handler before anything is loaded.
                        randomValue = random.Next(0, CInt(MainListBoxQty.Text))
                        MainListBox1.SelectedIndex = randomValue
                        ' Both branches reset the slider to 0 and copy it to the volume before
                        ' setting the URL, so the item always starts silent; only the choice of
                        ' item differs.
                        MainTrackBar.Value = 0
                        MainMediaPlayer.settings.volume = MainTrackBar.Value
                        MainMediaPlayer.URL = MainListBox1.SelectedItem
                    Else
                        MainTrackBar.Value = 0
                        MainMediaPlayer.settings.volume = MainTrackBar.Value
                        MainMediaPlayer.URL = MainListBox1.SelectedItem
                    End If
                    ' Unpause2 on the Menu form and the two timers are enabled on both paths,
                    ' including when no item was selected.
                    My.Forms.Menu.Unpause2.Enabled = True
                    Timer154.Start()
                    Timer155.Start()
                    ' This inner Try keeps a failure on the Screener form from reaching the outer
                    ' Catch; the main player has already been loaded by then.
                    Try
                        If ScreenPlayerCall.CheckState = CheckState.Checked Then
                            Screener.Show()
                            Screener.MainCmMediaPlayer.Visible = True
                            Screener.MainCmMediaPlayer.Dock = Windows.Forms.DockStyle.Fill
                            Screener.ScreenPic.Dock = Windows.Forms.DockStyle.None
                            Screener.MainTrackBar.Value = 0
                            Screener.MainCmMediaPlayer.settings.volume = MainTrackBar.Value
                            Screener.MainCmMediaPlayer.URL = MainListBox1.SelectedItem
                            Screener.ScreenPic.Visible = False

                        End If
                    Catch
                    End Try

                Catch
                End Try
            End If
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Drives player 1 (cmplayer1) instead of MainMediaPlayer, gated by TCount and ProgressBar1 in
    ''' the same way DjPicbox3 uses MainListBoxQty and ProgressBar15.
    ''' </summary>
    Private Sub DjPicbox5_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles DjPicbox5.MouseDoubleClick
        Try
            If Programming.CheckState = CheckState.Checked Then
                If PictureProg5.CheckState = CheckState.Checked Then
                    If TAtextOptInput5.Text <> "" Then

                        TactCodePlay5()
                    End If
                End If
            End If
            If My.Forms.Menu.ExtendToPictures.CheckState = CheckState.Checked Then
                Try
                    ' This is the same text comparison as in DjPicbox3: "2" or "12" pass, "1" or
                    ' "" do not, and Timer369 starts whenever it passes.
                    If TCount.Text > "1" Then
                        Timer369.Start()
                        ' Timer33 starts on both branches; the else branch first calls player1(),
                        ' shows cmplayer1 and enables Unpause1.
                        If ProgressBar1.Value > 2 Then
                            Timer33.Start()
                        Else
                            player1()
                            cmplayer1.Visible = True
                            Unpause1.Enabled = True
                            ' Player 1's slider, CreatePic15.TrackBar1, goes back to 100 and the
                            ' volume follows it.
                            CreatePic15.TrackBar1.Value = 100
                            ' Volume is read back from the slider just set, so cmplayer1 ends at
                            ' 100.
                            cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
                            Timer33.Start()
                        End If
                    End If
                Catch ex As Exception

                End Try

            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Steps ChordsDJList1 back by one and loads that item into cmplayer1 and into CreatePic5's
    ''' player together.
    ''' </summary>
    Private Sub DjPicbox6_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles DjPicbox6.MouseDoubleClick
        Try
            If Programming.CheckState = CheckState.Checked Then
                If PictureProg6.CheckState = CheckState.Checked Then
                    If TAtextOptInput6.Text <> "" Then

                        TactCodePlay6()
                    End If
                End If
            End If
            If My.Forms.Menu.ExtendToPictures.CheckState = CheckState.Checked Then
                Try

                    ' At the first item, or with nothing selected, nothing changes, so playback
                    ' stays on the current track.
                    If ChordsDJList1.SelectedIndex > 0 Then
                        ChordsDJList1.SelectedIndex = ChordsDJList1.SelectedIndex - 1
                        ' Unlike DjPicbox4 the volume is not reset; cmplayer1 takes whatever
                        ' CreatePic15's slider currently holds.
                        cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
                        cmplayer1.URL = ChordsDJList1.SelectedItem
                        ' Both players get the same item, so CreatePic5's copy follows every step.
                        CreatePic5.cmplayer1.URL = ChordsDJList1.SelectedItem
                        SelectionRunning.Text = ChordsDJList1.SelectedItem
                        ' Shows a 1-based position: moving from index 3 to index 2 displays "3";
                        ' the Integer is converted implicitly to the label's text.
                        indexingNum1.Text = ChordsDJList1.SelectedIndex + 1
                    End If


                Catch
                End Try
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Steps ChordsDJList1 forward by one and loads the item the same way DjPicbox6 does.
    ''' </summary>
    Private Sub DjPicbox7_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles DjPicbox7.MouseDoubleClick
        Try
            If Programming.CheckState = CheckState.Checked Then
                If PictureProg7.CheckState = CheckState.Checked Then
                    If TAtextOptInput7.Text <> "" Then

                        TactCodePlay7()
                    End If
                End If
            End If
            If My.Forms.Menu.ExtendToPictures.CheckState = CheckState.Checked Then
                Try
                    ' Only the item count is checked, not the current position: with no selection
                    ' (index -1) it moves to the first item, and at the last item index plus one
                    ' equals Count, so the assignment throws and the Catch leaves selection and
                    ' playback unchanged.
                    If ChordsDJList1.Items.Count > 1 Then

                        ChordsDJList1.SelectedIndex = ChordsDJList1.SelectedIndex + 1
                        cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
                        cmplayer1.URL = ChordsDJList1.SelectedItem
                        CreatePic5.cmplayer1.URL = ChordsDJList1.SelectedItem
                        SelectionRunning.Text = ChordsDJList1.SelectedItem
                        ' With three items, moving from index 1 to index 2 shows "3" here.
                        indexingNum1.Text = ChordsDJList1.SelectedIndex + 1
                    End If

                Catch ex As Exception
                End Try
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Uses Unpause1.Enabled as a state flag: when it is disabled, cmplayer1 resumes; when it is
    ''' enabled, the form is hidden and player 1 is started afresh.
    ''' </summary>
    Private Sub DjPicbox8_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles DjPicbox8.MouseDoubleClick
        Try
            If Programming.CheckState = CheckState.Checked Then
                If PictureProg8.CheckState = CheckState.Checked Then
                    If TAtextOptInput8.Text <> "" Then
                        TactCodePlay8()

                    End If
                End If
            End If
            If My.Forms.Menu.ExtendToPictures.CheckState = CheckState.Checked Then
                Try

                    ' Resuming swaps the buttons so Pause1 shows, then enables Unpause1, so the
                    ' next double-click takes the else branch.
                    If Unpause1.Enabled = False Then
                        cmplayer1.Ctlcontrols.play()
                        Unpause1.Visible = False
                        Pause1.Visible = True
                        Unpause1.Enabled = True

                    Else

                        ' The CPlayer form hides itself before player1() runs; Pause1 is made
                        ' visible but Unpause1's state is left unchanged.
                        Me.Visible = False
                        Pause1.Visible = True
                        player1()
                        cmplayer1.Visible = True
                    End If
                Catch
                End Try
            End If
        Catch

        End Try
    End Sub
    Private Sub ListBoxA_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ListBoxA.SelectedIndexChanged

    End Sub
    Private Sub ListBoxA2_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ListBoxA2.SelectedIndexChanged

    End Sub
    ''' <summary>
    ''' Narrows all 26 list boxes to 80 pixels and shows the 26 AssignName boxes;
    ''' HideListBoxsAll_Click undoes it by restoring 800-pixel widths and hiding them again.
    ''' </summary>
    Private Sub ViewListBoxsAll_Click(sender As Object, e As System.EventArgs) Handles ViewListBoxsAll.Click
        Try
            ListBoxA.Size = New Size(80, 15)
            ListBoxB.Size = New Size(80, 15)
            ListBoxC.Size = New Size(80, 15)
            ListBoxD.Size = New Size(80, 15)
            ListBoxE.Size = New Size(80, 15)
            ListBoxF.Size = New Size(80, 15)
            ListBoxG.Size = New Size(80, 15)
            ListBoxH.Size = New Size(80, 15)
            ListBoxI.Size = New Size(80, 15)
            ListBoxJ.Size = New Size(80, 15)
            ListBoxK.Size = New Size(80, 15)
            ListBoxL.Size = New Size(80, 15)
            ListBoxM.Size = New Size(80, 15)
            ListBoxN.Size = New Size(80, 15)
            ListBoxO.Size = New Size(80, 15)
            ListBoxP.Size = New Size(80, 15)
            ListBoxQ.Size = New Size(80, 15)
            ListBoxR.Size = New Size(80, 15)
            ListBoxS.Size = New Size(80, 15)
            ListBoxT.Size = New Size(80, 15)
            ListBoxU.Size = New Size(80, 15)
            ListBoxV.Size = New Size(80, 15)
            ListBoxW.Size = New Size(80, 15)
            ListBoxX.Size = New Size(80, 15)
            ListBoxY.Size = New Size(80, 15)
            ListBoxZ.Size = New Size(80, 15)
            ' The name boxes are shown only after all resizes succeed; if a resize throws, the
            ' Catch skips every line after it.
            AssignName1.Visible = True
            AssignName2.Visible = True
            AssignName3.Visible = True
            AssignName4.Visible = True
            AssignName5.Visible = True
            AssignName6.Visible = True
            AssignName7.Visible = True
            AssignName8.Visible = True
            AssignName9.Visible = True
            AssignName10.Visible = True
            AssignName11.Visible = True
            AssignName12.Visible = True
            AssignName13.Visible = True
            AssignName14.Visible = True
            AssignName15.Visible = True
            AssignName16.Visible = True
            AssignName17.Visible = True
            AssignName18.Visible = True
            AssignName19.Visible = True
            AssignName20.Visible = True
            AssignName21.Visible = True
            AssignName22.Visible = True
            AssignName23.Visible = True
            AssignName24.Visible = True
            AssignName25.Visible = True
            AssignName26.Visible = True
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The height stays 15 in both layouts; only the width changes, from 80 back to 800.
    ''' </summary>
    Private Sub HideListBoxsAll_Click(sender As Object, e As System.EventArgs) Handles HideListBoxsAll.Click
        Try
            ListBoxA.Size = New Size(800, 15)
            ListBoxB.Size = New Size(800, 15)
            ListBoxC.Size = New Size(800, 15)
            ListBoxD.Size = New Size(800, 15)
            ListBoxE.Size = New Size(800, 15)
            ListBoxF.Size = New Size(800, 15)
            ListBoxG.Size = New Size(800, 15)
            ListBoxH.Size = New Size(800, 15)
            ListBoxI.Size = New Size(800, 15)
            ListBoxJ.Size = New Size(800, 15)
            ListBoxK.Size = New Size(800, 15)
            ListBoxL.Size = New Size(800, 15)
            ListBoxM.Size = New Size(800, 15)
            ListBoxN.Size = New Size(800, 15)
            ListBoxO.Size = New Size(800, 15)
            ListBoxP.Size = New Size(800, 15)
            ListBoxQ.Size = New Size(800, 15)
            ListBoxR.Size = New Size(800, 15)
            ListBoxS.Size = New Size(800, 15)
            ListBoxT.Size = New Size(800, 15)
            ListBoxU.Size = New Size(800, 15)
            ListBoxV.Size = New Size(800, 15)
            ListBoxW.Size = New Size(800, 15)
            ListBoxX.Size = New Size(800, 15)
            ListBoxY.Size = New Size(800, 15)
            ListBoxZ.Size = New Size(800, 15)
            ' Hiding the name boxes leaves their text in place, so the names are still there the
            ' next time they are shown.
            AssignName1.Visible = False
            AssignName2.Visible = False
            AssignName3.Visible = False
            AssignName4.Visible = False
            AssignName5.Visible = False
            AssignName6.Visible = False
            AssignName7.Visible = False
            AssignName8.Visible = False
            AssignName9.Visible = False
            AssignName10.Visible = False
            AssignName11.Visible = False
            AssignName12.Visible = False
            AssignName13.Visible = False
            AssignName14.Visible = False
            AssignName15.Visible = False
            AssignName16.Visible = False
            AssignName17.Visible = False
            AssignName18.Visible = False
            AssignName19.Visible = False
            AssignName20.Visible = False
            AssignName21.Visible = False
            AssignName22.Visible = False
            AssignName23.Visible = False
            AssignName24.Visible = False
            AssignName25.Visible = False
            AssignName26.Visible = False
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Any edit to AssignName1 unchecks SelectionsCollageChk, and the handlers for AssignName2 to
    ''' AssignName20 below do exactly the same. TextChanged fires for text set from code as well as
    ''' for typing.
    ''' </summary>
    Private Sub AssignName1_TextChanged(sender As Object, e As System.EventArgs) Handles AssignName1.TextChanged
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub
    Private Sub AssignName2_TextChanged(sender As Object, e As System.EventArgs) Handles AssignName2.TextChanged
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub
    Private Sub AssignName3_TextChanged(sender As Object, e As System.EventArgs) Handles AssignName3.TextChanged
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub
    Private Sub AssignName4_TextChanged(sender As Object, e As System.EventArgs) Handles AssignName4.TextChanged
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub
    Private Sub AssignName5_TextChanged(sender As Object, e As System.EventArgs) Handles AssignName5.TextChanged
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub
    Private Sub AssignName6_TextChanged(sender As Object, e As System.EventArgs) Handles AssignName6.TextChanged
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub
    Private Sub AssignName7_TextChanged(sender As Object, e As System.EventArgs) Handles AssignName7.TextChanged
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub
    Private Sub AssignName8_TextChanged(sender As Object, e As System.EventArgs) Handles AssignName8.TextChanged
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub
    Private Sub AssignName9_TextChanged(sender As Object, e As System.EventArgs) Handles AssignName9.TextChanged
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub
    Private Sub AssignName10_TextChanged(sender As Object, e As System.EventArgs) Handles AssignName10.TextChanged
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub
    Private Sub AssignName11_TextChanged(sender As Object, e As System.EventArgs) Handles AssignName11.TextChanged
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub
    Private Sub AssignName12_TextChanged(sender As Object, e As System.EventArgs) Handles AssignName12.TextChanged
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub
    Private Sub AssignName13_TextChanged(sender As Object, e As System.EventArgs) Handles AssignName13.TextChanged
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub
    Private Sub AssignName14_TextChanged(sender As Object, e As System.EventArgs) Handles AssignName14.TextChanged
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub
    Private Sub AssignName15_TextChanged(sender As Object, e As System.EventArgs) Handles AssignName15.TextChanged
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub
    Private Sub AssignName16_TextChanged(sender As Object, e As System.EventArgs) Handles AssignName16.TextChanged
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub
    Private Sub AssignName17_TextChanged(sender As Object, e As System.EventArgs) Handles AssignName17.TextChanged
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub
    Private Sub AssignName18_TextChanged(sender As Object, e As System.EventArgs) Handles AssignName18.TextChanged
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub
    Private Sub AssignName19_TextChanged(sender As Object, e As System.EventArgs) Handles AssignName19.TextChanged
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The new text is never checked, so clearing a name box unchecks SelectionsCollageChk too, and
    ''' nothing here checks it again.
    ''' </summary>
    Private Sub AssignName20_TextChanged(sender As Object, e As System.EventArgs) Handles AssignName20.TextChanged
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub

End Class

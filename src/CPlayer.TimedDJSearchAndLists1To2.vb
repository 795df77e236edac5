' Keeps up to eight track lists filled with media files found on disk and puts each list's
' selection back after a refill. A timer handler rescans the desktop tree into every list whose
' play box is checked. Two click handlers rebuild lists 1 and 2 from the music folder, the desktop
' and a fixed folder, and can start playback. Each refill copies the list's SelectedIndex into its
' AutTimS setting, clears the list, adds the found paths, then restores that index if it still
' fits and otherwise picks the first item. Every handler swallows exceptions, so a failed scan
' leaves its list as far as it got.
Option Compare Text
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on each Timer306 tick and keeps rescanning for as long as auto-search stays checked.
    ''' When the box is found cleared, this tick stops the timer, and nothing in this handler starts
    ''' it again.
    ''' </summary>
    Private Sub Timer306_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer306.Tick
        Try
            If AutmSearchDJChk.CheckState = CheckState.Checked Then
                ' The text box holds seconds and the interval is in milliseconds, so "30" gives
                ' 30000. A new value takes effect only from the next tick. Non-numeric text throws
                ' here, and so does 0, since a Timer interval must be positive; the interval then
                ' stays as it was and the scan still runs.
                Try
                    Timer306.Interval = CInt(AutmSrchTimeSync.Text) * 1000
                Catch
                End Try
                ' The lists are handled in order from 1 to 8. Each checked list runs its own full
                ' scan of the same desktop tree, so eight checked lists cost eight identical scans
                ' per tick.
                If playchk1.CheckState = CheckState.Checked Then
                    ' The index is saved before Clear because clearing drops the selection. It is
                    ' checked against the new item count below and then restored.
                    My.Settings.AutTimS1 = ChordsDJList1.SelectedIndex
                    ChordsDJList1.Items.Clear()
                    ' Paths that match any of the listed extensions anywhere under the desktop are
                    ' added in the order GetFiles returns them. If the scan throws, control jumps
                    ' to the outer Catch with this list cleared and partly filled. The later
                    ' lists, the random box and the search counter are then skipped for that tick.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
My.Computer.FileSystem.SpecialDirectories.Desktop,
FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                        ChordsDJList1.Items.Add(foundFile)
                    Next
                    If ChordsDJList1.Items.Count > 0 Then
                        ' A saved index of -1 or below, or one at or past the new count, falls
                        ' back to the first item. For example, saved 5 with 10 files found
                        ' restores item 5, while saved 5 with 3 files found selects item 0.
                        If My.Settings.AutTimS1 <= "-1" OrElse My.Settings.AutTimS1 >= ChordsDJList1.Items.Count Then
                            ChordsDJList1.SelectedIndex = "0"
                        Else
                            ChordsDJList1.SelectedIndex = My.Settings.AutTimS1
                        End If
                        ' FormatNumber with zero decimals groups digits by the current culture, so
                        ' 1234 files show as 1,234 here. Lists 2 to 8 show their plain counts
                        ' instead.
                        TCount.Text = FormatNumber(CStr(ChordsDJList1.Items.Count), 0)
                    End If
                End If
                If playchk2.CheckState = CheckState.Checked Then
                    My.Settings.AutTimS2 = ChordsDJList2.SelectedIndex
                    ChordsDJList2.Items.Clear()
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop,
FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                        ChordsDJList2.Items.Add(foundFile)
                    Next
                    If ChordsDJList2.Items.Count > 0 Then
                        ' Unlike list 1, this test has no negative check. A saved -1 is neither
                        ' Nothing nor past the end, so it is assigned back and leaves the list
                        ' with nothing selected. A saved 0 still lands on item 0.
                        If My.Settings.AutTimS2 = Nothing OrElse My.Settings.AutTimS2 >= ChordsDJList2.Items.Count Then
                            ChordsDJList2.SelectedIndex = "0"
                        Else
                            ChordsDJList2.SelectedIndex = My.Settings.AutTimS2
                        End If
                        ' The count is assigned as a number and shows as text without digit
                        ' grouping.
                        TCount2.Text = ChordsDJList2.Items.Count
                    End If
                End If
                If playchk3.CheckState = CheckState.Checked Then
                    My.Settings.AutTimS3 = ChordsDJList3.SelectedIndex
                    ChordsDJList3.Items.Clear()
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop,
FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                        ChordsDJList3.Items.Add(foundFile)
                    Next
                    If ChordsDJList3.Items.Count > 0 Then
                        If My.Settings.AutTimS3 = Nothing OrElse My.Settings.AutTimS3 >= ChordsDJList3.Items.Count Then
                            ChordsDJList3.SelectedIndex = "0"
                        Else
                            ChordsDJList3.SelectedIndex = My.Settings.AutTimS3
                        End If
                        TCount3.Text = ChordsDJList3.Items.Count
                    End If
                End If
                If playchk4.CheckState = CheckState.Checked Then
                    My.Settings.AutTimS4 = ChordsDJList4.SelectedIndex
                    ChordsDJList4.Items.Clear()

                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop,
FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                        ChordsDJList4.Items.Add(foundFile)
                    Next
                    If ChordsDJList4.Items.Count > 0 Then
                        If My.Settings.AutTimS4 = Nothing OrElse My.Settings.AutTimS4 >= ChordsDJList4.Items.Count Then
                            ChordsDJList4.SelectedIndex = "0"
                        Else
                            ChordsDJList4.SelectedIndex = My.Settings.AutTimS4
                        End If
                        TCount4.Text = ChordsDJList4.Items.Count
                    End If
                End If
                If playchk5.CheckState = CheckState.Checked Then
                    My.Settings.AutTimS5 = ChordsDJList5.SelectedIndex
                    ChordsDJList5.Items.Clear()

                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
My.Computer.FileSystem.SpecialDirectories.Desktop,
FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                        ChordsDJList5.Items.Add(foundFile)
                    Next
                    If ChordsDJList5.Items.Count > 0 Then
                        If My.Settings.AutTimS5 = Nothing OrElse My.Settings.AutTimS5 >= ChordsDJList5.Items.Count Then
                            ChordsDJList5.SelectedIndex = "0"
                        Else
                            ChordsDJList5.SelectedIndex = My.Settings.AutTimS5
                        End If
                        TCount5.Text = ChordsDJList5.Items.Count
                    End If
                End If
                If playchk6.CheckState = CheckState.Checked Then
                    My.Settings.AutTimS6 = ChordsDJList6.SelectedIndex
                    ChordsDJList6.Items.Clear()
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop,
FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                        ChordsDJList6.Items.Add(foundFile)
                    Next
                    If ChordsDJList6.Items.Count > 0 Then
                        ' As in lists 2 to 5, a saved negative index passes this test and is
                        ' written back to SelectedIndex.
                        If My.Settings.AutTimS6 = Nothing OrElse My.Settings.AutTimS6 >= ChordsDJList6.Items.Count Then
                            ChordsDJList6.SelectedIndex = "0"
                        Else
                            ChordsDJList6.SelectedIndex = My.Settings.AutTimS6
                        End If
                        TCount6.Text = ChordsDJList6.Items.Count
                    End If
                End If
                If playchk7.CheckState = CheckState.Checked Then
                    My.Settings.AutTimS7 = ChordsDJList7.SelectedIndex
                    ChordsDJList7.Items.Clear()
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop,
FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                        ChordsDJList7.Items.Add(foundFile)
                    Next
                    If ChordsDJList7.Items.Count > 0 Then
                        If My.Settings.AutTimS7 = Nothing OrElse My.Settings.AutTimS7 >= ChordsDJList7.Items.Count Then
                            ChordsDJList7.SelectedIndex = "0"
                        Else
                            ChordsDJList7.SelectedIndex = My.Settings.AutTimS7
                        End If
                        TCount7.Text = ChordsDJList7.Items.Count
                    End If
                End If
                If playchk8.CheckState = CheckState.Checked Then
                    My.Settings.AutTimS8 = ChordsDJList8.SelectedIndex
                    ChordsDJList8.Items.Clear()

                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
My.Computer.FileSystem.SpecialDirectories.Desktop,
FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                        ChordsDJList8.Items.Add(foundFile)
                    Next
                    If ChordsDJList8.Items.Count > 0 Then
                        If My.Settings.AutTimS8 = Nothing OrElse My.Settings.AutTimS8 >= ChordsDJList8.Items.Count Then
                            ChordsDJList8.SelectedIndex = "0"
                        Else

                            ChordsDJList8.SelectedIndex = My.Settings.AutTimS8
                        End If
                        ' This label gets only list 8's count, which matches the other checked
                        ' lists unless the desktop changed between their scans.
                        TCount8.Text = ChordsDJList8.Items.Count
                    End If
                End If
                ' The random box is set on every completed pass and again when the timer stops;
                ' this handler never clears it.
                randomItems.CheckState = CheckState.Checked

                ' The label text is converted to a number and incremented, so "4" becomes 5. Text
                ' that is not numeric throws into the outer Catch, but by then all the lists are
                ' already refreshed.
                NumOfSearchs.Text = NumOfSearchs.Text + 1
            Else
                randomItems.CheckState = CheckState.Checked
                Timer306.Stop()
            End If
        Catch x As Exception
        End Try
    End Sub

    ''' <summary>
    ''' This rebuild draws on three roots in turn: the music folder, then the desktop, then the
    ''' fixed folder. Their paths are appended without removing duplicates. Nothing happens while
    ''' ViewReprod1 is unchecked. The message appears only when the viewer is on but player 1 is not
    ''' chosen.
    ''' </summary>
    Private Sub playPicCh1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles playPicCh1.Click
        Try
            If ViewReprod1.CheckState = CheckState.Checked Then
                If playchk1.CheckState = CheckState.Checked Then
                    My.Settings.AutTimS1 = ChordsDJList1.SelectedIndex
                    ChordsDJList1.Items.Clear()

                    ' The music and desktop scans run unconditionally. If either one throws, the
                    ' outer Catch ends the handler with the list cleared and no count or playback
                    ' update.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic,
FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                        ChordsDJList1.Items.Add(foundFile)
                    Next

                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop,
    FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                        ChordsDJList1.Items.Add(foundFile)
                    Next
                    ' If this folder is missing it is skipped, and the list then holds only the
                    ' music and desktop files.
                    Dim miDirectorio As String = "C:\CmMusic"

                    If My.Computer.FileSystem.DirectoryExists(miDirectorio) Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(miDirectorio,
                        FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                        ChordsDJList1.Items.Add(foundFile)
                    Next
                    End If
                    ' Clear always leaves SelectedIndex at -1, so this line runs on every non-empty fill.
                    If ChordsDJList1.SelectedIndex = "-1" AndAlso ChordsDJList1.Items.Count > 0 Then ChordsDJList1.SelectedIndex = "0"
                    ' This first write also covers an empty result, which the block below skips,
                    ' so the label then shows 0.
                    TCount.Text = FormatNumber(CStr(ChordsDJList1.Items.Count), 0)
                    If ChordsDJList1.Items.Count > 0 Then
                        ' Here a saved 7 with 12 files found restores item 7. A saved 12 with 12
                        ' files found is past the end and selects item 0.
                        If My.Settings.AutTimS1 = Nothing OrElse My.Settings.AutTimS1 >= ChordsDJList1.Items.Count Then
                            ChordsDJList1.SelectedIndex = "0"
                        Else
                            ChordsDJList1.SelectedIndex = My.Settings.AutTimS1
                        End If
                        TCount.Text = FormatNumber(CStr(ChordsDJList1.Items.Count), 0)
                    End If
                    ' Playback starts only when auto-play is checked. If player1 throws, the inner
                    ' Catch skips enabling Unpause on the Menu form and showing cmplayer1, but
                    ' Pause1 has already been made visible.
                    If AutoTimSearchPlay.CheckState = CheckState.Checked Then
                        Try
                            Pause1.Visible = True
                            player1()
                            My.Forms.Menu.Unpause.Enabled = True
                            cmplayer1.Visible = True
                        Catch ex As Exception
                        End Try
                    End If
                Else
                    ' Chr(13) puts the English and Spanish wording on separate lines of the
                    ' message box.
                    MsgBox("Select a Player" + Chr(13) + "Seleccionar un Reproductor", MsgBoxStyle.Information, "Pelnelia")
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Follows the list 1 handler but for list 2, its count label and player2. It makes no Unpause
    ''' change and hides playselec2 before playing.
    ''' </summary>
    Private Sub playPicCh2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles playPicCh2.Click
        Try
            If ViewReprod2.CheckState = CheckState.Checked Then
                If playchk2.CheckState = CheckState.Checked Then
                    My.Settings.AutTimS2 = ChordsDJList2.SelectedIndex
                    ChordsDJList2.Items.Clear()

                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic,
FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                        ChordsDJList2.Items.Add(foundFile)
                    Next

                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop,
    FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                        ChordsDJList2.Items.Add(foundFile)
                    Next
                    ' A missing folder here is skipped, after the music and desktop files have
                    ' already been added.
                    Dim miDirectorio As String = "C:\CmMusic"

                    If My.Computer.FileSystem.DirectoryExists(miDirectorio) Then
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                        miDirectorio, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                        ChordsDJList2.Items.Add(foundFile)
                    Next
                    End If
                    ' Clear always leaves SelectedIndex at -1, so this line runs on every non-empty fill.
                    If ChordsDJList2.SelectedIndex = "-1" AndAlso ChordsDJList2.Items.Count > 0 Then ChordsDJList2.SelectedIndex = "0"
                    ' Written before the restore so that an empty result still shows 0; the raw
                    ' count is assigned without digit grouping.
                    TCount2.Text = ChordsDJList2.Items.Count
                    If ChordsDJList2.Items.Count > 0 Then
                        ' This test also rejects negatives, so a saved -1 from a list with nothing
                        ' selected falls back to item 0. A saved 3 with 2 files found also gives
                        ' 0.
                        If (My.Settings.AutTimS2 = Nothing) OrElse My.Settings.AutTimS2 < 0 OrElse My.Settings.AutTimS2 >= ChordsDJList2.Items.Count Then
                            ChordsDJList2.SelectedIndex = "0"
                        Else
                            ChordsDJList2.SelectedIndex = My.Settings.AutTimS2
                        End If
                        TCount2.Text = ChordsDJList2.Items.Count
                    End If
                    If AutoTimSearchPlay.CheckState = CheckState.Checked Then
                        Try
                            ' playselec2 is hidden and Pause2 shown before player2 runs. If
                            ' player2 throws, those two changes stay and cmplayer2 is left as it
                            ' was.
                            playselec2.Visible = False
                            Pause2.Visible = True
                            player2()
                            cmplayer2.Visible = True
                        Catch ex As Exception
                        End Try
                    End If
                Else
                    ' Reached only when the viewer for player 2 is on but playchk2 is not checked,
                    ' so list 2 is left untouched.
                    MsgBox("Select a Player" + Chr(13) + "Seleccionar un Reproductor", MsgBoxStyle.Information, "Pelnelia")
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class

' Five click handlers, one each for channels 3 to 7, rebuild a channel's list of media files and
' can start that channel's player. A handler acts only when its view box is ticked, and shows a
' message asking for a player when its play box is not. A rebuild first saves the current
' selection position to the channel's own setting and clears the list. It then scans the music
' folder, the desktop and, if it exists, a fixed folder for eight media patterns, restores the
' saved position and shows the file count. One shared auto-play box decides for all five channels
' whether the player starts right after the scan, and Option Compare Text makes text comparisons
' here ignore case, while checks of an index against text such as "-1" turn the text into a
' number.
Option Compare Text

Imports WMPLib

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Channel 3 handler. The handlers for channels 4 to 7 below repeat these steps line for line,
    ''' each with its own controls, setting and player routine.
    ''' </summary>
    Private Sub playPicCh3_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles playPicCh3.Click
        ' Any exception in the scan or the selection lands in the empty outer Catch with no
        ' message, for example a subfolder the account cannot read. The list is then left cleared
        ' or only partly filled, and the count label keeps its old value.
        Try

            ' With the view box unticked the click does nothing at all, not even the message shown
            ' in the Else branch.
            If ViewReprod3.CheckState = CheckState.Checked Then

                If playchk3.CheckState = CheckState.Checked Then

                    ' This must run before Clear, because Clear resets SelectedIndex to -1 and the
                    ' old position would be lost. With nothing selected, the saved text is "-1".
                    My.Settings.AutTimS3 = CStr(ChordsDJList3.SelectedIndex)
                    ChordsDJList3.Items.Clear()


                    ' Matches from each folder are appended in the order GetFiles returns them. A
                    ' position therefore depends on how many files the earlier folders gave: one
                    ' more music file moves every desktop entry down by one.
                    For Each strFile As String In My.Computer.FileSystem.GetFiles( _
                My.Computer.FileSystem.SpecialDirectories.MyMusic, _
                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", _
                "*.mpeg", "*.wmv")

                        ChordsDJList3.Items.Add(strFile)

                    Next
                    ' Desktop matches always come after all matches from the music folder and
                    ' before those from the fixed folder.
                    For Each strFile As String In My.Computer.FileSystem.GetFiles( _
              My.Computer.FileSystem.SpecialDirectories.Desktop, _
              Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", _
   "*.mpeg", "*.wmv")

                        ChordsDJList3.Items.Add(strFile)

                    Next
                    Dim strConnect As String
                    strConnect = "C:\CmMusic"
                    ' This folder is searched only when it exists. Without it the list holds only
                    ' the music and desktop files, and the count, selection and playback follow.
                    If My.Computer.FileSystem.DirectoryExists(strConnect) Then
                    For Each strFile As String In My.Computer.FileSystem.GetFiles( _
                     strConnect, _
                    Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", _
            "*.mpeg", "*.wmv")

                        ChordsDJList3.Items.Add(strFile)

                    Next
                    End If

                    ' After Clear the selection is always -1, so this runs on every non-empty
                    ' list. An empty list gets no index, and its count is still shown.
                    If ChordsDJList3.SelectedIndex = "-1" AndAlso ChordsDJList3.Items.Count > 0 Then
                        ChordsDJList3.SelectedIndex = "0"
                    End If
                    ' The count is shown even when it is 0. In that case the restore block is
                    ' skipped and the list keeps no selection.
                    TCount3.Text = CStr(ChordsDJList3.Items.Count)
                    If ChordsDJList3.Items.Count > 0 Then
                        ' The saved text is compared with numbers, so VB turns it into a number
                        ' first. A saved "4" after a rescan of 6 files keeps index 4, while the
                        ' same "4" with only 4 files fails the upper bound and falls back to index
                        ' 0.
                        If My.Settings.AutTimS3 = Nothing OrElse My.Settings.AutTimS3 < 0 OrElse My.Settings.AutTimS3 >= ChordsDJList3.Items.Count Then
                            ChordsDJList3.SelectedIndex = "0"
                        Else
                            ' The saved value is a position, not a file name, so it selects
                            ' whatever file now sits there after the rescan. A position past the
                            ' end, for example "5" with 3 files, selects the first file instead,
                            ' and so does a saved "-1" (nothing was selected).
                            ChordsDJList3.SelectedIndex = My.Settings.AutTimS3
                        End If
                        TCount3.Text = CStr(ChordsDJList3.Items.Count)
                    End If
                    ' This single auto-play box serves every channel. When it is unticked, the
                    ' list is only refreshed and the restored selection waits for a manual play.
                    If AutoTimSearchPlay.CheckState = CheckState.Checked Then

                        Try

                            ' The buttons swap before player3 runs. If player3 throws, the pause
                            ' button stays visible and cmplayer3 stays hidden, and the inner Catch
                            ' stops the failure from reaching the outer one.
                            playselec3.Visible = False
                            Pause3.Visible = True

                            player3()
                            cmplayer3.Visible = True

                        Catch


                        End Try
                    Else

                    End If
                Else
                    ' Reached when the view box is ticked but the play box is not. The list and
                    ' the saved setting stay as they were.
                    MsgBox("Select a Player" & vbCr & "Seleccionar un Reproductor", vbInformation, "Pelnelia")
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Channel 4 handler, running the channel 3 steps with ViewReprod4, playchk4, ChordsDJList4,
    ''' TCount4, the AutTimS4 setting and player4.
    ''' </summary>
    Private Sub playPicCh4_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles playPicCh4.Click
        Try

            If ViewReprod4.CheckState = CheckState.Checked Then

                If playchk4.CheckState = CheckState.Checked Then

                    ' The position is stored while the old list is still loaded. Once Clear runs,
                    ' the index reads -1 whatever was picked before.
                    My.Settings.AutTimS4 = CStr(ChordsDJList4.SelectedIndex)
                    ChordsDJList4.Items.Clear()


                    For Each strFile As String In My.Computer.FileSystem.GetFiles( _
                My.Computer.FileSystem.SpecialDirectories.MyMusic, _
                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", _
                "*.mpeg", "*.wmv")

                        ChordsDJList4.Items.Add(strFile)

                    Next
                    For Each strFile As String In My.Computer.FileSystem.GetFiles( _
              My.Computer.FileSystem.SpecialDirectories.Desktop, _
              Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", _
   "*.mpeg", "*.wmv")

                        ChordsDJList4.Items.Add(strFile)

                    Next
                    Dim strConnect As String
                    strConnect = "C:\CmMusic"
                    ' The fixed folder is checked first, so a missing folder adds no entries
                    ' instead of making GetFiles throw into the outer Catch.
                    If My.Computer.FileSystem.DirectoryExists(strConnect) Then
                    For Each strFile As String In My.Computer.FileSystem.GetFiles( _
                     strConnect, _
                    Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", _
            "*.mpeg", "*.wmv")

                        ChordsDJList4.Items.Add(strFile)

                    Next
                    End If

                    ' A cleared list has no selection, so any list with at least one file gets
                    ' index 0 here before the saved position is checked.
                    If ChordsDJList4.SelectedIndex = "-1" AndAlso ChordsDJList4.Items.Count > 0 Then
                        ChordsDJList4.SelectedIndex = "0"
                    End If
                    TCount4.Text = CStr(ChordsDJList4.Items.Count)
                    If ChordsDJList4.Items.Count > 0 Then
                        ' The bound check uses the new count. A saved "2" after a rescan that
                        ' finds 2 files gives 2 >= 2, so index 0 is chosen.
                        If My.Settings.AutTimS4 = Nothing OrElse My.Settings.AutTimS4 < 0 OrElse My.Settings.AutTimS4 >= ChordsDJList4.Items.Count Then
                            ChordsDJList4.SelectedIndex = "0"
                        Else
                            ChordsDJList4.SelectedIndex = My.Settings.AutTimS4
                        End If
                        TCount4.Text = CStr(ChordsDJList4.Items.Count)
                    End If
                    ' The auto-play box is the same control the other channel handlers read.
                    If AutoTimSearchPlay.CheckState = CheckState.Checked Then

                        Try

                            ' As on channel 3, the button swap happens before player4. A throw
                            ' from player4 leaves Pause4 shown and cmplayer4 hidden.
                            playselec4.Visible = False
                            Pause4.Visible = True

                            player4()
                            cmplayer4.Visible = True

                        Catch


                        End Try
                    Else

                    End If
                Else
                    ' The same bilingual prompt as the other channels. Nothing is rescanned on
                    ' this path.
                    MsgBox("Select a Player" & vbCr & "Seleccionar un Reproductor", vbInformation, "Pelnelia")
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Channel 5 handler: the channel 3 steps with ViewReprod5, playchk5, ChordsDJList5, TCount5,
    ''' the AutTimS5 setting and player5.
    ''' </summary>
    Private Sub playPicCh5_Click(ByVal sender As System.Object, _
                           ByVal e As System.EventArgs) Handles playPicCh5.Click
        Try

            If ViewReprod5.CheckState = CheckState.Checked Then

                If playchk5.CheckState = CheckState.Checked Then

                    ' Saving comes before Clear for the reason given on channel 3. The setting
                    ' keeps the previous position even if the rescan below fails.
                    My.Settings.AutTimS5 = CStr(ChordsDJList5.SelectedIndex)
                    ChordsDJList5.Items.Clear()


                    For Each strFile As String In My.Computer.FileSystem.GetFiles( _
                My.Computer.FileSystem.SpecialDirectories.MyMusic, _
                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", _
                "*.mpeg", "*.wmv")

                        ChordsDJList5.Items.Add(strFile)

                    Next
                    For Each strFile As String In My.Computer.FileSystem.GetFiles( _
              My.Computer.FileSystem.SpecialDirectories.Desktop, _
              Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", _
   "*.mpeg", "*.wmv")

                        ChordsDJList5.Items.Add(strFile)

                    Next
                    Dim strConnect As String
                    strConnect = "C:\CmMusic"
                    ' Skipping a missing fixed folder keeps the music and desktop entries already
                    ' added.
                    If My.Computer.FileSystem.DirectoryExists(strConnect) Then
                    For Each strFile As String In My.Computer.FileSystem.GetFiles( _
                     strConnect, _
                    Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", _
            "*.mpeg", "*.wmv")

                        ChordsDJList5.Items.Add(strFile)

                    Next
                    End If

                    If ChordsDJList5.SelectedIndex = "-1" AndAlso ChordsDJList5.Items.Count > 0 Then
                        ChordsDJList5.SelectedIndex = "0"
                    End If
                    TCount5.Text = CStr(ChordsDJList5.Items.Count)
                    If ChordsDJList5.Items.Count > 0 Then
                        ' A saved "0" with a single file passes every test and selects that file,
                        ' the same result as the fallback.
                        If My.Settings.AutTimS5 = Nothing OrElse My.Settings.AutTimS5 < 0 OrElse My.Settings.AutTimS5 >= ChordsDJList5.Items.Count Then
                            ChordsDJList5.SelectedIndex = "0"
                        Else
                            ChordsDJList5.SelectedIndex = My.Settings.AutTimS5
                        End If
                        TCount5.Text = CStr(ChordsDJList5.Items.Count)
                    End If
                    ' When this box is unticked, channel 5 only gets its list and count refreshed.
                    If AutoTimSearchPlay.CheckState = CheckState.Checked Then

                        Try

                            ' Pause5 is shown before player5 runs, so it is visible even if
                            ' player5 throws.
                            playselec5.Visible = False
                            Pause5.Visible = True

                            player5()
                            cmplayer5.Visible = True

                        Catch


                        End Try
                    Else

                    End If
                Else
                    MsgBox("Select a Player" & vbCr & "Seleccionar un Reproductor", vbInformation, "Pelnelia")
                End If
            End If
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Channel 6 handler: the channel 3 steps with ViewReprod6, playchk6, ChordsDJList6, TCount6,
    ''' the AutTimS6 setting and player6.
    ''' </summary>
    Private Sub playPicCh6_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles playPicCh6.Click
        Try

            If ViewReprod6.CheckState = CheckState.Checked Then

                If playchk6.CheckState = CheckState.Checked Then

                    ' Captured before the list is emptied. The restore step further down depends
                    ' on this value.
                    My.Settings.AutTimS6 = CStr(ChordsDJList6.SelectedIndex)
                    ChordsDJList6.Items.Clear()


                    For Each strFile As String In My.Computer.FileSystem.GetFiles( _
                My.Computer.FileSystem.SpecialDirectories.MyMusic, _
                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", _
                "*.mpeg", "*.wmv")

                        ChordsDJList6.Items.Add(strFile)

                    Next
                    For Each strFile As String In My.Computer.FileSystem.GetFiles( _
              My.Computer.FileSystem.SpecialDirectories.Desktop, _
              Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", _
   "*.mpeg", "*.wmv")

                        ChordsDJList6.Items.Add(strFile)

                    Next
                    Dim strConnect As String
                    strConnect = "C:\CmMusic"
                    If My.Computer.FileSystem.DirectoryExists(strConnect) Then
                    For Each strFile As String In My.Computer.FileSystem.GetFiles( _
                     strConnect, _
                    Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", _
            "*.mpeg", "*.wmv")

                        ChordsDJList6.Items.Add(strFile)

                    Next
                    End If

                    ' This gives any non-empty list a selection right away, so the count and
                    ' restore steps that follow work on a selected list.
                    If ChordsDJList6.SelectedIndex = "-1" AndAlso ChordsDJList6.Items.Count > 0 Then
                        ChordsDJList6.SelectedIndex = "0"
                    End If
                    TCount6.Text = CStr(ChordsDJList6.Items.Count)
                    If ChordsDJList6.Items.Count > 0 Then
                        ' A saved "7" after a rescan of 12 files is within 0 to 11, so index 7 is
                        ' selected, whichever file now sits there.
                        If My.Settings.AutTimS6 = Nothing OrElse My.Settings.AutTimS6 < 0 OrElse My.Settings.AutTimS6 >= ChordsDJList6.Items.Count Then
                            ChordsDJList6.SelectedIndex = "0"
                        Else
                            ChordsDJList6.SelectedIndex = My.Settings.AutTimS6
                        End If
                        TCount6.Text = CStr(ChordsDJList6.Items.Count)
                    End If
                    ' The playback block runs only after the list, count and selection are in
                    ' place.
                    If AutoTimSearchPlay.CheckState = CheckState.Checked Then

                        Try

                            playselec6.Visible = False
                            Pause6.Visible = True

                            ' Any failure here is caught by the inner Catch, which leaves
                            ' cmplayer6 hidden.
                            player6()
                            cmplayer6.Visible = True

                        Catch


                        End Try
                    Else

                    End If
                Else
                    MsgBox("Select a Player" & vbCr & "Seleccionar un Reproductor", vbInformation, "Pelnelia")
                End If
            End If
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Channel 7 handler: the channel 3 steps with ViewReprod7, playchk7, ChordsDJList7, TCount7,
    ''' the AutTimS7 setting and player7.
    ''' </summary>
    Private Sub playPicCh7_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) Handles playPicCh7.Click
        Try

            If ViewReprod7.CheckState = CheckState.Checked Then

                If playchk7.CheckState = CheckState.Checked Then

                    ' This value is overwritten on every rebuild, so the setting always holds the
                    ' selection from just before the latest scan.
                    My.Settings.AutTimS7 = CStr(ChordsDJList7.SelectedIndex)
                    ChordsDJList7.Items.Clear()


                    For Each strFile As String In My.Computer.FileSystem.GetFiles( _
                My.Computer.FileSystem.SpecialDirectories.MyMusic, _
                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", _
                "*.mpeg", "*.wmv")

                        ChordsDJList7.Items.Add(strFile)

                    Next
                    For Each strFile As String In My.Computer.FileSystem.GetFiles( _
              My.Computer.FileSystem.SpecialDirectories.Desktop, _
              Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", _
   "*.mpeg", "*.wmv")

                        ChordsDJList7.Items.Add(strFile)

                    Next
                    Dim strConnect As String
                    strConnect = "C:\CmMusic"
                    ' Entries from the fixed folder always come last, so adding files there never
                    ' moves a music or desktop position.
                    If My.Computer.FileSystem.DirectoryExists(strConnect) Then
                    For Each strFile As String In My.Computer.FileSystem.GetFiles( _
                     strConnect, _
                    Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", _
            "*.mpeg", "*.wmv")

                        ChordsDJList7.Items.Add(strFile)

                    Next
                    End If

                    If ChordsDJList7.SelectedIndex = "-1" AndAlso ChordsDJList7.Items.Count > 0 Then
                        ChordsDJList7.SelectedIndex = "0"
                    End If
                    TCount7.Text = CStr(ChordsDJList7.Items.Count)
                    If ChordsDJList7.Items.Count > 0 Then
                        ' A saved position at or past the new count, for example "3" with 3 files,
                        ' falls back to index 0, the first music-folder file if there is one.
                        If My.Settings.AutTimS7 = Nothing OrElse My.Settings.AutTimS7 < 0 OrElse My.Settings.AutTimS7 >= ChordsDJList7.Items.Count Then
                            ChordsDJList7.SelectedIndex = "0"
                        Else
                            ChordsDJList7.SelectedIndex = My.Settings.AutTimS7
                        End If
                        TCount7.Text = CStr(ChordsDJList7.Items.Count)
                    End If
                    ' The auto-play box is read at click time, so ticking it later does not start
                    ' channel 7 until the next click.
                    If AutoTimSearchPlay.CheckState = CheckState.Checked Then

                        Try

                            playselec7.Visible = False
                            Pause7.Visible = True

                            player7()
                            cmplayer7.Visible = True

                        Catch


                        End Try
                    Else

                    End If
                Else
                    ' The ticked view box with an unticked play box ends here, and the list is
                    ' left as it was.
                    MsgBox("Select a Player" & vbCr & "Seleccionar un Reproductor", vbInformation, "Pelnelia")
                End If
            End If
        Catch

        End Try
    End Sub

End Class

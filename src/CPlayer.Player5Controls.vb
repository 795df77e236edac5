' Event handlers on the CPlayer form for the fifth deck (stop, previous, next, volume, file
' search, playlist open and save), plus playlist loaders for decks 3 to 8, panel switching, a
' picture-grid layout and a random-track timer for deck 1. ChordsDJList5's selection is the shared
' state: previous and next move it, call player5(), then copy the selected path and its one-based
' position into SelectionRunning and indexingNum1. Opening a playlist relies on order: the
' dialog's FileOk handler fills the list before ShowDialog returns, so the counts written
' afterwards match the loaded list. Almost every handler swallows exceptions, so a failed step
' simply leaves the UI as it was.
Imports System.IO

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Returns deck 5 to its idle state: only the play button shows, Timer5 and Timer11 stop, the
    ''' progress bar goes to zero, the placeholder picture returns, and clearing the URL stops
    ''' cmplayer5.
    ''' </summary>
    Sub stopselec5_Click1(sender As Object, e As EventArgs) Handles stopselec5.Click
        Try
            playselec5.Visible = True
            Pause5.Visible = False
            Unpause5.Visible = False

            Timer5.Stop()
            Timer11.Stop()
            ProgressBar5.Value = 0


            PicQuick5.BackgroundImage = My.Resources.photo
            cmplayer5.URL = ""
            ' The detached Player5 window's buttons are reset only while it is shown, so the two
            ' views show the same play state.
            If (My.Forms.Player5.Visible = True) Then
                My.Forms.Player5.MainUnpause.Visible = False
                My.Forms.Player5.MainPause.Visible = False
                My.Forms.Player5.MainPlay.Visible = True

            End If
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Steps deck 5 back one track. With randomplayers checked it first runs the same stop sequence
    ''' as stopselec5, so the current track is halted before the selection moves.
    ''' </summary>
    Sub backselec5_Click1(sender As Object, e As EventArgs) Handles backselec5.Click
        Try
            If randomplayers.CheckState = CheckState.Checked Then
                Try


                    playselec5.Visible = True
                    Pause5.Visible = False
                    Unpause5.Visible = False

                    Timer5.Stop()
                    Timer11.Stop()
                    ProgressBar5.Value = 0


                    PicQuick5.BackgroundImage = My.Resources.photo
                    cmplayer5.URL = ""
                    If (My.Forms.Player5.Visible = True) Then
                        My.Forms.Player5.MainUnpause.Visible = False
                        My.Forms.Player5.MainPause.Visible = False
                        My.Forms.Player5.MainPlay.Visible = True

                    End If

                Catch ex As Exception


                End Try

            End If
            ' At the first item the index stays, and player5 plays that item again.
            If ChordsDJList5.SelectedIndex > 0 Then ChordsDJList5.SelectedIndex -= 1
            ' player5() is called with the new selection. The two lines after it display the path
            ' and a one-based position, e.g. index 2 shows "3".
            player5()
            cmplayer5.Visible = True
            SelectionRunning.Text = ChordsDJList5.SelectedItem
            indexingNum1.Text = ChordsDJList5.SelectedIndex + 1

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Steps deck 5 forward one track. With randomplayers checked it first runs the same stop
    ''' sequence as stopselec5.
    ''' </summary>
    Sub fowardselec5_Click1(sender As Object, e As EventArgs) Handles fowardselec5.Click
        Try
            If randomplayers.CheckState = CheckState.Checked Then
                Try

                    playselec5.Visible = True
                    Pause5.Visible = False
                    Unpause5.Visible = False

                    Timer5.Stop()
                    Timer11.Stop()
                    ProgressBar5.Value = 0


                    PicQuick5.BackgroundImage = My.Resources.photo
                    cmplayer5.URL = ""
                    If (My.Forms.Player5.Visible = True) Then
                        My.Forms.Player5.MainUnpause.Visible = False
                        My.Forms.Player5.MainPause.Visible = False
                        My.Forms.Player5.MainPlay.Visible = True

                    End If

                Catch ex As Exception

                End Try
            End If
            ' With one item or none there is nothing to advance to, so the selection is left
            ' unchanged.
            If ChordsDJList5.Items.Count > 1 Then
                Try

                    ' At the last item this assignment goes past the end, e.g. 5 items at index 4
                    ' sets 5, which throws. The inner Catch absorbs it, so nothing new plays and
                    ' the labels stay as they were.
                    ChordsDJList5.SelectedIndex += 1
                    player5()
                    cmplayer5.Visible = True
                    SelectionRunning.Text = ChordsDJList5.SelectedItem
                    indexingNum1.Text = ChordsDJList5.SelectedIndex + 1

                Catch
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Opens the search options panel at a fixed size.
    ''' </summary>
    Sub player5zoom_Click1(sender As Object, e As EventArgs) Handles SearchFiles5.Click
        Try
            SearchOptPanel.Size = New Size(273, 239)
            SearchOptPanel.Visible = True
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Replaces deck 5's list with image file paths found recursively under Pictures, Music, the
    ''' Desktop and C:\CmPictures, added in that order.
    ''' </summary>
    Sub hideCtrlGroupView5_Click1(sender As Object, e As EventArgs) Handles SearchPicfiles5.Click
        Try
            ChordsDJList5.Items.Clear()
            For Each f As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyPictures, FileIO.SearchOption.SearchAllSubDirectories, "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")
                ChordsDJList5.Items.Add(f)

            Next
            For Each f As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")
                ChordsDJList5.Items.Add(f)

            Next
            For Each f As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")
                ChordsDJList5.Items.Add(f)

            Next
            ' If this folder is missing, or any earlier folder tree cannot be read, GetFiles
            ' throws. The Catch reports it, and files already added stay in the list.
            Dim path4 As String = "C:\CmPictures"
            For Each f As String In My.Computer.FileSystem.GetFiles(path4, FileIO.SearchOption.SearchAllSubDirectories, "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe", "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")
                ChordsDJList5.Items.Add(f)

            Next
        Catch ex As Exception
            ' The message is shown in English and Spanish, followed by the exception's own text.
            MsgBox("The search could not finish." & vbCr & vbCr & "La búsqueda no pudo terminar." & vbCr & vbCr & ex.Message, MsgBoxStyle.Exclamation, "Pelnelia")
        End Try


    End Sub

    ''' <summary>
    ''' Hides the cmplayer5 control. Playback is not touched.
    ''' </summary>
    Sub ViewFrontPic5_Click1(sender As Object, e As EventArgs) Handles playerhide5.Click
        Try
            cmplayer5.Visible = False
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Shows the cmplayer5 control again.
    ''' </summary>
    Sub HideFrontPic5_Click1(sender As Object, e As EventArgs) Handles playerView5.Click
        Try
            cmplayer5.Visible = True

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The track bar value goes straight to the player's volume. The Player5 window copies it as a
    ''' percent label, e.g. 40 shows "40%".
    ''' </summary>
    Sub TrackBar5_Scroll1(sender As Object, e As EventArgs) Handles TrackBar5.Scroll
        Try
            cmplayer5.settings.volume = TrackBar5.Value
            If (My.Forms.Player5.Visible = True) Then
                My.Forms.Player5.MainTrackBar.Value = TrackBar5.Value
                My.Forms.Player5.LabelOpacity.Text = TrackBar5.Value & "%"
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Only starts Timer29. This handler changes nothing else.
    ''' </summary>
    Sub volumeminzer5_Click1(sender As Object, e As EventArgs) Handles volumeminzer5.Click
        Try
            Timer29.Start()
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Only starts Timer37. This handler changes nothing else.
    ''' </summary>
    Sub volumeminzer5raiser_Click1(sender As Object, e As EventArgs) Handles volumeminzer5raiser.Click
        Try
            Timer37.Start()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Opens a playlist into deck 5. On Cancel the dialog is reset and nothing changes. Otherwise
    ''' OpenFileDialog13_FileOk has already filled ChordsDJList5, so the counts set here reflect the
    ''' loaded list.
    ''' </summary>
    Sub openplaylist5_Click(sender As Object, e As EventArgs) Handles openplaylist5.Click

        Try
            If OpenFileDialog13.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog13.Reset()
                Exit Sub
            End If



            trackPlayer5.Text = ChordsDJList5.Items.Count()
            trackPlayer5Notplay.Text = ChordsDJList5.Items.Count()
            ' A freshly loaded list starts with no tracks played, so the not-played count equals
            ' the total.
            trackPlayer5Played.Text = 0
            TCount5.Text = ChordsDJList5.Items.Count()

            ' The string is converted for the comparison. When nothing is selected, the first item
            ' is chosen. On an empty list that assignment throws and the Catch leaves it
            ' unselected.
            If ChordsDJList5.SelectedIndex = "-1" Then
                ChordsDJList5.SelectedIndex = "0"
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Only shows SaveFileDialog5. Its result is not checked here.
    ''' </summary>
    Sub saveplaylist5_Click(sender As Object, e As EventArgs) Handles saveplaylist5.Click

        Try
            SaveFileDialog5.ShowDialog()

        Catch ex As Exception

        End Try

    End Sub



    ''' <summary>
    ''' Appends the lines of the chosen playlist file to ChordsDJList4 without clearing it.
    ''' Splitting on CR and LF separately turns each CRLF into an extra blank entry. For example,
    ''' "a.mp3", CRLF, "b.mp3", CRLF yields "a.mp3", "", "b.mp3", "", "", and only the two paths
    ''' survive.
    ''' </summary>
    Sub OpenFileDialog12_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog12.FileOk
        Try
            Dim s As New StreamReader(OpenFileDialog12.FileName)
            Dim x As String = s.ReadToEnd
            s.Close()
            Dim y As String() = x.Split(New Char() {ControlChars.Cr, ControlChars.Lf})
            ChordsDJList4.Items.AddRange(y)
            Dim filterExt As String = ""
            Dim i As Integer
            ' The loop walks backwards so RemoveAt never shifts an index the loop has yet to
            ' visit.
            For i = ChordsDJList4.Items.Count - 1 To 0 Step -1

                If ChordsDJList4.Items.Item(i).ToString.Trim.Length = 0 Then
                    ChordsDJList4.Items.RemoveAt(i)
                ElseIf ChordsDJList4.Items.Item(i).ToString.IndexOf(filterExt) <= -1 Then
                    ChordsDJList4.Items.RemoveAt(i)
                End If


            Next
            ' The count shown includes items that were in the list before this load.
            TCount4.Text = ChordsDJList4.Items.Count()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The same loader as above, filling ChordsDJList3 and TCount3 from OpenFileDialog11.
    ''' </summary>
    Sub OpenFileDialog11_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog11.FileOk
        Try
            Dim s As New StreamReader(OpenFileDialog11.FileName)
            Dim x As String = s.ReadToEnd
            s.Close()
            Dim y As String() = x.Split(New Char() {ControlChars.Cr, ControlChars.Lf})
            ChordsDJList3.Items.AddRange(y)
            Dim filterExt As String = ""
            Dim i As Integer
            For i = ChordsDJList3.Items.Count - 1 To 0 Step -1

                If ChordsDJList3.Items.Item(i).ToString.Trim.Length = 0 Then
                    ChordsDJList3.Items.RemoveAt(i)
                ElseIf ChordsDJList3.Items.Item(i).ToString.IndexOf(filterExt) <= -1 Then
                    ChordsDJList3.Items.RemoveAt(i)
                End If


            Next
            TCount3.Text = ChordsDJList3.Items.Count()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The same loader, filling ChordsDJList5 and TCount5 from OpenFileDialog13.
    ''' openplaylist5_Click relies on it having run before its counts are written.
    ''' </summary>
    Sub OpenFileDialog13_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog13.FileOk
        Try
            Dim s As New StreamReader(OpenFileDialog13.FileName)
            Dim x As String = s.ReadToEnd
            s.Close()
            Dim y As String() = x.Split(New Char() {ControlChars.Cr, ControlChars.Lf})
            ChordsDJList5.Items.AddRange(y)
            Dim filterExt As String = ""
            Dim i As Integer
            For i = ChordsDJList5.Items.Count - 1 To 0 Step -1

                If ChordsDJList5.Items.Item(i).ToString.Trim.Length = 0 Then
                    ChordsDJList5.Items.RemoveAt(i)
                ElseIf ChordsDJList5.Items.Item(i).ToString.IndexOf(filterExt) <= -1 Then
                    ChordsDJList5.Items.RemoveAt(i)
                End If


            Next
            TCount5.Text = ChordsDJList5.Items.Count()

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The same loader, filling ChordsDJList6 and TCount6 from OpenFileDialog14.
    ''' </summary>
    Sub OpenFileDialog14_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog14.FileOk
        Try
            Dim s As New StreamReader(OpenFileDialog14.FileName)
            Dim x As String = s.ReadToEnd
            s.Close()
            Dim y As String() = x.Split(New Char() {ControlChars.Cr, ControlChars.Lf})
            ChordsDJList6.Items.AddRange(y)
            Dim filterExt As String = ""
            Dim i As Integer
            For i = ChordsDJList6.Items.Count - 1 To 0 Step -1

                If ChordsDJList6.Items.Item(i).ToString.Trim.Length = 0 Then
                    ChordsDJList6.Items.RemoveAt(i)
                ElseIf ChordsDJList6.Items.Item(i).ToString.IndexOf(filterExt) <= -1 Then
                    ChordsDJList6.Items.RemoveAt(i)
                End If


            Next
            TCount6.Text = ChordsDJList6.Items.Count()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The same loader, filling ChordsDJList7 and TCount7 from OpenFileDialog15.
    ''' </summary>
    Sub OpenFileDialog15_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog15.FileOk
        Try
            Dim s As New StreamReader(OpenFileDialog15.FileName)
            Dim x As String = s.ReadToEnd
            s.Close()
            Dim y As String() = x.Split(New Char() {ControlChars.Cr, ControlChars.Lf})
            ChordsDJList7.Items.AddRange(y)
            Dim filterExt As String = ""
            Dim i As Integer
            For i = ChordsDJList7.Items.Count - 1 To 0 Step -1

                If ChordsDJList7.Items.Item(i).ToString.Trim.Length = 0 Then
                    ChordsDJList7.Items.RemoveAt(i)
                ElseIf ChordsDJList7.Items.Item(i).ToString.IndexOf(filterExt) <= -1 Then
                    ChordsDJList7.Items.RemoveAt(i)
                End If


            Next
            TCount7.Text = ChordsDJList7.Items.Count()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The same loader, filling ChordsDJList8 and TCount8 from OpenFileDialog16.
    ''' </summary>
    Sub OpenFileDialog16_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog16.FileOk
        Try
            Dim s As New StreamReader(OpenFileDialog16.FileName)
            Dim x As String = s.ReadToEnd
            s.Close()
            Dim y As String() = x.Split(New Char() {ControlChars.Cr, ControlChars.Lf})
            ChordsDJList8.Items.AddRange(y)
            Dim filterExt As String = ""
            Dim i As Integer
            For i = ChordsDJList8.Items.Count - 1 To 0 Step -1

                If ChordsDJList8.Items.Item(i).ToString.Trim.Length = 0 Then
                    ChordsDJList8.Items.RemoveAt(i)
                ElseIf ChordsDJList8.Items.Item(i).ToString.IndexOf(filterExt) <= -1 Then
                    ChordsDJList8.Items.RemoveAt(i)
                End If


            Next
            TCount8.Text = ChordsDJList8.Items.Count()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows the sound design panel over the form's area below its top 25 pixels, swaps the arrow
    ''' and close buttons, and hides the three other panels, so only one of them is visible.
    ''' </summary>
    Sub PictureBox5_Click_1(sender As Object, e As EventArgs) Handles OpenMixingIcon.Click
        Try
            DesignSoundPanel.Size = New Size(868, 605)
            DesignSoundPanel.Location = New Point(0, 25)
            DesignSoundPanel.Visible = True
            GfUp.Visible = False
            GFDown.Visible = True
            GlobalFClosebtn.Visible = False
            GlobConFClose.Visible = True
            GlobalfunctionsPanel.Visible = False
            PictureHoverPanel.Visible = False
            WebAndPicturesPanel.Visible = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows the track information panel at a shorter height than the other panels and hides the
    ''' rest.
    ''' </summary>
    Sub PictureBox15_Click_1(sender As Object, e As EventArgs) Handles tracksInf.Click
        Try
            GlobalfunctionsPanel.Visible = False
            PlayYourNamePanel.Visible = False
            PictureHoverPanel.Size = New Size(868, 308)
            PictureHoverPanel.Location = New Point(0, 25)
            PictureHoverPanel.Visible = True
            WebAndPicturesPanel.Visible = False

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows the web and pictures panel full size and hides the other panels.
    ''' </summary>
    Sub PictureBox16_Click(sender As Object, e As EventArgs) Handles PicWebPanel.Click
        Try
            GlobalfunctionsPanel.Visible = False
            PlayYourNamePanel.Visible = False
            PictureHoverPanel.Visible = False
            WebAndPicturesPanel.Size = New Size(868, 605)
            WebAndPicturesPanel.Location = New Point(0, 25)
            WebAndPicturesPanel.Visible = True
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Stops Timer372 and clears MainContInMovmnt before resizing the form, then lays the eight
    ''' picture boxes out as a grid.
    ''' </summary>
    Sub PictureBox1_Click_3(sender As Object, e As EventArgs) Handles ViewAllFrontPictures.Click
        Try
            Timer372.Stop()
            MainContInMovmnt.CheckState = CheckState.Unchecked
            Me.Size = New Size(874, 656)

            ViewFrontPictures()
            DjPicbox1.Size = New Size(239, 222)
            DjPicbox2.Size = New Size(239, 443)
            DjPicbox3.Size = New Size(398, 265)
            DjPicbox4.Size = New Size(210, 179)
            DjPicbox5.Size = New Size(239, 222)
            DjPicbox6.Size = New Size(477, 189)
            DjPicbox7.Size = New Size(210, 189)
            DjPicbox8.Size = New Size(189, 367)
            ' The boxes fill the form exactly. For example, DjPicbox8 at x 685 with width 189 ends
            ' at 874, the form's width. DjPicbox6 at y 467 with height 189 ends at 656, its
            ' height.
            DjPicbox1.Location = New Point(0, 25)
            DjPicbox2.Location = New Point(238, 25)
            DjPicbox3.Location = New Point(476, 25)
            DjPicbox4.Location = New Point(476, 289)
            DjPicbox5.Location = New Point(0, 246)
            DjPicbox6.Location = New Point(0, 467)
            DjPicbox7.Location = New Point(476, 467)
            DjPicbox8.Location = New Point(685, 289)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' While Timer41 runs, it waits for deck 1 to stop. It then picks one random track, starts it
    ''' on both cmplayer1 and CreatePic5's player, and stops itself. If the player is not stopped,
    ''' the tick does nothing and the timer keeps polling.
    ''' </summary>
    Sub Timer41_Tick(sender As Object, e As EventArgs) Handles Timer41.Tick
        Try

            Dim num1 As Integer

            num1 = ChordsDJList1.SelectedIndex

            If (cmplayer1.playState = WMPLib.WMPPlayState.wmppsStopped) Then

                trackPlayer1.Text = ChordsDJList1.Items.Count()

                ' Label texts are converted to numbers for the subtraction, e.g. a not-played
                ' count of "10" gives 9.
                trackPlayer1Played.Text = trackPlayer1Notplay.Text - 1
                ' Seeding from a new Guid's hash gives each tick a different seed, even when ticks
                ' come in quick succession.
                Dim rand1 As New Random(Guid.NewGuid().GetHashCode())
                Dim removeitemLoop As Integer = ChordsDJList1.Items.Count()
                ' Next's upper bound is exclusive, so this gives 1 to Count. With 8 items it gives
                ' 1 to 8, and the next line turns that into index 0 to 7. On an empty list the
                ' index 0 assignment throws, and the timer keeps ticking.
                randomnum.Text = rand1.Next(1, removeitemLoop + 1)

                ChordsDJList1.SelectedIndex = randomnum.Text - 1

                ' Volume is taken from the track bar on the CreatePic15 form, not from this deck.
                cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
                cmplayer1.URL = ChordsDJList1.SelectedItem
                CreatePic5.cmplayer1.URL = ChordsDJList1.SelectedItem
                ' The group animation timers start only when PlayerGroup1 is not already 195
                ' pixels high. AutoOpenPlayers additionally swaps the arrow buttons and enables
                ' Timer50.
                If PlayerGroup1.Height <> 195 Then
                    If AutoOpenPlayers.Checked = True Then
                        Groupdown.Visible = False

                        Timer50.Enabled = True

                        GroupUp.Visible = True
                    End If
                    Timer73.Start()
                    Timer7.Start()
                End If

                ' Stopping here means one pick per start of the timer. Any exception before this
                ' line leaves the timer running.
                Timer41.Stop()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Deck 6's playlist opener, working like openplaylist5_Click with OpenFileDialog14 and
    ''' ChordsDJList6.
    ''' </summary>
    Sub openplaylist6_Click(sender As Object, e As EventArgs) Handles openplaylist6.Click
        Try
            If OpenFileDialog14.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog14.Reset()
                Exit Sub
            End If


            trackPlayer6.Text = ChordsDJList6.Items.Count()
            trackPlayer6Notplay.Text = ChordsDJList6.Items.Count()
            trackPlayer6Played.Text = 0

            TCount6.Text = ChordsDJList6.Items.Count()


            If ChordsDJList6.SelectedIndex = "-1" Then
                ChordsDJList6.SelectedIndex = "0"
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Deck 7's playlist opener, working like openplaylist5_Click with OpenFileDialog15 and
    ''' ChordsDJList7.
    ''' </summary>
    Sub openplaylist7_Click(sender As Object, e As EventArgs) Handles openplaylist7.Click
        Try
            If OpenFileDialog15.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog15.Reset()
                Exit Sub
            End If


            trackPlayer7.Text = ChordsDJList7.Items.Count()
            trackPlayer7Notplay.Text = ChordsDJList7.Items.Count()
            trackPlayer7Played.Text = 0

            TCount7.Text = ChordsDJList7.Items.Count()


            If ChordsDJList7.SelectedIndex = "-1" Then
                ChordsDJList7.SelectedIndex = "0"
            End If
        Catch ex As Exception

        End Try
    End Sub


End Class

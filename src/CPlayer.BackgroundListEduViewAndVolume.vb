' Event handlers on the player form that switch what fills the main display area, keep a list of
' background picture paths, lay out the eight player slots for the single-view education mode and
' start per-slot timers from the volume buttons. Several handlers mirror their check state onto
' controls on the Menu form and on the Screener form, and show Screener first when it is hidden so
' its controls can be driven. The picture list is the shared state here: drag-drop, the
' saved-picture button and the list-file dialog all append to it, and each of them rewrites the
' count label from the list's item count. Every handler swallows exceptions, so a failure part way
' leaves whatever was already applied in place. Option Compare Text makes the string comparisons
' in this file ignore case.
Option Compare Text
Imports AxWMPLib.AxWindowsMediaPlayer
Imports System.IO
Imports WMPLib
Imports System.Runtime.InteropServices
Imports System.Drawing.Imaging

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Checking makes the media player fill the main area and checks the Menu form's matching item,
    ''' while unchecking gives the whole area back to the picture box. Both paths end with only one
    ''' of picture, player and browser docked and visible.
    ''' </summary>
    Private Sub ViewHideMainPic_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewHideMainPic.CheckedChanged
        Try
            If ViewHideMainPic.CheckState = CheckState.Checked Then
                Try
                    ExtendToMainPlayer.CheckState = CheckState.Checked
                    If ExtendToMainPlayer.CheckState = CheckState.Checked Then
                        My.Forms.Menu.ViewHideMainPlayer.CheckState = CheckState.Checked
                        ' When ScreenPlayerCall was checked, clearing it raises
                        ' ScreenPlayerCall_CheckedChanged, which unchecks the Menu copy and
                        ' re-enables the Screener picture and browser buttons. That handler in
                        ' turn clears ExtendToMainPlayer when it is checked, so each option
                        ' switches the other off.
                        ScreenPlayerCall.CheckState = CheckState.Unchecked
                    Else
                        My.Forms.Menu.ViewHideMainPlayer.CheckState = CheckState.Unchecked
                    End If


                    If ExtendToMainPlayer.CheckState = CheckState.Checked Then
                        MainMediaPlayer.Dock = DockStyle.Fill
                        MainMediaPlayer.Visible = True
                    Else
                        ' A zero size together with Dock None keeps the hidden player from taking
                        ' any layout space.
                        MainMediaPlayer.Size = New System.Drawing.Size(0, 0)
                        MainMediaPlayer.Dock = DockStyle.None
                        MainMediaPlayer.Visible = False
                    End If

                Catch
                End Try
            Else
                ' The picture box takes the whole area, and the player and browser are both
                ' undocked and hidden.
                MainPictureChordM.Dock = DockStyle.Fill
                MainPictureChordM.Visible = True
                MainMediaPlayer.Dock = DockStyle.None
                MainMediaPlayer.Visible = False
                MainWebrowser.Dock = DockStyle.None
                MainWebrowser.Visible = False
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Checking shows Screener if it is hidden, reveals its moving-picture control and starts
    ''' Timer302. Unchecking hides that control and stops the timer but leaves Screener itself open.
    ''' </summary>
    Private Sub ExternalPicSync_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExternalPicSync.CheckedChanged
        Try

            If ExternalPicSync.CheckState = CheckState.Checked Then

                If Screener.Visible = True Then
                Else
                    Screener.Show()
                End If
                Screener.ScrnMovPicGadget.Visible = True

                ' An empty timing box gets a default of 10 before the timer starts, so the box
                ' always holds a value while the timer runs.
                If ExtrnalPicTiming.Text = "" Then
                    ExtrnalPicTiming.Text = "10"
                End If

                Timer302.Start()
            Else
                Screener.ScrnMovPicGadget.Visible = False
                Timer302.Stop()
            End If

        Catch
        End Try
    End Sub


    Private Sub MainPicSubtr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainPicSubtr.Click
        Try

            ' The count label is refreshed after the removal. With nothing selected, the list stays
            ' as it was.
            If BackGPictureListbox.SelectedIndex >= 0 Then BackGPictureListbox.Items.RemoveAt(BackGPictureListbox.SelectedIndex)
            BAckGMainPicLbQty.Text = BackGPictureListbox.Items.Count

        Catch ex As Exception

        End Try
    End Sub


    Private Sub BackGPictureListbox_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles BackGPictureListbox.DragDrop
        Try
            ' With autoconvert True, GetData returns the dropped file paths as a string array.
            ' DragOver grants an effect only when a file list is present, so other data does not
            ' reach this handler. Each path is appended as it is, so a file dropped twice appears
            ' twice.
            Dim draggedFiles As String() = DirectCast(e.Data.GetData(DataFormats.FileDrop, True), String())
            Dim dfile As String
            For Each dfile In draggedFiles
                BackGPictureListbox.Items.Add(dfile)
            Next

            ' SelectedIndex is compared with the string "-1", which Visual Basic converts to a
            ' number, so this is the ordinary no-selection test. Selecting index 0 raises
            ' SelectedIndexChanged, which loads the first path into the CreatePic5 preview.
            If BackGPictureListbox.SelectedIndex = "-1" Then
                BackGPictureListbox.SelectedIndex = "0"
            End If
            BAckGMainPicLbQty.Text = BackGPictureListbox.Items.Count

        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Only file-list drags get an effect. Anything else keeps the default of None, so the cursor
    ''' shows no-drop and DragDrop is not raised.
    ''' </summary>
    Private Sub BackGPictureListbox_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles BackGPictureListbox.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub


    Private Sub BackGPictureListbox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackGPictureListbox.SelectedIndexChanged
        Try
            ' The selected path goes into CreatePic5's picture box. A Bitmap is then built from
            ' that box's Image at a fixed 320 by 240 and stored back, so a 1920 by 1080 source is
            ' stretched from 16:9 to 4:3. If the Bitmap cannot be built, the Catch leaves the box
            ' as ImageLocation set it.
            CreatePic5.CreatePictureBox1.ImageLocation = BackGPictureListbox.SelectedItem
            Dim Sctrne8 As New Size(320, 240)
            resizedImage = New Bitmap(CreatePic5.CreatePictureBox1.Image, Sctrne8)
            CreatePic5.CreatePictureBox1.Image = resizedImage

        Catch
        End Try
    End Sub

    Private Sub LoadMainSvedPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadMainSvedPic.Click
        Try
            ' In Visual Basic, comparing a string with Nothing is true for both Nothing and an
            ' empty string, so either case shows the bilingual message.
            If My.Settings.chordsmnPIC = Nothing Then
                MsgBox("Nothing Saved" + vbCr + vbCr + "No hay nada Guardado", vbInformation, "Pelnelia")
            Else
                MainPictureChordM.ImageLocation = My.Settings.chordsmnPIC
                ' Image.FromFile throws if the saved file no longer exists. The Catch then skips
                ' the list append and the count update, and the list stays as it was.
                MainPictureChordM.Image = Image.FromFile(My.Settings.chordsmnPIC)
                BackGPictureListbox.Items.Add(MainPictureChordM.ImageLocation)
                ' SelectionLink is restored from its own setting together with the picture.
                SelectionLink.Text = My.Settings.SelectionSLink

                If BackGPictureListbox.SelectedIndex = "-1" Then
                    BackGPictureListbox.SelectedIndex = "0"
                End If
                BAckGMainPicLbQty.Text = BackGPictureListbox.Items.Count
            End If

        Catch
        End Try
    End Sub

    Private Sub LoasBackGSvdList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoasBackGSvdList.Click
        Try

            ' When the dialog is accepted, it raises FileOk before ShowDialog returns, so the list
            ' is already filled when the default selection and the count below run. Cancel only
            ' resets the dialog's properties, and the steps below still run on the unchanged list.
            If OpenFileDialog19.ShowDialog() = DialogResult.Cancel Then
                OpenFileDialog19.Reset()
            End If

            If BackGPictureListbox.SelectedIndex = "-1" Then
                BackGPictureListbox.SelectedIndex = "0"
            End If
            BAckGMainPicLbQty.Text = BackGPictureListbox.Items.Count

        Catch
        End Try
    End Sub

    Private Sub OpenFileDialog19_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog19.FileOk
        Try

            ' The chosen text file is read whole and split on both CR and LF. A Windows line break
            ' therefore yields an empty entry between lines: "a.jpg" CRLF "b.jpg" gives "a.jpg",
            ' "", "b.jpg".
            Dim reader2 As New System.IO.StreamReader(OpenFileDialog19.FileName)
            Dim content2 As String = reader2.ReadToEnd()
            reader2.Close()
            Dim contentLines2() As String = content2.Split(CChar(vbCr), CChar(vbLf))
            Dim playText2 As String
            Dim i2 As Integer

            BackGPictureListbox.Items.AddRange(contentLines2)
            playText2 = ""
            ' The loop runs from the last index down, so RemoveAt never shifts an item that is
            ' still to be visited. It scans the whole list, so blank entries that were there
            ' before this load are dropped as well.
            For i2 = BackGPictureListbox.Items.Count - 1 To 0 Step -1
                If BackGPictureListbox.Items.Item(i2).ToString.Trim.Length = 0 Then
                    BackGPictureListbox.Items.RemoveAt(i2)
                Else
                    ' playText2 is empty, and IndexOf of an empty string returns 0 for any text.
                    ' This test therefore keeps every non-blank line, and only whitespace-only
                    ' lines are removed.
                    If BackGPictureListbox.Items.Item(i2).ToString.IndexOf(playText2) > -1 Then
                    Else
                        BackGPictureListbox.Items.RemoveAt(i2)
                    End If
                End If
            Next
            BAckGMainPicLbQty.Text = BackGPictureListbox.Items.Count
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The panel is enlarged to 868 by 605, and each button pair is swapped: the up button and
    ''' GlobalFClosebtn are shown, the down button and GlobConFClose are hidden.
    ''' </summary>
    Private Sub GFDown_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GFDown.Click
        Try

            GfUp.Visible = True
            GFDown.Visible = False
            GlobalFClosebtn.Visible = True
            GlobConFClose.Visible = False


            GlobalfunctionsPanel.Size = New System.Drawing.Size(868, 605)


        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Works only while EducChk is checked. The eight picture boxes are placed in a four-by-two
    ''' grid, with the top row at y 25, the bottom row at y 330 and columns at x 0, 218, 435 and
    ''' 652. Each box gets 874 by 340, and then only DjPicbox1 is left visible. Players, playlists
    ''' and player groups follow the same single-slot rule: slot 1 shows when ViewReprod1 is
    ''' checked, and slots 2 to 8 are hidden or shrunk to zero.
    ''' </summary>
    Private Sub PicViewEduSize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicViewEduSize.Click
        Try

            If EducChk.CheckState = CheckState.Checked Then

                DjPicbox1.Visible = False
                DjPicbox2.Visible = False
                DjPicbox3.Visible = False
                DjPicbox4.Visible = False
                DjPicbox5.Visible = False
                DjPicbox6.Visible = False
                DjPicbox8.Visible = False

                DjPicbox1.Location = New System.Drawing.Point(0, 25)
                DjPicbox2.Location = New System.Drawing.Point(218, 25)
                DjPicbox3.Location = New System.Drawing.Point(435, 25)
                DjPicbox4.Location = New System.Drawing.Point(652, 25)

                DjPicbox5.Location = New System.Drawing.Point(0, 330)
                DjPicbox6.Location = New System.Drawing.Point(218, 330)
                DjPicbox7.Location = New System.Drawing.Point(435, 330)
                DjPicbox8.Location = New System.Drawing.Point(652, 330)

                DjPicbox1.Size = New System.Drawing.Size(874, 340)
                DjPicbox2.Size = New System.Drawing.Size(874, 340)
                DjPicbox3.Size = New System.Drawing.Size(874, 340)
                DjPicbox4.Size = New System.Drawing.Size(874, 340)
                DjPicbox5.Size = New System.Drawing.Size(874, 340)
                DjPicbox6.Size = New System.Drawing.Size(874, 340)
                DjPicbox7.Size = New System.Drawing.Size(874, 340)
                DjPicbox8.Size = New System.Drawing.Size(874, 340)

                DjPicbox1.Visible = True
                DjPicbox2.Visible = False
                DjPicbox3.Visible = False
                DjPicbox4.Visible = False
                DjPicbox5.Visible = False
                DjPicbox6.Visible = False
                DjPicbox7.Visible = False
                DjPicbox8.Visible = False

                ' ConfPlayView2 is cleared and saved at once, so the cleared value persists even
                ' if a later step throws into the Catch.
                My.Settings.ConfPlayView2 = Nothing
                My.Settings.Save()

                ' The first checked option wins. One-picture view gets 872 by 605, eight-picture
                ' 434 by 365, random 217 by 191, and none checked gets 807 by 306.
                If OnePicView.CheckState = CheckState.Checked Then
                    cmplayer1.Size = New System.Drawing.Size(872, 605)
                ElseIf EightPicview.CheckState = CheckState.Checked Then
                    cmplayer1.Size = New System.Drawing.Size(434, 365)
                ElseIf RandomPicView.CheckState = CheckState.Checked Then
                    cmplayer1.Size = New System.Drawing.Size(217, 191)
                Else
                    cmplayer1.Size = New System.Drawing.Size(807, 306)
                End If
                If ViewReprod1.CheckState = CheckState.Checked Then
                    ' Each checked player is moved to the same point, with x from the
                    ' MOUSEEVENTF_MIDDLEDOWN constant and y of 59. Afterwards only cmplayer1 is
                    ' made visible.
                    cmplayer1.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                End If
                If ViewReprod2.CheckState = CheckState.Checked Then
                    cmplayer2.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                End If
                If ViewReprod3.CheckState = CheckState.Checked Then
                    cmplayer3.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                End If
                If ViewReprod4.CheckState = CheckState.Checked Then
                    cmplayer4.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                End If
                If ViewReprod5.CheckState = CheckState.Checked Then
                    cmplayer5.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                End If
                If ViewReprod6.CheckState = CheckState.Checked Then
                    cmplayer6.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                End If
                If ViewReprod7.CheckState = CheckState.Checked Then
                    cmplayer7.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                End If
                If ViewReprod8.CheckState = CheckState.Checked Then
                    cmplayer8.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                End If

                If ViewReprod1.CheckState = CheckState.Checked Then
                    cmplayer1.Visible = True
                End If
                cmplayer2.Visible = False
                cmplayer3.Visible = False
                cmplayer4.Visible = False
                cmplayer5.Visible = False
                cmplayer6.Visible = False
                cmplayer7.Visible = False
                cmplayer8.Visible = False

                If ViewReprod1.CheckState = CheckState.Checked Then
                    ChordsDJList1.Visible = True
                    ChordsDJList1.Dock = DockStyle.Bottom
                End If
                ChordsDJList2.Visible = False
                ChordsDJList3.Visible = False
                ChordsDJList4.Visible = False
                ChordsDJList5.Visible = False
                ChordsDJList6.Visible = False
                ChordsDJList7.Visible = False
                ChordsDJList8.Visible = False

                If ViewReprod1.CheckState = CheckState.Checked Then
                    ' A ViewRPlayer1 value of "Active", in any letter case, collapses group 1 to
                    ' zero size. Any other value gives it 217 by 195.
                    If My.Settings.ViewRPlayer1 = "Active" Then
                        PlayerGroup1.Size = New System.Drawing.Size(0, 0)
                    Else
                        PlayerGroup1.Size = New System.Drawing.Size(217, 195)
                    End If
                End If

                If ViewReprod1.CheckState = CheckState.Checked Then
                    PlayerGroup1.Location = New System.Drawing.Point(326, 155)
                    ' The width and height boxes echo the size just applied, for example 217 and
                    ' 195, or 0 and 0 when the group is collapsed.
                    playerW1.Text = PlayerGroup1.Width
                    playerH1.Text = PlayerGroup1.Height
                End If
                PlayerGroup2.Size = New System.Drawing.Size(0, 0)
                PlayerGroup3.Size = New System.Drawing.Size(0, 0)
                PlayerGroup4.Size = New System.Drawing.Size(0, 0)
                PlayerGroup5.Size = New System.Drawing.Size(0, 0)
                PlayerGroup6.Size = New System.Drawing.Size(0, 0)
                PlayerGroup7.Size = New System.Drawing.Size(0, 0)
                PlayerGroup8.Size = New System.Drawing.Size(0, 0)

            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' For each checked slot whose trackbar is below 100, that slot's timer starts; slots 1 to 8
    ''' map to Timer33 to Timer40. Slot 1 reads its trackbar from CreatePic15, while slots 2 to 8
    ''' use trackbars on this form. A slot that is unchecked or already at 100 starts nothing.
    ''' </summary>
    Private Sub PictureSzMode1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VolumePlayersOn.Click
        Try
            If ViewReprod1.CheckState = CheckState.Checked Then
                If CreatePic15.TrackBar1.Value < 100 Then
                    Timer33.Start()
                End If
            End If

            If ViewReprod2.CheckState = CheckState.Checked Then
                If TrackBar2.Value < 100 Then
                    Timer34.Start()
                End If
            End If

            If ViewReprod3.CheckState = CheckState.Checked Then
                If TrackBar3.Value < 100 Then
                    Timer35.Start()
                End If
            End If

            If ViewReprod4.CheckState = CheckState.Checked Then
                If TrackBar4.Value < 100 Then
                    Timer36.Start()
                End If
            End If

            If ViewReprod5.CheckState = CheckState.Checked Then
                If TrackBar5.Value < 100 Then
                    Timer37.Start()
                End If
            End If

            If ViewReprod6.CheckState = CheckState.Checked Then
                If TrackBar6.Value < 100 Then
                    Timer38.Start()
                End If
            End If

            If ViewReprod7.CheckState = CheckState.Checked Then
                If TrackBar7.Value < 100 Then
                    Timer39.Start()
                End If
            End If

            If ViewReprod8.CheckState = CheckState.Checked Then
                If TrackBar8.Value < 100 Then
                    Timer40.Start()
                End If
            End If

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' This is the off counterpart with the opposite bound. For each checked slot whose trackbar is
    ''' above 0, the player's volume is first set to the trackbar value, and then that slot's timer
    ''' starts; slots 1 to 8 map to Timer25 to Timer32. A trackbar at 0 leaves the volume untouched.
    ''' </summary>
    Private Sub PictureSzMode2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VolumePlayersOff.Click
        Try
            If ViewReprod1.CheckState = CheckState.Checked Then
                If CreatePic15.TrackBar1.Value > 0 Then
                    cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
                    Timer25.Start()
                End If
            End If
            If ViewReprod2.CheckState = CheckState.Checked Then
                If TrackBar2.Value > 0 Then
                    cmplayer2.settings.volume = TrackBar2.Value
                    Timer26.Start()
                End If
            End If
            If ViewReprod3.CheckState = CheckState.Checked Then
                If TrackBar3.Value > 0 Then
                    cmplayer3.settings.volume = TrackBar3.Value
                    Timer27.Start()
                End If
            End If
            If ViewReprod4.CheckState = CheckState.Checked Then
                If TrackBar4.Value > 0 Then
                    cmplayer4.settings.volume = TrackBar4.Value
                    Timer28.Start()
                End If
            End If
            If ViewReprod5.CheckState = CheckState.Checked Then
                If TrackBar5.Value > 0 Then
                    cmplayer5.settings.volume = TrackBar5.Value
                    Timer29.Start()
                End If
            End If
            If ViewReprod6.CheckState = CheckState.Checked Then
                If TrackBar6.Value > 0 Then
                    cmplayer6.settings.volume = TrackBar6.Value
                    Timer30.Start()
                End If
            End If
            If ViewReprod7.CheckState = CheckState.Checked Then
                If TrackBar7.Value > 0 Then
                    cmplayer7.settings.volume = TrackBar7.Value
                    Timer31.Start()
                End If
            End If
            If ViewReprod8.CheckState = CheckState.Checked Then
                If TrackBar8.Value > 0 Then
                    cmplayer8.settings.volume = TrackBar8.Value
                    Timer32.Start()
                End If
            End If
        Catch
        End Try
    End Sub

    Private Sub ScreenPlayerCall_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScreenPlayerCall.CheckedChanged
        Try
            ' Checking sends playback to Screener's full-size media player and unchecks the
            ' collage and main-player extensions. The Menu form's matching item follows the state
            ' in both directions.
            If ScreenPlayerCall.CheckState = CheckState.Checked Then
                My.Forms.Menu.ScreenPlayerCall.CheckState = CheckState.Checked
                ExtToVidCollageChk.CheckState = CheckState.Unchecked
                ExtendToMainPlayer.CheckState = CheckState.Unchecked
            Else
                My.Forms.Menu.ScreenPlayerCall.CheckState = CheckState.Unchecked
            End If

            ' Only checking needs a playlist; unchecking always goes on. This is a text comparison,
            ' not a numeric one, so an empty box or "0" stops here while "5" or "12" go on; "-1"
            ' also stops because "-" sorts before "0".
            If MainListBoxQty.Text <= "0" And ScreenPlayerCall.CheckState = CheckState.Checked Then
                MsgBox("Add Selections to The Main Player Playlist" + vbCr + vbCr + "Añadir Selecciones al listado del Reproductor Principal", vbInformation, "Pelnelia")
            Else


                If ScreenPlayerCall.CheckState = CheckState.Checked Then
                    If Screener.Visible = False Then
                        Screener.Show()
                    End If

                    Screener.MainCmMediaPlayer.Visible = True
                    Screener.MainCmMediaPlayer.Dock = DockStyle.Fill

                    Screener.ScreenPic.Dock = DockStyle.None
                    Screener.ScreenPic.Visible = False
                    ' While the screen player is active, the picture and browser buttons are
                    ' disabled, so the player is the only thing Screener shows.
                    ScreenPictureCall.Enabled = False
                    ScreenBrowserCall.Enabled = False

                    ' The URL is copied from the main list's selected item only when ProgressBar15
                    ' is above 0. With nothing in progress, Screener's player is shown but gets no
                    ' source.
                    If ProgressBar15.Value > 0 Then
                        Screener.MainCmMediaPlayer.URL = MainListBox1.SelectedItem 'It syncs with play on screen
                    End If

                Else
                    ' Unchecking re-enables the picture and browser buttons that checking
                    ' disabled. Assigning Unchecked again here does not change the state, so no
                    ' further CheckedChanged is raised.
                    ScreenPlayerCall.CheckState = CheckState.Unchecked
                    ScreenPlayerCall.Enabled = True
                    ScreenPictureCall.Enabled = True
                    ScreenBrowserCall.Enabled = True

                End If
            End If
        Catch
        End Try
    End Sub

End Class

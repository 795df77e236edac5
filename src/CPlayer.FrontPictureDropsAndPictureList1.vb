' Handles file drops, picture selection, settings resets and a volume fade for the CPlayer form.
' Dropping files on a picture box or a picture list appends the dropped paths to the matching
' PictureListBox, selects the first item when nothing is selected, and copies the item count into
' the matching PiclistboxLbQty label. For the first list, that selection raises
' PictureListBox1_SelectedIndexChanged, which loads the chosen file into DjPicbox1.
' PictureListBox1 can also be filled from a saved text list: SavedPicList1_Click opens
' OpenFileDialog30, whose FileOk handler reads and cleans the lines before the click handler fixes
' the selection and count. Every handler catches and discards its own exceptions, so a failing
' step silently skips the rest of its Try block.
Imports System.IO

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

#Region " Old Browse"
    ''' <summary>
    ''' Reveals the toolbar icons, the player-view buttons and the main-menu selectors, then places
    ''' most of them in a single row. Controls made visible here but given no location, such as
    ''' IconProfSelect, cmChangeSz or the MainSel selectors, keep whatever position they already
    ''' had.
    ''' </summary>
    Sub ViewAllControls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewAllControls.Click
        Try
            PicContrlsIcon.Visible = True
            ViewAllFrontPictures.Visible = True
            PicWebPanel.Visible = True
            Functions.Visible = True
            tracksInf.Visible = True
            OpenMixingIcon.Visible = True
            SongFunctionAccessMnu.Visible = True
            AccessLocationSrc.Visible = True
            LoadAllWebPages.Visible = True
            ViewPlayNamesPnl.Visible = True
            PlayNamePanelAccess.Visible = True
            MovingIcons.Visible = True
            StopIconMoving.Visible = True
            CloseCollageM.Visible = True
            IconProfSelect.Visible = True
            IconSimpSelect.Visible = True
            cmChangeSz.Visible = True
            cmChangeSz2.Visible = True
            oneplayerview.Visible = True
            twoplayerview.Visible = True
            eightplayerview.Visible = True
            playbview1.Visible = True
            playbview2.Visible = True
            playbview3.Visible = True
            playbview4.Visible = True
            playbview5.Visible = True
            playbview6.Visible = True
            playbview7.Visible = True
            playbview8.Visible = True
            PicturesMainSel.Visible = True
            ConfigMainSel.Visible = True
            PlayersMainSel.Visible = True
            MiscMainSel.Visible = True
            HelpMainSel.Visible = True

            ' Every placed control sits at y = 4, and x grows from left to right in steps of
            ' roughly 24 to 30 pixels. For example, the first three picture icons land at 4, 28
            ' and 52.
            PicContrlsIcon.Location = New Point(4, 4)
            ViewAllFrontPictures.Location = New Point(28, 4)
            PicWebPanel.Location = New Point(52, 4)
            OpenMixingIcon.Location = New Point(182, 4)
            Functions.Location = New Point(131, 4)
            tracksInf.Location = New Point(158, 4)
            SongFunctionAccessMnu.Location = New Point(208, 4)
            oneplayerview.Location = New Point(283, 4)
            twoplayerview.Location = New Point(307, 4)
            eightplayerview.Location = New Point(331, 4)
            playbview1.Location = New Point(358, 4)
            playbview2.Location = New Point(386, 4)
            playbview3.Location = New Point(412, 4)
            playbview4.Location = New Point(442, 4)
            playbview5.Location = New Point(469, 4)
            playbview6.Location = New Point(498, 4)
            playbview7.Location = New Point(527, 4)
            playbview8.Location = New Point(555, 4)
            AccessLocationSrc.Location = New Point(632, 4)
            LoadAllWebPages.Location = New Point(658, 4)
            MovingIcons.Location = New Point(686, 4)
            StopIconMoving.Location = New Point(712, 4)
            PlayNamePanelAccess.Location = New Point(800, 4)
            ViewPlayNamesPnl.Location = New Point(823, 4)
            CloseCollageM.Location = New Point(849, 4)
            ' Timer367 is stopped only after all the controls above have been shown and moved. An
            ' exception earlier in the block skips this call and leaves the timer running.
            Timer367.Stop()
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region " Old SoundListBox "
    ''' <summary>
    ''' Appends every dropped path to SoundAssignListBox without checking the file type or looking
    ''' for duplicates, so dropping the same file twice lists it twice. If the drop holds no file
    ''' list, GetData returns Nothing and the For Each throws; the catch discards this and the list
    ''' is unchanged.
    ''' </summary>
    Sub SoundAssignListBox_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles SoundAssignListBox.DragDrop
        Try
            Dim str As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            Dim strI As String
            For Each strI In str
                SoundAssignListBox.Items.Add(strI)
            Next strI
            'select first item if there is no selected
            If SoundAssignListBox.SelectedIndex = "-1" Then
                SoundAssignListBox.SelectedIndex = "0"
            End If
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Offers a drop only when the dragged data holds a file list. For any other data the effect is
    ''' not changed here.
    ''' </summary>
    Sub SoundAssignListBox_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles SoundAssignListBox.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
                e.Effect = DragDropEffects.All
            End If
        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region " Old DJ Pictures"
    ''' <summary>
    ''' The first dropped path is shown in DjPicbox1 through ImageLocation. Then every dropped path,
    ''' the first one included, is appended to PictureListBox1. The list work has its own Try, so a
    ''' failure there leaves the picture already set.
    ''' </summary>
    Sub DjPicbox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DjPicbox1.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim source() As String = CType(e.Data.GetData(DataFormats.FileDrop), String())
                Dim target As String = source(0)
                DjPicbox1.ImageLocation = target
            End If

            Try
                Dim str As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
                Dim strI As String
                For Each strI In str
                    PictureListBox1.Items.Add(strI)
                Next strI
                'select first item if there is no selected

                If PictureListBox1.SelectedIndex = "-1" Then
                    ' When the list had no selection, selecting index 0 raises
                    ' PictureListBox1_SelectedIndexChanged. That handler loads item 0 into
                    ' DjPicbox1 and replaces the image set above. Item 0 is the first dropped file
                    ' only when the list was empty before the drop.
                    PictureListBox1.SelectedIndex = "0"
                End If

                ' The label shows the running total, not the number just dropped. For example, two
                ' files dropped onto a list of three give 5.
                PiclistboxLbQty1.Text = PictureListBox1.Items.Count


            Catch
            End Try

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same steps as DjPicbox1_DragDrop, applied to DjPicbox2, PictureListBox2 and
    ''' PiclistboxLbQty2.
    ''' </summary>
    Sub DjPicbox2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DjPicbox2.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim source() As String = CType(e.Data.GetData(DataFormats.FileDrop), String())
                ' source(0) throws when the file list is empty. The outer catch then takes over,
                ' so the list and its count are left untouched as well.
                Dim target As String = source(0)
                DjPicbox2.ImageLocation = target
            End If
            Try
                Dim str As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
                Dim strI As String
                For Each strI In str
                    PictureListBox2.Items.Add(strI)
                Next strI
                'select first item if there is no selected


                If PictureListBox2.SelectedIndex = "-1" Then
                    PictureListBox2.SelectedIndex = "0"
                End If

                ' The count is assigned from an Integer, and VB converts it to text for the label.
                PiclistboxLbQty2.Text = PictureListBox2.Items.Count
            Catch


            End Try
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Same steps as DjPicbox1_DragDrop, applied to the third picture box, list and count label.
    ''' </summary>
    Sub DjPicbox3_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DjPicbox3.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim source() As String = CType(e.Data.GetData(DataFormats.FileDrop), String())
                Dim target As String = source(0)
                DjPicbox3.ImageLocation = target
            End If
            Try
                Dim str As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
                Dim strI As String
                For Each strI In str
                    PictureListBox3.Items.Add(strI)
                Next strI
                'select first item if there is no selected

                If PictureListBox3.SelectedIndex = "-1" Then
                    PictureListBox3.SelectedIndex = "0"
                End If

                PiclistboxLbQty3.Text = PictureListBox3.Items.Count
            Catch

            End Try
        Catch ex As Exception

        End Try


    End Sub
    ''' <summary>
    ''' Same steps as DjPicbox1_DragDrop, applied to the fourth picture box, list and count label.
    ''' </summary>
    Sub DjPicbox4_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DjPicbox4.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim source() As String = CType(e.Data.GetData(DataFormats.FileDrop), String())
                Dim target As String = source(0)
                DjPicbox4.ImageLocation = target
            End If
            Try
                Dim str As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
                Dim strI As String
                For Each strI In str
                    PictureListBox4.Items.Add(strI)
                Next strI
                'select first item if there is no selected

                If PictureListBox4.SelectedIndex = "-1" Then
                    PictureListBox4.SelectedIndex = "0"
                End If

                PiclistboxLbQty4.Text = PictureListBox4.Items.Count
            Catch


            End Try
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Same steps as DjPicbox1_DragDrop, applied to the fifth picture box, list and count label.
    ''' </summary>
    Sub DjPicbox5_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DjPicbox5.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim source() As String = CType(e.Data.GetData(DataFormats.FileDrop), String())
                Dim target As String = source(0)
                DjPicbox5.ImageLocation = target
            End If
            Try
                Dim str As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
                Dim strI As String
                For Each strI In str
                    PictureListBox5.Items.Add(strI)
                Next strI
                'select first item if there is no selected

                If PictureListBox5.SelectedIndex = "-1" Then
                    PictureListBox5.SelectedIndex = "0"
                End If

                PiclistboxLbQty5.Text = PictureListBox5.Items.Count
            Catch
            End Try
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Same steps as DjPicbox1_DragDrop, applied to the sixth picture box, list and count label.
    ''' </summary>
    Sub DjPicbox6_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DjPicbox6.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim source() As String = CType(e.Data.GetData(DataFormats.FileDrop), String())
                Dim target As String = source(0)
                DjPicbox6.ImageLocation = target
            End If
            Try
                Dim str As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
                Dim strI As String
                For Each strI In str
                    PictureListBox6.Items.Add(strI)
                Next strI
                'select first item if there is no selected

                If PictureListBox6.SelectedIndex = "-1" Then
                    PictureListBox6.SelectedIndex = "0"
                End If

                PiclistboxLbQty6.Text = PictureListBox6.Items.Count
            Catch

            End Try
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Same steps as DjPicbox1_DragDrop, applied to the seventh picture box, list and count label.
    ''' </summary>
    Sub DjPicbox7_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DjPicbox7.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim source() As String = CType(e.Data.GetData(DataFormats.FileDrop), String())
                Dim target As String = source(0)
                DjPicbox7.ImageLocation = target
            End If
            Try
                Dim str As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
                Dim strI As String
                For Each strI In str
                    PictureListBox7.Items.Add(strI)
                Next strI
                'select first item if there is no selected

                If PictureListBox7.SelectedIndex = "-1" Then
                    PictureListBox7.SelectedIndex = "0"
                End If

                PiclistboxLbQty7.Text = PictureListBox7.Items.Count
            Catch

            End Try
        Catch ex As Exception

        End Try


    End Sub
    ''' <summary>
    ''' Same steps as DjPicbox1_DragDrop, applied to the eighth picture box, list and count label.
    ''' </summary>
    Sub DjPicbox8_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DjPicbox8.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim source() As String = CType(e.Data.GetData(DataFormats.FileDrop), String())
                Dim target As String = source(0)
                DjPicbox8.ImageLocation = target
            End If
            Try
                Dim str As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
                Dim strI As String
                For Each strI In str
                    PictureListBox8.Items.Add(strI)
                Next strI
                'select first item if there is no selected

                If PictureListBox8.SelectedIndex = "-1" Then
                    PictureListBox8.SelectedIndex = "0"
                End If
                PiclistboxLbQty8.Text = PictureListBox8.Items.Count
            Catch

            End Try
        Catch ex As Exception

        End Try


    End Sub
    ''' <summary>
    ''' The DragEnter handlers for picture boxes 2 to 8 all run the same test. A drop is offered
    ''' only when the data holds a file list.
    ''' </summary>
    Sub DjPicbox2_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DjPicbox2.DragEnter
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
                e.Effect = DragDropEffects.All
            End If
        Catch

        End Try
    End Sub
    Sub DjPicbox3_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DjPicbox3.DragEnter
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
                e.Effect = DragDropEffects.All
            End If
        Catch

        End Try

    End Sub
    Sub DjPicbox4_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DjPicbox4.DragEnter
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
                e.Effect = DragDropEffects.All
            End If
        Catch

        End Try

    End Sub
    Sub DjPicbox5_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DjPicbox5.DragEnter
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
                e.Effect = DragDropEffects.All
            End If
        Catch

        End Try

    End Sub
    Sub DjPicbox6_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DjPicbox6.DragEnter
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
                e.Effect = DragDropEffects.All
            End If
        Catch

        End Try

    End Sub
    Sub DjPicbox7_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DjPicbox7.DragEnter
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
                e.Effect = DragDropEffects.All
            End If
        Catch

        End Try

    End Sub
    Sub DjPicbox8_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DjPicbox8.DragEnter
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
                e.Effect = DragDropEffects.All
            End If
        Catch

        End Try

    End Sub
#End Region

#Region " Old Picture Player DragDrop"
    ''' <summary>
    ''' Dropping straight onto PictureListBox1 appends the paths as DjPicbox1_DragDrop does, but
    ''' does not set DjPicbox1's ImageLocation. The picture changes only through the selection
    ''' event, when nothing was selected before.
    ''' </summary>
    Sub PictureListBox1_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureListBox1.DragDrop
        Try

            Dim str As String() = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            Dim strI As String
            For Each strI In str
                PictureListBox1.Items.Add(strI)
            Next strI

            If PictureListBox1.SelectedIndex = "-1" Then
                PictureListBox1.SelectedIndex = "0"
            End If

            PiclistboxLbQty1.Text = PictureListBox1.Items.Count

        Catch

        End Try


    End Sub
    ''' <summary>
    ''' DragOver fires repeatedly while the cursor moves over the list, so the effect is
    ''' re-evaluated on every move.
    ''' </summary>
    Sub PictureListBox1_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureListBox1.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
                e.Effect = DragDropEffects.All
            End If
        Catch

        End Try

    End Sub
#End Region

    ''' <summary>
    ''' While MainPlayListsRbtn on PictureFrameSizer is checked, Timer382 runs only between a mouse
    ''' press and its release on PictureListBox1, and sync is called at both ends of the press. With
    ''' the button unchecked, neither handler does anything.
    ''' </summary>
    Private Sub PictureListBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureListBox1.MouseDown
        Try
            If PictureFrameSizer.MainPlayListsRbtn.Checked Then
                Timer382.Start()
                sync()
            End If
        Catch

        End Try

    End Sub
    Private Sub PictureListBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureListBox1.MouseUp

        Try
            If PictureFrameSizer.MainPlayListsRbtn.Checked Then
                Timer382.Stop()
                sync()
            End If
        Catch

        End Try

    End Sub
    Sub PictureListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureListBox1.SelectedIndexChanged
        Try
            ' The replaced image is kept so it can be disposed once the new one is in place.
            ' Image.FromFile holds its file open until the image is disposed, so this disposal
            ' releases the previous file.
            Dim oldImage As Image = DjPicbox1.Image
            DjPicbox1.ImageLocation = PictureListBox1.SelectedItem
            ' A missing or non-image path makes FromFile throw. ImageLocation has already changed
            ' by then, but the old image is not disposed and the label keeps its previous text.
            DjPicbox1.Image = Image.FromFile(PictureListBox1.SelectedItem)
            ' InitialImage and ErrorImage belong to the PictureBox itself, so they are excluded
            ' from disposal.
            If oldImage IsNot Nothing AndAlso oldImage IsNot DjPicbox1.InitialImage AndAlso oldImage IsNot DjPicbox1.ErrorImage Then oldImage.Dispose()

            CurrentFotoDisplaying.Text = PictureListBox1.SelectedItem

        Catch

        End Try

    End Sub
    ''' <summary>
    ''' Sets djpic17 to djpic24 to Nothing in memory only. There is no Save call here, so the
    ''' cleared values persist only if the settings are saved later.
    ''' </summary>
    Sub ResetSvedTexts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetSvedTexts.Click

        Try
            My.Settings.djpic17 = Nothing
            My.Settings.djpic18 = Nothing
            My.Settings.djpic19 = Nothing
            My.Settings.djpic20 = Nothing
            My.Settings.djpic21 = Nothing
            My.Settings.djpic22 = Nothing
            My.Settings.djpic23 = Nothing
            My.Settings.djpic24 = Nothing

        Catch
        End Try
    End Sub

    ' Timer 305 is the Volume Fade out timer for DJ cue Volume to fade out
    ' 
    Sub Timer305_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer305.Tick
        Try
            ' The interval is read again on every tick, so editing VolumeSliderTime changes the
            ' pace mid-fade. For example, "2" gives 2000 ms per one-step drop. A non-numeric value
            ' throws here; the interval is then left as it was and the decrement still runs.
            Try
                Timer305.Interval = CInt(VolumeSliderTime.Text) * 1000
            Catch
            End Try
            ' The slider and the player volume move together: each tick lowers MainTrackBar by one
            ' and copies its value to the player.
            MainTrackBar.Value -= 1
            MainMediaPlayer.settings.volume = MainTrackBar.Value

            ' The fade ends once the slider reaches 3 or below, and control passes to Timer351.
            ' For example, starting at 10 takes seven ticks, 9 down to 3. With VolumeSliderTime
            ' set to "2", the first tick comes after whatever interval was set before the timer
            ' started, and the other six come 2000 ms apart.
            If MainTrackBar.Value <= 3 Then
                Timer351.Start()
                Timer305.Stop()

            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Blanks djpic1 to djpic8 with empty strings and saves at once, unlike ResetSvedTexts_Click,
    ''' which neither saves nor uses empty strings. A confirmation box then follows.
    ''' </summary>
    Private Sub Button2_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetPicCol1.Click
        Try
            My.Settings.djpic1 = ""

            My.Settings.djpic2 = ""
            My.Settings.djpic3 = ""
            My.Settings.djpic4 = ""
            My.Settings.djpic5 = ""
            My.Settings.djpic6 = ""
            My.Settings.djpic7 = ""
            My.Settings.djpic8 = ""
            My.Settings.Save()
            MsgBox("Reseted" & vbCr & "Reseteado", MsgBoxStyle.Information, "Pelnelia")
        Catch ex As Exception

        End Try
        End Sub
    ''' <summary>
    ''' ShowDialog returns only after the dialog closes. If the user picked a file,
    ''' OpenFileDialog30_FileOk has already filled the list by then. On Cancel the dialog's
    ''' properties are reset to their defaults. The selection and count steps run in both cases.
    ''' </summary>
    Private Sub SavedPicList1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SavedPicList1.Click
        Try
            If OpenFileDialog30.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog30.Reset()
            End If

            ' On an empty list, setting index 0 throws and the catch skips the count update. With
            ' items present, it raises PictureListBox1_SelectedIndexChanged, which shows item 0 in
            ' DjPicbox1.
            If PictureListBox1.SelectedIndex = "-1" Then
                PictureListBox1.SelectedIndex = "0"
            End If

            PiclistboxLbQty1.Text = PictureListBox1.Items.Count

        Catch


        End Try

    End Sub
    ''' <summary>
    ''' Runs when a file is accepted in OpenFileDialog30. It appends the file's lines to
    ''' PictureListBox1, drops the blank ones, and updates the count label.
    ''' </summary>
    Private Sub OpenFileDialog30_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog30.FileOk
        Try


            ' Create an instance of StreamReader to read from a file.
            Dim sr As New StreamReader(OpenFileDialog30.FileName)
            Dim s As String
            ' Read and display the lines from the file until the end 
            ' of the file is reached.
            Dim myarrayonfolder() As String
            ' The whole file is read and the reader is closed before the list is touched, so the
            ' file is not held open during the list work. A read failure goes straight to the
            ' catch with nothing added.
            s = sr.ReadToEnd()
            sr.Close()
            ' Lines are split on carriage return and on line feed. The empty pieces this leaves
            ' are removed by the blank check below.
            myarrayonfolder = s.Split(Chr(13), Chr(10))


            ' All pieces, blank ones included, are added first and then cleaned in place by the
            ' loop below.
            PictureListBox1.Items.AddRange(myarrayonfolder)
            Dim strignn As String = ""
            ' The loop runs backward so that RemoveAt never shifts an index that has not been
            ' visited yet. It covers the whole list, so blank entries that were present before
            ' this load are removed too. For example, "a.jpg" CR LF "b.jpg" CR LF splits into
            ' a.jpg, empty, b.jpg, empty, empty; all five are added, the three empty ones are
            ' removed, and two remain.
            For i As Integer = PictureListBox1.Items.Count - 1 To 0 Step -1
                If PictureListBox1.Items(i).ToString().Trim().Length = 0 Then
                    PictureListBox1.Items.RemoveAt(i)
                Else
                    ' A non-blank item is kept only when its text contains strignn.
                    If PictureListBox1.Items(i).ToString().IndexOf(strignn) <= -1 Then
                        PictureListBox1.Items.RemoveAt(i)
                    End If
                End If
            Next

            ' The label shows the list's total after cleaning, including any entries that were
            ' there before this file was loaded.
            PiclistboxLbQty1.Text = PictureListBox1.Items.Count

        Catch
        End Try
    End Sub
End Class

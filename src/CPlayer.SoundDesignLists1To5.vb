' Option Compare Text makes string comparisons in this file case-insensitive. The handlers serve a
' media form's picture and sound lists. Each of the five sound lists, CreateListBox1 to 5, is
' paired with a SelQty count box, a MutePlayer box, a SoundMediaTrackBar volume slider and two
' timers. Dropping files appends their paths and refreshes the count box. A double-click picks an
' item, either the selected one or a random one when PlayInRndmMode is checked, loads it into that
' list's media player and starts the timers. If that throws, the Catch moves one item on or stops
' the timers, which is why the count box must stay in step with the list. The other handlers save
' and restore a picture-list index for the checked PlayerFS box, show the options panels, keep the
' photo and index-song function boxes exclusive, and pass a chosen file to SetGroupBackground.
Option Compare Text

Imports System
Imports System.DateTime
Imports System.Runtime.InteropServices.Marshal
Imports System.Runtime.InteropServices
Imports System.Security
Imports System.Security.Permissions
Imports System.IO.Ports
Imports System.IO.File
Imports System.Drawing.Printing
Imports System.Net.Sockets
Imports Microsoft.Win32

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing happens unless PchkActivatebox2 is checked; otherwise the user gets a two-language
    ''' notice and the method returns. PlayerFS1b to PlayerFS8b map in order to PictureListBox9 to
    ''' PictureListBox16.
    ''' </summary>
    Public Sub PictureReprogramBtn2_Click(sender As Object, e As EventArgs) Handles PictureReprogramBtn2.Click
        Try

            If PchkActivatebox2.CheckState = CheckState.Unchecked Then
                MsgBox("Activate Function." & Chr(13) & "Activar la Función.", MsgBoxStyle.Information, "Pelnelia") : Exit Sub
            End If

            ' The branches form an ElseIf chain, so only the first checked PlayerFS box is
            ' handled. For example, with PlayerFS3b checked and PictureListBox11 on index 4,
            ' PicSaverPrev3b becomes 4 and is saved to disk. SongTransits2 then shows
            ' PicSaverPrev3, and the list is set back to 4.
            If PlayerFS1b.CheckState = CheckState.Checked Then
                My.Settings.PicSaverPrev1b = PictureListBox9.SelectedIndex
                ' Save is called straight after the assignment, so the index is stored even if a
                ' later step throws.
                My.Settings.Save()
                SongTransits2.Text = My.Settings.PicSaverPrev1

                PictureListBox9.SelectedIndex = My.Settings.PicSaverPrev1b


            ElseIf PlayerFS2b.CheckState = CheckState.Checked Then
                My.Settings.PicSaverPrev2b = PictureListBox10.SelectedIndex
                My.Settings.Save()
                SongTransits2.Text = My.Settings.PicSaverPrev2

                PictureListBox10.SelectedIndex = My.Settings.PicSaverPrev2b


            ElseIf PlayerFS3b.CheckState = CheckState.Checked Then
                My.Settings.PicSaverPrev3b = PictureListBox11.SelectedIndex
                My.Settings.Save()
                SongTransits2.Text = My.Settings.PicSaverPrev3

                PictureListBox11.SelectedIndex = My.Settings.PicSaverPrev3b


            ElseIf PlayerFS4b.CheckState = CheckState.Checked Then
                My.Settings.PicSaverPrev4b = PictureListBox12.SelectedIndex
                My.Settings.Save()
                SongTransits2.Text = My.Settings.PicSaverPrev4

                PictureListBox12.SelectedIndex = My.Settings.PicSaverPrev4b


            ElseIf PlayerFS5b.CheckState = CheckState.Checked Then
                My.Settings.PicSaverPrev5b = PictureListBox13.SelectedIndex
                My.Settings.Save()
                SongTransits2.Text = My.Settings.PicSaverPrev5

                PictureListBox13.SelectedIndex = My.Settings.PicSaverPrev5b


            ElseIf PlayerFS6b.CheckState = CheckState.Checked Then
                My.Settings.PicSaverPrev6b = PictureListBox14.SelectedIndex
                My.Settings.Save()
                SongTransits2.Text = My.Settings.PicSaverPrev6

                PictureListBox14.SelectedIndex = My.Settings.PicSaverPrev6b


            ElseIf PlayerFS7b.CheckState = CheckState.Checked Then
                My.Settings.PicSaverPrev7b = PictureListBox15.SelectedIndex
                My.Settings.Save()
                SongTransits2.Text = My.Settings.PicSaverPrev7

                PictureListBox15.SelectedIndex = My.Settings.PicSaverPrev7b

            ElseIf PlayerFS8b.CheckState = CheckState.Checked Then
                My.Settings.PicSaverPrev8b = PictureListBox16.SelectedIndex
                My.Settings.Save()
                SongTransits2.Text = My.Settings.PicSaverPrev8

                PictureListBox16.SelectedIndex = My.Settings.PicSaverPrev8b

            End If

            ' This step runs whichever slot was handled, and also when no PlayerFS box is checked.
            ' If player1 throws, the timers are not started and cmplayer1 and Pause1 stay hidden.
            ' The inner Try swallows the error.
            If StartPlayer.CheckState = CheckState.Checked Then

                Try

                    player1()
                    Timer1.Start()
                    Timer7.Start()
                    cmplayer1.Visible = True
                    Pause1.Visible = True

                Catch : End Try

            End If

        Catch : End Try
    End Sub

    ''' <summary>
    ''' Enlarges OptionsFillOptionsPanel to 868 by 605 and shows it together with the compute,
    ''' reminder, SMTP help and email areas. Nothing in this handler hides them again.
    ''' </summary>
    Public Sub actionsPbtn2_Click(sender As Object, e As EventArgs) Handles actionsPbtn2.Click
        Try


            OptionsFillOptionsPanel.Size = New Size(868, 605)

            OptionsFillOptionsPanel.Visible = True
            CompterDoPanel.Visible = True
            RemindmeGroupBox1.Visible = True
            SmtpHelpGroupBox.Visible = True
            emailbox1.Visible = True

        Catch : End Try


    End Sub

    ''' <summary>
    ''' Keeps the function boxes exclusive. Checking this box disables the date-time, song and
    ''' index-song boxes. Unchecking it re-enables all four, so any one of them can be chosen next.
    ''' </summary>
    Public Sub PhotoFunctionsCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles PhotoFunctionsCheckBox.CheckedChanged
        Try
            If PhotoFunctionsCheckBox.Checked = True Then
                DateTimeFunctionsCheckBox.Enabled = False
                DateTimeFunctionsCheckBox.Enabled = False
                SongFunctionsCheckBox.Enabled = False
                IndexSongFunctionsCheckbox.Enabled = False
            Else
                DateTimeFunctionsCheckBox.Enabled = True
                PhotoFunctionsCheckBox.Enabled = True
                IndexSongFunctionsCheckbox.Enabled = True
                DateTimeFunctionsCheckBox.Enabled = True
                SongFunctionsCheckBox.Enabled = True
            End If

        Catch : End Try


    End Sub

    ''' <summary>
    ''' Mirrors the photo handler. Checking index-song mode locks out the date-time, photo and song
    ''' boxes, and unchecking it restores all of them.
    ''' </summary>
    Public Sub IndexSongFunctionsCheckbox_CheckedChanged(sender As Object, e As EventArgs) Handles IndexSongFunctionsCheckbox.CheckedChanged
        Try
            If IndexSongFunctionsCheckbox.Checked = True Then
                DateTimeFunctionsCheckBox.Enabled = False
                DateTimeFunctionsCheckBox.Enabled = False
                PhotoFunctionsCheckBox.Enabled = False
                SongFunctionsCheckBox.Enabled = False
            Else
                DateTimeFunctionsCheckBox.Enabled = True
                PhotoFunctionsCheckBox.Enabled = True
                IndexSongFunctionsCheckbox.Enabled = True
                DateTimeFunctionsCheckBox.Enabled = True
                SongFunctionsCheckBox.Enabled = True
            End If

        Catch : End Try


    End Sub

    ''' <summary>
    ''' Runs on PicQuick1 clicks, and only while ViewReprod1 is checked. The filter accepts any file
    ''' type. The chosen path is handed with PlayerGroup1 to SetGroupBackground.
    ''' </summary>
    Public Sub timereset1_Click(sender As Object, e As EventArgs) Handles PicQuick1.Click
        Try

            If ViewReprod1.CheckState = CheckState.Checked Then

                OpenFileDialog1.Title = "Pelnelia"
                OpenFileDialog1.Filter = ("All Files |*.*")
                ' Cancelling resets the dialog's properties to their defaults before returning, so
                ' no earlier file name is carried into the next use.
                If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    Me.OpenFileDialog1.Reset()
                    Exit Sub
                End If

                SetGroupBackground(PlayerGroup1, OpenFileDialog1.FileName)

            End If

        Catch : End Try


    End Sub


    ''' <summary>
    ''' Uses two paths. With PictureFrameSizer's PopOutVideoInt checked, the item is loaded into
    ''' CreatePic1's CoverPageMediaPlayer and the method exits early. Otherwise it only sets the
    ''' selection and starts Timer110 and Timer118; no URL is set in this handler.
    ''' </summary>
    Public Sub CreateListBox1_DoubleClick(sender As Object, e As EventArgs) Handles CreateListBox1.DoubleClick
        Try

            If PictureFrameSizer.PopOutVideoInt.CheckState = CheckState.Checked Then

                If CreateListBox1.SelectedIndex < 0 Then Exit Sub
                ' Clearing MutePlayer1 comes before anything is loaded, so a throw later in this
                ' handler still leaves the box unchecked.
                MutePlayer1.CheckState = CheckState.Unchecked

                If PlayInRndmMode.CheckState = CheckState.Checked Then
                    Dim i As Integer
                    ' Seeding from a fresh Guid's hash gives each double-click its own sequence,
                    ' even for clicks that come close together.
                    Dim rnd As Random = New Random(Guid.NewGuid().GetHashCode())
                    ' SelQty1.Text is converted to Integer and is the exclusive upper bound; with
                    ' 5 items the pick is 0 to 4. Text that is not a number throws, and so does an
                    ' index past the end of the list; either sends control to the Catch. This
                    ' holds only while the drop handler keeps the count equal to Items.Count.
                    i = rnd.Next(0, SelQty1.Text)
                    CreateListBox1.SelectedIndex = i
                    ' The volume is set before the URL, so the new item starts at
                    ' SoundMediaTrackBar1's level.
                    CreatePic1.CoverPageMediaPlayer.settings.volume = SoundMediaTrackBar1.Value
                ' SelectedItem is a dropped file path, so it is used directly as the player's URL.
                CreatePic1.CoverPageMediaPlayer.URL = CreateListBox1.SelectedItem
                Timer110.Start()
                Timer118.Start()
            Else
                CreatePic1.CoverPageMediaPlayer.settings.volume = SoundMediaTrackBar1.Value
                CreatePic1.CoverPageMediaPlayer.URL = CreateListBox1.SelectedItem
                Timer110.Start()
                Timer118.Start()
            End If

            ' Leaving here keeps the pop-out path from falling through to the path below, which
            ' would start the timers a second time.
            Exit Sub


        End If


            ' Without pop-out mode the same selection and random-pick rules apply, but the item is
            ' not loaded here.
            If CreateListBox1.SelectedIndex < 0 Then Exit Sub
            MutePlayer1.CheckState = CheckState.Unchecked

        If PlayInRndmMode.CheckState = CheckState.Checked Then
            Dim i As Integer
            Dim rnd As Random = New Random(Guid.NewGuid().GetHashCode())
            ' This is the same bound as above. With 3 items the random index is 0, 1 or 2.
            i = rnd.Next(0, SelQty1.Text)
            CreateListBox1.SelectedIndex = i
            Timer110.Start()
            Timer118.Start()
        Else
            Timer110.Start()
            Timer118.Start()
        End If

        Catch

            ' Reached when anything above throws. Instead of retrying the same item it moves one
            ' item on, and with an empty list or no next item it stops both timers.
            If PictureFrameSizer.PopOutVideoInt.CheckState = CheckState.Checked Then

                ' Worked example: with 3 items at index 1, the test 1 + 1 < 3 passes and item 2 is
                ' loaded. At index 2 the test 3 < 3 fails and both timers stop. Val returns 0 for
                ' count text that is not a number, and that also stops them.
                If Val(SelQty1.Text) > 0 AndAlso CreateListBox1.SelectedIndex + 1 < CreateListBox1.Items.Count Then
                    CreateListBox1.SelectedIndex += 1
                    CreatePic1.CoverPageMediaPlayer.settings.volume = SoundMediaTrackBar1.Value
                    CreatePic1.CoverPageMediaPlayer.URL = CreateListBox1.SelectedItem
                    Timer110.Start()
                    Timer118.Start()
                Else
                    Timer110.Stop()
                    Timer118.Stop()
                End If

            ElseIf Val(SelQty1.Text) > 0 AndAlso CreateListBox1.SelectedIndex + 1 < CreateListBox1.Items.Count Then
                CreateListBox1.SelectedIndex += 1
                Timer110.Start()
                Timer118.Start()
            Else
                Timer110.Stop()
                Timer118.Stop()
            End If

        End Try

    End Sub

    Public Sub CreateListBox1_DragDrop(sender As Object, e As DragEventArgs) Handles CreateListBox1.DragDrop
        Try

            ' With autoconvert True, GetData returns the dropped paths as a string array. They are
            ' appended in order; duplicates are kept and existing entries are never replaced.
            Dim files() As String = e.Data.GetData(DataFormats.FileDrop, True)

            For Each loadfile As String In files
                CreateListBox1.Items.Add(loadfile)
            Next

            ' The count box is refreshed after every drop because the double-click's random pick
            ' and its Catch both read it.
            SelQty1.Text = CreateListBox1.Items.Count

            ' Selects the first item only when nothing is selected, so a drop onto a list that
            ' already has a selection keeps that selection. The string literals are converted to
            ' numbers for both the test and the assignment.
            If CreateListBox1.SelectedIndex = "-1" Then CreateListBox1.SelectedIndex = "0"

        Catch : End Try

    End Sub

    ''' <summary>
    ''' Setting an effect here is what lets the list accept the drop and raise DragDrop. Data that
    ''' carries no file paths gets no effect from this handler.
    ''' </summary>
    Public Sub CreateListBox1_DragOver(sender As Object, e As DragEventArgs) Handles CreateListBox1.DragOver
        Try

            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If

        Catch : End Try

    End Sub

    ''' <summary>
    ''' Works like list 1's pop-out path, but always loads into PLAYLISTCOLOR's
    ''' AxWindowsMediaPlayer1. It uses SoundMediaTrackBar2, SelQty2, MutePlayer2, Timer111 and
    ''' Timer119.
    ''' </summary>
    Public Sub CreateListBox2_DoubleClick(sender As Object, e As EventArgs) Handles CreateListBox2.DoubleClick
        Try


            If CreateListBox2.SelectedIndex < 0 Then Exit Sub
        MutePlayer2.CheckState = CheckState.Unchecked
            If PlayInRndmMode.CheckState = CheckState.Checked Then
                Dim i As Integer
                Dim rnd As Random = New Random(Guid.NewGuid().GetHashCode())
                ' SelQty2 is the exclusive bound; a count of 4 gives an index from 0 to 3.
                i = rnd.Next(0, SelQty2.Text)
                CreateListBox2.SelectedIndex = i
                PLAYLISTCOLOR.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar2.Value
            PLAYLISTCOLOR.AxWindowsMediaPlayer1.URL = CreateListBox2.SelectedItem
            Timer111.Start()
            Timer119.Start()
        Else
            PLAYLISTCOLOR.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar2.Value
            PLAYLISTCOLOR.AxWindowsMediaPlayer1.URL = CreateListBox2.SelectedItem
            Timer111.Start()
            Timer119.Start()
        End If

        Catch

            ' If playing fails, this moves one item on and plays it. An empty list, or no next
            ' item, stops Timer111 and Timer119.
            If Val(SelQty2.Text) > 0 AndAlso CreateListBox2.SelectedIndex + 1 < CreateListBox2.Items.Count Then
                ' In the Catch the volume is reapplied before the move, and the URL is set after
                ' it, so the next item plays at the slider's level.
                PLAYLISTCOLOR.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar2.Value
                ' The unary plus leaves this an ordinary increment by one.
                CreateListBox2.SelectedIndex += +1
                PLAYLISTCOLOR.AxWindowsMediaPlayer1.URL = CreateListBox2.SelectedItem
                Timer111.Start()
                Timer119.Start()
            Else
                Timer111.Stop()
                Timer119.Stop()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Appends the dropped paths to list 2, updates SelQty2 to the new count, and selects item 0
    ''' only if nothing was selected.
    ''' </summary>
    Public Sub CreateListBox2_DragDrop(sender As Object, e As DragEventArgs) Handles CreateListBox2.DragDrop
        Try

            Dim files() As String = e.Data.GetData(DataFormats.FileDrop, True)

            For Each loadfile As String In files
                CreateListBox2.Items.Add(loadfile)
            Next

            SelQty2.Text = CreateListBox2.Items.Count

            If CreateListBox2.SelectedIndex = "-1" Then CreateListBox2.SelectedIndex = "0"

        Catch : End Try

    End Sub

    ''' <summary>
    ''' Lets file drops onto list 2 reach the DragDrop handler above.
    ''' </summary>
    Public Sub CreateListBox2_DragOver(sender As Object, e As DragEventArgs) Handles CreateListBox2.DragOver
        Try

            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If

        Catch : End Try

    End Sub

    ''' <summary>
    ''' Same flow as list 2, with CreatePic11's AxWindowsMediaPlayer1, SoundMediaTrackBar3, SelQty3,
    ''' MutePlayer3, Timer112 and Timer120.
    ''' </summary>
    Public Sub CreateListBox3_DoubleClick(sender As Object, e As EventArgs) Handles CreateListBox3.DoubleClick
        Try


            If CreateListBox3.SelectedIndex < 0 Then Exit Sub
            MutePlayer3.CheckState = CheckState.Unchecked
        If PlayInRndmMode.CheckState = CheckState.Checked Then
            Dim i As Integer
            Dim rnd As Random = New Random(Guid.NewGuid().GetHashCode())
            ' With SelQty3 at 6, the random index is from 0 to 5.
            i = rnd.Next(0, SelQty3.Text)
            CreateListBox3.SelectedIndex = i
            CreatePic11.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar3.Value
            CreatePic11.AxWindowsMediaPlayer1.URL = CreateListBox3.SelectedItem
            Timer112.Start()
            Timer120.Start()
        Else
            CreatePic11.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar3.Value
            CreatePic11.AxWindowsMediaPlayer1.URL = CreateListBox3.SelectedItem
            Timer112.Start()
            Timer120.Start()
        End If

        Catch

            ' If playing fails, this moves one item on. An empty list, or no next item, stops both
            ' timers.
            If Val(SelQty3.Text) > 0 AndAlso CreateListBox3.SelectedIndex + 1 < CreateListBox3.Items.Count Then
                CreatePic11.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar3.Value
                CreateListBox3.SelectedIndex += +1
                CreatePic11.AxWindowsMediaPlayer1.URL = CreateListBox3.SelectedItem
                Timer112.Start()
                Timer120.Start()
            Else
                Timer112.Stop()
                Timer120.Stop()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Keeps SelQty3 equal to the item count after each drop; the double-click above depends on
    ''' that value.
    ''' </summary>
    Public Sub CreateListBox3_DragDrop(sender As Object, e As DragEventArgs) Handles CreateListBox3.DragDrop
        Try

            Dim files() As String = e.Data.GetData(DataFormats.FileDrop, True)

            For Each loadfile As String In files
                CreateListBox3.Items.Add(loadfile)
            Next

            SelQty3.Text = CreateListBox3.Items.Count

            If CreateListBox3.SelectedIndex = "-1" Then CreateListBox3.SelectedIndex = "0"

        Catch : End Try

    End Sub

    ''' <summary>
    ''' Accepts only drags that carry file paths, so list 3 receives nothing else by drop.
    ''' </summary>
    Public Sub CreateListBox3_DragOver(sender As Object, e As DragEventArgs) Handles CreateListBox3.DragOver
        Try

            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If

        Catch : End Try

    End Sub

    ''' <summary>
    ''' Same flow as list 2, with CreatePic12's AxWindowsMediaPlayer1, SoundMediaTrackBar4, SelQty4,
    ''' MutePlayer4, Timer113 and Timer121.
    ''' </summary>
    Public Sub CreateListBox4_DoubleClick(sender As Object, e As EventArgs) Handles CreateListBox4.DoubleClick
        Try


            If CreateListBox4.SelectedIndex < 0 Then Exit Sub
            MutePlayer4.CheckState = CheckState.Unchecked
        If PlayInRndmMode.CheckState = CheckState.Checked Then
            Dim i As Integer
            Dim rnd As Random = New Random(Guid.NewGuid().GetHashCode())
            i = rnd.Next(0, SelQty4.Text)
            CreateListBox4.SelectedIndex = i
            CreatePic12.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar4.Value
            CreatePic12.AxWindowsMediaPlayer1.URL = CreateListBox4.SelectedItem
            Timer113.Start()
            Timer121.Start()
        Else
            CreatePic12.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar4.Value
            CreatePic12.AxWindowsMediaPlayer1.URL = CreateListBox4.SelectedItem
            Timer113.Start()
            Timer121.Start()
        End If

        Catch

            ' If playing fails, this moves one item on. An empty list, or no next item, stops both
            ' timers.
            If Val(SelQty4.Text) > 0 AndAlso CreateListBox4.SelectedIndex + 1 < CreateListBox4.Items.Count Then
                CreatePic12.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar4.Value
                CreateListBox4.SelectedIndex += +1
                CreatePic12.AxWindowsMediaPlayer1.URL = CreateListBox4.SelectedItem
                Timer113.Start()
                Timer121.Start()
            Else
                Timer113.Stop()
                Timer121.Stop()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Appends the paths to list 4 and refreshes SelQty4. Dropping onto an empty list selects the
    ''' first new item.
    ''' </summary>
    Public Sub CreateListBox4_DragDrop(sender As Object, e As DragEventArgs) Handles CreateListBox4.DragDrop
        Try

            Dim files() As String = e.Data.GetData(DataFormats.FileDrop, True)

            For Each loadfile As String In files
                CreateListBox4.Items.Add(loadfile)
            Next

            SelQty4.Text = CreateListBox4.Items.Count

            If CreateListBox4.SelectedIndex = "-1" Then CreateListBox4.SelectedIndex = "0"

        Catch : End Try

    End Sub

    Public Sub CreateListBox4_DragOver(sender As Object, e As DragEventArgs) Handles CreateListBox4.DragOver
        Try

            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If

        Catch : End Try

    End Sub

    ''' <summary>
    ''' Same flow as list 2, with CreatePic13's AxWindowsMediaPlayer1, SoundMediaTrackBar5, SelQty5,
    ''' MutePlayer5, Timer114 and Timer122.
    ''' </summary>
    Public Sub CreateListBox5_DoubleClick(sender As Object, e As EventArgs) Handles CreateListBox5.DoubleClick
        Try


            If CreateListBox5.SelectedIndex < 0 Then Exit Sub
            MutePlayer5.CheckState = CheckState.Unchecked
        If PlayInRndmMode.CheckState = CheckState.Checked Then
            Dim i As Integer
            Dim rnd As Random = New Random(Guid.NewGuid().GetHashCode())
            i = rnd.Next(0, SelQty5.Text)
            CreateListBox5.SelectedIndex = i
            CreatePic13.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar5.Value
            CreatePic13.AxWindowsMediaPlayer1.URL = CreateListBox5.SelectedItem
            Timer114.Start()
            Timer122.Start()
        Else
            CreatePic13.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar5.Value
            CreatePic13.AxWindowsMediaPlayer1.URL = CreateListBox5.SelectedItem
            Timer114.Start()
            Timer122.Start()
        End If

        Catch

            ' If playing fails, this moves one item on. An empty list, or no next item, stops both
            ' timers.
            If Val(SelQty5.Text) > 0 AndAlso CreateListBox5.SelectedIndex + 1 < CreateListBox5.Items.Count Then
                CreatePic13.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar5.Value
                CreateListBox5.SelectedIndex += +1
                CreatePic13.AxWindowsMediaPlayer1.URL = CreateListBox5.SelectedItem
                Timer114.Start()
                Timer122.Start()
            Else
                Timer114.Stop()
                Timer122.Stop()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Appends the paths to list 5 and refreshes SelQty5. An existing selection is kept.
    ''' </summary>
    Public Sub CreateListBox5_DragDrop(sender As Object, e As DragEventArgs) Handles CreateListBox5.DragDrop
        Try

            Dim files() As String = e.Data.GetData(DataFormats.FileDrop, True)

            For Each loadfile As String In files
                CreateListBox5.Items.Add(loadfile)
            Next

            SelQty5.Text = CreateListBox5.Items.Count

            If CreateListBox5.SelectedIndex = "-1" Then CreateListBox5.SelectedIndex = "0"

        Catch : End Try

    End Sub

    ''' <summary>
    ''' Lets file drops onto list 5 reach its DragDrop handler.
    ''' </summary>
    Public Sub CreateListBox5_DragOver(sender As Object, e As DragEventArgs) Handles CreateListBox5.DragOver
        Try

            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If

        Catch : End Try

    End Sub

End Class

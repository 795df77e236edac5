' Drives four video outputs from one selection form. Each numbered set of buttons, checkboxes and
' sliders controls one window: CreatePic3, CreatePic17, PLAYLISTCOLOR or CreatePic9, each through
' its cmplayer1 control. Playlists live in PlayerControl.ListBox1 to ListBox5. Adding or clearing
' files updates a list box and writes its count into a VideosQty label, which the play handlers
' for lists 3 and 4 test before playing. Playing picks either the current selection (repeat
' checked) or a random entry, sets the player URL and the volume from the matching TrackBar, then
' enables the window's Timer5. Stop handlers undo this, also disabling a timer on this form and
' clearing and saving a soundsel setting. Every handler sits in a Try block, and most Catch blocks
' are empty.
Partial Public Class PelneliaSelect
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Plays list 3 in the CreatePic17 window. With RepeatVid3 checked it plays whatever ListBox3
    ''' already has selected; otherwise it selects a random entry and plays that. The volume is
    ''' copied from TrackBar3 at the moment of the click, and later slider moves reach the player
    ''' through TrackBar3_Scroll.
    ''' </summary>
    Private Sub VidPlay3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VidPlay3.Click

        Try
            ' Only a hidden window is shown and set to Normal, so a visible window keeps its
            ' state. A hidden window comes back Normal even while VidMax3 stays checked.
            If CreatePic17.Visible = False Then
                CreatePic17.Show()
                CreatePic17.WindowState = FormWindowState.Normal

            End If
            ' VideosQty3.Text is a string compared with a number, so VB converts it to a number
            ' first; text that does not convert throws and sends control to the Catch block. This
            ' label changes only through AddVideosArt3_Click and ClearPlayLst3_Click.
            If VideosQty3.Text > 0 Then
                ' The picture box is undocked and hidden before the player is docked to Fill, so
                ' the player gets the whole client area instead of sharing it.
                CreatePic17.CreatePictureBox1.Dock = DockStyle.None
                CreatePic17.CreatePictureBox1.Visible = False

                CreatePic17.cmplayer1.Dock = DockStyle.Fill
                CreatePic17.cmplayer1.Visible = True
                If RepeatVid3.CheckState = CheckState.Checked Then
                    CreatePic17.cmplayer1.URL = PlayerControl.ListBox3.SelectedItem
                    CreatePic17.cmplayer1.settings.volume = TrackBar3.Value
                    ' Update and Refresh repaint the player at once after the swap, and Focus
                    ' moves keyboard input to it.
                    CreatePic17.cmplayer1.Update()
                    CreatePic17.cmplayer1.Refresh()
                    CreatePic17.cmplayer1.Focus()
                Else
                    ' Seeding from a new Guid's hash gives each click its own seed, so two clicks
                    ' within the same clock tick do not draw the same index as they could with a
                    ' time-based seed.
                    Dim rnd = New Random(Guid.NewGuid().GetHashCode())
                    Dim gg = PlayerControl.ListBox3.Items.Count
                    ' Random.Next excludes its upper bound. With 5 items, Next(1, 6) returns 1 to
                    ' 5, so the index set below is 0 to 4. With 1 item it is always 1, giving
                    ' index 0. With 0 items setting index 0 throws, and the Catch block runs.
                    Dim aa = rnd.Next(1, gg + 1)
                    ' SelectedIndex is set before SelectedItem is read, so the highlighted entry
                    ' and the played file are the same.
                    PlayerControl.ListBox3.SelectedIndex = aa - 1
                    CreatePic17.cmplayer1.URL = PlayerControl.ListBox3.SelectedItem
                    CreatePic17.cmplayer1.settings.volume = TrackBar3.Value
                    CreatePic17.cmplayer1.Update()
                    CreatePic17.cmplayer1.Refresh()
                    CreatePic17.cmplayer1.Focus()
                End If

                ' The panels and their color are set only on this normal path; the Catch path
                ' leaves them and Timer5 as they were. Timer5 is enabled whether or not repeat is
                ' checked, so a play also undoes an earlier uncheck of RepeatVid3.
                CreatePic17.Panel1.Visible = True
                CreatePic17.Panel2.Visible = True
                CreatePic17.Panel3.Visible = True
                CreatePic17.Panel4.Visible = True

                CreatePic17.Panel1.BackColor = Color.DarkOrchid
                CreatePic17.Panel2.BackColor = Color.DarkOrchid
                CreatePic17.Panel3.BackColor = Color.DarkOrchid
                CreatePic17.Panel4.BackColor = Color.DarkOrchid
                CreatePic17.Timer5.Enabled = True
            Else
                MsgBox("Add Selections to the Playlist." + vbCr + vbCr + "Añadir Selecciones al Listado.", MsgBoxStyle.Information, "Pelnelia")

            End If
        Catch ex As Exception
            ' Recovery path: it repeats only the playback steps, without showing the window,
            ' swapping controls or touching panels. The random branch needs at least one item, so
            ' with an empty ListBox3 and repeat unchecked nothing happens.
            If RepeatVid3.CheckState = CheckState.Checked Then
                CreatePic17.cmplayer1.URL = PlayerControl.ListBox3.SelectedItem
                CreatePic17.cmplayer1.settings.volume = TrackBar3.Value
                CreatePic17.cmplayer1.Update()
                CreatePic17.cmplayer1.Refresh()
                CreatePic17.cmplayer1.Focus()
            ElseIf PlayerControl.ListBox3.Items.Count > 0 Then
                Dim rnd = New Random(Guid.NewGuid().GetHashCode())
                Dim gg = PlayerControl.ListBox3.Items.Count
                Dim aa = rnd.Next(1, gg + 1)
                PlayerControl.ListBox3.SelectedIndex = aa - 1
                CreatePic17.cmplayer1.URL = PlayerControl.ListBox3.SelectedItem
                CreatePic17.cmplayer1.settings.volume = TrackBar3.Value
                CreatePic17.cmplayer1.Update()
                CreatePic17.cmplayer1.Refresh()
                CreatePic17.cmplayer1.Focus()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Same flow as VidPlay3_Click for list 4, using VideosQty4, RepeatVid4 and TrackBar4 and
    ''' playing in the PLAYLISTCOLOR window. Unlike list 3, the panels are made visible but their
    ''' color is left unchanged.
    ''' </summary>
    Private Sub VidPlay4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VidPlay4.Click

        Try
            If PLAYLISTCOLOR.Visible = False Then
                PLAYLISTCOLOR.Show()
                PLAYLISTCOLOR.WindowState = FormWindowState.Normal
            End If

            ' Same string-to-number conversion as for VideosQty3; text that fails to convert leads
            ' to the Catch block.
            If VideosQty4.Text > 0 Then
                PLAYLISTCOLOR.CreatePictureBox1.Dock = DockStyle.None
                PLAYLISTCOLOR.CreatePictureBox1.Visible = False
                PLAYLISTCOLOR.cmplayer1.Dock = DockStyle.Fill
                PLAYLISTCOLOR.cmplayer1.Visible = True


                If RepeatVid4.CheckState = CheckState.Checked Then
                    PLAYLISTCOLOR.cmplayer1.URL = PlayerControl.ListBox4.SelectedItem
                    PLAYLISTCOLOR.cmplayer1.settings.volume = TrackBar4.Value
                    PLAYLISTCOLOR.cmplayer1.Update()
                    PLAYLISTCOLOR.cmplayer1.Refresh()
                    PLAYLISTCOLOR.cmplayer1.Focus()
                Else
                    Dim rnd = New Random(Guid.NewGuid().GetHashCode())
                    Dim gg = PlayerControl.ListBox4.Items.Count
                    ' Same range as for list 3. With 5 items, aa is 1 to 5 and the selected index
                    ' is 0 to 4.
                    Dim aa = rnd.Next(1, gg + 1)
                    PlayerControl.ListBox4.SelectedIndex = aa - 1
                    PLAYLISTCOLOR.cmplayer1.URL = PlayerControl.ListBox4.SelectedItem
                    PLAYLISTCOLOR.cmplayer1.settings.volume = TrackBar4.Value
                    PLAYLISTCOLOR.cmplayer1.Update()
                    PLAYLISTCOLOR.cmplayer1.Refresh()
                    PLAYLISTCOLOR.cmplayer1.Focus()
                End If


                PLAYLISTCOLOR.Panel1.Visible = True
                PLAYLISTCOLOR.Panel2.Visible = True
                PLAYLISTCOLOR.Panel3.Visible = True
                PLAYLISTCOLOR.Panel4.Visible = True

                ' Enabled on every successful play, including when RepeatVid4 is unchecked.
                PLAYLISTCOLOR.Timer5.Enabled = True
            Else
                MsgBox("Add Selections to the Playlist." + vbCr + vbCr + "Añadir Selecciones al Listado.", MsgBoxStyle.Information, "Pelnelia")
            End If
        Catch ex As Exception
            ' Same recovery as for list 3: the current selection when repeating, otherwise a
            ' random entry if the list has any.
            If RepeatVid4.CheckState = CheckState.Checked Then
                PLAYLISTCOLOR.cmplayer1.URL = PlayerControl.ListBox4.SelectedItem
                PLAYLISTCOLOR.cmplayer1.settings.volume = TrackBar4.Value
                PLAYLISTCOLOR.cmplayer1.Update()
                PLAYLISTCOLOR.cmplayer1.Refresh()
                PLAYLISTCOLOR.cmplayer1.Focus()
            ElseIf PlayerControl.ListBox4.Items.Count > 0 Then
                Dim rnd = New Random(Guid.NewGuid().GetHashCode())
                Dim gg = PlayerControl.ListBox4.Items.Count
                Dim aa = rnd.Next(1, gg + 1)
                PlayerControl.ListBox4.SelectedIndex = aa - 1
                PLAYLISTCOLOR.cmplayer1.URL = PlayerControl.ListBox4.SelectedItem
                PLAYLISTCOLOR.cmplayer1.settings.volume = TrackBar4.Value
                PLAYLISTCOLOR.cmplayer1.Update()
                PLAYLISTCOLOR.cmplayer1.Refresh()
                PLAYLISTCOLOR.cmplayer1.Focus()

            End If
        End Try

    End Sub


    ''' <summary>
    ''' Plays a random entry of ListBox5 in CreatePic9. It tests the list's own count rather than a
    ''' label, has no repeat branch, does not show the window, and its Catch is empty, so a failure
    ''' leaves the window as far as it got.
    ''' </summary>
    Private Sub VidPlay5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VidPlay5.Click

        Try
            If PlayerControl.ListBox5.Items.Count > 0 Then
                ' The table layout and the web browser are both undocked and hidden so the
                ' Fill-docked player has the client area to itself.
                CreatePic9.TableLayoutPanel1.Dock = DockStyle.None
                CreatePic9.TableLayoutPanel1.Visible = False

                CreatePic9.WebBrowser1.Dock = DockStyle.None
                CreatePic9.WebBrowser1.Visible = False

                CreatePic9.cmplayer1.Dock = DockStyle.Fill
                CreatePic9.cmplayer1.Visible = True
                Dim S As Integer
                Dim rnd = New Random(Guid.NewGuid().GetHashCode())
                ' Next(0, n) excludes n, so with 3 items S is 0, 1 or 2, always a valid index. The
                ' Count > 0 test above keeps the range from being empty.
                S = rnd.Next(0, PlayerControl.ListBox5.Items.Count)
                PlayerControl.ListBox5.SelectedIndex = S
                CreatePic9.cmplayer1.URL = PlayerControl.ListBox5.SelectedItem
                CreatePic9.cmplayer1.settings.volume = TrackBar5.Value

                CreatePic9.Panel1.Visible = True
                CreatePic9.Panel2.Visible = True
                CreatePic9.Panel3.Visible = True
                CreatePic9.Panel4.Visible = True
                CreatePic9.Timer5.Enabled = True
            Else
                MsgBox("Add Selections to the Playlist." + vbCr + vbCr + "Añadir Selecciones al Listado.", MsgBoxStyle.Information, "Pelnelia")

            End If
        Catch ex As Exception
        End Try


    End Sub

    ''' <summary>
    ''' Stops player 2: clearing URL ends playback, the player is hidden, CreatePic3's Timer5 and
    ''' this form's Timer10 are disabled, and soundsel2 is cleared.
    ''' </summary>
    Private Sub VidStop2_Click(sender As System.Object, e As System.EventArgs) Handles VidStop2.Click
        Try
            CreatePic3.cmplayer1.URL = Nothing
            CreatePic3.cmplayer1.Visible = False

            CreatePic3.Timer5.Enabled = False
            Timer10.Enabled = False

            My.Settings.soundsel2 = Nothing
            ' Save writes the user settings, so the cleared soundsel2 still holds after the
            ' program restarts.
            My.Settings.Save()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Player 3 version of the stop steps, with CreatePic17, Timer11 and soundsel3.
    ''' </summary>
    Private Sub VidStop3_Click(sender As System.Object, e As System.EventArgs) Handles VidStop3.Click
        Try
            CreatePic17.cmplayer1.URL = Nothing
            CreatePic17.cmplayer1.Visible = False

            CreatePic17.Timer5.Enabled = False
            Timer11.Enabled = False
            My.Settings.soundsel3 = Nothing
            My.Settings.Save()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Player 4 version, with PLAYLISTCOLOR, Timer12 and soundsel4.
    ''' </summary>
    Private Sub VidStop4_Click(sender As System.Object, e As System.EventArgs) Handles VidStop4.Click
        Try
            PLAYLISTCOLOR.cmplayer1.URL = Nothing
            PLAYLISTCOLOR.cmplayer1.Visible = False

            PLAYLISTCOLOR.Timer5.Enabled = False
            Timer12.Enabled = False
            My.Settings.soundsel4 = Nothing
            My.Settings.Save()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Player 5 version, with CreatePic9 and soundsel5. The timer on this form is Timer9, which
    ''' does not follow the player number as Timer10 to Timer12 do.
    ''' </summary>
    Private Sub VidStop5_Click(sender As System.Object, e As System.EventArgs) Handles VidStop5.Click
        Try
            CreatePic9.cmplayer1.URL = Nothing
            CreatePic9.cmplayer1.Visible = False

            CreatePic9.Timer5.Enabled = False
            Timer9.Enabled = False

            My.Settings.soundsel5 = Nothing
            My.Settings.Save()
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' A CheckBox updates its CheckState before raising Click, so this reads the new state.
    ''' Checking enables CreatePic3's Timer5 and shows its player; unchecking only disables the
    ''' timer and leaves the player visible.
    ''' </summary>
    Private Sub RepeatVid2_Click(sender As System.Object, e As System.EventArgs) Handles RepeatVid2.Click

        Try
            If RepeatVid2.CheckState = CheckState.Checked Then
                CreatePic3.Timer5.Enabled = True
                CreatePic3.cmplayer1.Visible = True
            Else
                CreatePic3.Timer5.Enabled = False
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same for player 3. VidPlay3_Click re-enables Timer5 on each play regardless of this box.
    ''' </summary>
    Private Sub RepeatVid3_Click(sender As System.Object, e As System.EventArgs) Handles RepeatVid3.Click

        Try
            If RepeatVid3.CheckState = CheckState.Checked Then
                CreatePic17.Timer5.Enabled = True
                CreatePic17.cmplayer1.Visible = True
            Else
                CreatePic17.Timer5.Enabled = False
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same for PLAYLISTCOLOR. VidPlay4_Click also re-enables its Timer5 on each play.
    ''' </summary>
    Private Sub RepeatVid4_Click(sender As System.Object, e As System.EventArgs) Handles RepeatVid4.Click

        Try
            If RepeatVid4.CheckState = CheckState.Checked Then
                PLAYLISTCOLOR.Timer5.Enabled = True
                PLAYLISTCOLOR.cmplayer1.Visible = True
            Else
                PLAYLISTCOLOR.Timer5.Enabled = False

            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when the box is changed from code, so a change made in code
    ''' resizes CreatePic3 too. Unchecking always returns the window to Normal, not to the state it
    ''' had before.
    ''' </summary>
    Private Sub VidMax2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles VidMax2.CheckedChanged
        Try
            If VidMax2.CheckState = CheckState.Checked Then
                CreatePic3.WindowState = FormWindowState.Maximized

            Else
                CreatePic3.WindowState = FormWindowState.Normal

            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same for CreatePic17. VidPlay3_Click can set this window to Normal without unchecking
    ''' VidMax3, so the box and the window can disagree.
    ''' </summary>
    Private Sub VidMax3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles VidMax3.CheckedChanged
        Try
            If VidMax3.CheckState = CheckState.Checked Then
                CreatePic17.WindowState = FormWindowState.Maximized

            Else
                CreatePic17.WindowState = FormWindowState.Normal

            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same for PLAYLISTCOLOR, which VidPlay4_Click can also reset to Normal.
    ''' </summary>
    Private Sub VidMax4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles VidMax4.CheckedChanged
        Try
            If VidMax4.CheckState = CheckState.Checked Then
                PLAYLISTCOLOR.WindowState = FormWindowState.Maximized

            Else
                PLAYLISTCOLOR.WindowState = FormWindowState.Normal

            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same for CreatePic9, whose window no handler here shows or restores.
    ''' </summary>
    Private Sub VidMax5_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles VidMax5.CheckedChanged
        Try
            If VidMax5.CheckState = CheckState.Checked Then
                CreatePic9.WindowState = FormWindowState.Maximized

            Else
                CreatePic9.WindowState = FormWindowState.Normal

            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Applies the slider to the running player at once. The play handlers copy the slider value
    ''' when they start a file, so a level set before playing is kept.
    ''' </summary>
    Private Sub TrackBar2_Scroll(sender As System.Object, e As System.EventArgs) Handles TrackBar2.Scroll
        Try
            CreatePic3.cmplayer1.settings.volume = TrackBar2.Value
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same for CreatePic17; VidPlay3_Click reads TrackBar3 on each play.
    ''' </summary>
    Private Sub TrackBar3_Scroll(sender As System.Object, e As System.EventArgs) Handles TrackBar3.Scroll
        Try
            CreatePic17.cmplayer1.settings.volume = TrackBar3.Value
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same for PLAYLISTCOLOR; VidPlay4_Click reads TrackBar4 on each play.
    ''' </summary>
    Private Sub TrackBar4_Scroll(sender As System.Object, e As System.EventArgs) Handles TrackBar4.Scroll
        Try
            PLAYLISTCOLOR.cmplayer1.settings.volume = TrackBar4.Value
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same for CreatePic9; VidPlay5_Click reads TrackBar5 on each play.
    ''' </summary>
    Private Sub TrackBar5_Scroll(sender As System.Object, e As System.EventArgs) Handles TrackBar5.Scroll
        Try
            CreatePic9.cmplayer1.settings.volume = TrackBar5.Value
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Adds the picked videos to PlayerControl.ListBox1, the list VidPlay_Click plays from, and shows
    ''' their number in VideosQty.
    ''' </summary>
    Private Sub AddVideosArt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddVideosArt.Click
        ' Title, Filter and Multiselect are set on every call because the Cancel path calls Reset,
        ' which restores the dialog's defaults. The filter admits any file type.
        Try
            OpenFileDialog1.Title = "Pelnelia"
            OpenFileDialog1.Filter = "All Files |*.*"
            OpenFileDialog1.Multiselect = True
            If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                OpenFileDialog1.Reset()
            Else
                ' AddRange appends to the list, so a file picked twice is listed twice. The label
                ' is then rewritten from the real count.
                PlayerControl.ListBox1.Items.AddRange(OpenFileDialog1.FileNames)
                VideosQty.Text = PlayerControl.ListBox1.Items.Count
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Empties ListBox1 and writes its new count, 0, into VideosQty.
    ''' </summary>
    Private Sub ClearPlayLst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearPlayLst.Click
        Try
            PlayerControl.ListBox1.Items.Clear()
            VideosQty.Text = PlayerControl.ListBox1.Items.Count
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Adds the picked videos to PlayerControl.ListBox2, the list VidPlay2_Click plays from, and shows
    ''' their number in VideosQty2.
    ''' </summary>
    Private Sub AddVideosArt2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddVideosArt2.Click
        ' The dialog is set up on every call for the same reason as in AddVideosArt_Click, since
        ' Cancel resets it.
        Try
            OpenFileDialog1.Title = "Pelnelia"
            OpenFileDialog1.Filter = "All Files |*.*"
            OpenFileDialog1.Multiselect = True
            If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                OpenFileDialog1.Reset()
            Else
                ' Appends to ListBox2, allowing duplicates, and rewrites VideosQty2 from the
                ' resulting count.
                PlayerControl.ListBox2.Items.AddRange(OpenFileDialog1.FileNames)
                VideosQty2.Text = PlayerControl.ListBox2.Items.Count
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Empties ListBox2 and sets VideosQty2 to 0.
    ''' </summary>
    Private Sub ClearPlayLst2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearPlayLst2.Click
        Try
            PlayerControl.ListBox2.Items.Clear()
            VideosQty2.Text = PlayerControl.ListBox2.Items.Count
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Adds the picked videos to PlayerControl.ListBox3, the list VidPlay3_Click plays from, and shows
    ''' their number in VideosQty3.
    ''' </summary>
    Private Sub AddVideosArt3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddVideosArt3.Click
        ' Same dialog setup as the other add handlers, needed again after a Cancel has called
        ' Reset.
        Try
            OpenFileDialog1.Title = "Pelnelia"
            OpenFileDialog1.Filter = "All Files |*.*"
            OpenFileDialog1.Multiselect = True
            If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                OpenFileDialog1.Reset()
            Else
                PlayerControl.ListBox3.Items.AddRange(OpenFileDialog1.FileNames)
                ' VidPlay3_Click tests this label before playing, so it has to be rewritten
                ' whenever the list changes.
                VideosQty3.Text = PlayerControl.ListBox3.Items.Count
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Writing 0 into VideosQty3 makes VidPlay3_Click show the add-selections message instead of
    ''' playing.
    ''' </summary>
    Private Sub ClearPlayLst3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearPlayLst3.Click
        Try
            PlayerControl.ListBox3.Items.Clear()
            VideosQty3.Text = PlayerControl.ListBox3.Items.Count
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Adds the picked videos to PlayerControl.ListBox4, the list VidPlay4_Click plays from, and shows
    ''' their number in VideosQty4.
    ''' </summary>
    Private Sub AddVideosArt4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddVideosArt4.Click
        ' Same dialog setup, repeated on each call because Cancel calls Reset.
        Try
            OpenFileDialog1.Title = "Pelnelia"
            OpenFileDialog1.Filter = "All Files |*.*"
            OpenFileDialog1.Multiselect = True
            If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                OpenFileDialog1.Reset()
            Else
                PlayerControl.ListBox4.Items.AddRange(OpenFileDialog1.FileNames)
                ' VidPlay4_Click tests this label, so it is rewritten from the list count after
                ' each add.
                VideosQty4.Text = PlayerControl.ListBox4.Items.Count
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Writing 0 into VideosQty4 makes VidPlay4_Click show the add-selections message instead of
    ''' playing.
    ''' </summary>
    Private Sub ClearPlayLst4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearPlayLst4.Click
        Try
            PlayerControl.ListBox4.Items.Clear()
            VideosQty4.Text = PlayerControl.ListBox4.Items.Count
        Catch ex As Exception
        End Try
    End Sub

End Class

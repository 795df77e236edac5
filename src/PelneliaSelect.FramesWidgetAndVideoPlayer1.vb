' Handlers on this form drive several other forms. One toggles transparency on CreatePic1, one
' shows one of 28 forms chosen at random, and one shows or hides the edge panels on five CreatePic
' forms. The rest control video playback on CreatePic2 and CreatePic3, reading file paths from
' PlayerControl.ListBox1 or ListBox2 and volume from TrackBar1 or TrackBar2. Each player either
' replays the current selection when its repeat box is checked or picks a random list item. For
' the first player, the repeat choice is kept in My.Settings.soundsel1, which RepeatVid sets and
' clears and VidStop clears.
Partial Public Class PelneliaSelect
    Inherits System.Windows.Forms.Form

    Private Sub MainPicTransp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainPicTransp.CheckedChanged
        Try
            ' Checking makes pure black areas of CreatePic1 see-through by using black as the
            ' TransparencyKey, and removes the picture box border. Unchecking only turns
            ' AllowTransparency off and restores a single border. TransparencyKey is left as
            ' black.
            If MainPicTransp.CheckState = CheckState.Checked Then
                CreatePic1.AllowTransparency = True
                CreatePic1.TransparencyKey = System.Drawing.Color.Black
                CreatePic1.CreatePictureBox1.BorderStyle = BorderStyle.None
            Else
                CreatePic1.AllowTransparency = False
                CreatePic1.CreatePictureBox1.BorderStyle = BorderStyle.FixedSingle
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub LoadAWidget_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadAWidget.Click
        Try
            ' The seed comes from the hash of a new Guid, so each click gets its own seed even
            ' when two Random instances are created in quick succession.
            Dim rnd = New Random(Guid.NewGuid().GetHashCode())
            ' The upper bound of Next is exclusive, so randomBox runs from 1 to 28 and every
            ' branch below can be reached. Next(1, 29) never returns 29.
            Dim randomBox As Integer = rnd.Next(1, 29)
            ' Each value shows exactly one form. If the chosen form is already visible, Show
            ' leaves it as it is, so a click can appear to do nothing.
            If randomBox = 1 Then
                CreatePic18.Show()
            ElseIf randomBox = 2 Then
                CreatePic19.Show()
            ElseIf randomBox = 3 Then
                CreatePic20.Show()
            ElseIf randomBox = 4 Then
                CreatePic21.Show()
            ElseIf randomBox = 5 Then
                CreatePic22.Show()
            ElseIf randomBox = 6 Then
                CreatePic23.Show()
            ElseIf randomBox = 7 Then
                CreatePic24.Show()
            ElseIf randomBox = 8 Then
                CreatePic26.Show()
            ElseIf randomBox = 9 Then
                FaceCMLogo.Show()
            ElseIf randomBox = 10 Then
                LornerixLogo.Show()
            ElseIf randomBox = 11 Then
                AlronexLogo.Show()
            ElseIf randomBox = 12 Then
                MediaLinksLogo.Show()
            ElseIf randomBox = 13 Then
                VoiceWidget.Show()
            ElseIf randomBox = 14 Then
                SocialMedias.Show()
            ElseIf randomBox = 15 Then
                PelneliaRunner.Show()
            ElseIf randomBox = 16 Then
                PLAY.Show()
            ElseIf randomBox = 17 Then
                STOPLAYER.Show()
            ElseIf randomBox = 18 Then
                REVERSEPLAYER.Show()
            ElseIf randomBox = 19 Then
                FOWARDPLAYER.Show()
            ElseIf randomBox = 20 Then
                ANIMALS.Show()
            ElseIf randomBox = 21 Then
                NEWS.Show()
            ElseIf randomBox = 22 Then
                SPORTS.Show()
            ElseIf randomBox = 23 Then
                EDUCATION.Show()
            ElseIf randomBox = 24 Then
                TimeConfig.Show()
            ElseIf randomBox = 25 Then
                FOOD.Show()
            ElseIf randomBox = 26 Then
                BIBLE.Show()
            ElseIf randomBox = 27 Then
                ViewSelector.Show()
            ElseIf randomBox = 28 Then
                Msg.Show()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Frames_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Frames.CheckedChanged
        Try
            ' Both branches hide TableLayoutPanel1 on all five forms. The check box only decides
            ' whether Panel1 to Panel4 on those forms are visible.
            If Frames.CheckState = CheckState.Checked Then
                CreatePic9.TableLayoutPanel1.Visible = False
                CreatePic13.TableLayoutPanel1.Visible = False
                CreatePic14.TableLayoutPanel1.Visible = False
                CreatePic15.TableLayoutPanel1.Visible = False
                CreatePic16.TableLayoutPanel1.Visible = False

                CreatePic9.Panel1.Visible = True
                CreatePic9.Panel2.Visible = True
                CreatePic9.Panel3.Visible = True
                CreatePic9.Panel4.Visible = True

                CreatePic13.Panel1.Visible = True
                CreatePic13.Panel2.Visible = True
                CreatePic13.Panel3.Visible = True
                CreatePic13.Panel4.Visible = True

                CreatePic14.Panel1.Visible = True
                CreatePic14.Panel2.Visible = True
                CreatePic14.Panel3.Visible = True
                CreatePic14.Panel4.Visible = True

                CreatePic15.Panel1.Visible = True
                CreatePic15.Panel2.Visible = True
                CreatePic15.Panel3.Visible = True
                CreatePic15.Panel4.Visible = True

                CreatePic16.Panel1.Visible = True
                CreatePic16.Panel2.Visible = True
                CreatePic16.Panel3.Visible = True
                CreatePic16.Panel4.Visible = True

            Else

                ' TableLayoutPanel1 is hidden here as well, so unchecking the box does not bring
                ' it back.
                CreatePic9.TableLayoutPanel1.Visible = False
                CreatePic13.TableLayoutPanel1.Visible = False
                CreatePic14.TableLayoutPanel1.Visible = False
                CreatePic15.TableLayoutPanel1.Visible = False
                CreatePic16.TableLayoutPanel1.Visible = False

                CreatePic9.Panel1.Visible = False
                CreatePic9.Panel2.Visible = False
                CreatePic9.Panel3.Visible = False
                CreatePic9.Panel4.Visible = False

                CreatePic13.Panel1.Visible = False
                CreatePic13.Panel2.Visible = False
                CreatePic13.Panel3.Visible = False
                CreatePic13.Panel4.Visible = False

                CreatePic14.Panel1.Visible = False
                CreatePic14.Panel2.Visible = False
                CreatePic14.Panel3.Visible = False
                CreatePic14.Panel4.Visible = False

                CreatePic15.Panel1.Visible = False
                CreatePic15.Panel2.Visible = False
                CreatePic15.Panel3.Visible = False
                CreatePic15.Panel4.Visible = False

                CreatePic16.Panel1.Visible = False
                CreatePic16.Panel2.Visible = False
                CreatePic16.Panel3.Visible = False
                CreatePic16.Panel4.Visible = False
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub VidMax_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VidMax.CheckedChanged
        Try
            ' This toggles only CreatePic2 between maximized and normal. CreatePic3 is not
            ' affected.
            If VidMax.CheckState = CheckState.Checked Then
                CreatePic2.WindowState = FormWindowState.Maximized
            Else
                CreatePic2.WindowState = FormWindowState.Normal
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        Try
            ' Volume follows the bar on each scroll. Both play handlers copy the bar value again
            ' when they load a file, so a newly opened file starts at the bar's level.
            CreatePic2.cmplayer1.settings.volume = TrackBar1.Value
        Catch ex As Exception

        End Try
    End Sub
    Private Sub VidPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VidPlay.Click
        Try
            ' A hidden CreatePic2 is shown and set to normal size first. A window that VidMax had
            ' maximized and that was later hidden therefore comes back at normal size.
            If CreatePic2.Visible = False Then
                CreatePic2.Show()
                CreatePic2.WindowState = FormWindowState.Normal
            End If
            ' VideosQty.Text is converted late-bound for the comparison with 0. Text that is not
            ' numeric throws, and the Catch block then tries playback anyway.
            If VideosQty.Text > 0 Then
                ' The picture box is undocked and hidden so the player control fills the form on
                ' its own.
                CreatePic2.CreatePictureBox1.Dock = DockStyle.None
                CreatePic2.CreatePictureBox1.Visible = False
                CreatePic2.cmplayer1.Dock = DockStyle.Fill
                CreatePic2.cmplayer1.Visible = True
                ' With repeat on, the current ListBox1 selection is loaded again. No new item is
                ' chosen.
                If RepeatVid.CheckState = CheckState.Checked Then
                    CreatePic2.cmplayer1.URL = PlayerControl.ListBox1.SelectedItem
                    CreatePic2.cmplayer1.settings.volume = TrackBar1.Value
                    ' Update, Refresh and Focus follow each URL change, repainting the player and
                    ' giving it the keyboard focus.
                    CreatePic2.cmplayer1.Update()
                    CreatePic2.cmplayer1.Refresh()
                    CreatePic2.cmplayer1.Focus()
                Else
                    ' The count passes through CStr and CInt unchanged. With 5 items, Next(1, 6)
                    ' yields 1 to 5, and subtracting 1 gives an index from 0 to 4. If the list is
                    ' empty while VideosQty is positive, Next(1, 1) returns 1, index 0 is out of
                    ' range, and control moves to the Catch block.
                    Dim rnd = New Random(Guid.NewGuid().GetHashCode())
                    Dim limit = CStr(PlayerControl.ListBox1.Items.Count)
                    Dim integr = CInt(limit)
                    Dim amount As Integer = rnd.Next(1, integr + 1)
                    Dim stramount = CStr(amount)
                    Dim intamount = CInt(stramount)
                    ' SelectedIndex is set before SelectedItem is read, so the randomly chosen
                    ' path is the one loaded.
                    PlayerControl.ListBox1.SelectedIndex = intamount - 1
                    CreatePic2.cmplayer1.URL = PlayerControl.ListBox1.SelectedItem
                    CreatePic2.cmplayer1.settings.volume = TrackBar1.Value
                    CreatePic2.cmplayer1.Update()
                    CreatePic2.cmplayer1.Refresh()
                    CreatePic2.cmplayer1.Focus()
                End If
                ' While CreatePic2 plays, its four edge panels are shown in dark green and its
                ' Timer5 is started. VidStop disables the same timer.
                CreatePic2.Panel1.Visible = True
                CreatePic2.Panel2.Visible = True
                CreatePic2.Panel3.Visible = True
                CreatePic2.Panel4.Visible = True

                CreatePic2.Panel1.BackColor = Color.DarkGreen
                CreatePic2.Panel2.BackColor = Color.DarkGreen
                CreatePic2.Panel3.BackColor = Color.DarkGreen
                CreatePic2.Panel4.BackColor = Color.DarkGreen

                CreatePic2.Timer5.Enabled = True

            Else
                ' This is reached when VideosQty is zero or negative. The message is given in
                ' English and in Spanish.
                MsgBox("Add Selections to the Playlist." + vbCr + vbCr + "Añadir Selecciones al Listado.", MsgBoxStyle.Information, "Pelnelia")
            End If
        Catch ex As Exception
            ' On any failure above, playback is retried without docking the player, colouring the
            ' panels or starting Timer5. An exception thrown here is not caught. With an empty
            ' list the random branch is skipped.
            If RepeatVid.CheckState = CheckState.Checked Then
                CreatePic2.cmplayer1.URL = PlayerControl.ListBox1.SelectedItem
                CreatePic2.cmplayer1.settings.volume = TrackBar1.Value
                CreatePic2.cmplayer1.Update()
                CreatePic2.cmplayer1.Refresh()
                CreatePic2.cmplayer1.Focus()
            ElseIf PlayerControl.ListBox1.Items.Count > 0 Then
                Dim rnd = New Random(Guid.NewGuid().GetHashCode())
                Dim limit = CStr(PlayerControl.ListBox1.Items.Count)
                Dim integr = CInt(limit)
                Dim amount As Integer = rnd.Next(1, integr + 1)
                Dim stramount = CStr(amount)
                Dim intamount = CInt(stramount)
                PlayerControl.ListBox1.SelectedIndex = intamount - 1
                CreatePic2.cmplayer1.URL = PlayerControl.ListBox1.SelectedItem
                CreatePic2.cmplayer1.settings.volume = TrackBar1.Value
                CreatePic2.cmplayer1.Update()
                CreatePic2.cmplayer1.Refresh()
                CreatePic2.cmplayer1.Focus()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Stopping clears the URL and hides the player, but the picture box stays hidden and undocked
    ''' as VidPlay left it. Timer9 on this form is disabled along with Timer5 on CreatePic2.
    ''' </summary>
    Private Sub VidStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VidStop.Click
        Try
            CreatePic2.cmplayer1.URL = Nothing
            CreatePic2.cmplayer1.Visible = False
            CreatePic2.Timer5.Enabled = False
            Timer9.Enabled = False
            ' The stored repeat selection is cleared and saved, while RepeatVid itself stays
            ' checked.
            My.Settings.soundsel1 = Nothing
            My.Settings.Save()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub RepeatVid_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RepeatVid.CheckedChanged
        Try
            ' Checking repeat stores the selected ListBox1 item as text in soundsel1 and saves
            ' settings at once, so the choice survives a restart.
            If RepeatVid.CheckState = CheckState.Checked Then
                If PlayerControl.ListBox1.Items.Count > 0 Then
                    Dim selected1 = CStr(PlayerControl.ListBox1.SelectedItem)
                    My.Settings.soundsel1 = selected1
                    My.Settings.Save()
                Else
                    ' With an empty list, the box is forced back to unchecked. That assignment
                    ' raises CheckedChanged again, and the nested call runs the Else branch,
                    ' clearing soundsel1 before this call exits.
                    RepeatVid.CheckState = CheckState.Unchecked
                    Exit Sub
                End If
            Else
                My.Settings.soundsel1 = Nothing
                My.Settings.Save()
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' This follows the same steps as VidPlay, applied to CreatePic3 with ListBox2, TrackBar2,
    ''' RepeatVid2 and VideosQty2. Nothing is written to My.Settings here.
    ''' </summary>
    Private Sub VidPlay2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VidPlay2.Click
        Try
            If CreatePic3.Visible = False Then
                CreatePic3.Show()
                CreatePic3.WindowState = FormWindowState.Normal
            End If
            ' As with VideosQty, text that is not numeric throws and falls through to the retry in
            ' the Catch block.
            If VideosQty2.Text > 0 Then
                CreatePic3.CreatePictureBox1.Dock = DockStyle.None
                CreatePic3.CreatePictureBox1.Visible = False
                CreatePic3.cmplayer1.Dock = DockStyle.Fill
                CreatePic3.cmplayer1.Visible = True
                If RepeatVid2.CheckState = CheckState.Checked Then
                    CreatePic3.cmplayer1.URL = PlayerControl.ListBox2.SelectedItem
                    CreatePic3.cmplayer1.settings.volume = TrackBar2.Value
                    CreatePic3.cmplayer1.Update()
                    CreatePic3.cmplayer1.Refresh()
                    CreatePic3.cmplayer1.Focus()
                Else
                    ' With 3 items in ListBox2, Next(1, 4) returns 1 to 3, so SelectedIndex
                    ' becomes 0 to 2.
                    Dim rnd = New Random(Guid.NewGuid().GetHashCode())
                    Dim limit = CStr(PlayerControl.ListBox2.Items.Count)
                    Dim integr = CInt(limit)
                    Dim amount As Integer = rnd.Next(1, integr + 1)
                    Dim stramount = CStr(amount)
                    Dim intamount = CInt(stramount)
                    PlayerControl.ListBox2.SelectedIndex = intamount - 1
                    CreatePic3.cmplayer1.URL = PlayerControl.ListBox2.SelectedItem
                    CreatePic3.cmplayer1.settings.volume = TrackBar2.Value
                    CreatePic3.cmplayer1.Update()
                    CreatePic3.cmplayer1.Refresh()
                    CreatePic3.cmplayer1.Focus()
                End If

                CreatePic3.Panel1.Visible = True
                CreatePic3.Panel2.Visible = True
                CreatePic3.Panel3.Visible = True
                CreatePic3.Panel4.Visible = True

                ' DodgerBlue marks CreatePic3's panels, which tells this player apart from
                ' CreatePic2's dark green while both run.
                CreatePic3.Panel1.BackColor = Color.DodgerBlue
                CreatePic3.Panel2.BackColor = Color.DodgerBlue
                CreatePic3.Panel3.BackColor = Color.DodgerBlue
                CreatePic3.Panel4.BackColor = Color.DodgerBlue

                CreatePic3.Timer5.Enabled = True

            Else
                MsgBox("Add Selections to the Playlist." + vbCr + vbCr + "Añadir Selecciones al Listado.", MsgBoxStyle.Information, "Pelnelia")
            End If
        Catch ex As Exception
            ' As in VidPlay, a failure above leads to one more attempt to load a file. This
            ' attempt skips the docking, the panel colours and Timer5.
            If RepeatVid2.CheckState = CheckState.Checked Then
                CreatePic3.cmplayer1.URL = PlayerControl.ListBox2.SelectedItem
                CreatePic3.cmplayer1.settings.volume = TrackBar2.Value
                CreatePic3.cmplayer1.Update()
                CreatePic3.cmplayer1.Refresh()
                CreatePic3.cmplayer1.Focus()
            ElseIf PlayerControl.ListBox2.Items.Count > 0 Then
                Dim rnd = New Random(Guid.NewGuid().GetHashCode())
                Dim limit = CStr(PlayerControl.ListBox2.Items.Count)
                Dim integr = CInt(limit)
                Dim amount As Integer = rnd.Next(1, integr + 1)
                Dim stramount = CStr(amount)
                Dim intamount = CInt(stramount)
                PlayerControl.ListBox2.SelectedIndex = intamount - 1
                CreatePic3.cmplayer1.URL = PlayerControl.ListBox2.SelectedItem
                CreatePic3.cmplayer1.settings.volume = TrackBar2.Value
                CreatePic3.cmplayer1.Update()
                CreatePic3.cmplayer1.Refresh()
                CreatePic3.cmplayer1.Focus()
            End If
        End Try
    End Sub
End Class

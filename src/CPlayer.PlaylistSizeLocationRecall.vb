' Handles clicks and check changes on the player form for eight playlist boxes and the main
' playlist. It stores each box's fore color and location in application settings, and restores
' those together with stored back colors and fonts on demand. It also shows or hides groups of
' controls, writes a list box to a text file, and steps the main playlist back or forward when a
' DJ picture is double-clicked. Each save handler writes one setting and calls My.Settings.Save at
' once, while the recall handlers only read settings, so a recall shows the last saved values or
' the settings' defaults. Option Compare Text makes string comparisons in this code ignore case.
Option Compare Text

Imports System.IO
Imports System.Drawing.Drawing2D
Imports System.Security.Cryptography
Imports System.Media

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Lets the user pick a text color for list 2. The color is stored in PlayListSz2, which
    ''' RecallSvdLSz_Click later reads back into ForeColor. On cancel, Reset returns the dialog to
    ''' its default options, so the next opening starts from black instead of the last pick. The
    ''' confirmation appears only after Save returns, so a failing save ends silently in the empty
    ''' Catch.
    ''' </summary>
    Private Sub PlayerListSiz2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayerListSiz2.Click
        Try


            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else

                ChordsDJList2.ForeColor = ColorDialog1.Color
                My.Settings.PlayListSz2 = ColorDialog1.Color
                ' Save writes every setting held in memory, not only this one, so values changed
                ' elsewhere and not yet saved, such as those reset by RecallAllPpics_Click, are
                ' written here too.
                My.Settings.Save()
                MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")


            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same flow for list 3: a cancel leaves both the list and its setting untouched, and OK
    ''' applies, stores and saves the color.
    ''' </summary>
    Private Sub PlayerListSiz3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayerListSiz3.Click
        Try


            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else

                ChordsDJList3.ForeColor = ColorDialog1.Color
                My.Settings.PlayListSz3 = ColorDialog1.Color
                My.Settings.Save()
                MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")


            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same flow for list 4, stored in PlayListSz4.
    ''' </summary>
    Private Sub PlayerListSiz4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayerListSiz4.Click
        Try


            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else

                ChordsDJList4.ForeColor = ColorDialog1.Color
                My.Settings.PlayListSz4 = ColorDialog1.Color
                My.Settings.Save()
                MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")


            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same flow for list 5. The color applies to the list immediately, before the save, so the
    ''' list shows it even if the save then fails.
    ''' </summary>
    Private Sub PlayerListSiz5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayerListSiz5.Click
        Try


            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else

                ChordsDJList5.ForeColor = ColorDialog1.Color
                My.Settings.PlayListSz5 = ColorDialog1.Color
                My.Settings.Save()
                MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")


            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same flow for list 6, stored in PlayListSz6.
    ''' </summary>
    Private Sub PlayerListSiz6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayerListSiz6.Click
        Try


            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else

                ChordsDJList6.ForeColor = ColorDialog1.Color
                My.Settings.PlayListSz6 = ColorDialog1.Color
                My.Settings.Save()
                MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")


            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same flow for list 7, stored in PlayListSz7.
    ''' </summary>
    Private Sub PlayerListSiz7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayerListSiz7.Click
        Try


            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else

                ChordsDJList7.ForeColor = ColorDialog1.Color
                My.Settings.PlayListSz7 = ColorDialog1.Color
                My.Settings.Save()
                MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")


            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same flow for list 8, stored in PlayListSz8.
    ''' </summary>
    Private Sub PlayerListSiz8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayerListSiz8.Click
        Try


            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else

                ChordsDJList8.ForeColor = ColorDialog1.Color
                My.Settings.PlayListSz8 = ColorDialog1.Color
                My.Settings.Save()
                MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")


            End If
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Stores list 1's current position in PlayListLoca1 and saves. Location is a Point structure,
    ''' so the setting keeps a snapshot, and moving the list later changes nothing stored until this
    ''' button is clicked again. The point is relative to the list's parent container, and
    ''' RecallSvdLloc_Click assigns it back the same way.
    ''' </summary>
    Private Sub PlayerListLoc1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayerListLoc1.Click
        Try
            Dim ptPlayListLoca1 = Me.ChordsDJList1.Location
            My.Settings.PlayListLoca1 = ptPlayListLoca1
            My.Settings.Save()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same as for list 1, for list 2 and PlayListLoca2.
    ''' </summary>
    Private Sub PlayerListLoc2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayerListLoc2.Click
        Try
            Dim ptPlayListLoca2 = ChordsDJList2.Location
            My.Settings.PlayListLoca2 = ptPlayListLoca2
            My.Settings.Save()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same as for list 1, for list 3 and PlayListLoca3.
    ''' </summary>
    Private Sub PlayerListLoc3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayerListLoc3.Click
        Try
            Dim ptPlayListLoca3 = ChordsDJList3.Location
            My.Settings.PlayListLoca3 = ptPlayListLoca3
            My.Settings.Save()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same as for list 1, for list 4 and PlayListLoca4.
    ''' </summary>
    Private Sub PlayerListLoc4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayerListLoc4.Click
        Try
            Dim ptPlayListLoca4 = ChordsDJList4.Location
            My.Settings.PlayListLoca4 = ptPlayListLoca4
            My.Settings.Save()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same as for list 1, for list 5 and PlayListLoca5.
    ''' </summary>
    Private Sub PlayerListLoc5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayerListLoc5.Click
        Try
            Dim ptPlayListLoca5 = ChordsDJList5.Location
            My.Settings.PlayListLoca5 = ptPlayListLoca5
            My.Settings.Save()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same as for list 1, for list 6 and PlayListLoca6.
    ''' </summary>
    Private Sub PlayerListLoc6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayerListLoc6.Click
        Try
            Dim ptPlayListLoca6 = ChordsDJList6.Location
            My.Settings.PlayListLoca6 = ptPlayListLoca6
            My.Settings.Save()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same as for list 1, for list 7 and PlayListLoca7.
    ''' </summary>
    Private Sub PlayerListLoc7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayerListLoc7.Click
        Try
            Dim ptPlayListLoca7 = ChordsDJList7.Location
            My.Settings.PlayListLoca7 = ptPlayListLoca7
            My.Settings.Save()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same as for list 1, for list 8 and PlayListLoca8.
    ''' </summary>
    Private Sub PlayerListLoc8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayerListLoc8.Click
        Try
            Dim ptPlayListLoca8 = ChordsDJList8.Location
            My.Settings.PlayListLoca8 = ptPlayListLoca8
            My.Settings.Save()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Reapplies stored back colors, but only to lists whose ViewReprod box is exactly Checked. An
    ''' unchecked or Indeterminate box leaves that list as it is. After RecallAllPpics_Click the
    ''' stored colors are Color.Empty, and assigning Empty to BackColor makes a list take its
    ''' parent's back color again.
    ''' </summary>
    Private Sub RecallSvdLClr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecallSvdLClr.Click
        Try
            If ViewReprod1.CheckState = CheckState.Checked Then ChordsDJList1.BackColor = My.Settings.PlayerGbColor1
            If ViewReprod2.CheckState = CheckState.Checked Then ChordsDJList2.BackColor = My.Settings.PlayerGbColor2
            If ViewReprod3.CheckState = CheckState.Checked Then ChordsDJList3.BackColor = My.Settings.PlayerGbColor3
            If ViewReprod4.CheckState = CheckState.Checked Then ChordsDJList4.BackColor = My.Settings.PlayerGbColor4
            If ViewReprod5.CheckState = CheckState.Checked Then ChordsDJList5.BackColor = My.Settings.PlayerGbColor5
            If ViewReprod6.CheckState = CheckState.Checked Then ChordsDJList6.BackColor = My.Settings.PlayerGbColor6
            If ViewReprod7.CheckState = CheckState.Checked Then ChordsDJList7.BackColor = My.Settings.PlayerGbColor7
            If ViewReprod8.CheckState = CheckState.Checked Then ChordsDJList8.BackColor = My.Settings.PlayerGbColor8
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Reapplies stored fonts under the same ViewReprod rule as the colors. After
    ''' RecallAllPpics_Click the stored fonts are Nothing, and assigning Nothing to Font returns a
    ''' list to the font it inherits from its parent.
    ''' </summary>
    Private Sub RecallSvdLFnt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecallSvdLFnt.Click
        Try
            If ViewReprod1.CheckState = CheckState.Checked Then ChordsDJList1.Font = My.Settings.PlayerGbfont1
            If ViewReprod2.CheckState = CheckState.Checked Then ChordsDJList2.Font = My.Settings.PlayerGbfont2
            If ViewReprod3.CheckState = CheckState.Checked Then ChordsDJList3.Font = My.Settings.PlayerGbfont3
            If ViewReprod4.CheckState = CheckState.Checked Then ChordsDJList4.Font = My.Settings.PlayerGbfont4
            If ViewReprod5.CheckState = CheckState.Checked Then ChordsDJList5.Font = My.Settings.PlayerGbfont5
            If ViewReprod6.CheckState = CheckState.Checked Then ChordsDJList6.Font = My.Settings.PlayerGbfont6
            If ViewReprod7.CheckState = CheckState.Checked Then ChordsDJList7.Font = My.Settings.PlayerGbfont7
            If ViewReprod8.CheckState = CheckState.Checked Then ChordsDJList8.Font = My.Settings.PlayerGbfont8
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the color and font recalls, this applies to all eight lists with no ViewReprod check.
    ''' The steps run in order, so if one assignment throws, the Catch ends the handler and the
    ''' later lists keep their current colors.
    ''' </summary>
    Private Sub RecallSvdLSz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecallSvdLSz.Click
        Try
            ChordsDJList1.ForeColor = My.Settings.PlayListSz1
            ChordsDJList2.ForeColor = My.Settings.PlayListSz2
            ChordsDJList3.ForeColor = My.Settings.PlayListSz3
            ChordsDJList4.ForeColor = My.Settings.PlayListSz4
            ChordsDJList5.ForeColor = My.Settings.PlayListSz5
            ChordsDJList6.ForeColor = My.Settings.PlayListSz6
            ChordsDJList7.ForeColor = My.Settings.PlayListSz7
            ChordsDJList8.ForeColor = My.Settings.PlayListSz8
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Moves all eight lists back to their stored positions in one pass. A list whose PlayerListLoc
    ''' button was never used gets whatever value its setting holds by default.
    ''' </summary>
    Private Sub RecallSvdLloc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecallSvdLloc.Click

        Try
            ChordsDJList1.Location = My.Settings.PlayListLoca1
            ChordsDJList2.Location = My.Settings.PlayListLoca2
            ChordsDJList3.Location = My.Settings.PlayListLoca3
            ChordsDJList4.Location = My.Settings.PlayListLoca4
            ChordsDJList5.Location = My.Settings.PlayListLoca5
            ChordsDJList6.Location = My.Settings.PlayListLoca6
            ChordsDJList7.Location = My.Settings.PlayListLoca7
            ChordsDJList8.Location = My.Settings.PlayListLoca8
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Clears the eight group background images and resets the stored back colors and fonts, but
    ''' does not change the lists themselves; the recall buttons above apply the reset values. No
    ''' Save is called here, so the reset values stay in memory until another handler calls
    ''' My.Settings.Save, which then writes them as well.
    ''' </summary>
    Private Sub RecallAllPpics_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecallAllPpics.Click
        Try

            ' Declared with no value, so it holds Color.Empty, and every stored back color below
            ' becomes Empty.
            Dim OnedefaultBColor As System.Drawing.Color
            PlayerGroup1.BackgroundImage = Nothing
            PlayerGroup2.BackgroundImage = Nothing
            PlayerGroup3.BackgroundImage = Nothing
            PlayerGroup4.BackgroundImage = Nothing
            PlayerGroup5.BackgroundImage = Nothing
            PlayerGroup6.BackgroundImage = Nothing
            PlayerGroup7.BackgroundImage = Nothing
            PlayerGroup8.BackgroundImage = Nothing
            My.Settings.PlayerGbColor1 = OnedefaultBColor
            My.Settings.PlayerGbColor2 = OnedefaultBColor
            My.Settings.PlayerGbColor3 = OnedefaultBColor
            My.Settings.PlayerGbColor4 = OnedefaultBColor
            My.Settings.PlayerGbColor5 = OnedefaultBColor
            My.Settings.PlayerGbColor6 = OnedefaultBColor
            My.Settings.PlayerGbColor7 = OnedefaultBColor
            My.Settings.PlayerGbColor8 = OnedefaultBColor
            My.Settings.PlayerGbfont1 = Nothing
            My.Settings.PlayerGbfont2 = Nothing
            My.Settings.PlayerGbfont3 = Nothing
            My.Settings.PlayerGbfont4 = Nothing
            My.Settings.PlayerGbfont5 = Nothing
            My.Settings.PlayerGbfont6 = Nothing
            My.Settings.PlayerGbfont7 = Nothing
            My.Settings.PlayerGbfont8 = Nothing

        Catch OnepicExce As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The three search-and-play controls are visible only while this box is exactly Checked. The
    ''' handler also runs when code changes the box, so the controls follow every change of its
    ''' Checked value.
    ''' </summary>
    Private Sub AutoDJactnsChk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoDJactnsChk.CheckedChanged

        Try
            If AutoDJactnsChk.CheckState = Windows.Forms.CheckState.Checked Then
                SearchAndPlayAll.Visible = True
                SearchAndPlayVideo.Visible = True
                SearchAndPlayMusic.Visible = True

            Else
                SearchAndPlayAll.Visible = False
                SearchAndPlayVideo.Visible = False
                SearchAndPlayMusic.Visible = False


            End If
        Catch exc As Exception
        End Try
    End Sub

    Private Sub SaveFileDialog29_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog29.FileOk
        Try

            ' FileOk fires only after the user confirms a name. This StreamWriter overwrites an
            ' existing file, and an empty list still produces an empty file. Each item goes on its
            ' own line as its ToString text.
            ' Using closes the file also when a write fails.
            Using writer As New StreamWriter(SaveFileDialog29.FileName)
                For i As Integer = 0 To WidgListBox1.Items.Count - 1

                    writer.WriteLine(WidgListBox1.Items(i))
                Next
            End Using
            ' Reached only after the Using block has closed and flushed the file, so the message
            ' means the whole list was written.
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")


        Catch ex As Exception
            ' A write that fails partway can leave a partly written file. e.Cancel is never set,
            ' so the dialog closes whether or not the save worked.
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try

    End Sub

    ''' <summary>
    ''' This runs on both checking and unchecking. Only a box that is being checked unchecks its
    ''' partner, so the box the user checks stays checked.
    ''' </summary>
    Private Sub TextRandomChk1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextRandomChk1.CheckedChanged
        Try
            ' All eight select boxes are cleared on every change of this box, whether it is being
            ' checked or unchecked.
            TextSelectBox1.CheckState = Windows.Forms.CheckState.Unchecked
            TextSelectBox2.CheckState = Windows.Forms.CheckState.Unchecked
            TextSelectBox3.CheckState = Windows.Forms.CheckState.Unchecked
            TextSelectBox4.CheckState = Windows.Forms.CheckState.Unchecked
            TextSelectBox5.CheckState = Windows.Forms.CheckState.Unchecked
            TextSelectBox6.CheckState = Windows.Forms.CheckState.Unchecked
            TextSelectBox7.CheckState = Windows.Forms.CheckState.Unchecked
            TextSelectBox8.CheckState = Windows.Forms.CheckState.Unchecked
            ' Unchecking TextRepetirChk1 raises its own CheckedChanged, which does nothing because
            ' that box is then unchecked, so the two handlers never call each other in a loop.
            If TextRandomChk1.Checked Then TextRepetirChk1.CheckState = Windows.Forms.CheckState.Unchecked

        Catch exc As Exception
        End Try
    End Sub

    Private Sub TextRepetirChk1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextRepetirChk1.CheckedChanged
        Try

            ' Trace: with the random box checked, checking this box unchecks it, and the random
            ' box's handler then clears all eight select boxes. If the random box is already
            ' unchecked, the assignment changes nothing and raises no event.
            If TextRepetirChk1.Checked Then TextRandomChk1.CheckState = Windows.Forms.CheckState.Unchecked

        Catch exc As Exception
        End Try

    End Sub

    Private Sub TextInputBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextInputBox1.TextChanged

    End Sub

    ''' <summary>
    ''' The eight MovingText controls are shown only while this box is exactly Checked and hidden in
    ''' every other state.
    ''' </summary>
    Private Sub ExtToMainTextsChk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtToMainTextsChk.CheckedChanged
        Try
            If ExtToMainTextsChk.CheckState = Windows.Forms.CheckState.Checked Then
                Me.MovingText1.Visible = True
                Me.MovingText2.Visible = True
                Me.MovingText3.Visible = True
                Me.MovingText4.Visible = True
                Me.MovingText5.Visible = True
                Me.MovingText6.Visible = True
                Me.MovingText7.Visible = True
                Me.MovingText8.Visible = True
            Else
                Me.MovingText1.Visible = False
                Me.MovingText2.Visible = False
                Me.MovingText3.Visible = False
                Me.MovingText4.Visible = False
                Me.MovingText5.Visible = False
                Me.MovingText6.Visible = False
                Me.MovingText7.Visible = False
                Me.MovingText8.Visible = False

            End If
        Catch Exc As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sets the ControlReset form's window state to Normal, which restores it from either minimized
    ''' or maximized.
    ''' </summary>
    Private Sub VideosColMax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VideosColMax.Click
        Try
            ControlReset.WindowState = FormWindowState.Normal
        Catch exc As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Minimizes the ControlReset form without closing it, so VideosColMax_Click can bring it back.
    ''' </summary>
    Private Sub VideosColMin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VideosColMin.Click
        Try
            ControlReset.WindowState = FormWindowState.Minimized
        Catch exc As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Has two independent parts that can both run on one double-click: the optional code play
    ''' first, then the playlist step back. The inner Try means a failure during playback is dropped
    ''' without undoing the code play that has already run.
    ''' </summary>
    Private Sub DjPicbox1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DjPicbox1.MouseDoubleClick

        Try
            ' TActCodePlay runs only when Programming and PictureProg1 are both exactly Checked
            ' and TAtextOptInput1 holds some text.
            If Programming.CheckState = CheckState.Checked Then
                If PictureProg1.CheckState = CheckState.Checked Then
                    If TAtextOptInput1.Text <> "" Then

                        TActCodePlay()
                    End If
                End If
            End If
            ' Reading through My.Forms creates the Menu form's default instance if none exists
            ' yet, so this check works even before that form has been opened.
            If My.Forms.Menu.ExtendToPictures.CheckState = CheckState.Checked Then
                Try

                    ' Both players are stopped and cleared, and the screen picture is hidden,
                    ' before the item count is checked. With one item or none, playback therefore
                    ' stops and nothing new starts.
                    Timer154.Stop()
                    Timer155.Stop()
                    ProgressBar15.Value = 0
                    MainMediaPlayer.URL = ""
                    Screener.MainCmMediaPlayer.URL = ""
                    Screener.ScreenPic.Visible = False

                    If MainListBox1.Items.Count > 1 Then
                        ' The trackbar is set to 0 first, and the volume is then read from it, so
                        ' playback starts at volume 0. For example, a trackbar at 60 becomes 0 and
                        ' gives a volume of 0.
                        MainTrackBar.Value = 0
                        ' Steps back one item. At the first item the index stays, and that item
                        ' plays again.
                        If MainListBox1.SelectedIndex > 0 Then MainListBox1.SelectedIndex = MainListBox1.SelectedIndex - 1
                        MainMediaPlayer.URL = MainListBox1.SelectedItem
                        MainMediaPlayer.settings.volume = MainTrackBar.Value
                        Timer368.Start()
                    End If

                    ' Mirrors the selection onto the Screener form. ScreenPic is undocked and
                    ' hidden so the player alone fills that form.
                    If ScreenPlayerCall.CheckState = CheckState.Checked Then
                        Screener.Show()

                        Screener.MainCmMediaPlayer.Visible = True
                        Screener.MainCmMediaPlayer.Dock = DockStyle.Fill
                        Screener.ScreenPic.Dock = DockStyle.None
                        Screener.MainTrackBar.Value = 0
                        ' This reads the main form's trackbar, not Screener's. With two or more
                        ' items it is 0 from the step above. With one item or none that step is
                        ' skipped, so the screen player takes whatever volume the main trackbar
                        ' shows.
                        Screener.MainCmMediaPlayer.settings.volume = MainTrackBar.Value
                        ' With one item or none, the index was not moved, so this plays whatever
                        ' item is currently selected.
                        Screener.MainCmMediaPlayer.URL = MainListBox1.SelectedItem
                        Screener.ScreenPic.Visible = False

                    End If

                Catch
                End Try
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors DjPicbox1_MouseDoubleClick, with the forward step and TactCodePlay2, which is gated
    ''' by PictureProg2 and TAtextOptInput2.
    ''' </summary>
    Private Sub DjPicbox2_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DjPicbox2.MouseDoubleClick
        Try
            If Programming.CheckState = CheckState.Checked Then
                If PictureProg2.CheckState = CheckState.Checked Then
                    If TAtextOptInput2.Text <> "" Then

                        TactCodePlay2()
                    End If
                End If
            End If

            If My.Forms.Menu.ExtendToPictures.CheckState = CheckState.Checked Then
                Try

                    Timer154.Stop()
                    Timer155.Stop()
                    ProgressBar15.Value = 0
                    MainMediaPlayer.URL = ""
                    Screener.MainCmMediaPlayer.URL = ""
                    Screener.ScreenPic.Visible = False


                    ' As in the backward step, the trackbar is zeroed and then copied into the
                    ' volume, so the new item starts at volume 0 while Timer368 is started.
                    If MainListBox1.Items.Count > 1 Then
                        MainTrackBar.Value = 0
                        ' Steps forward one item. With no selection, -1 becomes 0 and the first
                        ' item plays. On the last item the index stays, and that item plays
                        ' again.
                        If MainListBox1.SelectedIndex < MainListBox1.Items.Count - 1 Then MainListBox1.SelectedIndex = MainListBox1.SelectedIndex + 1
                        MainMediaPlayer.URL = MainListBox1.SelectedItem
                        MainMediaPlayer.settings.volume = MainTrackBar.Value
                        Timer368.Start()
                    End If

                    ' Runs even when the list has one item or none. In that case the screen player
                    ' gets the current selection and the main trackbar's unchanged value as its
                    ' volume.
                    If ScreenPlayerCall.CheckState = CheckState.Checked Then
                        Screener.Show()
                        Screener.MainCmMediaPlayer.Visible = True
                        Screener.MainCmMediaPlayer.Dock = DockStyle.Fill
                        Screener.ScreenPic.Dock = DockStyle.None
                        Screener.MainTrackBar.Value = 0
                        Screener.MainCmMediaPlayer.settings.volume = MainTrackBar.Value
                        Screener.MainCmMediaPlayer.URL = MainListBox1.SelectedItem
                        Screener.ScreenPic.Visible = False
                    End If
                Catch Ex As Exception
                End Try

            End If


        Catch
        End Try
    End Sub


End Class

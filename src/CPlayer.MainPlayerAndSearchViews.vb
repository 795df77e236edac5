' Runs the CPlayer form's playlist player, its view toggles and its saved web page address, around
' an embedded Windows Media Player control. Play, double-click, Enter and the skip buttons load
' the selected list entry's path into the player URL, then start two timers. Timer154 waits for
' the stopped state and picks the next entry by repeat, random or list order, while Timer155 moves
' the progress bar to the current position. The label MainListBoxQty holds the entry count as text
' and is read back as the upper bound for random and in-order picks, so every handler that changes
' the list rewrites it. Option Compare Text makes string comparisons in this file ignore case.
Option Compare Text
Imports WMPLib
Imports System.Threading
Imports System.Drawing.Imaging
Imports System.Drawing
Imports System.Runtime.InteropServices
Imports System.Security
Imports AxWMPLib
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Makes the three picture view boxes mutually exclusive: checking one disables the other two,
    ''' so the checked box is the only one that can change. Unchecking it enables all three again.
    ''' </summary>
    Public Sub OneView_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnePicView.CheckedChanged
        Try

            ' Exceptions from any state change are swallowed, so a failed toggle leaves the
            ' enabled states as they were.
            If OnePicView.Checked Then
                EightPicview.Enabled = False
                RandomPicView.Enabled = False
            Else
                OnePicView.Enabled = True
                EightPicview.Enabled = True
                RandomPicView.Enabled = True
            End If
        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Mirrors OneView_CheckedChanged for EightPicview: the other two boxes lock while it is
    ''' checked.
    ''' </summary>
    Public Sub twoview_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EightPicview.CheckedChanged
        Try

            If EightPicview.Checked Then
                OnePicView.Enabled = False
                RandomPicView.Enabled = False
            Else
                OnePicView.Enabled = True
                EightPicview.Enabled = True
                RandomPicView.Enabled = True
            End If
        Catch

        End Try

    End Sub
    ''' <summary>
    ''' Same pattern for RandomPicView, which is the box this handler watches despite its name.
    ''' </summary>
    Public Sub eightview_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RandomPicView.CheckedChanged
        Try

            If RandomPicView.Checked Then
                EightPicview.Enabled = False
                OnePicView.Enabled = False
            Else
                OnePicView.Enabled = True
                EightPicview.Enabled = True
                RandomPicView.Enabled = True
            End If
        Catch

        End Try
    End Sub


    ''' <summary>
    ''' The eight popt boxes form one exclusive group. Checking any box disables the other seven, so
    ''' only the checked box can be clicked next. Unchecking it turns all eight back on. The other
    ''' seven handlers repeat this with their own box left out of the disable list.
    ''' </summary>
    Public Sub popt1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles popt1.CheckedChanged
        If popt1.CheckState = CheckState.Checked Then

            popt2.Enabled = False
            popt3.Enabled = False
            popt4.Enabled = False
            popt5.Enabled = False
            popt6.Enabled = False
            popt7.Enabled = False
            popt8.Enabled = False

        Else

            ' Every box is enabled here, including the sender, so the group returns to a neutral
            ' state however it was left.
            popt1.Enabled = True
            popt2.Enabled = True
            popt3.Enabled = True
            popt4.Enabled = True
            popt5.Enabled = True
            popt6.Enabled = True
            popt7.Enabled = True
            popt8.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Same as popt1_CheckedChanged with popt2 as the active box.
    ''' </summary>
    Public Sub popt2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles popt2.CheckedChanged
        If popt2.CheckState = CheckState.Checked Then

            popt1.Enabled = False
            popt3.Enabled = False
            popt4.Enabled = False
            popt5.Enabled = False
            popt6.Enabled = False
            popt7.Enabled = False
            popt8.Enabled = False

        Else

            popt1.Enabled = True
            popt2.Enabled = True
            popt3.Enabled = True
            popt4.Enabled = True
            popt5.Enabled = True
            popt6.Enabled = True
            popt7.Enabled = True
            popt8.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Same exclusive pattern with popt3 as the active box.
    ''' </summary>
    Public Sub popt3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles popt3.CheckedChanged
        If popt3.CheckState = CheckState.Checked Then

            popt1.Enabled = False
            popt2.Enabled = False
            popt4.Enabled = False
            popt5.Enabled = False
            popt6.Enabled = False
            popt7.Enabled = False
            popt8.Enabled = False

        Else

            popt1.Enabled = True
            popt2.Enabled = True
            popt3.Enabled = True
            popt4.Enabled = True
            popt5.Enabled = True
            popt6.Enabled = True
            popt7.Enabled = True
            popt8.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same exclusive pattern with popt4 as the active box.
    ''' </summary>
    Public Sub popt4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles popt4.CheckedChanged
        If popt4.CheckState = CheckState.Checked Then

            popt1.Enabled = False
            popt2.Enabled = False
            popt3.Enabled = False
            popt5.Enabled = False
            popt6.Enabled = False
            popt7.Enabled = False
            popt8.Enabled = False

        Else

            popt1.Enabled = True
            popt2.Enabled = True
            popt3.Enabled = True
            popt4.Enabled = True
            popt5.Enabled = True
            popt6.Enabled = True
            popt7.Enabled = True
            popt8.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same exclusive pattern with popt5 as the active box.
    ''' </summary>
    Public Sub popt5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles popt5.CheckedChanged
        If popt5.CheckState = CheckState.Checked Then

            popt1.Enabled = False
            popt2.Enabled = False
            popt3.Enabled = False
            popt4.Enabled = False
            popt6.Enabled = False
            popt7.Enabled = False
            popt8.Enabled = False

        Else

            popt1.Enabled = True
            popt2.Enabled = True
            popt3.Enabled = True
            popt4.Enabled = True
            popt5.Enabled = True
            popt6.Enabled = True
            popt7.Enabled = True
            popt8.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same exclusive pattern with popt6 as the active box.
    ''' </summary>
    Public Sub popt6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles popt6.CheckedChanged
        If popt6.CheckState = CheckState.Checked Then

            popt1.Enabled = False
            popt2.Enabled = False
            popt3.Enabled = False
            popt4.Enabled = False
            popt5.Enabled = False
            popt7.Enabled = False
            popt8.Enabled = False

        Else

            popt1.Enabled = True
            popt2.Enabled = True
            popt3.Enabled = True
            popt4.Enabled = True
            popt5.Enabled = True
            popt6.Enabled = True
            popt7.Enabled = True
            popt8.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same exclusive pattern with popt7 as the active box.
    ''' </summary>
    Public Sub popt7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles popt7.CheckedChanged
        If popt7.CheckState = CheckState.Checked Then


            popt1.Enabled = False
            popt2.Enabled = False
            popt3.Enabled = False
            popt4.Enabled = False
            popt5.Enabled = False
            popt6.Enabled = False
            popt8.Enabled = False


        Else

            popt1.Enabled = True
            popt2.Enabled = True
            popt3.Enabled = True
            popt4.Enabled = True
            popt5.Enabled = True
            popt6.Enabled = True
            popt7.Enabled = True
            popt8.Enabled = True


        End If
    End Sub

    ''' <summary>
    ''' Same exclusive pattern with popt8 as the active box.
    ''' </summary>
    Public Sub popt8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles popt8.CheckedChanged
        If popt8.CheckState = CheckState.Checked Then

            popt1.Enabled = False
            popt2.Enabled = False
            popt3.Enabled = False
            popt4.Enabled = False
            popt5.Enabled = False
            popt6.Enabled = False
            popt7.Enabled = False

        Else

            popt1.Enabled = True
            popt2.Enabled = True
            popt3.Enabled = True
            popt4.Enabled = True
            popt5.Enabled = True
            popt6.Enabled = True
            popt7.Enabled = True
            popt8.Enabled = True

        End If
    End Sub

    Public Sub WebNavgo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebNavgo.Click
        Try

            ' The typed address goes into two settings entries, MainNavPage and ScreenBrowse, with
            ' the same value.
            My.Settings.MainNavPage = mainWebNavtxt.Text
            My.Settings.ScreenBrowse = mainWebNavtxt.Text
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")

        Catch ex As Exception

        End Try
    End Sub

    Public Sub ResetWebnav_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetWebnav.Click
        Try

            My.Settings.MainNavPage = Nothing
            ' Save writes the cleared value to the user settings store, so the reset persists
            ' after the form closes.
            My.Settings.Save()
            MsgBox("Resetted." & vbCr & vbCr & "Reseteado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Polls the player and advances the playlist when it reports wmppsStopped. Repeat takes
    ''' priority over random, and random over moving to the next item. Both timers stop when the
    ''' list runs out in plain order, or when it is empty.
    ''' </summary>
    Public Sub Timer154_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer154.Tick

        Try
            Dim aSAb45 As Integer
            ' The index is read before the play state is checked, so the in-order branch advances
            ' from the entry that just finished.
            aSAb45 = MainListBox1.SelectedIndex()

            If MainMediaPlayer.playState = WMPPlayState.wmppsStopped Then

                Dim aSAb56 As Integer
                aSAb56 = MainListBox1.Items.Count

                ' The count label is refreshed on each stopped tick because the random and
                ' in-order branches below read their bounds from it.
                MainListBoxQty.Text = (MainListBox1.Items.Count)

                If MainListRepeat.CheckState = CheckState.Checked Then

                    MainMediaPlayer.settings.volume = MainTrackBar.Value
                    ' Assigning the same path again reloads the current entry, so with repeat on
                    ' one entry loops forever.
                    MainMediaPlayer.URL = (MainListBox1.SelectedItem)
                    MainListBoxQty.Text = (MainListBox1.Items.Count)
                    Timer155.Start()
                ElseIf RandmMPSelChk.CheckState = CheckState.Checked Then

                    Dim random As New Random(Guid.NewGuid().GetHashCode())
                    Dim mynum As Integer

                    ' The label text is converted to Integer, and Next excludes its upper bound.
                    ' With 5 entries the pick is 0 to 4, always a valid index, and it can repeat
                    ' the entry that just played.
                    mynum = random.Next(0, (MainListBoxQty.Text))

                    MainListBox1.SelectedIndex = mynum
                    MainMediaPlayer.settings.volume = MainTrackBar.Value
                    MainMediaPlayer.URL = (MainListBox1.SelectedItem)
                    Timer155.Start()
                Else

                    ' Compares the next index with the entry count. With 3 entries and index 1, 2
                    ' < 3, so entry 2 plays. At index 2, 3 < 3 fails and both timers stop.
                    If aSAb45 + 1 < MainListBoxQty.Text Then


                        MainListBox1.SelectedIndex = aSAb45 + 1
                        MainMediaPlayer.settings.volume = MainTrackBar.Value
                        MainMediaPlayer.URL = (MainListBox1.SelectedItem)
                        Timer155.Start()

                    Else
                        Timer154.Stop()
                        Timer155.Stop()

                    End If
                End If
            End If

        Catch
            ' The fallback repeats the decision without checking the play state, so any exception
            ' in the Try (for example an empty selection) still moves playback along.
            Dim aSAb As Integer
            aSAb = MainListBox1.SelectedIndex()

            If MainListRepeat.Checked Then


                MainMediaPlayer.settings.volume = MainTrackBar.Value
                MainMediaPlayer.URL = (MainListBox1.SelectedItem)
                MainListBoxQty.Text = (MainListBox1.Items.Count)
                ' Unlike the Try path, the repeat and random fallbacks restart Timer154 as well,
                ' keeping polling alive after the error.
                Timer154.Start()
                Timer155.Start()

            ElseIf RandmMPSelChk.CheckState = CheckState.Checked AndAlso MainListBox1.Items.Count > 0 Then

                Dim random As New Random(Guid.NewGuid().GetHashCode())
                Dim mynum As Integer

                mynum = random.Next(0, (MainListBoxQty.Text))

                MainListBox1.SelectedIndex = mynum

                MainMediaPlayer.settings.volume = MainTrackBar.Value
                MainMediaPlayer.URL = (MainListBox1.SelectedItem)
                Timer154.Start()
                Timer155.Start()
            Else

                ' Same bound as the Try path: with index 2 of 3 entries the timers stop instead of
                ' advancing.
                If aSAb + 1 < MainListBoxQty.Text Then


                    MainListBox1.SelectedIndex = aSAb + 1

                    MainMediaPlayer.settings.volume = MainTrackBar.Value
                    MainMediaPlayer.URL = (MainListBox1.SelectedItem)
                    Timer155.Start()

                Else
                    Timer154.Stop()
                    Timer155.Stop()

                End If
            End If
        End Try
    End Sub

    Public Sub Timer155_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer155.Tick

        Try
            ' The one-step increment is overwritten by the Value assignment below in the same
            ' tick. Any exception, such as having no current media, is swallowed.
            ProgressBar15.Increment(1)

            Dim aSA1 As Integer
            Dim abSA As Integer

            aSA1 = CInt(MainMediaPlayer.currentMedia.duration)
            abSA = CInt(MainMediaPlayer.Ctlcontrols.currentPosition)
            ' Duration and position are in seconds, and CInt rounds to the nearest whole number (a
            ' 215.6 s track gives a Maximum of 216). Maximum is set before Value so the position
            ' fits the new range.
            ProgressBar15.Maximum = CInt(MainMediaPlayer.currentMedia.duration)
            ProgressBar15.Value = CInt(MainMediaPlayer.Ctlcontrols.currentPosition)

        Catch

        End Try


    End Sub


    Public Sub MainRemoveSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainRemoveSelect.Click
        Try


            ' SelectedIndex is -1 when nothing is selected, so the guard makes the button do
            ' nothing then. The count label is still rewritten.
            If MainListBox1.SelectedIndex >= 0 Then MainListBox1.Items.RemoveAt(MainListBox1.SelectedIndex)
            MainListBoxQty.Text = (MainListBox1.Items.Count)


        Catch ex As Exception

        End Try

    End Sub

    Public Sub MainAddSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainAddSelect.Click

        Try

            ' TransitionList is cleared on every add, so it only ever holds the batch from the
            ' latest dialog.
            TransitionList.Items.Clear()

            ' Into an empty playlist the chosen files go only to MainListBox1. When entries
            ' already exist, the else branch also copies the new batch into TransitionList.
            If MainListBox1.Items.Count = 0 Then

                Try

                    OpenFileDialog1.Multiselect = True
                    If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ' Reset returns the dialog to its defaults, which is why Multiselect is
                        ' set again before each ShowDialog.
                        OpenFileDialog1.Reset()
                        Exit Sub
                    Else
                        OpenFileDialog1.Multiselect = True
                        'ok.
                    End If

                    For Each fileoneMain As String In OpenFileDialog1.FileNames
                        MainListBox1.Items.Add((fileoneMain))
                    Next
                    MainListBoxQty.Text = (MainListBox1.Items.Count)
                    ' The string "-1" is converted to a number for the comparison, so when nothing
                    ' is selected the first entry becomes selected and Play has a target.
                    If MainListBox1.SelectedIndex = "-1" Then MainListBox1.SelectedIndex = "0"


                Catch ex As Exception
                    ' A failure while adding ends the handler, so the count label may not match
                    ' the entries added so far.
                    Exit Sub
                End Try

            Else

                TransitionList.Items.Clear()

                Try

                    OpenFileDialog1.Multiselect = True
                    If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                        Exit Sub
                    Else
                        OpenFileDialog1.Multiselect = True
                        'ok.
                    End If

                    For Each filetwoMain As String In OpenFileDialog1.FileNames
                        MainListBox1.Items.Add((filetwoMain))
                        TransitionList.Items.Add(filetwoMain)

                    Next


                    MainListBoxQty.Text = (MainListBox1.Items.Count)
                    If MainListBox1.SelectedIndex = "-1" Then MainListBox1.SelectedIndex = "0"

                Catch ex As Exception
                    Exit Sub
                End Try


            End If
        Catch ex As Exception

        End Try
    End Sub


    Public Sub MainTrackBar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainTrackBar.Scroll
        Try

            ' The track bar value is passed straight to the player's volume, whose scale runs from
            ' 0 to 100.
            MainMediaPlayer.settings.volume = MainTrackBar.Value

        Catch

        End Try
    End Sub

    Public Sub MainStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainStop.Click
        Try


            ' The timers stop before the URL is cleared. Otherwise Timer154 would see the stopped
            ' state and start the next entry.
            Timer154.Stop()
            Timer155.Stop()
            ProgressBar15.Value = 0
            MainMediaPlayer.URL = ""
            ' Unpause2 is a control on the Menu form, and it is enabled here just as the play
            ' handlers enable it.
            My.Forms.Menu.Unpause2.Enabled = True
        Catch

        End Try
    End Sub

    Public Sub MainFoward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainFoward.Click
        Try


            ' Playback is halted before the bound check, so at the last entry the button still
            ' stops the player.
            Timer154.Stop()
            Timer155.Stop()
            ProgressBar15.Value = 0
            MainMediaPlayer.URL = ""

            ' Skipping needs more than one item and a next one. With one item, or at the last
            ' item, the timers stay stopped.
            If MainListBox1.Items.Count > 1 AndAlso MainListBox1.SelectedIndex + 1 < MainListBox1.Items.Count Then

                Timer154.Start()
                Timer155.Start()
                ' The track bar goes to 0 before its value is copied into the player, so the
                ' skipped-to entry starts at volume 0 until the bar is moved.
                MainTrackBar.Value = 0

                MainListBox1.SelectedIndex = MainListBox1.SelectedIndex + 1

                MainMediaPlayer.URL = (MainListBox1.SelectedItem)
                MainMediaPlayer.settings.volume = MainTrackBar.Value

                Timer368.Start()
            End If
        Catch ex As Exception

        End Try


    End Sub

    Public Sub MainBackward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainBackward.Click

        Try


            ' Same stop-then-restart sequence as MainFoward_Click. Stopping first keeps Timer154
            ' from advancing on its own during the change.
            Timer154.Stop()
            Timer155.Stop()
            ProgressBar15.Value = 0
            MainMediaPlayer.URL = ""


            ' With one entry or none the player stays stopped. With two or more the previous entry
            ' plays, or the first one again.
            If MainListBox1.Items.Count > 1 Then

                Timer154.Start()
                Timer155.Start()
                MainTrackBar.Value = 0

                ' At the first item the index stays, and that item plays again.
                If MainListBox1.SelectedIndex > 0 Then MainListBox1.SelectedIndex = MainListBox1.SelectedIndex - 1

                MainMediaPlayer.URL = (MainListBox1.SelectedItem)
                ' As in MainFoward_Click, the volume comes from the track bar just set to 0.
                MainMediaPlayer.settings.volume = MainTrackBar.Value

                Timer368.Start()
            End If

        Catch

        End Try

    End Sub

    Public Sub MainListBox1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainListBox1.DoubleClick
        Try
            Dim aSAb4 As Integer
            aSAb4 = MainListBox1.SelectedIndex()

            My.Forms.Menu.Unpause2.Enabled = True

            ' In random mode a new index replaces the clicked entry before the branches below load
            ' it. So a double-click plays a random entry, not the clicked one.
            If RandmMPSelChk.CheckState = CheckState.Checked Then

                Dim random As New Random(Guid.NewGuid().GetHashCode())
                Dim mynum As Integer

                mynum = random.Next(0, (MainListBoxQty.Text))

                MainListBox1.SelectedIndex = mynum
                Timer154.Start()
                Timer155.Start()

            End If

            ' The repeat branch loads the entry without touching the layout. The else branch first
            ' hides MainPictureChordM and fills the area with the player so video is visible.
            If MainListRepeat.Checked Then


                MainMediaPlayer.settings.volume = MainTrackBar.Value
                MainMediaPlayer.URL = (MainListBox1.SelectedItem)
                Timer154.Start()
                Timer155.Start()
            Else

                MainPictureChordM.Dock = DockStyle.None
                MainPictureChordM.Visible = False
                MainMediaPlayer.Dock = DockStyle.Fill
                MainMediaPlayer.Visible = True
                MainMediaPlayer.settings.volume = MainTrackBar.Value
                MainMediaPlayer.URL = (MainListBox1.SelectedItem)
                Timer154.Start()
                Timer155.Start()
            End If
        Catch
            ' On any exception the player is still brought forward and told to play the selected
            ' entry.
            MainPictureChordM.Dock = DockStyle.None
            MainPictureChordM.Visible = False
            MainMediaPlayer.Dock = DockStyle.Fill
            MainMediaPlayer.Visible = True
            MainMediaPlayer.settings.volume = MainTrackBar.Value
            MainMediaPlayer.URL = (MainListBox1.SelectedItem)
            Timer154.Start()
            Timer155.Start()

        End Try
    End Sub

    Public Sub MainListBox1_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles MainListBox1.DragDrop


        Try
            ' With autoconvert True, FileDrop data comes back as an array of full paths. Each path
            ' is added unfiltered, in the order given.
            Dim s() As String = CType(e.Data.GetData(DataFormats.FileDrop, True), String())
            Dim oneStr As String
            For Each oneStr In s
                MainListBox1.Items.Add(oneStr)

            Next

            ' As in MainAddSelect_Click, a list with no selection gets its first entry selected
            ' after the drop.
            If MainListBox1.SelectedIndex = "-1" Then MainListBox1.SelectedIndex = "0"


            MainListBoxQty.Text = (MainListBox1.Items.Count)

        Catch ex As Exception

        End Try


    End Sub

    Public Sub MainListBox1_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles MainListBox1.DragOver
        Try

            ' Only file drops get an effect. For other data the effect stays None, so the DragDrop
            ' handler is never reached.
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If


        Catch

        End Try
    End Sub

    Public Sub MainListBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MainListBox1.KeyPress
        Try
            ' Character code 13 is the carriage return produced by Enter. It plays the selected
            ' entry without the random pick or layout change of MainPlay_Click.
            If Asc(e.KeyChar) = 13 Then
                Try

                    MainMediaPlayer.settings.volume = MainTrackBar.Value
                    MainMediaPlayer.URL = (MainListBox1.SelectedItem)
                    Timer154.Start()
                    Timer155.Start()


                Catch

                End Try
            End If
        Catch excepts As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Same logic as MainListBox1_DoubleClick, for the Play button: random mode replaces the
    ''' selection first, then repeat or normal mode loads it and starts both timers.
    ''' </summary>
    Public Sub MainPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainPlay.Click
        Try
            Dim aSAb335 As Integer
            aSAb335 = MainListBox1.SelectedIndex()

            My.Forms.Menu.Unpause2.Enabled = True

            If RandmMPSelChk.CheckState = CheckState.Checked Then

                Dim random As New Random(Guid.NewGuid().GetHashCode())
                Dim mynum As Integer

                mynum = random.Next(0, (MainListBoxQty.Text))

                MainListBox1.SelectedIndex = mynum
                Timer154.Start()
                Timer155.Start()

            End If

            If MainListRepeat.Checked Then

                MainMediaPlayer.settings.volume = MainTrackBar.Value
                MainMediaPlayer.URL = (MainListBox1.SelectedItem)
                Timer154.Start()
                Timer155.Start()
            Else

                ' Normal play hides the picture panel and docks the player to fill, the reverse of
                ' the unchecked branch of ViewHideMainNav_CheckedChanged.
                MainPictureChordM.Dock = DockStyle.None
                MainPictureChordM.Visible = False
                MainMediaPlayer.Dock = DockStyle.Fill
                MainMediaPlayer.Visible = True
                MainMediaPlayer.settings.volume = MainTrackBar.Value
                MainMediaPlayer.URL = (MainListBox1.SelectedItem)
                Timer154.Start()
                Timer155.Start()
            End If

        Catch ex As Exception
            ' The fallback always uses the normal-mode layout, whichever mode was active when the
            ' exception occurred.
            MainPictureChordM.Dock = DockStyle.None
            MainPictureChordM.Visible = False
            MainMediaPlayer.Dock = DockStyle.Fill
            MainMediaPlayer.Visible = True
            MainMediaPlayer.settings.volume = MainTrackBar.Value
            MainMediaPlayer.URL = (MainListBox1.SelectedItem)
            Timer154.Start()
            Timer155.Start()
        End Try
    End Sub

    Public Sub ViewHideMainNav_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewHideMainNav.CheckedChanged
        Try


            If ViewHideMainNav.CheckState = CheckState.Checked Then

                ' The Menu form's matching check box is set to the same state.
                My.Forms.Menu.ViewHideMainNav.CheckState = CheckState.Checked

                ' An empty address (Nothing equals an empty string in a VB string comparison)
                ' shows the browser without navigating, so it keeps whatever page it already
                ' holds.
                If mainWebNavtxt.Text = Nothing Then
                    MainWebrowser.Show()
                    MainWebrowser.Visible = True
                    MainWebrowser.Dock = DockStyle.Fill

                Else

                    Me.Show()
                    MainWebrowser.Visible = True
                    ' With an address present the browser navigates to it each time the box is
                    ' checked.
                    MainWebrowser.Navigate(mainWebNavtxt.Text)
                    MainWebrowser.Dock = DockStyle.Fill
                End If

            Else

                My.Forms.Menu.ViewHideMainNav.CheckState = CheckState.Unchecked
                ' Unchecking hides both the player and the browser and restores the picture panel
                ' as the filling view.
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
    ''' ExtendToMainPlayer is exclusive with ExtToVidCollageChk and ScreenPlayerCall: checking it
    ''' unchecks both. Unchecking it leaves them as they are.
    ''' </summary>
    Public Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtendToMainPlayer.CheckedChanged
        Try


            If ExtendToMainPlayer.CheckState = CheckState.Checked Then


                ' The Menu form's ViewHideMainPlayer box follows this box in both directions.
                My.Forms.Menu.ViewHideMainPlayer.CheckState = CheckState.Checked


                ExtToVidCollageChk.CheckState = CheckState.Unchecked
                ScreenPlayerCall.CheckState = CheckState.Unchecked

            Else

                My.Forms.Menu.ViewHideMainPlayer.CheckState = CheckState.Unchecked

            End If


            If ExtendToMainPlayer.CheckState = CheckState.Checked Then

                MainMediaPlayer.Dock = DockStyle.Fill
                MainMediaPlayer.Visible = True

            Else
                ' The player is shrunk to zero size as well as undocked and hidden, so it takes no
                ' room in its parent while off.
                MainMediaPlayer.Size = New Size(0, 0)
                MainMediaPlayer.Dock = DockStyle.None
                MainMediaPlayer.Visible = False

            End If


        Catch

        End Try
    End Sub

End Class

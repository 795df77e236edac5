' Drives a compact remote-control window for the main player form CPlayer: it searches CPlayer's
' track list, mirrors search and auto-play settings into CPlayer, collapses CPlayer's panels, and
' copies CPlayer's playback state on load. A second part builds media file lists, either by
' scanning the user's Music folder, the Desktop and a fixed folder, or by file dialogs, drag-over
' and saved text lists, and keeps the count labels beside those lists current. The window fades in
' and out by stepping Opacity on the UI thread, and it can be dragged by Panel1 using the shared
' mPrevPos point. Timers animate the volume trackbar and move eight text items. Option Compare
' Text makes InStr and the string "=" comparisons in this file case-insensitive.
Option Compare Text

Imports System.IO
Imports Microsoft.VisualBasic.FileIO
Imports System.Drawing.Drawing2D
Partial Public Class PlayerControl
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Last mouse position, in Panel1 coordinates, seen by Panel1_MouseMove; while dragging it
    ''' stays at the grab point, so the window follows the cursor.
    ''' </summary>
    Public mPrevPos As New Point

    ''' <summary>
    ''' Each matching item overwrites the selection, so after the loop the last match in list order
    ''' stays selected. Position i is selected, so with duplicate titles the later copy is
    ''' selected, not the earliest one.
    ''' </summary>
    Private Sub Go_Click(sender As System.Object, e As System.EventArgs) Handles Go.Click
        ' Any failure, such as an empty or broken list, is swallowed, and search results and
        ' auto-play are then skipped.
        Try
            Dim intCount As Integer

            ' Upper bound of the loop; on an empty list it is -1, so the loop body never runs.
            intCount = CPlayer.ChordsDJList1.Items.Count - 1

            For i = 0 To intCount

                Dim MatchFound As String
                MatchFound = CStr(CPlayer.ChordsDJList1.Items(i))

                ' InStr returns the 1-based position of the match or 0, and a nonzero result
                ' counts as True. Lowercasing both sides repeats what Option Compare Text already
                ' does.
                If InStr(MatchFound.ToLower, search.Text.ToLower) Then

                    CPlayer.ChordsDJList1.SelectedIndex = i

                End If

                ' Both counters are written on every pass, so only the last write counts: the
                ' selected index plus one. For a last match at index 4 they show "5"; with no
                ' match and no earlier selection, SelectedIndex is -1 and they show "0".
                CPlayer.srchnum.Text = CStr(CPlayer.ChordsDJList1.SelectedIndex + 1)
                srchnum.Text = CStr(CPlayer.ChordsDJList1.SelectedIndex + 1)


            Next

            ' Auto-play runs even when nothing matched, so it plays whatever CPlayer.player1 uses,
            ' such as an earlier selection.
            If CPlayer.SrchAutoPlay.Checked = True Then
                Try


                    ' Own Try, so a playback failure leaves the search results in place.
                    CPlayer.player1()
                    CPlayer.playselec1.Visible = False
                    CPlayer.Pause1.Visible = True
                    CPlayer.cmplayer1.Visible = True
                    CPlayer.Timer7.Start()
                    CPlayer.playselec1.Visible = False
                    CPlayer.Pause1.Visible = True
                    CPlayer.Timer7.Start()

                Catch
                End Try


            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Fades out before closing: Op goes 90, 80, …, 10, which is nine steps of 50 ms. The UI thread
    ''' sleeps between steps, so Refresh is needed to paint each opacity level.
    ''' </summary>
    Private Sub PlayerControl_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try


            Dim Op As Integer = 90

            While Op >= 10

                Me.Opacity = Op / 100
                Me.Refresh()
                Threading.Thread.Sleep(50)
                Op = Op - 10

            End While
        Catch ex As Exception

        End Try

    End Sub


    Private Sub PlayerControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' With TransparencyKey set to black, pure black pixels of the form become see-through.
            Me.AllowTransparency = True
            Me.TransparencyKey = Color.Black

            Dim i As Double

            i = 0

            ' Adds 0.1 per step from 0 with a 100 ms sleep, so the fade-in blocks the UI for over
            ' a second. Floating-point sums of 0.1 do not hit 1.1 exactly, so the number of steps
            ' comes from the <= test and not from exact values.
            While i <= 1.1

                Me.Opacity = i

                Me.Refresh()

                Threading.Thread.Sleep(100)

                i = i + 0.1


            End While
            ' Inside the fade's Try, so if the fade throws, the form keeps its designer size.
            Me.Size = New Drawing.Size(874, 657)
        Catch
        End Try

        ' Runs even if the fade failed. It lays out the sender box and hides the eight lettered
        ' group boxes, which start out hidden.
        Me.SenderGroupBox.Size = New Drawing.Size(858, 190)
        Me.SenderGroupBox.Location = New Point(5, 61)

        Me.GroupBoxA.Visible = False
        Me.GroupBoxb.Visible = False
        Me.GroupBoxc.Visible = False
        Me.GroupBoxd.Visible = False
        Me.GroupBoxe.Visible = False

        Me.GroupBoxf.Visible = False
        Me.GroupBoxg.Visible = False
        Me.GroupBoxh.Visible = False

        Try
            ' CPlayer's state is copied only when its Timer7 is running, which Go_Click starts on
            ' auto-play. If nothing is playing, this window's displays keep their designer values.
            If CPlayer.Timer7.Enabled = True Then
                Me.Timer7.Start()
                Me.PlayStime.Text = CPlayer.PlayStime.Text
                ' Runs before Maximum and Value are set below, so this step applies to the old
                ' range.
                Me.ProgressBar1.Increment(1)
                Dim intEndTime As Integer
                Dim intCurrPos As Integer

                ' CInt rounds the duration in seconds to the nearest integer, e.g. 215.6 becomes
                ' 216. If Value falls outside 0..Maximum, it throws, and the Catch skips the time
                ' text, track count and volume copies that follow.
                intEndTime = CInt(CPlayer.cmplayer1.currentMedia.duration) 'get total track length
                intCurrPos = CInt(CPlayer.cmplayer1.Ctlcontrols.currentPosition)

                ' Maximum is set before Value, so the position is checked against this track's
                ' length, not the previous one's.
                Me.ProgressBar1.Maximum = intEndTime
                Me.ProgressBar1.Value = intCurrPos
                Me.fintimetxt.Text = CPlayer.fintimetxt.Text

                Me.TCount.Text = CStr(CPlayer.ChordsDJList1.Items.Count)
                ' The volume from CPlayer's player is shown on this form's trackbar.
                Me.TrackBar1.Value = CPlayer.cmplayer1.settings.volume
            End If

        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Volume fade-in. The Interval value doubles as the step size, so each tick adds 1, up to 100.
    ''' The timer stops when the value reaches 100, also when it was started at 100.
    ''' </summary>
    Private Sub Timer33_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer33.Tick
        Try
            ' The interval is reset to 1 ms on every tick, so after the first tick the fade
            ' advances as fast as the timer can fire.
            Me.Timer33.Interval = 1
            Me.TrackBar1.Value = Math.Min(100, Me.TrackBar1.Value + Me.Timer33.Interval)

            If Me.TrackBar1.Value = 100 Then
                Me.Timer33.Stop()

            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Volume fade-out, the mirror of Timer33: 1 is subtracted per tick until the value reaches 0,
    ''' also when it was started at 0.
    ''' </summary>
    Private Sub Timer25_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer25.Tick
        Try
            Me.Timer25.Interval = 1
            ' Math.Max keeps the value from going below 0. Because of it, the stop test below is
            ' reached even when the fade starts at 0.
            Me.TrackBar1.Value = Math.Max(0, Me.TrackBar1.Value - Me.Timer25.Interval)
            If Me.TrackBar1.Value = 0 Then
                Me.Timer25.Stop()

            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Moving texts run on Timer368, which the other windows start and stop together with this box.
    ''' </summary>
    Private Sub AddMovToTxtPopOuts_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddMovToTxtPopOuts.CheckedChanged
        Try
            ' Only the Checked state starts the timer; Unchecked and Indeterminate both stop it.
            If AddMovToTxtPopOuts.CheckState = CheckState.Checked Then
                Me.Timer368.Start()
            Else
                Me.Timer368.Stop()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Moves the eight text pop-outs to random places, as CreatePic18.Timer1 moves the widgets it is
    ''' started with. Stopping puts the texts back in their column (CreatePic15 LinksStop).
    ''' </summary>
    Private Sub Timer368_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer368.Tick
        Try
            ' After the first tick, the texts jump once every seven seconds.
            Me.Timer368.Interval = 7000

            ' Two generators seeded from fresh GUID hashes, so they differ even when created in
            ' the same instant, which a clock-based seed would not give.
            Dim intcontrolx As New Random(Guid.NewGuid().GetHashCode())
            Dim intcontroly As New Random(Guid.NewGuid().GetHashCode())

            ' Next's upper bound is exclusive: x, y, z, h, j and k fall in 0..899, w in 0..799 and
            ' l in 0..699.
            Dim x As Integer = intcontrolx.Next(0, 900)
            Dim y As Integer = intcontroly.Next(0, 900)
            Dim z As Integer = intcontrolx.Next(0, 900)
            Dim h As Integer = intcontroly.Next(0, 900)
            Dim j As Integer = intcontrolx.Next(0, 900)
            Dim k As Integer = intcontroly.Next(0, 900)
            Dim w As Integer = intcontroly.Next(0, 800)
            Dim l As Integer = intcontroly.Next(0, 700)

            ' Each coordinate adds two values and subtracts a third, so it spans about -899 to
            ' 1798 and can put a text off-screen. Example: y=100, z=200, j=50 gives X = 250.
            CreateText1.Location = New Point(y + z - j, x - h + k)
            CreateText2.Location = New Point(z + x - h, y - j + k)
            CreateText3.Location = New Point(k + w - j, y - h + x)
            CreateText4.Location = New Point(l + j - y, z - h + k)
            CreateText5.Location = New Point(y + z - h, k - x + j)
            CreateText6.Location = New Point(x + z - j, l - k + w)
            CreateText7.Location = New Point(w + h - z, y - l + k)
            CreateText8.Location = New Point(l + k - j, y - x + z)
        Catch
        End Try
    End Sub

    Private Sub SrchAutoPlay_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles SrchAutoPlay.CheckedChanged
        Try
            ' The Else branch also covers Indeterminate, which is forced to Unchecked here and in
            ' CPlayer.
            If Me.SrchAutoPlay.CheckState = CheckState.Checked Then
                CPlayer.SrchAutoPlay.CheckState = CheckState.Checked
            Else
                ' Setting Unchecked again does not raise CheckedChanged if the box is already
                ' unchecked, so this does not recurse.
                Me.SrchAutoPlay.CheckState = CheckState.Unchecked
                CPlayer.SrchAutoPlay.CheckState = CheckState.Unchecked
            End If
        Catch
        End Try
    End Sub


    Private Sub search_TextChanged(sender As System.Object, e As System.EventArgs) Handles search.TextChanged
        Try
            ' Keeps CPlayer's search box equal to this one on every keystroke.
            CPlayer.search.Text = Me.search.Text

        Catch ex As Exception

        End Try
    End Sub

    Private Sub srchnum_TextChanged(sender As System.Object, e As System.EventArgs) Handles srchnum.TextChanged
        Try
            ' Any change to this box is overwritten by CPlayer's counter. Assigning the same text
            ' raises no further TextChanged, so the handler stops after one pass.
            Me.srchnum.Text = CPlayer.srchnum.Text

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles TurnRandomOff.Click
        Try
            ' Only turns random play off; no handler in this file turns it back on.
            CPlayer.randomItems.CheckState = CheckState.Unchecked
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ControlsAccessHide_Click(sender As System.Object, e As System.EventArgs) Handles ControlsAccessHide.Click
        Try
            ' Hides CPlayer's toolbar, view and menu controls. Nothing in this file makes them
            ' visible again.
            CPlayer.PicContrlsIcon.Visible = False
            CPlayer.ViewAllFrontPictures.Visible = False
            CPlayer.PicWebPanel.Visible = False
            CPlayer.Functions.Visible = False
            CPlayer.tracksInf.Visible = False

            CPlayer.OpenMixingIcon.Visible = False
            CPlayer.SongFunctionAccessMnu.Visible = False

            CPlayer.AccessLocationSrc.Visible = False
            CPlayer.LoadAllWebPages.Visible = False

            CPlayer.ViewPlayNamesPnl.Visible = False
            CPlayer.PlayNamePanelAccess.Visible = False
            CPlayer.MovingIcons.Visible = False
            CPlayer.StopIconMoving.Visible = False
            CPlayer.CloseCollageM.Visible = False
            CPlayer.IconProfSelect.Visible = False

            CPlayer.IconSimpSelect.Visible = False

            CPlayer.cmChangeSz.Visible = False

            CPlayer.cmChangeSz2.Visible = False

            CPlayer.oneplayerview.Visible = False

            CPlayer.twoplayerview.Visible = False

            CPlayer.eightplayerview.Visible = False

            CPlayer.playbview1.Visible = False

            CPlayer.playbview2.Visible = False

            CPlayer.playbview3.Visible = False

            CPlayer.playbview4.Visible = False

            CPlayer.playbview5.Visible = False

            CPlayer.playbview6.Visible = False

            CPlayer.playbview7.Visible = False

            CPlayer.playbview8.Visible = False

            CPlayer.PicturesMainSel.Visible = False

            CPlayer.ConfigMainSel.Visible = False

            CPlayer.PlayersMainSel.Visible = False

            CPlayer.MiscMainSel.Visible = False

            CPlayer.HelpMainSel.Visible = False

        Catch ex As Exception

        End Try

    End Sub

    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles RemoveAllSelecR.Click
        Try
            ' The collapse runs only when the control panel has its full 170 height; in every
            ' other case the window is just resized.
            If Me.playergrpcontrls.Height = 170 Then
                Try

                    ' CPlayer's search section is switched over only when CPlayer's panel is not
                    ' already collapsed to 38.
                    If CPlayer.playergrpcontrls.Height <> 38 Then

                        CPlayer.songsearcherup.Visible = False
                        CPlayer.Timer89.Enabled = True

                        CPlayer.songsearch.Visible = True

                    End If

                    CPlayer.GroupUp.Visible = False
                    CPlayer.Timer51.Enabled = True
                    CPlayer.Groupdown.Visible = True

                    ' Here the height is set directly, while CPlayer's panel is left to its
                    ' Timer51.
                    Me.playergrpcontrls.Height = 38

                    Me.GroupUp.Visible = False
                    Me.Timer51.Enabled = True
                    Me.Groupdown.Visible = True

                    ' 261x56 is the smallest window size set in this file, smaller than
                    ' MenuShrink's 261x115.
                    Me.Size = New Drawing.Size(261, 56)

                Catch

                End Try
            Else
                Me.Size = New Drawing.Size(261, 56)

            End If

        Catch
        End Try
    End Sub

    
    Private Sub EraseAllSelections_Click(sender As System.Object, e As System.EventArgs) Handles EraseAllSelections.Click
        Try
            Dim A As String
            A = ""
            For I = CPlayer.ChordsDJList1.Items.Count - 1 To 0 Step -1
                If CPlayer.ChordsDJList1.Items(I).ToString.Trim.Length = 0 Then
                    CPlayer.ChordsDJList1.Items.RemoveAt(I)

                ElseIf CPlayer.ChordsDJList1.Items(I).ToString.IndexOf(A) <> -1 Then
                    CPlayer.ChordsDJList1.Items.RemoveAt(I)

                End If
            Next I

            Me.TCount.Text = CStr(CPlayer.ChordsDJList1.Items.Count)
        Catch
        End Try
    End Sub

    Private Sub poweroff_Click(sender As System.Object, e As System.EventArgs) Handles poweroff.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MenuShrink_Click(sender As System.Object, e As System.EventArgs) Handles MenuShrink.Click
        Try

            ' The collapse runs only when PlayerGroup1 has its full 153 height; otherwise the
            ' window is just resized.
            If Me.PlayerGroup1.Height = 153 Then
                Try

                    If CPlayer.playergrpcontrls.Height <> 38 Then

                        CPlayer.songsearcherup.Visible = False
                        CPlayer.Timer89.Enabled = True

                        CPlayer.songsearch.Visible = True

                    End If

                    CPlayer.GroupUp.Visible = False
                    CPlayer.Timer51.Enabled = True
                    CPlayer.Groupdown.Visible = True

                    ' Same steps as for CPlayer above, now on this form. Unlike RemoveAllSelecR,
                    ' the panel height is not set here but left to the timers.
                    If playergrpcontrls.Height <> 38 Then

                        songsearcherup.Visible = False
                        Timer89.Enabled = True

                        songsearch.Visible = True

                    End If

                    GroupUp.Visible = False
                    Timer51.Enabled = True
                    Groupdown.Visible = True

                    Me.Size = New Drawing.Size(261, 115)

                Catch

                End Try
            Else
                Me.Size = New Drawing.Size(261, 115)

            End If
        Catch

        End Try
    End Sub

    Private Sub CallCollageI_Click(sender As System.Object, e As System.EventArgs) Handles CallCollageI.Click
        Try
            ' The collage window is shown without an owner, so it stays open when this window
            ' closes.
            collage.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TranspOn_Click(sender As System.Object, e As System.EventArgs) Handles TranspOn.Click
        Try
            Me.AllowTransparency = True
            Me.TransparencyKey = Color.Black

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The key is cleared first, since setting TransparencyKey turns AllowTransparency back on.
    ''' </summary>
    Private Sub TranspOff_Click(sender As System.Object, e As System.EventArgs) Handles TranspOff.Click
        Try
            Me.TransparencyKey = Color.Empty
            Me.AllowTransparency = False

        Catch ex As Exception

        End Try
    End Sub

    Private Sub BorderOn_Click(sender As System.Object, e As System.EventArgs) Handles BorderOn.Click
        Try
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle
            ' Border style is applied to this window and to Screener together, so the two keep the
            ' same frame.
            Screener.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BorderOff_Click(sender As System.Object, e As System.EventArgs) Handles BorderOff.Click
        Try
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            Screener.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Panel1_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseMove
        Try
            ' Mouse movement since the last event, in Panel1 coordinates.
            Dim mDelta As New System.Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' Moving the form also moves Panel1 under the cursor, so the cursor returns to the
                ' grab point in panel coordinates.
                Me.Location += mDelta
                ' Equals the old mPrevPos, so the grab point stays fixed. Example: grabbed at
                ' (10,10), mouse at (15,12): the form moves by (5,2), and mPrevPos stays (10,10).
                mPrevPos = e.Location - mDelta
            Else
                ' Tracks the cursor while no button is held, so the first move with the button
                ' down gives a small delta instead of a jump.
                mPrevPos = e.Location
            End If
        Catch ex As Exception

        End Try
    End Sub


    Private Sub SearchSfiles_Click(sender As System.Object, e As System.EventArgs) Handles SearchSfiles.Click
        Try
            Dim SubFolder As String
            Dim SubFolder2 As String
            Dim SubFolder3 As String
            Dim SubFolder4 As String
            ' Recursive search for the eight listed extensions. Each path found goes into all ten
            ' lists, so they stay equal in content. Nothing is cleared first, so each click adds
            ' the results again.
            For Each SubFolder In My.Computer.FileSystem.GetFiles( _
                My.Computer.FileSystem.SpecialDirectories.MyMusic, _
               FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                SenderListBox.Items.Add(SubFolder)
                SenderGroupBoxA.Items.Add(SubFolder)
                SenderGroupBoxb.Items.Add(SubFolder)
                SenderGroupBoxc.Items.Add(SubFolder)
                SenderGroupBoxd.Items.Add(SubFolder)
                SenderGroupBoxE.Items.Add(SubFolder)
                SenderGroupBoxF.Items.Add(SubFolder)
                SenderGroupBoxG.Items.Add(SubFolder)
                SenderGroupBoxH.Items.Add(SubFolder)
                SenderGroupBoxi.Items.Add(SubFolder)
            Next

            ' Same as for Music. A file found under both roots is added twice.
            For Each SubFolder2 In My.Computer.FileSystem.GetFiles( _
                My.Computer.FileSystem.SpecialDirectories.Desktop, _
               FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                SenderListBox.Items.Add(SubFolder2)
                SenderGroupBoxA.Items.Add(SubFolder2)
                SenderGroupBoxb.Items.Add(SubFolder2)
                SenderGroupBoxc.Items.Add(SubFolder2)
                SenderGroupBoxd.Items.Add(SubFolder2)
                SenderGroupBoxE.Items.Add(SubFolder2)
                SenderGroupBoxF.Items.Add(SubFolder2)
                SenderGroupBoxG.Items.Add(SubFolder2)
                SenderGroupBoxH.Items.Add(SubFolder2)
                SenderGroupBoxi.Items.Add(SubFolder2)
            Next

            ' This folder is searched only when it exists, so without it the Music and Desktop
            ' results are kept and the counts below are still refreshed.
            Dim directory2 As String = "C:\CmMusic"

            ' If a recursive search throws, for example on a folder that cannot be read, the Catch
            ' skips everything after it, including the count labels, while items already added
            ' remain.
            If My.Computer.FileSystem.DirectoryExists(directory2) Then
            For Each SubFolder3 In My.Computer.FileSystem.GetFiles( _
                directory2, _
               FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                SenderListBox.Items.Add(SubFolder3)
                SenderGroupBoxA.Items.Add(SubFolder3)
                SenderGroupBoxb.Items.Add(SubFolder3)
                SenderGroupBoxc.Items.Add(SubFolder3)
                SenderGroupBoxd.Items.Add(SubFolder3)
                SenderGroupBoxE.Items.Add(SubFolder3)
                SenderGroupBoxF.Items.Add(SubFolder3)
                SenderGroupBoxG.Items.Add(SubFolder3)
                SenderGroupBoxH.Items.Add(SubFolder3)
                SenderGroupBoxi.Items.Add(SubFolder3)
            Next
            End If

            ' A list with no items is not selected, so an empty result still updates every
            ' count.
            If SenderListBox.SelectedIndex = "-1" AndAlso SenderListBox.Items.Count > 0 Then
                SenderListBox.SelectedIndex = "0" ' (entered as number or string)
            End If
            ' Each count label is written after its own list is checked, so the ten labels show
            ' the ten list sizes.
            Me.PiclistboxLbQty1.Text = CStr(SenderListBox.Items.Count)

            If SenderGroupBoxA.SelectedIndex = "-1" AndAlso SenderGroupBoxA.Items.Count > 0 Then
                SenderGroupBoxA.SelectedIndex = "0"
            End If

            Me.PiclistboxLbQtyA.Text = CStr(SenderGroupBoxA.Items.Count)

            If SenderGroupBoxb.SelectedIndex = "-1" AndAlso SenderGroupBoxb.Items.Count > 0 Then
                SenderGroupBoxb.SelectedIndex = "0"
            End If

            Me.PiclistboxLbQtyb.Text = CStr(SenderGroupBoxb.Items.Count)

            If SenderGroupBoxc.SelectedIndex = "-1" AndAlso SenderGroupBoxc.Items.Count > 0 Then
                SenderGroupBoxc.SelectedIndex = "0"
            End If

            Me.PiclistboxLbQtyc.Text = CStr(SenderGroupBoxc.Items.Count)

            If SenderGroupBoxd.SelectedIndex = "-1" AndAlso SenderGroupBoxd.Items.Count > 0 Then
                SenderGroupBoxd.SelectedIndex = "0"
            End If

            Me.PiclistboxLbQtyd.Text = CStr(SenderGroupBoxd.Items.Count)

            If SenderGroupBoxE.SelectedIndex = "-1" AndAlso SenderGroupBoxE.Items.Count > 0 Then
                SenderGroupBoxE.SelectedIndex = "0"
            End If
            Me.PiclistboxLbQtye.Text = CStr(SenderGroupBoxE.Items.Count)

            If SenderGroupBoxF.SelectedIndex = "-1" AndAlso SenderGroupBoxF.Items.Count > 0 Then
                SenderGroupBoxF.SelectedIndex = "0"

            End If

            Me.PiclistboxLbQtyf.Text = CStr(SenderGroupBoxF.Items.Count)

            If SenderGroupBoxG.SelectedIndex = "-1" AndAlso SenderGroupBoxG.Items.Count > 0 Then
                SenderGroupBoxG.SelectedIndex = "0"

            End If

            Me.PiclistboxLbQtyg.Text = CStr(SenderGroupBoxG.Items.Count)

            If SenderGroupBoxH.SelectedIndex = "-1" AndAlso SenderGroupBoxH.Items.Count > 0 Then
                SenderGroupBoxH.SelectedIndex = "0"

            End If

            Me.PiclistboxLbQtyh.Text = CStr(SenderGroupBoxH.Items.Count)

            If SenderGroupBoxi.SelectedIndex = "-1" AndAlso SenderGroupBoxi.Items.Count > 0 Then
                SenderGroupBoxi.SelectedIndex = "0"

            End If

            Me.PiclistboxLbQtyi.Text = CStr(SenderGroupBoxi.Items.Count)


        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Adds the chosen files to the main sender list.
    ''' </summary>
    Private Sub PicSeladd1_Click(sender As System.Object, e As System.EventArgs) Handles PicSeladd1.Click, LoadSelecFiles.Click
        Try
            OpenFileDialog1.Title = "Pelnelia"
            OpenFileDialog1.Filter = "All Files |*.*"
            OpenFileDialog1.Multiselect = True

            ' Reset after Cancel clears Title, Filter and Multiselect, which is why they are set
            ' again before every ShowDialog.
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If

            ' Chosen files are appended after existing entries; duplicates are not filtered.
            For Each file As String In OpenFileDialog1.FileNames
                SenderListBox.Items.Add(file)
            Next
            ' There is no count test here as in SearchSfiles, but after a confirmed dialog at
            ' least one file was added, so index 0 exists.
            If SenderListBox.SelectedIndex = "-1" Then
                SenderListBox.SelectedIndex = "0"
            End If
            Me.PiclistboxLbQty1.Text = CStr(SenderListBox.Items.Count)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub PicSelSubtr1_Click(sender As System.Object, e As System.EventArgs) Handles PicSelSubtr1.Click
        Try
            ' With no selection nothing is removed and only the count label is refreshed. After
            ' RemoveAt the list has no selection, so repeated clicks remove nothing until an item
            ' is picked again.
            If SenderListBox.SelectedIndex >= 0 Then SenderListBox.Items.RemoveAt(SenderListBox.SelectedIndex)
            Me.PiclistboxLbQty1.Text = CStr(SenderListBox.Items.Count)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub SenderListFont_Click(sender As System.Object, e As System.EventArgs) Handles SenderListFont.Click
        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ' Resetting on Cancel restores the dialog's defaults, so it opens without the last
                ' chosen font next time.
                FontDialog1.Reset()
                Exit Sub
            Else
                SenderListBox.Font = FontDialog1.Font
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Each save button only opens its dialog; the list is written in that dialog's FileOk.
    ''' </summary>
    Private Sub savePiclist1_Click(sender As System.Object, e As System.EventArgs) Handles savePiclist1.Click
        Try
            SaveFileDialog1.ShowDialog()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub saveTxtList_Click(sender As System.Object, e As System.EventArgs) Handles saveTxtList.Click
        Try
            SaveFileDialog2.ShowDialog()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Writes the main sender list, one entry per line, to the file chosen in either save dialog.
    ''' </summary>
    Private Sub SaveFileDialog1_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk, SaveFileDialog2.FileOk
        Try
            ' sender is late-bound, so the FileName of whichever dialog raised the event is used.
            ' StreamWriter replaces any existing file with that name.
            Dim mysave As New StreamWriter(CStr(sender.FileName))
            ' Items are written with WriteLine, one per line, in list order, which is the format
            ' OpenFileDialog2_FileOk reads back.
            For i = 0 To (SenderListBox.Items.Count - 1)
                mysave.WriteLine(SenderListBox.Items(i))
            Next
            mysave.Close()
            mysave.Dispose()

            MsgBox("Saved" + vbCr + "Guardado", vbInformation, "Pelnelia")

        Catch ex As Exception
            ' Any write error shows its message in both languages; the file may then be partly
            ' written.
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub

    Private Sub SavedPicList1_Click(sender As System.Object, e As System.EventArgs) Handles SavedPicList1.Click
        Try
            ' Choosing a file raises OpenFileDialog2's FileOk inside ShowDialog, so the list is
            ' already appended to when ShowDialog returns.
            If OpenFileDialog2.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog2.Reset()
            End If

            ' With no count test, an empty list makes this assignment throw, and the Catch then
            ' also skips the count update below.
            If SenderListBox.SelectedIndex = "-1" Then
                SenderListBox.SelectedIndex = "0"
            End If
            Me.PiclistboxLbQty1.Text = CStr(SenderListBox.Items.Count)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Appends the lines of a saved list to the main sender list, leaving out blank lines.
    ''' </summary>
    Private Sub OpenFileDialog2_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog2.FileOk
        Try
            Dim strIn As New StreamReader(OpenFileDialog2.FileName)
            Dim strRead As String = strIn.ReadToEnd()
            strIn.Close()

            ' Split on CR and LF separately, so a CRLF ending gives an empty piece between them.
            ' Example: "a", CR, LF, "b" splits into "a", "", "b", and the Trim test keeps only "a"
            ' and "b".
            For Each line As String In strRead.Split(vbCrLf.ToCharArray)
                If line.Trim.Length > 0 Then
                    ' Lines are stored trimmed and appended after existing items; the selection is
                    ' not changed here.
                    SenderListBox.Items.Add(line.Trim)
                End If
            Next
            Me.PiclistboxLbQty1.Text = CStr(SenderListBox.Items.Count)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub CollageSenderClose_Click(sender As System.Object, e As System.EventArgs) Handles CollageSenderClose.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MinimizePC_Click(sender As System.Object, e As System.EventArgs) Handles MinimizePC.Click
        Try
            Me.WindowState = FormWindowState.Minimized

        Catch ex As Exception

        End Try
    End Sub

    Private Sub GFDown_Click(sender As System.Object, e As System.EventArgs) Handles GFDown.Click
        Try
            ' Shrinks to 874x314 and hides this button; SendZoom shows it again.
            Me.GFDown.Visible = False
            Me.Size = New Drawing.Size(874, 314)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Brings the window back to the 874x657 it has after loading, undoing GFDown.
    ''' </summary>
    Private Sub SendZoom_Click(sender As System.Object, e As System.EventArgs) Handles SendZoom.Click
        Try
            Me.Size = New Drawing.Size(874, 657)
            Me.GFDown.Visible = True

        Catch ex As Exception

        End Try
    End Sub

    
    Private Sub SenderListBox_DragOver(sender As System.Object, e As System.Windows.Forms.DragEventArgs) Handles SenderListBox.DragOver
        Try
            ' Only file drops get an effect; for other data the effect stays at its default, so
            ' the cursor shows that the drop is refused.
            If (e.Data.GetDataPresent(DataFormats.FileDrop)) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub

End Class

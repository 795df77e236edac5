' Handles several UI tasks for the player lists: removing tracks, stopping three of the players,
' switching the layout to show only the first player, fading the window on close, and keyboard
' shortcuts that drive the first player. Removing a track refreshes the count labels from the
' list. Stopping a player halts its two timers, resets its progress and artwork, clears its media
' URL, and restores the play button on the matching Player form when that form is showing. The
' play shortcuts call player1 and then start Timer1 and Timer7. The states of ViewReprod1,
' RepeatCB1 and randomItems decide which path a key takes.
Option Compare Text
Imports System.Data.OleDb
Imports WMPLib
Imports Microsoft.Win32


Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    'Remove from play
    Public Sub removeselec3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles removeselec3.Click
        Try
            ' The entry is removed by its position, so the selected copy of a repeated track is the
            ' one that goes.
            If Me.ChordsDJList3.SelectedIndex <> -1 Then ChordsDJList3.Items.RemoveAt(Me.ChordsDJList3.SelectedIndex)
            ' The labels are written after the removal, so they show the new count, for example 4
            ' after removing one of 5 entries, or 0 for an emptied list.
            trackPlayer3Notplay.Text = Me.ChordsDJList3.Items.Count
            trackPlayer3.Text = Me.ChordsDJList3.Items.Count
            TCount3.Text = Me.ChordsDJList3.Items.Count
            ' With no selection, as after removing the selected entry, the first entry is selected
            ' instead. On an empty list, setting index 0 throws, and the empty Catch leaves the
            ' list with no selection.
            If Me.ChordsDJList3.SelectedIndex = "-1" Then
                ChordsDJList3.SelectedIndex = "0"
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Remove takes out the first item equal to the selected one, so with a repeated track the
    ''' earliest copy goes rather than the selected copy. This path updates only two labels and does
    ''' not reselect.
    ''' </summary>
    Public Sub removeselec4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ChordsDJList5.Items.Remove(Me.ChordsDJList5.SelectedItem)
            trackPlayer5Notplay.Text = Me.ChordsDJList5.Items.Count
            trackPlayer5.Text = Me.ChordsDJList5.Items.Count
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same removal, label refresh and reselect-first steps as for list 3, applied to ChordsDJList6
    ''' and its labels.
    ''' </summary>
    Public Sub removeselec5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles removeselec6.Click
        Try
            If Me.ChordsDJList6.SelectedIndex <> -1 Then ChordsDJList6.Items.RemoveAt(Me.ChordsDJList6.SelectedIndex)
            trackPlayer6Notplay.Text = Me.ChordsDJList6.Items.Count
            trackPlayer6.Text = Me.ChordsDJList6.Items.Count
            TCount6.Text = Me.ChordsDJList6.Items.Count
            If Me.ChordsDJList6.SelectedIndex = "-1" Then
                ChordsDJList6.SelectedIndex = "0"
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same removal, label refresh and reselect-first steps, applied to ChordsDJList7 and its three
    ''' labels.
    ''' </summary>
    Public Sub removeselec6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles removeselec7.Click
        Try
            If Me.ChordsDJList7.SelectedIndex <> -1 Then ChordsDJList7.Items.RemoveAt(Me.ChordsDJList7.SelectedIndex)
            trackPlayer7Notplay.Text = Me.ChordsDJList7.Items.Count
            trackPlayer7.Text = Me.ChordsDJList7.Items.Count
            TCount7.Text = Me.ChordsDJList7.Items.Count

            If Me.ChordsDJList7.SelectedIndex = "-1" Then
                ChordsDJList7.SelectedIndex = "0"
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Returns player 3 to its stopped look: only the play button is visible, the progress bar is
    ''' at 0, the default artwork is shown, and the media URL is cleared.
    ''' </summary>
    Public Sub stopselec3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stopselec3.Click
        Try


            Me.playselec3.Visible = True
            Me.Pause3.Visible = False
            Me.Unpause3.Visible = False

            ' Both timers stop before the progress bar is reset, so neither can write a new value
            ' over the 0 set below.
            Me.Timer3.Stop()

            Me.Timer9.Stop()

            Me.ProgressBar3.Value = 0
            Me.PicQuick3.BackgroundImage = My.Resources.photo
            Me.cmplayer3.URL = ""

            ' The main buttons of Player3 are switched only while that form is showing, so a
            ' hidden form keeps whatever button state it had.
            If My.Forms.Player3.Visible = True Then
                My.Forms.Player3.MainUnpause.Visible = False
                My.Forms.Player3.MainPause.Visible = False
                My.Forms.Player3.MainPlay.Visible = True

            End If

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same stop sequence as for player 3, applied to player 6, its timers Timer6 and Timer12, and
    ''' the Player6 form.
    ''' </summary>
    Public Sub stopselec5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stopselec6.Click
        Try


            Me.playselec6.Visible = True
            Me.Pause6.Visible = False
            Me.Unpause6.Visible = False

            Me.Timer6.Stop()
            Me.Timer12.Stop()
            Me.ProgressBar6.Value = 0
            Me.PicQuick6.BackgroundImage = My.Resources.photo
            Me.cmplayer6.URL = ""

            If My.Forms.Player6.Visible = True Then
                My.Forms.Player6.MainUnpause.Visible = False
                My.Forms.Player6.MainPause.Visible = False
                My.Forms.Player6.MainPlay.Visible = True

            End If

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same stop sequence, applied to player 7, its timers Timer13 and Timer19, and the Player7
    ''' form.
    ''' </summary>
    Public Sub stopselec6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stopselec7.Click
        Try


            Me.playselec7.Visible = True
            Me.Pause7.Visible = False
            Me.Unpause7.Visible = False

            Me.Timer13.Stop()

            Me.Timer19.Stop()

            Me.ProgressBar7.Value = 0
            Me.PicQuick7.BackgroundImage = My.Resources.photo
            Me.cmplayer7.URL = ""

            If My.Forms.Player7.Visible = True Then
                My.Forms.Player7.MainUnpause.Visible = False
                My.Forms.Player7.MainPause.Visible = False
                My.Forms.Player7.MainPlay.Visible = True

            End If
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Shows only the first player: its group gets the full 217 by 195 size, and the other seven
    ''' groups shrink to 0 by 0 instead of being hidden. The first player and list are shown, and
    ''' the other players and lists are hidden.
    ''' </summary>
    Public Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles viewlinecontrolA.Click

        PlayerGroup1.Size = New System.Drawing.Size(217, 195)
        PlayerGroup2.Size = New System.Drawing.Size(0, 0)
        PlayerGroup3.Size = New System.Drawing.Size(0, 0)
        PlayerGroup4.Size = New System.Drawing.Size(0, 0)
        PlayerGroup5.Size = New System.Drawing.Size(0, 0)
        PlayerGroup6.Size = New System.Drawing.Size(0, 0)
        PlayerGroup7.Size = New System.Drawing.Size(0, 0)
        PlayerGroup8.Size = New System.Drawing.Size(0, 0)
        cmplayer1.Visible = True
        cmplayer2.Visible = False
        cmplayer3.Visible = False
        cmplayer4.Visible = False
        cmplayer5.Visible = False
        cmplayer6.Visible = False
        cmplayer7.Visible = False
        cmplayer8.Visible = False
        ChordsDJList1.Visible = True
        ChordsDJList2.Visible = False
        ChordsDJList3.Visible = False
        ChordsDJList4.Visible = False
        ChordsDJList5.Visible = False
        ChordsDJList6.Visible = False
        ChordsDJList7.Visible = False
        ChordsDJList8.Visible = False
        ' This view's own button hides and the other seven show, so the user can switch to another
        ' view from here.
        viewlinecontrolA.Visible = False
        viewlinecontrolB.Visible = True
        viewlinecontrolC.Visible = True
        viewlinecontrolD.Visible = True
        viewlinecontrolE.Visible = True
        viewlinecontrolF.Visible = True
        viewlinecontrolG.Visible = True
        viewlinecontrolH.Visible = True
    End Sub

    Private Sub CPlayer_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try

            Dim i As Integer
            ' Fades the window before it closes: i takes the values 90, 80 and so on down to 10,
            ' giving nine opacity steps from 0.9 to 0.1. Each step repaints and waits 50 ms, about
            ' 450 ms in all, on the UI thread.
            For i = 90 To 10 Step -10
                Opacity = i / 100
                Me.Refresh()
                Threading.Thread.Sleep(50)
            Next
            ' If closing Player1 or Player2 throws, the empty Catch ends the handler. The close is
            ' not cancelled either way.
            My.Settings.LoadScreen = Nothing
            My.Forms.Player1.Close()
            My.Forms.Player2.Close()
        Catch

        End Try
    End Sub

    Private Sub CPlayer_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' CtrlKeyDown reads the live keyboard state, not e.Modifiers. Every key block below is
            ' tested in turn.
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.T Then


                Try

                    PelneliaSelect.Show()
                    ' Setting Normal after Show brings the window back if it was minimized.
                    PelneliaSelect.WindowState = FormWindowState.Normal
                Catch
                End Try
            End If

            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.Q Then
                Try

                    ' Me.Close raises FormClosing, so the fade runs before Menu is closed.
                    My.Settings.LoadScreen = Nothing
                    Me.Close()
                    My.Forms.Menu.Close()
                Catch

                End Try
            End If

            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.C Then
                Try
                    ' SendKeys sends a Print Screen keystroke to the active window.
                    SendKeys.Send("{PRTSC}")
                Catch

                End Try
            End If

            If e.KeyCode = Keys.F1 Then
                Try
                    ' The guide is written out from the embedded resource before it is opened. If
                    ' writing fails and no earlier copy exists, the PDF is not opened and the help
                    ' site still opens.
                    SaveResources("C:\CmFiles\PelneliaUserGuide.pdf", My.Resources.PelneliaUsersGuide)
                    If My.Computer.FileSystem.FileExists("C:\CmFiles\PelneliaUserGuide.pdf") Then System.Diagnostics.Process.Start("C:\CmFiles\PelneliaUserGuide.pdf")
                    System.Diagnostics.Process.Start("www.help.example")
                Catch
                End Try
            End If

            ' F7 starts playback in one of three modes: repeat when RepeatCB1 is checked, else
            ' random when randomItems is checked, else the current selection.
            If e.KeyCode = Keys.F7 AndAlso ViewReprod1.CheckState = CheckState.Checked Then
                If RepeatCB1.Checked = True Then

                    TCount.Text = ChordsDJList1.Items.Count
                    ' Under Option Compare Text this is a text comparison. A count of 3 gives "3"
                    ' > "0", which is true. An empty list gives "0" > "0", which is false, so
                    ' nothing starts.
                    If TCount.Text > "0" Then

                        REVERSEPLAYER.CreatePictureBox1.Enabled = True
                        FOWARDPLAYER.CreatePictureBox1.Enabled = True
                        Unpause1.Enabled = True
                        player1()
                        cmplayer1.Visible = True
                        Unpause1.Enabled = True
                        Unpause1.Visible = False
                        backselec1.Enabled = True
                        fowardselec1.Enabled = True
                        My.Forms.Menu.Unpause.Enabled = True
                        Timer1.Start()
                        Timer7.Start()

                    End If
                ElseIf Me.randomItems.CheckState = CheckState.Checked Then
                    Dim RndNum As Integer = ChordsDJList1.SelectedIndex
                    RndNum = ChordsDJList1.SelectedIndex


                    ' Seeding from the hash of a new Guid gives a different sequence on each key
                    ' press, even when presses come close together.
                    Dim ButNum3VariantA As New System.Random(Guid.NewGuid().GetHashCode())
                    Dim ButNum3VariantB As Integer = ChordsDJList1.Items.Count
                    ' Next(1, Count + 1) returns 1 to Count inclusive. For 5 items that is 1 to 5,
                    ' and the minus one below maps it to index 0 to 4. With an empty list the
                    ' result is 1, index 0 is out of range, and the outer Catch ends the handler.
                    Me.randomnum.Text = ButNum3VariantA.Next(1, ButNum3VariantB + 1)

                    Me.ChordsDJList1.SelectedIndex = CInt(Me.randomnum.Text) - 1

                    REVERSEPLAYER.CreatePictureBox1.Enabled = True
                    FOWARDPLAYER.CreatePictureBox1.Enabled = True
                    Unpause1.Enabled = True
                    player1()
                    cmplayer1.Visible = True
                    Unpause1.Enabled = True
                    Unpause1.Visible = False
                    backselec1.Enabled = True
                    fowardselec1.Enabled = True
                    My.Forms.Menu.Unpause.Enabled = True
                    SelectionRunning.Text = ChordsDJList1.SelectedItem
                    ' The label shows the 1-based position, so index 2 displays as 3.
                    indexingNum1.Text = ChordsDJList1.SelectedIndex + 1
                    TCount.Text = ChordsDJList1.Items.Count
                    ' A height of 195 means the group is fully open, as set by the layout button.
                    ' When the group is shorter and AutoOpenPlayers is checked, Timer50 is enabled
                    ' and the Groupdown and GroupUp buttons swap.
                    If PlayerGroup1.Height <> 195 Then
                        If AutoOpenPlayers.Checked = True Then

                            Groupdown.Visible = False
                            Timer50.Enabled = True
                            GroupUp.Visible = True

                        End If
                    End If
                    ' The timers start only after player1 has been called with the chosen
                    ' selection.
                    Timer1.Start()
                    Timer7.Start()
                Else
                    ' Plays whatever is currently selected. This path also refreshes
                    ' trackPlayer1Notplay.
                    REVERSEPLAYER.CreatePictureBox1.Enabled = True
                    FOWARDPLAYER.CreatePictureBox1.Enabled = True
                    Unpause1.Enabled = True
                    player1()
                    cmplayer1.Visible = True
                    Unpause1.Enabled = True
                    Unpause1.Visible = False
                    backselec1.Enabled = True
                    fowardselec1.Enabled = True
                    My.Forms.Menu.Unpause.Enabled = True
                    SelectionRunning.Text = ChordsDJList1.SelectedItem
                    indexingNum1.Text = ChordsDJList1.SelectedIndex + 1
                    TCount.Text = ChordsDJList1.Items.Count
                    trackPlayer1Notplay.Text = ChordsDJList1.Items.Count

                    If PlayerGroup1.Height <> 195 Then
                        If AutoOpenPlayers.Checked = True Then

                            Groupdown.Visible = False
                            Timer50.Enabled = True
                            GroupUp.Visible = True

                        End If
                    End If
                    Timer1.Start()
                    Timer7.Start()
                End If
            End If
            If e.KeyCode = Keys.F6 AndAlso ViewReprod1.CheckState <> CheckState.Checked Then
                Try
                    ' TCount is not recomputed on this path, so the check uses the count last
                    ' written to it.
                    If TCount.Text > "0" Then

                        REVERSEPLAYER.CreatePictureBox1.Enabled = True
                        FOWARDPLAYER.CreatePictureBox1.Enabled = True
                        Unpause1.Enabled = True
                        player1()
                        cmplayer1.Visible = True
                        Unpause1.Enabled = True
                        Unpause1.Visible = False
                        backselec1.Enabled = True
                        fowardselec1.Enabled = True
                        My.Forms.Menu.Unpause.Enabled = True
                    End If
                Catch
                End Try
            End If

            ' F9 hides and F10 shows the first player, its list and its group together, without
            ' changing the group size.
            If e.KeyCode = Keys.F9 Then
                cmplayer1.Visible = False
                ChordsDJList1.Visible = False
                PlayerGroup1.Visible = False
            End If
            If e.KeyCode = Keys.F10 Then
                cmplayer1.Visible = True
                ChordsDJList1.Visible = True
                PlayerGroup1.Visible = True
            End If

            If e.KeyCode = Keys.F5 AndAlso ViewReprod1.CheckState = CheckState.Checked Then
                Try
                    ' At the first item the index stays, and player1 plays that item again.
                    If Me.ChordsDJList1.SelectedIndex > 0 Then Me.ChordsDJList1.SelectedIndex = Me.ChordsDJList1.SelectedIndex - 1
                    REVERSEPLAYER.CreatePictureBox1.Enabled = True
                    FOWARDPLAYER.CreatePictureBox1.Enabled = True
                    Unpause1.Enabled = True
                    player1()
                    cmplayer1.Visible = True
                    Unpause1.Enabled = True
                    Unpause1.Visible = False
                    backselec1.Enabled = True
                    fowardselec1.Enabled = True
                    My.Forms.Menu.Unpause.Enabled = True
                    SelectionRunning.Text = ChordsDJList1.SelectedItem
                    indexingNum1.Text = ChordsDJList1.SelectedIndex + 1

                Catch
                End Try

            End If


            ' With ViewReprod1 checked, F6 acts as stop. It halts both timers, resets the progress
            ' bar, and clears the URL on both this form's player and CreatePic5's player. Pause1
            ' and Unpause1 are left visible, with Unpause1 disabled.
            If e.KeyCode = Keys.F6 AndAlso ViewReprod1.CheckState = CheckState.Checked Then

                Try

                    playselec1.Visible = True
                    Pause1.Visible = True
                    Unpause1.Visible = True
                    Unpause1.Enabled = False
                    Timer1.Stop()
                    Timer7.Stop()
                    ProgressBar1.Value = 0
                    cmplayer1.URL = ""
                    CreatePic5.cmplayer1.URL = ""
                    My.Forms.Menu.Unpause.Enabled = True
                Catch

                End Try
            End If


            If e.KeyCode = Keys.F8 AndAlso ViewReprod1.CheckState = CheckState.Checked Then
                Try
                    ' Needs at least two items. At the last item the new index is past the end, so
                    ' setting it throws and the inner Catch skips playing.
                    If Me.ChordsDJList1.Items.Count > 1 Then
                        Try
                            Me.ChordsDJList1.SelectedIndex = Me.ChordsDJList1.SelectedIndex + 1
                            REVERSEPLAYER.CreatePictureBox1.Enabled = True
                            FOWARDPLAYER.CreatePictureBox1.Enabled = True
                            Unpause1.Enabled = True
                            player1()
                            cmplayer1.Visible = True
                            Unpause1.Enabled = True
                            Unpause1.Visible = False
                            backselec1.Enabled = True
                            fowardselec1.Enabled = True
                            My.Forms.Menu.Unpause.Enabled = True
                            SelectionRunning.Text = ChordsDJList1.SelectedItem
                            indexingNum1.Text = ChordsDJList1.SelectedIndex + 1

                        Catch
                        End Try
                    End If
                Catch ex As Exception
                End Try
            End If
        Catch ex As Exception

        End Try
    End Sub




End Class

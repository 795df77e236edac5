' Provides the keyboard shortcuts, timers, fade effects, settings persistence and window dragging
' for a small selection form that mostly drives controls on CPlayer, Menu and the player forms.
' The KeyDown handler sends function keys to CPlayer's list and player1, while the Ctrl keys show
' the form, close the player and Menu, or send Print Screen. Timer2 hands off to Timer1 once, and
' Timer1 then keeps toggling the link check boxes. Timer3 changes the picture on a period taken
' from PictureTime. Load and FormClosing block the UI thread while they fade the opacity, and Load
' and FormClosed both write the PelneliaWeb setting.
Option Compare Text

Partial Public Class PelneliaSelect
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every branch sits inside one outer Try, so a failure in a block without its own Try skips
    ''' all later key checks for that press.
    ''' </summary>
    Private Sub PelneliaSelect_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try

            If My.Computer.Keyboard.CtrlKeyDown And e.KeyCode = Keys.T Then
                Try
                    Me.Show()
                    Me.WindowState = FormWindowState.Normal
                Catch
                End Try
            End If

            ' Ctrl+Q clears LoadScreen before it closes CPlayer and Menu. Any exception stops the
            ' remaining closes in this block.
            If My.Computer.Keyboard.CtrlKeyDown And e.KeyCode = Keys.Q Then
                Try
                    My.Settings.LoadScreen = Nothing
                    CPlayer.Close()
                    My.Forms.Menu.Close()
                Catch
                End Try
            End If

            If My.Computer.Keyboard.CtrlKeyDown And e.KeyCode = Keys.C Then
                Try
                    ' SendKeys sends a Print Screen keystroke to the active application, so the
                    ' capture comes from the system's own Print Screen handling.
                    SendKeys.Send("{PRTSC}")
                Catch
                End Try
            End If
            'screensnap

            If e.KeyCode = Keys.F1 Then
                Try
                    ' The guide is written to a fixed path before it is opened. If writing fails
                    ' and no earlier copy exists, the guide is not opened and the site still opens.
                    SaveResources("C:\CmFiles\PelneliaUserGuide.pdf", My.Resources.PelneliaUsersGuide)
                    If My.Computer.FileSystem.FileExists("C:\CmFiles\PelneliaUserGuide.pdf") Then Process.Start("C:\CmFiles\PelneliaUserGuide.pdf")
                    Process.Start("www.product-site.example")
                Catch
                End Try
            End If

            ' F7 is handled only in this block, so player1 runs once per press and only when
            ' ViewReprod1 is checked.
            If e.KeyCode = Keys.F7 Then
                If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                    If CPlayer.RepeatCB1.Checked = True Then
                        ' FormatNumber with zero decimals turns the count into text. The test
                        ' below compares strings under Option Compare Text, so it checks the first
                        ' character against "0": "12" passes, while "0" and "" do not.
                        CPlayer.TCount.Text = FormatNumber(CStr(CPlayer.ChordsDJList1.Items.Count), 0)
                        If CPlayer.TCount.Text > "0" Then
                            REVERSEPLAYER.CreatePictureBox1.Enabled = True
                            FOWARDPLAYER.CreatePictureBox1.Enabled = True
                            CPlayer.Unpause1.Enabled = True
                            CPlayer.player1()
                            CPlayer.cmplayer1.Visible = True
                            CPlayer.Unpause1.Enabled = True
                            CPlayer.Unpause1.Visible = False
                            CPlayer.backselec1.Enabled = True
                            CPlayer.fowardselec1.Enabled = True
                            My.Forms.Menu.Unpause.Enabled = True
                            ' Timer1 and Timer7 on CPlayer start only after player1 has been
                            ' called and the controls have been enabled.
                            CPlayer.Timer1.Start()
                            CPlayer.Timer7.Start()
                        End If

                    ElseIf CPlayer.randomItems.CheckState = CheckState.Checked Then
                        Dim currentindex As Integer = CPlayer.ChordsDJList1.SelectedIndex
                        currentindex = CPlayer.ChordsDJList1.SelectedIndex
                        ' The generator is reseeded from a new GUID's hash on each press, so two
                        ' quick presses do not share a seed.
                        Dim randomitem As New Random(Guid.NewGuid().GetHashCode())
                        Dim totalitems As Integer = CStr(CPlayer.ChordsDJList1.Items.Count)
                        ' Next(1, totalitems + 1) returns 1 to totalitems, and the index below
                        ' subtracts one. With 5 items that gives 1..5 and then index 0..4. With 0
                        ' items, Next(1, 1) returns 1, setting index 0 throws, and the outer Catch
                        ' skips the rest of this branch.
                        CPlayer.randomnum.Text = CStr(randomitem.Next(1, totalitems + 1))
                        CPlayer.ChordsDJList1.SelectedIndex = CInt(CPlayer.randomnum.Text) - 1
                        REVERSEPLAYER.CreatePictureBox1.Enabled = True
                        FOWARDPLAYER.CreatePictureBox1.Enabled = True
                        CPlayer.Unpause1.Enabled = True
                        CPlayer.player1()
                        CPlayer.cmplayer1.Visible = True
                        CPlayer.Unpause1.Enabled = True
                        CPlayer.Unpause1.Visible = False
                        CPlayer.backselec1.Enabled = True
                        CPlayer.fowardselec1.Enabled = True
                        My.Forms.Menu.Unpause.Enabled = True
                        CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList1.SelectedItem
                        CPlayer.indexingNum1.Text = CPlayer.ChordsDJList1.SelectedIndex + 1
                        CPlayer.TCount.Text = CPlayer.ChordsDJList1.Items.Count
                        ' The group is opened only when its height differs from 195 and
                        ' AutoOpenPlayers is checked. Timer50 is enabled and the Groupdown/GroupUp
                        ' visibility is swapped.
                        If Not CPlayer.PlayerGroup1.Height = 195 Then
                            If CPlayer.AutoOpenPlayers.Checked = True Then
                                CPlayer.Groupdown.Visible = False
                                CPlayer.Timer50.Enabled = True
                                CPlayer.GroupUp.Visible = True
                            End If
                        End If
                        CPlayer.Timer1.Start()
                        CPlayer.Timer7.Start()
                    Else
                        REVERSEPLAYER.CreatePictureBox1.Enabled = True
                        FOWARDPLAYER.CreatePictureBox1.Enabled = True
                        CPlayer.Unpause1.Enabled = True
                        CPlayer.player1()
                        CPlayer.cmplayer1.Visible = True
                        CPlayer.Unpause1.Enabled = True
                        CPlayer.Unpause1.Visible = False
                        CPlayer.backselec1.Enabled = True
                        CPlayer.fowardselec1.Enabled = True
                        My.Forms.Menu.Unpause.Enabled = True
                        CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList1.SelectedItem
                        CPlayer.indexingNum1.Text = CPlayer.ChordsDJList1.SelectedIndex + 1
                        CPlayer.TCount.Text = FormatNumber(CStr(CPlayer.ChordsDJList1.Items.Count), 0)
                        ' Only this plain-play branch copies the item count into
                        ' trackPlayer1Notplay.
                        CPlayer.trackPlayer1Notplay.Text = CPlayer.ChordsDJList1.Items.Count
                        If Not CPlayer.PlayerGroup1.Height = 195 Then
                            If CPlayer.AutoOpenPlayers.Checked = True Then
                                CPlayer.Groupdown.Visible = False
                                CPlayer.Timer50.Enabled = True
                                CPlayer.GroupUp.Visible = True
                            End If
                        End If
                        CPlayer.Timer1.Start()
                        CPlayer.Timer7.Start()
                    End If
                End If
            End If
            ' F6 has two blocks. This start block plays while ViewReprod1 is unchecked. While it
            ' is checked only the stop block further down runs, so the player ends up stopped
            ' with its URL cleared.
            If e.KeyCode = Keys.F6 Then
                Try
                    If CPlayer.TCount.Text > "0" AndAlso CPlayer.ViewReprod1.CheckState <> CheckState.Checked Then
                        REVERSEPLAYER.CreatePictureBox1.Enabled = True
                        FOWARDPLAYER.CreatePictureBox1.Enabled = True
                        CPlayer.Unpause1.Enabled = True
                        CPlayer.player1()
                        CPlayer.cmplayer1.Visible = True
                        CPlayer.Unpause1.Enabled = True
                        CPlayer.Unpause1.Visible = False
                        CPlayer.backselec1.Enabled = True
                        CPlayer.fowardselec1.Enabled = True
                        My.Forms.Menu.Unpause.Enabled = True
                    End If
                Catch
                End Try
            End If

            If e.KeyCode = Keys.F9 Then
                ' F9 and F10 hide and show the same three CPlayer controls and leave playback
                ' state untouched.
                CPlayer.cmplayer1.Visible = False
                CPlayer.ChordsDJList1.Visible = False
                CPlayer.PlayerGroup1.Visible = False


            End If
            If e.KeyCode = Keys.F10 Then
                CPlayer.cmplayer1.Visible = True
                CPlayer.ChordsDJList1.Visible = True
                CPlayer.PlayerGroup1.Visible = True
            End If

            If e.KeyCode = Keys.F5 Then
                If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                    Try
                        ' At the first item the index stays, and player1 plays that item again.
                        If CPlayer.ChordsDJList1.SelectedIndex > 0 Then CPlayer.ChordsDJList1.SelectedIndex = CPlayer.ChordsDJList1.SelectedIndex - 1
                        REVERSEPLAYER.CreatePictureBox1.Enabled = True
                        FOWARDPLAYER.CreatePictureBox1.Enabled = True
                        CPlayer.Unpause1.Enabled = True
                        CPlayer.player1()
                        CPlayer.cmplayer1.Visible = True
                        CPlayer.Unpause1.Enabled = True
                        CPlayer.Unpause1.Visible = False
                        CPlayer.backselec1.Enabled = True
                        CPlayer.fowardselec1.Enabled = True
                        My.Forms.Menu.Unpause.Enabled = True
                        ' The labels are read after player1, so they show whatever item is
                        ' selected once it runs.
                        CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList1.SelectedItem
                        CPlayer.indexingNum1.Text = CPlayer.ChordsDJList1.SelectedIndex + 1
                    Catch
                    End Try
                End If
            End If

            If e.KeyCode = Keys.F6 Then
                If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                    Try

                        ' The stop path shows the play, pause and unpause controls, stops both
                        ' timers, zeroes the progress bar, and clears the URL on both CPlayer and
                        ' CreatePic5.
                        CPlayer.playselec1.Visible = True
                        CPlayer.Pause1.Visible = True
                        CPlayer.Unpause1.Visible = True
                        CPlayer.Unpause1.Enabled = False
                        CPlayer.Timer1.Stop()
                        CPlayer.Timer7.Stop()
                        CPlayer.ProgressBar1.Value = 0
                        CPlayer.cmplayer1.URL = ""
                        CreatePic5.cmplayer1.URL = ""
                        My.Forms.Menu.Unpause.Enabled = True
                    Catch
                    End Try
                End If
            End If

            If e.KeyCode = Keys.F8 Then
                If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                    Try
                        ' This needs more than one item. At the last item, SelectedIndex + 1
                        ' equals Count, and setting it throws. The inner Catch then skips
                        ' playback, so nothing plays or changes.
                        If CPlayer.ChordsDJList1.Items.Count > 1 Then
                            Try
                                CPlayer.ChordsDJList1.SelectedIndex = CPlayer.ChordsDJList1.SelectedIndex + 1
                                REVERSEPLAYER.CreatePictureBox1.Enabled = True
                                FOWARDPLAYER.CreatePictureBox1.Enabled = True
                                CPlayer.Unpause1.Enabled = True
                                CPlayer.player1()
                                CPlayer.cmplayer1.Visible = True
                                CPlayer.Unpause1.Enabled = True
                                CPlayer.Unpause1.Visible = False
                                CPlayer.backselec1.Enabled = True
                                CPlayer.fowardselec1.Enabled = True
                                My.Forms.Menu.Unpause.Enabled = True
                                CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList1.SelectedItem
                                CPlayer.indexingNum1.Text = CPlayer.ChordsDJList1.SelectedIndex + 1
                            Catch
                            End Try
                        End If
                    Catch ex As Exception
                    End Try
                End If
            End If

        Catch ex As Exception
        End Try

    End Sub

    Private Sub PelneliaSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Opacity is stepped by 0.1 with a 100 ms sleep and a Refresh on each step, so Load
            ' blocks for about a second while the form fades in.
            Me.AllowTransparency = True
            For fade As Double = 0 To 1.1 Step 0.1
                Me.Opacity = fade
                Me.Refresh()
                Threading.Thread.Sleep(100)
            Next
            Me.Size = New Size(147, 400)
            ' TimedWebInp is reset to 420 and saved on every load, so the value saved on the
            ' previous close is replaced at startup.
            TimedWebInp.Text = 420
            My.Settings.PelneliaWeb = TimedWebInp.Text
            My.Settings.Save()
        Catch
        End Try
    End Sub
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try
            ' ToggleTime is read as seconds, so "2" gives 2000 ms. Non-numeric text throws before
            ' Stop, which leaves Timer2 running and Timer1 not started.
            Timer2.Interval = CDbl(ToggleTime.Text) * 1000
            Try
                Me.TopMost = False
            Catch ex As Exception
            End Try
            ' Timer2 stops itself and starts Timer1, so its work runs once per start.
            Timer2.Stop()
            Timer1.Start()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' Timer1 reads ToggleTime as minutes, so "2" gives 120000 ms. The new interval applies
            ' from the next tick, so the first tick uses the interval the timer already had.
            Timer1.Interval = CDbl(ToggleTime.Text) * 60000
            ' If LinksView is checked, FacelinksView is checked too. Otherwise, if FacelinksView
            ' is checked, LinksView is checked. With neither checked, nothing changes.
            If LinksView.CheckState = CheckState.Checked Then
                FacelinksView.CheckState = CheckState.Checked
            ElseIf FacelinksView.CheckState = CheckState.Checked Then
                LinksView.CheckState = CheckState.Checked
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Offbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Offbtn.Click
        Try
            Me.WindowState = FormWindowState.Minimized
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ChngPelneliaPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChngPelneliaPic.Click
        Try
            CreatePic1.PicChanger()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub TimedPic_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimedPic.CheckedChanged
        Try
            If TimedPic.CheckState = CheckState.Checked Then
                ' An empty PictureTime defaults to "10" before Timer3 starts, so the first Tick
                ' has a number to parse.
                If PictureTime.Text = "" Then PictureTime.Text = "10"
                Timer3.Start()
            Else
                Timer3.Stop()
            End If
        Catch ex As Exception
        End Try

    End Sub
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Try
            ' The interval is set before the picture changes, so "10" makes later ticks 10000 ms
            ' apart. The inner Try keeps a PicChanger failure from being caught by the outer
            ' Catch.
            Timer3.Interval = CDbl(PictureTime.Text) * 1000
            Try
                CreatePic1.PicChanger()
            Catch ex As Exception
            End Try
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PelneliaSelect_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' The last text in TimedWebInp is saved on close. Load then overwrites it with 420 on
            ' the next start.
            My.Settings.PelneliaWeb = TimedWebInp.Text
            My.Settings.Save()
            ' CPlayer's Timer142 and this form's Timer4 are turned off here, once the form has
            ' closed.
            CPlayer.Timer142.Enabled = False
            Timer4.Enabled = False
        Catch ex As Exception
        End Try
    End Sub
    Private Sub PelneliaSelect_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' The fade-out runs in FormClosing, before FormClosed. It takes nine 50 ms steps from
            ' 0.9 down to 0.1, about 450 ms on the UI thread.
            For d As Integer = 90 To 10 Step -10
                Me.Opacity = d / 100
                Me.Refresh()
                Threading.Thread.Sleep(50)
            Next
        Catch ex As Exception
        End Try
    End Sub
    Private Sub TimedWebInp_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TimedWebInp.KeyPress
        Try
            ' Character 13 is Enter. PelneliaWeb is saved as 0 first, so text that CInt cannot
            ' parse, such as "abc", throws after that save and leaves the stored value at 0.
            If Asc(e.KeyChar) = 13 Then
                My.Settings.PelneliaWeb = 0
                My.Settings.Save()
                My.Settings.PelneliaWeb = CInt(TimedWebInp.Text)
                My.Settings.Save()
            End If
        Catch
        End Try
    End Sub

    Private Sub Label14_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label14.MouseMove
        Try
            ' The delta is the mouse movement since mPrevPos in label coordinates. With the left
            ' button down, the form moves by that delta. Setting mPrevPos to e.Location - deltaPos
            ' puts back the old mPrevPos, which keeps the grab point fixed as the label moves with
            ' the form. For example, grabbing at (10,5) and moving to (14,5) moves the form 4
            ' pixels right, and the anchor stays (10,5).
            Dim deltaPos As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location = Me.Location + deltaPos
                Me.mPrevPos = (e.Location - deltaPos)
            Else
                ' Without the left button, the anchor follows the cursor, so a drag starts from
                ' where the mouse was just before the press.
                Me.mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Label3 drags the form the same way as Label14 and shares the same mPrevPos anchor.
    ''' </summary>
    Private Sub Label3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label3.MouseMove
        Try
            Dim deltaPos As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location = Me.Location + deltaPos
                Me.mPrevPos = (e.Location - deltaPos)
            Else
                Me.mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

End Class

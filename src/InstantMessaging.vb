' Keeps a small always-on-top toolbar in step with PelneliaSelect: each edit in the X, Y and time
' boxes is copied straight into PelneliaSelect's matching boxes, and on load the X and Y values
' are pulled back the other way. One shared grab point, mPrevPos, lets five different controls
' drag the whole form. The form's KeyDown handler turns Ctrl and function keys into commands that
' drive CPlayer's playlist and buttons, most of them guarded by their own Try so that a failure
' mostly stops only that command. Load fades the form in and FormClosing fades it out, both with
' blocking sleeps on the UI thread. Because Option Compare Text is set here, every string ">" in
' the file, such as the TCount.Text > "0" checks, is a case-insensitive text comparison, not a
' numeric one.
Option Compare Text
Option Strict Off

Imports System.Threading
Imports System.IO


''' <summary>
''' Always-on-top toolbar whose X, Y and timer boxes mirror PelneliaSelect.MouseX, MouseY and UserTime.
''' The form is dragged by its text boxes and hidden buttons. The black back colour equals the
''' TransparencyKey, so only the controls stay visible.
''' </summary>
Public Class InstantMessaging
    'Procedures, Functions and Methods for Transparent Messager.

    'Save an embedded resource to disk.

    Public Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        ' Writes the resource object's bytes to filepath, replacing any existing file because
        ' append is False. A failed cast to Byte() or any I/O error is swallowed, so callers get
        ' no signal and must check for the file themselves.
        Try
            Dim filebytes As Byte() = CType(file, Byte())
            My.Computer.FileSystem.WriteAllBytes(filepath, filebytes, False)
        Catch
        End Try
    End Sub

    Private Sub RemindMeTBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RemindMeTBox.KeyPress
        Try
            ' Asc 13 is the carriage return that Enter sends, so pressing Enter pushes the current
            ' text again even though TextChanged already copied it. Other keys fall through and
            ' are typed as usual.
            If Asc(e.KeyChar) = 13 Then
                Try
                    PelneliaSelect.MouseX.Text = RemindMeTBox.Text 'Takes x coordinate on Mouse X Text box triggering sender click event.


                Catch
                    'Returns Nothing.
                End Try
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Set and cleared by the MouseDown and MouseUp handlers only while
    ''' PictureFrameSizer.WidgetPicRbtn is checked. The drag handlers below test the button state
    ''' carried in the event instead.
    ''' </summary>
    Dim _mouseDown As Boolean
    ''' <summary>
    ''' Grab point, in the client coordinates of the control that last reported a move, shared by
    ''' every drag handler in this form. It is Public, so other code can read or reset it.
    ''' </summary>
    Public mPrevPos As New Point
    Private Sub RemindMeTBox_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RemindMeTBox.MouseDown
        Try
            If PictureFrameSizer.WidgetPicRbtn.Checked = True Then

                _mouseDown = True
                Me.Cursor = Cursors.HSplit

            End If
        Catch
        End Try
    End Sub
    Private Sub RemindMeTBox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RemindMeTBox.MouseMove
        Try
            ' Offset of the pointer from the grab point. Example: with a grab point of (10,10) and
            ' the pointer now at (15,12), delta is (5,2), so the form moves right 5 and down 2.
            Dim delta As New System.Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                Me.Location = Me.Location + delta
                ' Once the form moves by delta, the control moves with it, so subtracting delta
                ' gives back the same grab point: (15,12)-(5,2) = (10,10). The point under the
                ' cursor stays fixed while the drag goes on.
                mPrevPos = e.Location - delta
            Else
                ' With no left button held, the grab point simply follows the pointer, so a press
                ' starts dragging from where the cursor last hovered instead of jumping.
                mPrevPos = e.Location
            End If

        Catch
        End Try
    End Sub

    Private Sub MessgClose2_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            Me.Close()
        Catch ex As Exception
            ''drop
        End Try
    End Sub

    Private Sub MesgFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MesgFont.Click

    End Sub



    Private Sub MesgColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MesgColor.Click

    End Sub

    Private Sub RemindMeTBox_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RemindMeTBox.MouseUp
        Try
            If PictureFrameSizer.WidgetPicRbtn.Checked = True Then

                _mouseDown = False
                Me.Cursor = Cursors.HSplit
            End If
        Catch
        End Try
    End Sub



    Private Sub RemindMeTBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RemindMeTBox.TextChanged
        Try
            ' Every keystroke, even a partial or non-numeric one, is pushed to PelneliaSelect at once.
            ' MaxLength limits it to 4 characters.
            PelneliaSelect.MouseX.Text = RemindMeTBox.Text 'Takes x coordinate on Mouse X Text box triggering sender click event.

        Catch ex As Exception
            ''Returns Nothing.
        End Try
    End Sub

    Private Sub InstantMessaging_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Steps opacity from 0.9 down to 0.1 in nine passes of 50 ms, about 450 ms with the UI
            ' thread blocked. e.Cancel is never set, so the form closes after the last step.
            Const startOpacityPercent As Integer = 90
            For opacityValue As Integer = startOpacityPercent To 10 Step -10
                Me.Opacity = opacityValue / 100
                Me.Refresh()
                Thread.Sleep(50)

            Next
        Catch ex As Exception
            ''Returns Nothing.
        End Try
    End Sub
    Private Sub InstantMessaging_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try

            ' Ctrl is read from the live keyboard state, not from e.Control. Each Ctrl shortcut
            ' has its own Try, so an error in one does not skip the checks after it.
            If My.Computer.Keyboard.CtrlKeyDown AndAlso e.KeyCode = Keys.T Then
                Try
                    ' Restoring WindowState brings PelneliaSelect back even if it was minimized
                    ' when shown.
                    PelneliaSelect.Show()
                    PelneliaSelect.WindowState = FormWindowState.Normal

                Catch
                    'Returns Nothing.
                End Try
            End If
            ' Clears the LoadScreen setting before closing CPlayer and the Menu form. If either
            ' close throws, the local Catch leaves the rest undone.
            If My.Computer.Keyboard.CtrlKeyDown AndAlso e.KeyCode = Keys.Q Then
                Try
                    My.Settings.LoadScreen = Nothing
                    CPlayer.Close()
                    My.Forms.Menu.Close()

                Catch
                    'Returns Nothing.
                End Try
            End If
            If My.Computer.Keyboard.CtrlKeyDown AndAlso e.KeyCode = Keys.C Then
                Try
                    ' Queues a Print Screen keystroke to the active application through SendKeys,
                    ' instead of capturing the screen here.
                    SendKeys.Send("{PRTSC}")

                Catch
                    'Returns Nothing.
                End Try
            End If
            If e.KeyCode = Keys.F1 Then
                Try
                    ' A failed write is swallowed inside SaveResources, so the PDF open below
                    ' runs on whatever file is already there, and with none the web page still
                    ' opens.
                    SaveResources("C:\CmFiles\PelneliaUserGuide.pdf", My.Resources.PelneliaUsersGuide)
                    If My.Computer.FileSystem.FileExists("C:\CmFiles\PelneliaUserGuide.pdf") Then System.Diagnostics.Process.Start("C:\CmFiles\PelneliaUserGuide.pdf")
                    System.Diagnostics.Process.Start("www.userguide.example")
                Catch
                    'Returns Nothing.
                End Try
            End If
            ' Any error in this block goes to the outer Catch and skips every later key check. F7
            ' is handled only here, so player1 runs once per press.
            If e.KeyCode = Keys.F7 AndAlso CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                ' Three modes, tested in order: repeat takes precedence over random, and with
                ' neither set the current selection is played. Every mode enables both picture
                ' boxes, calls player1 and starts Timer1 and Timer7, but the repeat mode does so
                ' only for a non-empty list.
                If CPlayer.RepeatCB1.Checked = True Then
                    ' FormatNumber with 0 decimals can add group separators; for example, 1234
                    ' items become "1,234" under an English culture. The test below still passes
                    ' because "1,234" sorts after "0".
                    CPlayer.TCount.Text = FormatNumber(CStr(CPlayer.ChordsDJList1.Items.Count), 0)
                    ' This is a text comparison: "0" fails, while "3" or "12" pass because they
                    ' sort after "0". So player1 runs here only when the list has items.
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
                        CPlayer.Timer1.Start()
                        CPlayer.Timer7.Start()
                    End If

                ElseIf CPlayer.randomItems.CheckState = CheckState.Checked Then

                    Dim selID As Integer = CPlayer.ChordsDJList1.SelectedIndex
                    selID = CPlayer.ChordsDJList1.SelectedIndex
                    ' Seeding from a fresh Guid hash gives a different sequence on each press,
                    ' even when two presses fall within the same clock tick.
                    Dim generator As System.Random = New System.Random(Guid.NewGuid().GetHashCode())

                    Dim number As Integer = CInt(CStr(CPlayer.ChordsDJList1.Items.Count))
                    ' The upper bound of Next is exclusive, so the result runs from 1 to the item
                    ' count. With 5 items it is 1 to 5, and the next step turns that into index 0
                    ' to 4. Option Strict Off lets the Integer go straight into Text.
                    CPlayer.randomnum.Text = generator.Next(1, number + 1)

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
                    ' Option Strict Off lets the selected item object and the Integer index be
                    ' assigned to Text directly. indexingNum1 shows the position counted from 1.
                    CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList1.SelectedItem
                    CPlayer.indexingNum1.Text = CPlayer.ChordsDJList1.SelectedIndex + 1
                    CPlayer.TCount.Text = CPlayer.ChordsDJList1.Items.Count
                    ' Runs only when PlayerGroup1 is not exactly 195 high and AutoOpenPlayers is
                    ' checked. A group already at 195 keeps its current Groupdown and GroupUp
                    ' visibility and Timer50 state.
                    If CPlayer.PlayerGroup1.Height <> 195 Then
                        If CPlayer.AutoOpenPlayers.Checked = True Then
                            CPlayer.Groupdown.Visible = False
                            CPlayer.Timer50.Enabled = True
                            CPlayer.GroupUp.Visible = True
                        End If
                    End If
                    CPlayer.Timer1.Start()

                    CPlayer.Timer7.Start()

                Else
                    ' Neither mode is set, so this plays whatever item is selected without
                    ' checking the list count first, then refreshes the labels from that
                    ' selection.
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
                    ' TCount gets the formatted count while trackPlayer1Notplay gets the raw
                    ' number, so with 1234 items they show "1,234" and "1234".
                    CPlayer.TCount.Text = FormatNumber(CStr(CPlayer.ChordsDJList1.Items.Count), 0)
                    CPlayer.trackPlayer1Notplay.Text = CPlayer.ChordsDJList1.Items.Count


                    If CPlayer.PlayerGroup1.Height <> 195 Then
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
            ' With ViewReprod1 unchecked, F6 plays the current selection instead of stopping. Only
            ' player1 and the button states are touched; no timers start and no labels change.
            If e.KeyCode = Keys.F6 AndAlso CPlayer.ViewReprod1.CheckState <> CheckState.Checked Then
                Try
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

                    End If

                Catch
                    'Returns Nothing.
                End Try
            End If
            ' F9 and F10 have no Try of their own, so a failure here lands in the outer Catch and
            ' skips the F5, F6 and F8 checks further down.
            If e.KeyCode = Keys.F9 Then

                CPlayer.cmplayer1.Visible = False
                CPlayer.ChordsDJList1.Visible = False
                CPlayer.PlayerGroup1.Visible = False
            End If
            If e.KeyCode = Keys.F10 Then
                CPlayer.cmplayer1.Visible = True
                CPlayer.ChordsDJList1.Visible = True
                CPlayer.PlayerGroup1.Visible = True
            End If
            If e.KeyCode = Keys.F5 AndAlso CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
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

                    CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList1.SelectedItem
                    CPlayer.indexingNum1.Text = CPlayer.ChordsDJList1.SelectedIndex + 1


                Catch
                    'Returns Nothing.
                End Try
            End If
            ' With ViewReprod1 checked, F6 runs only this stop block, so the timers end stopped and
            ' both URLs cleared.
            If e.KeyCode = Keys.F6 AndAlso CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                Try
                    ' Puts the buttons into a stopped state: play, pause and unpause are all
                    ' shown, but unpause is disabled. The progress bar is reset before the URLs
                    ' are cleared.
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
                    'Returns Nothing.
                End Try
            End If
            If e.KeyCode = Keys.F8 AndAlso CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                Try
                    ' Needs at least two items. The index is advanced with no bounds test here, so
                    ' if that assignment throws, the inner Catch skips every play step.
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
                            'Returns Nothing.
                        End Try
                    End If
                Catch ex As Exception
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub InstantMessaging_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.AllowTransparency = True
            Me.TransparencyKey = Color.Black
            ' Fades in by adding 0.1 every 100 ms while blocking the UI thread. Floating-point
            ' drift makes the value run 0, 0.1, ... 0.9999999999999999, 1.0999999999999999, and
            ' 1.2 then ends the loop: twelve steps, about 1.2 seconds.
            Dim opacityValue As Double = 0
            Do
                Me.Opacity = opacityValue
                Me.Refresh()
                Thread.Sleep(100)
                opacityValue += 0.1
            Loop While opacityValue <= 1.1
            ' These run after the fade. Setting them raises TextChanged, which writes the same
            ' values back to PelneliaSelect.
            RemindMeTBox.Text = PelneliaSelect.MouseX.Text
            RemindMeTBoxY.Text = PelneliaSelect.MouseY.Text

        Catch
        End Try
    End Sub

    Private Sub MesgFont_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MesgFont.MouseMove
        Try
            ' Same drag logic as RemindMeTBox_MouseMove and the same shared mPrevPos, so the form
            ' can be dragged by this control as well.
            Dim delta As New System.Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                Me.Location = Me.Location + delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If

        Catch
        End Try
    End Sub

    Private Sub MesgColor_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MesgColor.MouseMove
        Try
            ' Third copy of the drag logic, so grabbing this control also moves the form.
            Dim delta As New System.Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                Me.Location = Me.Location + delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If

        Catch
        End Try
    End Sub

    Private Sub RemindMeTBoxY_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RemindMeTBoxY.KeyPress
        Try
            ' Enter re-sends the Y value, just as the X box does.
            If Asc(e.KeyChar) = 13 Then
                Try
                    PelneliaSelect.MouseY.Text = RemindMeTBoxY.Text 'Takes y coordinate on Mouse Y Text box triggering sender click event.
                Catch
                    'Returns Nothing.
                End Try
            End If
        Catch
        End Try
    End Sub

    Private Sub RemindMeTBoxY_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RemindMeTBoxY.TextChanged
        Try
            ' Every change, including an empty box while the user deletes, is copied to MouseY at
            ' once.
            PelneliaSelect.MouseY.Text = RemindMeTBoxY.Text 'Takes y coordinate on Mouse Y Text box triggering sender click event.
        Catch ex As Exception
            ''Returns Nothing.
        End Try
    End Sub

    Private Sub RemindMeTBoxY_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RemindMeTBoxY.MouseMove
        Try
            ' Drag by the Y box; a grab point left over from another control is replaced on the
            ' first move without a button held.
            Dim delta As New System.Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                Me.Location = Me.Location + delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If

        Catch
        End Try
    End Sub

    Private Sub UseTimeExt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UseTimeExt.TextChanged
        Try
            ' Copied unchanged, with no check that it is a number. Sync_CheckedChanged also
            ' reaches this handler when it sets UseTimeExt.Text.
            PelneliaSelect.UserTime.Text = UseTimeExt.Text 'Takes time in seconds on User Time Text box.

        Catch ex As Exception
            ''Returns Nothing.
        End Try
    End Sub
    Private Sub UseTimeExt_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles UseTimeExt.MouseMove
        Try
            ' Drag by the time box, using the same shared grab point as the other four handlers.
            Dim delta As New System.Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                Me.Location = Me.Location + delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If

        Catch
        End Try
    End Sub

    Private Sub Offbtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Offbtn.Click
        Try

            ' Minimizes instead of closing, so the FormClosing fade does not run and the boxes
            ' keep their values.
            Me.WindowState = FormWindowState.Minimized

        Catch ex As Exception
            ''Drop
        End Try

    End Sub

    Private Sub Sync_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sync.Click

    End Sub

    Private Sub Sync_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sync.CheckedChanged
        'Synchronizes Duration with the Web previews.

        Try
            ' Checked: stops both CreateText16 timers, loads timercount from
            ' CreatePic9.DisplayTimming, then restarts only Timer3, so Timer4 stays off
            ' afterwards.
            If Me.Sync.CheckState = CheckState.Checked Then
                Try
                    CreateText16.Timer3.Enabled = False
                    CreateText16.Timer4.Enabled = False
                    ' CInt rounds text such as "12.6" to 13 but throws on a blank or non-numeric
                    ' DisplayTimming. The Catch then leaves both timers stopped and TIMEDACTION
                    ' unchanged.
                    CreateText16.timercount = CInt(CreatePic9.DisplayTimming.Text)
                    ' Unchecking here before checking again below makes TIMEDACTION go through a
                    ' real CheckState change, even when it was already checked.
                    PelneliaSelect.TIMEDACTION.CheckState = CheckState.Unchecked
                    ' Raises UseTimeExt_TextChanged, which copies the same duration into
                    ' PelneliaSelect.UserTime.
                    UseTimeExt.Text = CreatePic9.DisplayTimming.Text
                    CreateText16.Timer3.Enabled = True
                    PelneliaSelect.TIMEDACTION.CheckState = CheckState.Checked

                Catch ex As Exception
                    ''Returns Nothing.
                End Try
            Else
                ' Unchecked: turns TIMEDACTION off and resets ElapTime to "0", but leaves the
                ' CreateText16 timers in whatever state they were in.
                PelneliaSelect.TIMEDACTION.CheckState = CheckState.Unchecked
                ElapTime.Text = "0"

            End If

        Catch ex As Exception
            ''Return Nothing.
        End Try

    End Sub
End Class

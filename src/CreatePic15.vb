' Drives a floating picture window that fades in and out, can be dragged or resized with the
' mouse, takes a dropped image file, and can switch between a picture layout, a web browser and a
' media player. Most handlers reach into other forms through their default instances, above all
' CPlayer, to start, stop and step the playlist from function keys, to show or hide the playlist
' and player windows, and to resize the frames of the other picture windows together with this
' one. Mouse-button handlers set state, _mouseDown and the alx/clx pairs, which the MouseMove
' handlers and Timer2, Timer3 and Timer4 read until the button is released. The handlers wrap
' their work in Try/Catch blocks that discard errors, so a failing step quietly ends that handler
' or block. Option Compare Text makes text comparisons in this file, such as TCount.Text > "0",
' case-insensitive text comparisons.
Option Compare Text
Imports System
Imports System.IO
Imports System.Resources
Imports System.Drawing

Public Class CreatePic15
    ''' <summary>
    ''' Last pointer position, in the client coordinates of whichever control raised the MouseMove.
    ''' The form, the picture box, Panel3, Panel4 and TableLayoutPanel1 all use it for dragging. It
    ''' is public, so other code can also read or reset it.
    ''' </summary>
    Public mPrevPos As New Point
    ''' <summary>
    ''' True between a picture-box MouseDown and MouseUp while resize mode is on. While it is true,
    ''' both resize-aware MouseMove handlers set Width and Height from the pointer instead of only
    ''' changing the cursor.
    ''' </summary>
    Private _mouseDown As Boolean = False

    ''' <summary>
    ''' Sets the four border panels to dark gray. It is the counterpart of pcolorsTrans.
    ''' </summary>
    Private Sub pcolors()
        Try
            Panel1.BackColor = Color.DimGray
            Panel2.BackColor = Color.DimGray
            Panel3.BackColor = Color.DimGray
            Panel4.BackColor = Color.DimGray
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sets the four border panels to dark turquoise. Load calls this, so the frame starts in that
    ''' colour.
    ''' </summary>
    Private Sub pcolorsTrans()
        Try
            Panel1.BackColor = Color.DarkTurquoise
            Panel2.BackColor = Color.DarkTurquoise
            Panel3.BackColor = Color.DarkTurquoise
            Panel4.BackColor = Color.DarkTurquoise
        Catch ex As Exception
        End Try
    End Sub


    'save resources on folder
    Public Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        ' Only a Byte array is accepted. Any other object makes DirectCast throw, the Catch
        ' discards the error and no file is written, so a caller cannot tell a failed write from a
        ' successful one.
        Try
            Dim bytes() As Byte = DirectCast(file, Byte())
            ' An existing file is replaced, and a missing file is created.
            My.Computer.FileSystem.WriteAllBytes(filepath, bytes, False)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Unchecks CPlayer.VideoScreen7 first, then fades the window out in nine steps from 0.9 to 0.1
    ''' opacity, 50 ms apart. Sleep blocks the UI thread for about 450 ms in all, and Refresh makes
    ''' each step paint before the next sleep.
    ''' </summary>
    Private Sub CreatePic15_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        Try
            CPlayer.VideoScreen7.CheckState = CheckState.Unchecked

            Dim i As Integer = 90
            While (i >= 10)
                Opacity = (i / 100)
                Refresh()
                System.Threading.Thread.Sleep(50)
                i = (i - 10)
            End While
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Two modes, chosen by PictureFrameSizer.ChangeFrameSize. In resize mode with _mouseDown set,
    ''' the pointer's client position becomes the size, so X 500 makes the form 500 wide. Without
    ''' the button, a pointer within 3 pixels of the right or bottom edge shows a split cursor; at
    ''' width 669 VSplit appears from X 666. In move mode the left button drags the form.
    ''' </summary>
    Private Sub CreatePic15_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove

        Try
            If PictureFrameSizer.ChangeFrameSize.Checked = True Then
                If _mouseDown Then
                    Width = e.X
                Else
                    ' The height test below runs after this one and can overwrite the cursor, so
                    ' at the bottom-right corner HSplit wins over VSplit.
                    If e.X >= Width - 3 Then
                        Cursor = Cursors.VSplit
                    Else
                        Cursor = Cursors.Default
                    End If
                End If

                If _mouseDown Then
                    Height = e.Y
                Else
                    If e.Y >= Height - 3 Then
                        Cursor = Cursors.HSplit
                    Else
                        Cursor = Cursor
                    End If
                End If
            Else
                ' diff is the pointer's offset from the remembered grab point, and moving the form
                ' by diff brings that point back under the pointer. e.Location - diff equals the
                ' old mPrevPos, so the grab point stays fixed for the whole drag. Example: grab at
                ' (10,10) and pointer at (15,12) give diff (5,2); the form moves 5 right and 2
                ' down, and mPrevPos stays (10,10).
                Dim p As Point
                Dim diff As Drawing.Size
                p = e.Location
                diff = New Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
                If e.Button = MouseButtons.Left Then
                    Me.Cursor = Cursors.Cross
                    Me.Location = Me.Location + diff
                    mPrevPos = e.Location - diff
                Else
                    ' With no left button held, the grab point follows the pointer, so a drag
                    ' starts from wherever the button goes down.
                    mPrevPos = e.Location
                End If
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Turns on transparency, colours the frame, lets files be dropped on the picture box, then
    ''' fades in from 0 in steps of 0.1, 50 ms apart. Form.Opacity clamps values above 1, so the
    ''' loop ends fully opaque. The window finishes as a 669 by 40 strip.
    ''' </summary>
    Private Sub CreatePic15_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try


            AllowTransparency = True

            pcolorsTrans()

            CreatePictureBox1.AllowDrop = True


            ' Repeated adding of 0.1 drifts a little from exact tenths. The bound of 1.1 still
            ' lets a step at or near 1 run, so the fade reaches full opacity.
            Dim i As Double = 0.0
            While (i <= 1.1)
                Opacity = i
                Refresh()
                System.Threading.Thread.Sleep(50)
                i = (i + 0.1)
            End While

            Size = New System.Drawing.Size(669, 40)

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Each key has its own If, with no ElseIf, so every block is tested on every key press. The
    ''' order matters for F6, which is handled in two places. Ctrl is read from the live keyboard
    ''' state through My.Computer.Keyboard, not from e.Modifiers.
    ''' </summary>
    Private Sub CreatePic15_KeyDown(sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Try

            ' Ctrl+T shows the selection form and puts it back to its normal window state if it
            ' was minimized or maximized.
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.T Then
                Try
                    PelneliaSelect.Show()
                    PelneliaSelect.WindowState = FormWindowState.Normal
                Catch
                End Try
            End If

            ' Ctrl+Q clears the LoadScreen setting, then closes CPlayer and then the Menu form. If
            ' an earlier step throws, the Catch skips the later ones.
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.Q Then
                Try
                    My.Settings.LoadScreen = Nothing
                    CPlayer.Close()
                    My.Forms.Menu.Close()
                Catch
                End Try
            End If

            ' Ctrl+C passes the Print Screen key to the active window through SendKeys.
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.C Then
                Try
                    SendKeys.Send("{PRTSC}")
                Catch
                End Try
            End If

            ' F1 writes the embedded user guide to a fixed path on drive C. It opens the guide
            ' with the default PDF handler only if a file is there, then opens a web page in the
            ' default browser. Any throw skips the remaining steps.
            If e.KeyCode = Keys.F1 Then
                Try
                    SaveResources("C:\CmFiles\PelneliaUserGuide.pdf", My.Resources.PelneliaUsersGuide)
                    If My.Computer.FileSystem.FileExists("C:\CmFiles\PelneliaUserGuide.pdf") Then Process.Start("C:\CmFiles\PelneliaUserGuide.pdf")
                    Process.Start("www.player-home.example")
                Catch
                End Try
            End If

            ' F7 acts only while CPlayer.ViewReprod1 is checked. It starts playback in one of
            ' three ways: repeat, random, or the current selection. Each way enables the reverse
            ' and forward picture boxes, calls CPlayer.player1, updates the unpause controls and
            ' starts CPlayer.Timer1 and Timer7.
            If e.KeyCode = Keys.F7 Then
                If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                    If CPlayer.RepeatCB1.Checked = True Then
                        ' FormatNumber with 0 decimals gives the count as text with digit
                        ' grouping, so 1234 becomes "1,234" where commas group digits. The test
                        ' below compares that text with "0" as a string, so an empty list, shown
                        ' as "0", starts nothing.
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
                            CPlayer.Timer1.Start()
                            CPlayer.Timer7.Start()
                        End If

                    ElseIf CPlayer.randomItems.CheckState = CheckState.Checked Then
                        Dim g As Integer = CPlayer.ChordsDJList1.SelectedIndex
                        g = CPlayer.ChordsDJList1.SelectedIndex

                        ' Seeding from a new Guid's hash gives each Random its own seed.
                        ' Generators made within the same millisecond therefore do not repeat one
                        ' time-based sequence. Timer1 and Timer5 below seed the same way.
                        Dim c As New Random(Guid.NewGuid().GetHashCode())

                        Dim Qs1 = CPlayer.ChordsDJList1.Items.Count
                        ' randomnum holds a 1-based position, 1 to Count, so 1 is taken off for
                        ' SelectedIndex; an empty list makes setting the index throw, which ends
                        ' the handler.
                        CPlayer.randomnum.Text = c.Next(1, Qs1 + 1)
                        CPlayer.ChordsDJList1.SelectedIndex = CPlayer.randomnum.Text - 1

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
                        ' After player1 the status labels show the chosen item, its 1-based
                        ' position and the list count. A random pick of 4 therefore shows position
                        ' 4.
                        CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList1.SelectedItem
                        CPlayer.indexingNum1.Text = (CPlayer.ChordsDJList1.SelectedIndex + 1)
                        CPlayer.TCount.Text = CPlayer.ChordsDJList1.Items.Count
                        ' The player group is opened only when it is not already 195 high and
                        ' AutoOpenPlayers is checked. In that case Groupdown is hidden, GroupUp is
                        ' shown and Timer50 is enabled.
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
                        ' Neither repeat nor random is on, so the current selection plays. This
                        ' branch also copies the item count into trackPlayer1Notplay.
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
                        CPlayer.indexingNum1.Text = (CPlayer.ChordsDJList1.SelectedIndex + 1)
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
            End If

            ' F6 is handled twice; this block starts playback while ViewReprod1 is unchecked and
            ' the later one stops it while it is checked.
            If e.KeyCode = Keys.F6 Then
                Try
                    ' Under Option Compare Text this is a text comparison. It holds for counts
                    ' such as "7" or "12" and fails for "0" or an empty label.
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

            ' F9 hides CPlayer's media player, playlist and player group. F10 below shows the same
            ' three again.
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

            If e.KeyCode = Keys.F5 Then
                ' F5 steps back one item and plays it, only while ViewReprod1 is checked. The
                ' inner Catch ends the step quietly if any call in it throws.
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
                        CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList1.SelectedItem
                        CPlayer.indexingNum1.Text = (CPlayer.ChordsDJList1.SelectedIndex + 1)
                    Catch
                    End Try
                End If
            End If

            ' With ViewReprod1 checked the player ends stopped, with empty URLs and a zeroed
            ' progress bar.
            If e.KeyCode = Keys.F6 Then
                If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                    Try
                        ' Play, pause and unpause are all made visible, with unpause disabled.
                        ' Both playback timers stop before the two players' URLs are cleared.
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

            ' F8 steps forward only while ViewReprod1 is checked and the list has more than one
            ' item. With no selection, index -1, it selects the first item. At the last item the
            ' new index equals Count and setting it throws, so the inner Catch skips playback and
            ' F8 does not wrap around.
            If e.KeyCode = Keys.F8 Then
                If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                    Try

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
                                CPlayer.indexingNum1.Text = (CPlayer.ChordsDJList1.SelectedIndex + 1)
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

    ''' <summary>
    ''' Only file drops get an effect. For any other data the effect stays None and the picture box
    ''' refuses the drop.
    ''' </summary>
    Private Sub CreatePictureBox1_DragEnter(sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragEnter
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then

                e.Effect = DragDropEffects.All

            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same two modes as the form's MouseMove, but e is in the picture box's client coordinates. In
    ''' resize mode the form's size follows the pointer's position inside the picture box, not
    ''' inside the form.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles CreatePictureBox1.MouseMove

        Try
            If PictureFrameSizer.ChangeFrameSize.Checked = True Then
                If _mouseDown Then
                    Width = e.X
                Else
                    If e.X >= Width - 3 Then
                        Cursor = Cursors.VSplit
                    Else
                        Cursor = Cursors.Default
                    End If
                End If

                If _mouseDown Then
                    Height = e.Y
                Else
                    If e.Y >= Height - 3 Then
                        Cursor = Cursors.HSplit
                    Else
                        Cursor = Cursor
                    End If
                End If
            Else
                Dim p As Point
                Dim diff As Drawing.Size
                p = e.Location
                diff = New Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
                If e.Button = MouseButtons.Left Then
                    Me.Cursor = Cursors.Cross
                    Me.Location = Me.Location + diff
                    mPrevPos = e.Location - diff
                Else
                    mPrevPos = e.Location
                End If
            End If
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' alx and clx hold the form's left edge and the cursor's screen X from the last sync. alxH and
    ''' clxh hold the form's top edge and the cursor's screen Y from the last sync2. Timer2 and
    ''' Timer3 turn their differences into a width and a height.
    ''' </summary>
    Dim alx As Integer
    Dim clx As Integer
    Dim alxH As Integer
    Dim clxh As Integer

    ''' <summary>
    ''' Each tick can move the window to a random spot, give it a random width or height, or a
    ''' random size, as set by four check boxes on CPlayer. The boxes are independent, so several
    ''' can apply in one tick, in the order written, and a later one overrides an earlier one.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Try

            ' Interval comes from PicListTime15 in seconds, e.g. "5" gives 5000 ms and applies to
            ' the following wait; text that is not a number throws, the interval is left as it
            ' was and the rest of the tick still runs.
            Try
                Timer1.Interval = CInt(CPlayer.PicListTime15.Text) * 1000
            Catch
            End Try
            Dim offsetX As Integer
            Dim offsetY As Integer
            Dim RandomNumberGeneratorX As Random = New Random(Guid.NewGuid().GetHashCode())
            Dim RandomNumberGeneratorY As Random = New Random(Guid.NewGuid().GetHashCode())

            Dim RandomNumberGeneratorRf As Random = New Random(Guid.NewGuid().GetHashCode())
            Dim RandomNumberGeneratorf As Random = New Random(Guid.NewGuid().GetHashCode())

            Dim RandomNumberGeneratorRfh As Random = New Random(Guid.NewGuid().GetHashCode())
            Dim RandomNumberGeneratorfh As Random = New Random(Guid.NewGuid().GetHashCode())


            If CPlayer.PopOutAutoMovmnt.CheckState = CheckState.Checked Then
                ' Next's upper bound is exclusive, so X falls in 0 to 349 and Y in 0 to 1023
                ' screen pixels.
                Dim NumX As Integer = RandomNumberGeneratorX.Next(0, 350)
                Dim NumY As Integer = RandomNumberGeneratorY.Next(0, 1024)
                Me.Location = New System.Drawing.Point(NumX + offsetX, NumY + offsetY)
            End If

            If CPlayer.PopOutsWidth.CheckState = CheckState.Checked Then

                Dim RandomNumberGeneratorfw As Random = New Random(Guid.NewGuid().GetHashCode())
                ' The random width is 0 to 1023. The form's own minimum and maximum sizes still
                ' limit what takes effect.
                Dim numRf = RandomNumberGeneratorfw.Next(0, 1024)
                Me.Width = numRf
            End If

            If CPlayer.PopOutsHeight.CheckState = CheckState.Checked Then

                Dim RandomNumberGeneratorfd As Random = New Random(Guid.NewGuid().GetHashCode())
                Dim numRD = RandomNumberGeneratorfd.Next(0, 1024)
                Me.Height = numRD
            End If

            If CPlayer.PopOutAutoMoveRsize.CheckState = CheckState.Checked Then

                ' The width is 0 to 349 and the height 0 to 1023, drawn from the same X and Y
                ' generators used for the move above.
                Dim NumXw As Integer = RandomNumberGeneratorX.Next(0, 350)
                Dim NumYw As Integer = RandomNumberGeneratorY.Next(0, 1024)
                Me.Size = New System.Drawing.Size(NumXw, NumYw + offsetY)

            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Only the first dropped file is used. The current image is taken before Load replaces it. The
    ''' loaded picture is then stretched into a 320 by 240 bitmap whatever its shape, so 1920 by
    ''' 1080 also becomes 320 by 240. The full-size image is disposed once the copy is shown, so
    ''' only the small copy stays in memory.
    ''' </summary>
    Private Sub CreatePictureBox1_DragDrop(sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                ' Assign the files to an array.
                Dim files() As String = CType(e.Data.GetData(DataFormats.FileDrop), String())

                Dim myimage As String = files(0)
                Dim oldImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Load(myimage)

                Dim s As New Size(320, 240)
                Dim bmp As New Bitmap(CreatePictureBox1.Image, s)
                ' SetResolution changes only the DPI stored in the bitmap, 320 across and 240
                ' down, not its pixel size.
                bmp.SetResolution(320, 240)
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = bmp
                loadedImage.Dispose()
                ' Its loading and error pictures are kept for later loads, so they are not disposed.
                If oldImage IsNot Nothing AndAlso oldImage IsNot CreatePictureBox1.InitialImage AndAlso oldImage IsNot CreatePictureBox1.ErrorImage Then
                    oldImage.Dispose()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Two independent actions. When Programming and PictureCollage7 are checked and
    ''' TAtextOptInput7 has text, CPlayer.TactCodePlay7 runs. Then, when MusicCue is checked and the
    ''' user confirms, the user is asked for text to find in CPlayer.CreateListBox7, and the
    ''' selection moves to a match.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick

        Try
            If CPlayer.Programming.CheckState = CheckState.Checked Then
                If CPlayer.PictureCollage7.CheckState = CheckState.Checked Then
                    If CPlayer.TAtextOptInput7.Text <> "" Then
                        CPlayer.TactCodePlay7()
                    End If
                End If
            End If

            If PictureFrameSizer.MusicCue.Checked Then
                Try


                    If MessageBox.Show("This action will cue on your Video Sound Design Center." & vbCr & vbCr & "Would you like to Continue?" & vbCr & vbCr & "Esta acción programará la selección utilizando el módulo del Centro de Diseño de Sonido y Video." & vbCr & vbCr & "¿Desea Continuar?", "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then

                        ' SelQty7.Text is compared with the number 2, so the text is converted to
                        ' a number. Text that cannot be converted throws, and the handler ends in
                        ' the Catch with no message.
                        If CPlayer.SelQty7.Text >= 2 Then

                            Dim sInput As String
                            sInput = InputBox("Enter Selection to Cue for Play." & vbCr & vbCr & "Entrar Selección a Programar para Escuchar.", "Collage Music Cue")
                            ' Cancel returns an empty string, which InStr would find in every item,
                            ' so it ends the cue.
                            If sInput = "" Then Exit Sub
                            CPlayer.search.Text = sInput.ToString

                            Dim Ct1 As Integer
                            Dim strOut As String
                            Dim found As Boolean = False
                            ' InStr gives the 1-based position of the match or 0, and any nonzero
                            ' result counts as True. The loop does not stop at a match, so the
                            ' last matching item ends selected, and srchnum gets the selected
                            ' 1-based position on every pass. Example: items Alpha, Beta, Alphabet
                            ' and input alpha match indexes 0 and 2, leaving index 2 selected and
                            ' srchnum at 3.
                            For Ct1 = 0 To CPlayer.CreateListBox7.Items.Count - 1
                                strOut = CPlayer.CreateListBox7.Items(Ct1)
                                If InStr(strOut.ToLower, CPlayer.search.Text.ToLower) Then
                                    CPlayer.CreateListBox7.SelectedIndex = Ct1
                                    found = True
                                End If
                                CPlayer.srchnum.Text = (CPlayer.CreateListBox7.SelectedIndex) + 1
                            Next Ct1
                            If Not found Then Exit Sub


                            Try
                                ' The selection is then adjusted. A match on the first item,
                                ' srchnum "1", keeps index 0. In the Else branch the index moves
                                ' back one, so a last match at index 2 leaves index 1 selected.
                                If CPlayer.srchnum.Text = "-1" Then
                                    CPlayer.CreateListBox7.SelectedIndex = "0"

                                ElseIf CPlayer.srchnum.Text > CPlayer.CreateListBox7.Items.Count Or CPlayer.srchnum.Text < "-1" Then
                                    CPlayer.CreateListBox7.SelectedIndex = "0"
                                ElseIf CPlayer.srchnum.Text = "1" Then

                                    CPlayer.CreateListBox7.SelectedIndex = "0"
                                Else
                                    CPlayer.CreateListBox7.SelectedIndex = CPlayer.CreateListBox7.SelectedIndex - 1
                                End If

                            Catch

                            End Try
                        Else
                            MsgBox("Enter Selections to the Playlist 7." & vbCr & vbCr & "Entrar Selecciones al Listado 7.", vbInformation, "Pelnelia")
                        End If
                    End If
                Catch ex As Exception
                End Try
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Does the same as the picture box's DragDrop, so a file dropped anywhere on the form also
    ''' goes into CreatePictureBox1 as a 320 by 240 copy.
    ''' </summary>
    Private Sub CreatePic15_DragDrop(sender As Object, e As DragEventArgs) Handles Me.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then

                ' Assign the files to an array.
                Dim files() As String = CType(e.Data.GetData(DataFormats.FileDrop), String())
                Dim myimage As String = files(0)
                Dim oldImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Load(myimage)

                Dim s As New Size(320, 240)
                Dim bmp As New Bitmap(CreatePictureBox1.Image, s)
                bmp.SetResolution(320, 240)
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = bmp
                loadedImage.Dispose()
                ' Its loading and error pictures are kept for later loads, so they are not disposed.
                If oldImage IsNot Nothing AndAlso oldImage IsNot CreatePictureBox1.InitialImage AndAlso oldImage IsNot CreatePictureBox1.ErrorImage Then
                    oldImage.Dispose()
                End If

            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Accepts the drag over the form only when it carries files, the same test as the picture
    ''' box's DragEnter.
    ''' </summary>
    Private Sub CreatePic15_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then

                e.Effect = DragDropEffects.All

            End If
        Catch
        End Try
    End Sub

    Private Sub Panel1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles Panel1.MouseDoubleClick
        Try

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Pressing on Panel1 starts width dragging when PopOutPicRbtn is checked. A fresh sync runs
    ''' first, so the first Timer2 tick uses current positions. Either ResizeIFrame option starts
    ''' Timer4 for stepwise growing or shrinking of the frame.
    ''' </summary>
    Private Sub Panel1_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel1.MouseDown

        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then : Timer2.Start() : sync()
            End If

            If PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                Timer4.Start()
            End If

            If PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                Timer4.Start()
            End If

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Releasing stops both timers, whatever started them. The final sync leaves alx and clx at the
    ''' release point.
    ''' </summary>
    Private Sub Panel1_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel1.MouseUp

        Try
            Timer2.Stop() : sync()


            Timer4.Stop()

        Catch
        End Try

    End Sub


    ''' <summary>
    ''' Records the form's left edge and the cursor's X, both in screen coordinates. Their
    ''' difference is the cursor's distance from the form's left edge.
    ''' </summary>
    Private Sub sync()
        Try
            alx = Me.Location.X
            clx = System.Windows.Forms.Cursor.Position.X
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Width is set from the previous sync's values and only then resynced, so each tick applies
    ''' where the cursor was one tick earlier. Example: a left edge at 200 and a cursor at 900 give
    ''' a width of 700. With ResizeIFramesAll checked, the same width goes to fifteen other windows.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Try

            Me.Width = clx - alx
            sync()

            If PictureFrameSizer.ResizeIFramesAll.Checked = True Then
                CreatePic1.Width = clx - alx
                CreatePic2.Width = clx - alx
                CreatePic3.Width = clx - alx
                CreatePic4.Width = clx - alx
                CreatePic5.Width = clx - alx
                CreatePic6.Width = clx - alx
                CreatePic7.Width = clx - alx
                CreatePic8.Width = clx - alx
                CreatePic9.Width = clx - alx
                PLAYLISTCOLOR.Width = clx - alx
                CreatePic11.Width = clx - alx
                CreatePic12.Width = clx - alx
                CreatePic13.Width = clx - alx
                CreatePic14.Width = clx - alx
                CreatePic16.Width = clx - alx
            End If
        Catch
        End Try

    End Sub


    ''' <summary>
    ''' Cancelling resets the dialog to its defaults. Choosing a colour clears the four panels'
    ''' background images, which would otherwise cover the colour, and paints all four with it.
    ''' </summary>
    Private Sub Panel2_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles Panel2.MouseDoubleClick

        Try
            If (ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel) Then
                ColorDialog1.Reset()
            Else
                Panel1.BackgroundImage = Nothing
                Panel2.BackgroundImage = Nothing
                Panel3.BackgroundImage = Nothing
                Panel4.BackgroundImage = Nothing

                Panel1.BackColor = ColorDialog1.Color
                Panel2.BackColor = ColorDialog1.Color
                Panel3.BackColor = ColorDialog1.Color
                Panel4.BackColor = ColorDialog1.Color
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Pressing on Panel2 is the vertical counterpart of Panel1: Timer3 with sync2 for height, and
    ''' Timer4 for stepwise resizing.
    ''' </summary>
    Private Sub Panel2_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel2.MouseDown
        Try


            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then : Timer3.Start() : sync2()
            End If

            If PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                Timer4.Start()
            End If

            If PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                Timer4.Start()
            End If

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Unlike Panel1's MouseUp, the final sync2 here runs only when PopOutPicRbtn is checked.
    ''' </summary>
    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel2.MouseUp

        Try
            Timer3.Stop()
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then : sync2()
            End If


            Timer4.Stop()

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Records the form's top edge and the cursor's Y, both in screen coordinates.
    ''' </summary>
    Private Sub sync2()
        Try
            alxH = Me.Location.Y
            clxh = System.Windows.Forms.Cursor.Position.Y
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Height becomes the cursor's distance below the form's top edge, one tick behind as in
    ''' Timer2. A top edge at 100 and a cursor at 540 give 440. ResizeIFramesAll copies the height
    ''' to the same fifteen windows.
    ''' </summary>
    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        Try


            Me.Height = clxh - alxH
            sync2()
            If PictureFrameSizer.ResizeIFramesAll.Checked = True Then
                CreatePic1.Height = clxh - alxH
                CreatePic2.Height = clxh - alxH
                CreatePic3.Height = clxh - alxH
                CreatePic4.Height = clxh - alxH
                CreatePic5.Height = clxh - alxH
                CreatePic6.Height = clxh - alxH
                CreatePic7.Height = clxh - alxH
                CreatePic8.Height = clxh - alxH
                CreatePic9.Height = clxh - alxH
                PLAYLISTCOLOR.Height = clxh - alxH
                CreatePic11.Height = clxh - alxH
                CreatePic12.Height = clxh - alxH
                CreatePic13.Height = clxh - alxH
                CreatePic14.Height = clxh - alxH
                CreatePic16.Height = clxh - alxH
            End If
        Catch
        End Try

    End Sub


    ''' <summary>
    ''' Each tick moves the frame panels by 2 pixels: Panel1 and Panel3 in width, Panel2 and Panel4
    ''' in height. Without ResizeIFramesAll only this window's panels change. With it, this window
    ''' and fifteen others change together. Ten ticks with the button held change each panel by 20
    ''' pixels.
    ''' </summary>
    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick

        Try
            If PictureFrameSizer.ResizeIFrameInc.Checked = True And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Panel1.Width += 2
                Panel2.Height += 2
                Panel3.Width += 2
                Panel4.Height += 2
            End If


            If PictureFrameSizer.ResizeIFrameReduc.Checked = True And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Panel1.Width -= 2
                Panel2.Height -= 2
                Panel3.Width -= 2
                Panel4.Height -= 2
            End If


            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameReduc.Checked = True Then

                Panel1.Width -= 2
                Panel2.Height -= 2
                Panel3.Width -= 2
                Panel4.Height -= 2

                CreatePic2.Panel1.Width -= 2 : CreatePic2.Panel2.Height -= 2 : CreatePic2.Panel3.Width -= 2 : CreatePic2.Panel4.Height -= 2
                CreatePic3.Panel1.Width -= 2 : CreatePic3.Panel2.Height -= 2 : CreatePic3.Panel3.Width -= 2 : CreatePic3.Panel4.Height -= 2
                CreatePic4.Panel1.Width -= 2 : CreatePic4.Panel2.Height -= 2 : CreatePic4.Panel3.Width -= 2 : CreatePic4.Panel4.Height -= 2
                CreatePic5.Panel1.Width -= 2 : CreatePic5.Panel2.Height -= 2 : CreatePic5.Panel3.Width -= 2 : CreatePic5.Panel4.Height -= 2
                CreatePic6.Panel1.Width -= 2 : CreatePic6.Panel2.Height -= 2 : CreatePic6.Panel3.Width -= 2 : CreatePic6.Panel4.Height -= 2
                CreatePic7.Panel1.Width -= 2 : CreatePic7.Panel2.Height -= 2 : CreatePic7.Panel3.Width -= 2 : CreatePic7.Panel4.Height -= 2
                CreatePic8.Panel1.Width -= 2 : CreatePic8.Panel2.Height -= 2 : CreatePic8.Panel3.Width -= 2 : CreatePic8.Panel4.Height -= 2
                CreatePic9.Panel1.Width -= 2 : CreatePic9.Panel2.Height -= 2 : CreatePic9.Panel3.Width -= 2 : CreatePic9.Panel4.Height -= 2
                PLAYLISTCOLOR.Panel1.Width -= 2 : PLAYLISTCOLOR.Panel2.Height -= 2 : PLAYLISTCOLOR.Panel3.Width -= 2 : PLAYLISTCOLOR.Panel4.Height -= 2
                CreatePic11.Panel1.Width -= 2 : CreatePic11.Panel2.Height -= 2 : CreatePic11.Panel3.Width -= 2 : CreatePic11.Panel4.Height -= 2
                CreatePic12.Panel1.Width -= 2 : CreatePic12.Panel2.Height -= 2 : CreatePic12.Panel3.Width -= 2 : CreatePic12.Panel4.Height -= 2
                CreatePic13.Panel1.Width -= 2 : CreatePic13.Panel2.Height -= 2 : CreatePic13.Panel3.Width -= 2 : CreatePic13.Panel4.Height -= 2
                CreatePic14.Panel1.Width -= 2 : CreatePic14.Panel2.Height -= 2 : CreatePic14.Panel3.Width -= 2 : CreatePic14.Panel4.Height -= 2
                CreatePic1.Panel1.Width -= 2 : CreatePic1.Panel2.Height -= 2 : CreatePic1.Panel3.Width -= 2 : CreatePic1.Panel4.Height -= 2
                CreatePic16.Panel1.Width -= 2 : CreatePic16.Panel2.Height -= 2 : CreatePic16.Panel3.Width -= 2 : CreatePic16.Panel4.Height -= 2

            End If


            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameInc.Checked = True Then

                Panel1.Width += 2
                Panel2.Height += 2
                Panel3.Width += 2
                Panel4.Height += 2

                CreatePic2.Panel1.Width += 2 : CreatePic2.Panel2.Height += 2 : CreatePic2.Panel3.Width += 2 : CreatePic2.Panel4.Height += 2
                CreatePic3.Panel1.Width += 2 : CreatePic3.Panel2.Height += 2 : CreatePic3.Panel3.Width += 2 : CreatePic3.Panel4.Height += 2
                CreatePic4.Panel1.Width += 2 : CreatePic4.Panel2.Height += 2 : CreatePic4.Panel3.Width += 2 : CreatePic4.Panel4.Height += 2
                CreatePic5.Panel1.Width += 2 : CreatePic5.Panel2.Height += 2 : CreatePic5.Panel3.Width += 2 : CreatePic5.Panel4.Height += 2
                CreatePic6.Panel1.Width += 2 : CreatePic6.Panel2.Height += 2 : CreatePic6.Panel3.Width += 2 : CreatePic6.Panel4.Height += 2
                CreatePic7.Panel1.Width += 2 : CreatePic7.Panel2.Height += 2 : CreatePic7.Panel3.Width += 2 : CreatePic7.Panel4.Height += 2
                CreatePic8.Panel1.Width += 2 : CreatePic8.Panel2.Height += 2 : CreatePic8.Panel3.Width += 2 : CreatePic8.Panel4.Height += 2
                CreatePic9.Panel1.Width += 2 : CreatePic9.Panel2.Height += 2 : CreatePic9.Panel3.Width += 2 : CreatePic9.Panel4.Height += 2
                PLAYLISTCOLOR.Panel1.Width += 2 : PLAYLISTCOLOR.Panel2.Height += 2 : PLAYLISTCOLOR.Panel3.Width += 2 : PLAYLISTCOLOR.Panel4.Height += 2
                CreatePic11.Panel1.Width += 2 : CreatePic11.Panel2.Height += 2 : CreatePic11.Panel3.Width += 2 : CreatePic11.Panel4.Height += 2
                CreatePic12.Panel1.Width += 2 : CreatePic12.Panel2.Height += 2 : CreatePic12.Panel3.Width += 2 : CreatePic12.Panel4.Height += 2
                CreatePic13.Panel1.Width += 2 : CreatePic13.Panel2.Height += 2 : CreatePic13.Panel3.Width += 2 : CreatePic13.Panel4.Height += 2
                CreatePic14.Panel1.Width += 2 : CreatePic14.Panel2.Height += 2 : CreatePic14.Panel3.Width += 2 : CreatePic14.Panel4.Height += 2
                CreatePic1.Panel1.Width += 2 : CreatePic1.Panel2.Height += 2 : CreatePic1.Panel3.Width += 2 : CreatePic1.Panel4.Height += 2
                CreatePic16.Panel1.Width += 2 : CreatePic16.Panel2.Height += 2 : CreatePic16.Panel3.Width += 2 : CreatePic16.Panel4.Height += 2


            End If

        Catch
        End Try


    End Sub
    ''' <summary>
    ''' Switches the window to browser mode. Transparency is turned off, the layout panel and media
    ''' player are hidden and undocked, the browser fills the window, and the four panels are shown
    ''' so the frame stays usable. The user may then type an address. If any step throws, the Catch
    ''' still brings up the browser and loads its home page.
    ''' </summary>
    Private Sub Panel3_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles Panel3.MouseDoubleClick
        Try
            AllowTransparency = False

            TableLayoutPanel1.Dock = DockStyle.None
            TableLayoutPanel1.Visible = False


            cmplayer1.Dock = DockStyle.None
            cmplayer1.Visible = False


            WebBrowser1.Dock = DockStyle.Fill
            WebBrowser1.Visible = True

            Panel1.Visible = True
            Panel2.Visible = True
            Panel3.Visible = True
            Panel4.Visible = True

            If MessageBox.Show("Would you like to enter a Web Url Page now?" & vbCr & vbCr & vbCr & vbCr & "Desea entrar una Dirección de Página ahora?" & vbCr & vbCr, "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                'open url page
                Dim sInput As String
                sInput = InputBox("Enter the Url Page" & vbCr & vbCr & "Entrar la Dirección de la Página", "Pelnelia")
                ' The typed text goes to Navigate unchanged. Cancelling the InputBox gives an
                ' empty string.
                Me.WebBrowser1.Navigate(sInput.ToString)
                WebBrowser1.Update()
            End If


        Catch ex As Exception
            TableLayoutPanel1.Dock = DockStyle.None
            TableLayoutPanel1.Visible = False

            WebBrowser1.Dock = DockStyle.Fill
            WebBrowser1.Visible = True

            WebBrowser1.GoHome()
            WebBrowser1.Update()
        End Try
    End Sub

    ''' <summary>
    ''' Drag-only form of the move logic, with no resize mode and no cursor change. Only differences
    ''' between positions within Panel3 are used, so its own coordinates are enough.
    ''' </summary>
    Private Sub Panel3_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel3.MouseMove
        Try
            Dim p As Point
            Dim diff As Drawing.Size
            p = e.Location
            diff = New Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Location = Me.Location + diff
                mPrevPos = e.Location - diff
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Returns to layout mode. Transparency is on with black as the key colour, so black pixels in
    ''' the window become see-through. The layout panel fills the window, and the browser and the
    ''' four panels are hidden. It is the counterpart of the Panel3 and TableLayoutPanel1
    ''' double-clicks.
    ''' </summary>
    Private Sub Panel4_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles Panel4.MouseDoubleClick
        Try
            AllowTransparency = True
            TransparencyKey = Color.Black

            TableLayoutPanel1.Dock = DockStyle.Fill
            TableLayoutPanel1.Visible = True

            WebBrowser1.Dock = DockStyle.None
            WebBrowser1.Visible = False

            Panel1.Visible = False
            Panel2.Visible = False
            Panel3.Visible = False
            Panel4.Visible = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same drag logic as Panel3, in Panel4's coordinates.
    ''' </summary>
    Private Sub Panel4_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel4.MouseMove
        Try
            Dim p As Point
            Dim diff As Drawing.Size
            p = e.Location
            diff = New Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Location = Me.Location + diff
                mPrevPos = e.Location - diff
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Set by the picture box's button handlers when resize mode is off.
    ''' </summary>
    Dim down As Boolean = False
    ''' <summary>
    ''' In resize mode this ends a resize begun in MouseDown and leaves the HSplit cursor showing.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseUp(sender As Object, e As MouseEventArgs) Handles CreatePictureBox1.MouseUp


        Try
            If PictureFrameSizer.ChangeFrameSize.Checked = True Then
                _mouseDown = False
                Cursor = Cursors.HSplit
            Else
                down = False
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' In resize mode this sets _mouseDown, so the following MouseMove events resize the form until
    ''' MouseUp. Otherwise it only sets down.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles CreatePictureBox1.MouseDown

        Try
            If PictureFrameSizer.ChangeFrameSize.Checked = True Then
                _mouseDown = True
                Cursor = Cursors.HSplit
            Else
                down = True
            End If

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' The fade runs nine 100 ms steps, about 0.9 s. Opacity 100, clamped to 1, then brings the
    ''' window straight back, so the click flashes the window rather than hiding it. The handler
    ''' then stops PlayerControl.Timer368 and CreatePic18.Timer1, unchecks AddMovToTxtPopOuts, and
    ''' moves the pop-out windows to fixed positions.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles LinksPause.Click


        Try


            Dim i As Integer = 90
            While (i >= 10)
                Opacity = (i / 100)
                Refresh()
                System.Threading.Thread.Sleep(100)
                i = (i - 10)
            End While

            Opacity = 100

            PlayerControl.Timer368.Stop()
            PlayerControl.AddMovToTxtPopOuts.CheckState = CheckState.Unchecked
            CreatePic18.Timer1.Stop()




            CreateText8.Show()
            CreateText7.Show()
            CreateText6.Show()
            CreateText5.Show()
            CreateText4.Show()
            CreateText3.Show()
            CreateText2.Show()
            CreateText1.Show()

            ' The eight text windows go in a column at X 10, 45 pixels apart, from Y 15 to Y 330.
            CreateText1.Location = New System.Drawing.Point(10, 15)
            CreateText2.Location = New System.Drawing.Point(10, 60)
            CreateText3.Location = New System.Drawing.Point(10, 105)
            CreateText4.Location = New System.Drawing.Point(10, 150)
            CreateText5.Location = New System.Drawing.Point(10, 195)
            CreateText6.Location = New System.Drawing.Point(10, 240)
            CreateText7.Location = New System.Drawing.Point(10, 285)
            CreateText8.Location = New System.Drawing.Point(10, 330)
            'pic
            CreatePic18.Location = New System.Drawing.Point(5, 15)
            CreatePic19.Location = New System.Drawing.Point(5, 15)
            CreatePic20.Location = New System.Drawing.Point(5, 15)
            CreatePic21.Location = New System.Drawing.Point(5, 15)
            CreatePic22.Location = New System.Drawing.Point(5, 15)
            CreatePic23.Location = New System.Drawing.Point(5, 15)
            CreatePic24.Location = New System.Drawing.Point(5, 15)
            CreatePic26.Location = New System.Drawing.Point(5, 15)

            ' These windows, like the picture windows above, all go to (5, 15), so they lie on top
            ' of one another there.
            FaceCMLogo.Location = New System.Drawing.Point(5, 15)
            LornerixLogo.Location = New System.Drawing.Point(5, 15)
            AlronexLogo.Location = New System.Drawing.Point(5, 15)
            MediaLinksLogo.Location = New System.Drawing.Point(5, 15)
            VoiceWidget.Location = New System.Drawing.Point(5, 15)
            SocialMedias.Location = New System.Drawing.Point(5, 15)
            PelneliaRunner.Location = New System.Drawing.Point(5, 15)
            PLAY.Location = New System.Drawing.Point(5, 15)
            STOPLAYER.Location = New System.Drawing.Point(5, 15)
            FOWARDPLAYER.Location = New System.Drawing.Point(5, 15)
            REVERSEPLAYER.Location = New System.Drawing.Point(5, 15)
            ANIMALS.Location = New System.Drawing.Point(5, 15)
            NEWS.Location = New System.Drawing.Point(5, 15)
            SPORTS.Location = New System.Drawing.Point(5, 15)
            EDUCATION.Location = New System.Drawing.Point(5, 15)
            TimeConfig.Location = New System.Drawing.Point(5, 15)
            FOOD.Location = New System.Drawing.Point(5, 15)
            BIBLE.Location = New System.Drawing.Point(5, 15)
            ViewSelector.Location = New System.Drawing.Point(5, 15)
            Msg.Location = New System.Drawing.Point(5, 15)


        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Reverse of the LinksPause click: the same flash, then Timer368 and CreatePic18.Timer1 start
    ''' and AddMovToTxtPopOuts is checked. No window is repositioned.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles LinksStart.Click
        Try
            Dim i As Integer = 90
            While (i >= 10)
                Opacity = (i / 100)
                Refresh()
                System.Threading.Thread.Sleep(100)
                i = (i - 10)
            End While

            Opacity = 100

            PlayerControl.Timer368.Start()
            PlayerControl.AddMovToTxtPopOuts.CheckState = CheckState.Checked
            CreatePic18.Timer1.Start()


        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Swaps the start button for the stop button, so only one of the two is visible. It refreshes
    ''' the picture count label from PictureListBox9 and starts CPlayer's Timer202, Timer203 and
    ''' Timer204.
    ''' </summary>
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PicsStartMov.Click
        Try

            Dim i As Integer = 90
            While (i >= 10)
                Opacity = (i / 100)
                Refresh()
                System.Threading.Thread.Sleep(100)
                i = (i - 10)
            End While

            Opacity = 100

            PicsStartMov.Visible = False
            PicsStopMov.Visible = True
            CPlayer.PiclistboxLbQty9.Text = CPlayer.PictureListBox9.Items.Count

            CPlayer.Timer202.Start()
            CPlayer.Timer203.Start()
            CPlayer.Timer204.Start()

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Counterpart of the start button. It also stops CPlayer.Timer197, which the start button does
    ''' not start.
    ''' </summary>
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PicsStopMov.Click
        Try
            Dim i As Integer = 90
            While (i >= 10)
                Opacity = (i / 100)
                Refresh()
                System.Threading.Thread.Sleep(100)
                i = (i - 10)
            End While

            Opacity = 100

            PicsStopMov.Visible = False
            PicsStartMov.Visible = True
            CPlayer.PiclistboxLbQty9.Text = CPlayer.PictureListBox9.Items.Count

            CPlayer.Timer197.Stop()
            CPlayer.Timer202.Stop()
            CPlayer.Timer203.Stop()
            CPlayer.Timer204.Stop()

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Flashes this window, then fades CPlayer from 0.9 to 0.1 and hides its playlist and player
    ''' group. CPlayer stays at 0.1 opacity until ViewThePlayList fades it back.
    ''' </summary>
    Private Sub HideThePlayList_Click(sender As Object, e As EventArgs) Handles HideThePlayList.Click
        Try
            Dim i As Integer = 90
            While (i >= 10)
                Opacity = (i / 100)
                Refresh()
                System.Threading.Thread.Sleep(100)
                i = (i - 10)
            End While

            Opacity = 100

            Dim j As Integer = 90
            While (j >= 10)
                CPlayer.Opacity = (j / 100)
                CPlayer.Refresh()
                System.Threading.Thread.Sleep(100)
                j = (j - 10)
            End While

            CPlayer.ChordsDJList1.Visible = False
            CPlayer.PlayerGroup1.Visible = False

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Fades CPlayer up from 0 in 0.1 steps every 100 ms, then sets full opacity, with 100 clamped
    ''' to 1. It shows the playlist and player group and puts the list back to 363 by 287, the width
    ''' that hovering over ViewThePlayList widens to 800.
    ''' </summary>
    Private Sub ViewThePlayList_Click(sender As Object, e As EventArgs) Handles ViewThePlayList.Click
        Try
            Dim i As Integer = 90
            While (i >= 10)
                Opacity = (i / 100)
                Refresh()
                System.Threading.Thread.Sleep(100)
                i = (i - 10)
            End While

            Opacity = 100

            Dim j As Double = 0.0
            While (j <= 1.1)
                CPlayer.Opacity = j
                CPlayer.Refresh()
                CPlayer.Opacity = j
                CPlayer.Refresh()
                System.Threading.Thread.Sleep(100)
                j = (j + 0.1)
            End While

            CPlayer.Opacity = 100

            CPlayer.ChordsDJList1.Visible = True
            CPlayer.PlayerGroup1.Visible = True
            CPlayer.ChordsDJList1.Size = New System.Drawing.Size(363, 287)

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' CreatePic5 and CreatePic12 are made invisible, moved to one spot at one size, 1038 by 494,
    ''' and then faded in together, so they appear at the new place without being seen moving.
    ''' </summary>
    Private Sub HidePlayer_Click(sender As Object, e As EventArgs) Handles HidePlayer.Click
        Try
            Dim i As Integer = 90
            While (i >= 10)
                Opacity = (i / 100)
                Refresh()
                System.Threading.Thread.Sleep(100)
                i = (i - 10)
            End While

            Opacity = 100

            CreatePic5.Opacity = 0.0
            CreatePic12.Opacity = 0.0

            CreatePic5.Location = New System.Drawing.Point(320, 15)
            CreatePic5.Size = New System.Drawing.Size(1038, 494)
            CreatePic12.Location = New System.Drawing.Point(320, 15)
            CreatePic12.Size = New System.Drawing.Size(1038, 494)

            Dim j As Double = 0.0
            While (j <= 1.1)
                CreatePic5.Opacity = j
                CreatePic5.Refresh()
                CreatePic12.Opacity = j
                CreatePic12.Refresh()
                System.Threading.Thread.Sleep(50)
                j = (j + 0.1)
            End While

            CreatePic5.Opacity = 100
            CreatePic12.Opacity = 100

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as HidePlayer, with a fade-out first. Both windows fade from 0.9 to 0.1, drop
    ''' to 0, move to (691, 19) at 667 by 487, then fade back in over about 1.1 s.
    ''' </summary>
    Private Sub ViewPlayer_Click(sender As Object, e As EventArgs) Handles ViewPlayer.Click
        Try

            Dim i As Integer = 90
            While (i >= 10)
                Opacity = (i / 100)
                Refresh()
                System.Threading.Thread.Sleep(100)
                i = (i - 10)
            End While

            Opacity = 100

            Dim j As Integer = 90
            While (j >= 10)
                CreatePic5.Opacity = (j / 100)
                CreatePic5.Refresh()
                CreatePic12.Opacity = (j / 100)
                CreatePic12.Refresh()
                System.Threading.Thread.Sleep(50)
                j = (j - 10)
            End While


            Dim b As Double = 0.0
            CreatePic5.Opacity = 0.0
            CreatePic12.Opacity = 0.0

            CreatePic5.Location = New System.Drawing.Point(691, 19)
            CreatePic5.Size = New System.Drawing.Size(667, 487)
            CreatePic12.Location = New System.Drawing.Point(691, 19)
            CreatePic12.Size = New System.Drawing.Size(667, 487)

            While (b <= 1.1)
                CreatePic5.Opacity = b
                CreatePic5.Refresh()
                CreatePic12.Opacity = b
                CreatePic12.Refresh()
                System.Threading.Thread.Sleep(100)
                b = (b + 0.1)
            End While

            CreatePic5.Opacity = 100
            CreatePic12.Opacity = 100

        Catch ex As Exception
        End Try
    End Sub

    Private Sub TrackBar1_Scroll(sender As Object, e As EventArgs) Handles TrackBar1.Scroll
        Try
            ' The track bar's value goes straight to the volume of CPlayer's media player, which
            ' works on a 0 to 100 scale.
            CPlayer.cmplayer1.settings.volume = TrackBar1.Value
        Catch ex As Exception
        End Try

    End Sub
    'view playlist
    Private Sub ViewThePlayList_MouseHover(sender As Object, e As EventArgs) Handles ViewThePlayList.MouseHover
        Try
            ' Hovering widens CPlayer's playlist to 800. Hovering over HideThePlayList, or
            ' clicking ViewThePlayList, sets it back to 363.
            CPlayer.ChordsDJList1.Size = New System.Drawing.Size(800, 287)
        Catch ex As Exception
        End Try

    End Sub

    Private Sub ViewThePlayList_MouseLeave(sender As Object, e As EventArgs) Handles ViewThePlayList.MouseLeave

    End Sub

    Private Sub HideThePlayList_MouseHover(sender As Object, e As EventArgs) Handles HideThePlayList.MouseHover

        Try
            CPlayer.ChordsDJList1.Size = New System.Drawing.Size(363, 287)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Lets the picture layout drag the window as Panel3 does, in the layout panel's own
    ''' coordinates.
    ''' </summary>
    Private Sub TableLayoutPanel1_MouseMove(sender As Object, e As MouseEventArgs) Handles TableLayoutPanel1.MouseMove
        Try
            Dim p As Point
            Dim diff As Drawing.Size
            p = e.Location
            diff = New Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Location = Me.Location + diff
                mPrevPos = e.Location - diff
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub WebBrowser1_NewWindow(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles WebBrowser1.NewWindow
        Try
            ' This first assignment already cancels every new-window request, so links that would
            ' open a separate window do nothing here.
            e.Cancel = True
            If WebBrowser1.ReadyState <> Windows.Forms.WebBrowserReadyState.Complete Then
                e.Cancel = True
                Exit Sub
            End If
            If WebBrowser1.IsBusy Then
                e.Cancel = True
                Exit Sub
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Timer5_Tick(sender As Object, e As EventArgs) Handles Timer5.Tick
        Try

            ' Acts only when this form's media player has stopped, so each tick checks once per
            ' interval whether something new should be loaded. With RepeatVid checked it reloads
            ' the saved soundsel1 setting. Otherwise it loads a random entry from
            ' PlayerControl.ListBox1 as the URL.
            If cmplayer1.playState = WMPLib.WMPPlayState.wmppsStopped Then
                If PelneliaSelect.RepeatVid.CheckState = CheckState.Checked Then
                    cmplayer1.URL = My.Settings.soundsel1
                    cmplayer1.Visible = True
                Else
                    If PlayerControl.ListBox1.Items.Count > 0 Then
                        Dim r As System.Random = New Random(Guid.NewGuid().GetHashCode())

                        Dim i As Integer
                        ' Next(0, Count) returns 0 to Count - 1, so the index is always inside the
                        ' list; with 5 items it is 0 to 4.
                        i = r.Next(0, PlayerControl.ListBox1.Items.Count)

                        PlayerControl.ListBox1.SelectedIndex = i

                        cmplayer1.URL = PlayerControl.ListBox1.SelectedItem
                        cmplayer1.Visible = True
                    Else
                        ' With nothing to play, Timer5 and PelneliaSelect.Timer9 are switched off and
                        ' the player hidden.
                        Timer5.Enabled = False
                        cmplayer1.Visible = False
                        PelneliaSelect.Timer9.Enabled = False
                    End If
                End If

            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same switch to browser mode as the Panel3 double-click, with the same fallback to the
    ''' browser's home page, so double-clicking the picture area itself also reaches the browser.
    ''' </summary>
    Private Sub TableLayoutPanel1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles TableLayoutPanel1.MouseDoubleClick

        Try
            AllowTransparency = False
            TableLayoutPanel1.Dock = DockStyle.None
            TableLayoutPanel1.Visible = False

            cmplayer1.Dock = DockStyle.None
            cmplayer1.Visible = False

            WebBrowser1.Dock = DockStyle.Fill
            WebBrowser1.Visible = True

            Panel1.Visible = True
            Panel2.Visible = True
            Panel3.Visible = True
            Panel4.Visible = True


            If MessageBox.Show("Would you like to enter a Web Url Page now?" & vbCr & vbCr & vbCr & vbCr & "Desea entrar una Dirección de Página ahora?" & vbCr & vbCr, "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                'open url page
                Dim sInput As String
                sInput = InputBox("Enter the Url Page" & vbCr & vbCr & "Entrar la Dirección de la Página", "Pelnelia")
                Me.WebBrowser1.Navigate(sInput.ToString)
                WebBrowser1.Update()
            End If


        Catch ex As Exception

            TableLayoutPanel1.Dock = DockStyle.None
            TableLayoutPanel1.Visible = False


            WebBrowser1.Dock = DockStyle.Fill
            WebBrowser1.Visible = True

            WebBrowser1.GoHome()
            WebBrowser1.Update()
        End Try

    End Sub
End Class

Option Compare Text
Imports System.Threading
Imports System.Security.Permissions
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Threading.Thread
Imports System.Drawing.Imaging
Imports System.Reflection.MethodBase
Imports System.Diagnostics
Public Class CreatePic7
    ''' <summary>
    ''' Grab point for window dragging, in client coordinates of whichever control is being dragged;
    ''' the form, picture box, Panel3 and Panel4 move handlers all read and rewrite it. While no
    ''' button is held it just tracks the pointer, so when a drag starts the first diff measures
    ''' from the spot where the press began.
    ''' </summary>
    Public mPrevPos As New Point
    REM--CHANGE FRAME SIZER  /   REDIMENCIONADOR DE VENTANA--REM
    Dim _mouseDown As Boolean = False
    REM--PANEL POPOUT PICSTREAMS--REM
    Dim alx As Integer
    ''' <summary>
    ''' Cursor screen X captured by sync together with alx, the window's left edge in screen
    ''' coordinates; Timer2 turns clx − alx into the window width, e.g. left edge 200 and cursor at
    ''' 560 give a width of 360.
    ''' </summary>
    Dim clx As Integer
    ''' <summary>
    ''' Window top edge in screen coordinates, captured by sync2 and paired with clxh so that Timer3
    ''' can compute a height.
    ''' </summary>
    Dim alxH As Integer
    ''' <summary>
    ''' Cursor screen Y captured by sync2; Timer3 sets the height to clxh − alxH, e.g. top 100 and
    ''' cursor at 400 give a height of 300.
    ''' </summary>
    Dim clxh As Integer
    REM--CHANGE PANEL COLOR CREAPICS--REM
    Dim down As Boolean = False
    REM--SAVE FILES--REM
    Public Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        ' The object is cast to a byte array and written over any existing file, because the
        ' append flag is False. A failed cast or write is swallowed, so the caller cannot tell
        ' whether the file exists, which is why the F1 handler checks for it before opening it.
        Try
            Dim Buff() As Byte = CType(file, Byte())
            My.Computer.FileSystem.WriteAllBytes(filepath, Buff, False)
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Paints the four edge panels dim gray. Any background image they carry still draws over this
    ''' color.
    ''' </summary>
    Private Sub pcolors()
        Try
            Panel1.BackColor = Color.DimGray
            Panel2.BackColor = Color.DimGray
            Panel3.BackColor = Color.DimGray
            Panel4.BackColor = Color.DimGray
        Catch ex As Exception : End Try
    End Sub
    ''' <summary>
    ''' Paints the four edge panels blue. Load calls this before the fade-in so the border color is
    ''' set before the window first becomes visible.
    ''' </summary>
    Private Sub pcolorsTrans()
        Try
            Panel1.BackColor = Color.DodgerBlue
            Panel2.BackColor = Color.DodgerBlue
            Panel3.BackColor = Color.DodgerBlue
            Panel4.BackColor = Color.DodgerBlue
        Catch ex As Exception : End Try
    End Sub
    ''' <summary>
    ''' Fades the window out before it closes. The loop blocks the UI thread and the close is never
    ''' cancelled, so the window disappears once the loop ends.
    ''' </summary>
    Private Sub CreatePic7_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Opacity is kept as a whole percentage and divided by 100 when applied. Values 90, 80
            ' … 10 give nine steps of 50 ms, about 0.45 s; when op drops to 0 the loop ends before
            ' it is applied, so the last opacity shown is 0.1.
            Dim op As Integer = 90
            REM--keep reversed the alpha time  control so that it doesnt black out all frames it could crash instead--REM
            'again in reverse for the fade effect
            Do
                'gradually change the opacity.
                Me.Opacity = op / 100
                'refresh so that the change is visible.
                Me.Refresh()
                'sleep so that fading is visible.
                System.Threading.Thread.Sleep(50)
                'change its transparency
                op += -10
                'again change 10 to change the amount of fade.
            Loop Until op < 10
        Catch ex As Exception : End Try
    End Sub
    ''' <summary>
    ''' Mouse movement over the bare form area has two modes. With ChangeFrameSize checked it either
    ''' resizes the window or shows split cursors near the edges; otherwise it drags the window.
    ''' </summary>
    Private Sub CreatePic7_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try
            ' Resize mode. _mouseDown is only set by the picture box's MouseDown, so a press on
            ' the picture box starts the resize that this handler and the picture box's own
            ' MouseMove carry out.
            If PictureFrameSizer.ChangeFrameSize.Checked = True Then
                If _mouseDown = True Then
                    ' While the button is held, the width and height take the pointer's client
                    ' coordinates, so the top-left corner stays put and the bottom-right corner
                    ' follows the pointer.
                    Me.Width = e.X
                Else
                    ' Near-edge hint: within 3 pixels of the right edge, e.g. Width 300 and e.X
                    ' 297 or more, the cursor becomes a vertical splitter.
                    If e.X >= Me.Width - 3 Then
                        Me.Cursor = Cursors.VSplit
                    Else
                        Me.Cursor = Cursors.Default
                    End If
                End If
                If _mouseDown = True Then
                    Me.Height = e.Y
                Else
                    ' The height test runs after the width test, so at the bottom-right corner the
                    ' horizontal splitter wins; away from the bottom edge the cursor picked by the
                    ' width test is left as it is.
                    If e.Y >= Me.Height - 3 Then
                        Me.Cursor = Cursors.HSplit
                    Else
                        Me.Cursor = Me.Cursor
                    End If
                End If
            Else
                ' Drag mode. diff is how far the pointer has moved from the grab point, in client
                ' coordinates.
                Dim diff As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    Me.Cursor = Cursors.Cross
                    ' Moving the window by diff carries the grab point back under the pointer. For
                    ' example, with mPrevPos (10,10) and the pointer at (15,12), diff is (5,2);
                    ' the window moves 5 right and 2 down and mPrevPos is set back to (10,10).
                    Me.Location += diff
                    mPrevPos = e.Location - diff
                Else
                    ' With no left button held, the grab point tracks the pointer so the next drag
                    ' starts from where the press happens.
                    mPrevPos = e.Location
                End If
            End If
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Opening sequence: sets the border color, lets the picture box accept drops, fades in,
    ''' shrinks the window, then tries to load a picture from the web.
    ''' </summary>
    Private Sub CreatePic7_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            pcolorsTrans()
            ' Enables the picture box's DragEnter and DragDrop handlers below.
            CreatePictureBox1.AllowDrop = True
            ' Opacity climbs from 0 in steps of 0.1 every 50 ms, about a dozen steps, blocking the
            ' UI thread until the window is fully opaque.
            Dim op As Double = 0
            Do
                'start transparent
                Me.Opacity = op
                'refresh so that the change is visible.
                Me.Refresh()
                'sleep so that transparency is visible.
                System.Threading.Thread.Sleep(50)
                'change its transparency other apps should change here
                'change .1 with the amount you wish to change transparency to.
                op += 0.1
                'change the "<=" to increase or decrease the amount of cycles done
            Loop Until op > 1.1
            ' The size is set after the fade, so the fade runs at the designer size and the window
            ' then shrinks to a 67×49 tile.
            Me.Size = New Size(67, 49)
            ' Inner Try so that a failed download cannot reach the outer handler. It only checks
            ' that some network interface is up; the download itself runs synchronously on the UI
            ' thread.
            Try
                If Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable = True Then
                    ' Downloads the bytes into memory and builds a Bitmap from them. Any error,
                    ' such as no route, a timeout or data that is not an image, is swallowed and
                    ' the picture box keeps whatever image it had.
                    CreatePictureBox1.Image = New Bitmap(New System.IO.MemoryStream(New System.Net.WebClient().DownloadData("https://promo.example/pics/news.jpg")))
                End If
            Catch : End Try
        Catch ex As Exception : End Try
    End Sub
    ''' <summary>
    ''' Keyboard shortcuts that mostly drive the player form. Each key is tested in its own If, so
    ''' one key press can match only the blocks for its own key, and the whole handler is wrapped so
    ''' that a failure in any block ends it quietly.
    ''' </summary>
    Private Sub CreatePic7_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Ctrl+T shows a selection form and restores it from minimized or maximized.
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.T Then
                Try
                    PelneliaSelect.Show()
                    PelneliaSelect.WindowState = FormWindowState.Normal
                Catch : End Try
            End If
            ' Ctrl+Q clears the LoadScreen setting, then closes the player and menu forms.
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.Q Then
                Try
                    My.Settings.LoadScreen = Nothing
                    CPlayer.Close()
                    My.Forms.Menu.Close()
                Catch : End Try
            End If
            ' Ctrl+C sends the Print Screen key to the active window.
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.C Then
                Try
                    SendKeys.Send("{PRTSC}")
                Catch : End Try
            End If
            ' F1 first extracts the embedded user guide to a fixed path and opens it if the file
            ' is there, then also opens the online guide. Any error in either step ends the block.
            If e.KeyCode = Keys.F1 Then
                Try
                    SaveResources("C:\CmFiles\PelneliaUserGuide.pdf", My.Resources.PelneliaUsersGuide)
                    If My.Computer.FileSystem.FileExists("C:\CmFiles\PelneliaUserGuide.pdf") Then System.Diagnostics.Process.Start("C:\CmFiles\PelneliaUserGuide.pdf")
                    System.Diagnostics.Process.Start("www.userguide.example")
                Catch : End Try
            End If
            ' F7 starts player 1 when its view is on. The mode is chosen in order: repeat first,
            ' then random, then plain play of the current selection.
            If e.KeyCode = Keys.F7 AndAlso CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                If CPlayer.RepeatCB1.Checked = True Then
                    ' FormatNumber with 0 decimals may add group separators, e.g. 1234 items gives
                    ' "1,234".
                    CPlayer.TCount.Text = FormatNumber(CPlayer.ChordsDJList1.Items.Count, 0)
                    ' This is a string comparison, not a numeric one: "12" passes because "1"
                    ' sorts after "0", while "0" and an empty string do not, so an empty list does
                    ' not start playback.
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
                    Dim cmd As Integer = CPlayer.ChordsDJList1.SelectedIndex
                    cmd = CPlayer.ChordsDJList1.SelectedIndex
                    ' Each Random is seeded from a fresh Guid's hash so that instances created
                    ' within the same clock tick do not give the same sequence.
                    Dim rnum As New Random(Guid.NewGuid().GetHashCode())
                    Dim listcount As Integer = CPlayer.ChordsDJList1.Items.Count
                    ' Next(1, count + 1) returns 1 to count inclusive, and subtracting 1 gives a
                    ' 0-based index. With 5 items the index is 0 to 4. With an empty list Next(1,
                    ' 1) returns 1, so index 0 is selected, which throws, and the outer handler
                    ' ends the key handling before anything plays.
                    CPlayer.randomnum.Text = rnum.Next(1, listcount + 1)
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
                    ' The on-screen position counter is 1-based, so index 0 shows as 1.
                    CPlayer.indexingNum1.Text = CPlayer.ChordsDJList1.SelectedIndex + 1
                    CPlayer.TCount.Text = CPlayer.ChordsDJList1.Items.Count
                    ' When group 1 is not at its 195-pixel height and auto-open is on, the up and
                    ' down buttons swap and Timer50 is enabled to handle the group from there.
                    If CPlayer.PlayerGroup1.Height <> 195 Then
                        If CPlayer.AutoOpenPlayers.Checked = True Then
                            CPlayer.Groupdown.Visible = False
                            CPlayer.Timer50.Enabled = True
                            CPlayer.GroupUp.Visible = True
                        End If
                    End If
                    ' Timer1 and Timer7 on the player form are started after the player is set up;
                    ' F6 with the view on stops the same two timers.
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
                    CPlayer.TCount.Text = FormatNumber(CPlayer.ChordsDJList1.Items.Count, 0)
                    ' The not-played counter is reset to the full item count.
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
            ' F6 with player 1's view off starts playback, but only when the count text passes the
            ' same string test as in repeat mode; it uses the count left from the last time TCount
            ' was set and does not recount the list.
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
                Catch : End Try
            End If
            ' F9 hides player 1, its list and its group; F10 shows all three again.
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
                    ' The block from here to the index label is the same player-start sequence
                    ' used by F7 and F8.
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
                Catch : End Try
            End If
            ' F6 runs the start block above only while ViewReprod1 is unchecked. When it is
            ' checked this runs instead, stopping the timers and clearing both player URLs.
            If e.KeyCode = Keys.F6 AndAlso CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                Try
                    CPlayer.playselec1.Visible = True
                    CPlayer.Pause1.Visible = True
                    CPlayer.Unpause1.Visible = True
                    CPlayer.Unpause1.Enabled = False
                    ' Stopping the timers and clearing the URLs halts playback in the player form
                    ' and in CreatePic5's player; the progress bar returns to 0.
                    CPlayer.Timer1.Stop()
                    CPlayer.Timer7.Stop()
                    CPlayer.ProgressBar1.Value = 0
                    CPlayer.cmplayer1.URL = ""
                    CreatePic5.cmplayer1.URL = ""
                    My.Forms.Menu.Unpause.Enabled = True
                Catch : End Try
            End If
            ' F8 moves to the next item in list 1 and plays it, but only when the list has more
            ' than one item.
            If e.KeyCode = Keys.F8 AndAlso CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                Try
                    If CPlayer.ChordsDJList1.Items.Count > 1 Then
                        Try
                            ' From the last item the index would equal Count, which throws; the
                            ' inner Try swallows it, so nothing after this line runs. For example,
                            ' with 3 items at index 2 nothing plays. With no selection (-1) the
                            ' first item is chosen.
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
                        Catch : End Try
                    End If
                Catch ex As Exception : End Try
            End If
        Catch ex As Exception : End Try
    End Sub
    ''' <summary>
    ''' Only file drops are accepted: they get the All effect, and for any other data Effect stays
    ''' None so the drop is refused.
    ''' </summary>
    Private Sub CreatePictureBox1_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragEnter
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Same two modes as the form's MouseMove, but e.X and e.Y are relative to the picture box, so
    ''' in resize mode the new width and height are measured from the picture box's top-left corner
    ''' rather than the window's.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Try
            If PictureFrameSizer.ChangeFrameSize.Checked = True Then
                If _mouseDown = True Then
                    Me.Width = e.X
                Else
                    If e.X >= Me.Width - 3 Then
                        Me.Cursor = Cursors.VSplit
                    Else
                        Me.Cursor = Cursors.Default
                    End If
                End If
                If _mouseDown = True Then
                    Me.Height = e.Y
                Else
                    If e.Y >= Me.Height - 3 Then
                        Me.Cursor = Cursors.HSplit
                    Else
                        Me.Cursor = Me.Cursor
                    End If
                End If
            Else
                Dim diff As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    Me.Cursor = Cursors.Cross
                    Me.Location += diff
                    mPrevPos = e.Location - diff
                Else
                    mPrevPos = e.Location
                End If
            End If
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Auto-movement tick. The interval is refreshed from the player form each time, and each
    ''' enabled pop-out option then moves or resizes the window at random.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Try
            ' PicListTime15 holds seconds; "15" gives 15000 ms. Text that is not a number, or a
            ' value of 0 or less, throws (Interval must be at least 1). The interval is then left
            ' as it was and the rest of the tick still runs.
            Try
                Timer1.Interval = CInt(CPlayer.PicListTime15.Text) * 1000
            Catch
            End Try
            ' x and y become the random location, and z and w the random size in the combined
            ' move-and-resize option.
            Dim x, y, z, w As Integer
            Dim dx, dy As Integer
            Dim runx = New Random(Guid.NewGuid().GetHashCode())
            Dim runy = New Random(Guid.NewGuid().GetHashCode())
            Dim direcx = New Random(Guid.NewGuid().GetHashCode())
            Dim direcy = New Random(Guid.NewGuid().GetHashCode())
            Dim runw = New Random(Guid.NewGuid().GetHashCode())
            Dim runh = New Random(Guid.NewGuid().GetHashCode())
            ' Random location in screen coordinates: x from 0 to 349 and y from 0 to 1023 (upper
            ' bounds excluded), so the window lands somewhere in a band near the left of the
            ' screen.
            If CPlayer.PopOutAutoMovmnt.CheckState = CheckState.Checked Then
                x = runx.Next(0, 350)
                y = runy.Next(0, 1024)
                Me.Location = New Point(x + dx, y + dy)
            End If
            ' Random width from 0 to 1023. Options are applied in order, so if the move-and-resize
            ' option is also on, its width and height replace the ones set here and in the height
            ' option below.
            If CPlayer.PopOutsWidth.CheckState = CheckState.Checked Then
                Dim randomwidth = New Random(Guid.NewGuid().GetHashCode())
                Dim newwidth As Integer = randomwidth.Next(0, 1024)
                Me.Width = newwidth
            End If
            ' Random height from 0 to 1023, drawn from a separately seeded Random.
            If CPlayer.PopOutsHeight.CheckState = CheckState.Checked Then
                Dim randomhight = New Random(Guid.NewGuid().GetHashCode())
                Dim newheight As Integer = randomhight.Next(0, 1024)
                Me.Height = newheight
            End If
            If CPlayer.PopOutAutoMoveRsize.CheckState = CheckState.Checked Then
                ' Width from 0 to 349 and height from 0 to 1023, drawn from the same generators as
                ' the location, so they continue those sequences rather than repeating them.
                z = runx.Next(0, 350)
                w = runy.Next(0, 1024)
                Me.Size = New Size(z, w + dy)
            End If
        Catch ex As Exception : End Try
    End Sub
    ''' <summary>
    ''' Replaces the picture with the first dropped file, scaled to 320×240, and releases both the
    ''' full-size load and the image it replaced.
    ''' </summary>
    Private Sub CreatePictureBox1_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                'sets the location of selected picture 
                Dim ofiles() As String = e.Data.GetData(DataFormats.FileDrop),
                    fileread As String = ofiles(0)
                ' Only the first dropped file is used. Load reads it into Image, which the next
                ' lines read.
                Dim oldImage As Image = CreatePictureBox1.Image
                ' Load reads the file synchronously. A file that is not an image throws, and the
                ' outer handler swallows it, so the steps after this line are skipped.
                CreatePictureBox1.Load(fileread)
                Dim Resizezer As New Size(320, 240) 'Sets image size
                ' The Bitmap constructor scales to exactly 320×240 whatever the source's shape, so
                ' a 1920×1080 photo is squeezed to 4:3.
                Dim charge As New Bitmap(CreatePictureBox1.Image, Resizezer)
                ' This only changes the resolution metadata, to 320 dpi across and 240 dpi down;
                ' the pixel size stays 320×240.
                charge.SetResolution(320, 240) ' Sets image Resolution.
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = charge
                ' The scaled copy is assigned before the full-size image is disposed, so the
                ' picture box never holds a disposed image, and only the 320×240 bitmap stays in
                ' memory.
                loadedImage.Dispose()
                ' Its loading and error pictures are kept for later loads, so they are not disposed.
                If oldImage IsNot Nothing AndAlso oldImage IsNot CreatePictureBox1.InitialImage AndAlso oldImage IsNot CreatePictureBox1.ErrorImage Then
                    oldImage.Dispose()
                End If
            End If
        Catch ex As Exception : End Try
    End Sub
    ''' <summary>
    ''' Double-click runs up to three independent features in turn: open a file, run player 7's
    ''' programmed code, and cue a search in list 7.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick
        Try
            ' Only when both boxes on the player control form are checked does it hand the
            ' selected entry to the shell to open. If nothing is selected, CStr gives an empty
            ' string, the start fails, and the bilingual message appears instead.
            If PlayerControl.ExtendToPicPopOuts.CheckState = CheckState.Checked Then
                If PlayerControl.theprocessor.CheckState = CheckState.Checked Then
                    Try
                        Process.Start(CStr(PlayerControl.SenderGroupBoxG.SelectedItem))
                    Catch ex As Exception
                        MsgBox("Please try with another file" & Chr(13) & "Favor de Intentar con otro archivo", MsgBoxStyle.Information, "Pelnelia")
                    End Try
                End If
            End If
            ' Runs player 7's programmed code only when programming mode and collage 7 are on and
            ' its input box is not empty.
            If CPlayer.Programming.CheckState = CheckState.Checked Then
                If CPlayer.PictureCollage7.CheckState = CheckState.Checked Then
                    If CPlayer.TAtextOptInput7.Text <> "" Then
                        CPlayer.TactCodePlay7()
                    End If
                End If
            End If
            ' Music cue: searches list 7 for typed text. If random items, random players or
            ' fade-out mode is on, the user must first agree to return to normal mode; answering
            ' No does nothing.
            If PictureFrameSizer.MusicCue.Checked Then
                Try
                    If CPlayer.randomItems.CheckState = (CheckState.Checked) Or (CPlayer.randomplayers.CheckState = CheckState.Checked) Or (CPlayer.FadeOutInScnds.CheckState = CheckState.Checked) Then
                        If MessageBox.Show("Your Player mode will be set to normal upon this action." & Chr(13) & Chr(13) & "Would you like to Continue?" & Chr(13) & Chr(13) & "El modo de Reproducir regresará al estado normal en la ejecución de esta acción." & Chr(13) & "¿Desea Continuar?", "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                            ' All three modes are switched off before searching, so the cued item
                            ' will play in normal order.
                            CPlayer.randomItems.CheckState = CheckState.Unchecked
                            CPlayer.randomplayers.CheckState = CheckState.Unchecked
                            CPlayer.FadeOutInScnds.CheckState = CheckState.Unchecked
                            ' The search needs player 7's view to be on; otherwise only the
                            ' bilingual reminder is shown.
                            If CPlayer.ViewReprod7.CheckState = CheckState.Checked Then
                                Dim srch As String
                                Dim found As Boolean = False
                                ' Cancel returns an empty string. InStr would find an empty string
                                ' in every item, so it ends the cue.
                                srch = InputBox("Enter Selection to Cue for Play." & Chr(13) & Chr(13) & "Entrar Selección a Programar para Escuchar.", "Collage Music Cue")
                                If srch = "" Then Exit Sub
                                CPlayer.search.Text = srch.ToString
                                ' The loop keeps going after a match, so the last matching item is
                                ' selected. Item i itself is selected, so with duplicate names the
                                ' matching copy wins.
                                For i = 0 To CPlayer.ChordsDJList7.Items.Count - 1
                                    Dim caller As String = CStr(CPlayer.ChordsDJList7.Items(i))
                                    ' InStr returns the 1-based match position, or 0 when there is
                                    ' no match, and any non-zero value counts as True. For
                                    ' example, "blue" in "deep blue sea" gives 6, which is a
                                    ' match; both sides are lower-cased first.
                                    If InStr(caller.ToLower, CPlayer.search.Text.ToLower, CompareMethod.Text) Then
                                        CPlayer.ChordsDJList7.SelectedIndex = i
                                        found = True
                                    End If
                                    ' Updated on every pass, so after the loop it holds the
                                    ' 1-based position of the last match, e.g. a match at index 4
                                    ' leaves "5".
                                    CPlayer.srchnum.Text = (CPlayer.ChordsDJList7.SelectedIndex + 1)
                                Next
                                ' With no match the selection and srchnum are left as the loop set
                                ' them, and nothing more happens.
                                If Not found Then Exit Sub
                                Try
                                    ' Final adjustment of the selection: a match on the first item
                                    ' (srchnum "1") keeps index 0, and a later match, e.g. at
                                    ' index 4 with srchnum "5", moves the selection back to index
                                    ' 3 through the last branch. Any error in these steps is
                                    ' swallowed.
                                    If CPlayer.srchnum.Text = "-1" Then
                                        CPlayer.ChordsDJList7.SelectedIndex = "0"
                                    ElseIf CPlayer.srchnum.Text > CPlayer.ChordsDJList7.Items.Count Or CPlayer.srchnum.Text < "-1" Then
                                        CPlayer.ChordsDJList7.SelectedIndex = "0"
                                    ElseIf CPlayer.srchnum.Text = "1" Then
                                        CPlayer.ChordsDJList7.SelectedIndex = "0"
                                    Else
                                        CPlayer.ChordsDJList7.SelectedIndex = CPlayer.ChordsDJList7.SelectedIndex - 1
                                    End If
                                Catch : End Try
                            Else
                                ' Bilingual reminder that player 7's view must be on before a cue
                                ' search.
                                MsgBox("Activate Player 7." & Chr(13) & Chr(13) & "Activar el Reproductor 7.", MsgBoxStyle.Information, "Pelnelia")
                            End If
                        End If
                    Else
                        ' No special play mode is on, so the same search and selection adjustment
                        ' run without asking first.
                        If CPlayer.ViewReprod7.CheckState = CheckState.Checked Then
                            Dim srch As String
                            Dim found As Boolean = False
                            srch = InputBox("Enter Selection to Cue for Play." & Chr(13) & Chr(13) & "Entrar Selección a Programar para Escuchar.", "Collage Music Cue")
                            ' Cancel or an empty entry ends the cue here, before the search box
                            ' text is touched.
                            If srch = "" Then Exit Sub
                            CPlayer.search.Text = srch.ToString
                            For i = 0 To CPlayer.ChordsDJList7.Items.Count - 1
                                Dim caller As String = CStr(CPlayer.ChordsDJList7.Items(i))
                                If InStr(caller.ToLower, CPlayer.search.Text.ToLower, CompareMethod.Text) Then
                                    CPlayer.ChordsDJList7.SelectedIndex = i
                                    found = True
                                End If
                                CPlayer.srchnum.Text = (CPlayer.ChordsDJList7.SelectedIndex + 1)
                            Next
                            ' When nothing matches, the handler ends here with the selection and
                            ' srchnum left as the loop set them.
                            If Not found Then Exit Sub
                            Try
                                If CPlayer.srchnum.Text = "-1" Then
                                    CPlayer.ChordsDJList7.SelectedIndex = "0"
                                ElseIf CPlayer.srchnum.Text > CPlayer.ChordsDJList7.Items.Count Or CPlayer.srchnum.Text < "-1" Then
                                    CPlayer.ChordsDJList7.SelectedIndex = "0"
                                ElseIf CPlayer.srchnum.Text = "1" Then
                                    CPlayer.ChordsDJList7.SelectedIndex = "0"
                                Else
                                    CPlayer.ChordsDJList7.SelectedIndex = CPlayer.ChordsDJList7.SelectedIndex - 1
                                End If
                            Catch : End Try
                        Else
                            ' Bilingual reminder that player 7's view must be on before a cue
                            ' search.
                            MsgBox("Activate Player 7." & Chr(13) & Chr(13) & "Activar el Reproductor 7.", MsgBoxStyle.Information, "Pelnelia")
                        End If
                    End If
                Catch Ex As Exception : End Try
            End If
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Same replacement as the picture box's drop handler, for files dropped on the window area
    ''' outside the picture box. Only the first file is used, and the old and full-size images are
    ''' disposed the same way.
    ''' </summary>
    Private Sub CreatePic7_DragDrop(sender As System.Object, e As System.Windows.Forms.DragEventArgs) Handles Me.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                'sets the location of selected picture 
                Dim ofiles() As String = e.Data.GetData(DataFormats.FileDrop),
                    fileread As String = ofiles(0)
                Dim oldImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Load(fileread)
                Dim Resizezer As New Size(320, 240) 'Sets image size
                ' Scaled to exactly 320×240, whatever the source's shape.
                Dim charge As New Bitmap(CreatePictureBox1.Image, Resizezer)
                charge.SetResolution(320, 240) ' Sets image Resolution.
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = charge
                ' The scaled copy is already assigned, so disposing the full-size load cannot
                ' leave the picture box pointing at a disposed image.
                loadedImage.Dispose()
                ' Its loading and error pictures are kept for later loads, so they are not disposed.
                If oldImage IsNot Nothing AndAlso oldImage IsNot CreatePictureBox1.InitialImage AndAlso oldImage IsNot CreatePictureBox1.ErrorImage Then
                    oldImage.Dispose()
                End If
            End If
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Marks the window as a drop target for files only while the pointer moves over it; for other
    ''' data Effect stays None.
    ''' </summary>
    Private Sub CreatePic7_DragOver(sender As System.Object, e As System.Windows.Forms.DragEventArgs) Handles Me.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Pressing on Panel1 either starts width tracking, when the pop-out option is selected, or
    ''' starts Timer4's border thickening or thinning. sync runs right away so Timer2's first tick
    ''' has both edge and cursor positions.
    ''' </summary>
    Private Sub Panel1_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Timer2.Start()
                sync()
            End If
            If PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                Timer4.Start()
            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                Timer4.Start()
            End If
        Catch ex As Exception : End Try
    End Sub
    ''' <summary>
    ''' Releasing stops both timers. sync records the final positions, but the width is not
    ''' recomputed after Timer2 stops.
    ''' </summary>
    Private Sub Panel1_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp
        Try
            Timer2.Stop()
            sync()
            Timer4.Stop()
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Captures the window's left edge and the cursor's screen X for Timer2. Both are screen
    ''' coordinates, so their difference is the width that puts the right edge under the cursor.
    ''' </summary>
    Private Sub sync()
        Try
            alx = Me.Location.X
            clx = System.Windows.Forms.Cursor.Position.X
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Width tracking while Panel1 is held. The window uses the positions captured before this
    ''' tick, so it trails the pointer by one interval, and then sync takes fresh values.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try
            ' If the cursor is left of the window's left edge the difference is zero or negative;
            ' the window's minimum size limits apply.
            Me.Width = clx - alx
            sync()
            If PictureFrameSizer.ResizeIFramesAll.Checked = True Then
                ' These lines run after sync, so the other windows get the current pointer width
                ' while this window got the previous tick's; all of them end up the same after the
                ' next tick.
                CreatePic1.Width = clx - alx
                CreatePic2.Width = clx - alx
                CreatePic3.Width = clx - alx
                CreatePic4.Width = clx - alx
                CreatePic5.Width = clx - alx
                CreatePic6.Width = clx - alx
                CreatePic8.Width = clx - alx
                CreatePic9.Width = clx - alx
                PLAYLISTCOLOR.Width = clx - alx
                CreatePic11.Width = clx - alx
                CreatePic12.Width = clx - alx
                CreatePic13.Width = clx - alx
                CreatePic14.Width = clx - alx
                CreatePic15.Width = clx - alx
                CreatePic16.Width = clx - alx
            End If
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Height counterpart of Panel1's handler: starts Timer3 with sync2's positions, or Timer4 for
    ''' the border options.
    ''' </summary>
    Private Sub Panel2_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Timer3.Start()
                sync2()
            End If
            If PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                Timer4.Start()
            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                Timer4.Start()
            End If
        Catch ex As Exception : End Try
    End Sub
    ''' <summary>
    ''' Unlike Panel1, the final positions are only re-captured when the pop-out option is selected.
    ''' </summary>
    Private Sub Panel2_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        Try
            Timer3.Stop()
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                sync2()
            End If
            Timer4.Stop()
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Captures the window's top edge and the cursor's screen Y for Timer3; their difference is the
    ''' height that puts the bottom edge under the cursor.
    ''' </summary>
    Private Sub sync2()
        Try
            alxH = Me.Location.Y
            clxh = System.Windows.Forms.Cursor.Position.Y
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Height tracking while Panel2 is held; like Timer2, this window uses the previous tick's
    ''' positions and the other windows get the fresh ones.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer3.Tick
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
                CreatePic8.Height = clxh - alxH
                CreatePic9.Height = clxh - alxH
                PLAYLISTCOLOR.Height = clxh - alxH
                CreatePic11.Height = clxh - alxH
                CreatePic12.Height = clxh - alxH
                CreatePic13.Height = clxh - alxH
                CreatePic14.Height = clxh - alxH
                CreatePic15.Height = clxh - alxH
                CreatePic16.Height = clxh - alxH
            End If
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Border thickness tick while an edge panel is held: Panel1 and Panel3 change width and Panel2
    ''' and Panel4 change height, by 2 pixels each tick.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Try
            ' Without the resize-all option only this window's panels change. With it, the blocks
            ' below apply the same step to every picture window, including this one.
            If PictureFrameSizer.ResizeIFrameInc.Checked = True And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                With Panel1
                    .Width = .Width + 2
                End With
                With Panel2
                    .Height = .Height + 2
                End With
                With Panel3
                    .Width = .Width + 2
                End With
                With Panel4
                    .Height = .Height + 2
                End With
            End If
            ' Shrink counterpart for this window alone; each tick takes 2 pixels off each panel.
            If PictureFrameSizer.ResizeIFrameReduc.Checked = True And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                With Panel1
                    .Width = .Width - 2
                End With
                With Panel2
                    .Height = .Height - 2
                End With
                With Panel3
                    .Width = .Width - 2
                End With
                With Panel4
                    .Height = .Height - 2
                End With
            End If
            ' The borders' MinimumSize stops them at 5 pixels.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                With Panel1
                    .Width = .Width - 2
                End With
                With Panel2
                    .Height = .Height - 2
                End With
                With Panel3
                    .Width = .Width - 2
                End With
                With Panel4
                    .Height = .Height - 2
                End With
                With CreatePic2.Panel1
                    .Width = .Width - 2
                End With
                With CreatePic2.Panel2
                    .Height = .Height - 2
                End With
                With CreatePic2.Panel3
                    .Width = .Width - 2
                End With
                With CreatePic2.Panel4
                    .Height = .Height - 2
                End With
                With CreatePic3.Panel1
                    .Width = .Width - 2
                End With
                With CreatePic3.Panel2
                    .Height = .Height - 2
                End With
                With CreatePic3.Panel3
                    .Width = .Width - 2
                End With
                With CreatePic3.Panel4
                    .Height = .Height - 2
                End With
                With CreatePic4.Panel1
                    .Width = .Width - 2
                End With
                With CreatePic4.Panel2
                    .Height = .Height - 2
                End With
                With CreatePic4.Panel3
                    .Width = .Width - 2
                End With
                With CreatePic4.Panel4
                    .Height = .Height - 2
                End With
                With CreatePic5.Panel1
                    .Width = .Width - 2
                End With
                With CreatePic5.Panel2
                    .Height = .Height - 2
                End With
                With CreatePic5.Panel3
                    .Width = .Width - 2
                End With
                With CreatePic5.Panel4
                    .Height = .Height - 2
                End With
                With CreatePic6.Panel1
                    .Width = .Width - 2
                End With
                With CreatePic6.Panel2
                    .Height = .Height - 2
                End With
                With CreatePic6.Panel3
                    .Width = .Width - 2
                End With
                With CreatePic6.Panel4
                    .Height = .Height - 2
                End With
                With CreatePic1.Panel1
                    .Width = .Width - 2
                End With
                With CreatePic1.Panel2
                    .Height = .Height - 2
                End With
                With CreatePic1.Panel3
                    .Width = .Width - 2
                End With
                With CreatePic1.Panel4
                    .Height = .Height - 2
                End With
                With CreatePic8.Panel1
                    .Width = .Width - 2
                End With
                With CreatePic8.Panel2
                    .Height = .Height - 2
                End With
                With CreatePic8.Panel3
                    .Width = .Width - 2
                End With
                With CreatePic8.Panel4
                    .Height = .Height - 2
                End With
                With CreatePic9.Panel1
                    .Width = .Width - 2
                End With
                With CreatePic9.Panel2
                    .Height = .Height - 2
                End With
                With CreatePic9.Panel3
                    .Width = .Width - 2
                End With
                With CreatePic9.Panel4
                    .Height = .Height - 2
                End With
                With PLAYLISTCOLOR.Panel1
                    .Width = .Width - 2
                End With
                With PLAYLISTCOLOR.Panel2
                    .Height = .Height - 2
                End With
                With PLAYLISTCOLOR.Panel3
                    .Width = .Width - 2
                End With
                With PLAYLISTCOLOR.Panel4
                    .Height = .Height - 2
                End With
                With CreatePic11.Panel1
                    .Width = .Width - 2
                End With
                With CreatePic11.Panel2
                    .Height = .Height - 2
                End With
                With CreatePic11.Panel3
                    .Width = .Width - 2
                End With
                With CreatePic11.Panel4
                    .Height = .Height - 2
                End With
                With CreatePic12.Panel1
                    .Width = .Width - 2
                End With
                With CreatePic12.Panel2
                    .Height = .Height - 2
                End With
                With CreatePic12.Panel3
                    .Width = .Width - 2
                End With
                With CreatePic12.Panel4
                    .Height = .Height - 2
                End With
                With CreatePic13.Panel1
                    .Width = .Width - 2
                End With
                With CreatePic13.Panel2
                    .Height = .Height - 2
                End With
                With CreatePic13.Panel3
                    .Width = .Width - 2
                End With
                With CreatePic13.Panel4
                    .Height = .Height - 2
                End With
                With CreatePic14.Panel1
                    .Width = .Width - 2
                End With
                With CreatePic14.Panel2
                    .Height = .Height - 2
                End With
                With CreatePic14.Panel3
                    .Width = .Width - 2
                End With
                With CreatePic14.Panel4
                    .Height = .Height - 2
                End With
                With CreatePic15.Panel1
                    .Width = .Width - 2
                End With
                With CreatePic15.Panel2
                    .Height = .Height - 2
                End With
                With CreatePic15.Panel3
                    .Width = .Width - 2
                End With
                With CreatePic15.Panel4
                    .Height = .Height - 2
                End With
                With CreatePic16.Panel1
                    .Width = .Width - 2
                End With
                With CreatePic16.Panel2
                    .Height = .Height - 2
                End With
                With CreatePic16.Panel3
                    .Width = .Width - 2
                End With
                With CreatePic16.Panel4
                    .Height = .Height - 2
                End With
            End If
            ' Grow counterpart for every window: each tick adds 2 pixels to all four panels of
            ' this window and of each other picture window.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                With Panel1
                    .Width = .Width + 2
                End With
                With Panel2
                    .Height = .Height + 2
                End With
                With Panel3
                    .Width = .Width + 2
                End With
                With Panel4
                    .Height = .Height + 2
                End With
                With CreatePic2.Panel1
                    .Width = .Width + 2
                End With
                With CreatePic2.Panel2
                    .Height = .Height + 2
                End With
                With CreatePic2.Panel3
                    .Width = .Width + 2
                End With
                With CreatePic2.Panel4
                    .Height = .Height + 2
                End With
                With CreatePic3.Panel1
                    .Width = .Width + 2
                End With
                With CreatePic3.Panel2
                    .Height = .Height + 2
                End With
                With CreatePic3.Panel3
                    .Width = .Width + 2
                End With
                With CreatePic3.Panel4
                    .Height = .Height + 2
                End With
                With CreatePic4.Panel1
                    .Width = .Width + 2
                End With
                With CreatePic4.Panel2
                    .Height = .Height + 2
                End With
                With CreatePic4.Panel3
                    .Width = .Width + 2
                End With
                With CreatePic4.Panel4
                    .Height = .Height + 2
                End With
                With CreatePic5.Panel1
                    .Width = .Width + 2
                End With
                With CreatePic5.Panel2
                    .Height = .Height + 2
                End With
                With CreatePic5.Panel3
                    .Width = .Width + 2
                End With
                With CreatePic5.Panel4
                    .Height = .Height + 2
                End With
                With CreatePic6.Panel1
                    .Width = .Width + 2
                End With
                With CreatePic6.Panel2
                    .Height = .Height + 2
                End With
                With CreatePic6.Panel3
                    .Width = .Width + 2
                End With
                With CreatePic6.Panel4
                    .Height = .Height + 2
                End With
                With CreatePic1.Panel1
                    .Width = .Width + 2
                End With
                With CreatePic1.Panel2
                    .Height = .Height + 2
                End With
                With CreatePic1.Panel3
                    .Width = .Width + 2
                End With
                With CreatePic1.Panel4
                    .Height = .Height + 2
                End With
                With CreatePic8.Panel1
                    .Width = .Width + 2
                End With
                With CreatePic8.Panel2
                    .Height = .Height + 2
                End With
                With CreatePic8.Panel3
                    .Width = .Width + 2
                End With
                With CreatePic8.Panel4
                    .Height = .Height + 2
                End With
                With CreatePic9.Panel1
                    .Width = .Width + 2
                End With
                With CreatePic9.Panel2
                    .Height = .Height + 2
                End With
                With CreatePic9.Panel3
                    .Width = .Width + 2
                End With
                With CreatePic9.Panel4
                    .Height = .Height + 2
                End With
                With PLAYLISTCOLOR.Panel1
                    .Width = .Width + 2
                End With
                With PLAYLISTCOLOR.Panel2
                    .Height = .Height + 2
                End With
                With PLAYLISTCOLOR.Panel3
                    .Width = .Width + 2
                End With
                With PLAYLISTCOLOR.Panel4
                    .Height = .Height + 2
                End With
                With CreatePic11.Panel1
                    .Width = .Width + 2
                End With
                With CreatePic11.Panel2
                    .Height = .Height + 2
                End With
                With CreatePic11.Panel3
                    .Width = .Width + 2
                End With
                With CreatePic11.Panel4
                    .Height = .Height + 2
                End With
                With CreatePic12.Panel1
                    .Width = .Width + 2
                End With
                With CreatePic12.Panel2
                    .Height = .Height + 2
                End With
                With CreatePic12.Panel3
                    .Width = .Width + 2
                End With
                With CreatePic12.Panel4
                    .Height = .Height + 2
                End With
                With CreatePic13.Panel1
                    .Width = .Width + 2
                End With
                With CreatePic13.Panel2
                    .Height = .Height + 2
                End With
                With CreatePic13.Panel3
                    .Width = .Width + 2
                End With
                With CreatePic13.Panel4
                    .Height = .Height + 2
                End With
                With CreatePic14.Panel1
                    .Width = .Width + 2
                End With
                With CreatePic14.Panel2
                    .Height = .Height + 2
                End With
                With CreatePic14.Panel3
                    .Width = .Width + 2
                End With
                With CreatePic14.Panel4
                    .Height = .Height + 2
                End With
                With CreatePic15.Panel1
                    .Width = .Width + 2
                End With
                With CreatePic15.Panel2
                    .Height = .Height + 2
                End With
                With CreatePic15.Panel3
                    .Width = .Width + 2
                End With
                With CreatePic15.Panel4
                    .Height = .Height + 2
                End With
                With CreatePic16.Panel1
                    .Width = .Width + 2
                End With
                With CreatePic16.Panel2
                    .Height = .Height + 2
                End With
                With CreatePic16.Panel3
                    .Width = .Width + 2
                End With
                With CreatePic16.Panel4
                    .Height = .Height + 2
                End With
            End If
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Dragging by Panel3 moves the window with the same grab-point method as the form's drag mode,
    ''' but ignores the resize option and leaves the cursor unchanged.
    ''' </summary>
    Private Sub Panel3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove
        Try
            Dim diff As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += diff
                mPrevPos = e.Location - diff
            Else
                mPrevPos = e.Location
            End If
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Same drag as Panel3; Panel4 also handles the border color double-click below.
    ''' </summary>
    Private Sub Panel4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseMove
        Try
            Dim diff As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += diff
                mPrevPos = e.Location - diff
            Else
                mPrevPos = e.Location
            End If
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Ends a resize, so the MouseMove handlers go back to showing edge cursors. Outside resize
    ''' mode only the down flag is cleared.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseUp
        Try
            If PictureFrameSizer.ChangeFrameSize.Checked Then
                _mouseDown = False
                Me.Cursor = Cursors.HSplit
            Else
                down = False
            End If
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Starts a resize when ChangeFrameSize is checked: while _mouseDown stays true, the MouseMove
    ''' handlers make the pointer set the window size.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDown
        Try
            If PictureFrameSizer.ChangeFrameSize.Checked Then
                _mouseDown = True
                Me.Cursor = Cursors.HSplit
            Else
                down = True
            End If
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Double-clicking Panel4 lets the user pick one color for all four edge panels.
    ''' </summary>
    Private Sub Panel4_MouseDoubleClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDoubleClick
        Try
            If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                ' Cancel resets the dialog to its defaults, so it opens with the default color
                ' next time.
                ColorDialog1.Reset()
                Exit Sub
            Else
                ' Background images are cleared first because they would otherwise draw over the
                ' new back color.
                Panel1.BackgroundImage = Nothing
                Panel2.BackgroundImage = Nothing
                Panel3.BackgroundImage = Nothing
                Panel4.BackgroundImage = Nothing
                Panel1.BackColor = ColorDialog1.Color
                Panel2.BackColor = ColorDialog1.Color
                Panel3.BackColor = ColorDialog1.Color
                Panel4.BackColor = ColorDialog1.Color
            End If
        Catch : End Try
    End Sub
End Class

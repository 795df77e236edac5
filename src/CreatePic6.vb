' Shows a picture in a movable, resizable frame window that fades in on load, downloads a picture
' when a network is available, and replaces it with any image file dropped on it, scaled to 320 by
' 240. Mouse handlers on the form, the picture box and the four border panels move or resize the
' window. They pick the mode from options on PictureFrameSizer and share the fields mPrevPos,
' _mouseDown and the alx/clx pairs. Timers run the continuous actions: Timer1 moves and resizes
' the frame at random, Timer2 and Timer3 pull the right and bottom edges to the cursor, and Timer4
' grows or shrinks the border panels, optionally on the fifteen sibling frames as well. Key
' presses and a double-click on the picture reach into CPlayer to start, step, stop, hide or cue
' its players. Option Compare Text makes string comparisons such as a count text against "0" text
' comparisons instead of binary ones.
Option Compare Text
Imports System.Net.NetworkInformation
Imports System.Net
Imports System.IO

''' <summary>
''' Nearly every handler wraps its body in a Try with an empty Catch, so a failing step ends that
''' handler quietly and the steps already done stay applied.
''' </summary>
Public Class CreatePic6

    ''' <summary>
    ''' Last cursor position in client coordinates of whichever control raised MouseMove; the form,
    ''' picture box, Panel3 and Panel4 drag handlers all read and write it.
    ''' </summary>
    Public mPrevPos As New Point
    ''' <summary>
    ''' Set by the picture box MouseDown in size-change mode and cleared on MouseUp; while True, the
    ''' MouseMove handlers set the window width and height from the cursor.
    ''' </summary>
    Private _mouseDown As Boolean = False
    ''' <summary>
    ''' Set on picture box MouseDown and cleared on MouseUp when the frame is not in size-change
    ''' mode.
    ''' </summary>
    Private down As Boolean = False
    ''' <summary>
    ''' Holds the 320 by 240 copy shown after a file is dropped on the picture box; the form-level
    ''' drop uses a local of the same name instead.
    ''' </summary>
    Private resizedImage As Bitmap
    ''' <summary>
    ''' Paints the four border panels dim gray.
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
    ''' Paints the four border panels dark red; Load calls this before the fade-in, so the frame
    ''' first appears with a red border.
    ''' </summary>
    Private Sub pcolorsTrans()
        Try
            Panel1.BackColor = Color.DarkRed
            Panel2.BackColor = Color.DarkRed
            Panel3.BackColor = Color.DarkRed
            Panel4.BackColor = Color.DarkRed
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Writes a resource's bytes to disk. If file is not a Byte array the cast throws, nothing is
    ''' written, and the empty Catch hides it, so callers check FileExists afterwards.
    ''' </summary>
    Public Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        Try
            Dim dll() As Byte = CType(file, Byte())
            ' Append is False, so an existing file is replaced, not extended.
            My.Computer.FileSystem.WriteAllBytes(filepath, CType(dll, Byte()), False)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Fades the window out before it closes: opacity runs 0.9, 0.8 … 0.1, nine steps of 50 ms, on
    ''' the UI thread.
    ''' </summary>
    Private Sub CreatePic6_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            For i As Integer = 90 To 10 Step -10
                Me.Opacity = i / 100
                ' Sleep blocks the message loop, so Refresh is needed for each opacity step to be
                ' painted.
                Me.Refresh()
                Threading.Thread.Sleep(50)
            Next
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Two modes. With ChangeFrameSize checked it resizes while _mouseDown is set, or shows a split
    ''' cursor within 3 pixels of an edge. Otherwise it drags the window with the left button.
    ''' </summary>
    Private Sub CreatePic6_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try
            If PictureFrameSizer.ChangeFrameSize.Checked = True Then
                If _mouseDown Then
                    ' e.X is measured from the form's left client edge, so the new width puts the
                    ' right edge under the cursor; a cursor at x 200 gives a width of 200.
                    Me.Width = e.X
                ElseIf (e.X >= Me.Width - 3) Then
                    Me.Cursor = Cursors.VSplit
                Else
                    Me.Cursor = Cursors.Default
                End If

                ' The vertical test runs after the horizontal one, so near the bottom edge HSplit
                ' replaces VSplit; away from the bottom the cursor chosen above is kept.
                If _mouseDown Then
                    Me.Height = e.Y
                ElseIf (e.Y >= Me.Height - 3) Then
                    Me.Cursor = Cursors.HSplit
                Else
                    Me.Cursor = Me.Cursor
                End If
            Else
                ' d is the cursor's movement since the last event. Example: grab at (10,10), move
                ' to (15,12); d is (5,2), the window moves by (5,2), and mPrevPos becomes (15,12)
                ' minus (5,2), back to (10,10), so the same spot of the form stays under the
                ' cursor.
                Dim d As New System.Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    Me.Cursor = Cursors.Cross
                    Me.Location += d
                    mPrevPos = e.Location - d
                Else
                    ' Without the left button the position is just tracked, so the first drag
                    ' event measures from where the button went down.
                    mPrevPos = e.Location
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Sets the red border, lets files be dropped on the picture, fades the window in, fixes its
    ''' starting size, and then tries to download a picture.
    ''' </summary>
    Private Sub CreatePic6_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            pcolorsTrans()
            Me.CreatePictureBox1.AllowDrop = True
            ' Opacity climbs from 0 in steps of 0.1 every 50 ms until i reaches 1.1; Refresh
            ' paints each step while Sleep blocks the message loop.
            Dim i As Double = 0
            Do
                Me.Opacity = i
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
                i += 0.1
            Loop Until i >= 1.1
            ' The starting size of 135 by 69 is applied only after the fade finishes.
            Me.Size = New System.Drawing.Size(135, 69)
            ' A failed download or an undecodable picture is swallowed here, and the picture box
            ' keeps whatever image it already had.
            Try
                ' This only reports that some network interface is up; the host can still be
                ' unreachable, and DownloadData then throws into the Catch below.
                If NetworkInterface.GetIsNetworkAvailable() Then
                    ' Declared As Object, so DownloadData is bound at run time.
                    Dim web As Object = New WebClient()
                    Dim dll() As Byte = web.DownloadData("https://downloads.example/promo/news.jpg")
                    ' The stream stays open; a Bitmap built from a stream needs that stream for as
                    ' long as the image is used.
                    Dim m As New MemoryStream(dll)
                    Dim imagenes As Object = New Bitmap(m)
                    CreatePictureBox1.Image = CType(imagenes, Image)
                End If
            Catch
            End Try
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Keyboard shortcuts: Ctrl+T, Ctrl+Q and Ctrl+C act on other forms and the screen, F1 opens
    ''' help, and F5 to F10 drive player 1 on CPlayer. Each key is tested in its own If, and an
    ''' exception outside the inner Try blocks ends the handler.
    ''' </summary>
    Private Sub CreatePic6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Shows PelneliaSelect and restores it if it was minimized.
            If (My.Computer.Keyboard.CtrlKeyDown) AndAlso (e.KeyCode = Keys.T) Then
                Try
                    PelneliaSelect.Show()
                    PelneliaSelect.WindowState = FormWindowState.Normal
                Catch
                End Try
            End If
            ' Clears the LoadScreen setting, then closes CPlayer and then the menu form; if
            ' closing CPlayer throws, the menu form stays open.
            If (My.Computer.Keyboard.CtrlKeyDown) AndAlso (e.KeyCode = Keys.Q) Then
                Try
                    My.Settings.LoadScreen = Nothing
                    CPlayer.Close()
                    My.Forms.Menu.Close()
                Catch
                End Try
            End If
            ' Simulates the Print Screen key through SendKeys.
            If (My.Computer.Keyboard.CtrlKeyDown) AndAlso (e.KeyCode = Keys.C) Then
                Try
                    SendKeys.Send("{PRTSC}")
                Catch
                End Try
            End If
            ' Copies the guide from the resources to a fixed path on every press, so it is
            ' rewritten each time.
            If (e.KeyCode = Keys.F1) Then
                Try
                    ' If writing the guide fails and no earlier copy exists, the PDF is not opened,
                    ' and the web page on the next line still opens.
                    SaveResources("C:\CmFiles\PelneliaUserGuide.pdf", My.Resources.PelneliaUsersGuide)
                    If My.Computer.FileSystem.FileExists("C:\CmFiles\PelneliaUserGuide.pdf") Then System.Diagnostics.Process.Start("C:\CmFiles\PelneliaUserGuide.pdf")
                    System.Diagnostics.Process.Start("www.productlinks.example")
                Catch
                End Try
            End If
            ' F7 starts player 1 when its view is checked, in one of three ways: repeat mode with
            ' a non-empty count, random mode picking an item, or normal mode playing the current
            ' selection. This block has no inner Try, so an exception goes to the outer Catch.
            If (e.KeyCode = Keys.F7) AndAlso (CPlayer.ViewReprod1.CheckState = CheckState.Checked) Then
                If (CPlayer.RepeatCB1.Checked = True) Then
                    ' FormatNumber with 0 decimals turns the item count into text, such as "1,234"
                    ' where a comma separates thousands.
                    CPlayer.TCount.Text = FormatNumber(CPlayer.ChordsDJList1.Items.Count, 0)
                    ' A text comparison: "0" is not greater than "0", so an empty list skips
                    ' playback, while "1,234" or "7" passes.
                    If CPlayer.TCount.Text > "0" Then
                        REVERSEPLAYER.CreatePictureBox1.Enabled = True
                        FOWARDPLAYER.CreatePictureBox1.Enabled = True
                        CPlayer.Unpause1.Enabled = True
                        ' Like the other start paths below, it sets the same controls on CPlayer,
                        ' REVERSEPLAYER, FOWARDPLAYER and the menu form around the call to
                        ' player1.
                        CPlayer.player1()
                        CPlayer.cmplayer1.Visible = True
                        CPlayer.Unpause1.Enabled = True
                        CPlayer.Unpause1.Visible = False
                        CPlayer.backselec1.Enabled = True
                        CPlayer.fowardselec1.Enabled = True
                        My.Forms.Menu.Unpause.Enabled = True
                        ' Timer1 and Timer7 on CPlayer are started only after player1 has been
                        ' called.
                        CPlayer.Timer1.Start()
                        CPlayer.Timer7.Start()
                    End If
                ElseIf (CPlayer.randomItems.CheckState = CheckState.Checked) Then
                    Dim i As Integer = CPlayer.ChordsDJList1.SelectedIndex
                    i = CPlayer.ChordsDJList1.SelectedIndex
                    ' Seeding from a new Guid's hash gives a different seed on each press, even
                    ' when two presses land within the same clock tick.
                    Dim rn As New Random(Guid.NewGuid().GetHashCode())
                    Dim r As Integer = CPlayer.ChordsDJList1.Items.Count()
                    ' Next(1, r + 1) returns 1 to r inclusive; with 5 items it gives 1 to 5, and
                    ' the next line turns that into index 0 to 4. With an empty list it returns 1,
                    ' index 0 then throws, and the outer Catch ends the handler.
                    CPlayer.randomnum.Text = rn.Next(1, r + 1)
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
                    CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList1.SelectedItem
                    ' The displayed position is 1-based, so index 0 shows as 1.
                    CPlayer.indexingNum1.Text = CPlayer.ChordsDJList1.SelectedIndex + 1
                    CPlayer.TCount.Text = CPlayer.ChordsDJList1.Items.Count
                    ' When player group 1 is not at its full height of 195, it is opened through
                    ' CPlayer.Timer50 if AutoOpenPlayers is checked, and the Groupdown and GroupUp
                    ' buttons swap visibility.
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
                    ' Normal mode plays whatever item is already selected and also writes the item
                    ' count into trackPlayer1Notplay.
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
            ' F6 with the player 1 view unchecked resumes playback, gated by the same text
            ' comparison of the count against "0".
            If (e.KeyCode = Keys.F6) AndAlso (CPlayer.ViewReprod1.CheckState <> CheckState.Checked) Then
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
                End Try
            End If
            ' F9 hides player 1, its list and its group; F10 below shows them again. Neither key
            ' depends on the view check box.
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
            ' F5 steps back one item and plays it, updating the running title and the 1-based
            ' position.
            If (e.KeyCode = Keys.F5) AndAlso (CPlayer.ViewReprod1.CheckState = CheckState.Checked) Then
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
                End Try
            End If
            ' F6 with ViewReprod1 checked runs only this block, so it only stops playback.
            If (e.KeyCode = Keys.F6) AndAlso (CPlayer.ViewReprod1.CheckState = CheckState.Checked) Then
                Try
                    ' Brings back the play, pause and unpause buttons, disables unpause, stops
                    ' both timers, sets the progress bar to zero, and gives cmplayer1 on CPlayer
                    ' and on CreatePic5 an empty URL.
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
            ' F8 steps forward only when the list has more than one item. With no selection, index
            ' -1 becomes 0, the first item. At the last item the new index equals the count (3
            ' items, index 2 to 3), the assignment throws, and the inner Catch skips the rest, so
            ' there is no wrap-around.
            If (e.KeyCode = Keys.F8) AndAlso (CPlayer.ViewReprod1.CheckState = CheckState.Checked) Then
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
                            CPlayer.indexingNum1.Text = CPlayer.ChordsDJList1.SelectedIndex + 1
                        Catch
                        End Try
                    End If
                Catch ex As Exception
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Only file drops get an effect; other data keeps the default None, so the drop is refused.
    ''' </summary>
    Private Sub CreatePictureBox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragEnter
        Try
            If (e.Data.GetDataPresent(DataFormats.FileDrop)) Then
                e.Effect = DragDropEffects.All
            End If
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Same two modes as the form's MouseMove, but e.X and e.Y are measured from the picture box's
    ''' own corner, so width and height are taken relative to it.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Try
            If PictureFrameSizer.ChangeFrameSize.Checked = True Then
                If _mouseDown Then
                    Me.Width = e.X
                ElseIf (e.X >= Me.Width - 3) Then
                    Me.Cursor = Cursors.VSplit
                Else
                    Me.Cursor = Cursors.Default
                End If

                If _mouseDown Then
                    Me.Height = e.Y
                ElseIf (e.Y >= Me.Height - 3) Then
                    Me.Cursor = Cursors.HSplit
                Else
                    Me.Cursor = Me.Cursor
                End If
            Else
                Dim d As New System.Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    Me.Cursor = Cursors.Cross
                    Me.Location += d
                    mPrevPos = e.Location - d
                Else
                    mPrevPos = e.Location
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Each tick can move the frame, change its width, change its height, or resize it, controlled
    ''' by four independent check boxes on CPlayer.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' The text is read as seconds. Example: "5" gives 5000 ms. Non-numeric text throws;
            ' the interval is then left as it was and the frame still moves.
            Try
                ' The interval is read on every tick, so a change to the text takes effect from
                ' the next tick.
                Timer1.Interval = CPlayer.PicListTime14.Text * 1000
            Catch
            End Try
            ' Each Random gets its own Guid-based seed, so instances made within the same instant
            ' do not repeat one sequence.
            Dim rnd As Random = New Random(Guid.NewGuid().GetHashCode())
            Dim rnd1 As Random = New Random(Guid.NewGuid().GetHashCode())
            Dim rnd2 As Random = New Random(Guid.NewGuid().GetHashCode())
            Dim rwd As Random = New Random(Guid.NewGuid().GetHashCode())
            Dim rwd1 As Random = New Random(Guid.NewGuid().GetHashCode())
            Dim rwd2 As Random = New Random(Guid.NewGuid().GetHashCode())
            Dim x As Integer
            Dim y As Integer
            Dim newWidth As Integer
            Dim newHeight As Integer
            Dim x1 As Integer
            Dim y1 As Integer
            ' The new top-left is x from 0 to 74 and y from 0 to 1023 in screen pixels.
            If CPlayer.PopOutAutoMovmnt.CheckState = CheckState.Checked Then
                x = rnd.Next(0, 75)
                y = rnd1.Next(0, 1024)
                Me.Location = New Point(x + x1, y + y1)
            End If
            ' Width and height are each drawn from 0 to 1023 by their own Random.
            If CPlayer.PopOutsWidth.CheckState = CheckState.Checked Then
                Dim rw As Random = New Random(Guid.NewGuid().GetHashCode())
                Dim width1 As Integer = rw.Next(0, 1024)
                Me.Width = width1
            End If
            If CPlayer.PopOutsHeight.CheckState = CheckState.Checked Then
                Dim rw As Random = New Random(Guid.NewGuid().GetHashCode())
                Dim height1 As Integer = rw.Next(0, 1024)
                Me.Height = height1
            End If
            ' Draws again from rnd and rnd1, so when auto-move is also checked these values follow
            ' on from that draw instead of repeating it; width runs 0 to 74 and height 0 to 1023.
            If CPlayer.PopOutAutoMoveRsize.CheckState = CheckState.Checked Then
                newWidth = rnd.Next(0, 75)
                newHeight = rnd1.Next(0, 1024)
                Me.Size = New Size(newWidth, newHeight + y1)
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Shows the first dropped file. The image already shown is held first because Load replaces
    ''' it. The loaded image is scaled to 320 by 240 and the full-size original is freed. If Load
    ''' throws, the Catch skips everything after it and oldImage is not disposed.
    ''' </summary>
    Private Sub CreatePictureBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop
        Try
            If (e.Data.GetDataPresent(DataFormats.FileDrop)) Then
                Dim filedirectory As String() = CType((e.Data.GetData(DataFormats.FileDrop)), String())
                ' Dropping several files uses only the first path in the array.
                Dim filedirectoryin1 As String = filedirectory(0)
                Dim oldImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Load(filedirectoryin1)
                Dim newImageSize As New Size(320, 240)
                ' Scales to exactly 320 by 240 with no aspect ratio kept: a 640 by 480 picture is
                ' halved, a 400 by 100 banner is stretched taller.
                resizedImage = New Bitmap(CreatePictureBox1.Image, newImageSize)
                Dim loadedImage As Image = CreatePictureBox1.Image
                ' The copy is assigned before the original is disposed, so the picture box never
                ' holds a disposed image.
                CreatePictureBox1.Image = resizedImage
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
    ''' Three independent actions: open the selected PlayerControl item, run CPlayer's player 6
    ''' script, and cue a song in player 6's list. Each runs only when its options are checked.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick
        Try
            ' And evaluates both check states. A Process.Start failure, such as a missing file or
            ' one with no program to open it, shows the bilingual message instead of being
            ' swallowed.
            If (PlayerControl.ExtendToPicPopOuts.CheckState = CheckState.Checked) And (PlayerControl.theprocessor.CheckState = CheckState.Checked) Then
                Try
                    Process.Start(PlayerControl.SenderGroupBoxF.SelectedItem)
                Catch ex As Exception
                    MsgBox("Please try with another file" & Chr(13) & "Favor de Intentar con otro archivo", MsgBoxStyle.Information, "Pelnelia")
                End Try
            End If
            ' TactCodePlay6 runs only when Programming and PictureCollage6 are both checked and
            ' the input text is not empty; Nothing and "" compare equal to vbNullString here.
            If CPlayer.Programming.CheckState = Windows.Forms.CheckState.Checked Then
                If CPlayer.PictureCollage6.CheckState = Windows.Forms.CheckState.Checked Then
                    If Not CPlayer.TAtextOptInput6.Text = vbNullString Then
                        CPlayer.TactCodePlay6()
                    End If
                End If
            End If
            ' Music cue: if a random or fade mode is on, the user must agree to switching back to
            ' normal mode first; answering No ends the cue with nothing changed.
            If PictureFrameSizer.MusicCue.Checked Then
                Try
                    If CPlayer.randomItems.CheckState = CheckState.Checked Or _
                    CPlayer.randomplayers.CheckState = CheckState.Checked Or _
                    CPlayer.FadeOutInScnds.CheckState = CheckState.Checked Then
                        If MessageBox.Show("Your Player mode will be set to normal upon this action." _
                        + Chr(13) + Chr(13) + "Would you like to Continue?" + Chr(13) + Chr(13) +
                        "El modo de Reproducir regresará al estado normal en la ejecución de esta acción." _
                        + Chr(13) + "¿Desea Continuar?", "Pelnelia Wizard / El Mago de Pelnelia",
                        MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                            ' All three modes are cleared together, before the player 6 view is
                            ' checked, so they stay cleared even if the cue then stops at the
                            ' Activate message.
                            CPlayer.randomItems.CheckState = CheckState.Unchecked
                            CPlayer.randomplayers.CheckState = CheckState.Unchecked
                            CPlayer.FadeOutInScnds.CheckState = CheckState.Unchecked
                            If CPlayer.ViewReprod6.CheckState = CheckState.Checked Then
                                Dim searchresult As String = InputBox("Enter Selection to Cue for Play." & Chr(13) & Chr(13) & "Entrar Selección a Programar para Escuchar.", _
                                             "Collage Music Cue", "")
                                If searchresult = "" Then Exit Sub
                                CPlayer.search.Text = searchresult.ToString
                                Dim RC As Integer
                                Dim found As Boolean = False
                                ' With an empty list RC is -1, the loop does not run, found stays
                                ' False, and the cue ends below.
                                RC = CPlayer.ChordsDJList6.Items.Count - 1
                                For c As Integer = 0 To RC
                                    Dim T As String
                                    T = CPlayer.ChordsDJList6.Items(c)
                                    ' InStr returns the match position, and any non-zero position
                                    ' counts as True. The loop keeps the last matching row because
                                    ' later matches overwrite earlier ones. An empty search,
                                    ' including a cancelled InputBox, would match every row, so it
                                    ' ends the cue above.
                                    If InStr(T.ToLower, CPlayer.search.Text.ToLower) Then
                                        CPlayer.ChordsDJList6.SelectedIndex = c
                                        found = True
                                    End If
                                    ' srchnum is rewritten on every row, so after the loop it
                                    ' holds the 1-based number of the last match. Example: rows
                                    ' "Intro", "Blue Song", "blue moon" searched with "blue"
                                    ' select index 2 and leave srchnum "3".
                                    CPlayer.srchnum.Text = CPlayer.ChordsDJList6.SelectedIndex + 1
                                Next
                                ' With no match the selection and srchnum are left as the loop set
                                ' them and nothing else changes.
                                If Not found Then Exit Sub
                                ' Moves the selection back one row: a match on row 3 (srchnum "3")
                                ' ends at index 1, and a match on row 1 stays at index 0. A number
                                ' above the count goes to index 0.
                                Try
                                    If CPlayer.srchnum.Text = "-1" Then
                                        ' The string "0" is converted to the Integer 0 on
                                        ' assignment.
                                        CPlayer.ChordsDJList6.SelectedIndex = "0"
                                    ElseIf CPlayer.srchnum.Text > CPlayer.ChordsDJList6.Items.Count Or CPlayer.srchnum.Text < "-1" Then
                                        CPlayer.ChordsDJList6.SelectedIndex = "0"
                                    Else
                                        If CPlayer.srchnum.Text = "1" Then
                                            CPlayer.ChordsDJList6.SelectedIndex = "0"
                                        Else
                                            CPlayer.ChordsDJList6.SelectedIndex = CPlayer.ChordsDJList6.SelectedIndex - 1
                                        End If
                                    End If
                                Catch
                                End Try
                            Else
                                MsgBox("Activate Player 6." + Chr(13) + Chr(13) + "Activar el Reproductor 6.", MsgBoxStyle.Information, "Pelnelia")
                            End If
                        End If
                    Else
                        ' Same cue search and selection adjustment as above, reached without a
                        ' prompt because no random or fade mode is active.
                        If CPlayer.ViewReprod6.CheckState = CheckState.Checked Then
                            Dim searchresult As String = InputBox("Enter Selection to Cue for Play." & Chr(13) & Chr(13) & "Entrar Selección a Programar para Escuchar.", _
                                             "Collage Music Cue", "")
                            If searchresult = "" Then Exit Sub
                            CPlayer.search.Text = searchresult.ToString
                            Dim RC As Integer
                            Dim found As Boolean = False
                            RC = CPlayer.ChordsDJList6.Items.Count - 1
                            For c As Integer = 0 To RC
                                Dim T As String
                                T = CPlayer.ChordsDJList6.Items(c)
                                If InStr(T.ToLower, CPlayer.search.Text.ToLower) Then
                                    CPlayer.ChordsDJList6.SelectedIndex = c
                                    found = True
                                End If
                                CPlayer.srchnum.Text = CPlayer.ChordsDJList6.SelectedIndex + 1
                            Next
                            If Not found Then Exit Sub
                            Try
                                If CPlayer.srchnum.Text = "-1" Then
                                    CPlayer.ChordsDJList6.SelectedIndex = "0"
                                ElseIf CPlayer.srchnum.Text > CPlayer.ChordsDJList6.Items.Count Or CPlayer.srchnum.Text < "-1" Then
                                    CPlayer.ChordsDJList6.SelectedIndex = "0"
                                Else
                                    If CPlayer.srchnum.Text = "1" Then
                                        CPlayer.ChordsDJList6.SelectedIndex = "0"
                                    Else
                                        CPlayer.ChordsDJList6.SelectedIndex = CPlayer.ChordsDJList6.SelectedIndex - 1
                                    End If
                                End If
                            Catch
                            End Try
                        Else
                            MsgBox("Activate Player 6." + Chr(13) + Chr(13) + "Activar el Reproductor 6.", MsgBoxStyle.Information, "Pelnelia")
                        End If
                    End If
                Catch ex As Exception
                End Try
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same drop handling as the picture box, but for files dropped on the form itself. The scaled
    ''' copy is kept in a local variable, not in the resizedImage field.
    ''' </summary>
    Private Sub CreatePic6_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragDrop
        Try
            If (e.Data.GetDataPresent(DataFormats.FileDrop)) Then
                Dim filedirectory As String() = CType((e.Data.GetData(DataFormats.FileDrop)), String())
                Dim filedirectoryin1 As String = filedirectory(0)
                Dim oldImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Load(filedirectoryin1)
                Dim newImageSize As New Size(320, 240)
                Dim resizedImage As New Bitmap(CreatePictureBox1.Image, newImageSize)
                ' Only sets the stored resolution to 320 by 240 dpi; the pixel size stays 320 by
                ' 240.
                resizedImage.SetResolution(320, 240)
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = resizedImage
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
    ''' Allows the drop cursor over the form only for file data.
    ''' </summary>
    Private Sub CreatePic6_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragOver
        Try
            If (e.Data.GetDataPresent(DataFormats.FileDrop)) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub

#Region "Panels"
    ''' <summary>
    ''' alx is the window's left edge and clx the cursor's x, both in screen pixels, taken by sync;
    ''' clx minus alx is the width that puts the right edge under the cursor. Example: window at
    ''' 100, cursor at 350, width 250. alxH and clxh do the same vertically through sync2.
    ''' </summary>
    Private alx As Integer, clx As Integer
    Private alxH As Integer, clxh As Integer
    ''' <summary>
    ''' In PopOutPicRbtn mode it starts Timer2 and takes the first reading at once; in either
    ''' increase or reduce mode it starts Timer4. The tests are independent, so both timers can run.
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
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Stops both timers on release and takes one more reading whatever the mode.
    ''' </summary>
    Private Sub Panel1_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp
        Try
            Timer2.Stop()
            sync()
            Timer4.Stop()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Location of a top-level window and MousePosition are both in screen coordinates, so their
    ''' difference is a width.
    ''' </summary>
    Private Sub sync()
        Try
            alx = Location.X
            clx = MousePosition.X

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Pulls the right edge toward the cursor on each tick and, with ResizeIFramesAll checked,
    ''' gives the same width to the fifteen sibling frames.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As System.EventArgs) Handles Timer2.Tick
        Try
            ' Uses the reading from the previous sync, so the edge trails the cursor by one tick.
            Width = (clx - alx)
            sync()
            If PictureFrameSizer.ResizeIFramesAll.Checked = True Then
                CreatePic1.Width = (clx - alx)
                CreatePic2.Width = (clx - alx)
                CreatePic3.Width = (clx - alx)
                CreatePic4.Width = (clx - alx)
                CreatePic5.Width = (clx - alx)
                CreatePic7.Width = (clx - alx)
                CreatePic8.Width = (clx - alx)
                CreatePic9.Width = (clx - alx)
                PLAYLISTCOLOR.Width = (clx - alx)
                CreatePic11.Width = (clx - alx)
                CreatePic12.Width = (clx - alx)
                CreatePic13.Width = (clx - alx)
                CreatePic14.Width = (clx - alx)
                CreatePic15.Width = (clx - alx)
                CreatePic16.Width = (clx - alx)
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Vertical counterpart of Panel1: Timer3 with sync2 in PopOutPicRbtn mode, Timer4 in increase
    ''' or reduce mode.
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
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Unlike Panel1, the final reading is taken only in PopOutPicRbtn mode.
    ''' </summary>
    Private Sub Panel2_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        Try
            Timer3.Stop()
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                sync2()
            End If
            Timer4.Stop()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Stores the window's top and the cursor's y, both in screen pixels, for the height
    ''' calculation.
    ''' </summary>
    Private Sub sync2()
        Try
            alxH = Location.Y
            clxh = MousePosition.Y

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Sets the height so the bottom edge reaches the cursor of the previous tick and, with
    ''' ResizeIFramesAll checked, copies it to the fifteen sibling frames.
    ''' </summary>
    Private Sub Timer3_Tick(sender As Object, e As System.EventArgs) Handles Timer3.Tick
        Try
            Height = (clxh - alxH)
            sync2()
            If PictureFrameSizer.ResizeIFramesAll.Checked = True Then
                CreatePic1.Height = (clxh - alxH)
                CreatePic2.Height = (clxh - alxH)
                CreatePic3.Height = (clxh - alxH)
                CreatePic4.Height = (clxh - alxH)
                CreatePic5.Height = (clxh - alxH)
                CreatePic7.Height = (clxh - alxH)
                CreatePic8.Height = (clxh - alxH)
                CreatePic9.Height = (clxh - alxH)
                PLAYLISTCOLOR.Height = (clxh - alxH)
                CreatePic11.Height = (clxh - alxH)
                CreatePic12.Height = (clxh - alxH)
                CreatePic13.Height = (clxh - alxH)
                CreatePic14.Height = (clxh - alxH)
                CreatePic15.Height = (clxh - alxH)
                CreatePic16.Height = (clxh - alxH)
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Every tick changes the border panels by 2 pixels: Panel1 and Panel3 in width, Panel2 and
    ''' Panel4 in height. The first two blocks need ResizeIFramesAll unchecked and the last two need
    ''' it checked, so this frame's own panels change at most once per tick for each checked
    ''' direction. Example: holding for 20 ticks widens Panel1 by 40.
    ''' </summary>
    Private Sub Timer4_Tick(sender As Object, e As System.EventArgs) Handles Timer4.Tick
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
                CreatePic2.Panel1.Width -= 2
                CreatePic2.Panel2.Height -= 2
                CreatePic2.Panel3.Width -= 2
                CreatePic2.Panel4.Height -= 2
                CreatePic3.Panel1.Width -= 2
                CreatePic3.Panel2.Height -= 2
                CreatePic3.Panel3.Width -= 2
                CreatePic3.Panel4.Height -= 2
                CreatePic4.Panel1.Width -= 2
                CreatePic4.Panel2.Height -= 2
                CreatePic4.Panel3.Width -= 2
                CreatePic4.Panel4.Height -= 2
                CreatePic5.Panel1.Width -= 2
                CreatePic5.Panel2.Height -= 2
                CreatePic5.Panel3.Width -= 2
                CreatePic5.Panel4.Height -= 2
                CreatePic1.Panel1.Width -= 2
                CreatePic1.Panel2.Height -= 2
                CreatePic1.Panel3.Width -= 2
                CreatePic1.Panel4.Height -= 2
                CreatePic7.Panel1.Width -= 2
                CreatePic7.Panel2.Height -= 2
                CreatePic7.Panel3.Width -= 2
                CreatePic7.Panel4.Height -= 2
                CreatePic8.Panel1.Width -= 2
                CreatePic8.Panel2.Height -= 2
                CreatePic8.Panel3.Width -= 2
                CreatePic8.Panel4.Height -= 2
                CreatePic9.Panel1.Width -= 2
                CreatePic9.Panel2.Height -= 2
                CreatePic9.Panel3.Width -= 2
                CreatePic9.Panel4.Height -= 2
                PLAYLISTCOLOR.Panel1.Width -= 2
                PLAYLISTCOLOR.Panel2.Height -= 2
                PLAYLISTCOLOR.Panel3.Width -= 2
                PLAYLISTCOLOR.Panel4.Height -= 2
                CreatePic11.Panel1.Width -= 2
                CreatePic11.Panel2.Height -= 2
                CreatePic11.Panel3.Width -= 2
                CreatePic11.Panel4.Height -= 2
                CreatePic12.Panel1.Width -= 2
                CreatePic12.Panel2.Height -= 2
                CreatePic12.Panel3.Width -= 2
                CreatePic12.Panel4.Height -= 2
                CreatePic13.Panel1.Width -= 2
                CreatePic13.Panel2.Height -= 2
                CreatePic13.Panel3.Width -= 2
                CreatePic13.Panel4.Height -= 2
                CreatePic14.Panel1.Width -= 2
                CreatePic14.Panel2.Height -= 2
                CreatePic14.Panel3.Width -= 2
                CreatePic14.Panel4.Height -= 2
                CreatePic15.Panel1.Width -= 2
                CreatePic15.Panel2.Height -= 2
                CreatePic15.Panel3.Width -= 2
                CreatePic15.Panel4.Height -= 2
                CreatePic16.Panel1.Width -= 2
                CreatePic16.Panel2.Height -= 2
                CreatePic16.Panel3.Width -= 2
                CreatePic16.Panel4.Height -= 2
            End If
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                Panel1.Width += 2
                Panel2.Height += 2
                Panel3.Width += 2
                Panel4.Height += 2
                CreatePic2.Panel1.Width += 2
                CreatePic2.Panel2.Height += 2
                CreatePic2.Panel3.Width += 2
                CreatePic2.Panel4.Height += 2
                CreatePic3.Panel1.Width += 2
                CreatePic3.Panel2.Height += 2
                CreatePic3.Panel3.Width += 2
                CreatePic3.Panel4.Height += 2
                CreatePic4.Panel1.Width += 2
                CreatePic4.Panel2.Height += 2
                CreatePic4.Panel3.Width += 2
                CreatePic4.Panel4.Height += 2
                CreatePic5.Panel1.Width += 2
                CreatePic5.Panel2.Height += 2
                CreatePic5.Panel3.Width += 2
                CreatePic5.Panel4.Height += 2
                CreatePic1.Panel1.Width += 2
                CreatePic1.Panel2.Height += 2
                CreatePic1.Panel3.Width += 2
                CreatePic1.Panel4.Height += 2
                CreatePic7.Panel1.Width += 2
                CreatePic7.Panel2.Height += 2
                CreatePic7.Panel3.Width += 2
                CreatePic7.Panel4.Height += 2
                CreatePic8.Panel1.Width += 2
                CreatePic8.Panel2.Height += 2
                CreatePic8.Panel3.Width += 2
                CreatePic8.Panel4.Height += 2
                CreatePic9.Panel1.Width += 2
                CreatePic9.Panel2.Height += 2
                CreatePic9.Panel3.Width += 2
                CreatePic9.Panel4.Height += 2
                PLAYLISTCOLOR.Panel1.Width += 2
                PLAYLISTCOLOR.Panel2.Height += 2
                PLAYLISTCOLOR.Panel3.Width += 2
                PLAYLISTCOLOR.Panel4.Height += 2
                CreatePic11.Panel1.Width += 2
                CreatePic11.Panel2.Height += 2
                CreatePic11.Panel3.Width += 2
                CreatePic11.Panel4.Height += 2
                CreatePic12.Panel1.Width += 2
                CreatePic12.Panel2.Height += 2
                CreatePic12.Panel3.Width += 2
                CreatePic12.Panel4.Height += 2
                CreatePic13.Panel1.Width += 2
                CreatePic13.Panel2.Height += 2
                CreatePic13.Panel3.Width += 2
                CreatePic13.Panel4.Height += 2
                CreatePic14.Panel1.Width += 2
                CreatePic14.Panel2.Height += 2
                CreatePic14.Panel3.Width += 2
                CreatePic14.Panel4.Height += 2
                CreatePic15.Panel1.Width += 2
                CreatePic15.Panel2.Height += 2
                CreatePic15.Panel3.Width += 2
                CreatePic15.Panel4.Height += 2
                CreatePic16.Panel1.Width += 2
                CreatePic16.Panel2.Height += 2
                CreatePic16.Panel3.Width += 2
                CreatePic16.Panel4.Height += 2
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Drags the window with the left button using the same grab-point method as the form's
    ''' MouseMove, in every mode and without changing the cursor.
    ''' </summary>
    Private Sub Panel3_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove
        Try
            Dim d As New System.Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += d
                mPrevPos = e.Location - d
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same left-button drag as Panel3, measured in Panel4's own coordinates.
    ''' </summary>
    Private Sub Panel4_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseMove
        Try
            Dim d As New System.Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += d
                mPrevPos = e.Location - d
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Ending a size-change drag clears _mouseDown, so further MouseMove events only set the
    ''' cursor.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseUp
        Try
            If PictureFrameSizer.ChangeFrameSize.Checked = True Then
                _mouseDown = False
                Me.Cursor = Cursors.HSplit
            Else
                down = False
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Starting a size-change drag sets _mouseDown, so the next MouseMove events set the window
    ''' size from the cursor.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDown
        Try
            If PictureFrameSizer.ChangeFrameSize.Checked = True Then
                _mouseDown = True
                Me.Cursor = Cursors.HSplit
            Else
                down = True
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Lets the user pick a border color. Cancel resets the dialog and leaves the panels unchanged.
    ''' Otherwise the background images are cleared first so the new BackColor is visible on all
    ''' four panels.
    ''' </summary>
    Private Sub Panel4_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDoubleClick
        Try
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Return
            End If
            Panel1.BackgroundImage = Nothing
            Panel2.BackgroundImage = Nothing
            Panel3.BackgroundImage = Nothing
            Panel4.BackgroundImage = Nothing
            Panel1.BackColor = ColorDialog1.Color
            Panel2.BackColor = ColorDialog1.Color
            Panel3.BackColor = ColorDialog1.Color
            Panel4.BackColor = ColorDialog1.Color
        Catch
        End Try
    End Sub
#End Region

End Class

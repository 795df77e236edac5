' Runs a resizable picture and media pop-out window with four edge panels. Its key handler drives
' playback on the player form's list 1, and its edge panels resize or recolour this frame and,
' when asked, fifteen sibling frames, or swap the picture layout for a web browser. Dragging
' shares mPrevPos as a grab anchor across the form, picture box, Panel3, Panel4 and
' TableLayoutPanel1 move handlers. Edge resizing depends on sync or sync2 capturing form and
' cursor positions on mouse-down before Timer2 or Timer3 ticks, and on mouse-up stopping those
' timers. Most handlers wrap their work in Try blocks with empty Catch clauses, so a failing step
' quietly ends that handler.
Option Compare Text
Imports System
Imports System.IO
Imports System.Drawing.Drawing2D
Imports System.runtime.InteropServices
Imports System.Drawing.Imaging
Imports Microsoft.Win32
Imports System.Diagnostics
Imports System.Media
Partial Public Class CreatePic14
    ''''''''''''''''''''''''''''''''
    'Player Color Functions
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
    ''' Paints all four edge panels dark red; the Load handler calls it so the frame starts with red
    ''' edges before the fade-in.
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
    ''' Casts the object to a byte array and writes it to filepath; False means any existing file is
    ''' replaced rather than appended to. A non-byte-array object fails the cast, and the empty
    ''' Catch leaves any earlier file on disk untouched.
    ''' </summary>
    Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        Try
            Dim byteArray As Byte() = CType(file, Byte())
            My.Computer.FileSystem.WriteAllBytes(filepath, byteArray, False)
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Unchecks the player form's VideoScreen6 first, then fades the window from 90 to 10 percent
    ''' opacity in nine 50 ms steps, about 450 ms, blocking the UI thread while it runs. An
    ''' exception anywhere skips the rest of the fade, but the close still goes ahead.
    ''' </summary>
    Private Sub CreatePic14_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            CPlayer.VideoScreen6.CheckState = CheckState.Unchecked
            Dim x As Integer
            ' x / 100 turns the integer loop counter into the 0 to 1 range Opacity expects: 90
            ' gives 0.9, and the last step, 10, gives 0.1.
            For x = 90 To 10 Step -10
                Me.Opacity = x / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
            Next
        Catch ex As Exception
        End Try
    End Sub
#Region "Form's"
    ''' <summary>
    ''' True only between a picture-box mouse-down and mouse-up while frame-size mode is on; the
    ''' form and picture-box move handlers read it to tell a resize drag from hovering.
    ''' </summary>
    Dim _mouseDown As Boolean = False
    Private down As Boolean = False
    ''' <summary>
    ''' Holds the grab point of a move drag. While the left button is held it keeps its value, and
    ''' while no button is held it follows the pointer, so a drag always starts from where the
    ''' button went down.
    ''' </summary>
    Public mPrevPos As New Point
    ''' <summary>
    ''' In frame-size mode, a held button makes the pointer set the window size directly, and with
    ''' no button the cursor shows a split shape near the right or bottom edge. Otherwise a
    ''' left-button drag moves the window.
    ''' </summary>
    Private Sub CreatePic14_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try
            If PictureFrameSizer.ChangeFrameSize.Checked Then
                If _mouseDown Then
                    ' e.X is in client coordinates, so the width becomes the pointer's distance
                    ' from the left edge: a pointer at X 400 gives a 400-pixel-wide window.
                    Me.Width = e.X
                Else
                    ' The 3-pixel margin is the hot zone: on a 500-wide window, X from 497 up
                    ' shows the vertical split cursor.
                    If e.X >= (Me.Width - 3) Then
                        Me.Cursor = Cursors.VSplit
                    Else
                        Me.Cursor = Cursors.Default
                    End If
                End If
                If _mouseDown Then
                    Me.Height = e.Y
                Else
                    If e.Y >= (Me.Height - 3) Then
                        Me.Cursor = Cursors.HSplit
                    Else
                        ' Leaves the cursor unchanged, so a VSplit chosen above for the right edge
                        ' is not reset when the pointer is away from the bottom edge.
                        Me.Cursor = Me.Cursor
                    End If
                End If
            Else
                ' delta is how far the pointer has strayed from the grab point, in this control's
                ' client coordinates.
                Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
                If e.Button = MouseButtons.Left Then
                    Cursor = Cursors.Cross
                    ' Moving the window by delta brings the grab point back under the pointer. For
                    ' example, grabbing at (10,10) and moving to (15,12) shifts the window by
                    ' (5,2), and the pointer is then at (10,10) again.
                    Me.Location += delta
                    ' e.Location minus delta is the old mPrevPos, so the anchor stays fixed for
                    ' the whole drag and later moves keep measuring from it.
                    mPrevPos = e.Location - delta
                Else
                    ' With no left button, the anchor tracks the pointer, so the next press starts
                    ' a drag with a zero delta.
                    mPrevPos = e.Location
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Turns on layered-window transparency, paints the edge panels red and allows file drops on
    ''' the picture box before fading in.
    ''' </summary>
    Private Sub CreatePic14_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.AllowTransparency = True
            Call pcolorsTrans()
            Dim x As Double
            CreatePictureBox1.AllowDrop = True
            ' x is a Double stepping by 0.1 up to 1.1, giving roughly a dozen 50 ms steps; the
            ' loop always reaches full opacity before it ends.
            For x = 0 To 1.1 Step 0.1
                Me.Opacity = x
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
            Next
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Each shortcut is a separate If, and most sit in their own Try, so one failing action does
    ''' not stop the checks below it. Ctrl shortcuts check the live keyboard state rather than
    ''' e.Modifiers.
    ''' </summary>
    Private Sub CreatePic14_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try
            If My.Computer.Keyboard.CtrlKeyDown Then
                If e.KeyCode = Keys.T Then
                    Try
                        ' Shows the selector form and restores it from minimized or maximized to
                        ' normal size.
                        PelneliaSelect.Show()
                        PelneliaSelect.WindowState = FormWindowState.Normal
                    Catch
                    End Try
                End If
            End If
            If My.Computer.Keyboard.CtrlKeyDown Then
                If e.KeyCode = Keys.Q Then
                    Try
                        ' Clears the LoadScreen setting, then closes the player form and the menu
                        ' form in that order; if the first close throws, the menu form stays open.
                        My.Settings.LoadScreen = Nothing
                        CPlayer.Close()
                        My.Forms.Menu.Close()
                    Catch
                    End Try
                End If
            End If
            If My.Computer.Keyboard.CtrlKeyDown Then
                If e.KeyCode = Keys.C Then
                    Try
                        ' Ctrl+C sends the print-screen key through SendKeys.
                        SendKeys.Send("{PRTSC}")
                    Catch
                    End Try
                End If
            End If
            If e.KeyCode = Keys.F1 Then
                Try
                    ' Both documents share one Try. If opening the guide fails, the site is not
                    ' opened either. SaveResources swallows write errors, so after a failed write
                    ' with no earlier copy the guide is not opened and the site still opens.
                    SaveResources("C:\CmFiles\PelneliaUserGuide.pdf", My.Resources.PelneliaUsersGuide)
                    If My.Computer.FileSystem.FileExists("C:\CmFiles\PelneliaUserGuide.pdf") Then System.Diagnostics.Process.Start("C:\CmFiles\PelneliaUserGuide.pdf")
                    System.Diagnostics.Process.Start("www.siteoftheweek.example")
                Catch
                End Try
            End If
            ''''''''''''''''''''''''''''''
            'Picture Repeat   
            If e.KeyCode = Keys.F7 Then
                ' F7 is handled only here, so player1 is called once on a key press, and only
                ' with ViewReprod1 checked.
                If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                    If CPlayer.RepeatCB1.Checked Then
                        ' TCount is rewritten from the live item count, with no decimal places,
                        ' before the check, so a stale label cannot start playback of an empty
                        ' list.
                        CPlayer.TCount.Text = FormatNumber(CStr(CPlayer.ChordsDJList1.Items.Count), 0)
                        ' This is a string comparison under Option Compare Text: "12" or "1,234"
                        ' sorts after "0" and passes, while "0" for an empty list does not.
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
                        Dim indexCount As Integer = CPlayer.ChordsDJList1.SelectedIndex
                        indexCount = CPlayer.ChordsDJList1.SelectedIndex
                        ' Each Random is seeded from a fresh Guid hash, so instances made in quick
                        ' succession do not repeat the same sequence, as time-based seeds could.
                        Dim randomImg As New Random(Guid.NewGuid().GetHashCode())
                        Dim randomItem As Integer = CPlayer.ChordsDJList1.Items.Count
                        ' Random.Next excludes its upper bound. With 5 items it returns 1 to 5, so
                        ' the index set below is 0 to 4. With 1 item, Next(1, 2) returns 1, giving
                        ' index 0. With an empty list setting the index throws, and the outer Catch
                        ' ends the rest of the key handling.
                        CPlayer.randomnum.Text = randomImg.Next(1, randomItem + 1)
                        ' randomnum holds the 1-based pick and the list index is that value minus
                        ' one, so the label shows a position counted from 1.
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
                        ' Updates the running-selection label, the 1-based position and the total
                        ' count after player1 runs, so they describe the item just started.
                        CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList1.SelectedItem
                        CPlayer.indexingNum1.Text = CPlayer.ChordsDJList1.SelectedIndex + 1
                        CPlayer.TCount.Text = CPlayer.ChordsDJList1.Items.Count
                        ' Unless PlayerGroup1 is already 195 pixels high, and only with
                        ' AutoOpenPlayers checked, Groupdown is hidden, GroupUp is shown and
                        ' Timer50 is enabled.
                        If CPlayer.PlayerGroup1.Height <> 195 Then
                            If CPlayer.AutoOpenPlayers.Checked Then
                                CPlayer.Groupdown.Visible = False
                                CPlayer.Timer50.Enabled = True
                                CPlayer.GroupUp.Visible = True
                            End If
                        End If
                        CPlayer.Timer1.Start()
                        CPlayer.Timer7.Start()
                    Else
                        ' With neither repeat nor random checked, the currently selected item
                        ' plays as it is, with no change to the index.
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
                        ' trackPlayer1Notplay gets the raw count without FormatNumber, while
                        ' TCount above gets the formatted text.
                        CPlayer.trackPlayer1Notplay.Text = CPlayer.ChordsDJList1.Items.Count
                        If CPlayer.PlayerGroup1.Height <> 195 Then
                            If CPlayer.AutoOpenPlayers.Checked Then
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
            '''''''''''''''''''''''''''''
            'Enable Pelnelia Shortcuts
            If e.KeyCode = Keys.F6 Then
                ' This block plays only while ViewReprod1 is unchecked. While it is checked, the
                ' second F6 block below stops playback instead.
                Try
                    ' TCount.Text > "0" is the same string comparison as under F7, and TCount is
                    ' not refreshed here, so it relies on the value last written by another path.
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
            ' F9 hides the player, list 1 and its group, and F10 shows the same three controls
            ' again; neither touches playback.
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
                If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                    Try
                        ' At the first item the index stays, and player1 plays that item again.
                        If CPlayer.ChordsDJList1.SelectedIndex > 0 Then CPlayer.ChordsDJList1.SelectedIndex = CPlayer.ChordsDJList1.SelectedIndex - 1
                        REVERSEPLAYER.CreatePictureBox1.Enabled = True
                        FOWARDPLAYER.CreatePictureBox1.Enabled = True
                        CPlayer.Unpause1.Enabled = True
                        ' player1 runs after the index change, so it plays the newly selected
                        ' previous item.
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
            End If
            If e.KeyCode = Keys.F6 Then
                If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                    Try
                        CPlayer.playselec1.Visible = True
                        CPlayer.Pause1.Visible = True
                        CPlayer.Unpause1.Visible = True
                        CPlayer.Unpause1.Enabled = False
                        ' Stops both timers that run during playback, zeroes the progress bar and
                        ' clears the URL on this player and the one on CreatePic5, which stops
                        ' both. Pause and play buttons become visible again, with Unpause1
                        ' disabled.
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
                        ' Needs at least two items. Stepping past the last item throws in the
                        ' inner Try, so at the end of the list nothing plays and the index stays
                        ' put; with no selection (-1) the step selects item 0.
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
    ''' <summary>
    ''' Only file drops are accepted; for any other data, Effect stays None and the drop is refused.
    ''' </summary>
    Private Sub CreatePictureBox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragEnter
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Applies the same resize and drag rules as the form's own move handler, with e.X and e.Y
    ''' measured inside the picture box instead of the form.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Try
            If PictureFrameSizer.ChangeFrameSize.Checked Then
                If _mouseDown Then
                    Me.Width = e.X
                Else
                    If e.X >= (Me.Width - 3) Then
                        Me.Cursor = Cursors.VSplit
                    Else
                        Me.Cursor = Cursors.Default
                    End If
                End If
                If _mouseDown Then
                    Me.Height = e.Y
                Else
                    If e.Y >= (Me.Height - 3) Then
                        Me.Cursor = Cursors.HSplit
                    Else
                        Me.Cursor = Me.Cursor
                    End If
                End If
            Else
                Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
                If e.Button = MouseButtons.Left Then
                    Cursor = Cursors.Cross
                    Me.Location += delta
                    mPrevPos = e.Location - delta
                Else
                    mPrevPos = e.Location
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Each tick can move the window, set its width or height, or resize it randomly, depending on
    ''' four check boxes on the player form; any mix of them can apply in one tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' The interval is re-read on every tick from PicListTime14, in seconds; "5" gives 5000
            ' ms for the next tick. Non-numeric text throws, and the old interval is kept while
            ' the rest of the tick still runs.
            Try
                Timer1.Interval = (CInt(CPlayer.PicListTime14.Text) * 1000)
            Catch
            End Try
            ' Six generators are made per tick, each from its own Guid-based seed; only the first
            ' two are used below.
            Dim randomFirstNum As New Random(Guid.NewGuid().GetHashCode())
            Dim randomSecondNum As New Random(Guid.NewGuid().GetHashCode())
            Dim randomFirstNumWidth As New Random(Guid.NewGuid().GetHashCode())
            Dim randomSecondNumHeight As New Random(Guid.NewGuid().GetHashCode())
            Dim randomFirstNumMaxW As New Random(Guid.NewGuid().GetHashCode())
            Dim randomSecondNumMaxH As New Random(Guid.NewGuid().GetHashCode())
            Dim offsetX As Integer
            Dim offsetY As Integer
            Dim firstPos As Integer
            Dim secondPos As Integer
            Dim firstSizeW As Integer
            Dim secondSizeH As Integer
            ' offsetX and offsetY are never assigned, so they stay 0 and the window lands at X 0
            ' to 74 and Y 0 to 1023 screen pixels.
            If CPlayer.PopOutAutoMovmnt.CheckState = CheckState.Checked Then
                firstPos = randomFirstNum.Next(0, 75)
                secondPos = randomSecondNum.Next(0, 1024)
                Me.Location = New Point(firstPos + offsetX, secondPos + offsetY)
            End If
            ' Width and Height are drawn separately from 0 to 1023, since Next excludes its upper
            ' bound.
            If CPlayer.PopOutsWidth.CheckState = CheckState.Checked Then
                Dim RS As New Random(Guid.NewGuid().GetHashCode())
                Dim UGJ As Integer = RS.Next(0, 1024)
                Me.Width = UGJ
            End If
            If CPlayer.PopOutsHeight.CheckState = CheckState.Checked Then
                Dim X5 As New Random(Guid.NewGuid().GetHashCode())
                Dim X6 As Integer = X5.Next(0, 1024)
                Me.Height = X6
            End If
            ' Redraws from the same two generators used for position, giving width 0 to 74 and
            ' height 0 to 1023; this applies after the width and height settings above, so it
            ' overrides them when checked.
            If CPlayer.PopOutAutoMoveRsize.CheckState = CheckState.Checked Then
                firstSizeW = randomFirstNum.Next(0, 75)
                secondSizeH = randomSecondNum.Next(0, 1024)
                Me.Size = New Size(firstSizeW, secondSizeH + offsetY)
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Loads the first dropped file into the picture box, swaps in a 320x240 copy, and then
    ''' disposes both the full-size load and the picture shown before.
    ''' </summary>
    Private Sub CreatePictureBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim s() As String = CType(e.Data.GetData(DataFormats.FileDrop), String())
                ' Only s(0) is used; any further dropped files are ignored.
                Dim z As String = s(0)
                ' The previous image is captured before Load replaces it, so it can be disposed
                ' once the new one is in place.
                Dim oldImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Load(z)
                Dim d As New Size(320, 240)
                Dim abmp As New Bitmap(CreatePictureBox1.Image, d)
                ' Sets the bitmap's horizontal and vertical resolution metadata to 320 and 240
                ' dpi; the pixel size stays 320x240.
                abmp.SetResolution(320, 240)
                Dim loadedImage As Image = CreatePictureBox1.Image
                ' The scaled copy goes into the box before the loaded image is disposed, so the
                ' control never shows a disposed image.
                CreatePictureBox1.Image = abmp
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
    ''' A double-click can run two independent actions: a code-play call on the player form and then
    ''' a music cue search on playlist 6.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick
        Try
            ' TactCodePlay6 runs only when Programming and PictureCollage6 are both checked and
            ' TAtextOptInput6 has text.
            If CPlayer.Programming.CheckState = CheckState.Checked Then
                If CPlayer.PictureCollage6.CheckState = CheckState.Checked Then
                    If CPlayer.TAtextOptInput6.Text <> "" Then
                        CPlayer.TactCodePlay6()
                    End If
                End If
            End If
            If PictureFrameSizer.MusicCue.Checked Then
                Try
                    Dim result As DialogResult
                    result = MessageBox.Show("This action will cue on your Video Sound Design Center." & vbCr & vbCr & "Would you like to Continue?" & vbCr & vbCr & "Esta acción programará la selección utilizando el módulo del Centro de Diseño de Sonido y Video." & vbCr & vbCr & "¿Desea Continuar?", "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If result = DialogResult.Yes Then
                        ' SelQty6.Text is compared with the number 2, so the text is converted
                        ' numerically: "3" passes, "1" shows the message below, and non-numeric
                        ' text throws into the inner Catch.
                        If CPlayer.SelQty6.Text >= 2 Then
                            Dim SelName As String = InputBox("Enter Selection to Cue for Play." & vbCr & vbCr & "Entrar Selección a Programar para Escuchar.", "Collage Music Cue", "")
                            If SelName = "" Then Exit Sub
                            ' The typed text goes through the search box, and the loop reads it
                            ' back from there.
                            CPlayer.search.Text = SelName.ToString
                            Dim x As Integer = CPlayer.CreateListBox6.Items.Count - 1
                            Dim cnt4 As Integer
                            Dim found As Boolean = False
                            ' Scans every item in CreateListBox6 and matches the search text
                            ' anywhere in the item, case-insensitively.
                            For cnt4 = 0 To x
                                Dim y As String = CPlayer.CreateListBox6.Items(cnt4)
                                ' InStr returns 1 when the search text is empty, so an empty or
                                ' cancelled InputBox ends the cue above. Each match overwrites the
                                ' selection, so the last matching item in the list wins.
                                If InStr(y.ToLower, CPlayer.search.Text.ToLower, CompareMethod.Text) Then
                                    CPlayer.CreateListBox6.SelectedIndex = cnt4
                                    found = True
                                End If
                                ' srchnum is rewritten on each pass, so after the loop it holds
                                ' the 1-based position of the last match.
                                CPlayer.srchnum.Text = CPlayer.CreateListBox6.SelectedIndex + 1
                            Next
                            If Not found Then Exit Sub
                            Try
                                ' The numeric and string checks pin the selection to the first
                                ' item whenever srchnum is "-1", out of range or "1"; a match at
                                ' index 0 therefore stays at index 0.
                                If CPlayer.srchnum.Text = "-1" Then
                                    CPlayer.CreateListBox6.SelectedIndex = "0"
                                ElseIf CPlayer.srchnum.Text > CPlayer.CreateListBox6.Items.Count Or CPlayer.srchnum.Text < "-1" Then
                                    CPlayer.CreateListBox6.SelectedIndex = "0"
                                ElseIf CPlayer.srchnum.Text = "1" Then
                                    CPlayer.CreateListBox6.SelectedIndex = "0"
                                Else
                                    ' Otherwise the selection moves one above the match. Example:
                                    ' a match at index 4 sets srchnum to "5" and leaves index 3
                                    ' selected.
                                    CPlayer.CreateListBox6.SelectedIndex = CPlayer.CreateListBox6.SelectedIndex - 1
                                End If
                                Exit Sub
                            Catch
                                Exit Sub
                            End Try
                        Else
                            MsgBox("Enter Selections to the Playlist 6." & vbCr & vbCr & "Entrar Selecciones al Listado 6.", vbInformation, "Pelnelia")
                            Exit Sub
                        End If
                    Else
                        Exit Sub
                    End If
                Catch ex As Exception
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Repeats the picture box's drop handling for files dropped on the form itself, with the same
    ''' 320x240 scaling and disposal order.
    ''' </summary>
    Private Sub CreatePic14_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim s() As String = CType(e.Data.GetData(DataFormats.FileDrop), String())
                Dim z As String = s(0)
                Dim oldImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Load(z)
                Dim d As New Size(320, 240)
                Dim abmp As New Bitmap(CreatePictureBox1.Image, d)
                abmp.SetResolution(320, 240)
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = abmp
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
    ''' Keeps accepting file drops while the pointer moves over the form, which lets the drop event
    ''' above fire.
    ''' </summary>
    Private Sub CreatePic14_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub
    Private Sub Panel1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDoubleClick
        Try
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' With PopOutPicRbtn checked, pressing Panel1 starts the width drag, and sync records the
    ''' starting positions. Either resize-step option starts Timer4 instead; these checks are
    ''' independent, so more than one can start.
    ''' </summary>
    Private Sub Panel1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked Then
                Timer2.Start()
                Call sync()
            End If
            If PictureFrameSizer.ResizeIFrameInc.Checked Then
                Timer4.Start()
            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked Then
                Timer4.Start()
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Stops both timers regardless of which was started; the extra sync leaves alx and clx
    ''' matching the mouse-up position.
    ''' </summary>
    Private Sub Panel1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp
        Try
            Timer2.Stop()
            Call sync()
            Timer4.Stop()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Form left edge and cursor X on screen, set by sync and read by Timer2_Tick.
    ''' </summary>
    Dim alx As Integer
    Dim clx As Integer
    ''' <summary>
    ''' Captures both values in screen coordinates, so their difference is the cursor's distance
    ''' from the window's left edge.
    ''' </summary>
    Private Sub sync()
        Try
            alx = Me.Location.X
            clx = Cursor.Position.X
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Runs while Panel1 is held in pop-out mode. Width uses the positions from the previous sync,
    ''' so it trails the pointer by one tick.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try
            ' For example, a window whose left edge is at X 200, with the cursor at X 650, becomes
            ' 450 pixels wide.
            Me.Width = clx - alx
            Call sync()
            ' With ResizeIFramesAll checked, the same width is copied to the fifteen sibling
            ' frames listed, so they all match this one.
            If PictureFrameSizer.ResizeIFramesAll.Checked Then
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
                CreatePic15.Width = clx - alx
                CreatePic16.Width = clx - alx
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Double-clicking Panel2 opens the colour dialog; Cancel resets the dialog and changes
    ''' nothing.
    ''' </summary>
    Private Sub Panel2_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDoubleClick
        Try
            Dim SelectedColor As DialogResult = ColorDialog1.ShowDialog
            If SelectedColor = DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                ' Background images are cleared first, because an image would cover the new
                ' BackColor on all four panels.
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
    ''' The vertical version of Panel1's press handler: pop-out mode starts Timer3 after sync2
    ''' records Y positions, and the resize-step options start Timer4.
    ''' </summary>
    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked Then
                Timer3.Start()
                Call sync2()
            End If
            If PictureFrameSizer.ResizeIFrameInc.Checked Then
                Timer4.Start()
            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked Then
                Timer4.Start()
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Unlike Panel1, it re-syncs only in pop-out mode; both timers are stopped either way.
    ''' </summary>
    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        Try
            Timer3.Stop()
            If PictureFrameSizer.PopOutPicRbtn.Checked Then
                Call sync2()
            End If
            Timer4.Stop()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Form top edge and cursor Y on screen, set by sync2 and read by Timer3_Tick.
    ''' </summary>
    Dim alxH As Integer
    Dim clxh As Integer
    Private Sub sync2()
        Try
            alxH = Me.Location.Y
            clxh = Cursor.Position.Y
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Sets the height from the cursor's distance below the window's top, using the previous tick's
    ''' positions, then refreshes them.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Try
            ' For example, with the top at Y 100 and the cursor at Y 420, the height becomes 320.
            Me.Height = clxh - alxH
            Call sync2()
            If PictureFrameSizer.ResizeIFramesAll.Checked Then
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
                CreatePic15.Height = clxh - alxH
                CreatePic16.Height = clxh - alxH
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Each tick changes the edge panels by 2 pixels: Panel1 and Panel3 in width, Panel2 and Panel4
    ''' in height. Increase and reduce work alone or, with ResizeIFramesAll, on this frame and all
    ''' fifteen siblings.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Try
            ' These two blocks touch only this frame and apply only when ResizeIFramesAll is
            ' unchecked; the two blocks below cover the checked case, so one tick never applies
            ' the same option twice.
            If PictureFrameSizer.ResizeIFrameInc.Checked And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Panel1.Width += 2
                Panel2.Height += 2
                Panel3.Width += 2
                Panel4.Height += 2
            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Panel1.Width -= 2
                Panel2.Height -= 2
                Panel3.Width -= 2
                Panel4.Height -= 2
            End If
            ' Shrinks this frame's panels and the same four panels on every sibling frame by 2
            ' pixels per tick.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And _
               PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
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
                CreatePic6.Panel1.Width -= 2
                CreatePic6.Panel2.Height -= 2
                CreatePic6.Panel3.Width -= 2
                CreatePic6.Panel4.Height -= 2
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
                CreatePic1.Panel1.Width -= 2
                CreatePic1.Panel2.Height -= 2
                CreatePic1.Panel3.Width -= 2
                CreatePic1.Panel4.Height -= 2
                CreatePic15.Panel1.Width -= 2
                CreatePic15.Panel2.Height -= 2
                CreatePic15.Panel3.Width -= 2
                CreatePic15.Panel4.Height -= 2
                CreatePic16.Panel1.Width -= 2
                CreatePic16.Panel2.Height -= 2
                CreatePic16.Panel3.Width -= 2
                CreatePic16.Panel4.Height -= 2
            End If
            ' Grows the same set by 2 pixels per tick; with a 100 ms interval, for example, one
            ' second of holding adds 20 pixels.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And _
               PictureFrameSizer.ResizeIFrameInc.Checked = True Then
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
                CreatePic6.Panel1.Width += 2
                CreatePic6.Panel2.Height += 2
                CreatePic6.Panel3.Width += 2
                CreatePic6.Panel4.Height += 2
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
                CreatePic1.Panel1.Width += 2
                CreatePic1.Panel2.Height += 2
                CreatePic1.Panel3.Width += 2
                CreatePic1.Panel4.Height += 2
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
    ''' Switches to browser mode: transparency off, the picture layout and player hidden, the
    ''' browser filling the form and all four edge panels shown so they stay usable.
    ''' </summary>
    Private Sub Panel3_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseDoubleClick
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
            Dim result As DialogResult
            result = MessageBox.Show("Would you like to enter a Web Url Page now?" & vbCr & vbCr & vbCr & vbCr & "Desea entrar una Dirección de Página ahora?" & vbCr & vbCr, "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            ' Yes navigates to the typed text as given, and No loads the browser's home page.
            If result = DialogResult.Yes Then
                Dim SelName As String = InputBox("Enter the Url Page" & vbCr & vbCr & "Entrar la Dirección de la Página", "Pelnelia", "")
                WebBrowser1.Navigate(SelName.ToString)
                WebBrowser1.Update()
            Else
                WebBrowser1.GoHome()
                WebBrowser1.Update()
            End If
        Catch ex As Exception
            ' On failure the browser is still shown, filled and sent to its home page, so the
            ' frame does not end up blank.
            TableLayoutPanel1.Dock = DockStyle.None
            TableLayoutPanel1.Visible = False
            WebBrowser1.Dock = DockStyle.Fill
            WebBrowser1.Visible = True
            WebBrowser1.GoHome()
            WebBrowser1.Update()
        End Try
    End Sub
    ''' <summary>
    ''' Left-button drag on Panel3 moves the window using the same anchor rule as the form handler,
    ''' with no resize mode or cursor change.
    ''' </summary>
    Private Sub Panel3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove
        Try
            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Returns to picture mode: black becomes the transparency key, so black pixels show through,
    ''' and the layout fills the form. The edge panels are hidden, so only a double-click on the
    ''' layout can bring browser mode back.
    ''' </summary>
    Private Sub Panel4_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDoubleClick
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
    ''' Left-button drag on Panel4 moves the window, using the same anchor rule as Panel3.
    ''' </summary>
    Private Sub Panel4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseMove
        Try
            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' In frame-size mode, releasing the button ends the resize drag, and the split cursor is kept.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseUp
        Try
            If PictureFrameSizer.ChangeFrameSize.Checked Then
                _mouseDown = False
                Me.Cursor = Cursors.HSplit
            Else
                down = False
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' In frame-size mode, pressing on the picture sets _mouseDown, so the move handlers start
    ''' resizing to the pointer.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDown
        Try
            If PictureFrameSizer.ChangeFrameSize.Checked Then
                _mouseDown = True
                Me.Cursor = Cursors.HSplit
            Else
                down = True
            End If
        Catch
        End Try
    End Sub
    Private Sub TableLayoutPanel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
    End Sub
    ''' <summary>
    ''' Opens a .com address built from Engine, speaks the LookFor text, and after seven seconds
    ''' types it plus Enter into whichever window has focus.
    ''' </summary>
    Private Sub GenerateSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenerateSearch.Click
        Try
            If Engine.Text = "" Then
                MsgBox("Enter a Page" & vbCr & "Entrar una Página", MsgBoxStyle.Information, "Pelnelia")
                Exit Sub
            Else
                Dim x As Integer
                ' Fades out over nine 100 ms steps, then sets Opacity to 100; values above 1 act
                ' as fully opaque, so the window reappears at once.
                For x = 90 To 10 Step -10
                    Me.Opacity = x / 100
                    Me.Refresh()
                    System.Threading.Thread.Sleep(100)
                Next
                Me.Opacity = 100
                Dim txt As String = Engine.Text
                Dim RemoveSpace1 As String
                ' Every space is removed, so a multi-word entry becomes one host name: "a b"
                ' becomes "ab".
                RemoveSpace1 = txt.Replace(" ", "")
                Dim Uri As String
                Uri = (RemoveSpace1.Trim(" "c))
                Dim txt2 As String = LookFor.Text
                Dim RemoveSpace2 As String
                RemoveSpace2 = txt2.Replace(" ", "")
                Dim Uri2 As String
                Uri2 = (RemoveSpace2.Trim(" "c))
                ' The speech object is created late-bound by its COM name, so a missing SAPI voice
                ' throws into the Catch, and the fallback site opens.
                Dim MySpeech = CreateObject("SAPI.spvoice")
                MySpeech.Speak(Uri2)
                Dim strUrl As String = Uri
                Dim Start As String = "http://"
                Dim AlohaPage As String = ".com"

                Dim IE As String = Start + strUrl + AlohaPage
                ' The built address contains the bare scheme-and-suffix text only when Engine held
                ' nothing but spaces, and then the fixed site is opened instead.
                If IE.Contains("http://.com") Then
                    Process.Start("http://www.siteoftheweek.example")
                Else
                    Process.Start(IE)
                    ' The fixed seven-second sleep on the UI thread gives the browser time to open
                    ' before SendKeys types into the focused window; the form does not respond
                    ' meanwhile.
                    Threading.Thread.Sleep(7000)
                    SendKeys.Send(Uri2.ToString)
                    SendKeys.Send("{Enter}")
                End If
            End If
        Catch ex As Exception
            Process.Start("http://www.siteoftheweek.example")
        End Try
    End Sub
    Private Sub LinkWeek_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LinkWeek.MouseClick
        Try
            Dim x As Integer
            For x = 90 To 10 Step -10
                Me.Opacity = x / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(100)
            Next
            Me.Opacity = 100
            Try
                System.Diagnostics.Process.Start("www." & LinkWeek.Text)
            Catch ex As Exception
                System.Diagnostics.Process.Start("http://www.siteoftheweek.example")
            End Try
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Fades out, then opens a fixed PDF address; if starting it fails, the fixed site opens
    ''' instead.
    ''' </summary>
    Private Sub MsgLink_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MsgLink.MouseClick
        Try
            Dim x As Integer
            For x = 90 To 10 Step -10
                Me.Opacity = x / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(100)
            Next
            Me.Opacity = 100
            Try
                System.Diagnostics.Process.Start("https://files.example/letters/A%20special%20Letter%20for%20you.pdf")
            Catch ex As Exception
                System.Diagnostics.Process.Start("http://www.siteoftheweek.example")
            End Try
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Engine_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Engine.KeyPress
    End Sub
    Private Sub LookFor_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LookFor.KeyPress
    End Sub
    ''' <summary>
    ''' Same switch to browser mode as Panel3's double-click, except that No leaves the browser as
    ''' it was instead of loading the home page.
    ''' </summary>
    Private Sub TableLayoutPanel1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TableLayoutPanel1.MouseDoubleClick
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
            Dim result As DialogResult
            result = MessageBox.Show("Would you like to enter a Web Url Page now?" & vbCr & vbCr & vbCr & vbCr & "Desea entrar una Dirección de Página ahora?" & vbCr & vbCr, "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = DialogResult.Yes Then
                Dim SelName As String = InputBox("Enter the Url Page" & vbCr & vbCr & "Entrar la Dirección de la Página", "Pelnelia", "")
                WebBrowser1.Navigate(SelName.ToString)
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
    ''' Left-button drag on the layout moves the window; this handler is the main way to drag the
    ''' frame in picture mode, because the edge panels are hidden there.
    ''' </summary>
    Private Sub TableLayoutPanel1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TableLayoutPanel1.MouseMove
        Try
            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
#End Region
    ''' <summary>
    ''' Polls the player and acts only when it has stopped: it repeats the saved selection, or picks
    ''' a random item from PlayerControl's ListBox3.
    ''' </summary>
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        Try
            If Me.cmplayer1.playState = WMPLib.WMPPlayState.wmppsStopped Then
                If PelneliaSelect.RepeatVid3.CheckState = CheckState.Checked Then
                    ' With RepeatVid3 checked, the URL stored in the soundsel3 setting is reloaded
                    ' each time playback stops, so one selection loops.
                    Me.cmplayer1.URL = My.Settings.soundsel3
                    Me.cmplayer1.Visible = True
                Else
                    If PlayerControl.ListBox3.Items.Count > 0 Then
                        Dim gen As New Random(Guid.NewGuid().GetHashCode())
                        ' Next(0, Count) picks a valid index from 0 to Count-1; with 4 items it
                        ' returns 0 to 3.
                        Dim num As Integer = gen.Next(0, PlayerControl.ListBox3.Items.Count)
                        PlayerControl.ListBox3.SelectedIndex = num
                        Me.cmplayer1.URL = PlayerControl.ListBox3.SelectedItem
                        Me.cmplayer1.Visible = True
                    Else
                        ' An empty list turns off this timer and PelneliaSelect.Timer9 and hides the
                        ' player, so polling stops until something starts them again.
                        Timer5.Enabled = False
                        Me.cmplayer1.Visible = False
                        PelneliaSelect.Timer9.Enabled = False
                    End If
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' On a media error, another random item from ListBox3 is tried, so a bad file is skipped
    ''' instead of stopping playback.
    ''' </summary>
    Private Sub cmplayer1_MediaError(ByVal sender As System.Object, ByVal e As AxWMPLib._WMPOCXEvents_MediaErrorEvent) Handles cmplayer1.MediaError
        Try
            Dim generator As New Random(Guid.NewGuid().GetHashCode())
            ' The upper bound is ListBLabel3's text converted to an integer: "5" gives 0 to 4. If
            ' that text is not numeric or exceeds the item count, the conversion or the index
            ' change throws, and the Catch leaves the player as it was.
            Dim num As Integer = generator.Next(0, PlayerControl.ListBLabel3.Text)
            PlayerControl.ListBox3.SelectedIndex = num
            Me.cmplayer1.URL = PlayerControl.ListBox3.SelectedItem
            Me.cmplayer1.Visible = True
        Catch ex As Exception
        End Try
    End Sub
End Class

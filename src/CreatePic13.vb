Option Compare Text
Imports System.IO
Public Class CreatePic13

    ''' <summary>
    ''' Last pointer position, used as the drag anchor and held in the client coordinates of
    ''' whichever control raised the move. The form, CreatePictureBox1, Panel3, Panel4 and
    ''' TableLayoutPanel1 all read and write it. A move without the left button resets it to the
    ''' pointer, so each drag starts from a fresh anchor on the control being dragged.
    ''' </summary>
    Public mPrevPos As New Point

    ''' <summary>
    ''' Paints the four border panels DimGray, and the empty Catch ignores any failure.
    ''' </summary>
    Private Sub pcolors()

        Try
            Panel1.BackColor = System.Drawing.Color.DimGray
            Panel2.BackColor = System.Drawing.Color.DimGray
            Panel3.BackColor = System.Drawing.Color.DimGray
            Panel4.BackColor = System.Drawing.Color.DimGray

        Catch ex As Exception


        End Try

    End Sub

    ''' <summary>
    ''' Paints the four border panels Coral. Load calls it before the fade-in, so the frame first
    ''' appears in this colour.
    ''' </summary>
    Private Sub pcolorsTrans()

        Try
            Panel1.BackColor = System.Drawing.Color.Coral
            Panel2.BackColor = System.Drawing.Color.Coral
            Panel3.BackColor = System.Drawing.Color.Coral
            Panel4.BackColor = System.Drawing.Color.Coral

        Catch ex As Exception


        End Try

    End Sub

    ''' <summary>
    ''' Writes the bytes of a resource to filepath. Because append is False, any existing file is
    ''' replaced. Every failure, such as a missing folder or a locked file, is swallowed and nothing
    ''' is returned, so a caller that needs the file checks that it exists afterwards, as the F1
    ''' hotkey does.
    ''' </summary>
    Sub SaveResources(ByVal filepath As String, ByVal file As Object)

        Try
            ' A non-byte-array object throws on this cast and is swallowed.
            Dim filed As Byte() = file
            My.Computer.FileSystem.WriteAllBytes(filepath, filed, False)

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Unchecks CPlayer.VideoScreen5 and then fades the window before it closes. The loop sets
    ''' Opacity to 0.9, 0.8 and so on down to 0.1, which is nine steps 50 ms apart, so closing is
    ''' held for about 450 ms on the UI thread.
    ''' </summary>
    Private Sub CreatePic13_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Try
            ' This runs before the fade, so CPlayer's check box is cleared even if a later step
            ' throws.
            CPlayer.VideoScreen5.CheckState = CheckState.Unchecked
            For x2 As Integer = 90 To 10 Step -10
                Me.Opacity = (x2 / 100)
                ' Refresh repaints at once. Sleep holds the UI thread, so no paint message would
                ' be handled between the steps otherwise.
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
            Next

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Either resizes or drags the frame, depending on PictureFrameSizer.ChangeFrameSize. In sizing
    ''' mode, while _mouseDown is True, the form's width and height follow the pointer's client X
    ''' and Y. Otherwise the cursor shows VSplit within 3 pixels of the right edge and HSplit within
    ''' 3 pixels of the bottom, and HSplit wins at the corner.
    ''' </summary>
    Private Sub CreatePic13_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove

        Try
            If PictureFrameSizer.ChangeFrameSize.Checked = True Then
                If _mouseDown = True Then
                    Me.Width = e.X
                ElseIf e.X >= Me.Width - 3 Then
                    Me.Cursor = Cursors.VSplit
                Else
                    Me.Cursor = Cursors.Default
                End If
                If _mouseDown = True Then
                    Me.Height = e.Y
                ElseIf e.Y >= Me.Height - 3 Then
                    Me.Cursor = Cursors.HSplit
                Else
                    ' Keeps the cursor the width test chose, so VSplit or Default survives when
                    ' the pointer is not near the bottom.
                    Me.Cursor = Me.Cursor
                End If
            Else
                ' Delta since the last recorded position. A drag from (10,10) to (15,12) gives
                ' (5,2).
                Dim xy As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
                If e.Button = MouseButtons.Left Then 'left mouse 
                    Me.Cursor = Cursors.Cross
                    ' Moves the window by the delta, so the pointer now sits 5,2 nearer the form's
                    ' origin in client terms than e.Location says.
                    Me.Location += xy
                    ' The anchor is stored as e.Location minus the delta: (15,12) minus (5,2) is
                    ' (10,10), the original grab point. The next move then measures only fresh
                    ' pointer motion and does not count the window's own shift again.
                    mPrevPos = e.Location
                    mPrevPos -= xy
                Else 'release
                    ' With the button up, the anchor follows the pointer, so the first left-button
                    ' move gives a small delta instead of a jump.
                    mPrevPos = e.Location
                End If
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Turns on transparency, colours the border Coral and allows drops on the picture box. It then
    ''' fades the window in from Opacity 0 in steps of 0.1, 50 ms apart, with each step repainted at
    ''' once.
    ''' </summary>
    Private Sub CreatePic13_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            Me.AllowTransparency = True
            pcolorsTrans()
            ' Only after this does CreatePictureBox1 accept drags, which its DragEnter and
            ' DragDrop handlers then treat as file lists.
            CreatePictureBox1.AllowDrop = True
            For x As Double = 0 To 1.1 Step 0.1
                Me.Opacity = (x)
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
            Next

        Catch ex As Exception

        End Try

    End Sub

#Region "PELNELIA SELECTION"

    ''' <summary>
    ''' KeyPreview is on, so these hotkeys fire even while WebPage or ToLookFor has focus. The
    ''' blocks are separate Ifs, not ElseIf, so each key is tested against all. F6 runs Stop
    ''' when ViewReprod1 is checked and Play otherwise, and F7 runs its one block only then.
    ''' </summary>
    Private Sub CreatePic13_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' The Ctrl+T, Ctrl+Q, Ctrl+C, F1, F6, F5 and F8 blocks have their own inner Try, so a
        ' failing action ends only that block. The F7, F9 and F10 blocks have none, so an
        ' exception there ends the whole handler.
        Try
            'CTRL + T : PELNELIA SELECTION
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.T Then
                Try
                    ' Calling Show and then setting WindowState to Normal brings PelneliaSelect up
                    ' even if it was minimized.
                    PelneliaSelect.Show()
                    PelneliaSelect.WindowState = FormWindowState.Normal
                Catch
                End Try
            End If

            'ctrl + q (Close Program)
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.Q Then

                Try
                    ' LoadScreen is cleared only in memory, because no Save follows here. CPlayer
                    ' closes before Menu, and if CPlayer's Close throws, the Catch skips closing
                    ' Menu.
                    My.Settings.LoadScreen = Nothing
                    CPlayer.Close()
                    My.Forms.Menu.Close()


                Catch ex As Exception
                End Try
            End If

            'control c (Copy)
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.C Then

                Try
                    ' {PRTSC} sends the Print Screen key, so Ctrl+C puts a screen image on the
                    ' clipboard rather than copying selected text.
                    SendKeys.Send("{PRTSC}")

                Catch ex As Exception

                End Try
            End If

            'F1 (User's Guide)
            If e.KeyCode = Keys.F1 Then

                Try
                    ' If writing failed, for example because C:\CmFiles does not exist, and no
                    ' earlier copy exists, the PDF is not opened and the site still opens.
                    SaveResources("C:\CmFiles\PelneliaUserGuide.pdf", My.Resources.PelneliaUsersGuide)
                    ' Process.Start with a file path opens the PDF in the application associated
                    ' with .pdf files.
                    If My.Computer.FileSystem.FileExists("C:\CmFiles\PelneliaUserGuide.pdf") Then System.Diagnostics.Process.Start("C:\CmFiles\PelneliaUserGuide.pdf")
                    System.Diagnostics.Process.Start("www.product-site.example")
                Catch ex As Exception
                End Try

            End If

            'F7- DJ PLAY ITEM AFTER-RandomItem after another random
            'Displaylist.
            If e.KeyCode = Keys.F7 AndAlso CPlayer.ViewReprod1.CheckState = CheckState.Checked Then


                If CPlayer.RepeatCB1.Checked Then
                    ' FormatNumber with 0 decimals renders the count with the culture's digit
                    ' grouping, for example 1234 as 1,234, and the next line compares that text.
                    CPlayer.TCount.Text = FormatNumber(CStr(CPlayer.ChordsDJList1.Items.Count), 0)
                    ' This is a string comparison under Option Compare Text. "5" > "0" is True,
                    ' while an empty list writes "0", the test fails and nothing plays.
                    If CPlayer.TCount.Text > "0" Then
                        REVERSEPLAYER.CreatePictureBox1.Enabled = True
                        FOWARDPLAYER.CreatePictureBox1.Enabled = True
                        CPlayer.Unpause1.Enabled = True
                        ' This repeat branch calls player1 without changing ChordsDJList1's
                        ' selection or the SelectionRunning, indexingNum1 and PlayerGroup1 state
                        ' that the other branches update.
                        CPlayer.player1()
                        CPlayer.cmplayer1.Visible = True
                        CPlayer.Unpause1.Enabled = True
                        CPlayer.Unpause1.Visible = False
                        CPlayer.backselec1.Enabled = True
                        CPlayer.fowardselec1.Enabled = True
                        My.Forms.Menu.Unpause.Enabled = True
                        ' In every play path of this handler, CPlayer's Timer1 and Timer7 start
                        ' only after player1 has been called.
                        CPlayer.Timer1.Start()
                        CPlayer.Timer7.Start()

                    End If
                ElseIf CPlayer.randomItems.CheckState = CheckState.Checked Then

                    Dim ind As Integer
                    ind = CPlayer.ChordsDJList1.SelectedIndex
                    ind = CPlayer.ChordsDJList1.SelectedIndex
                    ' Seeding from a new Guid's hash gives each Random its own seed, so generators
                    ' created within the same clock tick do not repeat one sequence.
                    Dim intRNG As New Random(Guid.NewGuid().GetHashCode())
                    Dim TrackCount As Integer = CInt(CStr(CPlayer.ChordsDJList1.Items.Count))
                    ' Next(1, TrackCount + 1) returns 1 to TrackCount, and the next line subtracts
                    ' 1 to get a zero-based index: with 5 items the draw is 1 to 5 and the index 0
                    ' to 4. With an empty list Next returns 1, index 0 does not exist, the set
                    ' throws and the outer Catch ends the handler.
                    CPlayer.randomnum.Text = intRNG.Next(1, TrackCount + 1)
                    ' The random number goes through randomnum.Text and back through CInt, so the
                    ' label shows the one-based pick.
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
                    ' The label gets the selected item's text. indexingNum1 shows the one-based
                    ' position, so index 3 displays 4.
                    CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList1.SelectedItem
                    CPlayer.indexingNum1.Text = CPlayer.ChordsDJList1.SelectedIndex + 1
                    CPlayer.TCount.Text = CPlayer.ChordsDJList1.Items.Count


                    ' Only when PlayerGroup1's height differs from 195 and AutoOpenPlayers is
                    ' checked: Groupdown is hidden, GroupUp is shown and CPlayer's Timer50 is
                    ' enabled.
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
                    ' When neither repeat nor random is checked, the current selection plays as it
                    ' is. The labels are refreshed, and trackPlayer1Notplay also gets the plain,
                    ' unformatted item count.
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
                    ' Unlike TCount, this label receives the count without FormatNumber, so 1234
                    ' stays 1234.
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

            'F6 Play

            If e.KeyCode = Keys.F6 AndAlso CPlayer.ViewReprod1.CheckState <> CheckState.Checked Then

                ' F6 Play needs ViewReprod1 unchecked and F6 Stop below needs it checked, so one
                ' F6 press runs exactly one of them.
                Try
                    ' Also a text comparison: an empty TCount or "0" fails, so F6 plays nothing
                    ' until a non-zero count has been written.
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
                Catch ex As Exception
                End Try
            End If

            'F9 - HIDES PLAYER'S SCREEN REPRODUCTION
            If e.KeyCode = Keys.F9 Then
                ' F9 and F10 only change Visible on the player, its list and PlayerGroup1. No
                ' timer or URL is changed.
                CPlayer.cmplayer1.Visible = False
                CPlayer.ChordsDJList1.Visible = False
                CPlayer.PlayerGroup1.Visible = False

            End If

            'F10 - UNHIDES PLAYER'S SCREEN REPRODUCTION
            If e.KeyCode = Keys.F10 Then
                CPlayer.cmplayer1.Visible = True
                CPlayer.ChordsDJList1.Visible = True
                CPlayer.PlayerGroup1.Visible = True

            End If
            'F5 Previous Selection

            If e.KeyCode = Keys.F5 AndAlso CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                Try
                    ' At the first item the index stays, and player1 plays that item again.
                    If CPlayer.ChordsDJList1.SelectedIndex > 0 Then CPlayer.ChordsDJList1.SelectedIndex = CPlayer.ChordsDJList1.SelectedIndex - 1
                    ' From here the block repeats the same play sequence as F7, then points the
                    ' labels at the new selection.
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


            'F6 Stop
            If e.KeyCode = Keys.F6 AndAlso CPlayer.ViewReprod1.CheckState = CheckState.Checked Then

                Try
                    ' Stop shows playselec1, Pause1 and Unpause1 but disables Unpause1. It halts
                    ' Timer1 and Timer7, zeroes ProgressBar1, and clears the URL of both
                    ' CPlayer.cmplayer1 and CreatePic5.cmplayer1.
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
                Catch ex As Exception
                End Try
            End If

            'F8 - Next Selection
            If e.KeyCode = Keys.F8 AndAlso CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                Try
                    ' At least two items are required. At the last item, index + 1 equals Count
                    ' and the ListBox rejects the set, so the inner Catch skips playing: with 3
                    ' items at index 2, setting 3 fails. With nothing selected (-1), the set moves
                    ' to the first item.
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
                Catch errex As Exception
                End Try
            End If

        Catch ex As Exception

        End Try

    End Sub

#End Region

    ''' <summary>
    ''' Offers every drop effect for file drops only. Other data leaves Effect unchanged.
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
    ''' Same sizing or dragging logic as the form's MouseMove, but e.X and e.Y are in
    ''' CreatePictureBox1's client coordinates. It shares mPrevPos and _mouseDown with the form
    ''' handler.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove

        Try
            If PictureFrameSizer.ChangeFrameSize.Checked = True Then
                If _mouseDown = True Then
                    Me.Width = e.X
                ElseIf e.X >= Me.Width - 3 Then
                    Me.Cursor = Cursors.VSplit
                Else
                    Me.Cursor = Cursors.Default
                End If
                If _mouseDown = True Then
                    Me.Height = e.Y
                ElseIf e.Y >= Me.Height - 3 Then
                    Me.Cursor = Cursors.HSplit
                Else
                    Me.Cursor = Me.Cursor
                End If
            Else
                Dim xy As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
                If e.Button = MouseButtons.Left Then 'left mouse 
                    Me.Cursor = Cursors.Cross
                    Me.Location += xy
                    mPrevPos = e.Location
                    mPrevPos -= xy
                Else 'release
                    mPrevPos = e.Location
                End If
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Each tick first re-reads the interval, then applies whichever of CPlayer's random move and
    ''' size options are checked. Several of them can apply on the same tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Try
            ' The list time is in seconds, for example "5" gives 5000 ms, and takes effect from
            ' the next tick. Non-numeric text, or a value below 1 that the Timer rejects, leaves
            ' the interval as it was and the rest of the tick still runs.
            Try
                Timer1.Interval = CInt(CPlayer.PicListTime13.Text) * 1000
            Catch
            End Try

            Dim xn1 As Integer
            Dim yn1 As Integer
            Dim xp1 As Integer
            Dim yp1 As Integer
            Dim nx As Integer
            Dim ny As Integer

            ' Each generator is seeded from its own Guid hash, so every tick draws a new pattern.
            Dim xr As New System.Random(Guid.NewGuid().GetHashCode())
            Dim yr As New System.Random(Guid.NewGuid().GetHashCode())
            Dim xl As New System.Random(Guid.NewGuid().GetHashCode())
            Dim yl As New System.Random(Guid.NewGuid().GetHashCode())
            Dim widthRnd As New System.Random(Guid.NewGuid().GetHashCode())
            Dim heightRnd As New System.Random(Guid.NewGuid().GetHashCode())

            If CPlayer.PopOutAutoMovmnt.CheckState = CheckState.Checked Then

                xn1 = xr.Next(0, 750)
                yn1 = yr.Next(0, 1024)

                ' xp1 and yp1 hold their default 0 here, so the frame lands at screen X 0 to 749
                ' and Y 0 to 1023, drawn fresh on each tick.
                Me.Location = New Point(xn1 + xp1, yn1 + yp1)
            End If


            If CPlayer.PopOutsWidth.CheckState = CheckState.Checked Then
                Dim wn1 As New System.Random(Guid.NewGuid().GetHashCode())
                Dim wn12 As Integer
                ' Next(0, 1024) gives a width from 0 to 1023 pixels.
                wn12 = wn1.Next(0, 1024)
                Me.Width = wn12

            End If


            If CPlayer.PopOutsHeight.CheckState = CheckState.Checked Then
                Dim hn1 As New System.Random(Guid.NewGuid().GetHashCode())
                Dim hN12 As Integer
                hN12 = hn1.Next(0, 1024)
                Me.Height = hN12


            End If

            If CPlayer.PopOutAutoMoveRsize.CheckState = CheckState.Checked Then

                ' xr and yr are drawn again, so the size uses the next values in their sequences,
                ' not the position values. The width ranges from 0 to 749 and the height from 0 to
                ' 1023.
                nx = xr.Next(0, 750)
                ny = yr.Next(0, 1024)

                Me.Size = New Size(nx, ny + yp1)
            End If


        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Loads only the first dropped path, shrinks it to a 320×240 copy, and frees both the decoded
    ''' original and the image it replaced. If the file cannot be loaded as an image, Load throws
    ''' and the Catch ends the handler before the swap.
    ''' </summary>
    Private Sub CreatePictureBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop

        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim files As String() = CType(e.Data.GetData(DataFormats.FileDrop), String())
                Dim FileNames As String = files(0)
                ' Captured before Load replaces Image, because after that this reference is the
                ' only way to free the previous picture.
                Dim oldImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Load(FileNames)

                Dim size1 As New Size(320, 240)
                ' Bitmap(image, size) draws a scaled copy with its own pixels, so the copy no
                ' longer depends on the loaded image.
                Dim bmp4 As New Bitmap(CreatePictureBox1.Image, size1)
                ' SetResolution only changes the stored dots per inch to 320 horizontal and 240
                ' vertical. The pixel size stays 320×240.
                bmp4.SetResolution(320, 240)
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = bmp4
                ' Disposed only after the PictureBox shows bmp4. Disposing it first would leave
                ' the control painting a freed image.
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
    ''' Two independent actions. A coded play runs on CPlayer when Programming and PictureCollage5
    ''' are checked and TAtextOptInput5 is not empty. Then, if MusicCue is checked, a confirmed
    ''' search selects an entry in CPlayer.CreateListBox5.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick

        Try
            If CPlayer.Programming.CheckState = CheckState.Checked Then
                If CPlayer.PictureCollage5.CheckState = CheckState.Checked Then
                    If CPlayer.TAtextOptInput5.Text <> "" Then
                        CPlayer.TactCodePlay5()
                    End If
                End If

            End If

            If PictureFrameSizer.MusicCue.Checked = True Then
                Try
                    If MessageBox.Show("This action will cue on your Video Sound Design Center." + Chr(13) + Chr(13) + _
                                                     "Would you like to Continue?" + Chr(13) + Chr(13) + _
                                                     "Esta acción programará la selección utilizando el módulo del Centro de Diseño de Sonido y Video." + Chr(13) + Chr(13) + _
                                                     "¿Desea Continuar?", "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        ' SelQty5.Text is converted to a number for the >= 2 test. Non-numeric
                        ' text throws, and the surrounding Catch ends the cue.
                        If CPlayer.SelQty5.Text >= 2 Then
                            Dim Variable As String
                            Variable = InputBox("Enter Selection to Cue for Play." + Chr(13) + Chr(13) + _
                                                "Entrar Selección a Programar para Escuchar.", "Collage Music Cue")
                            If Variable = "" Then Exit Sub
                            CPlayer.search.Text = Variable.ToString
                            ' Last valid index. An empty list gives -1, so the loop body never
                            ' runs, found stays False and the cue ends.
                            Dim listctBox As Integer = CPlayer.CreateListBox5.Items.Count - 1
                            Dim li As Integer
                            Dim srh As String
                            Dim found As Boolean = False
                            For li = 0 To listctBox
                                srh = CPlayer.CreateListBox5.Items(li)

                                ' InStr returns 0 when the text is absent, and any non-zero
                                ' position counts as True. The loop keeps going, so the last
                                ' matching item wins. An empty InputBox would match every item,
                                ' because InStr of "" returns 1, so it ends the cue above.
                                If InStr(srh.ToLower, CPlayer.search.Text.ToLower) Then

                                    CPlayer.CreateListBox5.SelectedIndex = li
                                    found = True
                                End If
                                ' Rewritten on every pass, so after the loop srchnum holds the
                                ' one-based position of the last match.
                                CPlayer.srchnum.Text = CPlayer.CreateListBox5.SelectedIndex + 1

                            Next
                            If Not found Then Exit Sub
                            Try

                                ' After a match, srchnum is that item's one-based position.
                                ' Position 1 keeps index 0, and any other in-range position
                                ' selects the item before the match: a match at index 3 gives "4"
                                ' and selection 2. "-1", a value above Count, or text sorting
                                ' below "-1" selects index 0.
                                If CPlayer.srchnum.Text = "-1" Then
                                    CPlayer.CreateListBox5.SelectedIndex = "0"
                                ElseIf CPlayer.srchnum.Text > CPlayer.CreateListBox5.Items.Count Or CPlayer.srchnum.Text < "-1" Then
                                    CPlayer.CreateListBox5.SelectedIndex = "0"
                                ElseIf CPlayer.srchnum.Text = "1" Then
                                    CPlayer.CreateListBox5.SelectedIndex = "0"
                                Else

                                    CPlayer.CreateListBox5.SelectedIndex = CPlayer.CreateListBox5.SelectedIndex - 1
                                End If

                            Catch
                            End Try
                        Else
                            ' Fewer than two in SelQty5: the user is asked to add selections to
                            ' the list and the cue stops.
                            MsgBox("Enter Selections to the Playlist 5." + Chr(13) + Chr(13) + _
                                                "Entrar Selecciones al Listado 5.", MsgBoxStyle.Information, "Pelnelia")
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
    ''' Same load, scale and dispose sequence as CreatePictureBox1_DragDrop, for files dropped on
    ''' the form itself. Both handlers write CreatePictureBox1.
    ''' </summary>
    Private Sub CreatePic13_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragDrop

        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim files As String() = CType(e.Data.GetData(DataFormats.FileDrop), String())
                Dim FileNames As String = files(0)
                Dim oldImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Load(FileNames)

                Dim size1 As New Size(320, 240)
                Dim bmp4 As New Bitmap(CreatePictureBox1.Image, size1)
                bmp4.SetResolution(320, 240)
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = bmp4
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
    ''' Sets Effect on each move over the form, so file drops stay accepted. Other data leaves
    ''' Effect as it was.
    ''' </summary>
    Private Sub CreatePic13_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragOver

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
    ''' With PopOutPicRbtn checked, starts Timer2 and records the form's left edge and the cursor's
    ''' X, so the ticks can stretch the width toward the pointer. Either resize option also starts
    ''' Timer4, which keeps stepping the border until MouseUp.
    ''' </summary>
    Private Sub Panel1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown

        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Timer2.Start()
                sync()
            End If

            If PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                ' Timer4 starts here even when PopOutPicRbtn is off. MouseUp stops it whatever is
                ' checked.
                Timer4.Start()
            End If

            If PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                Timer4.Start()
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Stops Timer2 and Timer4 on every release, whatever mode started them, and refreshes the X
    ''' snapshot.
    ''' </summary>
    Private Sub Panel1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp

        Try
            Timer2.Stop()
            sync()

            Timer4.Stop()

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Screen X of the form's left edge and of the cursor, captured by sync. Timer2 sets Width to
    ''' their difference.
    ''' </summary>
    Dim alx As Integer
    Dim clx As Integer

    Private Sub sync()

        Try
            alx = Me.Location.X
            clx = Cursor.Position.X

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Width is cursor X minus form left: a form at 200 with the cursor at 650 gives 450. The
    ''' snapshot is taken after the resize, so each tick uses positions read one tick earlier. With
    ''' ResizeIFramesAll checked, the same width goes to every other CreatePic form and to
    ''' PLAYLISTCOLOR.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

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
                CreatePic14.Width = clx - alx
                CreatePic15.Width = clx - alx
                CreatePic16.Width = clx - alx


            End If


        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' After a Yes, the colour picked in ColorDialog1 goes to all four border panels. Their
    ''' background images are cleared first so the new BackColor is not hidden under them. On Cancel
    ''' the dialog is reset, so its next opening starts from the default colour rather than the last
    ''' pick.
    ''' </summary>
    Private Sub Panel2_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDoubleClick

        Try
            If MessageBox.Show("Would you like to change the Frame Color?" + Chr(13) + Chr(13) + Chr(13) + Chr(13) + _
                                   "Desea cambiar el color des Marco?" + Chr(13) + Chr(13), "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                    ColorDialog1.Reset()
                    Exit Sub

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

            Else
                Exit Sub

            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Height counterpart of Panel1_MouseDown: Timer3 and sync2 track the form's top and the
    ''' cursor's Y, and Timer4 starts for either resize option.
    ''' </summary>
    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown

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
    ''' Unlike Panel1_MouseUp, the Y snapshot is refreshed only when PopOutPicRbtn is checked.
    ''' Timer3 and Timer4 stop on every release.
    ''' </summary>
    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp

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
    ''' Screen Y of the form's top and of the cursor, captured by sync2 for Timer3.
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
    ''' Height is cursor Y minus form top: a top of 100 with the cursor at 500 gives 400. The
    ''' snapshot is refreshed after each resize, and ResizeIFramesAll copies the height to every
    ''' other frame.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick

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
                CreatePic14.Height = clxh - alxH
                CreatePic15.Height = clxh - alxH
                CreatePic16.Height = clxh - alxH

            End If


        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Each tick changes the border by 2 pixels: Panel1 and Panel3 by width, Panel2 and Panel4 by
    ''' height. Without ResizeIFramesAll only this form's panels change. With it, the same step
    ''' applies here and to the panels of every other CreatePic form and PLAYLISTCOLOR, for as long
    ''' as a border panel is held.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick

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

            'INDIVIDUAL IF FRAME STATMENTS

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

                CreatePic1.Panel1.Width -= 2
                CreatePic1.Panel2.Height -= 2
                CreatePic1.Panel3.Width -= 2
                CreatePic1.Panel4.Height -= 2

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

                CreatePic1.Panel1.Width += 2
                CreatePic1.Panel2.Height += 2
                CreatePic1.Panel3.Width += 2
                CreatePic1.Panel4.Height += 2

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
    ''' Offers to load new content into whichever of CreatePictureBox1, WebBrowser1 or cmplayer1 is
    ''' docked Fill. It then stores that kind in the PelneliaWebArt flags, so TableLayoutPanel1's
    ''' double-click can restore it. The three Dock tests are separate Ifs, and after
    ''' TableLayoutPanel1_MouseDoubleClick only one of the three is docked Fill.
    ''' </summary>
    Private Sub Panel3_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseDoubleClick

        Try
            If CreatePictureBox1.Dock = DockStyle.Fill Then

                If MessageBox.Show("Would you like to load a Picture?" + Chr(13) + Chr(13) + Chr(13) + _
                                   "Desea cargar una Fotografía?" + Chr(13), "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then

                    Try
                        If OpenFileDialog2.ShowDialog() = DialogResult.Cancel Then
                            OpenFileDialog2.Reset()
                            Exit Try
                        Else
                            ' Title and Multiselect are set after ShowDialog has returned, so they
                            ' apply from the next opening. A Cancel's Reset restores the dialog's
                            ' defaults.
                            OpenFileDialog2.Title = "Pelnelia"
                            OpenFileDialog2.Multiselect = False
                            CreatePictureBox1.Load(OpenFileDialog2.FileName)

                            ' Same 320×240 scaling and resolution values as the drag-and-drop
                            ' path.
                            Dim size1 As New Size(320, 240)
                            Dim bmp4 As New Bitmap(CreatePictureBox1.Image, size1)
                            bmp4.SetResolution(320, 240)
                            CreatePictureBox1.Image = bmp4

                        End If

                    Catch

                    End Try
                    ' Exactly one of the three PelneliaWebArt flags is left True. The
                    ' TableLayoutPanel1 double-click reads them to choose the content. My.Settings
                    ' is application-wide, so the flags are not per frame.
                    My.Settings.PelneliaWebArtPic = True
                    My.Settings.PelneliaWebArtVid = False
                    My.Settings.PelneliaWebArtWeb = False
                    My.Settings.Save()
                End If
            End If


            If WebBrowser1.Dock = DockStyle.Fill Then


                If MessageBox.Show("Would you like to load a Web Page?" + Chr(13) + Chr(13) + Chr(13) + _
                                   "Desea cargar una Página de Internet?" + Chr(13), "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then

                    If MessageBox.Show("Would you like to enter a Web Url Page now?" + Chr(13) + Chr(13) + Chr(13) + _
                                       "Desea entrar una Dirección de la Página de Internet ahora?" + Chr(13), "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then

                        Dim Variable As String
                        Variable = InputBox("Enter the Url Page" + Chr(13) + Chr(13) + _
                                           "Entrar la Dirección de la Página de Internet", "Pelnelia")

                        'TO NAVIGATE TO WEBSITE URL 
                        Me.WebBrowser1.Navigate(Variable.ToString)
                        ' Navigate returns before the page loads. Update only repaints areas of
                        ' the control that are already invalid.
                        Me.WebBrowser1.Update()

                    Else

                        'TO GO BACK TO THE HOME PAGE
                        Me.WebBrowser1.GoHome()
                        Me.WebBrowser1.Update()

                    End If
                    ' The web flags are stored whether a URL was typed or the home page was
                    ' chosen.
                    My.Settings.PelneliaWebArtWeb = True
                    My.Settings.PelneliaWebArtVid = False
                    My.Settings.PelneliaWebArtPic = False
                    My.Settings.Save()
                End If
            End If


            If Me.cmplayer1.Dock = DockStyle.Fill Then
                If MessageBox.Show("Would you like to load a Video?" + Chr(13) + Chr(13) + Chr(13) + _
                    "Desea cargar un Video?" + Chr(13), "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then

                    Try
                        OpenFileDialog1.Multiselect = False
                        OpenFileDialog1.Title = "Open a Music or Video File"
                        If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                            OpenFileDialog1.Reset()
                            Exit Try
                        Else
                            Dim variable As String
                            variable = OpenFileDialog1.FileName
                            Me.cmplayer1.URL = variable
                            ' The volume is copied from CreatePic15's TrackBar1 once, at load
                            ' time. Later moves of that TrackBar do not reach this player through
                            ' this line.
                            Me.cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
                            Me.cmplayer1.Update()
                            Me.cmplayer1.Refresh()
                            Me.cmplayer1.Focus()
                        End If
                    Catch ex As Exception
                    End Try
                    ' Once the user agreed to load a video, the flags are set whatever happened in
                    ' the file dialog, including Cancel.
                    My.Settings.PelneliaWebArtVid = True
                    My.Settings.PelneliaWebArtWeb = False
                    My.Settings.PelneliaWebArtPic = False
                    My.Settings.Save()
                    Me.cmplayer1.Refresh()
                    Me.cmplayer1.Focus()
                End If
            End If



        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Drag-only version of the form's MouseMove, in Panel3's client coordinates and without
    ''' changing the cursor.
    ''' </summary>
    Private Sub Panel3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove

        Try
            Dim xy As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then 'left mouse 

                Me.Location += xy
                mPrevPos = e.Location
                mPrevPos -= xy
            Else 'release
                mPrevPos = e.Location
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Fades out over about 450 ms, waits 500 ms and fades back in with 100 ms steps. It then puts
    ''' TableLayoutPanel1 in place of the content and hides the picture box, browser and player.
    ''' With TransparencyKey set to Black, every pure-black pixel of the form is drawn see-through.
    ''' </summary>
    Private Sub Panel4_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDoubleClick

        Try
            For x2 As Integer = 90 To 10 Step -10
                Me.Opacity = (x2 / 100)
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
            Next

            System.Threading.Thread.Sleep(500)
            Me.AllowTransparency = True
            Me.TransparencyKey = Color.Black

            For x As Double = 0 To 1.1 Step 0.1
                Me.Opacity = (x)
                Me.Refresh()
                System.Threading.Thread.Sleep(100)
            Next
            ' Opacity accepts 0.0 to 1.0 and Windows Forms clamps larger values, so 100 means
            ' fully opaque.
            Me.Opacity = 100
            Me.Visible = True


            ' The PelneliaWebArt flags are left untouched. A later TableLayoutPanel1 double-click
            ' restores the stored mode.
            Me.TableLayoutPanel1.Dock = DockStyle.Fill
            Me.TableLayoutPanel1.Visible = True

            Me.WebBrowser1.Dock = DockStyle.None
            Me.WebBrowser1.Visible = False
            Me.cmplayer1.Dock = DockStyle.None
            Me.cmplayer1.Visible = False
            Me.CreatePictureBox1.Dock = DockStyle.None
            Me.CreatePictureBox1.Visible = False

            Me.AllowTransparency = True
            Me.TransparencyKey = Color.Black

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Drag-only handler for Panel4, sharing mPrevPos with the other drag handlers.
    ''' </summary>
    Private Sub Panel4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseMove

        Try
            Dim xy As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then 'left mouse 

                Me.Location += xy
                mPrevPos = e.Location
                mPrevPos -= xy
            Else 'release
                mPrevPos = e.Location
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' CreatePictureBox1's press and release set _mouseDown only while ChangeFrameSize is checked,
    ''' and both MouseMove handlers read it to resize. down records the press and release when that
    ''' option is off.
    ''' </summary>
    Dim _mouseDown As Boolean = False
    Dim down As Boolean = False

    Private Sub CreatePictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseUp

        Try
            If PictureFrameSizer.ChangeFrameSize.Checked = True Then
                _mouseDown = False
                ' The cursor stays HSplit after release until the next move over the form or
                ' picture box picks a cursor by edge distance.
                Me.Cursor = Cursors.HSplit
            Else
                down = False
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' A press in sizing mode sets _mouseDown. The form and picture box MouseMove handlers then set
    ''' Width and Height from the pointer until the release clears it.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDown

        Try
            If PictureFrameSizer.ChangeFrameSize.Checked = True Then
                _mouseDown = True
                Me.Cursor = Cursors.HSplit
            Else
                down = True
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub GenerateSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenerateSearch.Click
        Try
            If WebPage.Text = "" Then
                MsgBox("Enter a Page" + Chr(13) + _
                                "Entrar una Página", MsgBoxStyle.Information, "Pelnelia")
                Exit Sub

            Else
                ' Fades out in nine 100 ms steps, about 900 ms, before full opacity is restored
                ' below.
                For x2 As Integer = 90 To 10 Step -10
                    Me.Opacity = (x2 / 100)
                    Me.Refresh()
                    System.Threading.Thread.Sleep(100)

                Next

                Me.Opacity = 100
                Dim WebC As String = WebPage.Text
                ' Replace removes every space, inner ones as well as outer ones.
                Dim nwebC As String = WebC.Replace(" ", "")
                Dim pwebC As String
                pwebC = nwebC.Trim(" "c)

                Dim search As String = ToLookFor.Text
                Dim nsearch As String = search.Replace(" ", "")
                Dim psearch As String
                psearch = nsearch.Trim(" "c)

                Dim sp As Object

                ' Late-bound COM call to the Windows speech voice, which compiles only with Option
                ' Strict Off. If the object cannot be created or Speak throws, the Catch opens the
                ' product site instead of the built address.
                sp = CreateObject("SAPI.spvoice")
                sp.Speak(psearch)

                Dim webB, webAll, webD, webE As String
                Dim webC2 As String

                webB = pwebC
                webD = "http://"
                webE = ".com/"

                webC2 = psearch


                webAll = webD + webB + webE + webC2

                If webAll.Contains("http://.com") Then
                    Process.Start("http://www.product-site.example")
                Else
                    Process.Start(webAll)
                    Exit Sub
                End If
            End If

        Catch ex As Exception

            Process.Start("http://www.product-site.example")

        End Try

    End Sub

    Private Sub WebPage_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WebPage.KeyPress

    End Sub

    Private Sub ToLookFor_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ToLookFor.KeyPress

    End Sub

    ''' <summary>
    ''' Fades out, pauses and fades in, then restores the content chosen by the flags in the order
    ''' picture, web, video. With no flag set, TableLayoutPanel1 keeps filling the form and the
    ''' border panels are hidden. Any exception falls back to WebBrowser1 at its home page.
    ''' </summary>
    Private Sub TableLayoutPanel1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TableLayoutPanel1.MouseDoubleClick

        Try
            For x2 As Integer = 90 To 10 Step -10
                Me.Opacity = (x2 / 100)
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
            Next

            ' Opacity 0 after the fade-out keeps the window invisible during the 500 ms pause.
            Me.Opacity = 0
            System.Threading.Thread.Sleep(500)
            For x As Double = 0 To 1.1 Step 0.1
                Me.Opacity = (x)
                Me.Refresh()
                System.Threading.Thread.Sleep(100)

            Next
            Me.Opacity = 100
            Me.Visible = True

            If My.Settings.PelneliaWebArtPic = True Then
                Me.TableLayoutPanel1.Visible = False
                Me.TableLayoutPanel1.Dock = DockStyle.None
                Me.CreatePictureBox1.Dock = DockStyle.Fill
                Me.CreatePictureBox1.Visible = True
                Me.Panel1.Visible = True
                Me.Panel2.Visible = True
                Me.Panel3.Visible = True
                Me.Panel4.Visible = True

            ElseIf My.Settings.PelneliaWebArtWeb = True Then
                Me.TableLayoutPanel1.Visible = False
                Me.TableLayoutPanel1.Dock = DockStyle.None
                Me.WebBrowser1.Dock = DockStyle.Fill
                Me.WebBrowser1.Visible = True
                Me.Panel1.Visible = True
                Me.Panel2.Visible = True
                Me.Panel3.Visible = True
                Me.Panel4.Visible = True

            ElseIf My.Settings.PelneliaWebArtVid = True Then
                Me.TableLayoutPanel1.Visible = False
                Me.TableLayoutPanel1.Dock = DockStyle.None
                Me.cmplayer1.Dock = DockStyle.Fill
                Me.cmplayer1.Visible = True
                Me.Panel1.Visible = True
                Me.Panel2.Visible = True
                Me.Panel3.Visible = True
                Me.Panel4.Visible = True

            Else
                ' No flag set: the panel fills the form, and every content control and border
                ' panel is hidden.
                Me.TableLayoutPanel1.Dock = DockStyle.Fill
                Me.TableLayoutPanel1.Visible = True

                Me.WebBrowser1.Dock = DockStyle.None
                Me.WebBrowser1.Visible = False
                Me.cmplayer1.Dock = DockStyle.None
                Me.cmplayer1.Visible = False
                Me.CreatePictureBox1.Dock = DockStyle.None
                Me.CreatePictureBox1.Visible = False
                Me.Panel1.Visible = False
                Me.Panel2.Visible = False
                Me.Panel3.Visible = False
                Me.Panel4.Visible = False

            End If


        Catch ex As Exception

            'TO GO BACK TO THE HOME PAGE
            Me.TableLayoutPanel1.Dock = DockStyle.None
            ' Fallback after any failure above: the browser is shown at its home page, whatever
            ' the flags hold.
            Me.TableLayoutPanel1.Visible = False
            Me.WebBrowser1.Dock = DockStyle.Fill
            Me.WebBrowser1.Visible = True
            Me.WebBrowser1.GoHome()
            Me.WebBrowser1.Update()

        End Try

    End Sub
    ''' <summary>
    ''' Lets the user drag the frame by TableLayoutPanel1, using the same anchor arithmetic as the
    ''' form handler.
    ''' </summary>
    Private Sub TableLayoutPanel1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TableLayoutPanel1.MouseMove

        Try
            Dim xy As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then 'left mouse 
                Me.Location += xy
                mPrevPos = e.Location
                mPrevPos -= xy
            Else 'release
                mPrevPos = e.Location
            End If

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Cancel is set True before any test, so every request to open a new window is refused. The
    ''' later checks only exit with that same value.
    ''' </summary>
    Private Sub WebBrowser1_NewWindow(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles WebBrowser1.NewWindow

        Try
            e.Cancel = True
            If WebBrowser1.ReadyState <> WebBrowserReadyState.Complete Then
                e.Cancel = True
                Exit Sub
            End If

            If WebBrowser1.IsBusy = True Then
                e.Cancel = True
                Exit Sub

            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Acts only once cmplayer1 has stopped. With RepeatVid4 checked it replays the file stored in
    ''' soundsel4. Otherwise it plays a random ListBox4 entry, and if the list is empty it turns off
    ''' Timer5 and PelneliaSelect.Timer9 and hides the player, so playback ends there.
    ''' </summary>
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick

        Try

            If cmplayer1.playState = WMPLib.WMPPlayState.wmppsStopped Then

                'FREE VIDEO PLAY REPEAT
                If PelneliaSelect.RepeatVid4.CheckState = CheckState.Checked Then
                    ' soundsel4 is read from My.Settings on each stop, so the repeat follows any
                    ' later change to that setting.
                    cmplayer1.URL = My.Settings.soundsel4

                    cmplayer1.Visible = True
                ElseIf PlayerControl.ListBox4.Items.Count > 0 Then
                    Dim varS As Integer
                    Dim ranS As New Random(Guid.NewGuid().GetHashCode())
                    ' Next(0, Count) gives 0 to Count minus 1, so with 4 entries any index from 0
                    ' to 3 can come up, including the one just played.
                    varS = ranS.Next(0, PlayerControl.ListBox4.Items.Count)

                    PlayerControl.ListBox4.SelectedIndex = varS
                    cmplayer1.URL = PlayerControl.ListBox4.SelectedItem

                    cmplayer1.Visible = True
                Else
                    ' Timer5 disables itself here, so no further stop checks run until something
                    ' enables it again.
                    Timer5.Enabled = False
                    cmplayer1.Visible = False
                    PelneliaSelect.Timer9.Enabled = False
                End If

            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' On a media error, picks another ListBox4 entry at random. The upper bound comes from
    ''' ListBLabel4's text, converted implicitly: "4" gives indexes 0 to 3. If the text is not a
    ''' number, or is larger than the item count, the conversion or the SelectedIndex set throws and
    ''' the Catch leaves the player as it was.
    ''' </summary>
    Private Sub cmplayer1_MediaError(ByVal sender As System.Object, ByVal e As AxWMPLib._WMPOCXEvents_MediaErrorEvent) Handles cmplayer1.MediaError

        Try
            Dim Var As Integer
            Dim Ran As New Random(Guid.NewGuid().GetHashCode())
            Var = Ran.Next(0, PlayerControl.ListBLabel4.Text)

            PlayerControl.ListBox4.SelectedIndex = Var
            cmplayer1.URL = PlayerControl.ListBox4.SelectedItem

            cmplayer1.Visible = True

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Same refusal logic as WebBrowser1_NewWindow, written for the ActiveX browser's NewWindow2
    ''' event and reading WebBrowser1's state. It has no Handles clause, so it runs only where a
    ''' handler is attached to it.
    ''' </summary>
    Private Sub AxWebBrowser1_NewWindow2(ByVal sender As System.Object, ByVal e As AxSHDocVw.DWebBrowserEvents2_NewWindow2Event)

        Try
            e.cancel = True
            If WebBrowser1.ReadyState <> WebBrowserReadyState.Complete Then
                e.cancel = True
                Exit Sub
            End If

            If WebBrowser1.IsBusy = True Then
                e.cancel = True
                Exit Sub

            End If

        Catch ex As Exception

        End Try
    End Sub
End Class

' Drives a small picture window that takes a dropped image file, scales it to 320 by 240 and can
' be dragged by its picture box or by Panel3 and Panel4. Its key handler is a shortcut layer over
' the CPlayer form, selecting, playing, stopping, stepping and hiding playlist items through that
' form's controls and timers. Mouse down on Panel1 or Panel2 starts timers that resize this
' window, and with ResizeIFramesAll checked a fixed set of other windows too, so it follows the
' cursor; the positions come from sync and sync2, and mouse up stops the timers. Double-clicking
' the picture fades this window out, restores the main set of windows and closes the widget
' windows. Each handler swallows its exceptions, so a failing step silently skips the rest of its
' enclosing Try block, and string comparisons in this file follow Option Compare Text.
Option Compare Text

Public Class CreatePic19
    ''' <summary>
    ''' Casts the object to a byte array and writes it to filepath, replacing any existing file
    ''' because append is False. Any failure, such as an object that is not a byte array, a missing
    ''' folder or a locked file, is swallowed, so a caller can only tell that it worked by checking
    ''' the file afterwards, as the F1 shortcut does.
    ''' </summary>
    Public Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        Try
            Dim data As Byte() = CType(file, Byte())
            My.Computer.FileSystem.WriteAllBytes(filepath, data, False)
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Last cursor point, in the client coordinates of whichever control reported it, used as the
    ''' grab point by the three MouseMove drag handlers. It is shared, so any move without the left
    ''' button over one of those controls resets it to that control's coordinates.
    ''' </summary>
    Public mPrevPos As New Point
    Private _mouseDown As Boolean = False
    ''' <summary>
    ''' Allows a drop only when the data carries file paths; for any other data the effect keeps its
    ''' default of none, so DragDrop is not raised for it.
    ''' </summary>
    Private Sub CreatePictureBox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragEnter
        'ACEPTA ARCHIVOS SOLTADOS.
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Ctrl is read from the live keyboard state rather than from e. The key blocks are tested one
    ''' after another, so a key runs every block whose key code and CPlayer view condition both fit.
    ''' </summary>
    Private Sub CreatePic19_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            'KEY DOWN SHORTCUTS
            ''********************************************************************************
            If My.Computer.Keyboard.CtrlKeyDown AndAlso e.KeyCode = Keys.T Then
                ' Ctrl+T shows this form and sets it to normal window state, which undoes a
                ' minimize or a maximize.
                Try
                    PelneliaSelect.Show()
                    PelneliaSelect.WindowState = FormWindowState.Normal
                Catch
                End Try
            End If

            ' Ctrl+Q clears the LoadScreen setting before closing CPlayer and then the Menu form;
            ' if closing CPlayer throws, the Menu form stays open.
            If My.Computer.Keyboard.CtrlKeyDown AndAlso e.KeyCode = Keys.Q Then
                Try
                    My.Settings.LoadScreen = Nothing
                    CPlayer.Close()
                    My.Forms.Menu.Close()
                Catch
                End Try
            End If

            ' Ctrl+C copies nothing itself; it queues a Print Screen key press through SendKeys.
            If My.Computer.Keyboard.CtrlKeyDown AndAlso e.KeyCode = Keys.C Then
                Try
                    SendKeys.Send("{PRTSC}")
                Catch
                End Try
            End If

            ' F1 first extracts the guide resource to a fixed path. Because SaveResources hides
            ' failures, the file is opened only if it exists, while the web address is opened
            ' either way.
            If e.KeyCode = Keys.F1 Then
                Try
                    SaveResources("C:\CmFiles\PelneliaUserGuide.pdf", My.Resources.PelneliaUsersGuide)
                    If My.Computer.FileSystem.FileExists("C:\CmFiles\PelneliaUserGuide.pdf") Then System.Diagnostics.Process.Start("C:\CmFiles\PelneliaUserGuide.pdf")
                    System.Diagnostics.Process.Start("www.productsite.example")
                Catch
                End Try
            End If

            ' F7 is handled only in this block, with the playlist view checked, and one key
            ' press runs one of its branches.
            If e.KeyCode = Keys.F7 AndAlso CPlayer.ViewReprod1.CheckState = CheckState.Checked Then

                ' Repeat on. FormatNumber groups digits by culture, so 1234 items can show as
                ' 1,234, and the test below compares that text with "0" as strings. An empty list
                ' gives "0", which fails the test, so nothing starts.
                If CPlayer.RepeatCB1.Checked = True Then
                    CPlayer.TCount.Text = FormatNumber(CPlayer.ChordsDJList1.Items.Count, 0)
                    If CPlayer.TCount.Text > "0" Then
                        ' This enable, play and show sequence recurs in each play path of the
                        ' handler. The F6 stop block reverses part of it by showing Unpause1 and
                        ' the play buttons again and stopping Timer1 and Timer7.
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
                    Dim tAnt As Integer = CPlayer.ChordsDJList1.SelectedIndex
                    tAnt = CPlayer.ChordsDJList1.SelectedIndex
                    ' Seeding from a new Guid's hash gives each press its own seed. Next(1, count
                    ' + 1) yields 1 through count, so with 5 items the text holds 1 to 5 and the
                    ' index set below is 0 to 4.
                    Dim generater1 = New Random(Guid.NewGuid().GetHashCode())
                    Dim varran1 As Integer =
                    (CPlayer.ChordsDJList1.Items.Count)
                    CPlayer.randomnum.Text = generater1.Next(1, varran1 + 1)
                    ' The text is converted back to a number implicitly. With an empty list
                    ' Next(1, 1) returns 1, setting index 0 throws, and the outer catch ends the
                    ' handler before anything plays.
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
                    ' Mirrors the new selection into the status labels: the item text, its
                    ' one-based position and the total count.
                    CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList1.SelectedItem
                    CPlayer.indexingNum1.Text = CPlayer.ChordsDJList1.SelectedIndex + 1
                    CPlayer.TCount.Text = CPlayer.ChordsDJList1.Items.Count
                    ' This runs only when PlayerGroup1 is not 195 high and AutoOpenPlayers is
                    ' checked. It hides Groupdown, shows GroupUp and enables Timer50; at a height
                    ' of 195 the group is left as it is.
                    If CPlayer.PlayerGroup1.Height <> 195 AndAlso CPlayer.AutoOpenPlayers.Checked = True Then
                        CPlayer.Groupdown.Visible = False
                        CPlayer.Timer50.Enabled = True
                        CPlayer.GroupUp.Visible = True
                    End If
                    CPlayer.Timer1.Start()
                    CPlayer.Timer7.Start()
                Else
                    ' Neither repeat nor shuffle: plays whichever item is already selected, with
                    ' no change of index.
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
                    ' Unlike TCount, this label gets the raw count without number formatting.
                    CPlayer.trackPlayer1Notplay.Text = CPlayer.ChordsDJList1.Items.Count


                    If CPlayer.PlayerGroup1.Height <> 195 AndAlso CPlayer.AutoOpenPlayers.Checked = True Then
                        CPlayer.Groupdown.Visible = False
                        CPlayer.Timer50.Enabled = True
                        CPlayer.GroupUp.Visible = True
                    End If
                    CPlayer.Timer1.Start()
                    CPlayer.Timer7.Start()
                End If

            End If

            ' F6 with the playlist view unchecked resumes playback without changing the selection
            ' or the labels. It does so only when TCount's text sorts above "0" in text order: "3"
            ' passes and "0" fails.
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
                End Try
            End If

            ' F9 hides and F10 shows the same three CPlayer controls; playback is not touched.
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
                End Try
            End If

            ' With the view checked, F6 runs only this block, which stops the timers and clears
            ' both player URLs.
            If e.KeyCode = Keys.F6 AndAlso CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                Try
                    CPlayer.playselec1.Visible = True
                    CPlayer.Pause1.Visible = True
                    CPlayer.Unpause1.Visible = True
                    CPlayer.Unpause1.Enabled = False
                    CPlayer.Timer1.Stop()
                    CPlayer.Timer7.Stop()
                    ' The progress bar goes back to 0 only after both timers are stopped, and the
                    ' URL is cleared on both cmplayer1 controls, the one in CPlayer and the one in
                    ' CreatePic5.
                    CPlayer.ProgressBar1.Value = 0

                    CPlayer.cmplayer1.URL = ""
                    CreatePic5.cmplayer1.URL = ""
                    My.Forms.Menu.Unpause.Enabled = True

                Catch
                End Try
            End If

            If e.KeyCode = Keys.F8 AndAlso CPlayer.ViewReprod1.CheckState = CheckState.Checked Then

                Try
                    ' Steps to the next item only when the list has more than one item. At the
                    ' last index, for example index 2 of 3, setting index 3 throws and the inner
                    ' catch skips playback and the label updates. With nothing selected, index -1
                    ' becomes 0 and the first item plays.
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
            ''********************************************************************************
            ''END OF KEYDOWN
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shrinks this window to 39 by 36, turns on drop support for the picture box and gives
    ''' CPlayer, its list and its player group fixed positions and sizes. It also sets CPlayer and
    ''' three CreatePic windows to normal state. A failure at any step leaves the later steps
    ''' undone.
    ''' </summary>
    Private Sub CreatePic19_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try
            Me.AllowTransparency = True
            CreatePictureBox1.AllowDrop = True
            Me.Size = New Size(39, 36)
            CPlayer.Location = New Point(322, 20)
            CPlayer.PlayerGroup1.Location = New Point(0, 291)
            CPlayer.ChordsDJList1.Location = New Point(0, 0)
            CPlayer.ChordsDJList1.Size = New Size(363, 287)
            CPlayer.Size = New Size(317, 772)
            CPlayer.WindowState = FormWindowState.Normal
            CreatePic2.WindowState = FormWindowState.Normal
            CreatePic3.WindowState = FormWindowState.Normal
            CreatePic4.WindowState = FormWindowState.Normal

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Uses only the first dropped path. The file is loaded into the picture box and copied into a
    ''' new 320 by 240 bitmap. The loaded image is disposed only after that copy exists and the box
    ''' shows it, since disposing it first would leave the Bitmap constructor nothing to read.
    ''' </summary>
    Private Sub CreatePictureBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop
        'ACEPTA ARCHIVOS SOLTADOS. SE CREAN NUEVAS FAVORITAS.
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim MyFiles() As String
                Dim MyFile As String
                'ACEPTA UN SOLO ARCHIVO.
                MyFiles = e.Data.GetData(DataFormats.FileDrop)
                MyFile = MyFiles(0)
                ' Holds on to the image shown before the drop, so it can be disposed once it has
                ' been replaced.
                Dim oldImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Load(MyFile)
                'CREATE IMAGE
                Dim Size1 As Size = New Size(320, 240)
                Dim bmp1 = New Bitmap(CreatePictureBox1.Image, Size1)
                ' SetResolution changes only the DPI stored in the bitmap, here 320 by 240; the
                ' pixel size stays 320 by 240.
                bmp1.SetResolution(320, 240)
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = bmp1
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
    ''' Fades opacity from 0.9 down to 0.1 in nine steps of 0.1, sleeping 100 ms at each step on the
    ''' UI thread, so the window blocks for about 0.9 seconds. Refresh forces a repaint at each
    ''' step, because the blocked message loop would not paint on its own.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick
        Try
            Dim intI As Integer
            For intI = 90 To 10 Step -10
                Me.Opacity = (intI / 100)
                Me.Refresh()
                System.Threading.Thread.Sleep(100)
            Next intI
            ' Returns to full opacity before the window set changes; an Opacity value above 1 is
            ' treated as fully opaque.
            Me.Opacity = 100
            CPlayer.Visible = True
            CreatePic1.Visible = True
            CreatePic2.Visible = True
            CreatePic3.Visible = True
            CreatePic4.Visible = True
            CreatePic5.Visible = True
            CreatePic6.Visible = True
            CreatePic7.Visible = True
            CreatePic8.Visible = True
            CreatePic9.Visible = True
            CreatePic12.Visible = True
            CreatePic13.Visible = True
            CreatePic14.Visible = True
            CreatePic15.Visible = True
            CreatePic16.Visible = True
            PLAYLISTCOLOR.Close()
            CreatePic17.Close()
            CreatePic18.Close()
            ' Me.Close does not leave this handler, so the closes and settings below still run
            ' after this window starts closing.
            Me.Close()
            CreatePic20.Close()
            CreatePic21.Close()
            CreatePic22.Close()
            CreatePic23.Close()
            CreatePic24.Close()
            CreatePic26.Close()
            FaceCMLogo.Close()
            LornerixLogo.Close()
            AlronexLogo.Close()
            MediaLinksLogo.Close()
            VoiceWidget.Close()
            SocialMedias.Close()
            PelneliaRunner.Close()
            PLAY.Close()
            STOPLAYER.Close()
            FOWARDPLAYER.Close()
            REVERSEPLAYER.Close()
            ANIMALS.Close()
            NEWS.Close()
            SPORTS.Close()
            EDUCATION.Close()
            TimeConfig.Close()
            FOOD.Close()
            BIBLE.Close()
            ViewSelector.Close()
            Msg.Close()

            ' Each CreateText window and its Text1 control are made visible separately.
            CreateText1.Visible = True
            CreateText2.Visible = True
            CreateText3.Visible = True
            CreateText4.Visible = True
            CreateText5.Visible = True
            CreateText6.Visible = True
            CreateText7.Visible = True
            CreateText8.Visible = True
            CreateText16.Visible = True
            CreateText1.Text1.Visible = True
            CreateText2.Text1.Visible = True
            CreateText3.Text1.Visible = True
            CreateText4.Text1.Visible = True
            CreateText5.Text1.Visible = True
            CreateText6.Text1.Visible = True
            CreateText7.Text1.Visible = True
            CreateText8.Text1.Visible = True
            CreateText16.Text1.Visible = True
            PelneliaSelect.Visible = True
            ' Marks the widget windows as topmost, including several that were closed just above.
            Me.TopMost = True
            CreatePic18.TopMost = True
            CreatePic20.TopMost = True
            Msg.TopMost = True
            CreatePic21.TopMost = True
            CreatePic22.TopMost = True
            CreatePic23.TopMost = True
            CreatePic24.TopMost = True
            CreatePic26.TopMost = True
            FaceCMLogo.TopMost = True
            LornerixLogo.TopMost = True
            AlronexLogo.TopMost = True
            MediaLinksLogo.TopMost = True
            VoiceWidget.TopMost = True
            SocialMedias.TopMost = True
            PelneliaRunner.TopMost = True
            PLAY.TopMost = True
            STOPLAYER.TopMost = True
            FOWARDPLAYER.TopMost = True
            REVERSEPLAYER.TopMost = True
            ANIMALS.TopMost = True
            NEWS.TopMost = True
            SPORTS.TopMost = True
            EDUCATION.TopMost = True
            FOOD.TopMost = True
            BIBLE.TopMost = True
            ViewSelector.TopMost = True
            TimeConfig.TopMost = True
            ' Unchecks FacelinksView and then minimizes the form that was made visible above.
            ' CreatePic1's Timer247 starts before the windows are set to normal state, and
            ' CreatePic18's Timer5 stops last.
            PelneliaSelect.FacelinksView.CheckState = CheckState.Unchecked

            PelneliaSelect.WindowState = FormWindowState.Minimized
            CreatePic1.CreatePictureBox1.Visible = True
            CreatePic1.Timer247.Start()
            CreatePic12.CreatePictureBox1.Visible = True
            CPlayer.WindowState = FormWindowState.Normal
            CreatePic4.WindowState = FormWindowState.Normal
            CreatePic1.WindowState = FormWindowState.Normal
            CreatePic5.WindowState = FormWindowState.Normal
            CreatePic12.WindowState = FormWindowState.Normal
            CreatePic6.WindowState = FormWindowState.Normal
            CreatePic7.WindowState = FormWindowState.Normal
            CreatePic8.WindowState = FormWindowState.Normal
            CreatePic9.WindowState = FormWindowState.Normal
            CreatePic13.WindowState = FormWindowState.Normal
            CreatePic14.WindowState = FormWindowState.Normal
            CreatePic15.WindowState = FormWindowState.Normal
            CreatePic16.WindowState = FormWindowState.Normal
            CreateText1.WindowState = FormWindowState.Normal
            CreateText2.WindowState = FormWindowState.Normal
            CreateText3.WindowState = FormWindowState.Normal
            CreateText4.WindowState = FormWindowState.Normal
            CreateText5.WindowState = FormWindowState.Normal
            CreateText6.WindowState = FormWindowState.Normal
            CreateText7.WindowState = FormWindowState.Normal
            CreateText8.WindowState = FormWindowState.Normal
            CreateText16.WindowState = FormWindowState.Normal
            CreatePic18.Timer5.Stop()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Drags the window with the left button. Say the grab point is (10, 10) and the cursor is
    ''' reported at (15, 12): the delta is (5, 2) and the window moves by (5, 2). mPrevPos becomes
    ''' (15, 12) minus (5, 2), which is (10, 10) again, because after the move the cursor sits at
    ''' the grab point once more. Without the left button the grab point simply follows the cursor.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Try
            Dim mDelta = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Cursor = Cursors.Cross
                Me.Location += mDelta
                mPrevPos = e.Location - mDelta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' alx holds the window's left edge and clx the cursor's screen X, both captured by sync; their
    ''' difference is the width that Timer2 applies.
    ''' </summary>
    Dim alx As Integer
    Dim clx As Integer

    ''' <summary>
    ''' Each tick sets the width from the values of the previous sync and then captures them again,
    ''' so the width trails the cursor by one tick. For example, a left edge at 300 and a cursor at
    ''' 620 give a width of 320. With ResizeIFramesAll checked, the same width goes to a fixed list
    ''' of other windows.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try


            Me.Width = clx - alx
            Me.sync()
            If PictureFrameSizer.ResizeIFramesAll.Checked = True Then
                CreatePic1.Width = clx - alx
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
                CreatePic15.Width = clx - alx
                CreatePic16.Width = clx - alx
            End If
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Vertical counterparts of alx and clx, captured by sync2 for Timer3.
    ''' </summary>
    Dim alxH As Integer
    Dim clxh As Integer
    Dim down As Boolean = False

    ''' <summary>
    ''' Works like Timer2 but for height: the cursor's screen Y minus the window's top, both from
    ''' the previous sync2. For example, a top at 100 and a cursor at 340 give a height of 240.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Try
            Me.Height = clxh - alxH
            Me.sync2()
            If PictureFrameSizer.ResizeIFramesAll.Checked = True Then
                CreatePic1.Height = clxh - alxH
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
                CreatePic15.Height = clxh - alxH
                CreatePic16.Height = clxh - alxH
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each tick grows or shrinks the four border panels by 2 pixels, Panel1 and Panel3 in width
    ''' and Panel2 and Panel4 in height, so ten ticks change each one by 20. Without
    ''' ResizeIFramesAll only this window's panels change; with it, the same change is made on a
    ''' fixed list of other windows as well.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer4.Tick

        Try
            ' The first two tests need ResizeIFramesAll unchecked and the last two need it
            ' checked. So for a given direction, this window's panels change exactly once per
            ' tick.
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
                CreatePic1.Panel1.Width -= 2
                CreatePic1.Panel2.Height -= 2
                CreatePic1.Panel3.Width -= 2
                CreatePic1.Panel4.Height -= 2

                Panel1.Width -= 2
                Panel2.Height -= 2
                Panel3.Width -= 2
                Panel4.Height -= 2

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

                CreatePic1.Panel1.Width += 2
                CreatePic1.Panel2.Height += 2
                CreatePic1.Panel3.Width += 2
                CreatePic1.Panel4.Height += 2

                Panel1.Width += 2
                Panel2.Height += 2
                Panel3.Width += 2
                Panel4.Height += 2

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
    ''' With PopOutPicRbtn checked, this starts Timer3 and captures the starting top edge and cursor
    ''' Y with sync2, so the first tick has values to use. Either resize option also starts Timer4.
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
    ''' Stops both timers. sync2 runs again only in pop-out mode, and refreshes the captured values
    ''' after the last tick.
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
    ''' Horizontal counterpart of Panel2's mouse down, using Timer2 and sync.
    ''' </summary>
    Private Sub Panel1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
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
    ''' Unlike Panel2's mouse up, sync runs here whichever option is checked.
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
    ''' Cancel resets the dialog, which sets its Color back to the default, and leaves the panels as
    ''' they are.
    ''' </summary>
    Private Sub Panel4_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDoubleClick
        Try
            If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                ColorDialog1.Reset()
                Return
            Else
                Panel1.BackgroundImage = Nothing
                Panel2.BackgroundImage = Nothing
                Panel3.BackgroundImage = Nothing
                Panel4.BackgroundImage = Nothing
                'ESTO ES PARA HACER VISIBLE LA SELECCION DE COLOR DEL USUARIO PARA LAS OPCIONES QUE REQUIEREN MOVERSE.
                Panel1.BackColor = ColorDialog1.Color
                Panel2.BackColor = ColorDialog1.Color
                Panel3.BackColor = ColorDialog1.Color
                Panel4.BackColor = ColorDialog1.Color
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same drag logic as the picture box and shares mPrevPos with it, but leaves the
    ''' cursor as it is.
    ''' </summary>
    Private Sub Panel3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove
        Try
            Dim mDelta = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += mDelta
                mPrevPos = e.Location - mDelta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Same drag logic as Panel3, with the same shared grab point.
    ''' </summary>
    Private Sub Panel4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseMove
        Try
            Dim mDelta = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += mDelta
                mPrevPos = e.Location - mDelta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' For a top-level window, Location is in screen coordinates, as Cursor.Position is, so clx
    ''' minus alx is the distance from the window's left edge to the cursor.
    ''' </summary>
    Private Sub sync()
        Try
            alx = Me.Location.X
            clx = Windows.Forms.Cursor.Position.X
        Catch : End Try
    End Sub

    ''' <summary>
    ''' Vertical counterpart of sync. It is public, so other code can also refresh the captured top
    ''' edge and cursor Y.
    ''' </summary>
    Public Sub sync2()
        Try
            alxH = Me.Location.Y
            clxh = Windows.Forms.Cursor.Position.Y
        Catch : End Try
    End Sub
End Class

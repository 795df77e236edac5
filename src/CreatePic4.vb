' A form that fades in on load and out on close, picks a background picture and shows a picture
' file dropped onto it, scaled to 320 by 240. It chooses the background by downloading one when a
' network is available, and otherwise picks one of seven built-in borders at random. Left-drags on
' the form or its picture box move this window together with a set of sibling forms; when
' PictureFrameSizer.ChangeFrameSize is checked, the same mouse moves resize the window instead.
' Holding a button on the edge panels starts timers that resize the window, or thicken and thin
' the edge panels, until the button is released. Function keys and Ctrl shortcuts drive playback
' on CPlayer, and Timer1 can move and resize the window at random. Handlers share state through
' mPrevPos, _mouseDown and the Sync field pairs, and a MouseDown must fill those pairs before the
' matching timer reads them; Option Compare Text makes string comparisons such as TCount.Text >
' "0" text comparisons that ignore case.
Option Compare Text
Imports System.IO
Imports System.Net
Public Class CreatePic4
    ''' <summary>
    ''' Grab point shared by the drag handlers of the form, the picture box and Panel3/Panel4, in
    ''' client coordinates of whichever control raised the last MouseMove. Each handler re-anchors
    ''' it to the cursor while no left button is held, so a drag is measured from where the button
    ''' went down.
    ''' </summary>
    Public mPrevPos As Point = New Point

    ''' <summary>
    ''' Set and cleared by the picture box MouseDown/MouseUp only while ChangeFrameSize is checked.
    ''' Both MouseMove handlers read it to choose between resizing and just showing a resize cursor.
    ''' </summary>
    Private _mouseDown As Boolean = False

    ''' <summary>
    ''' Paints all four edge panels one solid colour; any exception is swallowed.
    ''' </summary>
    Private Sub pcolors()
        Try
            Me.Panel1.BackColor = Color.DimGray
            Me.Panel2.BackColor = Color.DimGray
            Me.Panel3.BackColor = Color.DimGray
            Me.Panel4.BackColor = Color.DimGray

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Counterpart of pcolors that paints the same four panels a second colour, so calling one or
    ''' the other switches the look of the frame edge.
    ''' </summary>
    Private Sub pcolorsTrans()
        Try
            Me.Panel1.BackColor = Color.BurlyWood
            Me.Panel2.BackColor = Color.BurlyWood
            Me.Panel3.BackColor = Color.BurlyWood
            Me.Panel4.BackColor = Color.BurlyWood
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' If file is not a byte array, the cast throws and nothing is written.
    ''' </summary>
    Sub SaveResources(filepath As String, file As Object)
        Try
            Dim data() As Byte = file
            ' False means overwrite: an existing file at filepath is replaced, not appended to.
            My.Computer.FileSystem.WriteAllBytes(filepath, data, False)

        Catch
        End Try
    End Sub



    ''' <summary>
    ''' Fades out before the close goes on. Opacity steps 0.9, 0.8 … 0.1 with 50 ms sleeps, nine
    ''' steps and about 450 ms during which the UI thread handles no messages, which is why each
    ''' step forces a Refresh.
    ''' </summary>
    Private Sub CreatePic4_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing


        'Fade Out
        Try
            Dim op As Integer = 90
            Do
                Me.Opacity = op / 100
                Me.Refresh()
                Threading.Thread.Sleep(50)
                op += -10
            Loop Until op < 10
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Two modes: with ChangeFrameSize checked, mouse moves resize this window; otherwise a
    ''' left-button drag moves it and the sibling forms by the same amount.
    ''' </summary>
    Private Sub CreatePic4_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try
            If PictureFrameSizer.ChangeFrameSize.Checked = True Then

                If _mouseDown Then
                    ' e.X is in this form's client coordinates, so the right edge follows the
                    ' cursor. For example, with the cursor 400 px right of the client's left edge,
                    ' Width becomes 400.
                    Me.Width = e.X
                ElseIf e.X >= Me.Width - 3 Then
                    Me.Cursor = Cursors.VSplit
                Else
                    Me.Cursor = Cursors.Default
                End If

                ' This block runs after the width block, so near the bottom-right corner the
                ' HSplit cursor set here replaces VSplit.
                If _mouseDown Then
                    Me.Height = e.Y
                ElseIf e.Y >= Me.Height - 3 Then
                    Me.Cursor = Cursors.HSplit
                Else
                    Me.Cursor = Me.Cursor
                End If
            Else
                ' T is the cursor's offset from the grab point. Example: grabbed at (10,10) and
                ' now at (15,12), T is (5,2); every window moves by (5,2), and mPrevPos becomes
                ' (15,12)-(5,2) = (10,10) again, so the grab point stays fixed under the cursor
                ' for the whole drag.
                Dim T As Drawing.Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

                'E.button = to drag from the left to the right.
                If (e.Button = Windows.Forms.MouseButtons.Left) Then
                    Me.Cursor = Cursors.Cross
                    ' Moving this form and each listed form by the same T keeps their layout
                    ' relative to one another.
                    Me.Location += T
                    CreatePic1.Location += T
                    CreatePic2.Location += T
                    CreatePic3.Location += T
                    CreatePic5.Location += T
                    CreatePic16.Location += T
                    CreatePic14.Location += T
                    CreatePic15.Location += T
                    CreatePic13.Location += T
                    CreatePic11.Location += T
                    CreatePic12.Location += T
                    PLAYLISTCOLOR.Location += T
                    CreatePic17.Location += T
                    PelneliaSelect.Location += T
                    CreatePic9.Location += T
                    '(movment = sum) 
                    mPrevPos = e.Location - T
                Else
                    ' Without the left button, re-anchor so the next drag starts from the current
                    ' cursor position.
                    mPrevPos = e.Location
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub


    Private Sub CreatePic4_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            'Fade Ins
            Me.AllowTransparency = True
            ' Lets the picture box raise the DragEnter and DragDrop events handled below.
            Me.CreatePictureBox1.AllowDrop = True

            Dim Total As Double = 0

            ' Fade-in: Total starts at 0 and climbs by 0.1 per step with a 50 ms sleep until it
            ' passes 1.1, about a dozen steps that block the UI thread.
            Do
                Me.Opacity = Total
                Me.Refresh()
                Threading.Thread.Sleep(50)
                Total += 0.1
            Loop Until Total > 1.1

            ' A fixed start position; changing Location raises LocationChanged, which restores the
            ' listed forms to Normal.
            Me.Location = New Point(15, 15)
            Dim BACKGROUNDPICS As String
            ' This only reports that some network interface is up. A request that still fails is
            ' caught by the inner Try, and the background set in the designer stays.
            If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                Try
                    Dim request As HttpWebRequest = HttpWebRequest.Create("https://promo.example/news/PromoPic.txt")
                    Using response As HttpWebResponse = request.GetResponse
                        Dim reader As New StreamReader(response.GetResponseStream)
                        BACKGROUNDPICS = reader.ReadToEnd
                    End Using

                    ' The downloaded text only decides the branch: empty text selects the built-in
                    ' Border6, and any other text triggers the image download.
                    If BACKGROUNDPICS.ToString = "" Then
                        Me.CreatePictureBox1.BackgroundImage = My.Resources.Border6
                    Else
                        Dim webClient As New System.Net.WebClient
                        Dim bytes As Byte() = webClient.DownloadData("https://promo.example/news/PromoPics/PromoPic.png")
                        ' The stream is left open because a Bitmap built from a stream needs that
                        ' stream for its whole lifetime.
                        Dim ms As New MemoryStream(bytes)
                        Dim img As System.Drawing.Image = New System.Drawing.Bitmap(ms)
                        Me.CreatePictureBox1.BackgroundImage = img

                    End If

                Catch ex As Exception

                End Try
            Else
                ' Next(1, 8) returns 1 through 7, because the upper bound is exclusive.
                Dim rand As New Random(Guid.NewGuid().GetHashCode())
                Dim bdr As Integer = rand.Next(1, 8)

                ' Only bdr 1 gives CreatePic1 a shorter frame, 244 by 318 at (45,107). Values 2 to
                ' 7 all place it at (43,46) with size 242 by 440 and differ only in the background
                ' picture.
                If bdr = 1 Then
                    Me.CreatePictureBox1.BackgroundImage = My.Resources.Border5

                    CreatePic1.Location = New Point(45, 107)
                    CreatePic1.Size = New Size(244, 318)
                ElseIf bdr = 2 Then
                    Me.CreatePictureBox1.BackgroundImage = My.Resources.Border6

                    CreatePic1.Location = New Point(43, 46)
                    CreatePic1.Size = New Size(242, 440)
                ElseIf bdr = 3 Then
                    Me.CreatePictureBox1.BackgroundImage = My.Resources.billiardTable

                    CreatePic1.Location = New Point(43, 46)
                    CreatePic1.Size = New Size(242, 440)
                ElseIf bdr = 4 Then
                    Me.CreatePictureBox1.BackgroundImage = My.Resources.Border

                    CreatePic1.Location = New Point(43, 46)
                    CreatePic1.Size = New Size(242, 440)
                ElseIf bdr = 5 Then
                    Me.CreatePictureBox1.BackgroundImage = My.Resources.Border2

                    CreatePic1.Location = New Point(43, 46)
                    CreatePic1.Size = New Size(242, 440)
                ElseIf bdr = 6 Then
                    Me.CreatePictureBox1.BackgroundImage = My.Resources.Border3

                    CreatePic1.Location = New Point(43, 46)
                    CreatePic1.Size = New Size(242, 440)
                ElseIf bdr = 7 Then
                    Me.CreatePictureBox1.BackgroundImage = My.Resources.Border4

                    CreatePic1.Location = New Point(43, 46)
                    CreatePic1.Size = New Size(242, 440)
                End If

            End If

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' KeyPreview is set in the designer, so this form sees keys before its child controls do.
    ''' Every check is an independent If, and the blocks run in the order written.
    ''' </summary>
    Private Sub CreatePic4_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Try

            ' Ctrl is read from the live keyboard state, not from e, and is combined with the key
            ' code. Ctrl+T shows PelneliaSelect and restores it if minimized.
            If My.Computer.Keyboard.CtrlKeyDown AndAlso e.KeyCode = Keys.T Then
                Try
                    PelneliaSelect.Show()
                    PelneliaSelect.WindowState = FormWindowState.Normal
                Catch ex As Exception
                End Try
            End If

            If My.Computer.Keyboard.CtrlKeyDown AndAlso e.KeyCode = Keys.Q Then
                'EXITS ALL FORMS= ESCAPE "Q"
                Try
                    ' The LoadScreen setting is cleared before CPlayer and the Menu form close, so
                    ' it is reset by the time those forms shut down.
                    My.Settings.LoadScreen = Nothing 'restart video at the begining and turns back on
                    CPlayer.Close()
                    My.Forms.Menu.Close()
                Catch ex As Exception
                End Try
            End If

            If My.Computer.Keyboard.CtrlKeyDown AndAlso e.KeyCode = Keys.C Then
                Try
                    ' Ctrl+C is turned into a simulated Print Screen key press; any SendKeys error
                    ' is swallowed.
                    SendKeys.Send("{PRTSC}")
                Catch ex As Exception
                End Try
            End If

            If e.KeyCode = Keys.F1 Then
                'user guide
                Try
                    ' Errors in SaveResources are swallowed. If the write failed and no earlier
                    ' copy exists, the PDF is not opened and the web guide still opens.
                    SaveResources("C:\CmFiles\PelneliaUserGuide.pdf", My.Resources.PelneliaUsersGuide)
                    If My.Computer.FileSystem.FileExists("C:\CmFiles\PelneliaUserGuide.pdf") Then Process.Start("C:\CmFiles\PelneliaUserGuide.pdf")
                    Process.Start("www.guide.example")
                Catch ex As Exception
                End Try
            End If

            ' F7 works only while ViewReprod1 is checked. It has three branches: repeat (plays
            ' only when the list is not empty), random (picks an item first) and regular (plays
            ' the current selection).
            If e.KeyCode = Keys.F7 AndAlso CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                If CPlayer.RepeatCB1.Checked = True Then
                    ' FormatNumber with 0 decimals yields text such as "12" or "1,234". The next
                    ' line compares it as text against "0": 12 items gives "12" > "0", true
                    ' because '1' sorts after '0', while an empty list gives "0" > "0", false, so
                    ' nothing plays.
                    CPlayer.TCount.Text = FormatNumber(CPlayer.ChordsDJList1.Items.Count, 0)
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
                '*************IF RANDOM PLAY IS CHECKED THEN ***************'
                ElseIf CPlayer.randomItems.CheckState = CheckState.Checked Then
                    Dim rr = CPlayer.ChordsDJList1.SelectedIndex 'sending variables through the proccese
                    rr = CPlayer.ChordsDJList1.SelectedIndex
                    Dim rgen As New Random(Guid.NewGuid().GetHashCode())
                    Dim ResultNum As Integer = CInt(CPlayer.ChordsDJList1.Items.Count)
                    ' Next(1, count + 1) returns 1 through count, and the minus 1 below makes it a
                    ' 0-based index. With 5 items it picks 1–5, giving index 0–4. With an empty
                    ' list Next(1, 1) returns 1, so index 0 is set on an empty list; that throws,
                    ' and the outer Try ends the handler before anything plays.
                    CPlayer.randomnum.Text = rgen.Next(1, ResultNum + 1)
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

                    ' Status labels are refreshed after player1 and show a 1-based position; for
                    ' example, SelectedIndex 2 is shown as 3.
                    CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList1.SelectedItem
                    CPlayer.indexingNum1.Text = (CPlayer.ChordsDJList1.SelectedIndex + 1)
                    CPlayer.TCount.Text = (CPlayer.ChordsDJList1.Items.Count)
                    ' The player group is opened only when it is not already at its 195 px height
                    ' and AutoOpenPlayers is checked; otherwise it is left as it is.
                    If CPlayer.PlayerGroup1.Height <> 195 AndAlso CPlayer.AutoOpenPlayers.Checked = True Then
                        CPlayer.Groupdown.Visible = False
                        CPlayer.Timer50.Enabled = True
                        CPlayer.GroupUp.Visible = True
                    End If
                    CPlayer.Timer1.Start()
                    CPlayer.Timer7.Start()
                Else 'CHECK IF ITS CHECKED
                    '*************REGULAR PLAY IS NOT CHECKED THEN ***************'
                    REVERSEPLAYER.CreatePictureBox1.Enabled = True
                    ' Regular play uses whatever is selected. With no selection, SelectedIndex is
                    ' -1, so indexingNum1 shows 0.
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

                    CPlayer.TCount.Text = FormatNumber(CPlayer.ChordsDJList1.Items.Count, 0)
                    ' This label gets the raw count, while TCount gets the formatted one; for
                    ' example, 1234 items show as "1234" here and as "1,234" (culture-dependent
                    ' separator) in TCount.
                    CPlayer.trackPlayer1Notplay.Text = CPlayer.ChordsDJList1.Items.Count

                    If CPlayer.PlayerGroup1.Height <> 195 AndAlso CPlayer.AutoOpenPlayers.Checked = True Then
                        CPlayer.Groupdown.Visible = False
                        CPlayer.Timer50.Enabled = True
                        CPlayer.GroupUp.Visible = True
                    End If
                    CPlayer.Timer1.Start()
                    CPlayer.Timer7.Start()
                End If 'CHECK if its checked
            End If 'End f7

            ' F6 with ViewReprod1 unchecked calls player1 again when TCount holds text above "0".
            ' For "0" or empty text the empty Then branch does nothing.
            If e.KeyCode = Keys.F6 AndAlso CPlayer.ViewReprod1.CheckState <> CheckState.Checked Then 'PAUSE 
                Try
                    If (CPlayer.TCount.Text > "0") = False Then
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

                    End If

                Catch ex As Exception
                End Try
            End If

            ' F9 hides the player, the list and the player group; F10 below shows all three again.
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

            ' At the first item the index stays, and player1 plays that item again.
            If e.KeyCode = Keys.F5 AndAlso CPlayer.ViewReprod1.CheckState = CheckState.Checked Then 'GOES BACK A SELECTION ***F5***
                Try
                    ' Example: index 3 becomes 2. Index 0 stays 0, and no selection (-1) stays -1,
                    ' before player1 runs.
                    If CPlayer.ChordsDJList1.SelectedIndex > 0 Then CPlayer.ChordsDJList1.SelectedIndex -= 1 'runs one minus the seleccion in the queue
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

                Catch ex As Exception
                End Try
            End If

            ' F6 with ViewReprod1 checked runs only this block, which stops the timers and clears
            ' the URLs.
            If e.KeyCode = Keys.F6 AndAlso CPlayer.ViewReprod1.CheckState = CheckState.Checked Then 'PAUSE  
                Try
                    CPlayer.playselec1.Visible = True
                    CPlayer.Pause1.Visible = True
                    CPlayer.Unpause1.Visible = True
                    CPlayer.Unpause1.Enabled = False
                    CPlayer.Timer1.Stop()
                    CPlayer.Timer7.Stop()

                    ' Resets the progress bar and clears the URL on both the CPlayer and
                    ' CreatePic5 players.
                    CPlayer.ProgressBar1.Value = 0
                    CPlayer.cmplayer1.URL = ""
                    CreatePic5.cmplayer1.URL = ""
                    My.Forms.Menu.Unpause.Enabled = True
                Catch ex As Exception
                End Try
            End If


            ' F8 moves to the next item while ViewReprod1 is checked.
            If e.KeyCode = Keys.F8 AndAlso CPlayer.ViewReprod1.CheckState = CheckState.Checked Then 'NEXT ***F8***
                Try
                    ' Needs at least two items; with one or none, F8 does nothing.
                    If CPlayer.ChordsDJList1.Items.Count > 1 Then
                        Try
                            ' No selection (-1) moves to item 0. At the last item the new index
                            ' equals the count; for example, index 3 of 4 becomes 4, which throws,
                            ' and the inner Catch skips the rest, so nothing plays.
                            CPlayer.ChordsDJList1.SelectedIndex += 1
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
                        Catch ex As Exception
                        End Try
                    End If

                Catch ex As Exception
                End Try
            End If

        Catch ex As Exception
        End Try


    End Sub
    ''' <summary>
    ''' Accepts only file drops. For any other data the effect is left unchanged, so those drops are
    ''' refused.
    ''' </summary>
    Private Sub CreatePictureBox1_DragEnter(sender As System.Object, e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragEnter
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same two modes as the form's MouseMove, but e is in picture box coordinates. This handler
    ''' moves a longer list of forms, adding CPlayer, CreateText16 and CreatePic6 to CreatePic8, and
    ''' leaves the cursor alone while dragging.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove
        ''FRAME DRAG AND DROP + WIDTH RESIZOR'''
        Try
            If PictureFrameSizer.ChangeFrameSize.Checked = True Then
                ' Width and Height take the cursor offset from the picture box's top-left corner,
                ' not the form's.
                If _mouseDown Then
                    Me.Width = e.X
                ElseIf e.X >= Me.Width - 3 Then
                    Me.Cursor = Cursors.VSplit
                Else
                    Me.Cursor = Cursors.Default
                End If

                If _mouseDown Then
                    Me.Height = e.Y
                ElseIf e.Y >= Me.Height - 3 Then
                    Me.Cursor = Cursors.HSplit
                Else
                    Me.Cursor = Me.Cursor
                End If
            Else
                ' The same grab-point anchoring as the form handler: after each move, mPrevPos
                ' works out back to its old value.
                Dim T As Drawing.Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
                'E.button = to drag from the left to the right.
                If (e.Button = Windows.Forms.MouseButtons.Left) Then
                    Me.Location += T
                    CreatePic1.Location += T
                    CreatePic2.Location += T
                    CreatePic3.Location += T
                    CreatePic5.Location += T
                    CPlayer.Location += T
                    CreateText16.Location += T
                    CreatePic16.Location += T
                    CreatePic15.Location += T
                    CreatePic14.Location += T
                    CreatePic13.Location += T
                    CreatePic11.Location += T
                    CreatePic12.Location += T
                    PLAYLISTCOLOR.Location += T
                    CreatePic17.Location += T
                    CreatePic6.Location += T
                    CreatePic7.Location += T
                    CreatePic8.Location += T
                    PelneliaSelect.Location += T
                    CreatePic9.Location += T
                    '(movment = sum)

                    mPrevPos = e.Location - T
                Else
                    mPrevPos = e.Location
                End If
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Re-reads the interval on every tick, so a change in PicListTime12 applies from the next tick
    ''' on; for example, "5" gives 5000 ms.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        'TM
        Dim Rand1 As Integer
        Dim Rand2 As Integer
        Dim Rand3 As Integer
        Dim Rand4 As Integer
        Dim xx As Integer
        Dim yy As Integer

        Try

            ' The interval is taken from PicListTime12 in seconds. Non-numeric text makes CInt
            ' throw, and a value below 1 gives an interval Timer rejects. Either way the interval
            ' stays as it was and the rest of this tick still runs.
            Try
                Timer1.Interval = CInt(CPlayer.PicListTime12.Text) * 1000
            Catch
            End Try

            ' Each Random gets its own seed from a Guid, so these generators give independent
            ' sequences.
            Dim GenLoc1 As New Random(Guid.NewGuid().GetHashCode())
            Dim GenLoc2 As New Random(Guid.NewGuid().GetHashCode())
            Dim GenSize1 As New Random(Guid.NewGuid().GetHashCode())
            Dim GenSize2 As New Random(Guid.NewGuid().GetHashCode())
            Dim GenLoc3 As New Random(Guid.NewGuid().GetHashCode())
            Dim GenWidth As New Random(Guid.NewGuid().GetHashCode())

            ' A random screen position, X 0–599 and Y 0–1023. The move raises LocationChanged.
            If CPlayer.PopOutAutoMovmnt.CheckState = CheckState.Checked Then
                Rand1 = GenLoc1.Next(0, 600) 'x
                Rand2 = GenLoc2.Next(0, 1024) 'y
                Me.Location = New Point(Rand1 + xx, Rand2 + yy)
            End If

            ' A random width of 0–1023; the height block below works the same way.
            If CPlayer.PopOutsWidth.CheckState = CheckState.Checked Then
                Dim rr As New Random(Guid.NewGuid().GetHashCode())
                Dim width As Integer
                width = rr.Next(0, 1024)
                Me.Width = width
            End If
            '/PICTURES WIDTH
            If CPlayer.PopOutsHeight.CheckState = CheckState.Checked Then
                Dim gg As New Random(Guid.NewGuid().GetHashCode())
                Dim height As Integer
                height = gg.Next(0, 1024)
                Me.Height = height 'height
            End If


            ' GenLoc1 and GenLoc2 are reused, so Rand3 and Rand4 are the next values in those
            ' sequences, not repeats of Rand1 and Rand2. This block runs last, so when checked it
            ' overrides the separate width and height choices: width 0–599, height 0–1023.
            If CPlayer.PopOutAutoMoveRsize.CheckState = CheckState.Checked Then
                Rand3 = GenLoc1.Next(0, 600) 'x
                Rand4 = GenLoc2.Next(0, 1024) 'y
                Me.Size = New Size(Rand3, Rand4 + yy)
            End If

        Catch ex As Exception

        End Try
    End Sub


    Private Sub CreatePictureBox1_DragDrop(sender As System.Object, e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim s() As String
                s = e.Data.GetData(DataFormats.FileDrop)
                ' Only the first dropped file is used; any others are ignored.
                Dim str As String = s(0)
                Dim oldImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Load(str)
                Dim NewSize As New Size(320, 240)
                ' The Bitmap(Image, Size) constructor draws a scaled copy at exactly 320 by 240
                ' whatever the source shape. For example, 1000 by 500 is squeezed to 320 by 240,
                ' so the aspect ratio changes.
                Dim resizeit As New Bitmap(CreatePictureBox1.Image, NewSize)

                ' Sets only the DPI metadata (320 horizontal, 240 vertical); the pixel size stays
                ' 320 by 240.
                resizeit.SetResolution(320, 240)
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = resizeit
                ' The loaded image can be disposed only after the scaled copy exists; disposing it
                ' before the Bitmap constructor would leave nothing to copy from.
                loadedImage.Dispose()
                ' Its loading and error pictures are kept for later loads, so they are not disposed.
                If oldImage IsNot Nothing AndAlso oldImage IsNot CreatePictureBox1.InitialImage AndAlso oldImage IsNot CreatePictureBox1.ErrorImage Then
                    oldImage.Dispose()
                End If
                'new size resize image to fit exact size 
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Asks for confirmation, then runs CPlayer.crun3. After it returns, the count label is updated
    ''' from PictureListBox9, Timer197 is stopped and a finish message is shown; choosing No does
    ''' nothing.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick
        Try
            If MessageBox.Show("Scan the Computer for Picture Files." & vbCr & "This may take a couple of minutes.  Would you like to continue?" & vbCr & vbCr & "Rastrear la Computadora para encontrar Archivos de Fotograf" & Global.Microsoft.VisualBasic.ChrW(237) & "as." & vbCr & "Esto podr" & Global.Microsoft.VisualBasic.ChrW(237) & "a tardar unos minutos.  ¿Desea Continuar?", "Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                CPlayer.crun3()
                'for first player
                CPlayer.PiclistboxLbQty9.Text = CPlayer.PictureListBox9.Items.Count
                CPlayer.Timer197.Stop()

                MsgBox("The Scan has Finished." & vbCr & "El Rastreo Termin" & Global.Microsoft.VisualBasic.ChrW(243) & ".")
                Exit Sub
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same load, scale and dispose sequence as the picture box's DragDrop, for files dropped on
    ''' the form itself; the result still goes into CreatePictureBox1.
    ''' </summary>
    Private Sub CreatePic4_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles Me.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim s() As String
                s = e.Data.GetData(DataFormats.FileDrop)
                Dim str As String = s(0)
                Dim oldImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Load(str)
                Dim NewSize As New Size(320, 240)
                Dim resizeit As New Bitmap(CreatePictureBox1.Image, NewSize)

                resizeit.SetResolution(320, 240)
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = resizeit
                loadedImage.Dispose()
                ' Its loading and error pictures are kept for later loads, so they are not disposed.
                If oldImage IsNot Nothing AndAlso oldImage IsNot CreatePictureBox1.InitialImage AndAlso oldImage IsNot CreatePictureBox1.ErrorImage Then
                    oldImage.Dispose()
                End If
                'new size resize image to fit exact size 
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Runs on every drag movement over the form and keeps file drops allowed.
    ''' </summary>
    Private Sub CreatePic4_DragOver(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles Me.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Holding the button on Panel1 starts a width resize (Timer2) in pop-out mode, or an
    ''' edge-thickness change (Timer4) in grow or shrink mode.
    ''' </summary>
    Private Sub Panel1_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Timer2.Start()
                ' Captures the start values so the first Timer2 tick already has a width to apply.
                Sync()
            End If

            ' Grow and shrink both start the same Timer4; each tick reads the check boxes to
            ' decide the direction.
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
    ''' Stops both timers whatever option is checked, and Sync in between leaves alx and clx holding
    ''' the values at release.
    ''' </summary>
    Private Sub Panel1_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp
        Try
            Timer2.Stop()
            Sync()
            Timer4.Stop()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' alx is the form's left edge and clx the cursor's screen X at the last Sync; Timer2 applies
    ''' their difference as the width.
    ''' </summary>
    Dim alx As Integer
    Dim clx As Integer
    Private Sub Sync()
        Try

            alx = Me.Location.X
            ' Cursor.Position and a top-level form's Location are both screen coordinates, so the
            ' difference is the cursor's distance from the left edge. For example, a form at X 100
            ' with the cursor at 450 gives 350.
            clx = Cursor.Position.X
        Catch
        End Try
    End Sub

    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        Try
            'ResizeWidth
            Me.Width = clx - alx
            ' Width uses the values from the previous Sync, so the edge trails the cursor by one
            ' tick; this Sync captures the position for the next tick.
            Sync()

            ' With ResizeIFramesAll checked, each listed form gets the same width as this one on
            ' every tick.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True Then
                CreatePic1.Width = clx - alx
                CreatePic2.Width = clx - alx
                CreatePic3.Width = clx - alx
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

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Height counterpart of Panel1: Timer3 and Sync2 work on Y the way Timer2 and Sync work on X.
    ''' </summary>
    Private Sub Panel2_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Timer3.Start()
                Sync2()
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

    Private Sub Panel2_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        Try
            ' Timer3 stops whatever option is checked now, so an option change made during the
            ' drag does not leave the height following the cursor.
            Timer3.Stop()
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Sync2()
            End If
            Timer4.Stop()

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' alxH is the form's top edge and clxh the cursor's screen Y at the last Sync2; Timer3 applies
    ''' their difference as the height.
    ''' </summary>
    Dim alxH As Integer
    Dim clxh As Integer
    Private Sub Sync2()
        Try
            alxH = Me.Location.Y
            clxh = Cursor.Position.Y
        Catch
        End Try
    End Sub

    Private Sub Timer3_Tick(sender As Object, e As System.EventArgs) Handles Timer3.Tick
        'ResizeHeight
        Try
            ' Example: a form top at 50 with the cursor at 350 gives a height of 300, one tick
            ' behind the cursor.
            Me.Height = clxh - alxH
            Sync2()
            ' With ResizeIFramesAll checked, each listed form gets the same height on every tick.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True Then
                CreatePic1.Height = clxh - alxH
                CreatePic2.Height = clxh - alxH
                CreatePic3.Height = clxh - alxH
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
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Each tick changes the edge panels by 2 px. The designer MinimumSize values keep each panel
    ''' at least 5 px thick.
    ''' </summary>
    Private Sub Timer4_Tick(sender As System.Object, e As System.EventArgs) Handles Timer4.Tick
        'panels resizes
        Try
            ' The four blocks are checked independently. Without ResizeIFramesAll, only this
            ' form's panels change: a Panel1 width of 10 becomes 12 after one tick and 20 after
            ' five.
            If PictureFrameSizer.ResizeIFrameInc.Checked = True And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Me.Panel1.Width += 2
                Me.Panel2.Height += 2
                Me.Panel3.Width += 2
                Me.Panel4.Height += 2
            End If

            If PictureFrameSizer.ResizeIFrameReduc.Checked = True And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Me.Panel1.Width += -2
                Me.Panel2.Height += -2
                Me.Panel3.Width += -2
                Me.Panel4.Height += -2
            End If

            ' Shrinking all frames applies the same -2 step to this form's panels and to each
            ' listed form's panels in one tick, so edges that started equal stay equal.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And
                PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                Me.Panel1.Width += -2
                Me.Panel2.Height += -2
                Me.Panel3.Width += -2
                Me.Panel4.Height += -2
                CreatePic2.Panel1.Width += -2
                CreatePic2.Panel2.Height += -2
                CreatePic2.Panel3.Width += -2
                CreatePic2.Panel4.Height += -2
                CreatePic3.Panel1.Width += -2
                CreatePic3.Panel2.Height += -2
                CreatePic3.Panel3.Width += -2
                CreatePic3.Panel4.Height += -2
                CreatePic1.Panel1.Width += -2
                CreatePic1.Panel2.Height += -2
                CreatePic1.Panel3.Width += -2
                CreatePic1.Panel4.Height += -2
                CreatePic5.Panel1.Width += -2
                CreatePic5.Panel2.Height += -2
                CreatePic5.Panel3.Width += -2
                CreatePic5.Panel4.Height += -2
                CreatePic6.Panel1.Width += -2
                CreatePic6.Panel2.Height += -2
                CreatePic6.Panel3.Width += -2
                CreatePic6.Panel4.Height += -2
                CreatePic7.Panel1.Width += -2
                CreatePic7.Panel2.Height += -2
                CreatePic7.Panel3.Width += -2
                CreatePic7.Panel4.Height += -2
                CreatePic8.Panel1.Width += -2
                CreatePic8.Panel2.Height += -2
                CreatePic8.Panel3.Width += -2
                CreatePic8.Panel4.Height += -2
                CreatePic9.Panel1.Width += -2
                CreatePic9.Panel2.Height += -2
                CreatePic9.Panel3.Width += -2
                CreatePic9.Panel4.Height += -2
                PLAYLISTCOLOR.Panel1.Width += -2
                PLAYLISTCOLOR.Panel2.Height += -2
                PLAYLISTCOLOR.Panel3.Width += -2
                PLAYLISTCOLOR.Panel4.Height += -2
                CreatePic11.Panel1.Width += -2
                CreatePic11.Panel2.Height += -2
                CreatePic11.Panel3.Width += -2
                CreatePic11.Panel4.Height += -2
                CreatePic12.Panel1.Width += -2
                CreatePic12.Panel2.Height += -2
                CreatePic12.Panel3.Width += -2
                CreatePic12.Panel4.Height += -2
                CreatePic13.Panel1.Width += -2
                CreatePic13.Panel2.Height += -2
                CreatePic13.Panel3.Width += -2
                CreatePic13.Panel4.Height += -2
                CreatePic14.Panel1.Width += -2
                CreatePic14.Panel2.Height += -2
                CreatePic14.Panel3.Width += -2
                CreatePic14.Panel4.Height += -2
                CreatePic15.Panel1.Width += -2
                CreatePic15.Panel2.Height += -2
                CreatePic15.Panel3.Width += -2
                CreatePic15.Panel4.Height += -2
                CreatePic16.Panel1.Width += -2
                CreatePic16.Panel2.Height += -2
                CreatePic16.Panel3.Width += -2
                CreatePic16.Panel4.Height += -2
            End If

            ' Growing all frames is the mirror image: +2 per tick on this form and every listed
            ' form.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And
                PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                Me.Panel1.Width += 2
                Me.Panel2.Height += 2
                Me.Panel3.Width += 2
                Me.Panel4.Height += 2
                CreatePic2.Panel1.Width += 2
                CreatePic2.Panel2.Height += 2
                CreatePic2.Panel3.Width += 2
                CreatePic2.Panel4.Height += 2
                CreatePic3.Panel1.Width += 2
                CreatePic3.Panel2.Height += 2
                CreatePic3.Panel3.Width += 2
                CreatePic3.Panel4.Height += 2
                CreatePic1.Panel1.Width += 2
                CreatePic1.Panel2.Height += 2
                CreatePic1.Panel3.Width += 2
                CreatePic1.Panel4.Height += 2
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
    ''' Left-drag on Panel3 moves only this form, not the siblings, using the same grab-point
    ''' anchoring as the other drag handlers.
    ''' </summary>
    Private Sub Panel3_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove
        Try
            Dim T As Drawing.Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If (e.Button = Windows.Forms.MouseButtons.Left) Then
                Me.Location += T

                mPrevPos = e.Location - T

            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same drag behaviour as Panel3, for Panel4.
    ''' </summary>
    Private Sub Panel4_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseMove
        Try
            Dim T As Drawing.Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If (e.Button = Windows.Forms.MouseButtons.Left) Then
                Me.Location += T
                mPrevPos = e.Location - T

            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub
    Dim down As Boolean = False

    ''' <summary>
    ''' In resize mode, releasing the button ends the resize but leaves the HSplit cursor showing;
    ''' otherwise only the down flag is cleared.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseUp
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
    ''' In resize mode, pressing the button makes the MouseMove handlers set Width and Height from
    ''' the cursor. In drag mode they rely on e.Button instead.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDown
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
    ''' Every move of this form, whether from a drag step, the Load position or Timer1, restores
    ''' each listed form from minimized or maximized to Normal. During a drag this runs on every
    ''' mouse move.
    ''' </summary>
    Private Sub CreatePic4_LocationChanged(sender As Object, e As System.EventArgs) Handles Me.LocationChanged
        Try
            CPlayer.WindowState = FormWindowState.Normal
            CreatePic1.WindowState = FormWindowState.Normal
            CreatePic2.WindowState = FormWindowState.Normal
            CreatePic3.WindowState = FormWindowState.Normal
            CreatePic5.WindowState = FormWindowState.Normal
            CreateText16.WindowState = FormWindowState.Normal
            CreatePic16.WindowState = FormWindowState.Normal
            CreatePic14.WindowState = FormWindowState.Normal
            CreatePic15.WindowState = FormWindowState.Normal
            CreatePic13.WindowState = FormWindowState.Normal
            CreatePic11.WindowState = FormWindowState.Normal
            CreatePic12.WindowState = FormWindowState.Normal
            PLAYLISTCOLOR.WindowState = FormWindowState.Normal
            CreatePic17.WindowState = FormWindowState.Normal
            CreatePic6.WindowState = FormWindowState.Normal
            CreatePic7.WindowState = FormWindowState.Normal
            CreatePic8.WindowState = FormWindowState.Normal
            PelneliaSelect.WindowState = FormWindowState.Normal
            CreatePic9.WindowState = FormWindowState.Normal
            Scan.WindowState = FormWindowState.Normal
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Double-clicking Panel4 picks one colour for all four edge panels.
    ''' </summary>
    Private Sub Panel4_MouseDoubleClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDoubleClick
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ' On Cancel the dialog is reset to its defaults before returning, so the next open
                ' does not start from the last colour picked; the panels stay as they are.
                ColorDialog1.Reset()
                Exit Sub
            End If

            ' Background images are cleared first; otherwise they would be drawn over the new
            ' solid colour.
            Panel1.BackgroundImage = Nothing
            Panel2.BackgroundImage = Nothing
            Panel3.BackgroundImage = Nothing
            Panel4.BackgroundImage = Nothing

            Panel1.BackColor = Me.ColorDialog1.Color
            Panel2.BackColor = Me.ColorDialog1.Color
            Panel3.BackColor = Me.ColorDialog1.Color
            Panel4.BackColor = Me.ColorDialog1.Color
        Catch ex As Exception
        End Try

    End Sub
    Private Sub CreatePic4_MouseHover(sender As Object, e As System.EventArgs) Handles MyBase.MouseHover

    End Sub

End Class

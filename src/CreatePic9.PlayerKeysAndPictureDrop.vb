' Handles a picture pop-out form: it fades out on close, follows the mouse to move or resize,
' shows a dropped image file scaled to 320 by 240, and on each Timer1 tick can jump to a random
' place or size according to check boxes on CPlayer. Its KeyDown handler drives the CPlayer
' playlist from function keys: play, step back or forward, stop, and hide or show the player
' controls. Ctrl combinations open another form, close the player and menu, or send Print Screen.
' Both mouse handlers share mPrevPos as the drag grab point and read _mouseDown to choose between
' resizing and showing edge cursors. Each handler wraps its work in Try/Catch and discards the
' error, so a failing step ends that handler early and the form keeps running.
Option Compare Text
Imports System.IO
Imports WMPLib

Partial Public Class CreatePic9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gives the four panels one dark gray; pcolorsTrans below sets the same four panels to Azure,
    ''' so calling one or the other switches between the two looks.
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
    Private Sub pcolorsTrans()
        Try
            Panel1.BackColor = Color.Azure
            Panel2.BackColor = Color.Azure
            Panel3.BackColor = Color.Azure
            Panel4.BackColor = Color.Azure
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Casts the resource object to a byte array and writes it out. If the object is not a Byte()
    ''' or the write fails, the error is discarded and no file is written.
    ''' </summary>
    Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        Try
            Dim FILEBYTES As Byte() = CType(file, Byte())
            ' False replaces any existing file rather than appending to it.
            My.Computer.FileSystem.WriteAllBytes(filepath, FILEBYTES, False)
        Catch : End Try
    End Sub
    Private Sub CreatePic9_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Unchecks VideoScreen1 on CPlayer before the fade starts.
            CPlayer.VideoScreen1.CheckState = CheckState.Unchecked
            Dim i As Integer
            ' Nine steps from 90 down to 10 set opacity 0.9, 0.8 … 0.1, about 450 ms in all.
            ' Refresh repaints each step because Sleep holds the UI thread and no paint message
            ' would otherwise run.
            For i = 90 To 10 Step -10
                Me.Opacity = i / 100
                Refresh()
                System.Threading.Thread.Sleep(50)
            Next i
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CreatePic9_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try
            ' With ChangeFrameSize checked the mouse resizes the form; otherwise it drags the
            ' form.
            If PictureFrameSizer.ChangeFrameSize.Checked Then
                ' Horizontal Resize
                If _mouseDown Then
                    ' e.X is in client coordinates, so while the button is held the right edge
                    ' follows the pointer. The bottom edge follows the same way below.
                    Me.Width = e.X
                Else
                    If e.X >= (Me.Width - 3) Then
                        Me.Cursor = Cursors.VSplit
                    Else
                        Me.Cursor = Cursors.Default
                    End If
                End If
                ' Vertical Resize
                If _mouseDown Then
                    Me.Height = e.Y
                Else
                    ' The bottom-edge test runs after the right-edge test, so in the bottom 3
                    ' pixels HSplit wins even near the right edge.
                    If e.Y >= (Me.Height - 3) Then
                        Me.Cursor = Cursors.HSplit
                    Else
                        ' Keeps whatever cursor the horizontal test just chose.
                        Me.Cursor = Me.Cursor
                    End If
                End If
            Else
                ' p is how far the pointer has moved from the grab point since the last event.
                Dim p As New Size(e.X - Me.mPrevPos.X, e.Y - Me.mPrevPos.Y)
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    Me.Cursor = Cursors.Cross
                    Me.Location = Me.Location + p
                    ' This equals the old mPrevPos, so the grab point stays fixed while the form
                    ' moves under the pointer. Example: grab (10,10), pointer (15,12), p=(5,2):
                    ' the form moves 5 right and 2 down, and the grab point stays (10,10).
                    Me.mPrevPos = e.Location - p
                Else
                    ' Without the left button the grab point tracks the pointer, so a drag starts
                    ' from wherever the press happens.
                    Me.mPrevPos = e.Location
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub CreatePic9_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Reads the live Ctrl state through My.Computer.Keyboard rather than from e.
            If My.Computer.Keyboard.CtrlKeyDown = True And e.KeyCode = Keys.T Then
                Try
                    PelneliaSelect.Show()
                    PelneliaSelect.WindowState = FormWindowState.Normal
                Catch : End Try
            End If
            If My.Computer.Keyboard.CtrlKeyDown = True And e.KeyCode = Keys.Q Then
                Try
                    ' Clears the LoadScreen setting, then closes CPlayer and the menu form. If
                    ' closing CPlayer throws, the menu form stays open.
                    My.Settings.LoadScreen = Nothing
                    CPlayer.Close()
                    My.Forms.Menu.Close()
                Catch
                End Try
            End If


            If My.Computer.Keyboard.CtrlKeyDown = True And e.KeyCode = Keys.C Then
                Try
                    ' Raises a Print Screen keystroke through SendKeys.
                    SendKeys.Send("{PRTSC}")
                Catch : End Try
            End If
            If (e.KeyCode = Keys.F1) Then
                Try
                    ' F1 rewrites the embedded guide to a fixed path, then opens it with the
                    ' associated program and the web guide. If the write failed and no earlier
                    ' copy exists, the guide is not opened and the web guide still opens.
                    SaveResources("C:\CmFiles\PelneliaUserGuide.pdf", My.Resources.PelneliaUsersGuide)
                    If My.Computer.FileSystem.FileExists("C:\CmFiles\PelneliaUserGuide.pdf") Then System.Diagnostics.Process.Start("C:\CmFiles\PelneliaUserGuide.pdf")
                    System.Diagnostics.Process.Start("www.userguide.example")
                Catch : End Try
            End If
            ' F7 is matched only here, so one press calls player1 once, and only with ViewReprod1
            ' checked.
            If (e.KeyCode = Keys.F7) Then
                ' With RepeatCB1 checked, the current selection is played. With randomItems
                ' checked, a random item is picked first. Otherwise the selected item is played
                ' and the labels are updated.
                If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                    If CPlayer.RepeatCB1.Checked = True Then
                        ' FormatNumber with 0 decimals adds grouping, e.g. 1234 items gives
                        ' "1,234".
                        CPlayer.TCount.Text = FormatNumber(CStr(CPlayer.ChordsDJList1.Items.Count), 0)
                        ' This is a text comparison under Option Compare Text. "" and "0" fail,
                        ' while "3" or "1,234" pass because their first character sorts after "0".
                        If (CPlayer.TCount.Text) > "0" Then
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
                    ElseIf (CPlayer.randomItems.CheckState) = CheckState.Checked Then
                        Dim CircleLast As Integer
                        CircleLast = CPlayer.ChordsDJList1.SelectedIndex
                        CircleLast = CPlayer.ChordsDJList1.SelectedIndex
                        Dim rand As Random
                        Dim ListTop As Integer

                        ' Seeding from a new GUID's hash makes Randoms created in quick succession
                        ' give different values.
                        rand = New Random(Guid.NewGuid().GetHashCode())
                        ListTop = CInt(CStr(CPlayer.ChordsDJList1.Items.Count))
                        CPlayer.randomnum.Text = rand.Next(1, ListTop + 1)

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
                        CPlayer.indexingNum1.Text = (CPlayer.ChordsDJList1.SelectedIndex + 1)
                        CPlayer.TCount.Text = CPlayer.ChordsDJList1.Items.Count
                        ' The group is opened only when its height is not 195 and AutoOpenPlayers
                        ' is checked. It swaps the Groupdown and GroupUp buttons and enables
                        ' Timer50.
                        If CPlayer.PlayerGroup1.Height = 195 Then
                        Else
                            If CPlayer.AutoOpenPlayers.Checked Then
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
                            CPlayer.indexingNum1.Text = (CPlayer.ChordsDJList1.SelectedIndex + 1)
                            CPlayer.TCount.Text = FormatNumber(CStr(CPlayer.ChordsDJList1.Items.Count), 0)
                            CPlayer.trackPlayer1Notplay.Text = CPlayer.ChordsDJList1.Items.Count

                        If CPlayer.PlayerGroup1.Height = 195 Then
                        Else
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
            If (e.KeyCode = Keys.F6) Then
                Try
                    ' F6 is also matched further down. With the player view checked, that block
                    ' stops the timers and clears both player URLs instead.
                    If (CPlayer.TCount.Text) > "0" AndAlso CPlayer.ViewReprod1.CheckState <> CheckState.Checked Then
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
            If (e.KeyCode = Keys.F9) Then
                ' F9 hides the player, its list and its group; F10 below shows the same three
                ' again.
                CPlayer.cmplayer1.Visible = False
                CPlayer.ChordsDJList1.Visible = False
                CPlayer.PlayerGroup1.Visible = False
            End If
            If (e.KeyCode = Keys.F10) Then
                CPlayer.cmplayer1.Visible = True
                CPlayer.ChordsDJList1.Visible = True
                CPlayer.PlayerGroup1.Visible = True
            End If
            If (e.KeyCode = Keys.F5) Then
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
            If (e.KeyCode = Keys.F6) Then
                If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                    Try

                        ' Shows the play, pause and unpause controls with unpause disabled, stops
                        ' both timers and resets the progress bar. It then clears the URL on both
                        ' player controls.
                        CPlayer.playselec1.Visible = True
                        CPlayer.Pause1.Visible = True
                        CPlayer.Unpause1.Visible = True
                        CPlayer.Unpause1.Enabled = False
                        CPlayer.Timer1.Stop()
                        CPlayer.Timer7.Stop()
                        CPlayer.ProgressBar1.Value = 0
                        CPlayer.cmplayer1.URL() = "" 'File Enqueue
                        CreatePic5.cmplayer1.URL = "" 'Queried files
                        My.Forms.Menu.Unpause.Enabled = True
                    Catch : End Try
                End If
            End If
            If (e.KeyCode = Keys.F8) Then
                If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                    Try

                        ' Stepping forward needs at least two items. At the last item
                        ' SelectedIndex + 1 equals Count, which throws into the inner Catch, so
                        ' nothing plays. With no selection (-1) it moves to the first item.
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
    Private Sub CreatePictureBox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragEnter
        Try
            ' Only file drops get an effect. Any other data keeps DragDropEffects.None, which
            ' refuses the drop, so DragDrop does not fire for it.
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub

    Private Sub CreatePictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Try
            ' Same logic as the form's MouseMove, but e is in CreatePictureBox1's coordinates. The
            ' 3-pixel edge tests and the size assignments are measured from the picture box's
            ' corner.
            If PictureFrameSizer.ChangeFrameSize.Checked Then
                ' Horizontal Resize
                If _mouseDown Then
                    Me.Width = e.X
                Else
                    If e.X >= (Me.Width - 3) Then
                        Me.Cursor = Cursors.VSplit
                    Else
                        Me.Cursor = Cursors.Default
                    End If
                End If
                ' Vertical Resize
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
                Dim p As New Size(e.X - Me.mPrevPos.X, e.Y - Me.mPrevPos.Y)
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    Me.Cursor = Cursors.Cross
                    Me.Location = Me.Location + p
                    Me.mPrevPos = e.Location - p
                Else
                    Me.mPrevPos = e.Location
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            Dim Y, X As Integer
            Dim FrameLeft, FrameWidth As Integer
            'Start Your Timer
            Try
                ' PicListTime9 is in seconds, e.g. "5" gives 5000 ms for the following ticks.
                ' Non-numeric text or 0 throws here and the previous interval is kept.
                Timer1.Interval = CInt(CPlayer.PicListTime9.Text) * 1000
            Catch
            End Try
            'Declare variables 
            Dim rand As New Random(Guid.NewGuid().GetHashCode())
            Dim rand2 As New Random(Guid.NewGuid().GetHashCode())
            Dim screeenx As New Random(Guid.NewGuid().GetHashCode())
            Dim screeeny As New Random(Guid.NewGuid().GetHashCode())
            Dim sizeRandX As New Random(Guid.NewGuid().GetHashCode())
            Dim sizeRandY As New Random(Guid.NewGuid().GetHashCode())

            If CPlayer.PopOutAutoMovmnt.CheckState = CheckState.Checked Then
                Y = rand.Next(0, 300)
                X = rand2.Next(0, 1024)
                ' FrameWidth and FrameLeft are still 0 at this point, so the form moves to x = 0
                ' with a top of X + Y, between 0 and 1322.
                Me.Location = New System.Drawing.Point(FrameWidth + FrameLeft, X + Y)

            End If

            ' Width and height are drawn independently, each from 0 to 1023.
            If CPlayer.PopOutsWidth.CheckState = CheckState.Checked Then
                Dim Maxwidth As Integer

                Dim ScreenX As New Random(Guid.NewGuid().GetHashCode())
                Maxwidth = ScreenX.Next(0, 1024)
                Me.Width = Maxwidth
            End If

            If CPlayer.PopOutsHeight.CheckState = CheckState.Checked Then
                Dim Maxheight As Integer
                Dim ScreenY As New Random(Guid.NewGuid().GetHashCode())
                Maxheight = ScreenY.Next(0, 1024)
                Me.Height = Maxheight

            End If

            ' Runs after the width and height blocks, so when checked its size replaces theirs.
            ' The width is FrameWidth, still 0, and the height is a new X + Y from 0 to 1322.
            If CPlayer.PopOutAutoMoveRsize.CheckState = CheckState.Checked Then
                'Set the random range 
                Y = rand.Next(0, 300)
                X = rand2.Next(0, 1024)

                Me.Size = New Size(FrameWidth, (X + Y))
            End If

        Catch ex As Exception

        End Try
    End Sub
    Private Sub CreatePictureBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim MyFiles() As String
                Dim strParam As String
                MyFiles = e.Data.GetData(DataFormats.FileDrop)
                ' Only the first dropped file is used.
                strParam = MyFiles(0)

                ' Captured before Load, because Load replaces Image with the file's picture.
                Dim oldImage As Image = CreatePictureBox1.Image
                ' A file that is not an image throws here, and the Catch leaves the earlier
                ' picture shown.
                CreatePictureBox1.Load(strParam)
                Dim intImgWidth As Integer = 320
                Dim intImgHeight As Integer = 240

                Dim objSizeImg As New System.Drawing.Size(intImgWidth, intImgHeight)
                ' Draws the loaded picture scaled to exactly 320 by 240, ignoring its aspect
                ' ratio.
                Dim bmp As New Bitmap(CreatePictureBox1.Image, objSizeImg)
                ' Sets only the resolution metadata; the pixel size stays 320 by 240.
                bmp.SetResolution(320.0F, 240.0F)
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = bmp
                ' The scaled bitmap is a separate copy, so the full-size picture from Load can be
                ' released once it is no longer shown.
                loadedImage.Dispose()
                ' Its loading and error pictures are kept for later loads, so they are not disposed.
                If oldImage IsNot Nothing AndAlso oldImage IsNot CreatePictureBox1.InitialImage AndAlso oldImage IsNot CreatePictureBox1.ErrorImage Then
                    oldImage.Dispose()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class

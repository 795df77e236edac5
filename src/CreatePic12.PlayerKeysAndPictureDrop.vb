' Handles keyboard shortcuts and picture interaction for a pop-out picture form that works
' alongside the CPlayer form. Function keys drive CPlayer's first track list: F7 and the first F6
' block start playback through player1, F5 and F8 step to the previous or next item before
' playing, a second F6 block stops the timers and clears both players' URLs, and F9 and F10 hide
' or show the player controls. Most playback keys first check CPlayer.ViewReprod1. Timer1 reads
' its interval from CPlayer on each tick and, per CPlayer's check boxes, moves or resizes this
' form at random. Dragging a file onto the form or its picture box loads the first file as a
' 320x240 copy, and a left-button drag moves this form together with CreatePic5.
Option Compare Text
Partial Public Class CreatePic12
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each key test below is independent. Any exception that escapes an inner Try lands in the
    ''' outer Catch and skips every later test.
    ''' </summary>
    Private Sub CreatePic12_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Option Compare Text makes the comparisons of TCount text against "0" string comparisons,
        ' not numeric ones. The Ctrl tests read the live keyboard state through
        ' My.Computer.Keyboard rather than e.Control, and the plain And evaluates both sides. Each
        ' test compares e.KeyCode with a different key, except F6, which has two blocks split by
        ' ViewReprod1.
        Try
            If My.Computer.Keyboard.CtrlKeyDown = True _
                       And e.KeyCode = Keys.T Then
                Try
                    ' Calling Show and then setting Normal brings the form back even when it was
                    ' minimized.
                    PelneliaSelect.Show()
                    PelneliaSelect.WindowState = FormWindowState.Normal
                Catch
                End Try
            End If
            If My.Computer.Keyboard.CtrlKeyDown = True _
                      And e.KeyCode = Keys.Q Then
                Try
                    ' The setting is cleared before either form closes, so a throw from a Close
                    ' cannot undo it. If CPlayer.Close throws, the Menu close is skipped.
                    My.Settings.LoadScreen = Nothing
                    CPlayer.Close()
                    My.Forms.Menu.Close()
                Catch
                End Try
            End If
            If My.Computer.Keyboard.CtrlKeyDown = True _
                        And e.KeyCode = Keys.C Then
                Try
                    SendKeys.Send("{PRTSC}")
                Catch
                End Try
            End If
            If My.Computer.Keyboard.CtrlKeyDown = True _
                      And e.KeyCode = Keys.Home Then
                Try
                    CPlayer.WindowState = FormWindowState.Normal
                Catch ex As Exception
                End Try
            End If
            If e.KeyCode = Keys.F1 Then
                Try
                    ' The guide is written to a fixed path first and is opened only if the file
                    ' exists afterwards. The web page opens next, so if opening the PDF fails, for
                    ' example because no viewer is associated, the page is skipped too.
                    SaveResources("C:\CmFiles\PelneliaUserGuide.pdf", My.Resources.PelneliaUsersGuide)
                    If My.Computer.FileSystem.FileExists("C:\CmFiles\PelneliaUserGuide.pdf") Then System.Diagnostics.Process.Start("C:\CmFiles\PelneliaUserGuide.pdf")
                    System.Diagnostics.Process.Start("www.vendor-site.example")
                Catch
                End Try
            End If

            ' This block runs only with ViewReprod1 checked. It is the only F7 block, so player1
            ' is called once per press.
            If e.KeyCode = Keys.F7 Then

                ' Within F7, RepeatCB1 takes precedence over randomItems, so the random branch
                ' runs only when repeat is off.
                If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                    If CPlayer.RepeatCB1.Checked = True Then
                        ' FormatNumber with 0 decimals turns the count into text: 3 items give
                        ' "3", and larger counts may include group separators. The next test
                        ' compares that text with "0" as strings, so an empty list, which gives
                        ' "0", plays nothing.
                        CPlayer.TCount.Text = FormatNumber(CStr(CPlayer.ChordsDJList1.Items.Count), 0)
                        If CPlayer.TCount.Text > "0" Then
                            REVERSEPLAYER.CreatePictureBox1.Enabled = True
                            FOWARDPLAYER.CreatePictureBox1.Enabled = True

                            CPlayer.Unpause1.Enabled = True
                            ' F7 has no inner Try. If player1 throws, the outer Catch ends the
                            ' handler before the timers start, and the picture boxes on
                            ' REVERSEPLAYER and FOWARDPLAYER stay enabled.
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
                        Dim dd As Integer = CPlayer.ChordsDJList1.SelectedIndex
                        dd = CPlayer.ChordsDJList1.SelectedIndex
                        ' Seeding from a new GUID's hash keeps Randoms created in quick succession
                        ' from sharing a time-based seed.
                        Dim r As New Random(Guid.NewGuid().GetHashCode())
                        Dim max As Integer = CInt(CStr(CPlayer.ChordsDJList1.Items.Count))
                        ' Next(1, max + 1) yields 1 to max, and the minus 1 turns that into a
                        ' zero-based index: with 5 items the draw is 1..5, so the index is 0..4.
                        ' With an empty list Next(1, 1) returns 1, index 0 is out of range, and
                        ' the setter throws to the outer Catch before anything plays.
                        CPlayer.randomnum.Text = CStr(r.Next(1, max + 1))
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
                        CPlayer.SelectionRunning.Text = CStr(CPlayer.ChordsDJList1.SelectedItem)
                        ' indexingNum1 shows a one-based position, so SelectedIndex 2 displays
                        ' "3".
                        CPlayer.indexingNum1.Text = CStr(CPlayer.ChordsDJList1.SelectedIndex + 1)
                        CPlayer.TCount.Text = CStr(CPlayer.ChordsDJList1.Items.Count)
                        If CPlayer.PlayerGroup1.Height <> 195 _
                            Then
                            If CPlayer.AutoOpenPlayers.Checked = True Then
                                CPlayer.Groupdown.Visible = False
                                CPlayer.Timer50.Enabled = True
                                CPlayer.GroupUp.Visible = True
                            End If
                        End If
                        CPlayer.Timer1.Start()
                        CPlayer.Timer7.Start()
                    Else
                        ' With neither repeat nor random checked, this plays the currently
                        ' selected item without changing the selection, and it also copies the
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
                        CPlayer.SelectionRunning.Text = CStr(CPlayer.ChordsDJList1.SelectedItem)
                        CPlayer.indexingNum1.Text = CStr(CPlayer.ChordsDJList1.SelectedIndex + 1)
                        CPlayer.TCount.Text = FormatNumber(CStr(CPlayer.ChordsDJList1.Items.Count), 0)
                        CPlayer.trackPlayer1Notplay.Text = CStr(CPlayer.ChordsDJList1.Items.Count)
                        If CPlayer.PlayerGroup1.Height <> 195 _
                            Then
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
            ' This block plays only while ViewReprod1 is unchecked. While it is checked, the
            ' second F6 block below stops the timers and clears the URLs instead.
            If e.KeyCode = Keys.F6 Then
                Try
                    ' TCount holds whatever was last written to it, for example by F7. Compared as
                    ' text, "0" or an empty label fails the test. AndAlso skips the ViewReprod1
                    ' check when the count test already fails. Unlike F7, this path leaves the
                    ' timers and the selection labels unchanged.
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

                ' F9 and F10 have no inner Try, so an exception here goes straight to the outer
                ' Catch.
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
                        CPlayer.SelectionRunning.Text = CStr(CPlayer.ChordsDJList1.SelectedItem)
                        CPlayer.indexingNum1.Text = CStr(CPlayer.ChordsDJList1.SelectedIndex + 1)
                    Catch
                    End Try
                End If
            End If
            If e.KeyCode = Keys.F6 Then
                If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                    Try
                        ' This block and the first F6 block test ViewReprod1 in opposite ways, so
                        ' a single press either plays or stops, never both.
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
                        ' The Count > 1 guard leaves a one-item list untouched. Stepping past the
                        ' last item sets SelectedIndex to Count, which throws. The inner Catch
                        ' then skips playing, so with 4 items at index 3 a press does nothing.
                        ' From no selection (-1) the index moves to 0.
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
                                CPlayer.SelectionRunning.Text = CStr(CPlayer.ChordsDJList1.SelectedItem)
                                CPlayer.indexingNum1.Text = CStr(CPlayer.ChordsDJList1.SelectedIndex + 1)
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
#Region "CreatePictureBox1"
    Private Sub CreatePictureBox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragEnter
        ' Only file drops get an effect here. For any other data Effect is left unchanged.
        Try
            ' If the data is a file display the Copy cursor.
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                ' Display the copy cursor.
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try

    End Sub
    Private Sub CreatePictureBox1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Try
            ' In resize mode the form follows the cursor. While _mouseDown is set, the width and
            ' height become the cursor's X and Y in the picture box. Otherwise the cursor changes
            ' shape when it is within 3 pixels of the form's width or height.
            If PictureFrameSizer.ChangeFrameSize.Checked = True Then
                If _mouseDown = True Then
                    Me.Width = e.X
                ElseIf e.X >= Me.Width - 3 Then ' allow for form border
                    Me.Cursor = Cursors.VSplit
                Else
                    Me.Cursor = Cursors.Default
                End If

                If _mouseDown = True Then
                    Me.Height = e.Y
                ElseIf e.Y >= Me.Height - 3 Then ' allow for form border
                    Me.Cursor = Cursors.HSplit
                Else
                    ' This keeps the cursor chosen by the width test above. Near the bottom edge
                    ' HSplit overrides VSplit; elsewhere the VSplit or Default choice stands.
                    Me.Cursor = Me.Cursor
                End If
            Else

                ' --Drag image code-- 
                Dim dif As New System.Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
                'Moves the location of the Form according to mouse cursor position.
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    Me.Cursor = Cursors.Cross
                    Me.Location = Me.Location + dif
                    CreatePic5.Location = CreatePic5.Location + dif
                    ' Moving the form shifts the picture box under a still cursor by dif, so
                    ' subtracting dif keeps mPrevPos at the grab point. Example: prev (10,10) and
                    ' cursor (15,10) give dif (5,0). Both forms move 5 right, and mPrevPos stays
                    ' (10,10), which is where the cursor now sits in the moved box.
                    mPrevPos = e.Location - dif
                Else
                    ' Without the left button, mPrevPos tracks the cursor, so a drag measures from
                    ' the last position seen before the button was pressed.
                    mPrevPos = e.Location
                End If
            End If
        Catch
        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' The interval comes from PicListTime12 in seconds: "5" gives 5000 ms. Non-numeric
            ' text, or a value whose product is below 1, throws here. The interval is then left
            ' as it was and this tick's moves still run.
            Try
                Timer1.Interval = CInt(CPlayer.PicListTime12.Text) * 1000
            Catch
            End Try

            ' Each Random gets its own GUID-based seed. random and random1 are each drawn from
            ' twice when both movement and move-resize are checked.
            Dim random As Random = New Random(Guid.NewGuid().GetHashCode())
            Dim random1 As Random = New Random(Guid.NewGuid().GetHashCode())
            Dim sec As Random = New Random(Guid.NewGuid().GetHashCode())
            Dim sec1 As Random = New Random(Guid.NewGuid().GetHashCode())
            Dim rwid As Random = New Random(Guid.NewGuid().GetHashCode())
            Dim Rhei As Random = New Random(Guid.NewGuid().GetHashCode())
            Dim width2, height2 As Integer
            Dim xx, yy As Integer
            ' screenLeft and screenTop are never assigned, so they add 0. A draw of xx 250 and yy
            ' 700 places the form at (250, 700).
            Dim screenLeft, screenTop As Integer
            If CPlayer.PopOutAutoMovmnt.CheckState = CheckState.Checked Then
                ' Next(0, 600) yields 0 to 599, and Next(0, 1024) yields 0 to 1023.
                xx = random.Next(0, 600) ' Width of the 
                yy = random1.Next(0, 1024) ' Height of the 
                Me.Location = New Point(xx + screenLeft, yy + screenTop)
            End If
            If CPlayer.PopOutsWidth.CheckState = CheckState.Checked Then
                Dim Wrel As Random = New Random(Guid.NewGuid().GetHashCode())
                Dim wid As Integer = Wrel.Next(0, 1024)
                Me.Width = wid
            End If
            If CPlayer.PopOutsHeight.CheckState = CheckState.Checked Then
                Dim Hrel As Random = New Random(Guid.NewGuid().GetHashCode())
                Dim Higt As Integer = Hrel.Next(0, 1024)
                Me.Height = Higt 'Height of the form
            End If
            ' This block runs last, so when it is checked its size replaces any width or height
            ' set by the two blocks above.
            If CPlayer.PopOutAutoMoveRsize.CheckState = CheckState.Checked Then
                width2 = random.Next(0, 600) ' Width of the 
                height2 = random1.Next(0, 1024) ' Height of the 
                Me.Size = New Size(width2, height2 + screenTop)
            End If
        Catch ex As Exception

        End Try
    End Sub' Timer1
    ''' <summary>
    ''' Only the first dropped path is used, and any further paths in a multi-file drop are ignored.
    ''' </summary>
    Private Sub CreatePictureBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                ' Filename --> Path as string
                Dim path As String() = DirectCast(e.Data.GetData(DataFormats.FileDrop), String())
                Dim myfile As String = path(0)
                ' oldImage is captured before Load replaces the box's Image, so it can still be
                ' disposed after the swap.
                Dim oldImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Load(myfile)
                Dim OurSize As New Size(320, 240)
                ' new Bitmap(image, size) draws a scaled copy, so the result is 320x240 whatever
                ' the source's aspect ratio. SetResolution changes only the DPI metadata, not the
                ' pixels.
                Dim cloneImage As New Bitmap(CreatePictureBox1.Image, OurSize)
                cloneImage.SetResolution(320, 240)
                ' The clone is created and shown before the loaded image is disposed, so the box
                ' is never left holding a disposed image.
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = cloneImage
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
    ''' A double-click on the picture opens a web page through the shell, and any failure is
    ''' ignored.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick

        Try
            System.Diagnostics.Process.Start("http://www.vendor-home.example")
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "Form Create12"
    ''' <summary>
    ''' This repeats the load, scale and swap sequence of the picture box's drop, so a file dropped
    ''' on the form surface also lands in CreatePictureBox1.
    ''' </summary>
    Private Sub CreatePic12_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                ' Filename --> Path as string
                Dim path As String() = DirectCast(e.Data.GetData(DataFormats.FileDrop), String())
                Dim myfile As String = path(0)
                Dim oldImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Load(myfile)
                Dim OurSize As New Size(320, 240)
                Dim cloneImage As New Bitmap(CreatePictureBox1.Image, OurSize)
                cloneImage.SetResolution(320, 240)
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = cloneImage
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
    ''' The form accepts only file drops, and the check runs again on each move while the drag is
    ''' over the form.
    ''' </summary>
    Private Sub CreatePic12_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragOver
        Try
            ' If the data is a file display the Copy cursor.
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                ' Display the copy cursor.
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub
#End Region

End Class

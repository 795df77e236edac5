' Keyboard shortcuts, picture dropping and window movement for a picture form, most of it acting
' on the controls of the separate CPlayer form and two other forms. The F5 to F8 keys share one
' pattern: pick an item in CPlayer.ChordsDJList1, enable the transport buttons, call
' CPlayer.player1, then start Timer1 and Timer7. F5, F6's stop branch, F7 and F8 act only while
' CPlayer.ViewReprod1 is checked, and F6's play branch only while it is unchecked. Timer1_Tick on
' this form reads its own interval and random window changes from CPlayer's options. Option
' Compare Text makes string comparisons such as A > "0" case-insensitive and text-ordered.
Option Compare Text

Imports WMPLib

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the number of background pictures listed on CPlayer, formatted with no decimals, and
    ''' is updated on each drop.
    ''' </summary>
    Friend WithEvents PictureSlides As System.Windows.Forms.Label

    ''' <summary>
    ''' Handles each key separately, so one press acts at most once per block. The outer Try
    ''' swallows any failure, which also ends the handler before any later key block runs.
    ''' </summary>
    Private Sub CreatePic5_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Ctrl shortcuts: T brings the selection form back in its normal state, Q clears the
            ' load screen setting and closes the player and menu forms, and C sends a Print Screen
            ' keystroke.
            If My.Computer.Keyboard.CtrlKeyDown Then

                If e.KeyCode = Keys.T Then
                    Try
                        My.Forms.PelneliaSelect.Show()
                        My.Forms.PelneliaSelect.WindowState = FormWindowState.Normal
                    Catch
                    End Try
                End If

                If e.KeyCode = Keys.Q Then
                    Try
                        My.Settings.LoadScreen = Nothing
                        CPlayer.Close()
                        My.Forms.Menu.Close()
                    Catch
                    End Try
                End If

                If e.KeyCode = Keys.C Then

                    Try
                        SendKeys.Send("{PRTSC}")
                    Catch
                    End Try

                End If

            End If

            If e.KeyCode = Keys.F1 Then

                Try
                    ' The guide is written to this fixed path first so Process.Start can open it
                    ' with the PDF handler. If writing failed and no earlier copy exists, the PDF
                    ' is not opened and the web page still opens.
                    SaveResources("C:\CmFiles\PelneliaUserGuide.pdf", My.Resources.PelneliaUsersGuide)
                    If My.Computer.FileSystem.FileExists("C:\CmFiles\PelneliaUserGuide.pdf") Then Process.Start("C:\CmFiles\PelneliaUserGuide.pdf")
                    Process.Start("www.userhelp.example")
                Catch
                End Try
            End If

            ' F7 is handled only in this block, so player1 runs once per press and only with
            ' ViewReprod1 checked.
            If e.KeyCode = Keys.F7 Then


                If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then

                    ' Repeat mode takes priority over random mode, as the existing comment below
                    ' notes.
                    If CPlayer.RepeatCB1.Checked = True Then

                        ' TCount is refreshed from the list first, so the check below sees the
                        ' current count, e.g. 3 items give "3", and "3" > "0" holds.
                        CPlayer.TCount.Text = FormatNumber(CPlayer.ChordsDJList1.Items.Count, 0)
                        Dim A As String = CPlayer.TCount.Text
                        ' This is a string comparison. "0" is not greater than "0", so an empty
                        ' list starts nothing, while any formatted count from "1" upward passes.
                        If A > "0" Then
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

                            ' Timer1 drives this form's random moves and resizes (see
                            ' Timer1_Tick). Timer7 is started alongside on every playback path.
                            CPlayer.Timer1.Start()
                            CPlayer.Timer7.Start()


                        End If



                    ' This check runs only when the repeat check above is off, so with both
                    ' options set the repeat block alone starts playback.
                    ElseIf CPlayer.randomItems.CheckState = CheckState.Checked Then

                        Dim Indexlist = CPlayer.ChordsDJList1.SelectedIndex
                        Indexlist = CPlayer.ChordsDJList1.SelectedIndex

                        Dim Instances As System.Random

                        Dim ListCalc As Integer = CInt(CPlayer.ChordsDJList1.Items.Count)
                        ' Seeding from a new Guid's hash gives instances made within the same
                        ' clock tick different sequences.
                        Instances = New System.Random(Guid.NewGuid().GetHashCode())
                        ' Next's upper bound is exclusive, so 5 items give a number from 1 to 5.
                        ' Subtracting 1 below turns it into a list index from 0 to 4. With an
                        ' empty list Next(1, 1) returns 1, selecting index 0 throws, and the outer
                        ' Catch ends the handler before player1.
                        CPlayer.randomnum.Text = Instances.Next(1, ListCalc + 1)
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

                        ' The labels show the item and its 1-based position, e.g. index 2 shows
                        ' "3", and TCount the list size.
                        CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList1.SelectedItem
                        CPlayer.indexingNum1.Text = CPlayer.ChordsDJList1.SelectedIndex + 1
                        CPlayer.TCount.Text = CPlayer.ChordsDJList1.Items.Count

                        ' Runs only when the player group is at any height other than 195 and
                        ' auto-open is on.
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

            End If
            ' This block plays only while ViewReprod1 is unchecked. While it is checked, the F6
            ' block further down stops playback instead.
            If e.KeyCode = Keys.F6 Then

                Try
                    Dim A As String = CPlayer.TCount.Text
                    ' Needs a count above "0" by the same string rule as F7, and ViewReprod1
                    ' unchecked.
                    If A > "0" AndAlso CPlayer.ViewReprod1.CheckState <> CheckState.Checked Then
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


            ' F9 hides the player, the list and its group. F10 shows the same three again.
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

                ' Previous item: only with ViewReprod1 checked, and any failure inside is
                ' swallowed so the other key blocks are unaffected.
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
                        CPlayer.indexingNum1.Text = CPlayer.ChordsDJList1.SelectedIndex + 1
                    Catch
                    End Try

                End If

            End If

            If e.KeyCode = Keys.F6 Then

                If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then

                    Try
                        ' Stop: the play, pause and unpause controls are shown with unpause
                        ' disabled, both timers stop so no further ticks run, and the progress bar
                        ' returns to 0.
                        CPlayer.playselec1.Visible = True
                        CPlayer.Pause1.Visible = True
                        CPlayer.Unpause1.Visible = True
                        CPlayer.Unpause1.Enabled = False
                        CPlayer.Timer1.Stop()
                        Dim ii As Integer
                        ii = 0
                        CPlayer.Timer7.Stop()
                        CPlayer.ProgressBar1.Value = ii
                        ' Both the player on CPlayer and this form's own cmplayer1 have their URL
                        ' cleared.
                        CPlayer.cmplayer1.URL = ""
                        cmplayer1.URL = ""
                        My.Forms.Menu.Unpause.Enabled = True
                    Catch

                    End Try
                End If
            End If

            If e.KeyCode = Keys.F8 Then
                If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                    Try
                        ' Next item needs at least two entries. At the last item, e.g. index 2 of
                        ' 3, setting index 3 throws and the inner Catch skips playback. With no
                        ' selection (-1) the first item is chosen and played.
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

    Private Sub CreatePictureBox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragEnter
        Try
            ' Only file drops get an effect. For any other data the effect is left unchanged, so
            ' the drop is refused.
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All

            End If
        Catch

        End Try
    End Sub

    Private Sub CreatePictureBox1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Try
            ' Resize mode. While _mouseDown is set the form's width and height follow the mouse
            ' position in the picture box. Otherwise the cursor shows a split shape within 3
            ' pixels of the form's right or bottom edge.
            If PictureFrameSizer.ChangeFrameSize.Checked Then
                If _mouseDown Then
                    Me.Width = e.X
                ElseIf e.X >= (Me.Width - 3) Then
                    Me.Cursor = Cursors.VSplit
                Else
                    Me.Cursor = Cursors.Default
                End If


                If _mouseDown Then
                    Me.Height = e.Y
                ElseIf e.Y >= (Me.Height - 3) Then
                    Me.Cursor = Cursors.HSplit
                Else
                    ' Keeps whatever the width check chose, so a VSplit cursor is not reset here.
                    Me.Cursor = Me.Cursor
                End If
                ' Leaving here skips the drag-move code, so the form is not moved while in resize
                ' mode.
                Exit Sub
            End If

            ' Drag move: offset is how far the cursor moved from the point grabbed inside the box.
            Dim offset As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Cursor = System.Windows.Forms.Cursors.Cross
                Location = Location + offset
                ' After the form moves by offset, the grabbed point sits under the cursor again.
                ' For example, grab at (10,10), move to (15,12): offset (5,2) moves the form, and
                ' mPrevPos stays (10,10). Without the button, mPrevPos follows the cursor so a
                ' drag starts from the press point.
                mPrevPos = e.Location - offset
            Else
                mPrevPos = e.Location
            End If

        Catch
        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try

            ' The box holds seconds: "5" gives 5000 ms. A non-numeric value, or 0 (an interval
            ' must be at least 1), throws here; the interval is then left as it was and the rest
            ' of the tick still runs.
            Try
                Timer1.Interval = CInt(CPlayer.PicListTime13.Text) * 1000
            Catch
            End Try

            ' f and g are never assigned and stay 0, so they add nothing to the position or size
            ' below.
            Dim x, y, w, e1, f, g As Integer
            Dim ran As System.Random = New System.Random(Guid.NewGuid().GetHashCode())
            Dim ranHeight As System.Random = New System.Random(Guid.NewGuid().GetHashCode())
            Dim ran2 As System.Random = New System.Random(Guid.NewGuid().GetHashCode())
            Dim ran2Height As System.Random = New System.Random(Guid.NewGuid().GetHashCode())
            Dim ran2W As System.Random = New System.Random(Guid.NewGuid().GetHashCode())
            Dim ran2W2 As System.Random = New System.Random(Guid.NewGuid().GetHashCode())
            ' Each option is applied in turn, so later ones override earlier ones. With both the
            ' width option and auto move-resize checked, the width from the move-resize block is
            ' the one kept.
            If CPlayer.PopOutAutoMovmnt.CheckState = CheckState.Checked Then

                ' Location is random with x from 0 to 749 and y from 0 to 1023.
                x = ran.Next(0, 750)
                y = ranHeight.Next(0, 1024)
                Me.Location = New Point(x + f, y + g)
            End If

            If CPlayer.PopOutsWidth.CheckState = CheckState.Checked Then
                Dim wddy As System.Random = New System.Random(Guid.NewGuid().GetHashCode())
                Dim wid As Integer = wddy.Next(0, 1024)
                Me.Width = wid
            End If

            If CPlayer.PopOutsHeight.CheckState = CheckState.Checked Then
                Dim hgght As System.Random = New System.Random(Guid.NewGuid().GetHashCode())
                Dim hit As Integer = hgght.Next(0, 1024)
                Me.Height = hit
            End If

            If CPlayer.PopOutAutoMoveRsize.CheckState = CheckState.Checked Then


                ' Takes the second draw from ran and ranHeight, so the new size is independent of
                ' the position chosen above: width 0 to 749, height 0 to 1023.
                e1 = ran.Next(0, 750)
                w = ranHeight.Next(0, 1024)
                Me.Size = New Size(e1, w + g)

            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub CreatePictureBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop
        Try
            ' Clears the background so only the dropped picture shows.
            CreatePictureBox1.BackgroundImage = Nothing
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim FileList As String() = DirectCast(e.Data.GetData(DataFormats.FileDrop), String())
                ' Only the first dropped file is displayed. All dropped paths are listed further
                ' down.
                Dim sFileName As String = FileList(0)
                Dim oldImage As Image = CreatePictureBox1.Image
                ' If Load throws, the outer Catch skips the listing step below as well, so nothing
                ' is added to the list.
                CreatePictureBox1.Load(sFileName)
                Dim newSize = New Size(320, 240)
                ' Makes a 320 by 240 copy of the loaded picture, which is what stays on screen.
                Dim newBmp = New Bitmap(CreatePictureBox1.Image, newSize)
                newBmp.SetResolution(320F, 240F)
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = newBmp
                ' The full-size image is disposed only after the copy is assigned, so the box
                ' never holds a disposed image.
                loadedImage.Dispose()
                ' Its loading and error pictures are kept for later loads, so they are not disposed.
                If oldImage IsNot Nothing AndAlso oldImage IsNot CreatePictureBox1.InitialImage AndAlso oldImage IsNot CreatePictureBox1.ErrorImage Then
                    oldImage.Dispose()
                End If

            End If
            Try
                ' This has its own Try, so a failure while listing keeps the picture already
                ' shown. If the data is not a file drop, paths is Nothing and the loop throws into
                ' this Catch.
                Dim paths() As String = e.Data.GetData(DataFormats.FileDrop, True)
                For Each FilePath As String In paths
                    CPlayer.BackGPictureListbox.Items.Add(FilePath)
                Next
                ' The strings are converted to numbers for the comparison. When nothing is
                ' selected the first entry is selected, and an existing selection is left alone.
                If CPlayer.BackGPictureListbox.SelectedIndex = "-1" Then
                    CPlayer.BackGPictureListbox.SelectedIndex = "0"
                End If
                ' The quantity label gets the raw count, and PictureSlides the same value
                ' formatted with no decimals.
                CPlayer.BAckGMainPicLbQty.Text = CPlayer.BackGPictureListbox.Items.Count
                PictureSlides.Text = FormatNumber(CPlayer.BAckGMainPicLbQty.Text, 0)
            Catch
            End Try


        Catch ex As Exception

        End Try

    End Sub

End Class

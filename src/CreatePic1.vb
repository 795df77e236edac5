Option Compare Text
''' <summary>
''' The main picture frame: a borderless frame edged by four docked panels, as the other picture
''' frames. Panel1 on the right and Panel2 at the bottom resize it, and Panel3 on the left and Panel4
''' at the top drag it. It shows picture list 9 in CreatePictureBox1, plays the cover page media in
''' CoverPageMediaPlayer, and holds the picture-in-picture cells picpanel1 to picpanel50 (each
''' PictureBoxN edged by four panels), their captions MovingText1 to MovingText50 and the text boxes
''' CreateRichTextBox1 to CreateRichTextBox10, all of which PictureFrameSizer and CPlayer drive.
''' </summary>
Public Class CreatePic1
    Public mPrevPos As New Point
    Private Sub pcolorsTrans()
        Try
            Panel1.BackColor = Color.Cornsilk
            Panel2.BackColor = Color.Cornsilk
            Panel3.BackColor = Color.Cornsilk
            Panel4.BackColor = Color.Cornsilk

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' A resource that is not a Byte array fails the cast and nothing is written. Every failure is
    ''' swallowed.
    ''' </summary>
    Sub SaveResources(ByVal filepath As String, ByVal file As [Object])
        Try
            My.Computer.FileSystem.WriteAllBytes(filepath, DirectCast(file, Byte()), False)


        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Nine steps from 90% to 10% opacity, 50 ms each, block the UI thread for about 450 ms before
    ''' the form closes. Refresh repaints each step because Sleep stops the message loop from doing
    ''' it.
    ''' </summary>
    Private Sub CreatePic1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try

            For alpha As Integer = 90 To 10 Step -10  'needs to animate'
                Me.Opacity = alpha / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(50)

            Next


        Catch ex As Exception
        End Try

    End Sub

#Region "Form move and resize"
    ''' <summary>
    ''' Only the picture box sets this, on MouseDown in resize mode, and its MouseUp clears it.
    ''' </summary>
    Dim _mouseDown As Boolean = False
    ''' <summary>
    ''' There are two modes. With ChangeFrameSize checked and the picture box pressed, the cursor's
    ''' client position becomes the width and height, putting the bottom-right corner under the
    ''' cursor. Otherwise a left-button drag moves the frame. The picture box's moves come here too,
    ''' in its own coordinates.
    ''' </summary>
    Private Sub CreatePic1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, CreatePictureBox1.MouseMove
        Try

            If PictureFrameSizer.ChangeFrameSize.Checked = True Then

                If _mouseDown Then
                    ' Resize window width
                    ' Beware: if one of the window size constraints width or height
                    ' (minimum / maximum) kicks in, the movement of the mouse is ignored
                    ' i.e. there's no outline resize but you can still drag the window
                    Me.Width = e.X
                Else
                    ' A 3-pixel band at the right edge shows the VSplit cursor before a resize
                    ' starts.
                    If e.X >= Me.Width - 3 Then
                        Me.Cursor = Cursors.VSplit
                    Else
                        Me.Cursor = Cursors.Default
                    End If
                End If

                ' Constrain the y-axis
                If _mouseDown Then
                    ' Resize window height
                    Me.Height = e.Y
                Else
                    ' A 3-pixel band at the bottom edge shows the HSplit cursor before a resize
                    ' starts.
                    If e.Y >= Me.Height - 3 Then
                        Me.Cursor = Cursors.HSplit
                    Else
                        Me.Cursor = Me.Cursor
                    End If
                End If
            Else
                ' Calculate the values
                Dim ds As New Size((e.X - mPrevPos.X), (e.Y - mPrevPos.Y))

                ' Check which button is clicked
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    ' Moving the form shifts the cursor's client position by -ds, so mPrevPos =
                    ' e.Location - ds keeps the grab point fixed. With mPrevPos (10,10) and the
                    ' cursor at (15,12), ds is (5,2), the form moves 5 right and 2 down, and
                    ' mPrevPos stays (10,10).
                    Me.Cursor = Cursors.Cross
                    ' Move the form
                    Me.Location += ds
                    ' Update the mouse's position compared to the form (mPrevPos)
                    mPrevPos = (e.Location - ds)
                Else

                    ' Any move without the left button records the position, so the first drag
                    ' delta is measured from where the button was pressed.
                    mPrevPos = e.Location
                End If

            End If

        Catch ex As Exception
        End Try
    End Sub
#End Region

    Dim down As Boolean = False
    ''' <summary>
    ''' Load fades in using the same blocking pattern as closing. It then shows the count of picture
    ''' list 9, whose pictures CPlayer's Timer197 puts into CreatePictureBox1, and starts Timer197.
    ''' </summary>
    Private Sub CreatePic1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' Border panels start Cornsilk here rather than the designer's DimGray.
            pcolorsTrans()
            CreatePictureBox1.AllowDrop = True

            ' With a bound of 1.1 the Double loop still reaches full opacity despite rounding in
            ' the 0.1 steps. Each of the 11 or 12 steps blocks the UI thread for 50 ms.
            For alpha As Double = 0 To 1.1 Step 0.1   'needs to animate'
                Me.Opacity = alpha
                Me.Refresh()


                System.Threading.Thread.Sleep(50)

            Next
            CPlayer.PiclistboxLbQty9.Text = CStr(CPlayer.PictureListBox9.Items.Count)
            CPlayer.Timer197.Start()

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Changes the picture of the picture frame CreatePic4 to one of its border pictures, picked at
    ''' random, and sets this frame's position and size to go with that art, as CreatePic4 does when
    ''' it loads. ChangeTheMPic and ChngPelneliaPic call it, PelneliaSelect's TimedPic on a timer.
    ''' </summary>
    Public Sub PicChanger()
        Try
            ' Next(1, 8) returns 1 through 7, one for each border picture.
            Dim rand As New Random(Guid.NewGuid().GetHashCode())
            Dim bdr As Integer = rand.Next(1, 8)

            If bdr = 1 Then
                CreatePic4.CreatePictureBox1.BackgroundImage = My.Resources.Border5

                ' Border5 uses a different position and size from the others.
                Me.Location = New Point(45, 107)
                Me.Size = New Size(244, 318)
            ElseIf bdr = 2 Then
                CreatePic4.CreatePictureBox1.BackgroundImage = My.Resources.Border6

                Me.Location = New Point(43, 46)
                Me.Size = New Size(242, 440)
            ElseIf bdr = 3 Then
                CreatePic4.CreatePictureBox1.BackgroundImage = My.Resources.billiardTable

                Me.Location = New Point(43, 46)
                Me.Size = New Size(242, 440)
            ElseIf bdr = 4 Then
                CreatePic4.CreatePictureBox1.BackgroundImage = My.Resources.Border

                Me.Location = New Point(43, 46)
                Me.Size = New Size(242, 440)
            ElseIf bdr = 5 Then
                CreatePic4.CreatePictureBox1.BackgroundImage = My.Resources.Border2

                Me.Location = New Point(43, 46)
                Me.Size = New Size(242, 440)
            ElseIf bdr = 6 Then
                CreatePic4.CreatePictureBox1.BackgroundImage = My.Resources.Border3

                Me.Location = New Point(43, 46)
                Me.Size = New Size(242, 440)
            ElseIf bdr = 7 Then
                CreatePic4.CreatePictureBox1.BackgroundImage = My.Resources.Border4

                Me.Location = New Point(43, 46)
                Me.Size = New Size(242, 440)
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' KeyPreview is on, so this handler sees keys before the child controls. Each If is tested in
    ''' turn on the same press. F6 runs its stop block with ViewReprod1 checked and its start block
    ''' otherwise, and F7 runs only its checked-player block, so player1 runs once per press.
    ''' </summary>
    Private Sub CreatePic1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Try


            ' CtrlKeyDown reads the live keyboard state, not e.Control.
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.T Then
                Try
                    PelneliaSelect.Show()
                    PelneliaSelect.WindowState = FormWindowState.Normal
                Catch ex As Exception
                End Try
            End If

            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.Q Then
                Try
                    My.Settings.LoadScreen = Nothing ' quits PELNELIA
                    CPlayer.Close()
                    My.Forms.Menu.Close()
                Catch ex As Exception
                End Try
            End If

            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.C Then
                Try
                    SendKeys.Send("{PRTSC}")
                Catch
                End Try

            End If

            If e.KeyCode = Keys.F1 Then
                Try
                    ' SaveResources swallows its own failures. If writing failed and no earlier
                    ' copy exists, the guide is not opened and the web page still opens.
                    SaveResources("C:\CmFiles\PelneliaUserGuide.pdf", My.Resources.PelneliaUsersGuide)
                    If My.Computer.FileSystem.FileExists("C:\CmFiles\PelneliaUserGuide.pdf") Then Process.Start("C:\CmFiles\PelneliaUserGuide.pdf")
                    Process.Start("www.userguide-site.example")


                Catch
                End Try
            End If

            If e.KeyCode = Keys.F7 Then
                If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                    If CPlayer.RepeatCB1.Checked Then
                        CPlayer.TCount.Text = FormatNumber(CPlayer.ChordsDJList1.Items.Count, 0)
                        ' Under Option Compare Text this is a text comparison, not a numeric one.
                        ' "0" fails, and any count starting with 1 to 9 passes, including a
                        ' grouped value such as "1,234" from FormatNumber.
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

                    ' Random mode picks a track itself and refreshes the labels. Otherwise the
                    ' current selection is played as it stands.
                    ElseIf CPlayer.randomItems.CheckState = CheckState.Checked Then

                        Dim randPl As New Random(Guid.NewGuid().GetHashCode())
                        ' Random.Next excludes its upper bound, so the value is 1 to Count and
                        ' the index 0 to Count - 1. With one item, Next(1, 2) returns 1 and index
                        ' 0 is selected. An empty list throws, and the outer handler skips the
                        ' rest of the key handling.
                        CPlayer.randomnum.Text = randPl.Next(1, CPlayer.ChordsDJList1.Items.Count + 1)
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
                        CPlayer.indexingNum1.Text = CStr(CPlayer.ChordsDJList1.SelectedIndex + 1)
                        CPlayer.TCount.Text = CStr(CPlayer.ChordsDJList1.Items.Count)

                        ' The open animation through Timer50 starts only when PlayerGroup1 is not
                        ' already 195 high and AutoOpenPlayers is checked.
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
                        CPlayer.TCount.Text = FormatNumber(CPlayer.ChordsDJList1.Items.Count, 0)
                        CPlayer.trackPlayer1Notplay.Text = CStr(CPlayer.ChordsDJList1.Items.Count)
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

            If e.KeyCode = Keys.F6 Then

                Try
                    ' This is the same text comparison on TCount, so any value starting with 1 to
                    ' 9 passes.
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
                Catch ex As Exception
                End Try

            End If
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
            ' With ViewReprod1 checked, F6 runs only this block: playback stops and the URLs are
            ' cleared.
            If e.KeyCode = Keys.F6 Then
                If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                    Try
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
                        ' At least two items are needed. At the last item, index + 1 is out of
                        ' range and throws, so the inner handler skips playback and the selection
                        ' stays.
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

#Region "Drag Drop"
    ''' <summary>
    ''' Serves the picture box and the form. Only file drops get an effect. Other data keeps
    ''' DragDropEffects.None and cannot be dropped.
    ''' </summary>
    Private Sub CreatePictureBox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragEnter, MyBase.DragOver
        Try

            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The interval is re-read on every tick, so a new PicListTime9 value takes effect from the
    ''' next tick. Text that is not a number, or a value below 1 second, throws here, the interval
    ''' is left as it was and the rest of the tick still runs.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            Try
                Timer1.Interval = CInt(CPlayer.PicListTime9.Text) * 1000
            Catch
            End Try

            ' Each Random gets its own seed from a Guid, so these generators give independent
            ' sequences.
            Dim past1 As New Random(Guid.NewGuid().GetHashCode())
            Dim past2 As New Random(Guid.NewGuid().GetHashCode())
            Dim past3 As New Random(Guid.NewGuid().GetHashCode())
            Dim past4 As New Random(Guid.NewGuid().GetHashCode())
            Dim past5 As New Random(Guid.NewGuid().GetHashCode())
            Dim past6 As New Random(Guid.NewGuid().GetHashCode())
            Dim predictableposX1 As Integer
            Dim predictableposX2 As Integer
            Dim predictableposY As Integer
            Dim predictableposY2 As Integer
            If CPlayer.PopOutAutoMovmnt.CheckState = CheckState.Checked Then
                predictableposX1 = past1.Next(0, 750)
                predictableposX2 = past2.Next(0, 1024)
                ' predictableposY and predictableposY2 are never assigned and stay 0, so X is 0 to
                ' 749 and Y is 0 to 1023.
                Me.Location = New Point((predictableposX1 + predictableposY), (predictableposX2 + predictableposY2))
            End If

            If CPlayer.PopOutsWidth.CheckState = CheckState.Checked Then
                Dim past3widthConst As New Random(Guid.NewGuid().GetHashCode())
                Dim predictableWidth As Integer
                ' Random.Next(0, 1024) gives a width of 0 to 1023 pixels.
                predictableWidth = past3widthConst.Next(0, 1024)
                Me.Width = predictableWidth   ' preset control size
            End If
            If CPlayer.PopOutsHeight.CheckState = CheckState.Checked Then
                Dim past3heightConst As New Random(Guid.NewGuid().GetHashCode())
                Dim predictableHeight As Integer
                predictableHeight = past3heightConst.Next(0, 1024)
                Me.Height = predictableHeight ' preset control size
            End If
            If CPlayer.PopOutAutoMoveRsize.CheckState = CheckState.Checked Then

                Dim predictableposXRsize As Integer
                Dim predictableposYRsize As Integer

                predictableposXRsize = past1.Next(0, 750)
                predictableposYRsize = past2.Next(0, 1024)
                ' Width is 0 to 749 and height 0 to 1023, since predictableposY2 is 0. past1 and
                ' past2 continue the sequences used for the move above.
                Me.Size = New Size(predictableposXRsize, predictableposY2 + predictableposYRsize) ' variable move and size
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Drops on the picture box or on the form. Only the first dropped path is used. The copy is
    ''' scaled to 320 x 240 pixels. SetResolution changes only the dpi stored in the bitmap, not its
    ''' size.
    ''' </summary>
    Private Sub CreatePictureBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop, MyBase.DragDrop
        Try

            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim astra() As String
                astra = e.Data.GetData(DataFormats.FileDrop)
                Dim ImageLocation As String
                ImageLocation = astra(0)
                Dim oldImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Load(ImageLocation)
                Dim resizebit As New Size(320, 240)
                Dim img As New Bitmap(CreatePictureBox1.Image, resizebit)
                img.SetResolution(320, 240)
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = img
                loadedImage.Dispose()
                ' Its loading and error pictures are kept for later loads, so they are not disposed.
                If oldImage IsNot Nothing AndAlso oldImage IsNot CreatePictureBox1.InitialImage AndAlso oldImage IsNot CreatePictureBox1.ErrorImage Then
                    oldImage.Dispose()
                End If

            End If

        Catch ex As Exception
        End Try
    End Sub
    Private Sub CreatePictureBox1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick
        Try


            ' This opens the item selected in SenderGroupBoxH with its associated program. A
            ' failure shows a message instead.
            If PlayerControl.ExtendToPicPopOuts.CheckState = CheckState.Checked Then
                If PlayerControl.theprocessor.CheckState = CheckState.Checked Then
                    Try
                        System.Diagnostics.Process.Start(CStr(PlayerControl.SenderGroupBoxH.SelectedItem))
                    Catch ex As Exception
                        MsgBox("Please try with another file" & Chr(13) & "Favor de Intentar con otro archivo", MsgBoxStyle.Information, "Pelnelia")
                    End Try
                End If
            End If
            If CPlayer.Programming.CheckState = CheckState.Checked Then

                If CPlayer.PictureCollage1.CheckState = CheckState.Checked Then

                    ' TActCodePlay runs only when TAtextOptInput1 holds text.
                    If CPlayer.TAtextOptInput1.Text <> "" Then
                        CPlayer.TActCodePlay()
                    Else

                    End If
                End If
            End If


            If PictureFrameSizer.MusicCue.Checked Then


                Try
                    If CPlayer.randomItems.CheckState = CheckState.Checked Or CPlayer.randomplayers.CheckState = CheckState.Checked Or CPlayer.FadeOutInScnds.CheckState = CheckState.Checked Then

                        ' No leaves the modes and the selection untouched. Yes clears all three
                        ' modes before cueing, even when Player 1 then turns out to be inactive.
                        If MessageBox.Show("Your Player mode will be set to normal upon this action." & Chr(13) & Chr(13) & "Would you like to Continue?" & Chr(13) & Chr(13) & "El modo de Reproducir regresará al estado normal en la ejecución de esta acción." & Chr(13) & "¿Desea Continuar?", "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                            CPlayer.randomItems.CheckState = CheckState.Unchecked
                            CPlayer.randomplayers.CheckState = CheckState.Unchecked
                            CPlayer.FadeOutInScnds.CheckState = CheckState.Unchecked

                            If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                                Dim cueword As String
                                Dim searchword As String
                                Dim indexnumber As Integer
                                Dim countstart As Integer
                                Dim found As Boolean = False
                                cueword = InputBox("Enter Selection to Cue for Play." & Chr(13) & Chr(13) & "Entrar Selección a Programar para Escuchar.", "Collage Music Cue")
                                If cueword = "" Then Exit Sub
                                CPlayer.search.Text = cueword
                                indexnumber = CPlayer.ChordsDJList1.Items.Count - 1

                                ' Each match overwrites the selection, so after the loop the last
                                ' matching item is selected, and srchnum holds the selected item's
                                ' one-based position.
                                For countstart = 0 To indexnumber
                                    'makes each item located in song one by one
                                    searchword = CPlayer.ChordsDJList1.Items.Item(countstart)
                                    ' A non-zero InStr position counts as True. Both sides are
                                    ' lowered and compared as text, so matching ignores case. An
                                    ' empty entry would be found at position 1 in every item, so a
                                    ' cancelled InputBox ends the cue above.
                                    If InStr(searchword.ToLower, CPlayer.search.Text.ToLower, CompareMethod.Text) Then
                                        'shows player they are plying
                                        CPlayer.ChordsDJList1.SelectedIndex = countstart
                                        found = True
                                    End If
                                    CPlayer.srchnum.Text = CStr(CPlayer.ChordsDJList1.SelectedIndex + 1)

                                Next
                                If Not found Then Exit Sub
                                ' The selection moves back one item from the last match, or to
                                ' item 0 when that match is the first item. For example, a last
                                ' match at index 4 leaves srchnum at "5" and the selection at
                                ' index 3. Any failure here leaves the selection where the loop
                                ' put it.
                                Try
                                    If CPlayer.srchnum.Text = "-1" Then
                                        CPlayer.ChordsDJList1.SelectedIndex = "0"
                                    ElseIf CPlayer.srchnum.Text > CPlayer.ChordsDJList1.Items.Count Or CPlayer.srchnum.Text < "-1" Then
                                        CPlayer.ChordsDJList1.SelectedIndex = "0"
                                    ElseIf CPlayer.srchnum.Text = "1" Then
                                        CPlayer.ChordsDJList1.SelectedIndex = "0"
                                    Else
                                        CPlayer.ChordsDJList1.SelectedIndex = CPlayer.ChordsDJList1.SelectedIndex - 1
                                    End If
                                Catch
                                End Try

                            Else
                                MsgBox("Activate Player 1." & Chr(13) & Chr(13) & "Activar el Reproductor 1.", MsgBoxStyle.Information, "Pelnelia")
                            End If
                        Else
                        End If
                    Else
                        ' None of the three special modes is checked here, so the cue runs without
                        ' asking; the search and adjustment match the confirmed branch above.
                        If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                            Dim cueword As String
                            Dim searchword As String
                            Dim indexnumber As Integer
                            Dim countstart As Integer
                            Dim found As Boolean = False
                            cueword = InputBox("Enter Selection to Cue for Play." & Chr(13) & Chr(13) & "Entrar Selección a Programar para Escuchar.", "Collage Music Cue")
                            If cueword = "" Then Exit Sub
                            CPlayer.search.Text = cueword
                            indexnumber = CPlayer.ChordsDJList1.Items.Count - 1

                            For countstart = 0 To indexnumber
                                'makes each item located in song one by one
                                searchword = CPlayer.ChordsDJList1.Items.Item(countstart)
                                If InStr(searchword.ToLower, CPlayer.search.Text.ToLower, CompareMethod.Text) Then
                                    'shows player they are plying
                                    CPlayer.ChordsDJList1.SelectedIndex = countstart
                                    found = True
                                End If
                                CPlayer.srchnum.Text = CStr(CPlayer.ChordsDJList1.SelectedIndex + 1)

                            Next
                            If Not found Then Exit Sub
                            Try
                                If CPlayer.srchnum.Text = "-1" Then
                                    CPlayer.ChordsDJList1.SelectedIndex = "0"
                                ElseIf CPlayer.srchnum.Text > CPlayer.ChordsDJList1.Items.Count Or CPlayer.srchnum.Text < "-1" Then
                                    CPlayer.ChordsDJList1.SelectedIndex = "0"
                                ElseIf CPlayer.srchnum.Text = "1" Then
                                    CPlayer.ChordsDJList1.SelectedIndex = "0"
                                Else
                                    CPlayer.ChordsDJList1.SelectedIndex = CPlayer.ChordsDJList1.SelectedIndex - 1
                                End If
                            Catch
                            End Try

                        Else
                            MsgBox("Activate Player 1." & Chr(13) & Chr(13) & "Activar el Reproductor 1.", MsgBoxStyle.Information, "Pelnelia")
                        End If
                    End If
                Catch ex As Exception
                End Try

            End If

        Catch
        End Try
    End Sub
#End Region

#Region "Resizers"

    ''' <summary>
    ''' With PopOutPicRbtn, Timer2 drags the right edge until MouseUp. With either thickness option,
    ''' Timer4 runs. sync captures the starting frame X and cursor X for the first tick.
    ''' </summary>
    Private Sub Panel1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
        Try


            If PictureFrameSizer.PopOutPicRbtn.Checked Then
                Timer2.Start()
                sync()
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
    ''' Timer2 is stopped whichever option is set, so it never outlives the press.
    ''' </summary>
    Private Sub Panel1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp
        Try


            Timer2.Stop()
            sync()
            Timer4.Stop()
        Catch
        End Try
    End Sub

    Dim alx As Integer
    Dim clx As Integer
    ''' <summary>
    ''' alx and clx are screen X coordinates. Their difference is the width that puts the right edge
    ''' under the cursor.
    ''' </summary>
    Private Sub sync()
        Try


            alx = Me.Location.X
            clx = Cursor.Position.X
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Timer2 keeps its default 100 ms interval. The width comes from the values captured by the
    ''' previous sync, so it trails the cursor by one tick. For a frame at X 600 and the cursor at X
    ''' 780, the width becomes 180.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try


            Me.Width = clx - alx

            sync()

            ' The same width goes to the listed frames and PLAYLISTCOLOR; this frame was already
            ' set above.
            If PictureFrameSizer.ResizeIFramesAll.Checked Then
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
                CreatePic15.Width = clx - alx
                CreatePic16.Width = clx - alx
            Else
            End If

        Catch
        End Try
    End Sub

    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        Try


            If PictureFrameSizer.PopOutPicRbtn.Checked Then
                Timer3.Start()
                sync2()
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
    ''' Timer3 and Timer4 are stopped whichever option is set, so they never outlive the press.
    ''' </summary>
    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        Try


            Timer3.Stop()
            If PictureFrameSizer.PopOutPicRbtn.Checked Then
                sync2()
            End If
            Timer4.Stop()

        Catch
        End Try
    End Sub

    Dim alxH As Integer
    Dim clxh As Integer
    ''' <summary>
    ''' alxH and clxh are screen Y coordinates. Their difference is the height that puts the bottom
    ''' edge under the cursor.
    ''' </summary>
    Private Sub sync2()
        Try


            alxH = Me.Location.Y
            clxh = Cursor.Position.Y
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Height is the cursor's screen Y minus the frame's top, one tick behind, as in Timer2_Tick. A
    ''' frame at Y 400 with the cursor at Y 520 becomes 120 high.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick

        Try

            Me.Height = clxh - alxH
            sync2()
            If PictureFrameSizer.ResizeIFramesAll.Checked Then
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
                CreatePic15.Height = clxh - alxH
                CreatePic16.Height = clxh - alxH
            Else
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Each tick moves all four border panels by 2 pixels. When ResizeIFramesAll is also checked,
    ''' the all-frames blocks move them together with the other frames.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick

        Try


            If PictureFrameSizer.ResizeIFrameInc.Checked And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Panel1.Width += 2
                Panel2.Height += 2
                Panel3.Width += 2
                Panel4.Height += 2

            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                ' The designer MinimumSize of each panel keeps its thickness at 5 pixels or more.
                Panel1.Width -= 2
                Panel2.Height -= 2
                Panel3.Width -= 2
                Panel4.Height -= 2


            End If

#Region "allfames"
            If PictureFrameSizer.ResizeIFramesAll.Checked And PictureFrameSizer.ResizeIFrameReduc.Checked Then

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
            Else
            End If

            If PictureFrameSizer.ResizeIFramesAll.Checked And PictureFrameSizer.ResizeIFrameInc.Checked Then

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
            Else
            End If


#End Region

        Catch
        End Try

    End Sub
#End Region

#Region "KeyPress"

    ''' <summary>
    ''' Panel3 and Panel4: a left-button drag always moves the frame, whatever ChangeFrameSize says.
    ''' mPrevPos is shared with the other move handlers and here holds the panel's coordinates.
    ''' </summary>
    Private Sub Panel3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove, Panel4.MouseMove
        Try


            ' Calculate the values
            Dim ds As New Size((e.X - mPrevPos.X), (e.Y - mPrevPos.Y))

            ' Check which button is clicked
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' Move the form
                Me.Location += ds
                ' Update the mouse's position compared to the form (mPrevPos)
                mPrevPos = (e.Location - ds)
            Else

                mPrevPos = e.Location
            End If

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Releasing in resize mode ends sizing.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseUp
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
    ''' In resize mode the press arms MouseMove to size the frame, and HSplit is shown for the whole
    ''' press.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDown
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

    Private Sub Panel4_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDoubleClick
        Try
            ' Cancel resets the dialog so it opens with its default colour next time. On OK the
            ' panel background images are cleared first, so the chosen colour shows.
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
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
        Catch
        End Try
    End Sub

    Private Sub Panel3_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseDoubleClick
        Try
            PelneliaSelect.WindowState = FormWindowState.Normal
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Panel2_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDoubleClick
        Try
            PelneliaSelect.AudioMix.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub
#End Region

End Class

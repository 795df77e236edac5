' Handles mouse, drag and timer events for a picture window that shows one image framed by four
' edge panels and works alongside several other picture and player forms. A double-click on the
' picture can open the selected file, run a programmed collage step, or prompt for a title and cue
' it in player 5's list. Dropping a file replaces the picture with a scaled copy. The edge panels
' resize the window by following the cursor while a timer runs, thicken or thin the frame edges on
' this and other picture forms, and drag the window together with CreatePic12. Field pairs filled
' by sync and sync2 hold the form edge and cursor coordinates that the timers read, sampled at
' mouse down and refreshed on each tick.
Option Compare Text

Imports System.IO
Imports System.Drawing.Imaging

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

#Region "MOVE FORM"

    ''' <summary>
    ''' Runs up to three independent actions in order, each gated by checkboxes on other forms; any
    ''' exception ends the handler silently.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDoubleClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick
        Try
            ' The selected item is opened only when both the pop-out extension and processor
            ' options are checked. Process.Start hands the string to the shell, so its associated
            ' program opens it, and a failure shows a bilingual message while the rest of the
            ' handler still runs.
            If PlayerControl.ExtendToPicPopOuts.CheckState = CheckState.Checked Then
                If PlayerControl.theprocessor.CheckState = CheckState.Checked Then
                    Try
                        System.Diagnostics.Process.Start(CStr(PlayerControl.SenderGroupBoxd.SelectedItem))
                    Catch ex As System.Exception
                        MsgBox("Please try with another file" & Chr(13) & "Favor de Intentar con otro archivo", MsgBoxStyle.Information, "Pelnelia")
                    End Try
                End If
            End If
            ' The programmed step for player 5 runs only when programming and collage 5 are on and
            ' the option text is not empty.
            If CPlayer.Programming.CheckState = CheckState.Checked Then
                If CPlayer.PictureCollage5.CheckState = CheckState.Checked Then
                    If CPlayer.TAtextOptInput5.Text <> "" Then
                        CPlayer.TactCodePlay5()
                    End If
                End If
            End If
            If PictureFrameSizer.MusicCue.Checked Then
                Try
                    ' The random, random-player and fade modes must be switched off before cueing.
                    ' Answering No leaves them on and cues nothing. The Else branch below repeats
                    ' the same cue steps without asking when none of the three is on.
                    If CPlayer.randomItems.CheckState = CheckState.Checked Or CPlayer.randomplayers.CheckState = CheckState.Checked Or CPlayer.FadeOutInScnds.CheckState = CheckState.Checked Then
                        If MessageBox.Show("Your Player mode will be set to normal upon this action." & vbCr & vbCr &
                                     "Would you like to Continue?" & vbCr & vbCr & "El modo de Reproducir regresará al estado normal en la ejecución de esta acción." & vbCr & "¿Desea Continuar?", "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                            CPlayer.randomItems.CheckState = CheckState.Unchecked
                            CPlayer.randomplayers.CheckState = CheckState.Unchecked
                            CPlayer.FadeOutInScnds.CheckState = CheckState.Unchecked
                            If CPlayer.ViewReprod5.CheckState = CheckState.Checked Then
                                Dim Response As String
                                Dim I As Integer
                                Dim found As Boolean = False
                                Response = InputBox("Enter Selection to Cue for Play." & vbCr & vbCr &
                                            "Entrar Selección a Programar para Escuchar.", "Collage Music Cue")
                                ' InputBox returns an empty string on Cancel as well as on an
                                ' empty answer, so either one stops here before any search.
                                If Response = "" Then Exit Sub
                                ' The loop reads the term back from the search box, so the box
                                ' shows what was searched for.
                                CPlayer.search.Text = Response.ToString
                                ' Every match overwrites the selection, so the last matching item
                                ' wins. Item I itself is selected, so a duplicated title selects
                                ' the matching copy.
                                For I = 0 To CPlayer.ChordsDJList5.Items.Count - 1
                                    Dim Item As String = CPlayer.ChordsDJList5.Items(I)
                                    ' InStr gives a 1-based position or 0, so any nonzero position
                                    ' counts as a match. Lowering both sides makes the match
                                    ' case-insensitive.
                                    If InStr(Item.ToLower, CPlayer.search.Text.ToLower) Then
                                        CPlayer.ChordsDJList5.SelectedIndex = I
                                        found = True
                                    End If
                                    ' The search box is rewritten on every pass, so it ends up
                                    ' holding the 1-based position of the selection left by the
                                    ' last match.
                                    CPlayer.srchnum.Text = CPlayer.ChordsDJList5.SelectedIndex + 1
                                Next
                                ' With no match, the list selection is left unchanged and nothing
                                ' is cued.
                                If Not found Then Exit Sub

                                ' When the final Else runs, the selection steps back one item
                                ' before the match. For example, a match at index 4 gives srchnum
                                ' "5" and leaves index 3 selected, while a match at index 0 gives
                                ' "1", which selects index 0. Errors here are ignored.
                                Try
                                    If CPlayer.srchnum.Text = "-1" Then
                                        CPlayer.ChordsDJList5.SelectedIndex = "0"
                                    ElseIf CPlayer.srchnum.Text > CPlayer.ChordsDJList5.Items.Count Or CPlayer.srchnum.Text < "-1" Then
                                        CPlayer.ChordsDJList5.SelectedIndex = "0"
                                    ElseIf CPlayer.srchnum.Text = "1" Then
                                        CPlayer.ChordsDJList5.SelectedIndex = "0"
                                    Else
                                        CPlayer.ChordsDJList5.SelectedIndex = CPlayer.ChordsDJList5.SelectedIndex - 1
                                    End If
                                Catch
                                End Try
                            Else
                                ' Cueing needs player 5's view to be on; otherwise only this
                                ' notice is shown and the modes stay unchecked.
                                MsgBox("Activate Player 5." & vbCr & vbCr &
                                            "Activar el Reproductor 5.", MsgBoxStyle.Information, "Pelnelia")
                            End If
                        End If
                    Else
                        ' Reached when none of the three play modes is on. It runs the same search
                        ' and step-back cue as above, without the confirmation.
                        If CPlayer.ViewReprod5.CheckState = CheckState.Checked Then
                            Dim Response As String
                            Dim I As Integer
                            Dim found As Boolean = False
                            Response = InputBox("Enter Selection to Cue for Play." & vbCr & vbCr &
                                            "Entrar Selección a Programar para Escuchar.", "Collage Music Cue")
                            If Response = "" Then Exit Sub
                            CPlayer.search.Text = Response.ToString
                            For I = 0 To CPlayer.ChordsDJList5.Items.Count - 1
                                Dim Item As String = CPlayer.ChordsDJList5.Items(I)
                                If InStr(Item.ToLower, CPlayer.search.Text.ToLower) Then
                                    CPlayer.ChordsDJList5.SelectedIndex = I
                                    found = True
                                End If
                                CPlayer.srchnum.Text = CPlayer.ChordsDJList5.SelectedIndex + 1
                            Next
                            If Not found Then Exit Sub

                            Try
                                If CPlayer.srchnum.Text = "-1" Then
                                    CPlayer.ChordsDJList5.SelectedIndex = "0"
                                ElseIf CPlayer.srchnum.Text > CPlayer.ChordsDJList5.Items.Count Or CPlayer.srchnum.Text < "-1" Then
                                    CPlayer.ChordsDJList5.SelectedIndex = "0"
                                ElseIf CPlayer.srchnum.Text = "1" Then
                                    CPlayer.ChordsDJList5.SelectedIndex = "0"
                                Else
                                    CPlayer.ChordsDJList5.SelectedIndex = CPlayer.ChordsDJList5.SelectedIndex - 1
                                End If
                            Catch
                            End Try
                        Else
                            MsgBox("Activate Player 5." & vbCr & vbCr &
                                            "Activar el Reproductor 5.", MsgBoxStyle.Information, "Pelnelia")
                        End If
                    End If
                Catch ex As System.Exception
                End Try
            End If
        Catch
        End Try
    End Sub

#End Region

#Region "Drag n' Drop"
    ''' <summary>
    ''' Only file drops are handled. The picture is replaced by a scaled copy, and both the loaded
    ''' full-size image and the previous picture are released.
    ''' </summary>
    Private Sub CreatePic5_DragDrop(sender As System.Object, e As System.Windows.Forms.DragEventArgs) Handles MyBase.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim arrFilePaths() As String = CType(e.Data.GetData(DataFormats.FileDrop), String())
                ' Only the first of several dropped files is used.
                Dim strTempPath As String = arrFilePaths(0)
                ' The current picture is kept so it can be disposed after the replacement is
                ' shown.
                Dim oldImage As Image = CreatePictureBox1.Image
                ' If the file cannot be read as an image, the exception ends the handler silently.
                CreatePictureBox1.Load(strTempPath)
                Dim sz As New Size(320, 240)
                ' The Bitmap constructor scales to exactly 320 by 240 whatever the source shape,
                ' so a 500 by 500 image is stretched to 320 by 240.
                Dim source As New Bitmap(CreatePictureBox1.Image, sz)
                ' Only the DPI metadata changes here. The pixel size stays 320 by 240.
                source.SetResolution(320, 240)
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = source
                ' The full-size loaded image is disposed once the copy is shown, so only the
                ' scaled bitmap stays alive.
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
    ''' Only file drops get a drop effect, which is what lets the DragDrop handler receive them.
    ''' </summary>
    Private Sub CreatePic5_DragOver(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles MyBase.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub
#End Region

#Region "SIZE SOUND FORM"
    ''' <summary>
    ''' Starts width tracking when the pop-out option is on. Either frame resize option starts
    ''' Timer4, and its tick reads which option applies.
    ''' </summary>
    Private Sub Panel1_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked Then
                ' The timer's first tick fires later on the UI thread, so the sync that follows
                ' has already filled the coordinates it reads.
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
    ''' Timer2 is stopped whichever option is checked, and a final sync leaves the fields at the
    ''' release position.
    ''' </summary>
    Private Sub Panel1_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        Try
            ' Undoes the TopMost that the timer ticks set on CreatePic12.
            CreatePic12.TopMost = False
            Timer2.Stop()
            sync()
            If PictureFrameSizer.ResizeIFrameInc.Checked Then
                Timer4.Stop()
            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked Then
                Timer4.Stop()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Holds the form's left edge and the cursor's screen X as last sampled by sync. Timer2 turns
    ''' their difference into the width.
    ''' </summary>
    Dim alx As Integer
    Dim clx As Integer

    ''' <summary>
    ''' The window width comes from the distance between the form's left edge and the cursor.
    ''' </summary>
    Private Sub sync()
        Try
            alx = Me.Location.X
            clx = Cursor.Position.X
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Makes the right edge follow the cursor. For example, with the form at X 100 and the cursor
    ''' at X 420, the width becomes 320.
    ''' </summary>
    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        Try
            CreatePic12.TopMost = True
            ' The width uses the sample from the previous tick or mouse down, so this form trails
            ' the cursor by one tick. CreatePic12 below gets the fresh sample.
            Me.Width = clx - alx
            sync()
            CreatePic12.Width = clx - alx
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' These are the vertical counterparts of alx and clx: the form's top Y and the cursor's screen
    ''' Y, filled by sync2.
    ''' </summary>
    Dim alxH As Integer
    Dim clxh As Integer

    ''' <summary>
    ''' Timer3 starts unconditionally here. Panel2_MouseUp stops it only when the pop-out option is
    ''' checked.
    ''' </summary>
    Private Sub Panel2_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        Try
            Timer3.Start()
            sync2()
            If PictureFrameSizer.ResizeIFrameInc.Checked Then
                Timer4.Start()
            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked Then
                Timer4.Start()
            End If
        Catch
        End Try
    End Sub

    Private Sub Panel2_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        Try
            CreatePic12.TopMost = False
            If PictureFrameSizer.PopOutPicRbtn.Checked Then
                Timer3.Stop()
                sync2()
            End If
            Try
                If PictureFrameSizer.ResizeIFrameInc.Checked Then
                    Timer4.Stop()
                End If
                If PictureFrameSizer.ResizeIFrameReduc.Checked Then
                    Timer4.Stop()
                End If
            Catch
            End Try
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The height comes from the form's top edge and the cursor's Y position.
    ''' </summary>
    Private Sub sync2()

        Try
            alxH = Me.Location.Y
            clxh = Cursor.Position.Y
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Makes the bottom edge follow the cursor. For example, with the form top at Y 50 and the
    ''' cursor at Y 290, the height becomes 240.
    ''' </summary>
    Private Sub Timer3_Tick(sender As System.Object, e As System.EventArgs) Handles Timer3.Tick
        Try
            Me.Height = clxh - alxH
            sync2()
            CreatePic12.Height = clxh - alxH
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Each tick changes edge-panel thickness by 2 pixels. With increase on and all off, this
    ''' form's panels gain 2 and lose 2, so they do not change, and CreatePic12's shrink by 2. With
    ''' reduce on and all off, this form's shrink by 4. With all and increase on, this form's and
    ''' the other listed forms' grow by 2 and CreatePic12's are unchanged. With all and reduce on,
    ''' this form's and CreatePic12's shrink by 2.
    ''' </summary>
    Private Sub Timer4_Tick(sender As System.Object, e As System.EventArgs) Handles Timer4.Tick
        Try
            CreatePic12.TopMost = True
            ' Panels 1 and 3 are vertical edges, so their Width is the thickness. Panels 2 and 4
            ' are horizontal edges, so their Height is the thickness.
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
            ' This shrink runs on every tick whatever is checked, so the net results above come
            ' from adding it to the branches around it.
            Panel1.Width -= 2
            Panel2.Height -= 2
            Panel3.Width -= 2
            Panel4.Height -= 2
            CreatePic12.Panel1.Width -= 2
            CreatePic12.Panel2.Height -= 2
            CreatePic12.Panel3.Width -= 2
            CreatePic12.Panel4.Height -= 2
            ' CreatePic12 appears in this list again, which cancels its unconditional shrink
            ' above.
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
                CreatePic1.Panel1.Width += 2
                CreatePic1.Panel2.Height += 2
                CreatePic1.Panel3.Width += 2
                CreatePic1.Panel4.Height += 2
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
        Catch
        End Try
    End Sub

#End Region

#Region "MOVE SOUND FORM"
    ''' <summary>
    ''' Dragging this edge moves the window and CreatePic12 by the same offset, so the two stay
    ''' aligned.
    ''' </summary>
    Private Sub Panel3_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove
        Try
            Dim mdif As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Location += mdif
                CreatePic12.TopMost = True
                CreatePic12.Location += mdif
                ' e.Location minus mdif equals the old mPrevPos, so the grab point stays fixed
                ' while the button is held. For example, with the anchor at (10,5) and a move to
                ' (14,7), the form moves by (4,2) and the anchor stays (10,5).
                mPrevPos = e.Location - mdif
            Else
                ' Without the left button, the anchor follows the cursor, so a drag starts from
                ' wherever the pointer was last seen.
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Works the same way as Panel3_MouseMove, so either edge can drag the window.
    ''' </summary>
    Private Sub Panel4_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseMove
        Try
            Dim mdif As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Location += mdif
                CreatePic12.TopMost = True
                CreatePic12.Location += mdif
                mPrevPos = e.Location - mdif
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' The resize option decides which flag is cleared: _mouseDown in resize mode, otherwise down.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseUp
        Try
            If PictureFrameSizer.ChangeFrameSize.Checked Then
                _mouseDown = False
                ' The HSplit cursor is set again on release, so it stays in place after resize
                ' mode ends a press.
                Me.Cursor = Cursors.HSplit
            Else
                down = False
            End If
        Catch
        End Try
    End Sub

    Private Sub CreatePictureBox1_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDown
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
#End Region

    ''' <summary>
    ''' Set on picture mouse down and cleared on mouse up when frame-size mode is off.
    ''' </summary>
    Dim down As Boolean

    ''' <summary>
    ''' Recolours all four edge panels with the chosen colour.
    ''' </summary>
    Private Sub Panel4_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDoubleClick
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ' On Cancel the dialog is reset to its defaults and the panels keep their look.
                ColorDialog1.Reset()
            Else
                ' The background images are cleared first, because an image would cover the new
                ' BackColor.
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

    ''' <summary>
    ''' The event is handled, but the body is empty, so moving the form triggers nothing here.
    ''' </summary>
    Private Sub CreatePic5_LocationChanged(sender As Object, e As System.EventArgs) Handles MyBase.LocationChanged

    End Sub
End Class

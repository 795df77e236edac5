' Runs a small borderless picture window that can be dragged around, given an image by dropping a
' file, faded on double-click to resume playback on the CPlayer form, and resized by dragging its
' edge panels. Dragging on the picture, Panel3 or Panel4 moves the form through the shared
' mPrevPos grab point. Pressing Panel1 or Panel2 starts Timer2 or Timer3, which set the width or
' height from the form-edge-to-pointer distance that sync or sync2 stores, and may copy that size
' to the CreatePic forms and PLAYLISTCOLOR; pressing can also start Timer4 for stepwise border
' thickness, and releasing stops the timers. Timer1, once enabled, picks a random number, launches
' one address with Process.Start, then disables itself. Option Compare Text makes the string tests
' below compare as text, and almost every handler swallows exceptions, so a failure partway
' through leaves the earlier steps applied.
Option Compare Text

Public Class PLAY
    ''' <summary>
    ''' Last mouse position, in client coordinates of whichever control raised the move event; the
    ''' picture box, Panel3 and Panel4 drag handlers all share it, so it holds the grab point while
    ''' the left button is down and follows the pointer otherwise.
    ''' </summary>
    Public mPrevPos As New Point

    Private _mouseDown As Boolean = False

    ''' <summary>
    ''' Screen X of the form's left edge, stored by sync; Timer2 subtracts it from clx to get the
    ''' new width.
    ''' </summary>
    Dim alx As Integer

    ''' <summary>
    ''' Pointer screen X, stored by sync in the same call as alx, so clx - alx is the distance from
    ''' the form's left edge to the pointer, e.g. 420 - 100 = 320.
    ''' </summary>
    Dim clx As Integer

    ''' <summary>
    ''' Screen Y of the form's top edge, stored by sync2 and paired with clxh for the height Timer3
    ''' applies.
    ''' </summary>
    Dim alxH As Integer

    ''' <summary>
    ''' Pointer screen Y from sync2; clxh - alxH is the distance from the form's top edge to the
    ''' pointer.
    ''' </summary>
    Dim clxh As Integer

    Dim down As Boolean = False

    Private Sub PLAY_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Transparency is turned on up front for the Opacity fade run on double-click.
            AllowTransparency = True
            ' AllowDrop must be set on the picture box for its DragEnter and DragDrop handlers to
            ' be raised.
            CreatePictureBox1.AllowDrop = True

            'INITIAL DISPOSITION OF THE PLAYER
            'DISPOSICION INICIAL DEL PLAYER

            CreatePictureBox1.Dock = DockStyle.Fill
            ' The form starts as a 32x32 square, and the picture box, docked to fill, takes
            ' whatever client area the form leaves it.
            Me.Size = New Size(32, 32)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Try
            'Construct a New RAMDOM number
            'Construir un Nuevo Numero aleatorio 
            Dim i As Integer
            ' Seeding from a fresh Guid's hash gives each tick its own seed, so two Random objects
            ' made close together do not repeat the same sequence as clock-based seeds can.
            Dim j As New Random(Guid.NewGuid().GetHashCode())
            ' The upper bound of Next is exclusive, so i ranges from 1 through 29.
            i = j.Next(1, 30)

            'If there is no image selected display a RAMDOM image.
            'Si no hay imagen seleccionada desplegar una imagen aleatoria.

            If i = 1 Then
                ' Each branch launches one address; from 7 onward most branches use the text typed
                ' in one of the CreateText forms when it is not empty and fall back to a fixed
                ' image address when it is. Several numbers map to the same form, so those forms
                ' are picked more often, e.g. CreateText5 is used for 9, 13, 17, 21 and 26.
                Process.Start("https://promo.example/PromoPics/Promo1.jpg")

            ElseIf i = 2 Then
                Process.Start("https://promo.example/PromoPics/Promo2.jpg")

            ElseIf i = 3 Then
                Process.Start("https://promo.example/PromoPics/Promo4.jpg")

            ElseIf i = 4 Then
                Process.Start("https://promo.example/PromoPics/Promo3.jpg")

            ElseIf i = 5 Then
                Process.Start("https://promo.example/PromoPics/Promo9.jpg")

            ElseIf i = 6 Then
                Process.Start("https://promo.example/PromoPics/Promo1.jpg")

            ElseIf i = 7 Then
                ' The typed text is passed to Process.Start exactly as entered, so whatever the
                ' field holds decides what is opened.
                If CreateText6.Text1.Text = "" Then
                    Process.Start("https://promo.example/PromoPics/Promo6.jpg")
                Else
                    Process.Start(CreateText6.Text1.Text)
                End If

            ElseIf i = 8 Then
                If CreateText7.Text1.Text = "" Then
                    Process.Start("https://promo.example/PromoPics/Promo7.jpg")
                Else
                    Process.Start(CreateText7.Text1.Text)
                End If

            ElseIf i = 9 Then
                If CreateText5.Text1.Text = "" Then
                    Process.Start("https://promo.example/PromoPics/Promo5.jpg")
                Else
                    Process.Start(CreateText5.Text1.Text)
                End If

            ElseIf i = 10 Then
                If CreateText1.Text1.Text = "" Then
                    Process.Start("https://promo.example/PromoPics/Promo10.jpg")
                Else
                    Process.Start(CreateText1.Text1.Text)
                End If

            ElseIf i = 11 Then
                If CreateText4.Text1.Text = "" Then
                    Process.Start("https://promo.example/PromoPics/Promo4.jpg")
                Else
                    Process.Start(CreateText4.Text1.Text)
                End If

            ElseIf i = 12 Then
                If CreateText3.Text1.Text = "" Then
                    Process.Start("https://promo.example/PromoPics/Promo3.jpg")
                Else
                    Process.Start(CreateText3.Text1.Text)
                End If

            ElseIf i = 13 Then
                If CreateText5.Text1.Text = "" Then
                    Process.Start("https://promo.example/PromoPics/Promo5.jpg")
                Else
                    Process.Start(CreateText5.Text1.Text)
                End If

            ElseIf i = 14 Then
                If CreateText2.Text1.Text = "" Then
                    Process.Start("https://promo.example/PromoPics/Promo2.jpg")
                Else
                    Process.Start(CreateText2.Text1.Text)
                End If

            ElseIf i = 15 Then
                If CreateText1.Text1.Text = "" Then
                    Process.Start("https://promo.example/PromoPics/Promo1.jpg")
                Else
                    Process.Start(CreateText1.Text1.Text)
                End If

            ElseIf i = 16 Then
                If CreateText7.Text1.Text = "" Then
                    Process.Start("https://promo.example/PromoPics/Promo7.jpg")
                Else
                    Process.Start(CreateText7.Text1.Text)
                End If

            ElseIf i = 17 Then
                If CreateText5.Text1.Text = "" Then
                    Process.Start("https://promo.example/PromoPics/Promo5.jpg")
                Else
                    Process.Start(CreateText5.Text1.Text)
                End If

            ElseIf i = 18 Then
                If CreateText1.Text1.Text = "" Then
                    Process.Start("https://promo.example/PromoPics/Promo1.jpg")
                Else
                    Process.Start(CreateText1.Text1.Text)
                End If

            ElseIf i = 19 Then
                If CreateText6.Text1.Text = "" Then
                    Process.Start("https://promo.example/PromoPics/Promo6.jpg")
                Else
                    Process.Start(CreateText6.Text1.Text)
                End If

            ElseIf i = 20 Then
                ' Number 20 ignores every text field and opens the site's home page.
                Process.Start("http://www.promosite.example")

            ElseIf i = 21 Then
                If CreateText5.Text1.Text = "" Then
                    Process.Start("https://promo.example/PromoPics/Promo5.jpg")
                Else
                    Process.Start(CreateText5.Text1.Text)
                End If

            ElseIf i = 22 Then
                If CreateText4.Text1.Text = "" Then
                    Process.Start("https://promo.example/PromoPics/Promo4.jpg")
                Else
                    Process.Start(CreateText4.Text1.Text)
                End If

            ElseIf i = 23 Then
                If CreateText3.Text1.Text = "" Then
                    Process.Start("https://promo.example/PromoPics/Promo3.jpg")
                Else
                    Process.Start(CreateText3.Text1.Text)
                End If

            ElseIf i = 24 Then
                If CreateText2.Text1.Text = "" Then
                    Process.Start("https://promo.example/PromoPics/Promo1.jpg")
                Else
                    Process.Start(CreateText2.Text1.Text)
                End If

            ElseIf i = 25 Then
                If CreateText4.Text1.Text = "" Then
                    Process.Start("https://promo.example/PromoPics/Promo4.jpg")
                Else
                    Process.Start(CreateText4.Text1.Text)
                End If

            ElseIf i = 26 Then
                If CreateText5.Text1.Text = "" Then
                    Process.Start("https://promo.example/PromoPics/Promo5.jpg")
                Else
                    Process.Start(CreateText5.Text1.Text)
                End If

            ElseIf i = 27 Then
                If CreateText6.Text1.Text = "" Then
                    Process.Start("https://promo.example/PromoPics/Promo6.jpg")
                Else
                    Process.Start(CreateText6.Text1.Text)
                End If

            ElseIf i = 28 Then
                If CreateText7.Text1.Text = "" Then
                    Process.Start("https://promo.example/PromoPics/Promo7.jpg")
                Else
                    Process.Start(CreateText7.Text1.Text)
                End If

            ElseIf i = 29 Then
                If CreateText1.Text1.Text = "" Then
                    Process.Start("https://promo.example/PromoPics/Promo1.jpg")
                Else
                    Process.Start(CreateText1.Text1.Text)
                End If

            ElseIf i = 30 Then
                If CreateText3.Text1.Text = "" Then
                    Process.Start("https://promo.example/PromoPics/Promo3.jpg")
                Else
                    Process.Start(CreateText3.Text1.Text)
                End If

            End If

        Catch ex As Exception
            ' A failed launch, such as typed text that Process.Start cannot open, falls back to
            ' the home page.
            Process.Start("http://www.promosite.example")
        End Try

        ' Disabling here limits each enabling of Timer1 to one launch; it sits after the Try, so
        ' it also follows a fallback launch from the Catch.
        Timer1.Enabled = False

    End Sub

    Private Sub CreatePictureBox1_DragEnter(sender As Object, e As DragEventArgs) Handles CreatePictureBox1.DragEnter
        Try
            ' Only file-drop data is granted an effect here, so only dropped files reach the
            ' DragDrop handler's load step.
            If (e.Data.GetDataPresent(DataFormats.FileDrop)) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub

    Private Sub CreatePictureBox1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick
        Try
            Dim i As Integer
            'Opacity credit
            i = 90
            ' i runs 90, 80, ..., 10: nine steps of 0.1 opacity with a 100 ms sleep each, so the
            ' UI thread is held for about 0.9 s and the form repaints only through the explicit
            ' Refresh calls.
            Do While i >= 10
                'Set image alpha
                Me.Opacity = i / 100
                'Redraw
                Me.Refresh()
                'Slow the animation down
                System.Threading.Thread.Sleep(100)
                i -= 10
            Loop

            ' Restores full opacity after the fade; Opacity is a fraction from 0 to 1, and 100 is
            ' taken as the top of that range.
            Me.Opacity = 100

            ' Re-enables the picture boxes on the reverse and forward player forms before playback
            ' is resumed.
            REVERSEPLAYER.CreatePictureBox1.Enabled = True
            FOWARDPLAYER.CreatePictureBox1.Enabled = True

            ' The inner Try keeps a failure on the CPlayer forms out of the outer handler; both
            ' swallow it, so the lines that ran before the failing one stay applied.
            Try
                ' TCount's text is compared with "0" as a string, not as a number, so "5" passes
                ' while "0" or an empty field does not; only then does playback resume through
                ' CPlayer.player1 and the related controls get enabled.
                If CPlayer.TCount.Text > "0" Then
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

        Catch ex As Exception

        End Try
    End Sub

    Private Sub CreatePictureBox1_DragDrop(sender As Object, e As DragEventArgs) Handles CreatePictureBox1.DragDrop
        Try
            If (e.Data.GetDataPresent(DataFormats.FileDrop)) Then
                Dim path() As String
                ' The FileDrop payload is an array of paths; only the first is loaded and any
                ' others are ignored.
                path = e.Data.GetData(DataFormats.FileDrop)
                Dim file As String
                file = path(0)
                ' The current image is kept so it can be disposed once its replacement is in
                ' place.
                Dim oldImage As Image = CreatePictureBox1.Image
                ' Load reads the file synchronously into Image; if it cannot be read as an image,
                ' the exception goes to the Catch and the resize below is skipped.
                CreatePictureBox1.Load(file)

                'Resize it

                Dim bm1 As Bitmap
                Dim imgSize As New Size(320, 240)
                ' This Bitmap constructor scales the loaded picture to exactly 320x240 pixels
                ' whatever its shape, e.g. a 1920x1080 photo is squeezed from 16:9 to 4:3.
                Dim newbmp As New Bitmap(CreatePictureBox1.Image, imgSize)
                bm1 = newbmp
                ' SetResolution changes only the stored DPI values (320 horizontal, 240 vertical);
                ' the pixel size stays 320x240.
                bm1.SetResolution(320, 240)
                ' The full-size loaded image is no longer shown once the scaled copy is assigned,
                ' so it is disposed right after the swap.
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = bm1
                loadedImage.Dispose()
                ' Its loading and error pictures are kept for later loads, so they are not disposed.
                If oldImage IsNot Nothing AndAlso oldImage IsNot CreatePictureBox1.InitialImage AndAlso oldImage IsNot CreatePictureBox1.ErrorImage Then
                    oldImage.Dispose()
                End If
            End If


        Catch ex As Exception

        End Try
    End Sub

    Private Sub CreatePictureBox1_MouseMove(sender As Object, e As MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Try
            'Move the form without border

            Dim delta = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            ' While the left button is held, the form moves by the pointer's offset from the grab
            ' point. E.g. with mPrevPos (10,10) and the pointer at (15,12), delta is (5,2), the
            ' form shifts 5 right and 2 down, and mPrevPos = (15,12) - (5,2) = (10,10) stays the
            ' grab point, since the form moving under the pointer brings the next event's position
            ' back near it.
            If e.Button = MouseButtons.Left Then
                Cursor = Cursors.Cross
                Me.Location += delta
                mPrevPos = e.Location - delta
            Else
                ' With the left button up, mPrevPos just follows the pointer, so the grab point is
                ' current at the moment a drag begins.
                mPrevPos = e.Location

            End If
        Catch

        End Try

    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Try
            'Synced controls for mobility
            Me.Width = clx - alx
            sync()

            ' syncronized settings
            ' puntos del IControl
            If PictureFrameSizer.ResizeIFramesAll.Checked = True Then
                ' When ResizeIFramesAll is checked, the same width is copied to each CreatePic
                ' form and PLAYLISTCOLOR, so they keep this form's width.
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

        Catch

        End Try
    End Sub

    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        Try
            'Sincronizacion de los paneles para sera mas fácil su manipulación
            Me.Height = clxh - alxH
            ' As in Timer2, the height comes from the previous sync2 before sync2 refreshes it;
            ' e.g. top edge at 200 and pointer at 440 gives a height of 240.
            sync2()

            ' syncronized settings
            ' puntos del IControl
            If PictureFrameSizer.ResizeIFramesAll.Checked = True Then
                ' The same copy-to-all rule as the width timer, applied to height.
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

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Each tick thickens or thins the edge panels by 2 px. Every panel has a MinimumSize of 5 px,
    ''' so thinning stops there. If Inc and Reduc are both checked, the changes cancel out.
    ''' </summary>
    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick
        Try

            'Incremental width and Height
            If PictureFrameSizer.ResizeIFrameInc.Checked = True And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                ' With ResizeIFramesAll unchecked, only this form's edge panels change: Panel1 and
                ' Panel3 in width, Panel2 and Panel4 in height.
                Panel1.Width += 2
                Panel2.Height += 2
                Panel3.Width += 2
                Panel4.Height += 2

            End If

            'Minimizing width and Height

            If PictureFrameSizer.ResizeIFrameReduc.Checked = True And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Panel1.Width -= 2
                Panel2.Height -= 2
                Panel3.Width -= 2
                Panel4.Height -= 2
            End If

            '------------------------------------------------------------
            'INCREMENTAL FOR THE IFRAME

            'Minimizing width and Height

            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                ' With ResizeIFramesAll checked, the same 2 px step goes to the four edge panels
                ' of each CreatePic form and PLAYLISTCOLOR as well as to this form's own, so all
                ' frames keep matching borders.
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

            'Incremental width and Height

            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameInc.Checked = True Then

                ' Growing mirrors the shrinking block above, adding 2 px to the same panels in the
                ' same order.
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
        Catch

        End Try
    End Sub

    Private Sub Panel2_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel2.MouseDown
        Try
            'IFrame Dimensions


            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                ' sync2 stores the starting top edge and pointer Y so that Timer3's first tick has
                ' values to subtract.
                Timer3.Start()
                sync2()

            End If

            'Incremental width and Height

            If PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                ' Calling Start on a timer that is already running keeps it running, so having
                ' both Inc and Reduc checked still leaves one Timer4 going.
                Timer4.Start()
            End If

            'Minimizing width and Height

            If PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                Timer4.Start()
            End If

        Catch

        End Try
    End Sub

    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel2.MouseUp
        Try
            'IFrame Dimensions

            Timer3.Stop()
            ' Timer3 is stopped whatever the option state, so releasing always ends height
            ' tracking; this final sync2 only refreshes the stored Y values and does not resize.
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                sync2()

            End If

            'Incremental width and Height

            Timer4.Stop()

        Catch

        End Try
    End Sub

    Private Sub Panel1_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel1.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                ' This is the width counterpart of Panel2's press: Timer2 starts and sync stores
                ' the starting left edge and pointer X.
                Timer2.Start()
                sync()

            End If

            'Incremental width and Height

            If PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                Timer4.Start()
            End If

            'Minimizing width and Height

            If PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                Timer4.Start()
            End If

        Catch

        End Try
    End Sub

    Private Sub Panel1_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel1.MouseUp
        Try
            ' Stopped unconditionally, as Timer3 is in Panel2_MouseUp.
            Timer2.Stop()
            ' This sync only refreshes alx and clx after the drag ends; the width itself is not
            ' changed here.
            sync()

            'Incremental width and Height

            Timer4.Stop()

        Catch

        End Try
    End Sub

    Private Sub Panel4_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles Panel4.MouseDoubleClick
        Try
            ' On Cancel the dialog is reset to its defaults and the panels keep their current
            ' look.
            If (ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel) Then

                ColorDialog1.Reset()

                'DEVUELVE UN STOP,
                'SI SE OPRIME EL BOTON CANCEL
                Exit Sub

            End If

            ' Background images are cleared first, because a panel's BackgroundImage is drawn over
            ' its BackColor and would hide the chosen color.
            Me.Panel1.BackgroundImage = Nothing
            Me.Panel2.BackgroundImage = Nothing
            Me.Panel3.BackgroundImage = Nothing
            Me.Panel4.BackgroundImage = Nothing

            ' All four edge panels get the same chosen color.
            Me.Panel1.BackColor = Me.ColorDialog1.Color
            Me.Panel2.BackColor = Me.ColorDialog1.Color
            Me.Panel3.BackColor = Me.ColorDialog1.Color
            Me.Panel4.BackColor = Me.ColorDialog1.Color
        Catch

        End Try
    End Sub

    Private Sub Panel3_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel3.MouseMove
        Try
            'Move the form without border

            Dim delta = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)


            ' This uses the same grab-point dragging as the picture box and shares mPrevPos with
            ' it, but does not change the cursor.
            If e.Button = MouseButtons.Left Then
                Me.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location

            End If
        Catch

        End Try

    End Sub

    Private Sub Panel4_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel4.MouseMove
        Try
            'Move the form without border

            Dim delta = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)


            ' Panel4 drags the form the same way; its double-click separately opens the color
            ' dialog.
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
    ''' Both values are screen coordinates, since a top-level form's Location is in screen space, so
    ''' their difference is a width in pixels; if reading them throws, the previous values are kept.
    ''' </summary>
    Private Sub sync()
        Try
            alx = Me.Location.X
            clx = (Windows.Forms.Cursor.Position.X)
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Stores the top edge and pointer Y together in one call, mirroring sync for X; it is the only
    ''' one of the pair that other forms can call.
    ''' </summary>
    Public Sub sync2()
        Try
            alxH = Me.Location.Y
            clxh = (Windows.Forms.Cursor.Position.Y)
        Catch

        End Try
    End Sub

End Class

' Shows a picture that fills the form, takes a dropped image file, speaks text aloud on
' double-click, and lets the user drag the form by its picture or its Panel3 and Panel4 edges.
' Timer1 opens one randomly chosen promo page or a user-entered address from a CreateText form,
' then switches itself off. Pressing Panel1 or Panel2 does one of two things, depending on options
' on the PictureFrameSizer form. It can stretch the form toward the cursor through Timer2 or
' Timer3, which read the X and Y values captured by sync and sync2. It can also grow or shrink the
' edge panels through Timer4, and releasing the panel stops those timers. Most handlers swallow
' exceptions, so a failure stops that handler partway with no message.
Option Compare Text
Public Class VoiceWidget
    ''' <summary>
    ''' Last pointer position, in the coordinates of whichever control raised the mouse move. It is
    ''' shared by the picture box, Panel3 and Panel4 drag handlers, and it is public so other code
    ''' can read or set it.
    ''' </summary>
    Public mPrevPos As New Point

    Private Sub VoiceWidget_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any exception during setup is swallowed and leaves the later steps undone; for example,
        ' a failed transparency setting would skip the docking and the resize.
        Try
            AllowTransparency = True
            ' AllowDrop must be on for the picture box to raise DragEnter and DragDrop at all.
            CreatePictureBox1.AllowDrop = True
            ' Filling the form lets the picture box receive mouse and drop events over the area it
            ' covers, which the drag-move, double-click and drop handlers rely on.
            CreatePictureBox1.Dock = DockStyle.Fill


            Size = New Size(32, 32)
        Catch ex As Exception

        End Try
    End Sub
    Private _mouseDown As New Boolean()

    ''' <summary>
    ''' InitializeComponent runs first because Load and every handler touch the designer-created
    ''' controls and timers.
    ''' </summary>
    Public Sub New()

        ' Inclusión de la llamada requerida por el Diseñador Windows   
        InitializeComponent()

        ' Agregar cualquier inicialización después de la llamada a InitializeComponent()
    End Sub

    ''' <summary>
    ''' Opens one randomly chosen page each time the timer fires, then disables the timer, so each
    ''' enable yields at most one opened page.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            Dim CHANGEPROMO As Integer
            ' Seeding from a fresh GUID hash gives a different sequence on each tick, even when
            ' ticks are close together, where a time-based seed could repeat.
            Dim rndnum As New Random(Guid.NewGuid().GetHashCode())
            ' The upper bound of Next is exclusive, so the value ranges from 1 to 29.
            CHANGEPROMO = rndnum.Next(1, 30)
            ' Values 1 to 6 and 20 open fixed pages. The other values prefer the address typed
            ' into Text1 of one of the CreateText forms and fall back to a fixed picture when that
            ' box is empty.
            If CHANGEPROMO = 1 Then
                Process.Start("https://downloads.example/PromoPics/Promo1.jpg")
            ElseIf CHANGEPROMO = 2 Then
                Process.Start("https://downloads.example/PromoPics/Promo2.jpg")
            ElseIf CHANGEPROMO = 3 Then
                Process.Start("https://downloads.example/PromoPics/Promo4.jpg")
            ElseIf CHANGEPROMO = 4 Then
                Process.Start("https://downloads.example/PromoPics/Promo3.jpg")
            ElseIf CHANGEPROMO = 5 Then
                Process.Start("https://downloads.example/PromoPics/Promo9.jpg")
            ElseIf CHANGEPROMO = 6 Then
                Process.Start("https://downloads.example/PromoPics/Promo1.jpg")
            ElseIf CHANGEPROMO = 7 Then
                ' Process.Start hands the text to the shell, so the box may hold a web address or
                ' a file or program path; text the shell cannot open throws and lands in the
                ' Catch.
                If CreateText6.Text1.Text = "" Then
                    Process.Start("https://downloads.example/PromoPics/Promo6.jpg")
                Else
                    Process.Start(CreateText6.Text1.Text)
                End If

            ElseIf CHANGEPROMO = 8 Then
                If CreateText7.Text1.Text = "" Then
                    Process.Start("https://downloads.example/PromoPics/Promo7.jpg")
                Else
                    Process.Start(CreateText7.Text1.Text)
                End If

            ElseIf CHANGEPROMO = 9 Then
                If CreateText5.Text1.Text = "" Then
                    Process.Start("https://downloads.example/PromoPics/Promo5.jpg")
                Else
                    Process.Start(CreateText5.Text1.Text)
                End If

            ElseIf CHANGEPROMO = 10 Then
                If CreateText1.Text1.Text = "" Then
                    Process.Start("https://downloads.example/PromoPics/Promo10.jpg")
                Else
                    Process.Start(CreateText1.Text1.Text)
                End If

            ElseIf CHANGEPROMO = 11 Then
                If CreateText4.Text1.Text = "" Then
                    Process.Start("https://downloads.example/PromoPics/Promo4.jpg")
                Else
                    Process.Start(CreateText4.Text1.Text)
                End If

            ElseIf CHANGEPROMO = 12 Then
                If CreateText3.Text1.Text = "" Then
                    Process.Start("https://downloads.example/PromoPics/Promo3.jpg")
                Else
                    Process.Start(CreateText3.Text1.Text)
                End If

            ElseIf CHANGEPROMO = 13 Then
                If CreateText5.Text1.Text = "" Then
                    Process.Start("https://downloads.example/PromoPics/Promo5.jpg")
                Else
                    Process.Start(CreateText5.Text1.Text)
                End If

            ElseIf CHANGEPROMO = 14 Then
                If CreateText2.Text1.Text = "" Then
                    Process.Start("https://downloads.example/PromoPics/Promo2.jpg")
                Else
                    Process.Start(CreateText2.Text1.Text)
                End If
            ElseIf CHANGEPROMO = 15 Then
                If CreateText1.Text1.Text = "" Then
                    Process.Start("https://downloads.example/PromoPics/Promo1.jpg")
                Else
                    Process.Start(CreateText1.Text1.Text)
                End If

            ElseIf CHANGEPROMO = 16 Then
                If CreateText7.Text1.Text = "" Then
                    Process.Start("https://downloads.example/PromoPics/Promo7.jpg")
                Else
                    Process.Start(CreateText7.Text1.Text)
                End If

            ElseIf CHANGEPROMO = 17 Then
                If CreateText5.Text1.Text = "" Then
                    Process.Start("https://downloads.example/PromoPics/Promo5.jpg")
                Else
                    Process.Start(CreateText5.Text1.Text)
                End If

            ElseIf CHANGEPROMO = 18 Then
                If CreateText1.Text1.Text = "" Then
                    Process.Start("https://downloads.example/PromoPics/Promo1.jpg")
                Else
                    Process.Start(CreateText1.Text1.Text)
                End If

            ElseIf CHANGEPROMO = 19 Then
                If CreateText6.Text1.Text = "" Then
                    Process.Start("https://downloads.example/PromoPics/Promo6.jpg")
                Else
                    Process.Start(CreateText6.Text1.Text)
                End If

            ElseIf CHANGEPROMO = 20 Then
                Process.Start("http://www.promo-site.example")
            ElseIf CHANGEPROMO = 21 Then
                If CreateText5.Text1.Text = "" Then
                    Process.Start("https://downloads.example/PromoPics/Promo5.jpg")
                Else
                    Process.Start(CreateText5.Text1.Text)
                End If

            ElseIf CHANGEPROMO = 22 Then
                If CreateText4.Text1.Text = "" Then
                    Process.Start("https://downloads.example/PromoPics/Promo4.jpg")
                Else
                    Process.Start(CreateText4.Text1.Text)
                End If

            ElseIf CHANGEPROMO = 23 Then
                If CreateText3.Text1.Text = "" Then
                    Process.Start("https://downloads.example/PromoPics/Promo3.jpg")
                Else
                    Process.Start(CreateText3.Text1.Text)
                End If

            ElseIf CHANGEPROMO = 24 Then
                If CreateText2.Text1.Text = "" Then
                    Process.Start("https://downloads.example/PromoPics/Promo1.jpg")
                Else
                    Process.Start(CreateText2.Text1.Text)
                End If
            ElseIf CHANGEPROMO = 25 Then
                If CreateText4.Text1.Text = "" Then
                    Process.Start("https://downloads.example/PromoPics/Promo4.jpg")
                Else
                    Process.Start(CreateText4.Text1.Text)
                End If

            ElseIf CHANGEPROMO = 26 Then
                If CreateText5.Text1.Text = "" Then
                    Process.Start("https://downloads.example/PromoPics/Promo5.jpg")
                Else
                    Process.Start(CreateText5.Text1.Text)
                End If

            ElseIf CHANGEPROMO = 27 Then
                If CreateText6.Text1.Text = "" Then
                    Process.Start("https://downloads.example/PromoPics/Promo6.jpg")
                Else
                    Process.Start(CreateText6.Text1.Text)
                End If

            ElseIf CHANGEPROMO = 28 Then
                If CreateText7.Text1.Text = "" Then
                    Process.Start("https://downloads.example/PromoPics/Promo7.jpg")
                Else
                    Process.Start(CreateText7.Text1.Text)
                End If

            ElseIf CHANGEPROMO = 29 Then
                If CreateText1.Text1.Text = "" Then
                    Process.Start("https://downloads.example/PromoPics/Promo1.jpg")
                Else
                    Process.Start(CreateText1.Text1.Text)
                End If

            ElseIf CHANGEPROMO = 30 Then
                If CreateText3.Text1.Text = "" Then
                    Process.Start("https://downloads.example/PromoPics/Promo3.jpg")
                Else
                    Process.Start(CreateText3.Text1.Text)
                End If


            End If
        Catch ex As Exception
            ' Any failure, such as an unopenable typed address, opens the promo site instead; if
            ' that start also throws, the exception leaves this handler before Timer1 is disabled.
            Process.Start("http://www.promo-site.example")
        End Try
        ' This sits outside the Try, so the timer is switched off after a normal branch and after
        ' a handled failure alike.
        Timer1.Enabled = False
    End Sub

   

    ''' <summary>
    ''' Only file drops get an effect; other data keeps the effect None, so Windows refuses the drop
    ''' and DragDrop is not raised for it.
    ''' </summary>
    Private Sub CreatePictureBox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragEnter
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Fades the widget out, restores it, then speaks the text from Text1 of CreateText8 through
    ''' the SAPI voice COM object.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick
        Try
            Dim j As Integer
            ' Opacity steps through 0.9, 0.8 and so on down to 0.1: nine frames 100 ms apart,
            ' about 0.9 s in all. Sleep blocks the UI thread, so Refresh is needed to paint each
            ' frame before the pause.
            For j = 90 To 10 Step -10

                Me.Opacity = j / 100

                Me.Refresh()

                System.Threading.Thread.Sleep(100)

            Next
            ' The form clamps Opacity to 1.0, so this restores full opacity.
            Me.Opacity = 100

            Dim vResponse As String


            Dim Voice As Object        'this is the voice variable

            vResponse = CreateText8.Text1.Text
            ' The voice is created late-bound as Object, so Speak is resolved at run time; this
            ' needs Option Strict Off, and a missing speech runtime throws into the empty Catch.
            Voice = CreateObject("SAPI.spvoice") 'name of voice Control

            ' With default flags, Speak returns only after the whole text has been spoken, so the
            ' form does not respond until then.
            Voice.Speak(vResponse)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CreatePictureBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim strPath As String()
                ' Assigning the Object from GetData to a String array relies on implicit
                ' conversion, which needs Option Strict Off.
                strPath = e.Data.GetData(DataFormats.FileDrop)
                Dim strDropFile As String
                ' Only the first of several dropped files is used.
                strDropFile = strPath(0)

                ' The current picture is kept so it can be disposed once the new one replaces it.
                Dim oldImage As Image = CreatePictureBox1.Image
                ' Load throws for a file that is not a readable image, and everything after it is
                ' skipped.
                CreatePictureBox1.Load(strDropFile)


                ' Copies the loaded picture into a new 320 by 240 bitmap, stretching it regardless
                ' of aspect ratio; for example, a 1024 by 768 photo and a 100 by 400 icon both
                ' become 320 by 240.
                Dim imgSize As New Size(320, 240)
                Dim img As New Bitmap(CreatePictureBox1.Image, imgSize)
                ' This sets the horizontal and vertical DPI metadata to 320 and 240; the pixel
                ' size stays 320 by 240.
                img.SetResolution(320, 240)
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = img
                ' The full-size loaded image is no longer shown once the scaled copy replaces it,
                ' so it is disposed here.
                loadedImage.Dispose()
                ' Its loading and error pictures are kept for later loads, so they are not disposed.
                If oldImage IsNot Nothing AndAlso oldImage IsNot CreatePictureBox1.InitialImage AndAlso oldImage IsNot CreatePictureBox1.ErrorImage Then
                    oldImage.Dispose()
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub CreatePictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Try
            ' Delta is how far the pointer moved since the last event, in picture-box coordinates.
            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            ' Mover el control si se trata del botón izquierdo
            If e.Button = MouseButtons.Left Then
                Cursor = Cursors.Cross
                ' Moving the form by delta brings the grab point back under the pointer. For
                ' example, a grab at (10,10) with the pointer now at (15,12) gives a delta of
                ' (5,2), and the form moves 5 right and 2 down.
                Me.Location += delta
                ' This keeps mPrevPos at the grab point, (15,12) minus (5,2) giving (10,10),
                ' because after the move the pointer sits on that spot of the control again.
                mPrevPos = e.Location - delta


            Else
                ' With no button held, tracking the pointer means a later press starts from where
                ' the pointer is, so the form does not jump.
                mPrevPos = e.Location
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Form left edge X, as captured by sync.
    ''' </summary>
    Private alx As Integer
    ''' <summary>
    ''' Cursor screen X, as captured by sync; Timer2 uses clx minus alx as the new width.
    ''' </summary>
    Private clx As Integer
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try
            ' Width becomes the gap from the form's left edge to the cursor, using the values from
            ' the last sync, so it trails the pointer by one tick. For example, a form at X 100
            ' with the cursor at 340 gives a width of 240.
            Me.Width = clx - alx

            ' Recapturing after the resize supplies the values for the next tick.
            sync()

            ' With the all-frames option checked, the same width is pushed to the CreatePic forms
            ' and to PLAYLISTCOLOR.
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
    ''' Form top Y and cursor screen Y, as captured by sync2; Timer3 uses their difference as the
    ''' new height.
    ''' </summary>
    Private alxH As Integer
    Private clxh As Integer
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Try
            ' Height becomes the gap from the form's top to the cursor, taken at the last sync2.
            ' For example, a top at 200 with the cursor at 350 gives a height of 150.
            Me.Height = clxh - alxH

            ' Recapturing after the resize supplies the values for the next tick.
            sync2()

            ' With the all-frames option checked, the same height is copied to the CreatePic forms
            ' and to PLAYLISTCOLOR.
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
    Private down As Boolean = False
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Try
            ' Without the all-frames option, only this widget's four edge panels change, by 2
            ' pixels per tick while the mouse is held. Panel1 and Panel3 change width, and Panel2
            ' and Panel4 change height.
            If PictureFrameSizer.ResizeIFrameInc.Checked And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Panel1.Width += 2
                Panel2.Height += 2
                Panel3.Width += 2
                Panel4.Height += 2
            End If
            ' The reducing branch is checked separately, so if both options were checked the two
            ' steps would cancel within one tick.
            If PictureFrameSizer.ResizeIFrameReduc.Checked And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Panel1.Width -= 2
                Panel2.Height -= 2
                Panel3.Width -= 2
                Panel4.Height -= 2
            End If
            ' With the all-frames option, the same 2-pixel step also goes to the edge panels of
            ' every CreatePic form and of PLAYLISTCOLOR, so frames that started equal stay equal.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameReduc.Checked Then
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
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameInc.Checked Then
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


    Private Sub Panel2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        Try
            ' In pop-out mode, Timer3 starts stretching the height. Calling sync2 at once means
            ' the first tick uses the current form top and cursor instead of stale values.
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Timer3.Start()
                sync2()
            End If
            ' Either resize option drives the single Timer4, which itself checks which direction
            ' applies.
            If PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                Timer4.Start()
            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                Timer4.Start()
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Panel2_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        Try


            ' Timer3 is stopped whatever option is checked now.
            Timer3.Stop()
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                ' This records the values at release; the next Timer3 run is preceded by a fresh
                ' sync2 in MouseDown anyway.
                sync2()
            End If
            ' Timer4 is stopped whatever the options are, ending any edge-panel growth or shrink.
            Timer4.Stop()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Panel1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
        Try
            ' In pop-out mode, Timer2 starts stretching the width, and sync captures the starting
            ' values so the first tick does not use stale ones.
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

    Private Sub Panel1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp
        Try
            Timer2.Stop()
            ' Unlike the Panel2 release, this sync runs whatever option is checked.
            sync()
            Timer4.Stop()


        Catch ex As Exception

        End Try
    End Sub

    Private Sub Panel4_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDoubleClick
        Try


            ' Cancelling resets the dialog, so its next opening starts from default settings
            ' instead of the last chosen color.
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()


            Else
                ' Background images are cleared first because a background image is drawn over the
                ' back color and could hide it.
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

    Private Sub Panel3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove
        Try
            ' This is the same grab-point drag as on the picture box, measured in Panel3's
            ' coordinates. The no-button branch resets mPrevPos when the pointer crosses in from
            ' another control.
            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = MouseButtons.Left Then
                Me.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Panel4_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseMove
        Try
            ' This is the same grab-point drag as on Panel3, measured in Panel4's coordinates.
            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = MouseButtons.Left Then
                Me.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Captures the form's left X and the cursor's screen X for Timer2; for a top-level form both
    ''' are screen coordinates, so their difference is a width in pixels.
    ''' </summary>
    Private Sub sync()
        Try
            alx = Me.Location.X
            clx = Windows.Forms.Cursor.Position.X
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' This is the public height counterpart of sync, capturing the form's top Y and the cursor's
    ''' screen Y for Timer3.
    ''' </summary>
    Public Sub sync2()
        Try
            alxH = Me.Location.Y
            clxh = Windows.Forms.Cursor.Position.Y
        Catch ex As Exception

        End Try
    End Sub
End Class

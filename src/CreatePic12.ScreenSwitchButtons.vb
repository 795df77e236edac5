' Button handlers on CreatePic12 choose which panel fills the companion form CreatePic5: web
' preview, video player, PDF viewer, file explorer, speech module or the first category selection.
' Each of these handlers runs the same sequence. It fades both forms down, fades CreatePic5 back
' up and hides this form. It then hides and undocks the other listed panels before docking the
' chosen one with Fill. The web and category handlers check for a network first; if there is none,
' they show a message and bring this form back. The remaining handlers load a dropped image file
' into FrontLeftPic at 320 by 240, toggle CreatePic5's transparency, and scroll RollingText while
' Timer5 runs; every handler uses Try with an empty Catch, so an exception ends it partway through
' without any message.
Option Compare Text

Imports System.Drawing
Imports System.Threading
Imports System.Drawing.Imaging
Imports System.Net.NetworkInformation
Imports WMPLib.WindowsMediaPlayer

Partial Public Class CreatePic12
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Switches CreatePic5 to the web preview, but only when a network is available. This form is
    ''' hidden before the network check and shown again only on the no-network path.
    ''' </summary>
    Private Sub LoadWebService_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToViewWebPreviewScrn.Click

        Try
            ' Fade-out: o runs 90, 80, … 10, which is nine steps, so both forms step from 0.9 to
            ' 0.1 opacity 50 ms apart, about 0.45 s in all. Thread.Sleep blocks the UI thread, so
            ' Refresh repaints each form at once instead of waiting for the handler to return.
            For o As Integer = 90 To 10 Step -10
                Me.Opacity = o / 100
                Me.Refresh()

                CreatePic5.Opacity = o / 100
                CreatePic5.Refresh()
                Thread.Sleep(50)
            Next

            ' Fade-in of CreatePic5 alone: it first drops from the 0.1 left by the fade-out to 0,
            ' then climbs in 0.1 steps with a 100 ms pause, about a second. With the 1.1 end
            ' bound, the counter gets past 1.0 even though summed 0.1 steps do not land exactly on
            ' it.
            For f As Double = 0 To 1.1 Step 0.1
                CreatePic5.Opacity = f
                CreatePic5.Refresh()
                Thread.Sleep(100)
            Next

            ' Form.Opacity clamps values to the 0 to 1 range, so 100 leaves CreatePic5 fully
            ' opaque.
            CreatePic5.Opacity = 100
            Me.Visible = False
            ' GetIsNetworkAvailable is true when any non-loopback network interface is up. It does
            ' not test that a particular site can be reached.
            If NetworkInterface.GetIsNetworkAvailable Then

                ' WebPreviewDisplay is docked Fill and WebBrowser1 is shown, while each other
                ' listed panel is hidden and set to Dock None.
                CreatePic5.WebPreviewDisplay.Visible = True
                CreatePic5.WebPreviewDisplay.Dock = DockStyle.Fill
                CreatePic5.WebBrowser1.Visible = True
                CreatePic5.cmplayer1.Visible = False
                CreatePic5.cmplayer1.Dock = DockStyle.None
                CreatePic5.PDFdocumentViewer.Dock = DockStyle.None
                CreatePic5.PDFdocumentViewer.Visible = False
                CreatePic5.SpeechModule.Visible = False
                CreatePic5.SpeechModule.Dock = DockStyle.None
                CreatePic5.PelneliaFileExplorer.Visible = False
                CreatePic5.PelneliaFileExplorer.Dock = DockStyle.None
                CreatePic5.CategorySelection.Visible = False
                CreatePic5.CategorySelection.Dock = DockStyle.None
                CreatePic5.CategorySelection2.Visible = False
                CreatePic5.CategorySelection2.Dock = DockStyle.None
                CreatePic5.CategorySelection3.Visible = False
                CreatePic5.CategorySelection3.Dock = DockStyle.None
                CreatePic5.CategorySelection4.Visible = False
                CreatePic5.CategorySelection4.Dock = DockStyle.None
                CreatePic5.MyPicturesDisplay.Visible = False
                CreatePic5.MyPicturesDisplay.Dock = DockStyle.None
            Else
                ' Chr(13) is a carriage return, which splits the message over two lines. This
                ' form, hidden above, is then shown again, since no panel was switched.
                MsgBox("No available Internet Detected" & Chr(13) & "Please Check Connectivity")
                Me.Visible = True
            End If


        Catch ex As Exception
        End Try


    End Sub

    ''' <summary>
    ''' Video view: the same fade, then CreatePic5 is made visible and this form is hidden, with no
    ''' network check.
    ''' </summary>
    Private Sub ChangeTheMPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToOpenVideoScreen.Click

        Try
            For o As Integer = 90 To 10 Step -10
                Me.Opacity = o / 100
                Me.Refresh()

                CreatePic5.Opacity = o / 100
                CreatePic5.Refresh()
                Thread.Sleep(50)
            Next

            For f As Double = 0 To 1.1 Step 0.1
                CreatePic5.Opacity = f
                CreatePic5.Refresh()
                Thread.Sleep(100)
            Next
            CreatePic5.Opacity = 100
            CreatePic5.Visible = True
            Me.Visible = False
            ' The video, PDF, file explorer and speech handlers clear Scan.TimedLinks before
            ' switching; the web and category handlers leave it as it is.
            Scan.TimedLinks.CheckState = CheckState.Unchecked

            ' The other panels are hidden and undocked first and cmplayer1 is docked Fill last, so
            ' of the panels listed here only the player is left visible.
            CreatePic5.WebPreviewDisplay.Visible = False
            CreatePic5.WebPreviewDisplay.Dock = DockStyle.None
            CreatePic5.PelneliaFileExplorer.Visible = False
            CreatePic5.PelneliaFileExplorer.Dock = DockStyle.None
            CreatePic5.SpeechModule.Visible = False
            CreatePic5.SpeechModule.Dock = DockStyle.None
            CreatePic5.CategorySelection.Visible = False
            CreatePic5.CategorySelection.Dock = DockStyle.None
            CreatePic5.CategorySelection2.Visible = False
            CreatePic5.CategorySelection2.Dock = DockStyle.None
            CreatePic5.CategorySelection3.Visible = False
            CreatePic5.CategorySelection3.Dock = DockStyle.None
            CreatePic5.CategorySelection4.Visible = False
            CreatePic5.CategorySelection4.Dock = DockStyle.None
            CreatePic5.MyPicturesDisplay.Visible = False
            CreatePic5.MyPicturesDisplay.Dock = DockStyle.None
            CreatePic5.PDFdocumentViewer.Dock = DockStyle.None
            CreatePic5.PDFdocumentViewer.Visible = False
            CreatePic5.cmplayer1.Visible = True
            CreatePic5.cmplayer1.Dock = DockStyle.Fill
            CreatePic5.cmplayer1.Visible = True

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' PDF view: the same sequence as the video handler, with PDFdocumentViewer as the panel docked
    ''' Fill.
    ''' </summary>
    Private Sub ExpandBrowser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToOpenPDF.Click
        Try
            For o As Integer = 90 To 10 Step -10
                Me.Opacity = o / 100
                Me.Refresh()

                CreatePic5.Opacity = o / 100
                CreatePic5.Refresh()
                Thread.Sleep(50)
            Next

            For f As Double = 0 To 1.1 Step 0.1
                CreatePic5.Opacity = f
                CreatePic5.Refresh()
                Thread.Sleep(100)
            Next
            CreatePic5.Opacity = 100
            CreatePic5.Visible = True
            Me.Visible = False
            Scan.TimedLinks.CheckState = CheckState.Unchecked

            CreatePic5.WebPreviewDisplay.Visible = False
            CreatePic5.WebPreviewDisplay.Dock = DockStyle.None
            CreatePic5.cmplayer1.Visible = False
            CreatePic5.cmplayer1.Dock = DockStyle.None

            CreatePic5.PelneliaFileExplorer.Visible = False
            CreatePic5.PelneliaFileExplorer.Dock = DockStyle.None
            CreatePic5.SpeechModule.Visible = False
            CreatePic5.SpeechModule.Dock = DockStyle.None
            CreatePic5.CategorySelection.Visible = False
            CreatePic5.CategorySelection.Dock = DockStyle.None
            CreatePic5.CategorySelection2.Visible = False
            CreatePic5.CategorySelection2.Dock = DockStyle.None
            CreatePic5.CategorySelection3.Visible = False
            CreatePic5.CategorySelection3.Dock = DockStyle.None
            CreatePic5.CategorySelection4.Visible = False
            CreatePic5.CategorySelection4.Dock = DockStyle.None
            CreatePic5.MyPicturesDisplay.Visible = False
            CreatePic5.MyPicturesDisplay.Dock = DockStyle.None
            ' AxAcroPDF1 is made visible here together with PDFdocumentViewer. The other handlers
            ' hide only PDFdocumentViewer and leave AxAcroPDF1 unchanged.
            CreatePic5.PDFdocumentViewer.Visible = True
            CreatePic5.AxAcroPDF1.Visible = True
            CreatePic5.PDFdocumentViewer.Dock = DockStyle.Fill

        Catch ex As Exception

        End Try


    End Sub

    'FOR ADDING NEW IMAGES------------------------------------------------------------------------

    Private Sub PictureBox7_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles FrontLeftPic.DragDrop

        ' Replaces FrontLeftPic's picture with the first dropped file, scaled to 320 by 240. Drops
        ' that carry no files fail the GetDataPresent test and change nothing.
        Try
            ' Drop files
            Dim init As String
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim MyFiles() As String
                ' Assign the files to an array.
                MyFiles = e.Data.GetData(DataFormats.FileDrop)
                ' Only the first path is used, and any further dropped files are ignored.
                init = MyFiles(0)

                ' This is captured before Load, because Load replaces FrontLeftPic.Image and the
                ' old reference would otherwise be lost without being disposed.
                Dim oldImage As Image = FrontLeftPic.Image
                ' Load reads the file synchronously. A file that cannot be read as an image
                ' throws, and the handler stops at the empty Catch.
                FrontLeftPic.Load(init)

                Dim sz As New System.Drawing.Size(320, 240)
                ' The Bitmap(Image, Size) constructor stretches the image to exactly 320 by 240,
                ' ignoring aspect ratio. For example, a 1920 by 1080 photo is squeezed from 16:9
                ' to 4:3.
                Dim img As New System.Drawing.Bitmap(FrontLeftPic.Image, sz)
                ' SetResolution changes only the stored DPI (320 horizontal, 240 vertical), and
                ' the pixel size stays 320 by 240.
                img.SetResolution(320, 240)
                ' The full-size loaded image is disposed once the scaled copy replaces it, so only
                ' the small bitmap is kept.
                Dim loadedImage As Image = FrontLeftPic.Image
                FrontLeftPic.Image = img
                loadedImage.Dispose()
                ' Its loading and error pictures are kept for later loads, so they are not disposed.
                If oldImage IsNot Nothing AndAlso oldImage IsNot FrontLeftPic.InitialImage AndAlso oldImage IsNot FrontLeftPic.ErrorImage Then
                    oldImage.Dispose()
                End If

            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Setting Effect to All when the drag carries files lets the drop proceed. For other data,
    ''' Effect stays None, the cursor shows no-drop and DragDrop is not raised.
    ''' </summary>
    Private Sub PictureBox7_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles FrontLeftPic.DragEnter
        Try
            ' Make sure Drag event contains files before enabling Drop event.
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' The same file-only check, applied to FrontRightPic.
    ''' </summary>
    Private Sub PictureBox8_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles FrontRightPic.DragEnter
        Try
            ' Make sure Drag event contains files before enabling Drop event.
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' File explorer view: the same sequence, docking PelneliaFileExplorer with Fill. Unlike the
    ''' video, PDF and speech handlers, it does not set CreatePic5.Visible.
    ''' </summary>
    Private Sub WebCam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinFileExlporer.Click

        Try
            For o As Integer = 90 To 10 Step -10
                Me.Opacity = o / 100
                Me.Refresh()

                CreatePic5.Opacity = o / 100
                CreatePic5.Refresh()

                Thread.Sleep(50)
            Next

            For f As Double = 0 To 1.1 Step 0.1
                CreatePic5.Opacity = f
                CreatePic5.Refresh()
                Thread.Sleep(100)
            Next
            CreatePic5.Opacity = 100
            Me.Visible = False
            Scan.TimedLinks.CheckState = CheckState.Unchecked
            CreatePic5.WebPreviewDisplay.Visible = False
            CreatePic5.WebPreviewDisplay.Dock = DockStyle.None
            CreatePic5.cmplayer1.Visible = False
            CreatePic5.cmplayer1.Dock = DockStyle.None
            CreatePic5.SpeechModule.Visible = False
            CreatePic5.SpeechModule.Dock = DockStyle.None
            CreatePic5.CategorySelection.Visible = False
            CreatePic5.CategorySelection.Dock = DockStyle.None
            CreatePic5.CategorySelection2.Visible = False
            CreatePic5.CategorySelection2.Dock = DockStyle.None
            CreatePic5.CategorySelection3.Visible = False
            CreatePic5.CategorySelection3.Dock = DockStyle.None
            CreatePic5.CategorySelection4.Visible = False
            CreatePic5.CategorySelection4.Dock = DockStyle.None
            CreatePic5.MyPicturesDisplay.Visible = False
            CreatePic5.MyPicturesDisplay.Dock = DockStyle.None
            CreatePic5.PDFdocumentViewer.Dock = DockStyle.None
            CreatePic5.PDFdocumentViewer.Visible = False
            CreatePic5.PelneliaFileExplorer.Visible = True
            CreatePic5.PelneliaFileExplorer.Dock = DockStyle.Fill
            CreatePic5.PelneliaFileExplorer.Visible = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Disables transparency on CreatePic5 and sets its key colour to MistyRose. Both toggles set
    ''' this form's own AllowTransparency to False.
    ''' </summary>
    Private Sub TranspOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TranspOff.Click

        Try
            CreatePic5.AllowTransparency = False
            CreatePic5.TransparencyKey = Color.MistyRose
            AllowTransparency = False
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TranspOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TranspOn.Click

        Try
            CreatePic5.AllowTransparency = True
            ' With transparency on and the key set to Black, any area of CreatePic5 painted
            ' exactly Color.Black is shown see-through, and clicks there pass to whatever lies
            ' beneath.
            CreatePic5.TransparencyKey = Color.Black
            AllowTransparency = False
        Catch ex As Exception
        End Try

    End Sub

    ' End add new images---------------------------------------------------------------------------

    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        ' Moves RollingText 5 pixels left on each Timer5 tick, and once its left edge reaches
        ' minus the form width it jumps to the right edge. For example, with Me.Width at 800, a
        ' full pass from 800 to -800 takes 320 ticks before it wraps back to 800.
        Try
            RollingText.Left -= 5
            If RollingText.Left <= -Me.Width Then
                RollingText.Left = Me.Width
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Starts Timer5, which drives the RollingText scroll, together with Timer6.
    ''' </summary>
    Private Sub StartMsg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartMsg.Click

        Try
            Timer5.Enabled = True
            Timer6.Enabled = True
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Stops both timers. RollingText keeps its current Left, so StartMsg resumes the scroll from
    ''' where it stopped.
    ''' </summary>
    Private Sub PauseMsg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PauseMsg.Click

        Try
            Timer5.Enabled = False
            Timer6.Enabled = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Speech view: the same sequence, docking SpeechModule with Fill after hiding and undocking
    ''' the rest.
    ''' </summary>
    Private Sub ActvtSpeech_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActvtSpeech.Click

        Try
            For o As Integer = 90 To 10 Step -10
                Me.Opacity = o / 100
                Me.Refresh()

                CreatePic5.Opacity = o / 100
                CreatePic5.Refresh()

                Thread.Sleep(50)
            Next

            For f As Double = 0 To 1.1 Step 0.1
                CreatePic5.Opacity = f
                CreatePic5.Refresh()
                Thread.Sleep(100)
            Next
            CreatePic5.Opacity = 100
            CreatePic5.Visible = True
            Me.Visible = False
            Scan.TimedLinks.CheckState = CheckState.Unchecked
            CreatePic5.WebPreviewDisplay.Visible = False
            CreatePic5.WebPreviewDisplay.Dock = DockStyle.None
            CreatePic5.cmplayer1.Visible = False
            CreatePic5.cmplayer1.Dock = DockStyle.None
            CreatePic5.PelneliaFileExplorer.Visible = False
            CreatePic5.PelneliaFileExplorer.Dock = DockStyle.None
            CreatePic5.CategorySelection.Visible = False
            CreatePic5.CategorySelection.Dock = DockStyle.None
            CreatePic5.CategorySelection2.Visible = False
            CreatePic5.CategorySelection2.Dock = DockStyle.None
            CreatePic5.CategorySelection3.Visible = False
            CreatePic5.CategorySelection3.Dock = DockStyle.None
            CreatePic5.CategorySelection4.Visible = False
            CreatePic5.CategorySelection4.Dock = DockStyle.None
            CreatePic5.MyPicturesDisplay.Visible = False
            CreatePic5.MyPicturesDisplay.Dock = DockStyle.None
            CreatePic5.PDFdocumentViewer.Dock = DockStyle.None
            CreatePic5.PDFdocumentViewer.Visible = False
            CreatePic5.SpeechModule.Visible = True
            CreatePic5.SpeechModule.Dock = DockStyle.Fill
            CreatePic5.SpeechModule.Visible = True

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Category view: after the fade, it shows and docks CategorySelection when a network is
    ''' available, while CategorySelection2, 3 and 4 stay hidden.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CategorySelector.Click

        Try
            For o As Integer = 90 To 10 Step -10
                Me.Opacity = o / 100
                Me.Refresh()

                CreatePic5.Opacity = o / 100
                CreatePic5.Refresh()

                Thread.Sleep(50)
            Next

            For f As Double = 0 To 1.1 Step 0.1
                CreatePic5.Opacity = f
                CreatePic5.Refresh()
                Thread.Sleep(100)
            Next
            CreatePic5.Opacity = 100
            CreatePic5.Visible = True
            Me.Visible = False
            If NetworkInterface.GetIsNetworkAvailable Then
                CreatePic5.WebPreviewDisplay.Visible = False
                CreatePic5.WebPreviewDisplay.Dock = DockStyle.None
                CreatePic5.cmplayer1.Visible = False
                CreatePic5.cmplayer1.Dock = DockStyle.None
                CreatePic5.SpeechModule.Visible = False
                CreatePic5.SpeechModule.Dock = DockStyle.None
                CreatePic5.PelneliaFileExplorer.Visible = False
                CreatePic5.PelneliaFileExplorer.Dock = DockStyle.None
                CreatePic5.PDFdocumentViewer.Dock = DockStyle.None
                CreatePic5.PDFdocumentViewer.Visible = False
                CreatePic5.CategorySelection2.Visible = False
                CreatePic5.CategorySelection2.Dock = DockStyle.None
                CreatePic5.CategorySelection3.Visible = False
                CreatePic5.CategorySelection3.Dock = DockStyle.None
                CreatePic5.CategorySelection4.Visible = False
                CreatePic5.CategorySelection4.Dock = DockStyle.None
                CreatePic5.MyPicturesDisplay.Visible = False
                CreatePic5.MyPicturesDisplay.Dock = DockStyle.None
                CreatePic5.CategorySelection.Visible = True
                CreatePic5.CategorySelection.Dock = DockStyle.Fill

            Else
                ' This is the same no-network path as the web handler. Here CreatePic5 was already
                ' made visible above and stays so while this form is shown again.
                MsgBox("No available Internet Detected" & Chr(13) & "Please Check Connectivity")
                Me.Visible = True
            End If


        Catch ex As Exception
        End Try

    End Sub

End Class

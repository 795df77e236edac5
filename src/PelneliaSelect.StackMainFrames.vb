' Holds two helpers of the selector form: one writes a byte array passed in as an object to a
' file, and one rearranges the application's other windows. The window routine pauses, maximizes
' and shows one window, and stops a timer on another. It then stacks many forms at one screen
' point and makes seven of them opaque, normal-sized, visible and topmost. Both routines swallow
' every exception.
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.DateTime
Imports System.Threading
Partial Public Class PelneliaSelect
    Inherits System.Windows.Forms.Form

    'EXTRACTS EMBEDED DLL/EXE RESOURCE TO SPECIFIED PATH
    Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        Try
            ' The cast fails unless the object really is a Byte array; that failure, like any
            ' write error, is caught by the empty Catch, so callers get no sign that the file was
            ' not written.
            Dim cfi As Byte() = DirectCast(file, Byte())
            ' False for append means an existing file at the path is replaced rather than
            ' extended.
            My.Computer.FileSystem.WriteAllBytes(filepath, cfi, False)
        Catch
        End Try
    End Sub
    Private Sub clicart()
        Try
            ' Blocks the calling thread for half a second before any window changes; on the UI
            ' thread the form stops responding for that time.
            Threading.Thread.Sleep(500)
            CreatePic13.WindowState = FormWindowState.Maximized
            CreatePic13.Opacity = 100
            CreatePic13.Visible() = True
            ' Form opacity is a fraction from 0 to 1, so a value of 100 is held at 1, fully
            ' opaque.
            Me.Opacity = 100
            CreatePic18.Timer1.Stop()

            ' Every listed window gets the same point, 5 pixels from the left and 15 from the top,
            ' so they pile on one another rather than tiling.
            CreatePic18.Location = New System.Drawing.Point(5, 15)
            CreatePic19.Location = New System.Drawing.Point(5, 15)
            CreatePic20.Location = New System.Drawing.Point(5, 15)
            CreatePic21.Location = New System.Drawing.Point(5, 15)
            CreatePic22.Location = New System.Drawing.Point(5, 15)
            CreatePic23.Location = New System.Drawing.Point(5, 15)
            CreatePic24.Location = New System.Drawing.Point(5, 15)
            CreatePic26.Location = New System.Drawing.Point(5, 15)
            CreatePic2.Location = New System.Drawing.Point(5, 15)
            CreatePic3.Location = New System.Drawing.Point(5, 15)
            PLAYLISTCOLOR.Location = New System.Drawing.Point(5, 15)
            CreatePic17.Location = New System.Drawing.Point(5, 15)
            FaceCMLogo.Location = New System.Drawing.Point(5, 15)
            LornerixLogo.Location = New System.Drawing.Point(5, 15)
            AlronexLogo.Location = New System.Drawing.Point(5, 15)
            MediaLinksLogo.Location = New System.Drawing.Point(5, 15)
            VoiceWidget.Location = New System.Drawing.Point(5, 15)
            SocialMedias.Location = New System.Drawing.Point(5, 15)
            PelneliaRunner.Location = New System.Drawing.Point(5, 15)
            PLAY.Location = New System.Drawing.Point(5, 15)
            STOPLAYER.Location = New System.Drawing.Point(5, 15)
            FOWARDPLAYER.Location = New System.Drawing.Point(5, 15)
            REVERSEPLAYER.Location = New System.Drawing.Point(5, 15)
            ANIMALS.Location = New System.Drawing.Point(5, 15)
            NEWS.Location = New System.Drawing.Point(5, 15)
            SPORTS.Location = New System.Drawing.Point(5, 15)
            EDUCATION.Location = New System.Drawing.Point(5, 15)
            TimeConfig.Location = New System.Drawing.Point(5, 15)
            FOOD.Location = New System.Drawing.Point(5, 15)
            BIBLE.Location = New System.Drawing.Point(5, 15)
            ViewSelector.Location = New System.Drawing.Point(5, 15)
            Msg.Location = New System.Drawing.Point(5, 15)
            CreatePic6.Location = New System.Drawing.Point(5, 15)
            CreatePic7.Location = New System.Drawing.Point(5, 15)
            CreatePic8.Location = New System.Drawing.Point(5, 15)
            CreatePic6.Opacity = 100
            CreatePic7.Opacity = 100
            CreatePic8.Opacity = 100
            CreatePic2.Opacity = 100
            CreatePic3.Opacity = 100
            PLAYLISTCOLOR.Opacity = 100
            CreatePic17.Opacity = 100
            ' Normal clears any minimized or maximized state, so these windows show at their own
            ' size at the shared point.
            CreatePic6.WindowState = FormWindowState.Normal
            CreatePic7.WindowState = FormWindowState.Normal
            CreatePic8.WindowState = FormWindowState.Normal
            CreatePic2.WindowState = FormWindowState.Normal
            CreatePic3.WindowState = FormWindowState.Normal
            PLAYLISTCOLOR.WindowState = FormWindowState.Normal
            CreatePic17.WindowState = FormWindowState.Normal
            CreatePic6.Visible() = True
            CreatePic7.Visible() = True
            CreatePic8.Visible() = True
            CreatePic2.Visible() = True
            CreatePic3.Visible() = True
            PLAYLISTCOLOR.Visible() = True
            CreatePic17.Visible() = True
            ' Ticks the top-mode checkbox to match the topmost state the following lines give to
            ' the same seven windows.
            PicsTopMode.CheckState = CheckState.Checked
            CreatePic2.TopMost = True
            CreatePic3.TopMost = True
            PLAYLISTCOLOR.TopMost = True
            CreatePic17.TopMost = True
            CreatePic6.TopMost = True
            CreatePic7.TopMost = True
            CreatePic8.TopMost = True

        Catch ex As Exception
        End Try

    End Sub
End Class

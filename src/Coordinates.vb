' Shows the sizes and positions of a set of picture, text and playlist controls as numbers in
' label pairs, and keeps them current while a timer runs. The start and stop buttons turn that
' timer on and off, and each tick copies every watched control's width and height or X and Y into
' its own pair of labels. The form also fades in when it loads and can be dragged by holding the
' left mouse button on its own surface. The tick handler and the buttons share only the timer's
' Enabled state, and the drag handler keeps the grab point in mPrevPos between mouse moves.
Partial Public Class coordinates
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Label fields come in pairs that the tick handler fills: the first of each pair gets a width
    ''' or X value and the second the matching height or Y value, so a pair always describes a
    ''' single control.
    ''' </summary>
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label298 As System.Windows.Forms.Label
    Friend WithEvents Label299 As System.Windows.Forms.Label

    ''' <summary>
    ''' Client-area point under the cursor from the previous mouse move, used as the grab anchor
    ''' while dragging; it starts at (0,0) until the first move over the form.
    ''' </summary>
    Private mPrevPos As Point
    ''' <summary>
    ''' Enabling the timer starts the periodic refresh; clicking again while it runs changes
    ''' nothing.
    ''' </summary>
    Private Sub srtMfuncTimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles srtMfuncTimer.Click
        Try
            Timer142.Enabled = True
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Runs on the UI thread on every timer tick, so it can read control geometry and write label
    ''' text directly.
    ''' </summary>
    Private Sub Timer142_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer142.Tick
        Try
            ' The inner Try means a failure here still lets the refresh below run.
            Try
                ' Reads the labels before they are overwritten below, so Test shows the previous
                ' tick's width and height run together as text, for example a width of 120 and a
                ' height of 45 give "12045".
                Test.Text = MfuncXLb.Text & MfuncYlb.Text
            Catch ex As Exception
            End Try
            ' Integer sizes and coordinates are turned into label text by implicit conversion. If
            ' any line from here on throws, the outer Catch skips every later line, so those
            ' labels keep the previous tick's values.
            MfuncXLb.Text = CreatePic5.Width
            MfuncYlb.Text = CreatePic5.Height
            Label3.Text = CreatePic12.Width
            Label4.Text = CreatePic12.Height
            Label7.Text = CreatePic5.Location.X
            Label8.Text = CreatePic5.Location.Y
            Label11.Text = CreatePic12.Location.X
            Label12.Text = CreatePic12.Location.Y
            Label15.Text = CreateText16.Location.X
            Label16.Text = CreateText16.Location.Y
            Label19.Text = CreatePic7.Location.X
            Label20.Text = CreatePic7.Location.Y
            Label23.Text = CreatePic8.Location.X
            Label24.Text = CreatePic8.Location.Y
            Label27.Text = CreatePic1.Location.X
            Label28.Text = CreatePic1.Location.Y
            Label59.Text = CreatePic1.Width
            Label60.Text = CreatePic1.Height
            Label55.Text = CreatePic2.Width
            Label56.Text = CreatePic2.Height
            Label51.Text = CreatePic3.Width
            Label52.Text = CreatePic3.Height
            Label47.Text = CreatePic4.Width
            Label48.Text = CreatePic4.Height
            Label43.Text = CreatePic5.Width
            Label44.Text = CreatePic5.Height
            Label39.Text = CreatePic6.Width
            Label40.Text = CreatePic6.Height
            Label35.Text = CreatePic7.Width
            Label36.Text = CreatePic7.Height
            Label31.Text = CreatePic8.Width
            Label32.Text = CreatePic8.Height
            Label124.Text = CreatePic1.Location.X
            Label125.Text = CreatePic1.Location.Y
            Label120.Text = PLAYLISTCOLOR.Location.X
            Label121.Text = PLAYLISTCOLOR.Location.Y
            Label116.Text = CreatePic11.Location.X
            Label117.Text = CreatePic11.Location.Y
            Label112.Text = CreatePic12.Location.X
            Label113.Text = CreatePic12.Location.Y
            Label108.Text = CreatePic13.Location.X
            Label109.Text = CreatePic13.Location.Y
            Label104.Text = CreatePic14.Location.X
            Label105.Text = CreatePic14.Location.Y
            Label100.Text = CreatePic15.Location.X
            Label101.Text = CreatePic15.Location.Y
            Label95.Text = CreatePic16.Location.X
            Label96.Text = CreatePic16.Location.Y
            Label91.Text = CreatePic9.Width
            Label92.Text = CreatePic9.Height
            Label87.Text = PLAYLISTCOLOR.Width
            Label88.Text = PLAYLISTCOLOR.Height
            Label83.Text = CreatePic11.Width
            Label84.Text = CreatePic11.Height
            Label79.Text = CreatePic12.Width
            Label80.Text = CreatePic12.Height
            Label75.Text = CreatePic13.Width
            Label76.Text = CreatePic13.Height
            Label71.Text = CreatePic14.Width
            Label72.Text = CreatePic14.Height
            Label67.Text = CreatePic15.Width
            Label68.Text = CreatePic15.Height
            Label63.Text = CreatePic16.Width
            Label64.Text = CreatePic16.Height

            ' The text-control positions fill the labels from 188/189 down to 128/129 in steps of
            ' four, with CreateText1 in the first pair and CreateText16 in the last.
            Label188.Text = CreateText1.Location.X
            Label189.Text = CreateText1.Location.Y
            Label184.Text = CreateText2.Location.X
            Label185.Text = CreateText2.Location.Y
            Label180.Text = CreateText3.Location.X
            Label181.Text = CreateText3.Location.Y
            Label176.Text = CreateText4.Location.X
            Label177.Text = CreateText4.Location.Y
            Label172.Text = CreateText5.Location.X
            Label173.Text = CreateText5.Location.Y
            Label168.Text = CreateText6.Location.X
            Label169.Text = CreateText6.Location.Y
            Label164.Text = CreateText7.Location.X
            Label165.Text = CreateText7.Location.Y
            Label160.Text = CreateText8.Location.X
            Label161.Text = CreateText8.Location.Y
            Label156.Text = CreateText9.Location.X
            Label157.Text = CreateText9.Location.Y
            Label152.Text = CreateText10.Location.X
            Label153.Text = CreateText10.Location.Y
            Label148.Text = CreateText11.Location.X
            Label149.Text = CreateText11.Location.Y
            Label144.Text = CreateText12.Location.X
            Label145.Text = CreateText12.Location.Y
            Label140.Text = CreateText13.Location.X
            Label141.Text = CreateText13.Location.Y
            Label136.Text = CreateText14.Location.X
            Label137.Text = CreateText14.Location.Y
            Label132.Text = CreateText15.Location.X
            Label133.Text = CreateText15.Location.Y
            Label128.Text = CreateText16.Location.X
            Label129.Text = CreateText16.Location.Y
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Stops further ticks and leaves the labels showing the last values written.
    ''' </summary>
    Private Sub stopMfuctimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stopMfuctimer.Click
        Try
            Timer142.Enabled = False
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Minimizing keeps the form open; if the timer is running, its ticks keep updating the labels.
    ''' </summary>
    Private Sub CoodMinim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CoodMinim.Click
        Try
            Me.WindowState = FormWindowState.Minimized
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Closing the form also stops its timer from raising more ticks on it.
    ''' </summary>
    Private Sub CoordClosing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CoordClosing.Click
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub coordinates_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' With black as the TransparencyKey, any area painted pure black is drawn as
            ' see-through and passes clicks through to whatever lies behind it.
            Me.AllowTransparency = True
            Me.TransparencyKey = Color.Black
            ' Fades in by raising Opacity in steps of 0.1. Adding 0.1 repeatedly in floating point
            ' gives 0.9999999999999999 after ten steps and 1.0999999999999999 after eleven, which
            ' is not above 1.1, so the body runs twelve times, and values above 1 are held at full
            ' opacity by the form.
            Dim i As Double = 0
            Do
                Me.Opacity = i
                ' Sleep blocks the UI thread, so Refresh is needed to repaint at each step. The
                ' whole fade holds up the load for about 1.2 seconds, and no other events are
                ' handled during that time.
                Me.Refresh()
                Threading.Thread.Sleep(100)
                i += 0.1
            Loop Until i > 1.1
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Only mouse moves over the form's own surface reach this handler, so dragging starts from
    ''' areas that child controls do not cover.
    ''' </summary>
    Private Sub coordinates_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try
            ' Offset of the cursor from the grab anchor, in client coordinates.
            Dim mOffset As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' Moving the form by the offset puts the grab point back under the cursor.
                Me.Location += mOffset
                ' Keeps the anchor at the original grab point, because the form has already moved
                ' by mOffset. Example: grabbed at (50,20) and moved to (55,22) gives an offset of
                ' (5,2), the form shifts by (5,2), and the anchor stays at (50,20).
                mPrevPos = e.Location - mOffset
            Else
                ' While the button is up, the anchor follows the cursor, so the first drag step
                ' measures from where the button was pressed.
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class

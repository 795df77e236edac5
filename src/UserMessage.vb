''' <summary>
''' Shows a timed notice that fades in when loaded, closes itself through timer countdowns and fades
''' out while closing. Load sizes the window, starts Timer2 and fills Label1 from PelneliaSelect's
''' timing text. Timer2 and Timer3 count down the shared timercount and close the form at zero,
''' while Timer1 closes it on its first tick. Five controls drag the whole window using one shared
''' mPrevPos, and every handler swallows its exceptions.
''' </summary>
Public Class UserMessage
    ''' <summary>
    ''' Mouse position within the dragged control at the last move, shared by all five drag
    ''' handlers.
    ''' </summary>
    Dim mPrevPos As New Point
    ''' <summary>
    ''' Ticks left before a countdown closes the form; Timer2 and Timer3 both read and reset it.
    ''' </summary>
    Public timercount As Integer = 5

    Private Sub UserMessage_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Fades from 0.9 to 0.1 with nine 50 ms pauses, delaying the close by about half a
            ' second on the UI thread.
            For opac As Int32 = 90 To 10 Step -10
                Me.Opacity = opac / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
            Next
        Catch ex As Exception

        End Try
    End Sub

    Private Sub UserMessage_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            Me.AllowTransparency = True
            ' Fades in with 75 ms pauses, blocking the UI thread for about a second before the
            ' countdown starts.
            For opac As Double = 0 To 1.1 Step 0.1
                Me.Opacity = opac
                Me.Refresh()
                System.Threading.Thread.Sleep(75)
            Next

            Me.Size = New System.Drawing.Size(678, 70)
            Timer2.Enabled = True
            ' The text is converted implicitly, so "300" shows "5 Minute(s)." and "90" shows
            ' "1.5". Non-numeric text throws here and leaves Label1 as it was; the countdown has
            ' already started.
            Label1.Text = CStr(PelneliaSelect.TimedWebInp.Text / 60) & " Minute(s)."
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            Timer1.Interval = 10000
            Try
                ' Stops Timer1 before closing so a later tick cannot call Close again.
                Timer1.Enabled = False
                Me.Close()
            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try
            ' Hides CreatePic12 on every tick while any of the three video options in
            ' PelneliaSelect is checked.
            If PelneliaSelect.VideoWeb.Checked Or PelneliaSelect.VideoMix.Checked Or PelneliaSelect.MultipleVideoView.Checked = True Then
                CreatePic12.Visible = False
            End If

            ' Starting at 5, the sixth tick finds 0 and closes; resetting to 5 lets a reused
            ' instance count down again.
            If timercount = 0 Then
                Timer2.Enabled = False
                timercount = 5
                Me.Close()
            Else
                timercount = timercount - 1
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Label3_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Label3.MouseMove
        Try
            ' While the left button is held, the form moves by the cursor's offset from the grab
            ' point, carrying the label back under the cursor.
            Dim delta As Size = New Size((e.X - mPrevPos.X), (e.Y - mPrevPos.Y))
            If (e.Button = MouseButtons.Left) Then
                Me.Location = (Me.Location + delta)
                ' Equals the old mPrevPos: grabbed at (10,5) and moved to (13,5), delta is (3,0),
                ' the form shifts 3 right and mPrevPos stays (10,5).
                mPrevPos = (e.Location - delta)
            Else
                ' Without the button, tracking the hover position makes the next press start from
                ' where the cursor already is.
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    Private Sub Msg2_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Msg2.MouseMove
        Try
            Dim delta As Size = New Size((e.X - mPrevPos.X), (e.Y - mPrevPos.Y))
            If (e.Button = MouseButtons.Left) Then
                Me.Location = (Me.Location + delta)
                mPrevPos = (e.Location - delta)
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    Private Sub Label1_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseMove
        Try
            Dim delta As Size = New Size((e.X - mPrevPos.X), (e.Y - mPrevPos.Y))
            If (e.Button = MouseButtons.Left) Then
                Me.Location = (Me.Location + delta)
                mPrevPos = (e.Location - delta)
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    Private Sub ExtWebTimingMsg_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles ExtWebTimingMsg.MouseMove
        Try
            Dim delta As Size = New Size((e.X - mPrevPos.X), (e.Y - mPrevPos.Y))
            If (e.Button = MouseButtons.Left) Then
                Me.Location = (Me.Location + delta)
                mPrevPos = (e.Location - delta)
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    Private Sub Msg1_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Msg1.MouseMove
        Try
            Dim delta As Size = New Size((e.X - mPrevPos.X), (e.Y - mPrevPos.Y))
            If (e.Button = MouseButtons.Left) Then
                Me.Location = (Me.Location + delta)
                mPrevPos = (e.Location - delta)
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    Private Sub Timer3_Tick(sender As System.Object, e As System.EventArgs) Handles Timer3.Tick
        Try

            ' Shares timercount with Timer2 but resets it to 3, so a later countdown starts from 3
            ' and closes after four ticks.
            If timercount = 0 Then
                Timer3.Enabled = False
                timercount = 3
                Me.Close()
            Else
                timercount = timercount - 1
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class

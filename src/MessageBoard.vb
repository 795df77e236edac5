''' <summary>
''' A draggable note window whose text box font and background colour the user can change through
''' dialogs. It fades in when loaded and fades out when closing. mPrevPos carries the last cursor
''' point from one MouseMove to the next so left-button drags move the window. Key presses are
''' handed to CPlayer.keydwnRoutine, the MessgClose2 button stops CPlayer.Timer386 before closing,
''' and SaveResources writes a byte array to a file path.
''' </summary>
Public Class MessageBoard

    Public mPrevPos As Point = New Point
    Dim _mouseDown As Boolean = False

    Public Sub SaveResources( _
ByVal filepath As String, _
        ByVal file As Object)


        Try
            Dim binFile As Byte()
            ' A value that is not a Byte array, or a failed write, is dropped silently.
            binFile = CType(file, Byte())
            My.Computer.FileSystem.WriteAllBytes(filepath, binFile, False)

        Catch
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MessgClose2.Click
        Try

            ' The timer is stopped before Close, which then raises FormClosing and its fade-out.
            CPlayer.Timer386.Stop()
            Me.Close()

        Catch

        End Try

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

            CPlayer.Timer386.Stop()
            Me.Close()

        Catch

        End Try

    End Sub

    Private Sub MessageBoard_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try

            ' Opacity steps 0.9, 0.8 … 0.1, nine steps 50 ms apart, so the fade lasts about 450 ms
            ' before the window is removed.
            Dim intOpacity As Integer = 90

            Do
                Me.Opacity = intOpacity / 100
                ' The thread sleeps between steps, so Refresh forces each opacity step to paint
                ' first.
                Me.Refresh()
                Threading.Thread.Sleep(50)
                intOpacity -= 10
            Loop While intOpacity >= 10

        Catch ex As Exception

        End Try
    End Sub


    Private Sub conftable_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove

        Try

            ' Example: prev (10,10), cursor (15,12) gives delta (5,2); the form moves by that and
            ' mPrevPos becomes (10,10) again, keeping the grab point fixed.
            Dim delta = New Size(e.X - Me.mPrevPos.X, e.Y - Me.mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                'Translate mouse location
                Me.Location += delta
                'Remove translation from prev mouse pos
                Me.mPrevPos = e.Location - delta
            Else
                ' Without the left button, only the cursor point is tracked, so a drag starts from
                ' where the press happened.
                Me.mPrevPos = e.Location
            End If

        Catch

        End Try

    End Sub

    Private Sub MesgFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MesgFont.Click

        Try

            If FontDialog1.ShowDialog() = DialogResult.OK Then
                RemindMeTBox.Font = FontDialog1.Font
            End If

        Catch

        End Try

    End Sub

    Private Sub MesgColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MesgColor.Click
        Try

            If ColorDialog1.ShowDialog() = DialogResult.OK Then
                RemindMeTBox.BackColor = ColorDialog1.Color
            End If

        Catch

        End Try


    End Sub

    Private Sub MessageBoard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try

            ' Opacity rises by 0.1 every 100 ms from 0, so the fade-in takes about a second.
            Dim intOpacity As Double = 0

            Do
                Me.Opacity = intOpacity
                Me.Refresh()
                Threading.Thread.Sleep(100)
                intOpacity += 0.1
            Loop While intOpacity <= 1.1

        Catch ex As Exception

        End Try
    End Sub

    Private Sub MessageBoard_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try

            CPlayer.keydwnRoutine()

        Catch ex As Exception

        End Try

    End Sub




End Class

' Runs a pop-out window that fades in when shown and out when closing, can be dragged by its own
' surface or by CollagePlaylist1, and accepts dragged files. A timer reads its period and two
' switches from CPlayer and, when they are set, jumps the window to a random position or gives it
' a random size. Pressing Panel1 or Panel2 starts timers chosen by PictureFrameSizer options:
' Timer2 and Timer3 stretch the width or height so the right or bottom edge follows the cursor,
' and Timer4 grows or shrinks the four panels. Releasing the panel stops them. The sync helpers
' refresh the fields the stretch timers read, and every handler swallows any exception.
Option Compare Text

Public Class ChordsDJList1

    ''' <summary>
    ''' Grab point for dragging, in the coordinates of whichever control raised the last MouseMove;
    ''' both drag handlers share it.
    ''' </summary>
    Public mPrevPos As Point = Nothing

    Private _mouseDown As Boolean = False

    Private Sub ChordsDJList1_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Opacity steps from 0.9 down to 0.1 with 50 ms sleeps, holding the UI thread for
            ' about 450 ms. Refresh repaints each step because the loop blocks normal painting.
            For i As Integer = 90 To 10 Step -10
                Me.Opacity = i / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
            Next
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ChordsDJList1_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try
            ' While the left button is held, the form moves by the cursor's offset from mPrevPos,
            ' and mPrevPos is reset to the grab point. Example: a grab at (10,10) and a cursor at
            ' (15,12) give an offset of (5,2), so the form moves 5 right and 2 down and mPrevPos
            ' stays (10,10). Without the button, mPrevPos follows the cursor, so the next press
            ' starts from there.
            Dim offset As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Location += offset
                mPrevPos = e.Location - offset
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    Private Sub ChordsDJList1_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown

        Try
            ' A Double step adds up rounding, so the number of steps near the 1.1 limit depends on
            ' it. Opacity values above 1 count as fully opaque, and each step sleeps 100 ms.
            For j As Double = 0 To 1.1 Step 0.1
                Me.Opacity = j
                Me.Refresh()
                System.Threading.Thread.Sleep(100)
            Next
        Catch

        End Try

    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

        Try

            ' The new interval, in seconds from the player's field, applies from the next tick.
            ' Non-numeric text, or a value of 0 or less, throws; the interval is then left as it
            ' was and the rest of the tick still runs.
            Try
                Timer1.Interval = CInt(CPlayer.PicListTime9.Text) * 1000
            Catch
            End Try


            ' Each generator is seeded from a fresh Guid's hash, so generators created at the same
            ' instant get different seeds.
            Dim jj1 As System.Random = New System.Random(Guid.NewGuid().GetHashCode())
            Dim jj2 As System.Random = New System.Random(Guid.NewGuid().GetHashCode())
            Dim jj3 As System.Random = New System.Random(Guid.NewGuid().GetHashCode())
            Dim jj4 As System.Random = New System.Random(Guid.NewGuid().GetHashCode())

            Dim jj5 As System.Random = New System.Random(Guid.NewGuid().GetHashCode())
            Dim jj6 As System.Random = New System.Random(Guid.NewGuid().GetHashCode())

            ' Neither offset is assigned, so both stay 0 and the random values are used as they
            ' are.
            Dim XOffset As Integer
            Dim YOffset As Integer

            If CPlayer.PopOutAutoMovmnt.CheckState = CheckState.Checked Then

                ' Example: draws of 40 and 700 put the top-left corner at screen point (40,700). X
                ' stays within 0–149 and Y within 0–1023, whatever the screen size.
                Dim X1 As Integer = jj1.Next(0, 150)
                Dim Y1 As Integer = jj2.Next(0, 1024)

                Me.Location = New Point(X1 + XOffset, Y1 + YOffset)

            End If


            If CPlayer.PopOutAutoMoveRsize.CheckState = CheckState.Checked Then
                ' jj1 and jj2 are drawn again, so the size does not depend on the new position.
                ' Width falls in 0–149 and height in 0–1023.
                Dim X2 As Integer = jj1.Next(0, 150)
                Dim Y2 As Integer = jj2.Next(0, 1024)

                Me.Size = New Size(X2, Y2 + YOffset)

            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub ChordsDJList1_DragOver(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles Me.DragOver
        Try

            ' Only file-list data gets an effect; other data leaves Effect untouched here.
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If

        Catch

        End Try
    End Sub

    Private Sub Panel1_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown

        Try


            ' sync() captures the form's left edge and the cursor X before Timer2's first tick
            ' reads them.
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Timer2.Start()
                sync()
            End If

            If PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                Timer4.Start()
                sync()
            End If

            If PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                Timer4.Start()
                sync()

            End If

        Catch

        End Try

    End Sub

    Private Sub Panel1_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp

        Try

            ' Both timers stop whichever options are checked.
            Timer2.Stop()
            sync()

            Timer4.Stop()
            If PictureFrameSizer.ResizeIFrameInc.Checked = True Then

                sync()


            End If

            If PictureFrameSizer.ResizeIFrameReduc.Checked = True Then

                sync()


            End If

        Catch

        End Try

    End Sub

    ' Enlarge the form to the right end at the current mouse position.
    ' The best way to do this is to keep the reference on the first click,
    Private alx As Integer
    ''' <summary>
    ''' The cursor's screen X (clx) and the form's left X (alx) at the last sync; Timer2 uses their
    ''' difference as the width.
    ''' </summary>
    Private clx As Integer

    Private Sub sync()
        Try
            alx = Location.X ' original position
            clx = Cursor.Position.X 'current position
        Catch

        End Try
    End Sub

    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        Try
            ' The width comes from values taken at the previous sync, so the edge trails the
            ' cursor by one tick. Example: a left edge at 100 and a cursor at 400 give a width of
            ' 300, which puts the right edge under the cursor.
            Me.Width = clx - alx
            sync()
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Works like Panel1_MouseDown for height, with Timer3 and sync2 in place of Timer2 and sync.
    ''' </summary>
    Private Sub Panel2_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        Try


            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Timer3.Start()
                sync2()
            End If


            If PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                Timer4.Start()
                sync2()
            End If

            If PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                Timer4.Start()
                sync2()

            End If

        Catch

        End Try

    End Sub

    Private Sub Panel2_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        Try

            ' Timer3 and Timer4 always stop, but sync2 only refreshes when one of the options is
            ' checked.
            Timer3.Stop()
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                sync2()
            End If

            Try

                Timer4.Stop()
                If PictureFrameSizer.ResizeIFrameInc.Checked = True Then

                    sync2()


                End If

                If PictureFrameSizer.ResizeIFrameReduc.Checked = True Then

                    sync2()


                End If


            Catch

            End Try

        Catch

        End Try

    End Sub

    ' Enlarge the form to the bottom end at the current mouse position.
    ' The best way to do this is to keep the reference on the first click,
    Private alxH As Integer
    ''' <summary>
    ''' The same scheme as alx and clx on the vertical axis: the form's top Y and the cursor's
    ''' screen Y.
    ''' </summary>
    Private clxh As Integer

    Private Sub sync2()

        Try


            alxH = Location.Y ' original position
            clxh = Cursor.Position.Y 'current position
        Catch

        End Try


    End Sub

    Private Sub Timer3_Tick(sender As System.Object, e As System.EventArgs) Handles Timer3.Tick

        Try
            ' Example: a top edge at 50 and a cursor at 650 give a height of 600, so the bottom
            ' edge follows the cursor one tick behind.
            Me.Height = clxh - alxH
            sync2()
        Catch

        End Try

    End Sub


    Private Sub Timer4_Tick(sender As System.Object, e As System.EventArgs) Handles Timer4.Tick

        Try

            ' Each tick changes the widths of Panel1 and Panel3 and the heights of Panel2 and
            ' Panel4 by 2 pixels; with both options checked, the changes cancel out.
            If PictureFrameSizer.ResizeIFrameInc.Checked = True Then

                Panel1.Width += 2
                Panel2.Height += 2
                Panel3.Width += 2
                Panel4.Height += 2


            End If

            If PictureFrameSizer.ResizeIFrameReduc.Checked = True Then

                Panel1.Width -= 2
                Panel2.Height -= 2
                Panel3.Width -= 2
                Panel4.Height -= 2


            End If

        Catch

        End Try

    End Sub

    Private Sub CollagePlaylist1_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles CollagePlaylist1.MouseMove

        Try
            ' Uses the same drag logic as the form's MouseMove, so dragging this control moves the
            ' whole window.
            Dim offset As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Location += offset
                mPrevPos = e.Location - offset
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try

    End Sub

    Private Sub Panel1_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub
End Class

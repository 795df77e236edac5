Option Compare Text
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing.Text
Partial Public Class CollagesSaved
    Inherits System.Windows.Forms.Form

#Region "Drag this form using Mouse Move Event"
    ''' <summary>
    ''' Moves the form by however far the pointer moved since the last event while the left button
    ''' is held. The other eight handlers repeat this logic for their own control.
    ''' </summary>
    Private Sub GroupBox4_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox4.MouseMove
        Try
            ' For example, last (10,10) and now (15,12) gives d = (5,2), which moves the form 5
            ' right and 2 down.
            Dim d As New System.Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If (e.Button = MouseButtons.Left) Then
                Location += d 'Increment the form position by shift amount
                ' Once the form moves by d, the control moves under the pointer, so the pointer is
                ' back at the old client point. In the example, mPrevPos stays (10,10). Storing
                ' e.Location instead would count the same shift twice on the next event.
                mPrevPos = e.Location - d 'Stop double-incrementing the position
            Else
                ' While the button is held, the pressed control keeps getting MouseMove even
                ' outside its bounds, so this hover position is the starting point for the drag.
                mPrevPos = e.Location 'Remember last mouse position for next time
            End If
        Catch
        End Try
    End Sub

    Private Sub GroupBox5_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox5.MouseMove
        Try
            Dim d As New System.Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If (e.Button = MouseButtons.Left) Then
                Location += d 'Increment the form position by shift amount
                mPrevPos = e.Location - d 'Stop double-incrementing the position
            Else
                mPrevPos = e.Location 'Remember last mouse position for next time
            End If
        Catch
        End Try
    End Sub

    Private Sub GroupBox6_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox6.MouseMove
        Try
            Dim d As New System.Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If (e.Button = MouseButtons.Left) Then
                Location += d 'Increment the form position by shift amount
                mPrevPos = e.Location - d 'Stop double-incrementing the position
            Else
                mPrevPos = e.Location 'Remember last mouse position for next time
            End If
        Catch
        End Try
    End Sub

    Private Sub GroupBox7_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox7.MouseMove
        Try
            Dim d As New System.Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If (e.Button = MouseButtons.Left) Then
                Location += d 'Increment the form position by shift amount
                mPrevPos = e.Location - d 'Stop double-incrementing the position
            Else
                mPrevPos = e.Location 'Remember last mouse position for next time
            End If
        Catch
        End Try
    End Sub

    Private Sub GroupBox8_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox8.MouseMove
        Try
            Dim d As New System.Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If (e.Button = MouseButtons.Left) Then
                Location += d 'Increment the form position by shift amount
                mPrevPos = e.Location - d 'Stop double-incrementing the position
            Else
                mPrevPos = e.Location 'Remember last mouse position for next time
            End If
        Catch
        End Try
    End Sub

    Private Sub GroupBox9_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox9.MouseMove
        Try
            Dim d As New System.Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If (e.Button = MouseButtons.Left) Then
                Location += d 'Increment the form position by shift amount
                mPrevPos = e.Location - d 'Stop double-incrementing the position
            Else
                mPrevPos = e.Location 'Remember last mouse position for next time
            End If
        Catch
        End Try
    End Sub

    Private Sub GroupBox10_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox10.MouseMove
        Try
            Dim d As New System.Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If (e.Button = MouseButtons.Left) Then
                Location += d 'Increment the form position by shift amount
                mPrevPos = e.Location - d 'Stop double-incrementing the position
            Else
                mPrevPos = e.Location 'Remember last mouse position for next time
            End If
        Catch
        End Try
    End Sub

    Private Sub Label1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseMove
        Try
            Dim d As New System.Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If (e.Button = MouseButtons.Left) Then
                Location += d 'Increment the form position by shift amount
                mPrevPos = e.Location - d 'Stop double-incrementing the position
            Else
                mPrevPos = e.Location 'Remember last mouse position for next time
            End If
        Catch
        End Try
    End Sub

    Private Sub MesgFont_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MesgFont.MouseMove
        Try
            Dim d As New System.Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If (e.Button = MouseButtons.Left) Then
                Location += d 'Increment the form position by shift amount
                mPrevPos = e.Location - d 'Stop double-incrementing the position
            Else
                mPrevPos = e.Location 'Remember last mouse position for next time
            End If
        Catch
        End Try
    End Sub
#End Region

End Class

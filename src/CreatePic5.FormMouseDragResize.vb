' Handles mouse movement over the form: when PictureFrameSizer's ChangeFrameSize box is checked,
' it resizes the form or shows split cursors near its edges; otherwise a left-button drag moves
' this form and CreatePic12 together.
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D

Partial Public Class CreatePic5
    Inherits Form

    ''' <summary>
    ''' Pointer position from the previous move event, used as the reference for the drag offset.
    ''' </summary>
    Public mPrevPos As Point
    Private _mouseDown As Boolean

    Private Sub CreatePic5_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove
        Try
            If PictureFrameSizer.ChangeFrameSize.Checked Then
                If _mouseDown Then
                    Me.Width = e.X
                Else
                    If e.X >= Me.Width - 3 Then
                        Me.Cursor = Cursors.VSplit
                    Else
                        Me.Cursor = Cursors.Default
                    End If
                End If

                If _mouseDown Then
                    Me.Height = e.Y
                Else
                    ' Runs after the right-edge check, so in the corner HSplit replaces VSplit.
                    If e.Y >= Me.Height - 3 Then
                        Me.Cursor = Cursors.HSplit
                    Else
                        Me.Cursor = Me.Cursor
                    End If
                End If
            Else
                ' With mPrevPos (10,10) and the pointer at (15,12), Mdiff is (5,2).
                Dim Mdiff = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
                If e.Button = MouseButtons.Left Then
                    Me.Cursor = Cursors.Cross

                    Location = Location + Mdiff
                    With CreatePic12
                        .Location = .Location + Mdiff
                    End With

                    ' This works out to the old mPrevPos, so the grab point stays fixed relative
                    ' to the form that just moved under the pointer.
                    mPrevPos = e.Location - Mdiff
                Else
                    mPrevPos = e.Location
                End If
            End If
        Catch
        End Try
    End Sub

End Class

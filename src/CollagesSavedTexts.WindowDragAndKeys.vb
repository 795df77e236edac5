' Holds part of the collage text window's behaviour: a reset for the tenth collage's saved texts,
' a minimize button, forwarding of form key presses to CPlayer.keydwnRoutine, and moving the
' window by dragging any of ten group boxes, Label1 or MesgFont. The twelve drag handlers have
' identical bodies and all read and write the form-level field mPrevPos, which holds the grab
' point in the coordinates of the control under the cursor. Each handler wraps its body in a Try
' with an empty Catch, so an exception ends the handler without any message.
Option Explicit On
Option Strict On

Partial Public Class CollagesSavedTexts
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets collage 10's eight texts and their positions, then persists the result through
    ''' My.Settings.Save.
    ''' </summary>
    Private Sub ResetCreationRbtn10_Click(sender As System.Object, e As System.EventArgs) Handles ResetCreationRbtn10.Click
        Try
            ' Acts only when the tenth creation option is selected; with any other option checked
            ' the click does nothing.
            If CreationRbtn10.Checked = True Then
                My.Settings.CollageTxtC10T1 = Nothing
                My.Settings.CollageTxtC10T2 = Nothing
                My.Settings.CollageTxtC10T3 = Nothing
                My.Settings.CollageTxtC10T4 = Nothing
                My.Settings.CollageTxtC10T5 = Nothing
                My.Settings.CollageTxtC10T6 = Nothing
                My.Settings.CollageTxtC10T7 = Nothing
                My.Settings.CollageTxtC10T8 = Nothing
                ' Each CreateText box is moved to the same point (25, 300), and that point is
                ' copied into its matching position setting, so the stored position equals the
                ' on-screen one.
                CreateText1.Location = New Point(25, 300)
                My.Settings.CollageTxtC10P1 = CreateText1.Location
                CreateText2.Location = New Point(25, 300)
                My.Settings.CollageTxtC10P2 = CreateText2.Location
                CreateText3.Location = New Point(25, 300)
                My.Settings.CollageTxtC10P3 = CreateText3.Location
                CreateText4.Location = New Point(25, 300)
                My.Settings.CollageTxtC10P4 = CreateText4.Location
                CreateText5.Location = New Point(25, 300)
                My.Settings.CollageTxtC10P5 = CreateText5.Location
                CreateText6.Location = New Point(25, 300)
                My.Settings.CollageTxtC10P6 = CreateText6.Location
                CreateText7.Location = New Point(25, 300)
                My.Settings.CollageTxtC10P7 = CreateText7.Location
                CreateText8.Location = New Point(25, 300)
                My.Settings.CollageTxtC10P8 = CreateText8.Location
                ' Save runs only after all sixteen settings are assigned. If an earlier step
                ' throws, the empty Catch skips Save and the message, leaving any assignments
                ' already made in memory but not saved.
                My.Settings.Save()
                MsgBox("Resetted - Reseteado")
            End If
        Catch
        End Try
    End Sub

    Private Sub MinimzwWidg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinimzwWidg.Click
        Try
            Me.WindowState = FormWindowState.Minimized
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Every key press that reaches the form is handed to CPlayer.keydwnRoutine. The key
    ''' information in e is not passed along.
    ''' </summary>
    Private Sub CollagesSavedTexts_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            CPlayer.keydwnRoutine()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Drags the form while the left button is held. Example: the button is pressed with the cursor
    ''' at (10, 10) in the control, so mPrevPos is (10, 10). The mouse then moves to (15, 12),
    ''' giving deltaPos (5, 2). The form shifts by (5, 2), which brings the cursor back to about
    ''' (10, 10) relative to the control.
    ''' </summary>
    Private Sub GroupBox1_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles GroupBox1.MouseMove
        Try
            Dim deltaPos = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += deltaPos
                ' e.Location - deltaPos works out to the old mPrevPos, so the grab point stays
                ' fixed for the whole drag instead of following the cursor.
                mPrevPos = e.Location - deltaPos

            Else
                ' Without the left button, the field tracks the hover position, so a press starts
                ' the drag from exactly where the cursor is.
                mPrevPos = e.Location
            End If
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Same logic as GroupBox1_MouseMove. Because all of these handlers share mPrevPos, any change
    ''' to the drag behaviour has to be made in every copy.
    ''' </summary>
    Private Sub GroupBox2_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles GroupBox2.MouseMove
        Try
            Dim deltaPos = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += deltaPos
                mPrevPos = e.Location - deltaPos

            Else
                mPrevPos = e.Location
            End If
        Catch

        End Try
    End Sub
    Private Sub GroupBox3_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles GroupBox3.MouseMove
        Try
            Dim deltaPos = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += deltaPos
                mPrevPos = e.Location - deltaPos

            Else
                mPrevPos = e.Location
            End If
        Catch

        End Try
    End Sub
    Private Sub GroupBox4_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles GroupBox4.MouseMove
        Try
            Dim deltaPos = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += deltaPos
                mPrevPos = e.Location - deltaPos

            Else
                mPrevPos = e.Location
            End If
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Identical drag handler for GroupBox5. It relies on mPrevPos having been refreshed by hover
    ''' moves over this control before the button is pressed.
    ''' </summary>
    Private Sub GroupBox5_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles GroupBox5.MouseMove
        Try
            Dim deltaPos = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += deltaPos
                mPrevPos = e.Location - deltaPos

            Else
                mPrevPos = e.Location
            End If
        Catch

        End Try
    End Sub
    Private Sub GroupBox6_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles GroupBox6.MouseMove
        Try
            Dim deltaPos = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += deltaPos
                mPrevPos = e.Location - deltaPos

            Else
                mPrevPos = e.Location
            End If
        Catch

        End Try
    End Sub
    Private Sub GroupBox7_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles GroupBox7.MouseMove
        Try
            Dim deltaPos = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += deltaPos
                mPrevPos = e.Location - deltaPos

            Else
                mPrevPos = e.Location
            End If
        Catch

        End Try
    End Sub
    Private Sub GroupBox8_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles GroupBox8.MouseMove
        Try
            Dim deltaPos = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += deltaPos
                mPrevPos = e.Location - deltaPos

            Else
                mPrevPos = e.Location
            End If
        Catch

        End Try
    End Sub
    Private Sub GroupBox9_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles GroupBox9.MouseMove
        Try
            Dim deltaPos = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += deltaPos
                mPrevPos = e.Location - deltaPos

            Else
                mPrevPos = e.Location
            End If
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Identical drag handler for GroupBox10, the last of the group boxes.
    ''' </summary>
    Private Sub GroupBox10_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles GroupBox10.MouseMove
        Try
            Dim deltaPos = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += deltaPos
                mPrevPos = e.Location - deltaPos

            Else
                mPrevPos = e.Location
            End If
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' The title label also drags the window, using the same grab-point arithmetic as the group
    ''' boxes.
    ''' </summary>
    Private Sub Label1_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Label1.MouseMove
        Try
            Dim deltaPos = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += deltaPos
                mPrevPos = e.Location - deltaPos

            Else
                mPrevPos = e.Location
            End If
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Dragging over MesgFont moves the whole form too. e is in MesgFont's own coordinates, which
    ''' is why mPrevPos is re-read from hover moves over this control.
    ''' </summary>
    Private Sub MesgFont_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MesgFont.MouseMove
        Try
            Dim deltaPos = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += deltaPos
                mPrevPos = e.Location - deltaPos

            Else
                mPrevPos = e.Location
            End If
        Catch

        End Try
    End Sub
End Class

' Saves, restores and clears the locations and sizes of the collage picture controls in collage
' slots kept in My.Settings, and also handles the window's minimize, close, fade-in and mouse
' dragging. Each Save, Load or Reset handler acts only when its slot's radio button is checked, so
' the checked button chooses which settings keys are used. Save copies each control's Location and
' Size into paired settings and then calls My.Settings.Save. Load writes back only the values that
' pass its sign checks, and Reset stores -1 values that fail those checks. The two drag handlers
' share the mPrevPos field, and most handlers ignore any exception.
Partial Public Class CollagesSaved
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' file must convert to a byte array, and any failure, including a bad conversion or path, is
    ''' silently ignored.
    ''' </summary>
    Sub SaveResources(filepath As String, file As Object)

        Try
            ' The False argument overwrites an existing file at filepath instead of appending to
            ' it.
            My.Computer.FileSystem.WriteAllBytes(filepath, file, False)
        Catch
        End Try

    End Sub

#Region ""


    ''' <summary>
    ''' Minimizes the window. Any exception is ignored, so a click never shows an error.
    ''' </summary>
    Private Sub MinimzwWidg_Click(sender As Object, e As EventArgs) Handles MinimzwWidg.Click
        Try
            Me.WindowState = FormWindowState.Minimized
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Closes this form. Any exception from the close path is ignored.
    ''' </summary>
    Private Sub FResizeClose_Click(sender As Object, e As EventArgs) Handles FResizeClose.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region ""

    ''' <summary>
    ''' Stores the first collage layout only while CreationRbtn1 is checked. Otherwise the click
    ''' does nothing and shows no message.
    ''' </summary>
    Private Sub SaveCreationRbtn1_Click(sender As Object, e As EventArgs) Handles SaveCreationRbtn1.Click
        Try
            If CreationRbtn1.Checked = True Then
                ' Point is a value type, so each local keeps a snapshot of the control's location
                ' at the moment of the click.
                Dim Newitem, Newitem2, Newitem3, Newitem4, Newitem5, Newitem6, Newitem7, Newitem8, Newitem9, Newitem10 As Point
                Newitem = CreatePic1.Location
                Newitem2 = CreatePic2.Location
                Newitem3 = CreatePic3.Location
                Newitem4 = CreatePic4.Location
                Newitem5 = CreatePic5.Location
                Newitem6 = CreatePic6.Location
                Newitem7 = CreatePic7.Location
                Newitem8 = CreatePic8.Location
                Newitem9 = CreatePic9.Location
                ' Slot 10 of this collage is taken from PLAYLISTCOLOR, not from a CreatePic
                ' control. Load and Reset use the same mapping, so CollageCP10 and CollageCSP10
                ' always belong to PLAYLISTCOLOR.
                Newitem10 = PLAYLISTCOLOR.Location
                Dim Newitem11, Newitem12, Newitem13, Newitem14, Newitem15, Newitem16 As Point
                Newitem11 = CreatePic11.Location
                Newitem12 = CreatePic12.Location
                Newitem13 = CreatePic13.Location
                Newitem14 = CreatePic14.Location
                Newitem15 = CreatePic15.Location
                Newitem16 = CreatePic16.Location
                ' All 16 locations go into CollageCP1 to CollageCP16. The index of each key
                ' matches the index that Load uses to put the value back.
                My.Settings.CollageCP1 = Newitem
                My.Settings.CollageCP2 = Newitem2
                My.Settings.CollageCP3 = Newitem3
                My.Settings.CollageCP4 = Newitem4
                My.Settings.CollageCP5 = Newitem5
                My.Settings.CollageCP6 = Newitem6
                My.Settings.CollageCP7 = Newitem7
                My.Settings.CollageCP8 = Newitem8
                My.Settings.CollageCP9 = Newitem9
                My.Settings.CollageCP10 = Newitem10
                My.Settings.CollageCP11 = Newitem11
                My.Settings.CollageCP12 = Newitem12
                My.Settings.CollageCP13 = Newitem13
                My.Settings.CollageCP14 = Newitem14
                My.Settings.CollageCP15 = Newitem15
                My.Settings.CollageCP16 = Newitem16

                ' Sizes are captured in the same slot order as the locations, so CollageCSPn pairs
                ' with CollageCPn.
                Dim NewitemS, NewitemS2, NewitemS3, NewitemS4, NewitemS5, NewitemS6, NewitemS7, NewitemS8, NewitemS9, NewitemS10 As Size
                NewitemS = CreatePic1.Size
                NewitemS2 = CreatePic2.Size
                NewitemS3 = CreatePic3.Size
                NewitemS4 = CreatePic4.Size
                NewitemS5 = CreatePic5.Size
                NewitemS6 = CreatePic6.Size
                NewitemS7 = CreatePic7.Size
                NewitemS8 = CreatePic8.Size
                NewitemS9 = CreatePic9.Size
                NewitemS10 = PLAYLISTCOLOR.Size
                Dim NewitemS11, NewitemS12, NewitemS13, NewitemS14, NewitemS15, NewitemS16 As Size
                NewitemS11 = CreatePic11.Size
                NewitemS12 = CreatePic12.Size
                NewitemS13 = CreatePic13.Size
                NewitemS14 = CreatePic14.Size
                NewitemS15 = CreatePic15.Size
                NewitemS16 = CreatePic16.Size
                My.Settings.CollageCSP1 = NewitemS
                My.Settings.CollageCSP2 = NewitemS2
                My.Settings.CollageCSP3 = NewitemS3
                My.Settings.CollageCSP4 = NewitemS4
                My.Settings.CollageCSP5 = NewitemS5
                My.Settings.CollageCSP6 = NewitemS6
                My.Settings.CollageCSP7 = NewitemS7
                My.Settings.CollageCSP8 = NewitemS8
                My.Settings.CollageCSP9 = NewitemS9
                My.Settings.CollageCSP10 = NewitemS10
                My.Settings.CollageCSP11 = NewitemS11
                My.Settings.CollageCSP12 = NewitemS12
                My.Settings.CollageCSP13 = NewitemS13
                My.Settings.CollageCSP14 = NewitemS14
                My.Settings.CollageCSP15 = NewitemS15
                My.Settings.CollageCSP16 = NewitemS16

                ' Persists the user settings. A failure before this line leaves the new values in
                ' memory only, and the Catch says the slot could not be saved.
                My.Settings.Save()
                ' The confirmation appears only after Save returns without an exception.
                MsgBox("Saved - Guardado")
            End If
        Catch
            ' Any exception from reading a control, assigning a setting or saving ends here.
            ' Settings assigned before the failure stay changed in memory.
            MsgBox("Could not save." & vbCr & vbCr & "No se pudo guardar.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Restores the first collage only while CreationRbtn1 is checked. Any exception is ignored, so
    ''' slots restored before a failure keep their new values.
    ''' </summary>
    Private Sub LoadCreationRbtn1_Click(sender As Object, e As EventArgs) Handles LoadCreationRbtn1.Click
        Try
            If CreationRbtn1.Checked = True Then
                ' A location is applied unless both X and Y are negative. For example, the reset
                ' value (-1,-1) is skipped, so the picture stays put, while (-1,5) passes because
                ' Y is at least 0 and moves the picture to that point.
                If My.Settings.CollageCP1.X >= 0 Or My.Settings.CollageCP1.Y >= 0 Then
                    CreatePic1.Location = My.Settings.CollageCP1
                End If
                If My.Settings.CollageCP2.X >= 0 Or My.Settings.CollageCP2.Y >= 0 Then
                    CreatePic2.Location = My.Settings.CollageCP2
                End If
                If My.Settings.CollageCP3.X >= 0 Or My.Settings.CollageCP3.Y >= 0 Then
                    CreatePic3.Location = My.Settings.CollageCP3
                End If
                If My.Settings.CollageCP4.X >= 0 Or My.Settings.CollageCP4.Y >= 0 Then
                    CreatePic4.Location = My.Settings.CollageCP4
                End If
                If My.Settings.CollageCP5.X >= 0 Or My.Settings.CollageCP5.Y >= 0 Then
                    CreatePic5.Location = My.Settings.CollageCP5
                End If
                If My.Settings.CollageCP6.X >= 0 Or My.Settings.CollageCP6.Y >= 0 Then
                    CreatePic6.Location = My.Settings.CollageCP6
                End If
                If My.Settings.CollageCP7.X >= 0 Or My.Settings.CollageCP7.Y >= 0 Then
                    CreatePic7.Location = My.Settings.CollageCP7
                End If
                If My.Settings.CollageCP8.X >= 0 Or My.Settings.CollageCP8.Y >= 0 Then
                    CreatePic8.Location = My.Settings.CollageCP8
                End If
                If My.Settings.CollageCP9.X >= 0 Or My.Settings.CollageCP9.Y >= 0 Then
                    CreatePic9.Location = My.Settings.CollageCP9
                End If
                If My.Settings.CollageCP10.X >= 0 Or My.Settings.CollageCP10.Y >= 0 Then
                    ' Slot 10 goes back to PLAYLISTCOLOR, as in Save.
                    PLAYLISTCOLOR.Location = My.Settings.CollageCP10
                End If
                If My.Settings.CollageCP11.X >= 0 Or My.Settings.CollageCP11.Y >= 0 Then
                    CreatePic11.Location = My.Settings.CollageCP11
                End If
                If My.Settings.CollageCP12.X >= 0 Or My.Settings.CollageCP12.Y >= 0 Then
                    CreatePic12.Location = My.Settings.CollageCP12
                End If
                If My.Settings.CollageCP13.X >= 0 Or My.Settings.CollageCP13.Y >= 0 Then
                    CreatePic13.Location = My.Settings.CollageCP13
                End If
                If My.Settings.CollageCP14.X >= 0 Or My.Settings.CollageCP14.Y >= 0 Then
                    CreatePic14.Location = My.Settings.CollageCP14
                End If
                If My.Settings.CollageCP15.X >= 0 Or My.Settings.CollageCP15.Y >= 0 Then
                    CreatePic15.Location = My.Settings.CollageCP15
                End If
                If My.Settings.CollageCP16.X >= 0 Or My.Settings.CollageCP16.Y >= 0 Then
                    CreatePic16.Location = My.Settings.CollageCP16
                End If

                ' Sizes are restored after locations. A size is applied when its width or its
                ' height is above zero, so a 0 by 0 size of a slot never saved is skipped.
                If My.Settings.CollageCSP1.Width > 0 Or My.Settings.CollageCSP1.Height > 0 Then
                    ' With Or, a size such as (0,40) passes and is applied, while the reset value
                    ' (-1,-1) fails both parts and is skipped.
                    CreatePic1.Size = My.Settings.CollageCSP1
                End If
                If My.Settings.CollageCSP2.Width > 0 Or My.Settings.CollageCSP2.Height > 0 Then
                    CreatePic2.Size = My.Settings.CollageCSP2
                End If
                If My.Settings.CollageCSP3.Width > 0 Or My.Settings.CollageCSP3.Height > 0 Then
                    CreatePic3.Size = My.Settings.CollageCSP3
                End If
                If My.Settings.CollageCSP4.Width > 0 Or My.Settings.CollageCSP4.Height > 0 Then
                    CreatePic4.Size = My.Settings.CollageCSP4
                End If
                If My.Settings.CollageCSP5.Width > 0 Or My.Settings.CollageCSP5.Height > 0 Then
                    CreatePic5.Size = My.Settings.CollageCSP5
                End If
                If My.Settings.CollageCSP6.Width > 0 Or My.Settings.CollageCSP6.Height > 0 Then
                    CreatePic6.Size = My.Settings.CollageCSP6
                End If
                If My.Settings.CollageCSP7.Width > 0 Or My.Settings.CollageCSP7.Height > 0 Then
                    CreatePic7.Size = My.Settings.CollageCSP7
                End If
                If My.Settings.CollageCSP8.Width > 0 Or My.Settings.CollageCSP8.Height > 0 Then
                    CreatePic8.Size = My.Settings.CollageCSP8
                End If
                If My.Settings.CollageCSP9.Width > 0 Or My.Settings.CollageCSP9.Height > 0 Then
                    CreatePic9.Size = My.Settings.CollageCSP9
                End If
                If My.Settings.CollageCSP10.Width > 0 Or My.Settings.CollageCSP10.Height > 0 Then
                    ' Restores PLAYLISTCOLOR's size from slot 10, matching the order used by Save.
                    PLAYLISTCOLOR.Size = My.Settings.CollageCSP10
                End If
                If My.Settings.CollageCSP11.Width > 0 Or My.Settings.CollageCSP11.Height > 0 Then
                    CreatePic11.Size = My.Settings.CollageCSP11
                End If
                If My.Settings.CollageCSP12.Width > 0 Or My.Settings.CollageCSP12.Height > 0 Then
                    CreatePic12.Size = My.Settings.CollageCSP12
                End If
                If My.Settings.CollageCSP13.Width > 0 Or My.Settings.CollageCSP13.Height > 0 Then
                    CreatePic13.Size = My.Settings.CollageCSP13
                End If
                If My.Settings.CollageCSP14.Width > 0 Or My.Settings.CollageCSP14.Height > 0 Then
                    CreatePic14.Size = My.Settings.CollageCSP14
                End If
                If My.Settings.CollageCSP15.Width > 0 Or My.Settings.CollageCSP15.Height > 0 Then
                    CreatePic15.Size = My.Settings.CollageCSP15
                End If
                If My.Settings.CollageCSP16.Width > 0 Or My.Settings.CollageCSP16.Height > 0 Then
                    ' No message is shown after a restore, and any exception above is ignored
                    ' without notice.
                    CreatePic16.Size = My.Settings.CollageCSP16
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Writes Point (-1,-1) and Size (-1,-1) into every slot of the first collage. These values fail
    ''' the restore checks, so later loads leave the pictures where they are.
    ''' </summary>
    Private Sub ResetCreationRbtn1_Click(sender As Object, e As EventArgs) Handles ResetCreationRbtn1.Click
        Try
            If CreationRbtn1.Checked = True Then
                ' One Point value is shared by every slot. Because Point is a value type, each
                ' setting receives its own copy.
                Dim NewitemReset As New Point(-1, -1)
                My.Settings.CollageCP1 = NewitemReset
                My.Settings.CollageCP2 = NewitemReset
                My.Settings.CollageCP3 = NewitemReset
                My.Settings.CollageCP4 = NewitemReset
                My.Settings.CollageCP5 = NewitemReset
                My.Settings.CollageCP6 = NewitemReset
                My.Settings.CollageCP7 = NewitemReset
                My.Settings.CollageCP8 = NewitemReset
                My.Settings.CollageCP9 = NewitemReset
                My.Settings.CollageCP10 = NewitemReset
                My.Settings.CollageCP11 = NewitemReset
                My.Settings.CollageCP12 = NewitemReset
                My.Settings.CollageCP13 = NewitemReset
                My.Settings.CollageCP14 = NewitemReset
                My.Settings.CollageCP15 = NewitemReset
                My.Settings.CollageCP16 = NewitemReset

                ' Size(-1,-1) has no positive dimension, so the size check in Load skips it.
                Dim NewitemSReset As New Size(-1, -1)
                My.Settings.CollageCSP1 = NewitemSReset
                My.Settings.CollageCSP2 = NewitemSReset
                My.Settings.CollageCSP3 = NewitemSReset
                My.Settings.CollageCSP4 = NewitemSReset
                My.Settings.CollageCSP5 = NewitemSReset
                My.Settings.CollageCSP6 = NewitemSReset
                My.Settings.CollageCSP7 = NewitemSReset
                My.Settings.CollageCSP8 = NewitemSReset
                My.Settings.CollageCSP9 = NewitemSReset
                My.Settings.CollageCSP10 = NewitemSReset
                My.Settings.CollageCSP11 = NewitemSReset
                My.Settings.CollageCSP12 = NewitemSReset
                My.Settings.CollageCSP13 = NewitemSReset
                My.Settings.CollageCSP14 = NewitemSReset
                My.Settings.CollageCSP15 = NewitemSReset
                My.Settings.CollageCSP16 = NewitemSReset

                ' Only the stored settings change. The pictures keep their current locations and
                ' sizes until they are moved or a later save and load changes them.
                My.Settings.Save()
                ' This message appears only when Save did not throw. Failures are ignored, with no
                ' error message.
                MsgBox("Resetted - Reseteado")
            End If
        Catch
        End Try
    End Sub


#End Region

#Region ""

    ''' <summary>
    ''' Every key press on this form is forwarded to CPlayer.keydwnRoutine without the key data. Any
    ''' exception from that routine is ignored.
    ''' </summary>
    Private Sub CollagesSaved_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            CPlayer.keydwnRoutine()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fades the form in when it loads. Pixels painted Color.Black become see-through because of
    ''' the transparency key.
    ''' </summary>
    Private Sub CollagesSaved_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.AllowTransparency = True
            Me.TransparencyKey = Color.Black
            ' Opacity rises from 0 in steps of 0.1, with a 20 ms pause and a repaint at each step,
            ' so the fade blocks the UI thread for roughly a quarter of a second. Steps past 1
            ' leave the form fully opaque.
            Dim i As Double = 0
            Do
                Me.Opacity = i
                Me.Refresh()
                Threading.Thread.Sleep(20)
                i = i + 0.1
            Loop While (i <= 1.1)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Lets the user drag the window by its client area with the left button. mPrevPos holds the
    ''' grab point in client coordinates.
    ''' </summary>
    Private Sub CollagesSaved_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove
        Try
            ' mDiff is how far the cursor has moved from the grab point since the last event.
            Dim mDiff As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' Example: the user grabs at (10,10) and the cursor moves to (15,12). mDiff is
                ' (5,2), so the form moves 5 right and 2 down.
                Me.Location += mDiff
                ' (15,12) minus (5,2) gives back (10,10). The grab point stays fixed, and since
                ' the form moved by the same amount, the cursor is again over that point.
                mPrevPos = e.Location - mDiff
            Else
                ' With no left button held, the grab point follows the cursor, so a new drag
                ' starts from wherever the button is pressed.
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same drag logic when the cursor is over Panel1. e is in Panel1's coordinates and
    ''' shares mPrevPos with the form's handler, so a drag works from either surface.
    ''' </summary>
    Private Sub Panel1_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel1.MouseMove
        Try
            Dim mDiff As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += mDiff
                mPrevPos = e.Location - mDiff
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
#End Region

#Region "Collage C2"

    ''' <summary>
    ''' Stores the second collage only while CreationRbtn2 is checked. It uses its own CollageC2
    ''' keys, so the first collage's saved values are left untouched.
    ''' </summary>
    Private Sub SaveCreationRbtn2_Click(sender As Object, e As EventArgs) Handles SaveCreationRbtn2.Click
        Try
            If CreationRbtn2.Checked = True Then

                ' This slot holds eight pictures, CreatePic1 to CreatePic8. CreatePic9 through
                ' CreatePic16 and PLAYLISTCOLOR are not recorded here.
                Dim PosC2P1, PosC2P2, PosC2P3, PosC2P4, PosC2P5, PosC2P6, PosC2P7, PosC2P8 As Point
                PosC2P1 = CreatePic1.Location
                PosC2P2 = CreatePic2.Location
                PosC2P3 = CreatePic3.Location
                PosC2P4 = CreatePic4.Location
                PosC2P5 = CreatePic5.Location
                PosC2P6 = CreatePic6.Location
                PosC2P7 = CreatePic7.Location
                PosC2P8 = CreatePic8.Location

                My.Settings.CollageC2P1 = PosC2P1
                My.Settings.CollageC2P2 = PosC2P2
                My.Settings.CollageC2P3 = PosC2P3
                My.Settings.CollageC2P4 = PosC2P4
                My.Settings.CollageC2P5 = PosC2P5
                My.Settings.CollageC2P6 = PosC2P6
                My.Settings.CollageC2P7 = PosC2P7
                My.Settings.CollageC2P8 = PosC2P8


                Dim SizeC2P1, SizeC2P2, SizeC2P3, SizeC2P4, SizeC2P5, SizeC2P6, SizeC2P7, SizeC2P8 As Size
                SizeC2P1 = CreatePic1.Size
                SizeC2P2 = CreatePic2.Size
                SizeC2P3 = CreatePic3.Size
                SizeC2P4 = CreatePic4.Size
                SizeC2P5 = CreatePic5.Size
                SizeC2P6 = CreatePic6.Size
                SizeC2P7 = CreatePic7.Size
                SizeC2P8 = CreatePic8.Size

                ' Sizes go into the CollageC2SP keys, which match the location keys by index.
                My.Settings.CollageC2SP1 = SizeC2P1
                My.Settings.CollageC2SP2 = SizeC2P2
                My.Settings.CollageC2SP3 = SizeC2P3
                My.Settings.CollageC2SP4 = SizeC2P4
                My.Settings.CollageC2SP5 = SizeC2P5
                My.Settings.CollageC2SP6 = SizeC2P6
                My.Settings.CollageC2SP7 = SizeC2P7
                My.Settings.CollageC2SP8 = SizeC2P8


                ' Persists both the locations and the sizes in one call, so a failure in any
                ' earlier assignment skips the save and goes to the Catch below.
                My.Settings.Save()
                MsgBox("Saved - Guardado")
            End If
        Catch
            ' Shows the same failure message as the first slot. Settings assigned before the
            ' exception stay changed in memory but are not saved.
            MsgBox("Could not save." & vbCr & vbCr & "No se pudo guardar.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub


#End Region

End Class

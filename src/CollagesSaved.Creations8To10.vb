' Event handlers store, restore and clear the positions and sizes of eight picture controls,
' CreatePic1 to CreatePic8, in application settings for collage slots eight to ten, and clear slot
' seven. Each slot holds eight Point settings (P1 to P8) and eight Size settings (SP1 to SP8), and
' picture N always maps to setting PN and SPN. Save copies each picture's Location and Size into
' its slot and calls My.Settings.Save. Load copies the values back but skips the cleared values
' that reset writes, and it does not save. Each handler acts only while its slot's radio button is
' checked, and three group box handlers share the mPrevPos field to drag the whole form.
Option Strict On
Option Explicit On
Partial Public Class CollagesSaved
    Inherits System.Windows.Forms.Form

#Region "Collages 7, 8, 9, 10"


    ''' <summary>
    ''' Clears all sixteen settings of slot seven and persists them, but only while CreationRbtn7 is
    ''' checked. When the button is unchecked the click changes nothing and shows no message.
    ''' </summary>
    Private Sub ResetCreationRbtn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetCreationRbtn7.Click
        Try
            ' This radio-button gate is repeated in every save, load and reset handler below. A
            ' click on a slot's button does nothing unless that slot is the selected one.
            If CreationRbtn7.Checked = True Then

                ' Load skips the point (-1,-1) and the size 0 by 0 (New Size), so a later load of
                ' this slot leaves the pictures as they are.
                My.Settings.CollageC7P1 = New Point(-1, -1)
                My.Settings.CollageC7P2 = New Point(-1, -1)
                My.Settings.CollageC7P3 = New Point(-1, -1)
                My.Settings.CollageC7P4 = New Point(-1, -1)
                My.Settings.CollageC7P5 = New Point(-1, -1)
                My.Settings.CollageC7P6 = New Point(-1, -1)
                My.Settings.CollageC7P7 = New Point(-1, -1)
                My.Settings.CollageC7P8 = New Point(-1, -1)

                My.Settings.CollageC7SP1 = New Size
                My.Settings.CollageC7SP2 = New Size
                My.Settings.CollageC7SP3 = New Size
                My.Settings.CollageC7SP4 = New Size
                My.Settings.CollageC7SP5 = New Size
                My.Settings.CollageC7SP6 = New Size
                My.Settings.CollageC7SP7 = New Size
                My.Settings.CollageC7SP8 = New Size

                ' Save persists the cleared values together. If it throws, the empty Catch skips
                ' the confirmation and shows no message, and the cleared values stay in memory for
                ' the rest of the session.
                My.Settings.Save()
                MsgBox("Resetted - Reseteado")
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Records the current layout of all eight pictures as slot eight. Nothing is compared with the
    ''' old values: the slot is overwritten in full each time.
    ''' </summary>
    Private Sub SaveCreationRbtn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveCreationRbtn8.Click
        ' Any exception ends in the Catch, which says the layout could not be saved. Settings
        ' already assigned before the failure stay changed in memory but are not saved here.
        Try
            If CreationRbtn8.Checked = True Then
                ' Location is relative to each picture's container, so the stored points only
                ' restore the same layout when the pictures are in the same container on load.
                ' Picture N is read into local N and then into setting PN, so the numbering
                ' matches the load handler.
                Dim locationP1C8 As Point = CreatePic1.Location
                Dim locationP2C8 As Point = CreatePic2.Location
                Dim locationP3C8 As Point = CreatePic3.Location
                Dim locationP4C8 As Point = CreatePic4.Location
                Dim locationP5C8 As Point = CreatePic5.Location
                Dim locationP6C8 As Point = CreatePic6.Location
                Dim locationP7C8 As Point = CreatePic7.Location
                Dim locationP8C8 As Point = CreatePic8.Location

                My.Settings.CollageC8P1 = locationP1C8
                My.Settings.CollageC8P2 = locationP2C8
                My.Settings.CollageC8P3 = locationP3C8
                My.Settings.CollageC8P4 = locationP4C8
                My.Settings.CollageC8P5 = locationP5C8
                My.Settings.CollageC8P6 = locationP6C8
                My.Settings.CollageC8P7 = locationP7C8
                My.Settings.CollageC8P8 = locationP8C8

                ' Sizes are taken after locations, but nothing is persisted until Save below. The
                ' order of these two blocks has no effect on what is stored.
                Dim sizeP1C8 As Size = CreatePic1.Size
                Dim sizeP2C8 As Size = CreatePic2.Size
                Dim sizeP3C8 As Size = CreatePic3.Size
                Dim sizeP4C8 As Size = CreatePic4.Size
                Dim sizeP5C8 As Size = CreatePic5.Size
                Dim sizeP6C8 As Size = CreatePic6.Size
                Dim sizeP7C8 As Size = CreatePic7.Size
                Dim sizeP8C8 As Size = CreatePic8.Size

                My.Settings.CollageC8SP1 = sizeP1C8
                My.Settings.CollageC8SP2 = sizeP2C8
                My.Settings.CollageC8SP3 = sizeP3C8
                My.Settings.CollageC8SP4 = sizeP4C8
                My.Settings.CollageC8SP5 = sizeP5C8
                My.Settings.CollageC8SP6 = sizeP6C8
                My.Settings.CollageC8SP7 = sizeP7C8
                My.Settings.CollageC8SP8 = sizeP8C8

                ' Save runs once, after all sixteen values are assigned. If it throws, the
                ' confirmation is skipped and the Catch reports the failure.
                My.Settings.Save()
                MsgBox("Saved - Guardado")
            End If
        Catch
            ' Slot eight is the only save handler that reports a failure. Slots nine and ten use
            ' an empty Catch, so a failed save there shows neither this message nor a
            ' confirmation.
            MsgBox("Could not save." & vbCr & vbCr & "No se pudo guardar.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Moves and resizes the pictures to the values stored for slot eight. It only reads settings,
    ''' so loading twice gives the same layout and never changes what is stored.
    ''' </summary>
    Private Sub LoadCreationRbtn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadCreationRbtn8.Click
        ' Each picture's check runs on its own. If an exception occurs partway through, pictures
        ' already handled keep their new location or size, later ones stay as they were, and the
        ' empty Catch reports nothing.
        Try
            If CreationRbtn8.Checked = True Then
                ' A stored point is applied when either coordinate is zero or above. Only a point
                ' with both coordinates negative is skipped, as a cleared (-1,-1) point is.
                If My.Settings.CollageC8P1.X >= 0 Or My.Settings.CollageC8P1.Y >= 0 Then
                    ' Setting Location moves the picture on screen at once. Its size is untouched
                    ' until the size checks below.
                    CreatePic1.Location = My.Settings.CollageC8P1
                End If
                If My.Settings.CollageC8P2.X >= 0 Or My.Settings.CollageC8P2.Y >= 0 Then
                    CreatePic2.Location = My.Settings.CollageC8P2
                End If
                If My.Settings.CollageC8P3.X >= 0 Or My.Settings.CollageC8P3.Y >= 0 Then
                    CreatePic3.Location = My.Settings.CollageC8P3
                End If
                If My.Settings.CollageC8P4.X >= 0 Or My.Settings.CollageC8P4.Y >= 0 Then
                    CreatePic4.Location = My.Settings.CollageC8P4
                End If
                If My.Settings.CollageC8P5.X >= 0 Or My.Settings.CollageC8P5.Y >= 0 Then
                    CreatePic5.Location = My.Settings.CollageC8P5
                End If
                If My.Settings.CollageC8P6.X >= 0 Or My.Settings.CollageC8P6.Y >= 0 Then
                    CreatePic6.Location = My.Settings.CollageC8P6
                End If
                If My.Settings.CollageC8P7.X >= 0 Or My.Settings.CollageC8P7.Y >= 0 Then
                    CreatePic7.Location = My.Settings.CollageC8P7
                End If
                If My.Settings.CollageC8P8.X >= 0 Or My.Settings.CollageC8P8.Y >= 0 Then
                    CreatePic8.Location = My.Settings.CollageC8P8
                End If

                ' A size is applied when its width or its height is above zero. A cleared 0 by 0
                ' size is skipped.
                If My.Settings.CollageC8SP1.Width > 0 Or My.Settings.CollageC8SP1.Height > 0 Then
                    ' Location and size come from separate settings, so a slot can restore one
                    ' without the other when only one of them passes its check.
                    CreatePic1.Size = My.Settings.CollageC8SP1
                End If
                If My.Settings.CollageC8SP2.Width > 0 Or My.Settings.CollageC8SP2.Height > 0 Then
                    CreatePic2.Size = My.Settings.CollageC8SP2
                End If
                If My.Settings.CollageC8SP3.Width > 0 Or My.Settings.CollageC8SP3.Height > 0 Then
                    CreatePic3.Size = My.Settings.CollageC8SP3
                End If
                If My.Settings.CollageC8SP4.Width > 0 Or My.Settings.CollageC8SP4.Height > 0 Then
                    CreatePic4.Size = My.Settings.CollageC8SP4
                End If
                If My.Settings.CollageC8SP5.Width > 0 Or My.Settings.CollageC8SP5.Height > 0 Then
                    CreatePic5.Size = My.Settings.CollageC8SP5
                End If
                If My.Settings.CollageC8SP6.Width > 0 Or My.Settings.CollageC8SP6.Height > 0 Then
                    CreatePic6.Size = My.Settings.CollageC8SP6
                End If
                If My.Settings.CollageC8SP7.Width > 0 Or My.Settings.CollageC8SP7.Height > 0 Then
                    CreatePic7.Size = My.Settings.CollageC8SP7
                End If
                If My.Settings.CollageC8SP8.Width > 0 Or My.Settings.CollageC8SP8.Height > 0 Then
                    CreatePic8.Size = My.Settings.CollageC8SP8
                End If
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Clears slot eight in the settings. A later load skips these values, because they fail the
    ''' checks there.
    ''' </summary>
    Private Sub ResetCreationRbtn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetCreationRbtn8.Click
        Try
            ' Mirrors the slot seven reset but writes the CollageC8 settings. Loading slot seven
            ' or nine is not affected.
            If CreationRbtn8.Checked = True Then

                ' (-1, -1) fails both X >= 0 and Y >= 0, so it is one of the points the load check
                ' rejects. A point with only one negative coordinate would pass that check.
                My.Settings.CollageC8P1 = New Point(-1, -1)
                My.Settings.CollageC8P2 = New Point(-1, -1)
                My.Settings.CollageC8P3 = New Point(-1, -1)
                My.Settings.CollageC8P4 = New Point(-1, -1)
                My.Settings.CollageC8P5 = New Point(-1, -1)
                My.Settings.CollageC8P6 = New Point(-1, -1)
                My.Settings.CollageC8P7 = New Point(-1, -1)
                My.Settings.CollageC8P8 = New Point(-1, -1)

                ' New Size has width 0 and height 0, so neither side of the load check's Or is
                ' true.
                My.Settings.CollageC8SP1 = New Size
                My.Settings.CollageC8SP2 = New Size
                My.Settings.CollageC8SP3 = New Size
                My.Settings.CollageC8SP4 = New Size
                My.Settings.CollageC8SP5 = New Size
                My.Settings.CollageC8SP6 = New Size
                My.Settings.CollageC8SP7 = New Size
                My.Settings.CollageC8SP8 = New Size

                ' The reset only reaches disk here. If Save throws, the message is skipped and the
                ' empty Catch stays silent.
                My.Settings.Save()
                MsgBox("Resetted - Reseteado")
            End If
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Same copy as slot eight into the CollageC9 settings. An exception ends in an empty Catch, so
    ''' no error message appears.
    ''' </summary>
    Private Sub SaveCreationRbtn9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveCreationRbtn9.Click
        Try
            ' With CreationRbtn9 unchecked, the click leaves slot nine untouched and shows
            ' nothing.
            If CreationRbtn9.Checked = True Then
                Dim locationP1C9 As Point = CreatePic1.Location
                Dim locationP2C9 As Point = CreatePic2.Location
                Dim locationP3C9 As Point = CreatePic3.Location
                Dim locationP4C9 As Point = CreatePic4.Location
                Dim locationP5C9 As Point = CreatePic5.Location
                Dim locationP6C9 As Point = CreatePic6.Location
                Dim locationP7C9 As Point = CreatePic7.Location
                Dim locationP8C9 As Point = CreatePic8.Location

                ' These assignments only change the in-memory settings. They become permanent with
                ' the Save call below.
                My.Settings.CollageC9P1 = locationP1C9
                My.Settings.CollageC9P2 = locationP2C9
                My.Settings.CollageC9P3 = locationP3C9
                My.Settings.CollageC9P4 = locationP4C9
                My.Settings.CollageC9P5 = locationP5C9
                My.Settings.CollageC9P6 = locationP6C9
                My.Settings.CollageC9P7 = locationP7C9
                My.Settings.CollageC9P8 = locationP8C9

                Dim sizeP1C9 As Size = CreatePic1.Size
                Dim sizeP2C9 As Size = CreatePic2.Size
                Dim sizeP3C9 As Size = CreatePic3.Size
                Dim sizeP4C9 As Size = CreatePic4.Size
                Dim sizeP5C9 As Size = CreatePic5.Size
                Dim sizeP6C9 As Size = CreatePic6.Size
                Dim sizeP7C9 As Size = CreatePic7.Size
                Dim sizeP8C9 As Size = CreatePic8.Size

                My.Settings.CollageC9SP1 = sizeP1C9
                My.Settings.CollageC9SP2 = sizeP2C9
                My.Settings.CollageC9SP3 = sizeP3C9
                My.Settings.CollageC9SP4 = sizeP4C9
                My.Settings.CollageC9SP5 = sizeP5C9
                My.Settings.CollageC9SP6 = sizeP6C9
                My.Settings.CollageC9SP7 = sizeP7C9
                My.Settings.CollageC9SP8 = sizeP8C9

                ' Save runs once after all sixteen values are assigned. If it throws, the
                ' confirmation below is skipped.
                My.Settings.Save()
                MsgBox("Saved - Guardado")
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Restores slot nine with the checks of slot eight, so a reset slot leaves the pictures as
    ''' they are.
    ''' </summary>
    Private Sub LoadCreationRbtn9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadCreationRbtn9.Click
        Try
            If CreationRbtn9.Checked = True Then
                ' Uses the same rule as slot eight: a point is applied unless both coordinates are
                ' negative. For example, (0, -5) is applied and (-1, -1) is not.
                If My.Settings.CollageC9P1.X >= 0 Or My.Settings.CollageC9P1.Y >= 0 Then
                    CreatePic1.Location = My.Settings.CollageC9P1
                End If
                If My.Settings.CollageC9P2.X >= 0 Or My.Settings.CollageC9P2.Y >= 0 Then
                    CreatePic2.Location = My.Settings.CollageC9P2
                End If
                If My.Settings.CollageC9P3.X >= 0 Or My.Settings.CollageC9P3.Y >= 0 Then
                    CreatePic3.Location = My.Settings.CollageC9P3
                End If
                If My.Settings.CollageC9P4.X >= 0 Or My.Settings.CollageC9P4.Y >= 0 Then
                    CreatePic4.Location = My.Settings.CollageC9P4
                End If
                If My.Settings.CollageC9P5.X >= 0 Or My.Settings.CollageC9P5.Y >= 0 Then
                    CreatePic5.Location = My.Settings.CollageC9P5
                End If
                If My.Settings.CollageC9P6.X >= 0 Or My.Settings.CollageC9P6.Y >= 0 Then
                    CreatePic6.Location = My.Settings.CollageC9P6
                End If
                If My.Settings.CollageC9P7.X >= 0 Or My.Settings.CollageC9P7.Y >= 0 Then
                    CreatePic7.Location = My.Settings.CollageC9P7
                End If
                If My.Settings.CollageC9P8.X >= 0 Or My.Settings.CollageC9P8.Y >= 0 Then
                    CreatePic8.Location = My.Settings.CollageC9P8
                End If

                ' Sizes are restored after all eight locations. As in slot eight, each size passes
                ' when its width or its height is above zero.
                If My.Settings.CollageC9SP1.Width > 0 Or My.Settings.CollageC9SP1.Height > 0 Then
                    CreatePic1.Size = My.Settings.CollageC9SP1
                End If
                If My.Settings.CollageC9SP2.Width > 0 Or My.Settings.CollageC9SP2.Height > 0 Then
                    CreatePic2.Size = My.Settings.CollageC9SP2
                End If
                If My.Settings.CollageC9SP3.Width > 0 Or My.Settings.CollageC9SP3.Height > 0 Then
                    CreatePic3.Size = My.Settings.CollageC9SP3
                End If
                If My.Settings.CollageC9SP4.Width > 0 Or My.Settings.CollageC9SP4.Height > 0 Then
                    CreatePic4.Size = My.Settings.CollageC9SP4
                End If
                If My.Settings.CollageC9SP5.Width > 0 Or My.Settings.CollageC9SP5.Height > 0 Then
                    CreatePic5.Size = My.Settings.CollageC9SP5
                End If
                If My.Settings.CollageC9SP6.Width > 0 Or My.Settings.CollageC9SP6.Height > 0 Then
                    CreatePic6.Size = My.Settings.CollageC9SP6
                End If
                If My.Settings.CollageC9SP7.Width > 0 Or My.Settings.CollageC9SP7.Height > 0 Then
                    CreatePic7.Size = My.Settings.CollageC9SP7
                End If
                If My.Settings.CollageC9SP8.Width > 0 Or My.Settings.CollageC9SP8.Height > 0 Then
                    CreatePic8.Size = My.Settings.CollageC9SP8
                End If
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Writes the same cleared values as the other reset handlers, but to the CollageC9 settings
    ''' only. It then persists them.
    ''' </summary>
    Private Sub ResetCreationRbtn9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetCreationRbtn9.Click
        Try
            If CreationRbtn9.Checked = True Then

                ' Every point gets (-1, -1), so a later load of slot nine moves no picture.
                My.Settings.CollageC9P1 = New Point(-1, -1)
                My.Settings.CollageC9P2 = New Point(-1, -1)
                My.Settings.CollageC9P3 = New Point(-1, -1)
                My.Settings.CollageC9P4 = New Point(-1, -1)
                My.Settings.CollageC9P5 = New Point(-1, -1)
                My.Settings.CollageC9P6 = New Point(-1, -1)
                My.Settings.CollageC9P7 = New Point(-1, -1)
                My.Settings.CollageC9P8 = New Point(-1, -1)

                My.Settings.CollageC9SP1 = New Size
                My.Settings.CollageC9SP2 = New Size
                My.Settings.CollageC9SP3 = New Size
                My.Settings.CollageC9SP4 = New Size
                My.Settings.CollageC9SP5 = New Size
                My.Settings.CollageC9SP6 = New Size
                My.Settings.CollageC9SP7 = New Size
                My.Settings.CollageC9SP8 = New Size

                ' If Save fails, the empty Catch hides the error, and the cleared values stay only
                ' in memory for this session.
                My.Settings.Save()
                MsgBox("Resetted - Reseteado")
            End If
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Stores the current locations and sizes of the eight pictures as slot ten, replacing whatever
    ''' the slot held. Like slot nine, it has an empty Catch, so a failure shows no message.
    ''' </summary>
    Private Sub SaveCreationRbtn10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveCreationRbtn10.Click
        Try
            ' The whole body is skipped unless CreationRbtn10 is checked.
            If CreationRbtn10.Checked = True Then
                Dim locationP1C10 As Point = CreatePic1.Location
                Dim locationP2C10 As Point = CreatePic2.Location
                Dim locationP3C10 As Point = CreatePic3.Location
                Dim locationP4C10 As Point = CreatePic4.Location
                Dim locationP5C10 As Point = CreatePic5.Location
                Dim locationP6C10 As Point = CreatePic6.Location
                Dim locationP7C10 As Point = CreatePic7.Location
                Dim locationP8C10 As Point = CreatePic8.Location

                ' A picture at a negative position is stored as is. The load check later skips it
                ' if both of its coordinates are below zero.
                My.Settings.CollageC10P1 = locationP1C10
                My.Settings.CollageC10P2 = locationP2C10
                My.Settings.CollageC10P3 = locationP3C10
                My.Settings.CollageC10P4 = locationP4C10
                My.Settings.CollageC10P5 = locationP5C10
                My.Settings.CollageC10P6 = locationP6C10
                My.Settings.CollageC10P7 = locationP7C10
                My.Settings.CollageC10P8 = locationP8C10

                Dim sizeP1C10 As Size = CreatePic1.Size
                Dim sizeP2C10 As Size = CreatePic2.Size
                Dim sizeP3C10 As Size = CreatePic3.Size
                Dim sizeP4C10 As Size = CreatePic4.Size
                Dim sizeP5C10 As Size = CreatePic5.Size
                Dim sizeP6C10 As Size = CreatePic6.Size
                Dim sizeP7C10 As Size = CreatePic7.Size
                Dim sizeP8C10 As Size = CreatePic8.Size

                My.Settings.CollageC10SP1 = sizeP1C10
                My.Settings.CollageC10SP2 = sizeP2C10
                My.Settings.CollageC10SP3 = sizeP3C10
                My.Settings.CollageC10SP4 = sizeP4C10
                My.Settings.CollageC10SP5 = sizeP5C10
                My.Settings.CollageC10SP6 = sizeP6C10
                My.Settings.CollageC10SP7 = sizeP7C10
                My.Settings.CollageC10SP8 = sizeP8C10

                ' Persists all sixteen slot ten values in one call. The confirmation appears only
                ' if the call returns normally.
                My.Settings.Save()
                MsgBox("Saved - Guardado")
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Restores slot ten with the checks of slot eight, so a reset slot leaves the pictures as they
    ''' are.
    ''' </summary>
    Private Sub LoadCreationRbtn10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadCreationRbtn10.Click
        Try
            If CreationRbtn10.Checked = True Then
                ' Worked case: a stored point (15, -3) is applied because X is 0 or above. The
                ' cleared (-1, -1) point is skipped.
                If My.Settings.CollageC10P1.X >= 0 Or My.Settings.CollageC10P1.Y >= 0 Then
                    CreatePic1.Location = My.Settings.CollageC10P1
                End If
                If My.Settings.CollageC10P2.X >= 0 Or My.Settings.CollageC10P2.Y >= 0 Then
                    CreatePic2.Location = My.Settings.CollageC10P2
                End If
                If My.Settings.CollageC10P3.X >= 0 Or My.Settings.CollageC10P3.Y >= 0 Then
                    CreatePic3.Location = My.Settings.CollageC10P3
                End If
                If My.Settings.CollageC10P4.X >= 0 Or My.Settings.CollageC10P4.Y >= 0 Then
                    CreatePic4.Location = My.Settings.CollageC10P4
                End If
                If My.Settings.CollageC10P5.X >= 0 Or My.Settings.CollageC10P5.Y >= 0 Then
                    CreatePic5.Location = My.Settings.CollageC10P5
                End If
                If My.Settings.CollageC10P6.X >= 0 Or My.Settings.CollageC10P6.Y >= 0 Then
                    CreatePic6.Location = My.Settings.CollageC10P6
                End If
                If My.Settings.CollageC10P7.X >= 0 Or My.Settings.CollageC10P7.Y >= 0 Then
                    CreatePic7.Location = My.Settings.CollageC10P7
                End If
                If My.Settings.CollageC10P8.X >= 0 Or My.Settings.CollageC10P8.Y >= 0 Then
                    CreatePic8.Location = My.Settings.CollageC10P8
                End If

                ' A stored 0 by 0 size leaves the picture's current size as it is. Any size with a
                ' positive width or height is applied in full.
                If My.Settings.CollageC10SP1.Width > 0 Or My.Settings.CollageC10SP1.Height > 0 Then
                    CreatePic1.Size = My.Settings.CollageC10SP1
                End If
                If My.Settings.CollageC10SP2.Width > 0 Or My.Settings.CollageC10SP2.Height > 0 Then
                    CreatePic2.Size = My.Settings.CollageC10SP2
                End If
                If My.Settings.CollageC10SP3.Width > 0 Or My.Settings.CollageC10SP3.Height > 0 Then
                    CreatePic3.Size = My.Settings.CollageC10SP3
                End If
                If My.Settings.CollageC10SP4.Width > 0 Or My.Settings.CollageC10SP4.Height > 0 Then
                    CreatePic4.Size = My.Settings.CollageC10SP4
                End If
                If My.Settings.CollageC10SP5.Width > 0 Or My.Settings.CollageC10SP5.Height > 0 Then
                    CreatePic5.Size = My.Settings.CollageC10SP5
                End If
                If My.Settings.CollageC10SP6.Width > 0 Or My.Settings.CollageC10SP6.Height > 0 Then
                    CreatePic6.Size = My.Settings.CollageC10SP6
                End If
                If My.Settings.CollageC10SP7.Width > 0 Or My.Settings.CollageC10SP7.Height > 0 Then
                    CreatePic7.Size = My.Settings.CollageC10SP7
                End If
                If My.Settings.CollageC10SP8.Width > 0 Or My.Settings.CollageC10SP8.Height > 0 Then
                    CreatePic8.Size = My.Settings.CollageC10SP8
                End If
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Clears slot ten, but only while CreationRbtn10 is checked. The empty Catch suppresses any
    ''' failure, including one from Save.
    ''' </summary>
    Private Sub ResetCreationRbtn10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetCreationRbtn10.Click
        Try
            If CreationRbtn10.Checked = True Then

                ' These points and the zero sizes below are the values the slot ten load check
                ' rejects, so a later load leaves every picture in place.
                My.Settings.CollageC10P1 = New Point(-1, -1)
                My.Settings.CollageC10P2 = New Point(-1, -1)
                My.Settings.CollageC10P3 = New Point(-1, -1)
                My.Settings.CollageC10P4 = New Point(-1, -1)
                My.Settings.CollageC10P5 = New Point(-1, -1)
                My.Settings.CollageC10P6 = New Point(-1, -1)
                My.Settings.CollageC10P7 = New Point(-1, -1)
                My.Settings.CollageC10P8 = New Point(-1, -1)

                My.Settings.CollageC10SP1 = New Size
                My.Settings.CollageC10SP2 = New Size
                My.Settings.CollageC10SP3 = New Size
                My.Settings.CollageC10SP4 = New Size
                My.Settings.CollageC10SP5 = New Size
                My.Settings.CollageC10SP6 = New Size
                My.Settings.CollageC10SP7 = New Size
                My.Settings.CollageC10SP8 = New Size

                ' Writes the cleared slot to disk. Until then, the cleared values exist only in
                ' memory.
                My.Settings.Save()
                MsgBox("Resetted - Reseteado")
            End If
        Catch

        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Drags the whole form while the left button is held over the group box. mPrevPos holds the
    ''' grab point in the group box's own coordinates and is shared with the other two group box
    ''' handlers.
    ''' </summary>
    Private Sub GroupBox1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox1.MouseMove
        Try
            ' diff is the cursor's offset from the grab point. Worked case: with mPrevPos at (10,
            ' 10) and the cursor at (15, 12), diff is 5 by 2.
            Dim diff As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                ' Location here is the form's own location, so the form moves by diff. In the
                ' worked case it moves 5 right and 2 down, which brings the grab point back under
                ' the cursor.
                Location += diff
                ' e.Location - diff equals the old mPrevPos: (15, 12) - (5, 2) = (10, 10). The
                ' grab point therefore stays fixed for the whole drag, while the form follows the
                ' cursor.
                mPrevPos = e.Location - diff
            Else
                ' Without the left button, mPrevPos follows the cursor. A drag that starts later
                ' then measures from the point where the button went down, not from a stale
                ' position.
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same drag logic as GroupBox1. Because mPrevPos is shared and e is relative to the box that
    ''' raised the event, moving the cursor onto this box without the button resets mPrevPos into
    ''' this box's coordinates.
    ''' </summary>
    Private Sub GroupBox2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox2.MouseMove
        Try
            ' The worked case from GroupBox1 applies unchanged: a cursor 5 by 2 away from the grab
            ' point moves the form by 5 by 2.
            Dim diff As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Location += diff
                mPrevPos = e.Location - diff
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Third copy of the same drag logic for GroupBox3. It uses the same shared mPrevPos field, and
    ''' any exception is swallowed by the empty Catch.
    ''' </summary>
    Private Sub GroupBox3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox3.MouseMove
        Try
            Dim diff As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Location += diff
                ' Keeps the grab point fixed during the drag, as in GroupBox1, so the form keeps
                ' moving with the cursor.
                mPrevPos = e.Location - diff
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub


End Class

' Saves, restores and clears the positions and sizes of eight picture controls, CreatePic1 through
' CreatePic8, in numbered layout slots kept in the application's user settings. Each slot has its
' own eight Point entries and eight Size entries. A save copies each control's Location and Size
' into the slot's entries and persists them. A reset writes markers, (-1, -1) for points and an
' empty size, and persists those, while a load copies entries back onto the controls but skips any
' entry that still holds such a marker. Every handler acts only while the radio button of its own
' slot is checked, and Load never writes to the settings.
Partial Public Class CollagesSaved
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Restores slot 2 onto the eight pictures one entry at a time, so an entry that fails its test
    ''' leaves that picture's current location or size untouched rather than moving it to some
    ''' default.
    ''' </summary>
    Private Sub LoadCreationRbtn2_Click(sender As System.Object, e As System.EventArgs) Handles LoadCreationRbtn2.Click
        ' The empty Catch ends the method on any exception and shows no message. Pictures updated
        ' before the failure keep their new values, and the rest stay as they were.
        Try
            ' Clicking while another slot's radio button is checked does nothing at all.
            If CreationRbtn2.Checked = True Then
                ' A stored location is applied when at least one coordinate is non-negative. For
                ' example, (-5, 10) moves the window, while (-5, -10) leaves it where it is. A
                ' slot cleared by Reset holds (-1, -1), which is skipped.
                If My.Settings.CollageC2P1.X >= 0 Or My.Settings.CollageC2P1.Y >= 0 Then
                    ' Entries are read straight from My.Settings each time, so a value changed by
                    ' a reset or save earlier in the same run is what gets applied here, whether
                    ' or not it was written to disk.
                    CreatePic1.Location = My.Settings.CollageC2P1
                End If
                If My.Settings.CollageC2P2.X >= 0 Or My.Settings.CollageC2P2.Y >= 0 Then
                    CreatePic2.Location = My.Settings.CollageC2P2
                End If
                If My.Settings.CollageC2P3.X >= 0 Or My.Settings.CollageC2P3.Y >= 0 Then
                    CreatePic3.Location = My.Settings.CollageC2P3
                End If
                If My.Settings.CollageC2P4.X >= 0 Or My.Settings.CollageC2P4.Y >= 0 Then
                    CreatePic4.Location = My.Settings.CollageC2P4
                End If
                If My.Settings.CollageC2P5.X >= 0 Or My.Settings.CollageC2P5.Y >= 0 Then
                    CreatePic5.Location = My.Settings.CollageC2P5
                End If
                If My.Settings.CollageC2P6.X >= 0 Or My.Settings.CollageC2P6.Y >= 0 Then
                    CreatePic6.Location = My.Settings.CollageC2P6
                End If
                If My.Settings.CollageC2P7.X >= 0 Or My.Settings.CollageC2P7.Y >= 0 Then
                    CreatePic7.Location = My.Settings.CollageC2P7
                End If
                If My.Settings.CollageC2P8.X >= 0 Or My.Settings.CollageC2P8.Y >= 0 Then
                    CreatePic8.Location = My.Settings.CollageC2P8
                End If
                ' A size is applied when its width or its height is positive. A cleared slot
                ' holds width 0 and height 0, which is skipped.
                If My.Settings.CollageC2SP1.Width > 0 Or My.Settings.CollageC2SP1.Height > 0 Then
                    CreatePic1.Size = My.Settings.CollageC2SP1
                End If
                If My.Settings.CollageC2SP2.Width > 0 Or My.Settings.CollageC2SP2.Height > 0 Then
                    CreatePic2.Size = My.Settings.CollageC2SP2
                End If
                If My.Settings.CollageC2SP3.Width > 0 Or My.Settings.CollageC2SP3.Height > 0 Then
                    CreatePic3.Size = My.Settings.CollageC2SP3
                End If
                If My.Settings.CollageC2SP4.Width > 0 Or My.Settings.CollageC2SP4.Height > 0 Then
                    CreatePic4.Size = My.Settings.CollageC2SP4
                End If
                If My.Settings.CollageC2SP5.Width > 0 Or My.Settings.CollageC2SP5.Height > 0 Then
                    CreatePic5.Size = My.Settings.CollageC2SP5
                End If
                If My.Settings.CollageC2SP6.Width > 0 Or My.Settings.CollageC2SP6.Height > 0 Then
                    CreatePic6.Size = My.Settings.CollageC2SP6
                End If
                If My.Settings.CollageC2SP7.Width > 0 Or My.Settings.CollageC2SP7.Height > 0 Then
                    CreatePic7.Size = My.Settings.CollageC2SP7
                End If
                If My.Settings.CollageC2SP8.Width > 0 Or My.Settings.CollageC2SP8.Height > 0 Then
                    CreatePic8.Size = My.Settings.CollageC2SP8
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Clears slot 2 in the settings only. The pictures on the form are not moved or resized, so
    ''' the current layout stays on screen.
    ''' </summary>
    Private Sub ResetCreationRbtn2_Click(sender As System.Object, e As System.EventArgs) Handles ResetCreationRbtn2.Click
        ' If an assignment or Save throws, the empty Catch drops the error and no message appears.
        ' Entries assigned before the failure are already cleared in memory, so a later Load in
        ' the same run treats them as empty.
        Try
            If CreationRbtn2.Checked = True Then
                ' (-1, -1) fails Load's location check, so a cleared slot leaves the windows where
                ' they are.
                My.Settings.CollageC2P1 = New Point(-1, -1)
                My.Settings.CollageC2P2 = New Point(-1, -1)
                My.Settings.CollageC2P3 = New Point(-1, -1)
                My.Settings.CollageC2P4 = New Point(-1, -1)
                My.Settings.CollageC2P5 = New Point(-1, -1)
                My.Settings.CollageC2P6 = New Point(-1, -1)
                My.Settings.CollageC2P7 = New Point(-1, -1)
                My.Settings.CollageC2P8 = New Point(-1, -1)

                ' Nothing for a Size setting stores Size.Empty, with width 0 and height 0, which
                ' Load's size check skips too.
                My.Settings.CollageC2SP1 = Nothing
                My.Settings.CollageC2SP2 = Nothing
                My.Settings.CollageC2SP3 = Nothing
                My.Settings.CollageC2SP4 = Nothing
                My.Settings.CollageC2SP5 = Nothing
                My.Settings.CollageC2SP6 = Nothing
                My.Settings.CollageC2SP7 = Nothing
                My.Settings.CollageC2SP8 = Nothing

                ' The confirmation below is reached only after Save returns without error, because
                ' any failure jumps straight to the empty Catch.
                My.Settings.Save()

                MsgBox("Resetted - Reseteado")
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Records slot 3 from the current layout. Each picture's Location and Size overwrite the
    ''' slot's entries, including any markers left by a reset, and are then persisted.
    ''' </summary>
    Private Sub SaveCreationRbtn3_Click(sender As System.Object, e As System.EventArgs) Handles SaveCreationRbtn3.Click
        Try
            ' With slot 3 not selected, the click saves nothing and shows no message.
            If CreationRbtn3.Checked = True Then
                ' Point and Size are structures, so these locals hold copies taken now. Moving a
                ' picture afterwards does not change what gets stored.
                Dim c1loc As Point = CreatePic1.Location
                Dim c2loc As Point = CreatePic2.Location
                Dim c3loc As Point = CreatePic3.Location
                Dim c4loc As Point = CreatePic4.Location
                Dim c5loc As Point = CreatePic5.Location
                Dim c6loc As Point = CreatePic6.Location
                Dim c7loc As Point = CreatePic7.Location
                Dim c8loc As Point = CreatePic8.Location

                ' Locations are stored exactly as read, negative ones included. A picture at (-20,
                ' 40) loads back there, but one at (-20, -15) is later skipped by Load, because
                ' both coordinates are negative, just like a cleared (-1, -1).
                My.Settings.CollageC3P1 = c1loc
                My.Settings.CollageC3P2 = c2loc
                My.Settings.CollageC3P3 = c3loc
                My.Settings.CollageC3P4 = c4loc
                My.Settings.CollageC3P5 = c5loc
                My.Settings.CollageC3P6 = c6loc
                My.Settings.CollageC3P7 = c7loc
                My.Settings.CollageC3P8 = c8loc

                ' Sizes are stored as read. A size with neither width nor height positive, such as
                ' 0 by 0, would later be ignored by Load as if the entry had been cleared.
                Dim c1siz As Size = CreatePic1.Size
                Dim c2siz As Size = CreatePic2.Size
                Dim c3siz As Size = CreatePic3.Size
                Dim c4siz As Size = CreatePic4.Size
                Dim c5siz As Size = CreatePic5.Size
                Dim c6siz As Size = CreatePic6.Size
                Dim c7siz As Size = CreatePic7.Size
                Dim c8siz As Size = CreatePic8.Size

                ' All sixteen entries are assigned before the single Save call below.
                My.Settings.CollageC3SP1 = c1siz
                My.Settings.CollageC3SP2 = c2siz
                My.Settings.CollageC3SP3 = c3siz
                My.Settings.CollageC3SP4 = c4siz
                My.Settings.CollageC3SP5 = c5siz
                My.Settings.CollageC3SP6 = c6siz
                My.Settings.CollageC3SP7 = c7siz
                My.Settings.CollageC3SP8 = c8siz

                'change / save
                My.Settings.Save()

                ' Shown only after Save returns without error.
                MsgBox("Saved - Guardado")
            End If
        Catch
            ' Any exception lands here, whether it comes from reading a control, assigning a
            ' setting or Save. Entries assigned before the failure stay changed in memory, so a
            ' Load in the same run can still apply them even though this message reports that the
            ' save failed.
            MsgBox("Could not save." & vbCr & vbCr & "No se pudo guardar.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Restores slot 3 onto the pictures, testing location and size separately for each picture. A
    ''' slot in which only some entries are cleared therefore moves only the pictures whose entries
    ''' pass. Errors are swallowed by the empty Catch.
    ''' </summary>
    Private Sub LoadCreationRbtn3_Click(sender As System.Object, e As System.EventArgs) Handles LoadCreationRbtn3.Click
        Try
            ' Nothing happens unless slot 3's radio button is checked.
            If CreationRbtn3.Checked = True Then
                ' This uses the same test as slot 2. Only when both coordinates are negative is
                ' the stored location skipped, as (-1, -1) from a cleared slot is.
                If My.Settings.CollageC3P1.X >= 0 Or My.Settings.CollageC3P1.Y >= 0 Then
                    CreatePic1.Location = My.Settings.CollageC3P1
                End If
                If My.Settings.CollageC3P2.X >= 0 Or My.Settings.CollageC3P2.Y >= 0 Then
                    CreatePic2.Location = My.Settings.CollageC3P2
                End If
                If My.Settings.CollageC3P3.X >= 0 Or My.Settings.CollageC3P3.Y >= 0 Then
                    CreatePic3.Location = My.Settings.CollageC3P3
                End If
                If My.Settings.CollageC3P4.X >= 0 Or My.Settings.CollageC3P4.Y >= 0 Then
                    CreatePic4.Location = My.Settings.CollageC3P4
                End If
                If My.Settings.CollageC3P5.X >= 0 Or My.Settings.CollageC3P5.Y >= 0 Then
                    CreatePic5.Location = My.Settings.CollageC3P5
                End If
                If My.Settings.CollageC3P6.X >= 0 Or My.Settings.CollageC3P6.Y >= 0 Then
                    CreatePic6.Location = My.Settings.CollageC3P6
                End If
                If My.Settings.CollageC3P7.X >= 0 Or My.Settings.CollageC3P7.Y >= 0 Then
                    CreatePic7.Location = My.Settings.CollageC3P7
                End If
                If My.Settings.CollageC3P8.X >= 0 Or My.Settings.CollageC3P8.Y >= 0 Then
                    CreatePic8.Location = My.Settings.CollageC3P8
                End If
                ' Width or height positive is enough for the size to be applied.
                If My.Settings.CollageC3SP1.Width > 0 Or My.Settings.CollageC3SP1.Height > 0 Then
                    ' Only one dimension has to be positive. For example, a stored size of 0 by
                    ' 120 is applied and leaves the picture zero pixels wide.
                    CreatePic1.Size = My.Settings.CollageC3SP1
                End If
                If My.Settings.CollageC3SP2.Width > 0 Or My.Settings.CollageC3SP2.Height > 0 Then
                    CreatePic2.Size = My.Settings.CollageC3SP2
                End If
                If My.Settings.CollageC3SP3.Width > 0 Or My.Settings.CollageC3SP3.Height > 0 Then
                    CreatePic3.Size = My.Settings.CollageC3SP3
                End If
                If My.Settings.CollageC3SP4.Width > 0 Or My.Settings.CollageC3SP4.Height > 0 Then
                    CreatePic4.Size = My.Settings.CollageC3SP4
                End If
                If My.Settings.CollageC3SP5.Width > 0 Or My.Settings.CollageC3SP5.Height > 0 Then
                    CreatePic5.Size = My.Settings.CollageC3SP5
                End If
                If My.Settings.CollageC3SP6.Width > 0 Or My.Settings.CollageC3SP6.Height > 0 Then
                    CreatePic6.Size = My.Settings.CollageC3SP6
                End If
                If My.Settings.CollageC3SP7.Width > 0 Or My.Settings.CollageC3SP7.Height > 0 Then
                    CreatePic7.Size = My.Settings.CollageC3SP7
                End If
                If My.Settings.CollageC3SP8.Width > 0 Or My.Settings.CollageC3SP8.Height > 0 Then
                    CreatePic8.Size = My.Settings.CollageC3SP8
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Clears slot 3 in the settings without touching the pictures on screen. It writes the same
    ''' markers as slot 2, so slot 3's Load skips every entry until a new save.
    ''' </summary>
    Private Sub ResetCreationRbtn3_Click(sender As System.Object, e As System.EventArgs) Handles ResetCreationRbtn3.Click
        Try
            If CreationRbtn3.Checked = True Then
                My.Settings.CollageC3P1 = New Point(-1, -1)
                My.Settings.CollageC3P2 = New Point(-1, -1)
                My.Settings.CollageC3P3 = New Point(-1, -1)
                My.Settings.CollageC3P4 = New Point(-1, -1)
                My.Settings.CollageC3P5 = New Point(-1, -1)
                My.Settings.CollageC3P6 = New Point(-1, -1)
                My.Settings.CollageC3P7 = New Point(-1, -1)
                My.Settings.CollageC3P8 = New Point(-1, -1)

                My.Settings.CollageC3SP1 = Nothing
                My.Settings.CollageC3SP2 = Nothing
                My.Settings.CollageC3SP3 = Nothing
                My.Settings.CollageC3SP4 = Nothing
                My.Settings.CollageC3SP5 = Nothing
                My.Settings.CollageC3SP6 = Nothing
                My.Settings.CollageC3SP7 = Nothing
                My.Settings.CollageC3SP8 = Nothing

                ' Once Save returns, the cleared slot is persisted. A failure here jumps to the
                ' empty Catch, so neither the confirmation nor an error message is shown.
                My.Settings.Save()

                MsgBox("Resetted - Reseteado")
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Takes the same steps as the slot 3 save but writes the slot 4 entries. The pictures
    ''' themselves are only read.
    ''' </summary>
    Private Sub SaveCreationRbtn4_Click(sender As System.Object, e As System.EventArgs) Handles SaveCreationRbtn4.Click
        Try
            ' Without slot 4's radio button checked, nothing is stored and no message appears.
            If CreationRbtn4.Checked = True Then
                Dim c1loc As Point = CreatePic1.Location
                Dim c2loc As Point = CreatePic2.Location
                Dim c3loc As Point = CreatePic3.Location
                Dim c4loc As Point = CreatePic4.Location
                Dim c5loc As Point = CreatePic5.Location
                Dim c6loc As Point = CreatePic6.Location
                Dim c7loc As Point = CreatePic7.Location
                Dim c8loc As Point = CreatePic8.Location

                My.Settings.CollageC4P1 = c1loc
                My.Settings.CollageC4P2 = c2loc
                My.Settings.CollageC4P3 = c3loc
                My.Settings.CollageC4P4 = c4loc
                My.Settings.CollageC4P5 = c5loc
                My.Settings.CollageC4P6 = c6loc
                My.Settings.CollageC4P7 = c7loc
                My.Settings.CollageC4P8 = c8loc

                Dim c1siz As Size = CreatePic1.Size
                Dim c2siz As Size = CreatePic2.Size
                Dim c3siz As Size = CreatePic3.Size
                Dim c4siz As Size = CreatePic4.Size
                Dim c5siz As Size = CreatePic5.Size
                Dim c6siz As Size = CreatePic6.Size
                Dim c7siz As Size = CreatePic7.Size
                Dim c8siz As Size = CreatePic8.Size

                My.Settings.CollageC4SP1 = c1siz
                My.Settings.CollageC4SP2 = c2siz
                My.Settings.CollageC4SP3 = c3siz
                My.Settings.CollageC4SP4 = c4siz
                My.Settings.CollageC4SP5 = c5siz
                My.Settings.CollageC4SP6 = c6siz
                My.Settings.CollageC4SP7 = c7siz
                My.Settings.CollageC4SP8 = c8siz

                'change / save
                My.Settings.Save()

                MsgBox("Saved - Guardado")
            End If
        Catch
            ' This is the same message as slot 3 uses, and it does not say which step failed.
            MsgBox("Could not save." & vbCr & vbCr & "No se pudo guardar.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Restores slot 4 with sixteen independent tests. Errors end the method silently through the
    ''' empty Catch, leaving earlier pictures changed and later ones untouched.
    ''' </summary>
    Private Sub LoadCreationRbtn4_Click(sender As System.Object, e As System.EventArgs) Handles LoadCreationRbtn4.Click
        Try
            If CreationRbtn4.Checked = True Then
                ' A stored (0, -1) passes because X is non-negative, so the picture goes to the
                ' left edge of its container, one pixel above the top.
                If My.Settings.CollageC4P1.X >= 0 Or My.Settings.CollageC4P1.Y >= 0 Then
                    CreatePic1.Location = My.Settings.CollageC4P1
                End If
                If My.Settings.CollageC4P2.X >= 0 Or My.Settings.CollageC4P2.Y >= 0 Then
                    CreatePic2.Location = My.Settings.CollageC4P2
                End If
                If My.Settings.CollageC4P3.X >= 0 Or My.Settings.CollageC4P3.Y >= 0 Then
                    CreatePic3.Location = My.Settings.CollageC4P3
                End If
                If My.Settings.CollageC4P4.X >= 0 Or My.Settings.CollageC4P4.Y >= 0 Then
                    CreatePic4.Location = My.Settings.CollageC4P4
                End If
                If My.Settings.CollageC4P5.X >= 0 Or My.Settings.CollageC4P5.Y >= 0 Then
                    CreatePic5.Location = My.Settings.CollageC4P5
                End If
                If My.Settings.CollageC4P6.X >= 0 Or My.Settings.CollageC4P6.Y >= 0 Then
                    CreatePic6.Location = My.Settings.CollageC4P6
                End If
                If My.Settings.CollageC4P7.X >= 0 Or My.Settings.CollageC4P7.Y >= 0 Then
                    CreatePic7.Location = My.Settings.CollageC4P7
                End If
                If My.Settings.CollageC4P8.X >= 0 Or My.Settings.CollageC4P8.Y >= 0 Then
                    CreatePic8.Location = My.Settings.CollageC4P8
                End If
                ' A window keeps its size only when neither the stored width nor height is positive.
                If My.Settings.CollageC4SP1.Width > 0 Or My.Settings.CollageC4SP1.Height > 0 Then
                    CreatePic1.Size = My.Settings.CollageC4SP1
                End If
                If My.Settings.CollageC4SP2.Width > 0 Or My.Settings.CollageC4SP2.Height > 0 Then
                    CreatePic2.Size = My.Settings.CollageC4SP2
                End If
                If My.Settings.CollageC4SP3.Width > 0 Or My.Settings.CollageC4SP3.Height > 0 Then
                    CreatePic3.Size = My.Settings.CollageC4SP3
                End If
                If My.Settings.CollageC4SP4.Width > 0 Or My.Settings.CollageC4SP4.Height > 0 Then
                    CreatePic4.Size = My.Settings.CollageC4SP4
                End If
                If My.Settings.CollageC4SP5.Width > 0 Or My.Settings.CollageC4SP5.Height > 0 Then
                    CreatePic5.Size = My.Settings.CollageC4SP5
                End If
                If My.Settings.CollageC4SP6.Width > 0 Or My.Settings.CollageC4SP6.Height > 0 Then
                    CreatePic6.Size = My.Settings.CollageC4SP6
                End If
                If My.Settings.CollageC4SP7.Width > 0 Or My.Settings.CollageC4SP7.Height > 0 Then
                    CreatePic7.Size = My.Settings.CollageC4SP7
                End If
                If My.Settings.CollageC4SP8.Width > 0 Or My.Settings.CollageC4SP8.Height > 0 Then
                    CreatePic8.Size = My.Settings.CollageC4SP8
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Clears slot 4. Locations become (-1, -1) and sizes 0 by 0, which a later Load skips.
    ''' </summary>
    Private Sub ResetCreationRbtn4_Click(sender As System.Object, e As System.EventArgs) Handles ResetCreationRbtn4.Click
        ' As in the other resets, the empty Catch hides any failure, and the pictures on screen
        ' keep their current layout.
        Try
            ' Nothing is cleared unless slot 4's radio button is checked.
            If CreationRbtn4.Checked = True Then
                My.Settings.CollageC4P1 = New Point(-1, -1)
                My.Settings.CollageC4P2 = New Point(-1, -1)
                My.Settings.CollageC4P3 = New Point(-1, -1)
                My.Settings.CollageC4P4 = New Point(-1, -1)
                My.Settings.CollageC4P5 = New Point(-1, -1)
                My.Settings.CollageC4P6 = New Point(-1, -1)
                My.Settings.CollageC4P7 = New Point(-1, -1)
                My.Settings.CollageC4P8 = New Point(-1, -1)

                My.Settings.CollageC4SP1 = Nothing
                My.Settings.CollageC4SP2 = Nothing
                My.Settings.CollageC4SP3 = Nothing
                My.Settings.CollageC4SP4 = Nothing
                My.Settings.CollageC4SP5 = Nothing
                My.Settings.CollageC4SP6 = Nothing
                My.Settings.CollageC4SP7 = Nothing
                My.Settings.CollageC4SP8 = Nothing

                ' Save persists the cleared slot 4, and the confirmation below is reached only if
                ' it returns without error.
                My.Settings.Save()

                MsgBox("Resetted - Reseteado")
            End If
        Catch
        End Try
    End Sub

End Class

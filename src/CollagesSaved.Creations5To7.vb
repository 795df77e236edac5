' Stores and restores the arrangement of eight shared picture boxes, CreatePic1 to CreatePic8, for
' collage layouts 5, 6 and 7, each with its own group of settings keys. A Save handler copies
' every picture's Location and Size into that layout's CollageCnPx and CollageCnSPx keys and
' writes them with My.Settings.Save. A Load handler copies them back, skipping the marker values
' that Reset writes. Each handler acts only while its layout's radio button is checked. Because
' every layout moves the same eight controls, loading one layout replaces what another layout
' placed on screen.
Partial Public Class CollagesSaved
    Inherits System.Windows.Forms.Form

#Region "Save and Load collages"

#Region "Save and get collages + Save and load collages size"

    'Save and load collage left one
    Private Sub SaveCreationRbtn5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveCreationRbtn5.Click
        Try
            ' When layout 5's radio button is not checked, the click does nothing and shows no
            ' message, so only the selected layout's keys are ever written.
            If CreationRbtn5.Checked Then
                'Save positions 
                Dim newLocPic1 As Point = CreatePic1.Location
                ' Point is a structure, so each local holds a copy of a picture's position at the
                ' moment of the click, and moving a picture afterwards does not change what gets
                ' stored.
                Dim newLocPic2 As Point = CreatePic2.Location
                Dim newLocPic3 As Point = CreatePic3.Location
                Dim newLocPic4 As Point = CreatePic4.Location
                Dim newLocPic5 As Point = CreatePic5.Location
                Dim newLocPic6 As Point = CreatePic6.Location
                Dim newLocPic7 As Point = CreatePic7.Location
                Dim newLocPic8 As Point = CreatePic8.Location

                ' Nothing reaches disk until My.Settings.Save below. If an exception stops the
                ' method first, the in-memory settings can hold a mix of new and old values, and
                ' a message says the layout could not be saved.
                My.Settings.CollageC5P1 = newLocPic1
                ' Keys P1 to P8 pair with CreatePic1 to CreatePic8 by number. Swapping two of
                ' these lines would make Load put each of those pictures at the other's position.
                My.Settings.CollageC5P2 = newLocPic2
                My.Settings.CollageC5P3 = newLocPic3
                My.Settings.CollageC5P4 = newLocPic4
                My.Settings.CollageC5P5 = newLocPic5
                My.Settings.CollageC5P6 = newLocPic6
                My.Settings.CollageC5P7 = newLocPic7
                My.Settings.CollageC5P8 = newLocPic8

                'Save size 
                Dim newSizePic1 As Size = CreatePic1.Size
                ' Nothing between the reads changes the pictures, so taking positions before sizes
                ' gives the same result as the reverse order.
                Dim newSizePic2 As Size = CreatePic2.Size
                Dim newSizePic3 As Size = CreatePic3.Size
                Dim newSizePic4 As Size = CreatePic4.Size
                Dim newSizePic5 As Size = CreatePic5.Size
                Dim newSizePic6 As Size = CreatePic6.Size
                Dim newSizePic7 As Size = CreatePic7.Size
                Dim newSizePic8 As Size = CreatePic8.Size

                ' The SP keys use the same numbering as the P keys, so each picture's size stays
                ' paired with its own position.
                My.Settings.CollageC5SP1 = newSizePic1
                My.Settings.CollageC5SP2 = newSizePic2
                My.Settings.CollageC5SP3 = newSizePic3
                My.Settings.CollageC5SP4 = newSizePic4
                My.Settings.CollageC5SP5 = newSizePic5
                My.Settings.CollageC5SP6 = newSizePic6
                My.Settings.CollageC5SP7 = newSizePic7
                My.Settings.CollageC5SP8 = newSizePic8

                'Save on settings
                My.Settings.Save()
                ' The confirmation shows only after Save returns. A failed save goes to the
                ' Catch, which says the layout could not be saved.
                MsgBox("Saved - Guardado")
            End If
        Catch
            ' Bilingual error with an exclamation icon. The exception itself is discarded, so its
            ' cause is neither shown nor logged.
            MsgBox("Could not save." & vbCr & vbCr & "No se pudo guardar.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub
    ''' <summary>
    ''' Copies layout 5's stored positions and sizes onto the eight pictures. Each key is checked on
    ''' its own, so a layout can be partly applied when only some keys hold usable values.
    ''' </summary>
    Private Sub LoadCreationRbtn5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LoadCreationRbtn5.Click
        ' Any exception is swallowed by the empty Catch, with no message. Pictures already moved
        ' or resized before the failure keep their new values.
        Try
            ' Positions are tested with Or, so a point is applied when either coordinate is zero
            ' or more. The point (-1,-1) from Reset is skipped. The point (-20, 15) passes and
            ' puts the picture 20 pixels past the left edge of its container.
            If CreationRbtn5.Checked Then
                'Get saved positions
                If My.Settings.CollageC5P1.X >= 0 Or My.Settings.CollageC5P1.Y >= 0 Then
                    CreatePic1.Location = My.Settings.CollageC5P1
                End If
                If My.Settings.CollageC5P2.X >= 0 Or My.Settings.CollageC5P2.Y >= 0 Then
                    CreatePic2.Location = My.Settings.CollageC5P2
                End If
                If My.Settings.CollageC5P3.X >= 0 Or My.Settings.CollageC5P3.Y >= 0 Then
                    CreatePic3.Location = My.Settings.CollageC5P3
                End If
                If My.Settings.CollageC5P4.X >= 0 Or My.Settings.CollageC5P4.Y >= 0 Then
                    CreatePic4.Location = My.Settings.CollageC5P4
                End If
                If My.Settings.CollageC5P5.X >= 0 Or My.Settings.CollageC5P5.Y >= 0 Then
                    CreatePic5.Location = My.Settings.CollageC5P5
                End If
                If My.Settings.CollageC5P6.X >= 0 Or My.Settings.CollageC5P6.Y >= 0 Then
                    CreatePic6.Location = My.Settings.CollageC5P6
                End If
                If My.Settings.CollageC5P7.X >= 0 Or My.Settings.CollageC5P7.Y >= 0 Then
                    CreatePic7.Location = My.Settings.CollageC5P7
                End If
                If My.Settings.CollageC5P8.X >= 0 Or My.Settings.CollageC5P8.Y >= 0 Then
                    CreatePic8.Location = My.Settings.CollageC5P8
                End If

                ' A size is applied when its width or its height is above zero, so a 0 by 0
                ' value from Reset is skipped. Locations are all set before any size is.
                If My.Settings.CollageC5SP1.Width > 0 Or My.Settings.CollageC5SP1.Height > 0 Then
                    ' Because of the Or, a size such as 150 by 0 is still applied and leaves the
                    ' picture with no visible height. Only sizes with neither side above zero are
                    ' skipped.
                    CreatePic1.Size = My.Settings.CollageC5SP1
                End If
                If My.Settings.CollageC5SP2.Width > 0 Or My.Settings.CollageC5SP2.Height > 0 Then
                    CreatePic2.Size = My.Settings.CollageC5SP2
                End If
                If My.Settings.CollageC5SP3.Width > 0 Or My.Settings.CollageC5SP3.Height > 0 Then
                    CreatePic3.Size = My.Settings.CollageC5SP3
                End If
                If My.Settings.CollageC5SP4.Width > 0 Or My.Settings.CollageC5SP4.Height > 0 Then
                    CreatePic4.Size = My.Settings.CollageC5SP4
                End If
                If My.Settings.CollageC5SP5.Width > 0 Or My.Settings.CollageC5SP5.Height > 0 Then
                    CreatePic5.Size = My.Settings.CollageC5SP5
                End If
                If My.Settings.CollageC5SP6.Width > 0 Or My.Settings.CollageC5SP6.Height > 0 Then
                    CreatePic6.Size = My.Settings.CollageC5SP6
                End If
                If My.Settings.CollageC5SP7.Width > 0 Or My.Settings.CollageC5SP7.Height > 0 Then
                    CreatePic7.Size = My.Settings.CollageC5SP7
                End If
                If My.Settings.CollageC5SP8.Width > 0 Or My.Settings.CollageC5SP8.Height > 0 Then
                    CreatePic8.Size = My.Settings.CollageC5SP8
                End If
            End If
        Catch
            'Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Writes cleared values to layout 5's settings and persists them. The pictures on screen are
    ''' not moved or resized until Load is clicked.
    ''' </summary>
    Private Sub ResetCreationRbtn5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ResetCreationRbtn5.Click
        ' A failure here, including one inside Save, is caught without a message, and the
        ' confirmation below is then not shown.
        Try
            ' Like Save and Load, Reset acts only while layout 5 is selected.
            If CreationRbtn5.Checked Then
                ' Both values fail Load's checks: the point (-1,-1) and a Size declared without a
                ' value, 0 by 0. So Load after Reset leaves every picture where it is, at its
                ' current size.
                Dim resetLoc As New Point(-1, -1)
                Dim zerosize As Size
                ' Load checks every key on its own, so the marker has to go into all eight
                ' position keys to keep all eight pictures from moving.
                My.Settings.CollageC5P1 = resetLoc
                My.Settings.CollageC5P2 = resetLoc
                My.Settings.CollageC5P3 = resetLoc
                My.Settings.CollageC5P4 = resetLoc
                My.Settings.CollageC5P5 = resetLoc
                My.Settings.CollageC5P6 = resetLoc
                My.Settings.CollageC5P7 = resetLoc
                My.Settings.CollageC5P8 = resetLoc

                ' All eight size keys get 0 by 0, so Load skips every size for this layout.
                My.Settings.CollageC5SP1 = zerosize
                My.Settings.CollageC5SP2 = zerosize
                My.Settings.CollageC5SP3 = zerosize
                My.Settings.CollageC5SP4 = zerosize
                My.Settings.CollageC5SP5 = zerosize
                My.Settings.CollageC5SP6 = zerosize
                My.Settings.CollageC5SP7 = zerosize
                My.Settings.CollageC5SP8 = zerosize
                ' Persists the cleared values at once, so the earlier saved layout cannot be
                ' recovered after this line.
                My.Settings.Save()
                ' Shown only after Save has returned without an exception.
                MsgBox("Resetted - Reseteado")
            End If
        Catch
            'Nothing
        End Try
    End Sub
    'Save and load collage bigger one
    Private Sub SaveCreationRbtn6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveCreationRbtn6.Click
        Try
            ' Same steps as layout 5's Save, but gated on CreationRbtn6 and writing only the
            ' CollageC6 keys. The pictures read are the same eight that the other layouts use.
            If CreationRbtn6.Checked Then
                'Save positions 
                Dim newLocPic1 As Point = CreatePic1.Location
                Dim newLocPic2 As Point = CreatePic2.Location
                Dim newLocPic3 As Point = CreatePic3.Location
                Dim newLocPic4 As Point = CreatePic4.Location
                Dim newLocPic5 As Point = CreatePic5.Location
                Dim newLocPic6 As Point = CreatePic6.Location
                Dim newLocPic7 As Point = CreatePic7.Location
                Dim newLocPic8 As Point = CreatePic8.Location

                ' Only C6 names belong here. A C5 or C7 name would make this button overwrite
                ' another layout's saved arrangement.
                My.Settings.CollageC6P1 = newLocPic1
                My.Settings.CollageC6P2 = newLocPic2
                My.Settings.CollageC6P3 = newLocPic3
                My.Settings.CollageC6P4 = newLocPic4
                My.Settings.CollageC6P5 = newLocPic5
                My.Settings.CollageC6P6 = newLocPic6
                My.Settings.CollageC6P7 = newLocPic7
                My.Settings.CollageC6P8 = newLocPic8

                'Save size 
                Dim newSizePic1 As Size = CreatePic1.Size
                Dim newSizePic2 As Size = CreatePic2.Size
                Dim newSizePic3 As Size = CreatePic3.Size
                Dim newSizePic4 As Size = CreatePic4.Size
                Dim newSizePic5 As Size = CreatePic5.Size
                Dim newSizePic6 As Size = CreatePic6.Size
                Dim newSizePic7 As Size = CreatePic7.Size
                Dim newSizePic8 As Size = CreatePic8.Size

                ' Sizes for layout 6 go to the SP keys, paired by number with the P keys above.
                My.Settings.CollageC6SP1 = newSizePic1
                My.Settings.CollageC6SP2 = newSizePic2
                My.Settings.CollageC6SP3 = newSizePic3
                My.Settings.CollageC6SP4 = newSizePic4
                My.Settings.CollageC6SP5 = newSizePic5
                My.Settings.CollageC6SP6 = newSizePic6
                My.Settings.CollageC6SP7 = newSizePic7
                My.Settings.CollageC6SP8 = newSizePic8

                'Save on settings
                My.Settings.Save()
                ' Follows a Save that returned normally. Any exception skips this line and reaches
                ' the Catch below.
                MsgBox("Saved - Guardado")
            End If
        Catch
            MsgBox("Could not save." & vbCr & vbCr & "No se pudo guardar.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub
    ''' <summary>
    ''' Restores layout 6 onto the same eight pictures, replacing any arrangement from layout 5 or 7
    ''' for every key that passes its check.
    ''' </summary>
    Private Sub LoadCreationRbtn6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LoadCreationRbtn6.Click
        ' As in layout 5's Load, failures are ignored silently, and no message is shown even when
        ' every value is applied.
        Try
            ' Same rule as layout 5: a point is applied unless both X and Y are negative, so a
            ' reset value of -1,-1 is skipped.
            If CreationRbtn6.Checked Then
                'Get saved positions
                If My.Settings.CollageC6P1.X >= 0 Or My.Settings.CollageC6P1.Y >= 0 Then
                    CreatePic1.Location = My.Settings.CollageC6P1
                End If
                If My.Settings.CollageC6P2.X >= 0 Or My.Settings.CollageC6P2.Y >= 0 Then
                    CreatePic2.Location = My.Settings.CollageC6P2
                End If
                If My.Settings.CollageC6P3.X >= 0 Or My.Settings.CollageC6P3.Y >= 0 Then
                    CreatePic3.Location = My.Settings.CollageC6P3
                End If
                If My.Settings.CollageC6P4.X >= 0 Or My.Settings.CollageC6P4.Y >= 0 Then
                    CreatePic4.Location = My.Settings.CollageC6P4
                End If
                If My.Settings.CollageC6P5.X >= 0 Or My.Settings.CollageC6P5.Y >= 0 Then
                    CreatePic5.Location = My.Settings.CollageC6P5
                End If
                If My.Settings.CollageC6P6.X >= 0 Or My.Settings.CollageC6P6.Y >= 0 Then
                    CreatePic6.Location = My.Settings.CollageC6P6
                End If
                If My.Settings.CollageC6P7.X >= 0 Or My.Settings.CollageC6P7.Y >= 0 Then
                    CreatePic7.Location = My.Settings.CollageC6P7
                End If
                If My.Settings.CollageC6P8.X >= 0 Or My.Settings.CollageC6P8.Y >= 0 Then
                    CreatePic8.Location = My.Settings.CollageC6P8
                End If

                ' A size is applied when its width or its height is above zero, so a 0 by 0
                ' value from Reset is skipped.
                If My.Settings.CollageC6SP1.Width > 0 Or My.Settings.CollageC6SP1.Height > 0 Then
                    ' With a saved location of (10, 30) and a size of 200 by 120, the picture ends
                    ' at (10, 30) with that size, because changing Size keeps the top-left corner
                    ' where it is.
                    CreatePic1.Size = My.Settings.CollageC6SP1
                End If
                If My.Settings.CollageC6SP2.Width > 0 Or My.Settings.CollageC6SP2.Height > 0 Then
                    CreatePic2.Size = My.Settings.CollageC6SP2
                End If
                If My.Settings.CollageC6SP3.Width > 0 Or My.Settings.CollageC6SP3.Height > 0 Then
                    CreatePic3.Size = My.Settings.CollageC6SP3
                End If
                If My.Settings.CollageC6SP4.Width > 0 Or My.Settings.CollageC6SP4.Height > 0 Then
                    CreatePic4.Size = My.Settings.CollageC6SP4
                End If
                If My.Settings.CollageC6SP5.Width > 0 Or My.Settings.CollageC6SP5.Height > 0 Then
                    CreatePic5.Size = My.Settings.CollageC6SP5
                End If
                If My.Settings.CollageC6SP6.Width > 0 Or My.Settings.CollageC6SP6.Height > 0 Then
                    CreatePic6.Size = My.Settings.CollageC6SP6
                End If
                If My.Settings.CollageC6SP7.Width > 0 Or My.Settings.CollageC6SP7.Height > 0 Then
                    CreatePic7.Size = My.Settings.CollageC6SP7
                End If
                If My.Settings.CollageC6SP8.Width > 0 Or My.Settings.CollageC6SP8.Height > 0 Then
                    CreatePic8.Size = My.Settings.CollageC6SP8
                End If
            End If
        Catch
            'Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Writes the same markers as layout 5's Reset, (-1,-1) and 0 by 0, so that Load for layout 6
    ''' afterwards leaves the pictures untouched.
    ''' </summary>
    Private Sub ResetCreationRbtn6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ResetCreationRbtn6.Click
        Try
            ' Reset for layout 6 clears only the CollageC6 keys. Layouts 5 and 7 keep their stored
            ' values.
            If CreationRbtn6.Checked Then
                Dim resetLoc As New Point(-1, -1)
                ' The default Size is 0 by 0, which fails the size check in Load because neither
                ' width nor height is above zero.
                Dim zerosize As Size
                My.Settings.CollageC6P1 = resetLoc
                My.Settings.CollageC6P2 = resetLoc
                My.Settings.CollageC6P3 = resetLoc
                My.Settings.CollageC6P4 = resetLoc
                My.Settings.CollageC6P5 = resetLoc
                My.Settings.CollageC6P6 = resetLoc
                My.Settings.CollageC6P7 = resetLoc
                My.Settings.CollageC6P8 = resetLoc

                My.Settings.CollageC6SP1 = zerosize
                My.Settings.CollageC6SP2 = zerosize
                My.Settings.CollageC6SP3 = zerosize
                My.Settings.CollageC6SP4 = zerosize
                My.Settings.CollageC6SP5 = zerosize
                My.Settings.CollageC6SP6 = zerosize
                My.Settings.CollageC6SP7 = zerosize
                My.Settings.CollageC6SP8 = zerosize
                ' Written to disk at once, so the cleared values for layout 6 remain after the
                ' application restarts.
                My.Settings.Save()
                MsgBox("Resetted - Reseteado")
            End If
        Catch
            'Nothing
        End Try
    End Sub
    'Save and load collage four frames
    Private Sub SaveCreationRbtn7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveCreationRbtn7.Click
        Try
            ' Same capture and save as layouts 5 and 6, keyed to CreationRbtn7 and the CollageC7
            ' settings.
            If CreationRbtn7.Checked Then
                'Save positions 
                Dim newLocPic1 As Point = CreatePic1.Location
                Dim newLocPic2 As Point = CreatePic2.Location
                Dim newLocPic3 As Point = CreatePic3.Location
                Dim newLocPic4 As Point = CreatePic4.Location
                Dim newLocPic5 As Point = CreatePic5.Location
                Dim newLocPic6 As Point = CreatePic6.Location
                Dim newLocPic7 As Point = CreatePic7.Location
                Dim newLocPic8 As Point = CreatePic8.Location

                ' All eight pictures are stored whatever their state, because the code reads
                ' Location and Size without looking at Visible or any other property.
                My.Settings.CollageC7P1 = newLocPic1
                My.Settings.CollageC7P2 = newLocPic2
                My.Settings.CollageC7P3 = newLocPic3
                My.Settings.CollageC7P4 = newLocPic4
                My.Settings.CollageC7P5 = newLocPic5
                My.Settings.CollageC7P6 = newLocPic6
                My.Settings.CollageC7P7 = newLocPic7
                My.Settings.CollageC7P8 = newLocPic8

                'Save size 
                Dim newSizePic1 As Size = CreatePic1.Size
                Dim newSizePic2 As Size = CreatePic2.Size
                Dim newSizePic3 As Size = CreatePic3.Size
                Dim newSizePic4 As Size = CreatePic4.Size
                Dim newSizePic5 As Size = CreatePic5.Size
                Dim newSizePic6 As Size = CreatePic6.Size
                Dim newSizePic7 As Size = CreatePic7.Size
                Dim newSizePic8 As Size = CreatePic8.Size

                ' Sizes are paired by number with the positions just stored.
                My.Settings.CollageC7SP1 = newSizePic1
                My.Settings.CollageC7SP2 = newSizePic2
                My.Settings.CollageC7SP3 = newSizePic3
                My.Settings.CollageC7SP4 = newSizePic4
                My.Settings.CollageC7SP5 = newSizePic5
                My.Settings.CollageC7SP6 = newSizePic6
                My.Settings.CollageC7SP7 = newSizePic7
                My.Settings.CollageC7SP8 = newSizePic8

                'Save on settings
                My.Settings.Save()
                MsgBox("Saved - Guardado")
            End If
        Catch
            ' Same bilingual message, icon and title as the other Save handlers.
            MsgBox("Could not save." & vbCr & vbCr & "No se pudo guardar.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub
    ''' <summary>
    ''' Restores layout 7 with the same two checks as layouts 5 and 6: a position is applied unless
    ''' both coordinates are negative, and a size unless neither side is above zero.
    ''' </summary>
    Private Sub LoadCreationRbtn7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LoadCreationRbtn7.Click
        Try
            ' Does nothing unless layout 7 is selected.
            If CreationRbtn7.Checked Then
                'Get saved positions
                If My.Settings.CollageC7P1.X >= 0 Or My.Settings.CollageC7P1.Y >= 0 Then
                    ' A saved point of (0, -5) passes because X is zero or more, and places the
                    ' picture 5 pixels above its container's top edge.
                    CreatePic1.Location = My.Settings.CollageC7P1
                End If
                If My.Settings.CollageC7P2.X >= 0 Or My.Settings.CollageC7P2.Y >= 0 Then
                    CreatePic2.Location = My.Settings.CollageC7P2
                End If
                If My.Settings.CollageC7P3.X >= 0 Or My.Settings.CollageC7P3.Y >= 0 Then
                    CreatePic3.Location = My.Settings.CollageC7P3
                End If
                If My.Settings.CollageC7P4.X >= 0 Or My.Settings.CollageC7P4.Y >= 0 Then
                    CreatePic4.Location = My.Settings.CollageC7P4
                End If
                If My.Settings.CollageC7P5.X >= 0 Or My.Settings.CollageC7P5.Y >= 0 Then
                    CreatePic5.Location = My.Settings.CollageC7P5
                End If
                If My.Settings.CollageC7P6.X >= 0 Or My.Settings.CollageC7P6.Y >= 0 Then
                    CreatePic6.Location = My.Settings.CollageC7P6
                End If
                If My.Settings.CollageC7P7.X >= 0 Or My.Settings.CollageC7P7.Y >= 0 Then
                    CreatePic7.Location = My.Settings.CollageC7P7
                End If
                If My.Settings.CollageC7P8.X >= 0 Or My.Settings.CollageC7P8.Y >= 0 Then
                    CreatePic8.Location = My.Settings.CollageC7P8
                End If

                ' A size is applied when its width or its height is above zero, so a 0 by 0 value
                ' from Reset is skipped. As with the other layouts, an exception leaves the earlier
                ' pictures already changed.
                If My.Settings.CollageC7SP1.Width > 0 Or My.Settings.CollageC7SP1.Height > 0 Then
                    CreatePic1.Size = My.Settings.CollageC7SP1
                End If
                If My.Settings.CollageC7SP2.Width > 0 Or My.Settings.CollageC7SP2.Height > 0 Then
                    CreatePic2.Size = My.Settings.CollageC7SP2
                End If
                If My.Settings.CollageC7SP3.Width > 0 Or My.Settings.CollageC7SP3.Height > 0 Then
                    CreatePic3.Size = My.Settings.CollageC7SP3
                End If
                If My.Settings.CollageC7SP4.Width > 0 Or My.Settings.CollageC7SP4.Height > 0 Then
                    CreatePic4.Size = My.Settings.CollageC7SP4
                End If
                If My.Settings.CollageC7SP5.Width > 0 Or My.Settings.CollageC7SP5.Height > 0 Then
                    CreatePic5.Size = My.Settings.CollageC7SP5
                End If
                If My.Settings.CollageC7SP6.Width > 0 Or My.Settings.CollageC7SP6.Height > 0 Then
                    CreatePic6.Size = My.Settings.CollageC7SP6
                End If
                If My.Settings.CollageC7SP7.Width > 0 Or My.Settings.CollageC7SP7.Height > 0 Then
                    CreatePic7.Size = My.Settings.CollageC7SP7
                End If
                If My.Settings.CollageC7SP8.Width > 0 Or My.Settings.CollageC7SP8.Height > 0 Then
                    ' Last picture. After this, every key that passed its check has been applied,
                    ' and the handler returns without any message.
                    CreatePic8.Size = My.Settings.CollageC7SP8
                End If
            End If
        Catch
            'Nothing
        End Try
    End Sub

#End Region

#End Region


End Class

' Stores the sixteen on-screen text items of a collage (CreateText1 to CreateText16) in
' application settings and brings them back. Save, Load and Reset act only while CreationRbtn1 is
' checked. Save copies each item's inner Text1 text and its Location into the matching
' CollageTxtCT and CollageTxtCP settings and persists them. Load copies stored values back onto
' the items, and Reset clears the stored texts and stacks every item at one default point. The
' form fades in on load and can be dragged with the mouse over its own surface or Panel1, and both
' drag handlers share the mPrevPos field; Option Compare Text makes this file's string comparisons
' case-insensitive.
Option Compare Text

Partial Public Class CollagesSavedTexts
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the bytes to filepath, replacing any existing file. The argument must be a Byte array;
    ''' anything else throws, and the empty Catch hides the error.
    ''' </summary>
    Public Sub SaveResources(ByVal filepath As String, ByVal file As Object)

        Try

            Dim bytes() As Byte = DirectCast(file, Byte())
            My.Computer.FileSystem.WriteAllBytes(filepath, bytes, False)

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Takes a snapshot of all sixteen text items into user settings as the saved slot, overwriting
    ''' whatever the slot held before.
    ''' </summary>
    Private Sub SaveCreationRbtn1_Click(sender As System.Object, e As System.EventArgs) Handles SaveCreationRbtn1.Click
        Try
            ' When CreationRbtn1 is not checked the handler does nothing: nothing is saved and no
            ' message is shown.
            If CreationRbtn1.Checked = True Then
                ' Each item is read through its Text1 child, so the saved string is that inner
                ' control's Text rather than the item's own Text.
                Dim collageTxtCT1 As String = CreateText1.Text1.Text

                Dim collageTxtCT2 As String = CreateText2.Text1.Text
                Dim collageTxtCT3 As String = CreateText3.Text1.Text
                Dim collageTxtCT4 As String = CreateText4.Text1.Text
                Dim collageTxtCT5 As String = CreateText5.Text1.Text
                Dim collageTxtCT6 As String = CreateText6.Text1.Text
                Dim collageTxtCT7 As String = CreateText7.Text1.Text
                Dim collageTxtCT8 As String = CreateText8.Text1.Text
                Dim collageTxtCT9 As String = CreateText9.Text1.Text

                Dim collageTxtCT10 As String = CreateText10.Text1.Text
                Dim collageTxtCT11 As String = CreateText11.Text1.Text
                Dim collageTxtCT12 As String = CreateText12.Text1.Text
                Dim collageTxtCT13 As String = CreateText13.Text1.Text
                Dim collageTxtCT14 As String = CreateText14.Text1.Text
                Dim collageTxtCT15 As String = CreateText15.Text1.Text
                Dim collageTxtCT16 As String = CreateText16.Text1.Text

                ' Settings are assigned only after all sixteen texts have been read. Any exception
                ' skips Save and the confirmation, and a message says the slot could not be saved.
                My.Settings.CollageTxtCT1 = collageTxtCT1

                My.Settings.CollageTxtCT2 = collageTxtCT2
                My.Settings.CollageTxtCT3 = collageTxtCT3
                My.Settings.CollageTxtCT4 = collageTxtCT4
                My.Settings.CollageTxtCT5 = collageTxtCT5
                My.Settings.CollageTxtCT6 = collageTxtCT6
                My.Settings.CollageTxtCT7 = collageTxtCT7
                My.Settings.CollageTxtCT8 = collageTxtCT8
                My.Settings.CollageTxtCT9 = collageTxtCT9

                My.Settings.CollageTxtCT10 = collageTxtCT10
                My.Settings.CollageTxtCT11 = collageTxtCT11
                My.Settings.CollageTxtCT12 = collageTxtCT12
                My.Settings.CollageTxtCT13 = collageTxtCT13
                My.Settings.CollageTxtCT14 = collageTxtCT14
                My.Settings.CollageTxtCT15 = collageTxtCT15
                My.Settings.CollageTxtCT16 = collageTxtCT16

                ' Locations are read only after the text settings have been assigned, so an
                ' exception from here on leaves the new texts set in memory but not written to
                ' disk by this handler.
                Dim collageTxtCP1 As Point = CreateText1.Location

                Dim collageTxtCP2 As Point = CreateText2.Location
                Dim collageTxtCP3 As Point = CreateText3.Location
                Dim collageTxtCP4 As Point = CreateText4.Location
                Dim collageTxtCP5 As Point = CreateText5.Location
                Dim collageTxtCP6 As Point = CreateText6.Location
                Dim collageTxtCP7 As Point = CreateText7.Location
                Dim collageTxtCP8 As Point = CreateText8.Location
                Dim collageTxtCP9 As Point = CreateText9.Location

                Dim collageTxtCP10 As Point = CreateText10.Location
                Dim collageTxtCP11 As Point = CreateText11.Location
                Dim collageTxtCP12 As Point = CreateText12.Location
                Dim collageTxtCP13 As Point = CreateText13.Location
                Dim collageTxtCP14 As Point = CreateText14.Location
                Dim collageTxtCP15 As Point = CreateText15.Location
                Dim collageTxtCP16 As Point = CreateText16.Location

                ' Each stored Point is the item's Location, which is measured in its container's
                ' coordinates, so restoring it lands in the same spot only while the item sits in
                ' the same container.
                My.Settings.CollageTxtCP1 = collageTxtCP1

                My.Settings.CollageTxtCP2 = collageTxtCP2
                My.Settings.CollageTxtCP3 = collageTxtCP3
                My.Settings.CollageTxtCP4 = collageTxtCP4
                My.Settings.CollageTxtCP5 = collageTxtCP5
                My.Settings.CollageTxtCP6 = collageTxtCP6
                My.Settings.CollageTxtCP7 = collageTxtCP7
                My.Settings.CollageTxtCP8 = collageTxtCP8
                My.Settings.CollageTxtCP9 = collageTxtCP9

                My.Settings.CollageTxtCP10 = collageTxtCP10
                My.Settings.CollageTxtCP11 = collageTxtCP11
                My.Settings.CollageTxtCP12 = collageTxtCP12
                My.Settings.CollageTxtCP13 = collageTxtCP13
                My.Settings.CollageTxtCP14 = collageTxtCP14
                My.Settings.CollageTxtCP15 = collageTxtCP15
                My.Settings.CollageTxtCP16 = collageTxtCP16

                ' Save writes all the changed settings at once; until this call every assignment
                ' above exists only in memory.
                My.Settings.Save()
                MsgBox("Saved - Guardado")
            End If
        Catch
            MsgBox("Could not save." & vbCr & vbCr & "No se pudo guardar.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Restores the saved slot onto the sixteen text items, skipping any stored value that looks
    ''' unset so that the item keeps its current text or position.
    ''' </summary>
    Private Sub LoadCreationRbtn1_Click(sender As System.Object, e As System.EventArgs) Handles LoadCreationRbtn1.Click
        ' If any step throws, the empty Catch ends the restore silently: items handled before the
        ' failure keep their new values and the rest keep their old ones, with no message.
        Try
            If CreationRbtn1.Checked = True Then

                ' The test passes only for non-empty text. VB treats Nothing as equal to "" in
                ' string comparison, so a slot cleared by Reset, which stores Nothing, leaves the
                ' item's current text in place instead of blanking it.
                If My.Settings.CollageTxtCT1 <> "" Or My.Settings.CollageTxtCT1 <> "" Then
                    CreateText1.Text1.Text = My.Settings.CollageTxtCT1
                End If


                If My.Settings.CollageTxtCT2 <> "" Or My.Settings.CollageTxtCT2 <> "" Then
                    CreateText2.Text1.Text = My.Settings.CollageTxtCT2
                End If
                If My.Settings.CollageTxtCT3 <> "" Or My.Settings.CollageTxtCT3 <> "" Then
                    CreateText3.Text1.Text = My.Settings.CollageTxtCT3
                End If
                If My.Settings.CollageTxtCT4 <> "" Or My.Settings.CollageTxtCT4 <> "" Then
                    CreateText4.Text1.Text = My.Settings.CollageTxtCT4
                End If
                If My.Settings.CollageTxtCT5 <> "" Or My.Settings.CollageTxtCT5 <> "" Then
                    CreateText5.Text1.Text = My.Settings.CollageTxtCT5
                End If
                If My.Settings.CollageTxtCT6 <> "" Or My.Settings.CollageTxtCT6 <> "" Then
                    CreateText6.Text1.Text = My.Settings.CollageTxtCT6
                End If
                If My.Settings.CollageTxtCT7 <> "" Or My.Settings.CollageTxtCT7 <> "" Then
                    CreateText7.Text1.Text = My.Settings.CollageTxtCT7
                End If
                If My.Settings.CollageTxtCT8 <> "" Or My.Settings.CollageTxtCT8 <> "" Then
                    CreateText8.Text1.Text = My.Settings.CollageTxtCT8
                End If
                If My.Settings.CollageTxtCT9 <> "" Or My.Settings.CollageTxtCT9 <> "" Then
                    CreateText9.Text1.Text = My.Settings.CollageTxtCT9
                End If


                If My.Settings.CollageTxtCT10 <> "" Or My.Settings.CollageTxtCT10 <> "" Then
                    CreateText10.Text1.Text = My.Settings.CollageTxtCT10
                End If
                If My.Settings.CollageTxtCT11 <> "" Or My.Settings.CollageTxtCT11 <> "" Then
                    CreateText11.Text1.Text = My.Settings.CollageTxtCT11
                End If
                If My.Settings.CollageTxtCT12 <> "" Or My.Settings.CollageTxtCT12 <> "" Then
                    CreateText12.Text1.Text = My.Settings.CollageTxtCT12
                End If
                If My.Settings.CollageTxtCT13 <> "" Or My.Settings.CollageTxtCT13 <> "" Then
                    CreateText13.Text1.Text = My.Settings.CollageTxtCT13
                End If
                If My.Settings.CollageTxtCT14 <> "" Or My.Settings.CollageTxtCT14 <> "" Then
                    CreateText14.Text1.Text = My.Settings.CollageTxtCT14
                End If
                If My.Settings.CollageTxtCT15 <> "" Or My.Settings.CollageTxtCT15 <> "" Then
                    CreateText15.Text1.Text = My.Settings.CollageTxtCT15
                End If
                If My.Settings.CollageTxtCT16 <> "" Or My.Settings.CollageTxtCT16 <> "" Then
                    CreateText16.Text1.Text = My.Settings.CollageTxtCT16
                End If


                ' A stored position is applied when either coordinate is positive. Example: (0,
                ' 0), as an empty Point holds, is skipped; (-20, 40) is applied because Y is 40;
                ' and the (25, 300) written by Reset is applied.
                If My.Settings.CollageTxtCP1.X > 0 Or My.Settings.CollageTxtCP1.Y > 0 Then
                    CreateText1.Location = My.Settings.CollageTxtCP1
                End If

                If My.Settings.CollageTxtCP2.X > 0 Or My.Settings.CollageTxtCP2.Y > 0 Then
                    CreateText2.Location = My.Settings.CollageTxtCP2
                End If
                If My.Settings.CollageTxtCP3.X > 0 Or My.Settings.CollageTxtCP3.Y > 0 Then
                    CreateText3.Location = My.Settings.CollageTxtCP3
                End If
                If My.Settings.CollageTxtCP4.X > 0 Or My.Settings.CollageTxtCP4.Y > 0 Then
                    CreateText4.Location = My.Settings.CollageTxtCP4
                End If
                If My.Settings.CollageTxtCP5.X > 0 Or My.Settings.CollageTxtCP5.Y > 0 Then
                    CreateText5.Location = My.Settings.CollageTxtCP5
                End If
                If My.Settings.CollageTxtCP6.X > 0 Or My.Settings.CollageTxtCP6.Y > 0 Then
                    CreateText6.Location = My.Settings.CollageTxtCP6
                End If
                If My.Settings.CollageTxtCP7.X > 0 Or My.Settings.CollageTxtCP7.Y > 0 Then
                    CreateText7.Location = My.Settings.CollageTxtCP7
                End If
                If My.Settings.CollageTxtCP8.X > 0 Or My.Settings.CollageTxtCP8.Y > 0 Then
                    CreateText8.Location = My.Settings.CollageTxtCP8
                End If
                If My.Settings.CollageTxtCP9.X > 0 Or My.Settings.CollageTxtCP9.Y > 0 Then
                    CreateText9.Location = My.Settings.CollageTxtCP9
                End If

                If My.Settings.CollageTxtCP10.X > 0 Or My.Settings.CollageTxtCP10.Y > 0 Then
                    CreateText10.Location = My.Settings.CollageTxtCP10
                End If
                If My.Settings.CollageTxtCP11.X > 0 Or My.Settings.CollageTxtCP11.Y > 0 Then
                    CreateText11.Location = My.Settings.CollageTxtCP11
                End If
                If My.Settings.CollageTxtCP12.X > 0 Or My.Settings.CollageTxtCP12.Y > 0 Then
                    CreateText12.Location = My.Settings.CollageTxtCP12
                End If
                If My.Settings.CollageTxtCP13.X > 0 Or My.Settings.CollageTxtCP13.Y > 0 Then
                    CreateText13.Location = My.Settings.CollageTxtCP13
                End If
                If My.Settings.CollageTxtCP14.X > 0 Or My.Settings.CollageTxtCP14.Y > 0 Then
                    CreateText14.Location = My.Settings.CollageTxtCP14
                End If
                If My.Settings.CollageTxtCP15.X > 0 Or My.Settings.CollageTxtCP15.Y > 0 Then
                    CreateText15.Location = My.Settings.CollageTxtCP15
                End If
                If My.Settings.CollageTxtCP16.X > 0 Or My.Settings.CollageTxtCP16.Y > 0 Then
                    CreateText16.Location = My.Settings.CollageTxtCP16
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Clears the saved slot and moves every item to the same default point (25, 300), storing that
    ''' point as well, so the items end up stacked and a later Load puts them back there.
    ''' </summary>
    Private Sub ResetCreationRbtn1_Click(sender As System.Object, e As System.EventArgs) Handles ResetCreationRbtn1.Click
        Try
            If CreationRbtn1.Checked = True Then
                ' Texts are stored as Nothing, which Load treats as empty and skips; the text
                ' currently shown in each item is not changed here.
                My.Settings.CollageTxtCT1 = Nothing
                My.Settings.CollageTxtCT2 = Nothing
                My.Settings.CollageTxtCT3 = Nothing
                My.Settings.CollageTxtCT4 = Nothing
                My.Settings.CollageTxtCT5 = Nothing
                My.Settings.CollageTxtCT6 = Nothing
                My.Settings.CollageTxtCT7 = Nothing
                My.Settings.CollageTxtCT8 = Nothing
                My.Settings.CollageTxtCT9 = Nothing

                My.Settings.CollageTxtCT10 = Nothing
                My.Settings.CollageTxtCT11 = Nothing
                My.Settings.CollageTxtCT12 = Nothing
                My.Settings.CollageTxtCT13 = Nothing
                My.Settings.CollageTxtCT14 = Nothing
                My.Settings.CollageTxtCT15 = Nothing
                My.Settings.CollageTxtCT16 = Nothing

                ' Each item is moved first and its resulting Location is then read back and
                ' stored, so the setting holds the position the control actually has.
                CreateText1.Location = New Point(25, 300)
                My.Settings.CollageTxtCP1 = CreateText1.Location

                CreateText2.Location = New Point(25, 300)
                My.Settings.CollageTxtCP2 = CreateText2.Location
                CreateText3.Location = New Point(25, 300)
                My.Settings.CollageTxtCP3 = CreateText3.Location
                CreateText4.Location = New Point(25, 300)
                My.Settings.CollageTxtCP4 = CreateText4.Location
                CreateText5.Location = New Point(25, 300)
                My.Settings.CollageTxtCP5 = CreateText5.Location
                CreateText6.Location = New Point(25, 300)
                My.Settings.CollageTxtCP6 = CreateText6.Location
                CreateText7.Location = New Point(25, 300)
                My.Settings.CollageTxtCP7 = CreateText7.Location
                CreateText8.Location = New Point(25, 300)
                My.Settings.CollageTxtCP8 = CreateText8.Location
                CreateText9.Location = New Point(25, 300)
                My.Settings.CollageTxtCP9 = CreateText9.Location

                CreateText10.Location = New Point(25, 300)
                My.Settings.CollageTxtCP10 = CreateText10.Location
                CreateText11.Location = New Point(25, 300)
                My.Settings.CollageTxtCP11 = CreateText11.Location
                CreateText12.Location = New Point(25, 300)
                My.Settings.CollageTxtCP12 = CreateText12.Location
                CreateText13.Location = New Point(25, 300)
                My.Settings.CollageTxtCP13 = CreateText13.Location
                CreateText14.Location = New Point(25, 300)
                My.Settings.CollageTxtCP14 = CreateText14.Location
                CreateText15.Location = New Point(25, 300)
                My.Settings.CollageTxtCP15 = CreateText15.Location
                CreateText16.Location = New Point(25, 300)
                My.Settings.CollageTxtCP16 = CreateText16.Location

                ' Unlike Save, a failure here shows no message because the Catch is empty, and any
                ' settings assigned before the failure stay changed in memory.
                My.Settings.Save()
                MsgBox("Resetted - Reseteado")
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Closes only this form; settings that were already saved are not touched.
    ''' </summary>
    Private Sub FResizeClose_Click(sender As System.Object, e As System.EventArgs) Handles FResizeClose.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Fades the form in at load by stepping Opacity upward on the UI thread.
    ''' </summary>
    Private Sub CollagesSavedTexts_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' With TransparencyKey set to black, any part of the form painted exactly Color.Black
            ' is drawn fully transparent.
            AllowTransparency = True
            TransparencyKey = Color.Black
            Dim i As Double
            ' i runs 0, 0.1, 0.2 and so on up to about 1.1, which gives roughly a dozen steps;
            ' Opacity is held within 0 to 1, so the final steps simply leave the form fully
            ' opaque.
            For i = 0 To 1.1 Step 0.1
                Opacity = i
                ' Refresh repaints at once because the loop blocks the message loop. Each Sleep
                ' adds 10 ms, so the window stays unresponsive for roughly 120 ms while it fades
                ' in.
                Refresh()
                System.Threading.Thread.Sleep(10)
            Next i
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drags the form while the left button is held. moveDiff is the cursor's offset from mPrevPos,
    ''' the form moves by that offset, and mPrevPos is then set to e.Location minus moveDiff, which
    ''' equals its old value. Example: with mPrevPos at (10, 10) and the cursor at (15, 12),
    ''' moveDiff is (5, 2), the form shifts 5 right and 2 down, and mPrevPos stays (10, 10), the
    ''' grab point that is again under the cursor.
    ''' </summary>
    Private Sub CollagesSavedTexts_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try
            Dim moveDiff As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += moveDiff
                mPrevPos = e.Location - moveDiff
            Else
                ' With no left button, mPrevPos just follows the cursor, so a drag measures from
                ' the last point seen before the button went down.
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same drag logic to Panel1 and shares mPrevPos with the form's handler. Here e is
    ''' in Panel1's client coordinates, but only the difference from mPrevPos moves the form, so the
    ''' panel's offset within the form cancels out during a drag.
    ''' </summary>
    Private Sub Panel1_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseMove
        Try
            Dim moveDiff As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += moveDiff
                mPrevPos = e.Location - moveDiff
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

End Class

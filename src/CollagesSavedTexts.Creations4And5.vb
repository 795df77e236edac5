' Saves, restores and resets the text and screen position of eight text controls (CreateText1 to
' CreateText8) for two collage slots, 4 and 5, kept in the application's user settings. Each slot
' has a Save, a Load and a Reset button handler, and each handler acts only while that slot's
' radio button is checked. Save copies each control's Text1.Text and Location into the slot's T
' and P settings and persists them. Load copies non-empty texts and positions with a positive
' coordinate back onto the controls. Reset clears the stored texts and moves every control to (25,
' 300). Both slots drive the same eight controls, so loading one slot overwrites what the other
' placed there.
Option Compare Text

Partial Public Class CollagesSavedTexts
    Inherits System.Windows.Forms.Form

#Region "Creation"


    ''' <summary>
    ''' Saves slot 4. If CreationRbtn4 is not checked, the click does nothing and shows no message,
    ''' so a button only writes to the slot the user has selected.
    ''' </summary>
    Private Sub SaveCreationRbtn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveCreationRbtn4.Click
        Try
            If Me.CreationRbtn4.Checked Then

                ' The control number n always pairs with setting suffixes Tn and Pn, and Load and
                ' Reset depend on that same pairing, so renumbering must change all three handlers
                ' together.
                Dim txt1 As String = CreateText1.Text1.Text
                Dim txt2 As String = CreateText2.Text1.Text
                Dim txt3 As String = CreateText3.Text1.Text
                Dim txt4 As String = CreateText4.Text1.Text
                Dim txt5 As String = CreateText5.Text1.Text
                Dim txt6 As String = CreateText6.Text1.Text
                Dim txt7 As String = CreateText7.Text1.Text
                Dim txt8 As String = CreateText8.Text1.Text

                ' These assignments change only the in-memory settings. If something throws before
                ' Save below, the settings already assigned keep their new values for this session
                ' but are not persisted by this handler.
                My.Settings.CollageTxtC4T1 = txt1
                My.Settings.CollageTxtC4T2 = txt2
                My.Settings.CollageTxtC4T3 = txt3
                My.Settings.CollageTxtC4T4 = txt4
                My.Settings.CollageTxtC4T5 = txt5
                My.Settings.CollageTxtC4T6 = txt6
                My.Settings.CollageTxtC4T7 = txt7
                My.Settings.CollageTxtC4T8 = txt8

                ' Location is a Point structure, so each local and setting holds a copy; moving a
                ' control later does not change what was stored.
                Dim loc1 As Point = CreateText1.Location
                Dim loc2 As Point = CreateText2.Location
                Dim loc3 As Point = CreateText3.Location
                Dim loc4 As Point = CreateText4.Location
                Dim loc5 As Point = CreateText5.Location
                Dim loc6 As Point = CreateText6.Location
                Dim loc7 As Point = CreateText7.Location
                Dim loc8 As Point = CreateText8.Location

                My.Settings.CollageTxtC4P1 = loc1
                My.Settings.CollageTxtC4P2 = loc2
                My.Settings.CollageTxtC4P3 = loc3
                My.Settings.CollageTxtC4P4 = loc4
                My.Settings.CollageTxtC4P5 = loc5
                My.Settings.CollageTxtC4P6 = loc6
                My.Settings.CollageTxtC4P7 = loc7
                My.Settings.CollageTxtC4P8 = loc8

                ' Writes everything to the user's settings in one call, and the message shows only
                ' after that call returns. If anything in this handler fails, a message says the
                ' slot could not be saved instead.
                My.Settings.Save()
                MsgBox("Saved - Guardado")

            End If


        Catch ex As Exception
            ' Any exception from reading the controls, assigning settings or persisting lands
            ' here. The exception is not inspected, so the user sees only this generic bilingual
            ' message.
            MsgBox("Could not save." & vbCr & vbCr & "No se pudo guardar.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub


    ''' <summary>
    ''' Restores slot 4 onto the controls. The empty Catch swallows any error with no message. If a
    ''' read throws partway, the controls already updated keep their new values and the rest keep
    ''' their old ones.
    ''' </summary>
    Private Sub LoadCreationRbtn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadCreationRbtn4.Click
        Try

            If Me.CreationRbtn4.Checked Then
                ' In Visual Basic string comparison a Nothing setting, as left by Reset, equals
                ' "", so the condition is true only for a non-empty stored text. For example, a
                ' stored "Hola" is written to the box, while "" or Nothing leaves the current text
                ' in place rather than blanking it.
                If My.Settings.CollageTxtC4T1 <> "" Or My.Settings.CollageTxtC4T1 <> "" Then CreateText1.Text1.Text = My.Settings.CollageTxtC4T1
                If My.Settings.CollageTxtC4T2 <> "" Or My.Settings.CollageTxtC4T2 <> "" Then CreateText2.Text1.Text = My.Settings.CollageTxtC4T2
                If My.Settings.CollageTxtC4T3 <> "" Or My.Settings.CollageTxtC4T3 <> "" Then CreateText3.Text1.Text = My.Settings.CollageTxtC4T3
                If My.Settings.CollageTxtC4T4 <> "" Or My.Settings.CollageTxtC4T4 <> "" Then CreateText4.Text1.Text = My.Settings.CollageTxtC4T4
                If My.Settings.CollageTxtC4T5 <> "" Or My.Settings.CollageTxtC4T5 <> "" Then CreateText5.Text1.Text = My.Settings.CollageTxtC4T5
                If My.Settings.CollageTxtC4T6 <> "" Or My.Settings.CollageTxtC4T6 <> "" Then CreateText6.Text1.Text = My.Settings.CollageTxtC4T6
                If My.Settings.CollageTxtC4T7 <> "" Or My.Settings.CollageTxtC4T7 <> "" Then CreateText7.Text1.Text = My.Settings.CollageTxtC4T7
                If My.Settings.CollageTxtC4T8 <> "" Or My.Settings.CollageTxtC4T8 <> "" Then CreateText8.Text1.Text = My.Settings.CollageTxtC4T8
                ' A position is applied when at least one coordinate is above zero. For example,
                ' (25, 300) from Reset moves the control, (-10, 40) is applied because Y is 40,
                ' and (0, 0) or (-10, 0) is skipped, so a control saved exactly at the origin is
                ' not moved back there.
                If My.Settings.CollageTxtC4P1.X > 0 Or My.Settings.CollageTxtC4P1.Y > 0 Then CreateText1.Location = My.Settings.CollageTxtC4P1
                If My.Settings.CollageTxtC4P2.X > 0 Or My.Settings.CollageTxtC4P2.Y > 0 Then CreateText2.Location = My.Settings.CollageTxtC4P2
                If My.Settings.CollageTxtC4P3.X > 0 Or My.Settings.CollageTxtC4P3.Y > 0 Then CreateText3.Location = My.Settings.CollageTxtC4P3
                If My.Settings.CollageTxtC4P4.X > 0 Or My.Settings.CollageTxtC4P4.Y > 0 Then CreateText4.Location = My.Settings.CollageTxtC4P4
                If My.Settings.CollageTxtC4P5.X > 0 Or My.Settings.CollageTxtC4P5.Y > 0 Then CreateText5.Location = My.Settings.CollageTxtC4P5
                If My.Settings.CollageTxtC4P6.X > 0 Or My.Settings.CollageTxtC4P6.Y > 0 Then CreateText6.Location = My.Settings.CollageTxtC4P6
                If My.Settings.CollageTxtC4P7.X > 0 Or My.Settings.CollageTxtC4P7.Y > 0 Then CreateText7.Location = My.Settings.CollageTxtC4P7
                If My.Settings.CollageTxtC4P8.X > 0 Or My.Settings.CollageTxtC4P8.Y > 0 Then CreateText8.Location = My.Settings.CollageTxtC4P8
            End If


        Catch : End Try
    End Sub

    ''' <summary>
    ''' Resets slot 4. The stored texts are cleared, but the text showing in the controls is left as
    ''' it is. Positions are reset both on screen and in the settings. Errors are swallowed
    ''' silently.
    ''' </summary>
    Private Sub ResetCreationRbtn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetCreationRbtn4.Click

        Try
            If Me.CreationRbtn4.Checked Then

                ' A Nothing text counts as empty in Load, so a later Load of this slot leaves the
                ' boxes' current texts unchanged.
                My.Settings.CollageTxtC4T1 = Nothing
                My.Settings.CollageTxtC4T2 = Nothing
                My.Settings.CollageTxtC4T3 = Nothing
                My.Settings.CollageTxtC4T4 = Nothing
                My.Settings.CollageTxtC4T5 = Nothing
                My.Settings.CollageTxtC4T6 = Nothing
                My.Settings.CollageTxtC4T7 = Nothing
                My.Settings.CollageTxtC4T8 = Nothing

                ' Each control is moved first and its Location is then read back into the setting,
                ' so the setting holds whatever the control reports. All eight share one point and
                ' end up stacked at the same spot. Both coordinates are positive, so Load will
                ' apply it.
                CreateText1.Location = New Point(25, 300)
                My.Settings.CollageTxtC4P1 = CreateText1.Location
                CreateText2.Location = New Point(25, 300)
                My.Settings.CollageTxtC4P2 = CreateText2.Location
                CreateText3.Location = New Point(25, 300)
                My.Settings.CollageTxtC4P3 = CreateText3.Location
                CreateText4.Location = New Point(25, 300)
                My.Settings.CollageTxtC4P4 = CreateText4.Location
                CreateText5.Location = New Point(25, 300)
                My.Settings.CollageTxtC4P5 = CreateText5.Location
                CreateText6.Location = New Point(25, 300)
                My.Settings.CollageTxtC4P6 = CreateText6.Location
                CreateText7.Location = New Point(25, 300)
                My.Settings.CollageTxtC4P7 = CreateText7.Location
                CreateText8.Location = New Point(25, 300)
                My.Settings.CollageTxtC4P8 = CreateText8.Location

                ' If persisting throws, the controls stay moved, the in-memory settings stay
                ' changed, and no message is shown.
                My.Settings.Save()
                ' Reached only when Save returns normally, so the message confirms that the reset
                ' was persisted.
                MsgBox("Resetted - Reseteado")
            End If
        Catch : End Try

    End Sub

    ''' <summary>
    ''' Slot 5 counterpart of the slot 4 Save, writing the C5 settings instead. It needs the same
    ''' edits whenever the slot 4 handler changes.
    ''' </summary>
    Private Sub SaveCreationRbtn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveCreationRbtn5.Click
        Try
            If Me.CreationRbtn5.Checked Then

                Dim txt1 As String = CreateText1.Text1.Text
                Dim txt2 As String = CreateText2.Text1.Text
                Dim txt3 As String = CreateText3.Text1.Text
                Dim txt4 As String = CreateText4.Text1.Text
                Dim txt5 As String = CreateText5.Text1.Text
                Dim txt6 As String = CreateText6.Text1.Text
                Dim txt7 As String = CreateText7.Text1.Text
                Dim txt8 As String = CreateText8.Text1.Text

                ' Texts go to the C5 T settings, which LoadCreationRbtn5 reads back under the same
                ' number-to-control pairing.
                My.Settings.CollageTxtC5T1 = txt1
                My.Settings.CollageTxtC5T2 = txt2
                My.Settings.CollageTxtC5T3 = txt3
                My.Settings.CollageTxtC5T4 = txt4
                My.Settings.CollageTxtC5T5 = txt5
                My.Settings.CollageTxtC5T6 = txt6
                My.Settings.CollageTxtC5T7 = txt7
                My.Settings.CollageTxtC5T8 = txt8

                Dim loc1 As Point = CreateText1.Location
                Dim loc2 As Point = CreateText2.Location
                Dim loc3 As Point = CreateText3.Location
                Dim loc4 As Point = CreateText4.Location
                Dim loc5 As Point = CreateText5.Location
                Dim loc6 As Point = CreateText6.Location
                Dim loc7 As Point = CreateText7.Location
                Dim loc8 As Point = CreateText8.Location

                ' Positions are stored as Point copies, as in slot 4, so Load can restore them
                ' even after the controls move.
                My.Settings.CollageTxtC5P1 = loc1
                My.Settings.CollageTxtC5P2 = loc2
                My.Settings.CollageTxtC5P3 = loc3
                My.Settings.CollageTxtC5P4 = loc4
                My.Settings.CollageTxtC5P5 = loc5
                My.Settings.CollageTxtC5P6 = loc6
                My.Settings.CollageTxtC5P7 = loc7
                My.Settings.CollageTxtC5P8 = loc8

                ' Persists slot 5; the confirmation only follows a normal return.
                My.Settings.Save()
                MsgBox("Saved - Guardado")

            End If


        Catch ex As Exception
            ' Same generic failure message as slot 4; the exception details are discarded.
            MsgBox("Could not save." & vbCr & vbCr & "No se pudo guardar.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub


    ''' <summary>
    ''' Restores slot 5, with the same silent error handling and partial-update behaviour as the
    ''' slot 4 Load.
    ''' </summary>
    Private Sub LoadCreationRbtn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadCreationRbtn5.Click
        Try

            If Me.CreationRbtn5.Checked Then
                ' Only a non-empty stored text replaces the box's text; Nothing from Reset
                ' compares equal to "" and is skipped.
                If My.Settings.CollageTxtC5T1 <> "" Or My.Settings.CollageTxtC5T1 <> "" Then CreateText1.Text1.Text = My.Settings.CollageTxtC5T1
                If My.Settings.CollageTxtC5T2 <> "" Or My.Settings.CollageTxtC5T2 <> "" Then CreateText2.Text1.Text = My.Settings.CollageTxtC5T2
                If My.Settings.CollageTxtC5T3 <> "" Or My.Settings.CollageTxtC5T3 <> "" Then CreateText3.Text1.Text = My.Settings.CollageTxtC5T3
                If My.Settings.CollageTxtC5T4 <> "" Or My.Settings.CollageTxtC5T4 <> "" Then CreateText4.Text1.Text = My.Settings.CollageTxtC5T4
                If My.Settings.CollageTxtC5T5 <> "" Or My.Settings.CollageTxtC5T5 <> "" Then CreateText5.Text1.Text = My.Settings.CollageTxtC5T5
                If My.Settings.CollageTxtC5T6 <> "" Or My.Settings.CollageTxtC5T6 <> "" Then CreateText6.Text1.Text = My.Settings.CollageTxtC5T6
                If My.Settings.CollageTxtC5T7 <> "" Or My.Settings.CollageTxtC5T7 <> "" Then CreateText7.Text1.Text = My.Settings.CollageTxtC5T7
                If My.Settings.CollageTxtC5T8 <> "" Or My.Settings.CollageTxtC5T8 <> "" Then CreateText8.Text1.Text = My.Settings.CollageTxtC5T8
                ' The same positive-coordinate test as slot 4 applies. A point such as (0, 0),
                ' which has no positive coordinate, leaves the control where it is.
                If My.Settings.CollageTxtC5P1.X > 0 Or My.Settings.CollageTxtC5P1.Y > 0 Then CreateText1.Location = My.Settings.CollageTxtC5P1
                If My.Settings.CollageTxtC5P2.X > 0 Or My.Settings.CollageTxtC5P2.Y > 0 Then CreateText2.Location = My.Settings.CollageTxtC5P2
                If My.Settings.CollageTxtC5P3.X > 0 Or My.Settings.CollageTxtC5P3.Y > 0 Then CreateText3.Location = My.Settings.CollageTxtC5P3
                If My.Settings.CollageTxtC5P4.X > 0 Or My.Settings.CollageTxtC5P4.Y > 0 Then CreateText4.Location = My.Settings.CollageTxtC5P4
                If My.Settings.CollageTxtC5P5.X > 0 Or My.Settings.CollageTxtC5P5.Y > 0 Then CreateText5.Location = My.Settings.CollageTxtC5P5
                If My.Settings.CollageTxtC5P6.X > 0 Or My.Settings.CollageTxtC5P6.Y > 0 Then CreateText6.Location = My.Settings.CollageTxtC5P6
                If My.Settings.CollageTxtC5P7.X > 0 Or My.Settings.CollageTxtC5P7.Y > 0 Then CreateText7.Location = My.Settings.CollageTxtC5P7
                If My.Settings.CollageTxtC5P8.X > 0 Or My.Settings.CollageTxtC5P8.Y > 0 Then CreateText8.Location = My.Settings.CollageTxtC5P8
            End If


        Catch : End Try
    End Sub

    ''' <summary>
    ''' Resets slot 5. It clears the C5 texts and puts every control and C5 position at (25, 300),
    ''' with errors swallowed.
    ''' </summary>
    Private Sub ResetCreationRbtn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetCreationRbtn5.Click

        Try
            If Me.CreationRbtn5.Checked Then

                ' Clearing to Nothing makes Load treat these texts as empty, so the boxes keep
                ' whatever they show.
                My.Settings.CollageTxtC5T1 = Nothing
                My.Settings.CollageTxtC5T2 = Nothing
                My.Settings.CollageTxtC5T3 = Nothing
                My.Settings.CollageTxtC5T4 = Nothing
                My.Settings.CollageTxtC5T5 = Nothing
                My.Settings.CollageTxtC5T6 = Nothing
                My.Settings.CollageTxtC5T7 = Nothing
                My.Settings.CollageTxtC5T8 = Nothing

                ' Move first, then store the reported location, so the screen and the settings
                ' agree after the reset.
                CreateText1.Location = New Point(25, 300)
                My.Settings.CollageTxtC5P1 = CreateText1.Location
                CreateText2.Location = New Point(25, 300)
                My.Settings.CollageTxtC5P2 = CreateText2.Location
                CreateText3.Location = New Point(25, 300)
                My.Settings.CollageTxtC5P3 = CreateText3.Location
                CreateText4.Location = New Point(25, 300)
                My.Settings.CollageTxtC5P4 = CreateText4.Location
                CreateText5.Location = New Point(25, 300)
                My.Settings.CollageTxtC5P5 = CreateText5.Location
                CreateText6.Location = New Point(25, 300)
                My.Settings.CollageTxtC5P6 = CreateText6.Location
                CreateText7.Location = New Point(25, 300)
                My.Settings.CollageTxtC5P7 = CreateText7.Location
                CreateText8.Location = New Point(25, 300)
                My.Settings.CollageTxtC5P8 = CreateText8.Location

                ' Persists the reset slot 5; if this throws, nothing is reported to the user.
                My.Settings.Save()
                MsgBox("Resetted - Reseteado")
            End If
        Catch : End Try

    End Sub

#End Region


End Class

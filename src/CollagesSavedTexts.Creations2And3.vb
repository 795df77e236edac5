' Stores and restores the text and position of eight CreateText controls in two user-setting
' slots, each with its own Save, Load and Reset click handler. Slot 2 handlers act only when
' CreationRbtn2 is checked, and slot 3 handlers only when CreationRbtn3 is checked, so the checked
' radio button chooses the slot. Save copies each control's Text1.Text and Location into the
' slot's T1..T8 and P1..P8 settings and persists them. Load reads them back, and Reset clears the
' texts and parks every control at (25, 300). Load skips cleared texts and applies only positions
' with a coordinate above zero, which is how it reads what Reset writes.
Option Compare Text

Partial Public Class CollagesSavedTexts
    Inherits System.Windows.Forms.Form

    'Saving Data for Rbtn2

    Private Sub SaveCreationRbtn2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveCreationRbtn2.Click
        ' Any exception ends the handler with a message that the slot could not be saved. Values
        ' assigned to My.Settings before it stay in memory, but Save is not reached for them.
        Try
            ' When CreationRbtn2 is unchecked the click does nothing and shows no message, so it
            ' cannot overwrite the slot by accident.
            If CreationRbtn2.Checked = True Then
                ' Control N is always stored as setting N (CreateText1 to T1, through CreateText8
                ' to T8). The Load and Reset handlers rely on this same pairing.
                Dim T11 As String = CreateText1.Text1.Text
                Dim T12 As String = CreateText2.Text1.Text
                Dim T13 As String = CreateText3.Text1.Text
                Dim T14 As String = CreateText4.Text1.Text
                Dim T15 As String = CreateText5.Text1.Text
                Dim T16 As String = CreateText6.Text1.Text
                Dim T17 As String = CreateText7.Text1.Text
                Dim T18 As String = CreateText8.Text1.Text
                My.Settings.CollageTxtC2T1 = T11
                My.Settings.CollageTxtC2T2 = T12
                My.Settings.CollageTxtC2T3 = T13
                My.Settings.CollageTxtC2T4 = T14
                My.Settings.CollageTxtC2T5 = T15
                My.Settings.CollageTxtC2T6 = T16
                My.Settings.CollageTxtC2T7 = T17
                My.Settings.CollageTxtC2T8 = T18
                'Definning the Variables
                Dim T21 As Point = CreateText1.Location
                ' Each Location is stored as it stands, even (0, 0) or points with both
                ' coordinates negative. Load ignores such points, so they are saved but never
                ' restored.
                Dim T22 As Point = CreateText2.Location
                Dim T23 As Point = CreateText3.Location
                Dim T24 As Point = CreateText4.Location
                Dim T25 As Point = CreateText5.Location
                Dim T26 As Point = CreateText6.Location
                Dim T27 As Point = CreateText7.Location
                Dim T28 As Point = CreateText8.Location
                'Save it
                My.Settings.CollageTxtC2P1 = T21
                My.Settings.CollageTxtC2P2 = T22
                My.Settings.CollageTxtC2P3 = T23
                My.Settings.CollageTxtC2P4 = T24
                My.Settings.CollageTxtC2P5 = T25
                My.Settings.CollageTxtC2P6 = T26
                My.Settings.CollageTxtC2P7 = T27
                My.Settings.CollageTxtC2P8 = T28
                ' Save user settings - current values. 
                My.Settings.Save()
                ' This is shown only after Save returns.
                MsgBox("Saved - Guardado")
            End If
        Catch
            ' Reached for any exception in the block, including one thrown by My.Settings.Save.
            ' The slot 3 save shows the same message.
            MsgBox("Could not save." & vbCr & vbCr & "No se pudo guardar.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Restores slot 2 setting by setting. A setting that fails its test leaves that control's
    ''' current text or position alone, so a partly filled slot gives a mix of stored and on-screen
    ''' values.
    ''' </summary>
    Private Sub LoadCreationRbtn2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LoadCreationRbtn2.Click
        ' Any exception ends loading silently. Controls already updated keep their new values, and
        ' no message is shown.
        Try
            ' An unchecked CreationRbtn2 makes this a no-op.
            If CreationRbtn2.Checked = True Then
                ' The test is parsed as (setting = "") = False. In Visual Basic a Nothing string
                ' compares equal to "", so a text cleared by Reset is skipped and the control
                ' keeps its current text. An empty text that was saved is not restored either.
                If (My.Settings.CollageTxtC2T1 = "" = False) Then CreateText1.Text1.Text = My.Settings.CollageTxtC2T1
                If (My.Settings.CollageTxtC2T2 = "" = False) Then CreateText2.Text1.Text = My.Settings.CollageTxtC2T2
                If (My.Settings.CollageTxtC2T3 = "" = False) Then CreateText3.Text1.Text = My.Settings.CollageTxtC2T3
                If (My.Settings.CollageTxtC2T4 = "" = False) Then CreateText4.Text1.Text = My.Settings.CollageTxtC2T4
                If (My.Settings.CollageTxtC2T5 = "" = False) Then CreateText5.Text1.Text = My.Settings.CollageTxtC2T5
                If (My.Settings.CollageTxtC2T6 = "" = False) Then CreateText6.Text1.Text = My.Settings.CollageTxtC2T6
                If (My.Settings.CollageTxtC2T7 = "" = False) Then CreateText7.Text1.Text = My.Settings.CollageTxtC2T7
                If (My.Settings.CollageTxtC2T8 = "" = False) Then CreateText8.Text1.Text = My.Settings.CollageTxtC2T8
                ' A point is applied when X or Y is above zero. For example, (0, 150) passes on Y
                ' and is applied. (0, 0) and (-10, -5) are skipped, and Reset's (25, 300) passes
                ' on both coordinates.
                If ((My.Settings.CollageTxtC2P1.X > 0) Or (My.Settings.CollageTxtC2P1.Y > 0)) Then CreateText1.Location = My.Settings.CollageTxtC2P1
                If ((My.Settings.CollageTxtC2P2.X > 0) Or (My.Settings.CollageTxtC2P2.Y > 0)) Then CreateText2.Location = My.Settings.CollageTxtC2P2
                If ((My.Settings.CollageTxtC2P3.X > 0) Or (My.Settings.CollageTxtC2P3.Y > 0)) Then CreateText3.Location = My.Settings.CollageTxtC2P3
                If ((My.Settings.CollageTxtC2P4.X > 0) Or (My.Settings.CollageTxtC2P4.Y > 0)) Then CreateText4.Location = My.Settings.CollageTxtC2P4
                If ((My.Settings.CollageTxtC2P5.X > 0) Or (My.Settings.CollageTxtC2P5.Y > 0)) Then CreateText5.Location = My.Settings.CollageTxtC2P5
                If ((My.Settings.CollageTxtC2P6.X > 0) Or (My.Settings.CollageTxtC2P6.Y > 0)) Then CreateText6.Location = My.Settings.CollageTxtC2P6
                If ((My.Settings.CollageTxtC2P7.X > 0) Or (My.Settings.CollageTxtC2P7.Y > 0)) Then CreateText7.Location = My.Settings.CollageTxtC2P7
                If ((My.Settings.CollageTxtC2P8.X > 0) Or (My.Settings.CollageTxtC2P8.Y > 0)) Then CreateText8.Location = My.Settings.CollageTxtC2P8
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Clears the stored texts of slot 2 and moves all eight controls to the same point, both on
    ''' screen and in settings. Text shown in the controls is not changed, only the stored texts.
    ''' </summary>
    Private Sub ResetCreationRbtn2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResetCreationRbtn2.Click
        Try
            If CreationRbtn2.Checked = True Then
                ' Storing Nothing makes the slot 2 load skip these texts, because Nothing compares
                ' equal to "".
                My.Settings.CollageTxtC2T1 = Nothing
                My.Settings.CollageTxtC2T2 = Nothing
                My.Settings.CollageTxtC2T3 = Nothing
                My.Settings.CollageTxtC2T4 = Nothing
                My.Settings.CollageTxtC2T5 = Nothing
                My.Settings.CollageTxtC2T6 = Nothing
                My.Settings.CollageTxtC2T7 = Nothing
                My.Settings.CollageTxtC2T8 = Nothing
                ' Each control is moved first and its new Location is then stored, so screen and
                ' setting agree. All eight controls end up stacked at (25, 300).
                CreateText1.Location = New Point(25, 300)
                My.Settings.CollageTxtC2P1 = CreateText1.Location
                CreateText2.Location = New Point(25, 300)
                My.Settings.CollageTxtC2P2 = CreateText2.Location
                CreateText3.Location = New Point(25, 300)
                My.Settings.CollageTxtC2P3 = CreateText3.Location
                CreateText4.Location = New Point(25, 300)
                My.Settings.CollageTxtC2P4 = CreateText4.Location
                CreateText5.Location = New Point(25, 300)
                My.Settings.CollageTxtC2P5 = CreateText5.Location
                CreateText6.Location = New Point(25, 300)
                My.Settings.CollageTxtC2P6 = CreateText6.Location
                CreateText7.Location = New Point(25, 300)
                My.Settings.CollageTxtC2P7 = CreateText7.Location
                CreateText8.Location = New Point(25, 300)
                My.Settings.CollageTxtC2P8 = CreateText8.Location
                'Save it
                ' Save user settings - current values. 
                My.Settings.Save()
                ' Shown only if Save returns. The empty Catch below swallows any exception, so a
                ' failed reset shows no message, and controls moved before the failure stay moved.
                MsgBox("Resetted - Reseteado")
            End If
        Catch
        End Try

    End Sub

    'Saving Data for Rbtn3

    Private Sub SaveCreationRbtn3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveCreationRbtn3.Click
        ' Same steps as the slot 2 save, but it writes the CollageTxtC3 settings. Values assigned
        ' before an exception stay in memory but are not persisted.
        Try
            ' Only CreationRbtn3 being checked lets this write. Otherwise the click is ignored.
            If CreationRbtn3.Checked = True Then
                Dim T11 As String = CreateText1.Text1.Text
                Dim T12 As String = CreateText2.Text1.Text
                Dim T13 As String = CreateText3.Text1.Text
                Dim T14 As String = CreateText4.Text1.Text
                Dim T15 As String = CreateText5.Text1.Text
                Dim T16 As String = CreateText6.Text1.Text
                Dim T17 As String = CreateText7.Text1.Text
                Dim T18 As String = CreateText8.Text1.Text
                My.Settings.CollageTxtC3T1 = T11
                My.Settings.CollageTxtC3T2 = T12
                My.Settings.CollageTxtC3T3 = T13
                My.Settings.CollageTxtC3T4 = T14
                My.Settings.CollageTxtC3T5 = T15
                My.Settings.CollageTxtC3T6 = T16
                My.Settings.CollageTxtC3T7 = T17
                My.Settings.CollageTxtC3T8 = T18
                'Definning the Variables
                Dim T21 As Point = CreateText1.Location
                Dim T22 As Point = CreateText2.Location
                Dim T23 As Point = CreateText3.Location
                Dim T24 As Point = CreateText4.Location
                Dim T25 As Point = CreateText5.Location
                Dim T26 As Point = CreateText6.Location
                Dim T27 As Point = CreateText7.Location
                Dim T28 As Point = CreateText8.Location
                'Save it
                My.Settings.CollageTxtC3P1 = T21
                My.Settings.CollageTxtC3P2 = T22
                My.Settings.CollageTxtC3P3 = T23
                My.Settings.CollageTxtC3P4 = T24
                My.Settings.CollageTxtC3P5 = T25
                My.Settings.CollageTxtC3P6 = T26
                My.Settings.CollageTxtC3P7 = T27
                My.Settings.CollageTxtC3P8 = T28
                ' Save user settings - current values. 
                My.Settings.Save()
                MsgBox("Saved - Guardado")
            End If
        Catch
            ' Same exception path as the slot 2 save: any failure, including one in Save, ends
            ' here.
            MsgBox("Could not save." & vbCr & vbCr & "No se pudo guardar.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Slot 3 counterpart of the slot 2 load, with the same skip rules. Setting N goes only to
    ''' control N, and a failure stops silently, keeping what was already applied.
    ''' </summary>
    Private Sub LoadCreationRbtn3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LoadCreationRbtn3.Click
        Try
            If CreationRbtn3.Checked = True Then
                ' Nothing or empty stored texts compare equal to "" and are skipped, so the
                ' control's current text survives.
                If (My.Settings.CollageTxtC3T1 = "" = False) Then CreateText1.Text1.Text = My.Settings.CollageTxtC3T1
                If (My.Settings.CollageTxtC3T2 = "" = False) Then CreateText2.Text1.Text = My.Settings.CollageTxtC3T2
                If (My.Settings.CollageTxtC3T3 = "" = False) Then CreateText3.Text1.Text = My.Settings.CollageTxtC3T3
                If (My.Settings.CollageTxtC3T4 = "" = False) Then CreateText4.Text1.Text = My.Settings.CollageTxtC3T4
                If (My.Settings.CollageTxtC3T5 = "" = False) Then CreateText5.Text1.Text = My.Settings.CollageTxtC3T5
                If (My.Settings.CollageTxtC3T6 = "" = False) Then CreateText6.Text1.Text = My.Settings.CollageTxtC3T6
                If (My.Settings.CollageTxtC3T7 = "" = False) Then CreateText7.Text1.Text = My.Settings.CollageTxtC3T7
                If (My.Settings.CollageTxtC3T8 = "" = False) Then CreateText8.Text1.Text = My.Settings.CollageTxtC3T8
                ' Example: a stored (30, 0) passes on X and moves the control. A never-saved (0,
                ' 0) leaves it where it is.
                If ((My.Settings.CollageTxtC3P1.X > 0) Or (My.Settings.CollageTxtC3P1.Y > 0)) Then CreateText1.Location = My.Settings.CollageTxtC3P1
                If ((My.Settings.CollageTxtC3P2.X > 0) Or (My.Settings.CollageTxtC3P2.Y > 0)) Then CreateText2.Location = My.Settings.CollageTxtC3P2
                If ((My.Settings.CollageTxtC3P3.X > 0) Or (My.Settings.CollageTxtC3P3.Y > 0)) Then CreateText3.Location = My.Settings.CollageTxtC3P3
                If ((My.Settings.CollageTxtC3P4.X > 0) Or (My.Settings.CollageTxtC3P4.Y > 0)) Then CreateText4.Location = My.Settings.CollageTxtC3P4
                If ((My.Settings.CollageTxtC3P5.X > 0) Or (My.Settings.CollageTxtC3P5.Y > 0)) Then CreateText5.Location = My.Settings.CollageTxtC3P5
                If ((My.Settings.CollageTxtC3P6.X > 0) Or (My.Settings.CollageTxtC3P6.Y > 0)) Then CreateText6.Location = My.Settings.CollageTxtC3P6
                If ((My.Settings.CollageTxtC3P7.X > 0) Or (My.Settings.CollageTxtC3P7.Y > 0)) Then CreateText7.Location = My.Settings.CollageTxtC3P7
                If ((My.Settings.CollageTxtC3P8.X > 0) Or (My.Settings.CollageTxtC3P8.Y > 0)) Then CreateText8.Location = My.Settings.CollageTxtC3P8
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Slot 3 counterpart of the slot 2 reset. It clears the stored texts, and it moves and stores
    ''' every control at (25, 300) before persisting.
    ''' </summary>
    Private Sub ResetCreationRbtn3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResetCreationRbtn3.Click
        Try
            If CreationRbtn3.Checked = True Then
                ' Nothing here makes the slot 3 load skip these texts later.
                My.Settings.CollageTxtC3T1 = Nothing
                My.Settings.CollageTxtC3T2 = Nothing
                My.Settings.CollageTxtC3T3 = Nothing
                My.Settings.CollageTxtC3T4 = Nothing
                My.Settings.CollageTxtC3T5 = Nothing
                My.Settings.CollageTxtC3T6 = Nothing
                My.Settings.CollageTxtC3T7 = Nothing
                My.Settings.CollageTxtC3T8 = Nothing
                ' The move comes before the store, so the saved point is exactly the one on
                ' screen.
                CreateText1.Location = New Point(25, 300)
                My.Settings.CollageTxtC3P1 = CreateText1.Location
                CreateText2.Location = New Point(25, 300)
                My.Settings.CollageTxtC3P2 = CreateText2.Location
                CreateText3.Location = New Point(25, 300)
                My.Settings.CollageTxtC3P3 = CreateText3.Location
                CreateText4.Location = New Point(25, 300)
                My.Settings.CollageTxtC3P4 = CreateText4.Location
                CreateText5.Location = New Point(25, 300)
                My.Settings.CollageTxtC3P5 = CreateText5.Location
                CreateText6.Location = New Point(25, 300)
                My.Settings.CollageTxtC3P6 = CreateText6.Location
                CreateText7.Location = New Point(25, 300)
                My.Settings.CollageTxtC3P7 = CreateText7.Location
                CreateText8.Location = New Point(25, 300)
                My.Settings.CollageTxtC3P8 = CreateText8.Location
                'Save it
                ' Save user settings - current values. 
                My.Settings.Save()
                ' Only reached after Save succeeds. Failures are swallowed silently by the empty
                ' Catch.
                MsgBox("Resetted - Reseteado")
            End If
        Catch
        End Try

    End Sub

End Class

' Saves and restores the text and screen position of the eight text controls CreateText1 to
' CreateText8 for collage slots 8, 9 and 10, and resets slots 8 and 9, each slot keeping its own
' sixteen My.Settings entries (eight strings, eight points). Each button handler acts only when
' the radio button for its slot is checked, so the radio buttons choose the slot and the Save,
' Load and Reset buttons choose the action. Save and Reset assign the settings and then call
' My.Settings.Save so the values persist across runs, while Load only reads them back into the
' controls. Every slot uses the same eight controls, so loading one slot replaces what another
' slot put on screen. Option Compare Text makes the string comparisons in this file
' case-insensitive.
Option Compare Text
Option Explicit On
Partial Public Class CollagesSavedTexts
    Inherits System.Windows.Forms.Form

#Region "Creation: 8 Radio Button"

    ''' <summary>
    ''' Copies the current text and location of all eight controls into the slot 8 settings and
    ''' persists them. When CreationRbtn8 is not checked the click does nothing and shows no
    ''' message.
    ''' </summary>
    Private Sub SaveCreationRbtn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveCreationRbtn8.Click
        ' Any exception ends the handler in the Catch, which says the slot could not be saved.
        ' Settings assigned before it stay in memory, but Save is not reached, so they are not
        ' persisted.
        Try
            If CType(CreationRbtn8.Checked, Boolean) = True Then

                ' Texts are stored as they are, empty strings included. The slot 8 Load handler
                ' later skips empty strings, so a box saved empty here leaves the on-screen text
                ' unchanged when the slot is loaded.
                Dim CollageTxtC8T1 As String = CreateText1.Text1.Text
                Dim CollageTxtC8T2 As String = CreateText2.Text1.Text
                Dim CollageTxtC8T3 As String = CreateText3.Text1.Text
                Dim CollageTxtC8T4 As String = CreateText4.Text1.Text
                Dim CollageTxtC8T5 As String = CreateText5.Text1.Text
                Dim CollageTxtC8T6 As String = CreateText6.Text1.Text
                Dim CollageTxtC8T7 As String = CreateText7.Text1.Text
                Dim CollageTxtC8T8 As String = CreateText8.Text1.Text

                My.Settings.CollageTxtC8T1 = CollageTxtC8T1
                My.Settings.CollageTxtC8T2 = CollageTxtC8T2
                My.Settings.CollageTxtC8T3 = CollageTxtC8T3
                My.Settings.CollageTxtC8T4 = CollageTxtC8T4
                My.Settings.CollageTxtC8T5 = CollageTxtC8T5
                My.Settings.CollageTxtC8T6 = CollageTxtC8T6
                My.Settings.CollageTxtC8T7 = CollageTxtC8T7
                My.Settings.CollageTxtC8T8 = CollageTxtC8T8

                ' Location is a Point structure, so each local holds a copy of the coordinates at
                ' the moment of the click, and moving a control afterwards does not change what is
                ' stored.
                Dim CollageTxtC8P1 As Point = CreateText1.Location
                Dim CollageTxtC8P2 As Point = CreateText2.Location
                Dim CollageTxtC8P3 As Point = CreateText3.Location
                Dim CollageTxtC8P4 As Point = CreateText4.Location
                Dim CollageTxtC8P5 As Point = CreateText5.Location
                Dim CollageTxtC8P6 As Point = CreateText6.Location
                Dim CollageTxtC8P7 As Point = CreateText7.Location
                Dim CollageTxtC8P8 As Point = CreateText8.Location

                My.Settings.CollageTxtC8P1 = CollageTxtC8P1
                My.Settings.CollageTxtC8P2 = CollageTxtC8P2
                My.Settings.CollageTxtC8P3 = CollageTxtC8P3
                My.Settings.CollageTxtC8P4 = CollageTxtC8P4
                My.Settings.CollageTxtC8P5 = CollageTxtC8P5
                My.Settings.CollageTxtC8P6 = CollageTxtC8P6
                My.Settings.CollageTxtC8P7 = CollageTxtC8P7
                My.Settings.CollageTxtC8P8 = CollageTxtC8P8
                ' One Save call after all sixteen assignments writes them together. Until it runs,
                ' the new values exist only in memory.
                My.Settings.Save()
                MsgBox("Saved - Guardado")
            End If
        Catch ex As Exception
            MsgBox("Could not save." & vbCr & vbCr & "No se pudo guardar.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Restores slot 8 into the controls, but unlike slots 9 and 10 it skips stored values that
    ''' look unset, so a partly empty slot only overwrites the controls it has data for. Any
    ''' exception ends the handler without a message.
    ''' </summary>
    Private Sub LoadCreationRbtn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadCreationRbtn8.Click
        Try
            If CType(CreationRbtn8.Checked, Boolean) = True Then
                ' A text is applied only when the stored string is not empty. In Visual Basic a
                ' Nothing string compares equal to "", so the Nothing written by Reset also counts
                ' as empty and the box keeps its current text.
                If My.Settings.CollageTxtC8T1 <> "" Or My.Settings.CollageTxtC8T1 <> "" Then _
                CreateText1.Text1.Text = My.Settings.CollageTxtC8T1
                If My.Settings.CollageTxtC8T2 <> "" Or My.Settings.CollageTxtC8T2 <> "" Then _
                CreateText2.Text1.Text = My.Settings.CollageTxtC8T2
                If My.Settings.CollageTxtC8T3 <> "" Or My.Settings.CollageTxtC8T3 <> "" Then _
                CreateText3.Text1.Text = My.Settings.CollageTxtC8T3
                If My.Settings.CollageTxtC8T4 <> "" Or My.Settings.CollageTxtC8T4 <> "" Then _
                CreateText4.Text1.Text = My.Settings.CollageTxtC8T4
                If My.Settings.CollageTxtC8T5 <> "" Or My.Settings.CollageTxtC8T5 <> "" Then _
                CreateText5.Text1.Text = My.Settings.CollageTxtC8T5
                If My.Settings.CollageTxtC8T6 <> "" Or My.Settings.CollageTxtC8T6 <> "" Then _
                CreateText6.Text1.Text = My.Settings.CollageTxtC8T6
                If My.Settings.CollageTxtC8T7 <> "" Or My.Settings.CollageTxtC8T7 <> "" Then _
                CreateText7.Text1.Text = My.Settings.CollageTxtC8T7
                If My.Settings.CollageTxtC8T8 <> "" Or My.Settings.CollageTxtC8T8 <> "" Then _
                CreateText8.Text1.Text = My.Settings.CollageTxtC8T8

                ' A position is applied only if X or Y is positive. For example (0,0) is skipped
                ' and the control stays put, (0,12) and (40,0) are applied, (-5,30) is applied
                ' because Y is positive, and (-5,-3) is skipped.
                If My.Settings.CollageTxtC8P1.X > 0 Or My.Settings.CollageTxtC8P1.Y > 0 Then _
                CreateText1.Location = My.Settings.CollageTxtC8P1
                If My.Settings.CollageTxtC8P2.X > 0 Or My.Settings.CollageTxtC8P2.Y > 0 Then _
                CreateText2.Location = My.Settings.CollageTxtC8P2
                If My.Settings.CollageTxtC8P3.X > 0 Or My.Settings.CollageTxtC8P3.Y > 0 Then _
                CreateText3.Location = My.Settings.CollageTxtC8P3
                If My.Settings.CollageTxtC8P4.X > 0 Or My.Settings.CollageTxtC8P4.Y > 0 Then _
                CreateText4.Location = My.Settings.CollageTxtC8P4
                If My.Settings.CollageTxtC8P5.X > 0 Or My.Settings.CollageTxtC8P5.Y > 0 Then _
                CreateText5.Location = My.Settings.CollageTxtC8P5
                If My.Settings.CollageTxtC8P6.X > 0 Or My.Settings.CollageTxtC8P6.Y > 0 Then _
                CreateText6.Location = My.Settings.CollageTxtC8P6
                If My.Settings.CollageTxtC8P7.X > 0 Or My.Settings.CollageTxtC8P7.Y > 0 Then _
                CreateText7.Location = My.Settings.CollageTxtC8P7
                If My.Settings.CollageTxtC8P8.X > 0 Or My.Settings.CollageTxtC8P8.Y > 0 Then _
                CreateText8.Location = My.Settings.CollageTxtC8P8
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Clears the slot 8 texts, moves all eight controls to the same spot (25, 300), stores that
    ''' spot for the slot and then persists. The text boxes keep their current text on screen; only
    ''' the stored strings are cleared.
    ''' </summary>
    Private Sub ResetCreationRbtn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetCreationRbtn8.Click
        Try
            If CType(CreationRbtn8.Checked, Boolean) = True Then
                ' The stored texts become Nothing. A later Load of slot 8 treats Nothing as empty
                ' and leaves the boxes as they are.
                My.Settings.CollageTxtC8T1 = Nothing
                My.Settings.CollageTxtC8T2 = Nothing
                My.Settings.CollageTxtC8T3 = Nothing
                My.Settings.CollageTxtC8T4 = Nothing
                My.Settings.CollageTxtC8T5 = Nothing
                My.Settings.CollageTxtC8T6 = Nothing
                My.Settings.CollageTxtC8T7 = Nothing
                My.Settings.CollageTxtC8T8 = Nothing

                ' Each control is moved first and its Location is then read back, so the stored
                ' point is the one the control actually took, stacking all eight at (25, 300).
                ' Because X is 25, a later Load of slot 8 passes its X > 0 check and applies this
                ' point.
                CreateText1.Location = New Point(25, 300)
                My.Settings.CollageTxtC8P1 = CreateText1.Location
                CreateText2.Location = New Point(25, 300)
                My.Settings.CollageTxtC8P2 = CreateText2.Location
                CreateText3.Location = New Point(25, 300)
                My.Settings.CollageTxtC8P3 = CreateText3.Location
                CreateText4.Location = New Point(25, 300)
                My.Settings.CollageTxtC8P4 = CreateText4.Location
                CreateText5.Location = New Point(25, 300)
                My.Settings.CollageTxtC8P5 = CreateText5.Location
                CreateText6.Location = New Point(25, 300)
                My.Settings.CollageTxtC8P6 = CreateText6.Location
                CreateText7.Location = New Point(25, 300)
                My.Settings.CollageTxtC8P7 = CreateText7.Location
                CreateText8.Location = New Point(25, 300)
                My.Settings.CollageTxtC8P8 = CreateText8.Location

                ' Persists the cleared slot. The message appears only if every step above
                ' succeeded, because any exception jumps to the empty Catch.
                My.Settings.Save()
                MsgBox("Resetted - Reseteado")

            End If
        Catch
        End Try
    End Sub

#End Region

#Region "Creation: 9 Radio Button"

    ''' <summary>
    ''' Does the same capture as slot 8, into the slot 9 settings.
    ''' </summary>
    Private Sub SaveCreationRbtn9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveCreationRbtn9.Click
        ' A failure here is swallowed by the empty Catch, so the user sees neither the saved
        ' message nor an error. Settings assigned before the failure stay in memory but are not
        ' persisted by this handler.
        Try
            If CType(CreationRbtn9.Checked, Boolean) = True Then

                Dim CollageTxtC9T1 As String = CreateText1.Text1.Text
                Dim CollageTxtC9T2 As String = CreateText2.Text1.Text
                Dim CollageTxtC9T3 As String = CreateText3.Text1.Text
                Dim CollageTxtC9T4 As String = CreateText4.Text1.Text
                Dim CollageTxtC9T5 As String = CreateText5.Text1.Text
                Dim CollageTxtC9T6 As String = CreateText6.Text1.Text
                Dim CollageTxtC9T7 As String = CreateText7.Text1.Text
                Dim CollageTxtC9T8 As String = CreateText8.Text1.Text

                My.Settings.CollageTxtC9T1 = CollageTxtC9T1
                My.Settings.CollageTxtC9T2 = CollageTxtC9T2
                My.Settings.CollageTxtC9T3 = CollageTxtC9T3
                My.Settings.CollageTxtC9T4 = CollageTxtC9T4
                My.Settings.CollageTxtC9T5 = CollageTxtC9T5
                My.Settings.CollageTxtC9T6 = CollageTxtC9T6
                My.Settings.CollageTxtC9T7 = CollageTxtC9T7
                My.Settings.CollageTxtC9T8 = CollageTxtC9T8

                Dim CollageTxtC9P1 As Point = CreateText1.Location
                Dim CollageTxtC9P2 As Point = CreateText2.Location
                Dim CollageTxtC9P3 As Point = CreateText3.Location
                Dim CollageTxtC9P4 As Point = CreateText4.Location
                Dim CollageTxtC9P5 As Point = CreateText5.Location
                Dim CollageTxtC9P6 As Point = CreateText6.Location
                Dim CollageTxtC9P7 As Point = CreateText7.Location
                Dim CollageTxtC9P8 As Point = CreateText8.Location

                My.Settings.CollageTxtC9P1 = CollageTxtC9P1
                My.Settings.CollageTxtC9P2 = CollageTxtC9P2
                My.Settings.CollageTxtC9P3 = CollageTxtC9P3
                My.Settings.CollageTxtC9P4 = CollageTxtC9P4
                My.Settings.CollageTxtC9P5 = CollageTxtC9P5
                My.Settings.CollageTxtC9P6 = CollageTxtC9P6
                My.Settings.CollageTxtC9P7 = CollageTxtC9P7
                My.Settings.CollageTxtC9P8 = CollageTxtC9P8
                ' Runs only if every one of the sixteen assignments above succeeded. Any exception
                ' skips it.
                My.Settings.Save()
                MsgBox("Saved - Guardado")
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Restores slot 9 with no checks, so every stored value replaces the control's current one.
    ''' Empty strings blank the boxes, and a stored point of (0,0) moves a control to (0,0) in its
    ''' container.
    ''' </summary>
    Private Sub LoadCreationRbtn9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadCreationRbtn9.Click
        Try
            If CType(CreationRbtn9.Checked, Boolean) = True Then
                ' If an assignment throws, the empty Catch ends the handler at that point, and the
                ' remaining texts and all the positions keep their current values.
                CreateText1.Text1.Text = My.Settings.CollageTxtC9T1
                CreateText2.Text1.Text = My.Settings.CollageTxtC9T2
                CreateText3.Text1.Text = My.Settings.CollageTxtC9T3
                CreateText4.Text1.Text = My.Settings.CollageTxtC9T4
                CreateText5.Text1.Text = My.Settings.CollageTxtC9T5
                CreateText6.Text1.Text = My.Settings.CollageTxtC9T6
                CreateText7.Text1.Text = My.Settings.CollageTxtC9T7
                CreateText8.Text1.Text = My.Settings.CollageTxtC9T8

                ' Positions are applied after the texts, so a failure in the text block leaves
                ' every control where it was.
                CreateText1.Location = My.Settings.CollageTxtC9P1
                CreateText2.Location = My.Settings.CollageTxtC9P2
                CreateText3.Location = My.Settings.CollageTxtC9P3
                CreateText4.Location = My.Settings.CollageTxtC9P4
                CreateText5.Location = My.Settings.CollageTxtC9P5
                CreateText6.Location = My.Settings.CollageTxtC9P6
                CreateText7.Location = My.Settings.CollageTxtC9P7
                CreateText8.Location = My.Settings.CollageTxtC9P8
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Does the same reset as slot 8, applied to the slot 9 settings: stored texts become Nothing,
    ''' and every control and its stored point go to (25, 300). A later Load of slot 9 assigns those
    ''' Nothing values to the boxes directly instead of skipping them.
    ''' </summary>
    Private Sub ResetCreationRbtn9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetCreationRbtn9.Click
        Try
            If CType(CreationRbtn9.Checked, Boolean) = True Then
                My.Settings.CollageTxtC9T1 = Nothing
                My.Settings.CollageTxtC9T2 = Nothing
                My.Settings.CollageTxtC9T3 = Nothing
                My.Settings.CollageTxtC9T4 = Nothing
                My.Settings.CollageTxtC9T5 = Nothing
                My.Settings.CollageTxtC9T6 = Nothing
                My.Settings.CollageTxtC9T7 = Nothing
                My.Settings.CollageTxtC9T8 = Nothing

                ' All eight controls land on the same point, so after a reset they overlap until
                ' moved.
                CreateText1.Location = New Point(25, 300)
                My.Settings.CollageTxtC9P1 = CreateText1.Location
                CreateText2.Location = New Point(25, 300)
                My.Settings.CollageTxtC9P2 = CreateText2.Location
                CreateText3.Location = New Point(25, 300)
                My.Settings.CollageTxtC9P3 = CreateText3.Location
                CreateText4.Location = New Point(25, 300)
                My.Settings.CollageTxtC9P4 = CreateText4.Location
                CreateText5.Location = New Point(25, 300)
                My.Settings.CollageTxtC9P5 = CreateText5.Location
                CreateText6.Location = New Point(25, 300)
                My.Settings.CollageTxtC9P6 = CreateText6.Location
                CreateText7.Location = New Point(25, 300)
                My.Settings.CollageTxtC9P7 = CreateText7.Location
                CreateText8.Location = New Point(25, 300)
                My.Settings.CollageTxtC9P8 = CreateText8.Location

                ' Runs only once all sixteen settings are set. Any exception before this point
                ' leaves the persisted slot unchanged.
                My.Settings.Save()
                MsgBox("Resetted - Reseteado")

            End If
        Catch
        End Try
    End Sub

#End Region

#Region "Creation: 10 Radio Button"

    ''' <summary>
    ''' Captures the eight texts and positions into the slot 10 settings when CreationRbtn10 is
    ''' checked. As in slot 9, errors are swallowed without a message.
    ''' </summary>
    Private Sub SaveCreationRbtn10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveCreationRbtn10.Click
        Try
            If CType(CreationRbtn10.Checked, Boolean) = True Then

                Dim CollageTxtC10T1 As String = CreateText1.Text1.Text
                Dim CollageTxtC10T2 As String = CreateText2.Text1.Text
                Dim CollageTxtC10T3 As String = CreateText3.Text1.Text
                Dim CollageTxtC10T4 As String = CreateText4.Text1.Text
                Dim CollageTxtC10T5 As String = CreateText5.Text1.Text
                Dim CollageTxtC10T6 As String = CreateText6.Text1.Text
                Dim CollageTxtC10T7 As String = CreateText7.Text1.Text
                Dim CollageTxtC10T8 As String = CreateText8.Text1.Text

                My.Settings.CollageTxtC10T1 = CollageTxtC10T1
                My.Settings.CollageTxtC10T2 = CollageTxtC10T2
                My.Settings.CollageTxtC10T3 = CollageTxtC10T3
                My.Settings.CollageTxtC10T4 = CollageTxtC10T4
                My.Settings.CollageTxtC10T5 = CollageTxtC10T5
                My.Settings.CollageTxtC10T6 = CollageTxtC10T6
                My.Settings.CollageTxtC10T7 = CollageTxtC10T7
                My.Settings.CollageTxtC10T8 = CollageTxtC10T8

                ' Each Point is copied here, so later moves of the controls do not affect the
                ' values assigned below.
                Dim CollageTxtC10P1 As Point = CreateText1.Location
                Dim CollageTxtC10P2 As Point = CreateText2.Location
                Dim CollageTxtC10P3 As Point = CreateText3.Location
                Dim CollageTxtC10P4 As Point = CreateText4.Location
                Dim CollageTxtC10P5 As Point = CreateText5.Location
                Dim CollageTxtC10P6 As Point = CreateText6.Location
                Dim CollageTxtC10P7 As Point = CreateText7.Location
                Dim CollageTxtC10P8 As Point = CreateText8.Location

                My.Settings.CollageTxtC10P1 = CollageTxtC10P1
                My.Settings.CollageTxtC10P2 = CollageTxtC10P2
                My.Settings.CollageTxtC10P3 = CollageTxtC10P3
                My.Settings.CollageTxtC10P4 = CollageTxtC10P4
                My.Settings.CollageTxtC10P5 = CollageTxtC10P5
                My.Settings.CollageTxtC10P6 = CollageTxtC10P6
                My.Settings.CollageTxtC10P7 = CollageTxtC10P7
                My.Settings.CollageTxtC10P8 = CollageTxtC10P8
                ' A single Save for all sixteen slot 10 settings. The confirmation message shows
                ' only if this call returns without throwing.
                My.Settings.Save()
                MsgBox("Saved - Guardado")
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Restores slot 10 without checks, like slot 9, so every text and position is overwritten from
    ''' the slot 10 settings, including empty strings and (0,0) points.
    ''' </summary>
    Private Sub LoadCreationRbtn10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadCreationRbtn10.Click
        Try
            If CType(CreationRbtn10.Checked, Boolean) = True Then
                ' Texts are assigned first. A throw here stops the handler before any control is
                ' moved.
                CreateText1.Text1.Text = My.Settings.CollageTxtC10T1
                CreateText2.Text1.Text = My.Settings.CollageTxtC10T2
                CreateText3.Text1.Text = My.Settings.CollageTxtC10T3
                CreateText4.Text1.Text = My.Settings.CollageTxtC10T4
                CreateText5.Text1.Text = My.Settings.CollageTxtC10T5
                CreateText6.Text1.Text = My.Settings.CollageTxtC10T6
                CreateText7.Text1.Text = My.Settings.CollageTxtC10T7
                CreateText8.Text1.Text = My.Settings.CollageTxtC10T8

                ' A slot that was never saved supplies whatever its settings hold by default. Each
                ' control is moved there without the positive-coordinate check that slot 8 uses.
                CreateText1.Location = My.Settings.CollageTxtC10P1
                CreateText2.Location = My.Settings.CollageTxtC10P2
                CreateText3.Location = My.Settings.CollageTxtC10P3
                CreateText4.Location = My.Settings.CollageTxtC10P4
                CreateText5.Location = My.Settings.CollageTxtC10P5
                CreateText6.Location = My.Settings.CollageTxtC10P6
                CreateText7.Location = My.Settings.CollageTxtC10P7
                CreateText8.Location = My.Settings.CollageTxtC10P8
            End If
        Catch
        End Try
    End Sub

#End Region


End Class

' Stores and restores two named layouts, slots 6 and 7, for the same eight on-screen text boxes,
' CreateText1 through CreateText8, using application settings as the store. Each slot has a save,
' load and reset handler, and every handler does nothing unless that slot's radio button is
' checked. Save copies each box's text and location into the slot's keys and writes them to disk.
' Load copies them back but skips empty texts and positions with no positive coordinate. Reset
' clears the slot's stored texts and parks every box at (25, 300). Because both slots drive the
' same controls, loading one slot overwrites whatever the other slot put on screen.
Option Compare Text
Option Explicit On
Imports System

Partial Public Class CollagesSavedTexts
    Inherits System.Windows.Forms.Form

#Region "Interface - Collage Text"

#Region "Collage 6"

    ''' <summary>
    ''' Snapshots slot 6 by reading the text and location of all eight boxes, writing them to the C6
    ''' settings keys, then persisting. A box with empty text is stored as an empty string, which
    ''' the load handler later treats as nothing to restore.
    ''' </summary>
    Private Sub SaveCreationRbtn6_Click(sender As Object, e As EventArgs) Handles SaveCreationRbtn6.Click
        Try
            ' Acts only when slot 6 is selected; with another slot checked, the click does nothing
            ' and shows no message.
            If CreationRbtn6.Checked = True Then
                ' Each box's text is read through its Text1 child, and only that text and the
                ' outer control's Location are captured.
                Dim C6T1 As String = CreateText1.Text1.Text
                Dim C6T2 As String = CreateText2.Text1.Text
                Dim C6T3 As String = CreateText3.Text1.Text
                Dim C6T4 As String = CreateText4.Text1.Text
                Dim C6T5 As String = CreateText5.Text1.Text
                Dim C6T6 As String = CreateText6.Text1.Text
                Dim C6T7 As String = CreateText7.Text1.Text
                Dim C6T8 As String = CreateText8.Text1.Text

                My.Settings.CollageTxtC6T1 = C6T1
                My.Settings.CollageTxtC6T2 = C6T2
                My.Settings.CollageTxtC6T3 = C6T3
                My.Settings.CollageTxtC6T4 = C6T4
                My.Settings.CollageTxtC6T5 = C6T5
                My.Settings.CollageTxtC6T6 = C6T6
                My.Settings.CollageTxtC6T7 = C6T7
                My.Settings.CollageTxtC6T8 = C6T8


                ' Location is relative to each box's parent container and is stored as a plain
                ' Point value.
                Dim C6P1 As Point = CreateText1.Location
                Dim C6P2 As Point = CreateText2.Location
                Dim C6P3 As Point = CreateText3.Location
                Dim C6P4 As Point = CreateText4.Location
                Dim C6P5 As Point = CreateText5.Location
                Dim C6P6 As Point = CreateText6.Location
                Dim C6P7 As Point = CreateText7.Location
                Dim C6P8 As Point = CreateText8.Location

                My.Settings.CollageTxtC6P1 = C6P1
                My.Settings.CollageTxtC6P2 = C6P2
                My.Settings.CollageTxtC6P3 = C6P3
                My.Settings.CollageTxtC6P4 = C6P4
                My.Settings.CollageTxtC6P5 = C6P5
                My.Settings.CollageTxtC6P6 = C6P6
                My.Settings.CollageTxtC6P7 = C6P7
                My.Settings.CollageTxtC6P8 = C6P8

                ' Without this call the assignments above last only in memory for the current run;
                ' Save writes the user settings so the layout survives a restart.
                My.Settings.Save()
                MsgBox("Saved - Guardado")
            End If
        Catch
            ' Any exception while reading controls or assigning settings lands here. If it happens
            ' partway, some keys may already hold new values in memory, but they are not written
            ' by this handler.
            MsgBox("Could not save." & vbCr & vbCr & "No se pudo guardar.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub
    ''' <summary>
    ''' Restores slot 6 onto the eight boxes field by field, so a stored value replaces the
    ''' on-screen one only when it passes its test. Errors are swallowed without a message, so a
    ''' failure midway leaves earlier boxes updated and later ones untouched.
    ''' </summary>
    Private Sub LoadCreationRbtn6_Click(sender As Object, e As EventArgs) Handles LoadCreationRbtn6.Click
        Try
            If CreationRbtn6.Checked = True Then
                ' The test passes for any non-empty string. A key cleared by reset holds Nothing,
                ' which VB string comparison treats as equal to "", so after a reset no text is
                ' restored and the box keeps its current text.
                If My.Settings.CollageTxtC6T1 <> "" Or My.Settings.CollageTxtC6T1 <> "" Then
                    CreateText1.Text1.Text = My.Settings.CollageTxtC6T1
                End If
                If My.Settings.CollageTxtC6T2 <> "" Or My.Settings.CollageTxtC6T2 <> "" Then
                    CreateText2.Text1.Text = My.Settings.CollageTxtC6T2
                End If
                If My.Settings.CollageTxtC6T3 <> "" Or My.Settings.CollageTxtC6T3 <> "" Then
                    CreateText3.Text1.Text = My.Settings.CollageTxtC6T3
                End If
                If My.Settings.CollageTxtC6T4 <> "" Or My.Settings.CollageTxtC6T4 <> "" Then
                    CreateText4.Text1.Text = My.Settings.CollageTxtC6T4
                End If
                If My.Settings.CollageTxtC6T5 <> "" Or My.Settings.CollageTxtC6T5 <> "" Then
                    CreateText5.Text1.Text = My.Settings.CollageTxtC6T5
                End If
                If My.Settings.CollageTxtC6T6 <> "" Or My.Settings.CollageTxtC6T6 <> "" Then
                    CreateText6.Text1.Text = My.Settings.CollageTxtC6T6
                End If
                If My.Settings.CollageTxtC6T7 <> "" Or My.Settings.CollageTxtC6T7 <> "" Then
                    CreateText7.Text1.Text = My.Settings.CollageTxtC6T7
                End If
                If My.Settings.CollageTxtC6T8 <> "" Or My.Settings.CollageTxtC6T8 <> "" Then
                    CreateText8.Text1.Text = My.Settings.CollageTxtC6T8
                End If


                ' A position is applied when either coordinate is positive: (0, 300) is applied
                ' because Y is 300, while the default (0, 0) or a point like (-5, -10) is skipped,
                ' leaving the box where it is. A box saved exactly at (0, 0) therefore cannot be
                ' restored there.
                If My.Settings.CollageTxtC6P1.X > 0 Or My.Settings.CollageTxtC6P1.Y > 0 Then
                    CreateText1.Location = My.Settings.CollageTxtC6P1
                End If
                If My.Settings.CollageTxtC6P2.X > 0 Or My.Settings.CollageTxtC6P2.Y > 0 Then
                    CreateText2.Location = My.Settings.CollageTxtC6P2
                End If
                If My.Settings.CollageTxtC6P3.X > 0 Or My.Settings.CollageTxtC6P3.Y > 0 Then
                    CreateText3.Location = My.Settings.CollageTxtC6P3
                End If
                If My.Settings.CollageTxtC6P4.X > 0 Or My.Settings.CollageTxtC6P4.Y > 0 Then
                    CreateText4.Location = My.Settings.CollageTxtC6P4
                End If
                If My.Settings.CollageTxtC6P5.X > 0 Or My.Settings.CollageTxtC6P5.Y > 0 Then
                    CreateText5.Location = My.Settings.CollageTxtC6P5
                End If
                If My.Settings.CollageTxtC6P6.X > 0 Or My.Settings.CollageTxtC6P6.Y > 0 Then
                    CreateText6.Location = My.Settings.CollageTxtC6P6
                End If
                If My.Settings.CollageTxtC6P7.X > 0 Or My.Settings.CollageTxtC6P7.Y > 0 Then
                    CreateText7.Location = My.Settings.CollageTxtC6P7
                End If
                If My.Settings.CollageTxtC6P8.X > 0 Or My.Settings.CollageTxtC6P8.Y > 0 Then
                    CreateText8.Location = My.Settings.CollageTxtC6P8
                End If

            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Clears slot 6 by wiping its stored texts, moving all eight boxes to one shared spot and
    ''' saving that spot as each box's position. The text shown in the boxes is not cleared here,
    ''' only the stored copy, and exceptions are swallowed silently.
    ''' </summary>
    Private Sub ResetCreationRbtn6_Click(sender As Object, e As EventArgs) Handles ResetCreationRbtn6.Click
        Try
            If CreationRbtn6.Checked = True Then
                ' The load handler's <> "" test treats Nothing and an empty string the same, so
                ' either value leaves the box text untouched on the next load.
                My.Settings.CollageTxtC6T1 = Nothing
                My.Settings.CollageTxtC6T2 = Nothing
                My.Settings.CollageTxtC6T3 = Nothing
                My.Settings.CollageTxtC6T4 = Nothing
                My.Settings.CollageTxtC6T5 = Nothing
                My.Settings.CollageTxtC6T6 = Nothing
                My.Settings.CollageTxtC6T7 = Nothing
                My.Settings.CollageTxtC6T8 = Nothing


                ' Every box lands on the same point, so after a reset the boxes stack on top of
                ' each other. Setting the location first and then reading it back keeps the stored
                ' value equal to what is on screen; because 25 > 0, a later load moves boxes back
                ' to (25, 300) rather than skipping them.
                CreateText1.Location = New Point(25, 300)
                My.Settings.CollageTxtC6P1 = CreateText1.Location
                CreateText2.Location = New Point(25, 300)
                My.Settings.CollageTxtC6P2 = CreateText2.Location
                CreateText3.Location = New Point(25, 300)
                My.Settings.CollageTxtC6P3 = CreateText3.Location
                CreateText4.Location = New Point(25, 300)
                My.Settings.CollageTxtC6P4 = CreateText4.Location
                CreateText5.Location = New Point(25, 300)
                My.Settings.CollageTxtC6P5 = CreateText5.Location
                CreateText6.Location = New Point(25, 300)
                My.Settings.CollageTxtC6P6 = CreateText6.Location
                CreateText7.Location = New Point(25, 300)
                My.Settings.CollageTxtC6P7 = CreateText7.Location
                CreateText8.Location = New Point(25, 300)
                My.Settings.CollageTxtC6P8 = CreateText8.Location


                ' Persists the cleared texts and reset positions together; the confirmation below
                ' appears only if nothing before it threw.
                My.Settings.Save()

                MsgBox("Resetted - Reseteado")
            End If
        Catch
        End Try
    End Sub
#End Region

#Region "Collage 7"
    ''' <summary>
    ''' Runs the same steps as slot 6 but writes to the C7 keys. Since both slots read the same
    ''' eight controls, saving here records whatever layout is on screen, including one just loaded
    ''' from slot 6.
    ''' </summary>
    Private Sub SaveCreationRbtn7_Click(sender As Object, e As EventArgs) Handles SaveCreationRbtn7.Click
        Try
            ' Guarded by slot 7's own radio button, independent of the slot 6 handlers, which
            ' check CreationRbtn6.
            If CreationRbtn7.Checked = True Then
                Dim C7T1 As String = CreateText1.Text1.Text
                Dim C7T2 As String = CreateText2.Text1.Text
                Dim C7T3 As String = CreateText3.Text1.Text
                Dim C7T4 As String = CreateText4.Text1.Text
                Dim C7T5 As String = CreateText5.Text1.Text
                Dim C7T6 As String = CreateText6.Text1.Text
                Dim C7T7 As String = CreateText7.Text1.Text
                Dim C7T8 As String = CreateText8.Text1.Text

                My.Settings.CollageTxtC7T1 = C7T1
                My.Settings.CollageTxtC7T2 = C7T2
                My.Settings.CollageTxtC7T3 = C7T3
                My.Settings.CollageTxtC7T4 = C7T4
                My.Settings.CollageTxtC7T5 = C7T5
                My.Settings.CollageTxtC7T6 = C7T6
                My.Settings.CollageTxtC7T7 = C7T7
                My.Settings.CollageTxtC7T8 = C7T8


                Dim C7P1 As Point = CreateText1.Location
                Dim C7P2 As Point = CreateText2.Location
                Dim C7P3 As Point = CreateText3.Location
                Dim C7P4 As Point = CreateText4.Location
                Dim C7P5 As Point = CreateText5.Location
                Dim C7P6 As Point = CreateText6.Location
                Dim C7P7 As Point = CreateText7.Location
                Dim C7P8 As Point = CreateText8.Location

                My.Settings.CollageTxtC7P1 = C7P1
                My.Settings.CollageTxtC7P2 = C7P2
                My.Settings.CollageTxtC7P3 = C7P3
                My.Settings.CollageTxtC7P4 = C7P4
                My.Settings.CollageTxtC7P5 = C7P5
                My.Settings.CollageTxtC7P6 = C7P6
                My.Settings.CollageTxtC7P7 = C7P7
                My.Settings.CollageTxtC7P8 = C7P8

                ' My.Settings.Save writes all settings, not just the C7 keys, so any other pending
                ' in-memory setting changes are persisted too.
                My.Settings.Save()
                MsgBox("Saved - Guardado")
            End If
        Catch
            ' Shows the same bilingual failure message as slot 6, with an exclamation icon and the
            ' given title.
            MsgBox("Could not save." & vbCr & vbCr & "No se pudo guardar.", MsgBoxStyle.Exclamation, "Pelnelia")
        End Try
    End Sub
    ''' <summary>
    ''' Restores slot 7 with the same rules as slot 6: empty or Nothing text is skipped, and a point
    ''' with neither coordinate positive is skipped. Each box is tested on its own, so a slot saved
    ''' with some empty boxes fills only the others.
    ''' </summary>
    Private Sub LoadCreationRbtn7_Click(sender As Object, e As EventArgs) Handles LoadCreationRbtn7.Click
        Try
            If CreationRbtn7.Checked = True Then
                ' For example, if C7T1 holds "Hola" it replaces CreateText1's text; if it holds ""
                ' the current text stays.
                If My.Settings.CollageTxtC7T1 <> "" Or My.Settings.CollageTxtC7T1 <> "" Then
                    CreateText1.Text1.Text = My.Settings.CollageTxtC7T1
                End If
                If My.Settings.CollageTxtC7T2 <> "" Or My.Settings.CollageTxtC7T2 <> "" Then
                    CreateText2.Text1.Text = My.Settings.CollageTxtC7T2
                End If
                If My.Settings.CollageTxtC7T3 <> "" Or My.Settings.CollageTxtC7T3 <> "" Then
                    CreateText3.Text1.Text = My.Settings.CollageTxtC7T3
                End If
                If My.Settings.CollageTxtC7T4 <> "" Or My.Settings.CollageTxtC7T4 <> "" Then
                    CreateText4.Text1.Text = My.Settings.CollageTxtC7T4
                End If
                If My.Settings.CollageTxtC7T5 <> "" Or My.Settings.CollageTxtC7T5 <> "" Then
                    CreateText5.Text1.Text = My.Settings.CollageTxtC7T5
                End If
                If My.Settings.CollageTxtC7T6 <> "" Or My.Settings.CollageTxtC7T6 <> "" Then
                    CreateText6.Text1.Text = My.Settings.CollageTxtC7T6
                End If
                If My.Settings.CollageTxtC7T7 <> "" Or My.Settings.CollageTxtC7T7 <> "" Then
                    CreateText7.Text1.Text = My.Settings.CollageTxtC7T7
                End If
                If My.Settings.CollageTxtC7T8 <> "" Or My.Settings.CollageTxtC7T8 <> "" Then
                    CreateText8.Text1.Text = My.Settings.CollageTxtC7T8
                End If


                ' Positions are restored only after all texts, so an exception among the text
                ' assignments jumps to the silent Catch and leaves every box at its current
                ' location.
                If My.Settings.CollageTxtC7P1.X > 0 Or My.Settings.CollageTxtC7P1.Y > 0 Then
                    CreateText1.Location = My.Settings.CollageTxtC7P1
                End If
                If My.Settings.CollageTxtC7P2.X > 0 Or My.Settings.CollageTxtC7P2.Y > 0 Then
                    CreateText2.Location = My.Settings.CollageTxtC7P2
                End If
                If My.Settings.CollageTxtC7P3.X > 0 Or My.Settings.CollageTxtC7P3.Y > 0 Then
                    CreateText3.Location = My.Settings.CollageTxtC7P3
                End If
                If My.Settings.CollageTxtC7P4.X > 0 Or My.Settings.CollageTxtC7P4.Y > 0 Then
                    CreateText4.Location = My.Settings.CollageTxtC7P4
                End If
                If My.Settings.CollageTxtC7P5.X > 0 Or My.Settings.CollageTxtC7P5.Y > 0 Then
                    CreateText5.Location = My.Settings.CollageTxtC7P5
                End If
                If My.Settings.CollageTxtC7P6.X > 0 Or My.Settings.CollageTxtC7P6.Y > 0 Then
                    CreateText6.Location = My.Settings.CollageTxtC7P6
                End If
                If My.Settings.CollageTxtC7P7.X > 0 Or My.Settings.CollageTxtC7P7.Y > 0 Then
                    CreateText7.Location = My.Settings.CollageTxtC7P7
                End If
                If My.Settings.CollageTxtC7P8.X > 0 Or My.Settings.CollageTxtC7P8.Y > 0 Then
                    ' The last box follows the same rule; there is no Save in this handler because
                    ' loading only reads settings.
                    CreateText8.Location = My.Settings.CollageTxtC7P8
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Resets slot 7 only. Slot 6's stored values are untouched, though the shared boxes on screen
    ''' move no matter which slot was reset.
    ''' </summary>
    Private Sub ResetCreationRbtn7_Click(sender As Object, e As EventArgs) Handles ResetCreationRbtn7.Click
        Try
            If CreationRbtn7.Checked = True Then
                My.Settings.CollageTxtC7T1 = Nothing
                My.Settings.CollageTxtC7T2 = Nothing
                My.Settings.CollageTxtC7T3 = Nothing
                My.Settings.CollageTxtC7T4 = Nothing
                My.Settings.CollageTxtC7T5 = Nothing
                My.Settings.CollageTxtC7T6 = Nothing
                My.Settings.CollageTxtC7T7 = Nothing
                My.Settings.CollageTxtC7T8 = Nothing


                ' Uses the same parking point as slot 6's reset, so the reset layouts of the two
                ' slots are identical.
                CreateText1.Location = New Point(25, 300)
                My.Settings.CollageTxtC7P1 = CreateText1.Location
                CreateText2.Location = New Point(25, 300)
                My.Settings.CollageTxtC7P2 = CreateText2.Location
                CreateText3.Location = New Point(25, 300)
                My.Settings.CollageTxtC7P3 = CreateText3.Location
                CreateText4.Location = New Point(25, 300)
                My.Settings.CollageTxtC7P4 = CreateText4.Location
                CreateText5.Location = New Point(25, 300)
                My.Settings.CollageTxtC7P5 = CreateText5.Location
                CreateText6.Location = New Point(25, 300)
                My.Settings.CollageTxtC7P6 = CreateText6.Location
                CreateText7.Location = New Point(25, 300)
                My.Settings.CollageTxtC7P7 = CreateText7.Location
                CreateText8.Location = New Point(25, 300)
                My.Settings.CollageTxtC7P8 = CreateText8.Location


                ' Saving here makes the reset permanent: whatever slot 7 held before is
                ' overwritten on disk.
                My.Settings.Save()

                MsgBox("Resetted - Reseteado")
            End If
        Catch
        End Try
    End Sub

#End Region

#End Region

End Class

' Stores the user's choices for numbered favourite entries: typed names, fonts and text colours.
' Each click handler writes one numbered setting and persists it with My.Settings.Save. Name
' handlers copy an AssignName box into a PlnamSf setting and confirm success. Font and colour
' handlers first show the form's shared FontDialog1 or ColorDialog1, apply the choice to the
' matching favoriteS control, then store it. Each handler catches any exception and reports it in
' a bilingual failure message. Beyond My.Settings, the only state the handlers share is the two
' dialogs, and no handler depends on another having run first.
Option Compare Text


Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Name slot 16. The number in the handler, the AssignName box and the PlnamSf setting always
    ''' match, so this one reads AssignName16 and writes PlnamSf16. The handlers for 17 to 26 repeat
    ''' this body with only that number changed, so any change here has to be copied into each of
    ''' them.
    ''' </summary>
    Private Sub PName16_Click(sender As System.Object, e As System.EventArgs) Handles PName16.Click

        ' The Try covers both the assignment and Save, so an exception from either step ends in
        ' the failure message instead of escaping the click event.
        Try

            ' The setting changes in memory first. If Save then throws, a message reports it
            ' and the new name stays only in memory.
            My.Settings.PlnamSf16 = AssignName16.Text

            ' Save writes every pending user-scoped setting, not only this one, so changes made
            ' elsewhere that were never saved are persisted here too.
            My.Settings.Save()
            ' This runs only when Save returned without throwing. Each vbCr pair leaves a blank
            ' line between the English and Spanish text.
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Pelnelia")

        Catch ex As Exception
            ' ex.Message is appended after another blank line, so the cause appears beneath the
            ' bilingual text. The exception is not rethrown, so the click ends here.
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Same steps as slot 16, for AssignName17 and PlnamSf17.
    ''' </summary>
    Private Sub PName17_Click(sender As System.Object, e As System.EventArgs) Handles PName17.Click

        Try

            ' The text is stored exactly as the box holds it when clicked, with no trimming,
            ' length check or validation.
            My.Settings.PlnamSf17 = AssignName17.Text

            ' If this Save fails, PlnamSf17 still holds the new text in memory, and the next Save
            ' that succeeds, from any handler, writes it to disk.
            My.Settings.Save()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Pelnelia")

        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Slot 18: AssignName18 goes to PlnamSf18.
    ''' </summary>
    Private Sub PName18_Click(sender As System.Object, e As System.EventArgs) Handles PName18.Click

        Try

            ' Only the setting changes here. No control is updated, unlike the font and colour
            ' handlers below, which also restyle a favoriteS control.
            My.Settings.PlnamSf18 = AssignName18.Text

            My.Settings.Save()
            ' The message is an Exclamation-style box with a single OK button. It blocks until
            ' dismissed, so the click does not finish before the user acknowledges it.
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Pelnelia")

        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Slot 19: AssignName19 goes to PlnamSf19. The Handles clause ties it only to PName19's Click
    ''' event.
    ''' </summary>
    Private Sub PName19_Click(sender As System.Object, e As System.EventArgs) Handles PName19.Click

        Try

            My.Settings.PlnamSf19 = AssignName19.Text

            ' Because the assignment above has already happened, a throw here leaves memory and
            ' disk disagreeing until some later Save succeeds.
            My.Settings.Save()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Pelnelia")

        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Slot 20: AssignName20 goes to PlnamSf20.
    ''' </summary>
    Private Sub PName20_Click(sender As System.Object, e As System.EventArgs) Handles PName20.Click

        Try

            ' Clicking again with unchanged text simply overwrites the setting with the same value
            ' and saves again. Nothing prevents repeated saves.
            My.Settings.PlnamSf20 = AssignName20.Text

            My.Settings.Save()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Pelnelia")

        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Slot 21: AssignName21 goes to PlnamSf21.
    ''' </summary>
    Private Sub PName21_Click(sender As System.Object, e As System.EventArgs) Handles PName21.Click

        Try

            My.Settings.PlnamSf21 = AssignName21.Text

            My.Settings.Save()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Pelnelia")

        Catch ex As Exception
            ' Whatever failed, the user sees the same bilingual heading. Only the appended
            ' exception text tells the causes apart.
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Slot 22: AssignName22 goes to PlnamSf22.
    ''' </summary>
    Private Sub PName22_Click(sender As System.Object, e As System.EventArgs) Handles PName22.Click

        Try

            My.Settings.PlnamSf22 = AssignName22.Text

            My.Settings.Save()
            ' The success box confirms the whole Save, which may also have written other pending
            ' settings.
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Pelnelia")

        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Slot 23: AssignName23 goes to PlnamSf23.
    ''' </summary>
    Private Sub PName23_Click(sender As System.Object, e As System.EventArgs) Handles PName23.Click

        Try

            My.Settings.PlnamSf23 = AssignName23.Text

            My.Settings.Save()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Pelnelia")

        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Slot 24: AssignName24 goes to PlnamSf24.
    ''' </summary>
    Private Sub PName24_Click(sender As System.Object, e As System.EventArgs) Handles PName24.Click

        Try

            ' A click on PName24 touches only PlnamSf24. The other name slots keep their stored
            ' values.
            My.Settings.PlnamSf24 = AssignName24.Text

            My.Settings.Save()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Pelnelia")

        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Slot 25: AssignName25 goes to PlnamSf25.
    ''' </summary>
    Private Sub PName25_Click(sender As System.Object, e As System.EventArgs) Handles PName25.Click

        Try

            My.Settings.PlnamSf25 = AssignName25.Text

            My.Settings.Save()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Pelnelia")

        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Slot 26, the last name handler: AssignName26 goes to PlnamSf26.
    ''' </summary>
    Private Sub PName26_Click(sender As System.Object, e As System.EventArgs) Handles PName26.Click

        Try

            ' Same rule as the other slots: the box text is taken as is and assigned before Save
            ' is attempted.
            My.Settings.PlnamSf26 = AssignName26.Text

            My.Settings.Save()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Pelnelia")

        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Font slot 1. It opens the shared FontDialog1, applies the chosen font to favoriteS1 and
    ''' stores it in PlnamSfont1. Slots 2 to 26 repeat this with their own number. Unlike the name
    ''' handlers, success shows no message, so the visible font change is the only confirmation.
    ''' </summary>
    Private Sub PNameSfnt1_Click(sender As System.Object, e As System.EventArgs) Handles PNameSfnt1.Click

        Try
            ' ShowDialog blocks until the dialog closes. Only a Cancel result leaves early; any
            ' other result is treated as a confirmed choice.
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ' FontDialog1 is shared by every font handler, and a confirmed pick stays in it,
                ' preselected the next time any slot opens the dialog. Reset on cancel restores
                ' the dialog's defaults, so the next opening starts fresh instead.
                FontDialog1.Reset()
                ' Leaving here skips both the control update and Save, so the control and the
                ' setting keep their earlier font.
                Exit Sub
            End If
            ' The font is shown before it is stored. If storing or saving throws, the entry keeps
            ' the new look while a message reports the failure.
            favoriteS1.Font = FontDialog1.Font

            ' Assigning the setting only changes it in memory. It reaches disk through the Save on
            ' the next line.
            My.Settings.PlnamSfont1 = FontDialog1.Font
            My.Settings.Save()
        Catch ex As Exception
            ' No success message follows Save in these handlers, so this failure box is the only
            ' message a font change can produce.
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Font slot 2: favoriteS2 and PlnamSfont2.
    ''' </summary>
    Private Sub PNameSfnt2_Click(sender As System.Object, e As System.EventArgs) Handles PNameSfnt2.Click

        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ' Example: choose a font for slot 2, then cancel the dialog on slot 3. Slot 3's
                ' dialog first shows slot 2's font, and after the cancel the dialog holds its
                ' defaults again.
                FontDialog1.Reset()
                Exit Sub
            End If
            ' The control takes the font before the setting does. If the setting assignment
            ' throws, the control already shows the new font.
            favoriteS2.Font = FontDialog1.Font

            My.Settings.PlnamSfont2 = FontDialog1.Font
            My.Settings.Save()
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Font slot 3: favoriteS3 and PlnamSfont3.
    ''' </summary>
    Private Sub PNameSfnt3_Click(sender As System.Object, e As System.EventArgs) Handles PNameSfnt3.Click

        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            End If
            favoriteS3.Font = FontDialog1.Font

            My.Settings.PlnamSfont3 = FontDialog1.Font
            My.Settings.Save()
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Font slot 4: favoriteS4 and PlnamSfont4.
    ''' </summary>
    Private Sub PNameSfnt4_Click(sender As System.Object, e As System.EventArgs) Handles PNameSfnt4.Click

        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            End If
            favoriteS4.Font = FontDialog1.Font

            ' A click on PNameSfnt4 changes only favoriteS4 and PlnamSfont4. The other slots are
            ' untouched even though they share the dialog.
            My.Settings.PlnamSfont4 = FontDialog1.Font
            My.Settings.Save()
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Font slot 5: favoriteS5 and PlnamSfont5.
    ''' </summary>
    Private Sub PNameSfnt5_Click(sender As System.Object, e As System.EventArgs) Handles PNameSfnt5.Click

        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            End If
            favoriteS5.Font = FontDialog1.Font

            My.Settings.PlnamSfont5 = FontDialog1.Font
            My.Settings.Save()
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Font slot 6: favoriteS6 and PlnamSfont6.
    ''' </summary>
    Private Sub PNameSfnt6_Click(sender As System.Object, e As System.EventArgs) Handles PNameSfnt6.Click

        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            End If
            favoriteS6.Font = FontDialog1.Font

            My.Settings.PlnamSfont6 = FontDialog1.Font
            My.Settings.Save()
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Font slot 7: favoriteS7 and PlnamSfont7.
    ''' </summary>
    Private Sub PNameSfnt7_Click(sender As System.Object, e As System.EventArgs) Handles PNameSfnt7.Click

        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            End If
            favoriteS7.Font = FontDialog1.Font

            My.Settings.PlnamSfont7 = FontDialog1.Font
            My.Settings.Save()
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Font slot 8: favoriteS8 and PlnamSfont8.
    ''' </summary>
    Private Sub PNameSfnt8_Click(sender As System.Object, e As System.EventArgs) Handles PNameSfnt8.Click

        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            End If
            favoriteS8.Font = FontDialog1.Font

            My.Settings.PlnamSfont8 = FontDialog1.Font
            My.Settings.Save()
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Font slot 9: favoriteS9 and PlnamSfont9.
    ''' </summary>
    Private Sub PNameSfnt9_Click(sender As System.Object, e As System.EventArgs) Handles PNameSfnt9.Click

        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            End If
            favoriteS9.Font = FontDialog1.Font

            My.Settings.PlnamSfont9 = FontDialog1.Font
            My.Settings.Save()
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Font slot 10: favoriteS10 and PlnamSfont10.
    ''' </summary>
    Private Sub PNameSfnt10_Click(sender As System.Object, e As System.EventArgs) Handles PNameSfnt10.Click

        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            End If
            favoriteS10.Font = FontDialog1.Font

            My.Settings.PlnamSfont10 = FontDialog1.Font
            My.Settings.Save()
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Font slot 11: favoriteS11 and PlnamSfont11.
    ''' </summary>
    Private Sub PNameSfnt11_Click(sender As System.Object, e As System.EventArgs) Handles PNameSfnt11.Click

        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            End If
            favoriteS11.Font = FontDialog1.Font

            My.Settings.PlnamSfont11 = FontDialog1.Font
            My.Settings.Save()
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Font slot 12: favoriteS12 and PlnamSfont12.
    ''' </summary>
    Private Sub PNameSfnt12_Click(sender As System.Object, e As System.EventArgs) Handles PNameSfnt12.Click

        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            End If
            favoriteS12.Font = FontDialog1.Font

            My.Settings.PlnamSfont12 = FontDialog1.Font
            My.Settings.Save()
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Font slot 13: favoriteS13 and PlnamSfont13.
    ''' </summary>
    Private Sub PNameSfnt13_Click(sender As System.Object, e As System.EventArgs) Handles PNameSfnt13.Click

        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            End If
            favoriteS13.Font = FontDialog1.Font

            My.Settings.PlnamSfont13 = FontDialog1.Font
            My.Settings.Save()
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Font slot 14: favoriteS14 and PlnamSfont14.
    ''' </summary>
    Private Sub PNameSfnt14_Click(sender As System.Object, e As System.EventArgs) Handles PNameSfnt14.Click

        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            End If
            favoriteS14.Font = FontDialog1.Font

            My.Settings.PlnamSfont14 = FontDialog1.Font
            My.Settings.Save()
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Font slot 15: favoriteS15 and PlnamSfont15.
    ''' </summary>
    Private Sub PNameSfnt15_Click(sender As System.Object, e As System.EventArgs) Handles PNameSfnt15.Click

        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            End If
            favoriteS15.Font = FontDialog1.Font

            My.Settings.PlnamSfont15 = FontDialog1.Font
            My.Settings.Save()
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Font slot 16: favoriteS16 and PlnamSfont16.
    ''' </summary>
    Private Sub PNameSfnt16_Click(sender As System.Object, e As System.EventArgs) Handles PNameSfnt16.Click

        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            End If
            favoriteS16.Font = FontDialog1.Font

            My.Settings.PlnamSfont16 = FontDialog1.Font
            My.Settings.Save()
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Font slot 17: favoriteS17 and PlnamSfont17.
    ''' </summary>
    Private Sub PNameSfnt17_Click(sender As System.Object, e As System.EventArgs) Handles PNameSfnt17.Click

        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            End If
            favoriteS17.Font = FontDialog1.Font

            My.Settings.PlnamSfont17 = FontDialog1.Font
            My.Settings.Save()
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Font slot 18: favoriteS18 and PlnamSfont18.
    ''' </summary>
    Private Sub PNameSfnt18_Click(sender As System.Object, e As System.EventArgs) Handles PNameSfnt18.Click

        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            End If
            favoriteS18.Font = FontDialog1.Font

            My.Settings.PlnamSfont18 = FontDialog1.Font
            My.Settings.Save()
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Font slot 19: favoriteS19 and PlnamSfont19.
    ''' </summary>
    Private Sub PNameSfnt19_Click(sender As System.Object, e As System.EventArgs) Handles PNameSfnt19.Click

        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            End If
            favoriteS19.Font = FontDialog1.Font

            My.Settings.PlnamSfont19 = FontDialog1.Font
            My.Settings.Save()
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Font slot 20: favoriteS20 and PlnamSfont20.
    ''' </summary>
    Private Sub PNameSfnt20_Click(sender As System.Object, e As System.EventArgs) Handles PNameSfnt20.Click

        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            End If
            favoriteS20.Font = FontDialog1.Font

            My.Settings.PlnamSfont20 = FontDialog1.Font
            My.Settings.Save()
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Font slot 21: favoriteS21 and PlnamSfont21.
    ''' </summary>
    Private Sub PNameSfnt21_Click(sender As System.Object, e As System.EventArgs) Handles PNameSfnt21.Click

        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            End If
            favoriteS21.Font = FontDialog1.Font

            My.Settings.PlnamSfont21 = FontDialog1.Font
            My.Settings.Save()
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Font slot 22: favoriteS22 and PlnamSfont22.
    ''' </summary>
    Private Sub PNameSfnt22_Click(sender As System.Object, e As System.EventArgs) Handles PNameSfnt22.Click

        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            End If
            favoriteS22.Font = FontDialog1.Font

            My.Settings.PlnamSfont22 = FontDialog1.Font
            My.Settings.Save()
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Font slot 23: favoriteS23 and PlnamSfont23.
    ''' </summary>
    Private Sub PNameSfnt23_Click(sender As System.Object, e As System.EventArgs) Handles PNameSfnt23.Click

        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            End If
            favoriteS23.Font = FontDialog1.Font

            My.Settings.PlnamSfont23 = FontDialog1.Font
            My.Settings.Save()
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Font slot 24: favoriteS24 and PlnamSfont24.
    ''' </summary>
    Private Sub PNameSfnt24_Click(sender As System.Object, e As System.EventArgs) Handles PNameSfnt24.Click

        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            End If
            favoriteS24.Font = FontDialog1.Font

            My.Settings.PlnamSfont24 = FontDialog1.Font
            My.Settings.Save()
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Font slot 25: favoriteS25 and PlnamSfont25.
    ''' </summary>
    Private Sub PNameSfnt25_Click(sender As System.Object, e As System.EventArgs) Handles PNameSfnt25.Click

        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            End If
            favoriteS25.Font = FontDialog1.Font

            My.Settings.PlnamSfont25 = FontDialog1.Font
            My.Settings.Save()
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Font slot 26, the last font handler: favoriteS26 and PlnamSfont26.
    ''' </summary>
    Private Sub PNameSfnt26_Click(sender As System.Object, e As System.EventArgs) Handles PNameSfnt26.Click

        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            End If
            favoriteS26.Font = FontDialog1.Font

            My.Settings.PlnamSfont26 = FontDialog1.Font
            ' As in every font handler, this Save also persists any other pending setting changes.
            My.Settings.Save()
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Colour slot 1. It follows the font handlers' flow with the shared ColorDialog1, setting
    ''' favoriteS1.ForeColor and PlnamSColor1. The colour handlers cover slots 1 to 10.
    ''' </summary>
    Private Sub PNameSTColor1_Click(sender As System.Object, e As System.EventArgs) Handles PNameSTColor1.Click

        Try

            ' Only Cancel aborts. ColorDialog1 keeps its last confirmed colour between calls, so
            ' the next colour slot opened starts from it unless a cancel has reset the dialog.
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ' Reset sets the dialog's options back to their defaults, including its colour and
                ' any custom colours defined in it, so a cancel discards custom colours the user
                ' had mixed.
                ColorDialog1.Reset()
                Exit Sub
            End If
            ' As with fonts, the colour is shown before Save runs. A failure there is reported
            ' in a message, and the entry keeps the new colour.
            favoriteS1.ForeColor = ColorDialog1.Color

            ' Color is a structure, so the setting holds its own copy of the chosen value.
            My.Settings.PlnamSColor1 = ColorDialog1.Color
            My.Settings.Save()
        Catch ex As Exception
            ' Same failure path as the fonts: there is no success message, so this box appears
            ' only when something threw.
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Colour slot 2: favoriteS2.ForeColor and PlnamSColor2.
    ''' </summary>
    Private Sub PNameSTColor2_Click(sender As System.Object, e As System.EventArgs) Handles PNameSTColor2.Click

        Try

            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            End If
            favoriteS2.ForeColor = ColorDialog1.Color

            My.Settings.PlnamSColor2 = ColorDialog1.Color
            My.Settings.Save()
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Colour slot 3: favoriteS3.ForeColor and PlnamSColor3.
    ''' </summary>
    Private Sub PNameSTColor3_Click(sender As System.Object, e As System.EventArgs) Handles PNameSTColor3.Click

        Try

            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            End If
            favoriteS3.ForeColor = ColorDialog1.Color

            My.Settings.PlnamSColor3 = ColorDialog1.Color
            My.Settings.Save()
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Colour slot 4: favoriteS4.ForeColor and PlnamSColor4.
    ''' </summary>
    Private Sub PNameSTColor4_Click(sender As System.Object, e As System.EventArgs) Handles PNameSTColor4.Click

        Try

            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            End If
            favoriteS4.ForeColor = ColorDialog1.Color

            My.Settings.PlnamSColor4 = ColorDialog1.Color
            My.Settings.Save()
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Colour slot 5: favoriteS5.ForeColor and PlnamSColor5.
    ''' </summary>
    Private Sub PNameSTColor5_Click(sender As System.Object, e As System.EventArgs) Handles PNameSTColor5.Click

        Try

            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            End If
            favoriteS5.ForeColor = ColorDialog1.Color

            My.Settings.PlnamSColor5 = ColorDialog1.Color
            My.Settings.Save()
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Colour slot 6: favoriteS6.ForeColor and PlnamSColor6.
    ''' </summary>
    Private Sub PNameSTColor6_Click(sender As System.Object, e As System.EventArgs) Handles PNameSTColor6.Click

        Try

            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            End If
            favoriteS6.ForeColor = ColorDialog1.Color

            My.Settings.PlnamSColor6 = ColorDialog1.Color
            My.Settings.Save()
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Colour slot 7: favoriteS7.ForeColor and PlnamSColor7.
    ''' </summary>
    Private Sub PNameSTColor7_Click(sender As System.Object, e As System.EventArgs) Handles PNameSTColor7.Click

        Try

            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            End If
            favoriteS7.ForeColor = ColorDialog1.Color

            My.Settings.PlnamSColor7 = ColorDialog1.Color
            My.Settings.Save()
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Colour slot 8: favoriteS8.ForeColor and PlnamSColor8.
    ''' </summary>
    Private Sub PNameSTColor8_Click(sender As System.Object, e As System.EventArgs) Handles PNameSTColor8.Click

        Try

            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            End If
            favoriteS8.ForeColor = ColorDialog1.Color

            My.Settings.PlnamSColor8 = ColorDialog1.Color
            My.Settings.Save()
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Colour slot 9: favoriteS9.ForeColor and PlnamSColor9.
    ''' </summary>
    Private Sub PNameSTColor9_Click(sender As System.Object, e As System.EventArgs) Handles PNameSTColor9.Click

        Try

            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            End If
            favoriteS9.ForeColor = ColorDialog1.Color

            My.Settings.PlnamSColor9 = ColorDialog1.Color
            My.Settings.Save()
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

    ''' <summary>
    ''' Colour slot 10, the last colour handler: favoriteS10.ForeColor and PlnamSColor10.
    ''' </summary>
    Private Sub PNameSTColor10_Click(sender As System.Object, e As System.EventArgs) Handles PNameSTColor10.Click

        Try

            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ' Resetting here also affects every other colour slot, because they all open this
                ' same ColorDialog1.
                ColorDialog1.Reset()
                Exit Sub
            End If
            favoriteS10.ForeColor = ColorDialog1.Color

            My.Settings.PlnamSColor10 = ColorDialog1.Color
            ' ForeColor was already changed above, so if Save throws, the entry shows the new
            ' colour while disk keeps the old one.
            My.Settings.Save()
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Pelnelia")

        End Try

    End Sub

End Class

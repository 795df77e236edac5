' Event handlers for the CPlayer form. They record which of eight player groups are shown, stop
' the search-autoplay check boxes from running alongside the random modes, and clear saved picture
' positions and zoom values. They also drive the select-all check boxes and switch the Screener
' window between a colour-keyed transparent look and an opaque framed one. The handlers share no
' fields: their only shared state is My.Settings and the controls of this form and of Screener.
' Each handler body sits in a Try with an empty Catch, so an exception silently skips the
' handler's remaining steps. Option Compare Text makes string comparisons with = and Like in this
' file case-insensitive.
Option Compare Text

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

#Region "SAVECONTRLTAB"

    ''' <summary>
    ''' Walks the eight ViewReprod check boxes in order. For each one it stores a flag in the
    ''' matching ViewRPlayer setting and shows or hides PlayerGroup1–8 by giving it a fixed size.
    ''' </summary>
    Private Sub SaveAllChngs_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveAllChngs.Click
        Try
            ' Example: with only ViewReprod1 and ViewReprod3 checked, ViewRPlayer1 and
            ' ViewRPlayer3 become "Active", the other six become Nothing, and only groups 1 and 3
            ' keep the 217 by 195 size.
            If ViewReprod1.CheckState = CheckState.Checked Then
                My.Settings.ViewRPlayer1 = "Active"
                ' Settings are saved after every assignment, not once at the end. If a later group
                ' throws, the settings already written for earlier groups stay on disk even though
                ' the Catch swallows the error.
                My.Settings.Save()
                ' A group is hidden by shrinking it to 0 by 0 rather than by changing Visible.
                ' Restoring it depends on setting this exact 217 by 195 size again.
                PlayerGroup1.Size = New Size(217, 195)
                Else
                ' An unchecked box stores Nothing, not an empty or "Inactive" string. So "Active"
                ' is the only value this handler ever writes for a shown group.
                My.Settings.ViewRPlayer1 = Nothing
                My.Settings.Save()
                PlayerGroup1.Size = New Size(0, 0)
            End If
            If ViewReprod2.CheckState = CheckState.Checked Then
                My.Settings.ViewRPlayer2 = "Active"
                My.Settings.Save()
                PlayerGroup2.Size = New Size(217, 195)
                Else
                My.Settings.ViewRPlayer2 = Nothing
                My.Settings.Save()
                PlayerGroup2.Size = New Size(0, 0)
            End If
            If ViewReprod3.CheckState = CheckState.Checked Then
                My.Settings.ViewRPlayer3 = "Active"
                My.Settings.Save()
                PlayerGroup3.Size = New Size(217, 195)
                Else
                My.Settings.ViewRPlayer3 = Nothing
                My.Settings.Save()
                PlayerGroup3.Size = New Size(0, 0)
            End If
            If ViewReprod4.CheckState = CheckState.Checked Then
                My.Settings.ViewRPlayer4 = "Active"
                My.Settings.Save()
                PlayerGroup4.Size = New Size(217, 195)
                Else
                My.Settings.ViewRPlayer4 = Nothing
                My.Settings.Save()
                PlayerGroup4.Size = New Size(0, 0)
            End If
            If ViewReprod5.CheckState = CheckState.Checked Then
                My.Settings.ViewRPlayer5 = "Active"
                My.Settings.Save()
                PlayerGroup5.Size = New Size(217, 195)
                Else
                My.Settings.ViewRPlayer5 = Nothing
                My.Settings.Save()
                PlayerGroup5.Size = New Size(0, 0)
            End If
            If ViewReprod6.CheckState = CheckState.Checked Then
                My.Settings.ViewRPlayer6 = "Active"
                My.Settings.Save()
                PlayerGroup6.Size = New Size(217, 195)
                Else
                My.Settings.ViewRPlayer6 = Nothing
                My.Settings.Save()
                PlayerGroup6.Size = New Size(0, 0)
            End If
            If ViewReprod7.CheckState = CheckState.Checked Then
                My.Settings.ViewRPlayer7 = "Active"
                My.Settings.Save()
                PlayerGroup7.Size = New Size(217, 195)
                Else
                My.Settings.ViewRPlayer7 = Nothing
                My.Settings.Save()
                PlayerGroup7.Size = New Size(0, 0)
            End If
            If ViewReprod8.CheckState = CheckState.Checked Then
                My.Settings.ViewRPlayer8 = "Active"
                My.Settings.Save()
                PlayerGroup8.Size = New Size(217, 195)
                Else
                My.Settings.ViewRPlayer8 = Nothing
                My.Settings.Save()
                PlayerGroup8.Size = New Size(0, 0)
            End If
            ' The confirmation appears only when all eight groups were processed without an
            ' exception.
            MsgBox("Saved - Guardados")
        Catch
        End Try
    End Sub

#End Region

#Region "CHANGEMODES"

    ''' <summary>
    ''' The first search-autoplay box is the only one that asks before turning off the random modes.
    ''' Answering No reverts the box instead of the random modes.
    ''' </summary>
    Private Sub SrchAutoPlay_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SrchAutoPlay.CheckedChanged
        Try
            If SrchAutoPlay.CheckState = CheckState.Checked Then
                If randomItems.CheckState = CheckState.Checked Or randomplayers.CheckState = CheckState.Checked Then
                    ' Only this handler asks first. Answering No leaves the random modes checked
                    ' and unchecks this search autoplay box again.
                    If MessageBox.Show("Your Player mode will be set to normal upon this action." & vbCr & vbCr & "Would you like to Continue?" & vbCr & vbCr & "El modo de Reproducir regresará al estado normal en la ejecución de esta acción." & vbCr & vbCr & "¿Desea Continuar?", "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        ' Changing these CheckState values raises the random boxes' own
                        ' CheckStateChanged and CheckedChanged events, so any handlers attached to
                        ' them run before this handler continues.
                        randomItems.CheckState = CheckState.Unchecked
                        randomplayers.CheckState = CheckState.Unchecked
                    Else
                        ' Setting the box back to Unchecked raises CheckedChanged again. That
                        ' re-entry lands in the Else branch below and does nothing further.
                        SrchAutoPlay.CheckState = CheckState.Unchecked
                    End If
                End If
            Else
                ' The box is already unchecked here. Assigning the same CheckState does not raise
                ' another event, so this branch has no visible effect.
                SrchAutoPlay.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Unlike SrchAutoPlay, this handler only informs and does not let the user cancel. The random
    ''' modes are switched off whenever the box becomes checked.
    ''' </summary>
    Private Sub srchautoplay2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles srchautoplay2.CheckedChanged
        Try
            If srchautoplay2.CheckState = CheckState.Checked Then
                If randomItems.CheckState = CheckState.Checked Or randomplayers.CheckState = CheckState.Checked Then
                    MsgBox("Your Player mode will be set to normal upon this action." & vbCr & vbCr & "El modo de Reproducir regresará al estado normal en la ejecución de esta acción.", MsgBoxStyle.Information, "Pelnelia")
                End If
                ' These two lines sit outside the inner If, so they run even when neither random
                ' mode was on. In that case the assignments are no-ops and no message is shown.
                randomItems.CheckState = CheckState.Unchecked
                randomplayers.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same rule as srchautoplay2 for the third search-autoplay box: checking it always clears
    ''' randomItems and randomplayers, and the message appears only if either was checked.
    ''' </summary>
    Private Sub SrchAutoPlay3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SrchAutoPlay3.CheckedChanged
        Try
            If SrchAutoPlay3.CheckState = CheckState.Checked Then
                If randomItems.CheckState = CheckState.Checked Or randomplayers.CheckState = CheckState.Checked Then
                    MsgBox("Your Player mode will be set to normal upon this action." & vbCr & vbCr & "El modo de Reproducir regresará al estado normal en la ejecución de esta acción.", MsgBoxStyle.Information, "Pelnelia")
                End If
                randomItems.CheckState = CheckState.Unchecked
                randomplayers.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Fourth search-autoplay box; it follows the same inform-then-clear rule with no option to
    ''' cancel.
    ''' </summary>
    Private Sub srchautoplay4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles srchautoplay4.CheckedChanged
        Try
            If srchautoplay4.CheckState = CheckState.Checked Then
                If randomItems.CheckState = CheckState.Checked Or randomplayers.CheckState = CheckState.Checked Then
                    MsgBox("Your Player mode will be set to normal upon this action." & vbCr & vbCr & "El modo de Reproducir regresará al estado normal en la ejecución de esta acción.", MsgBoxStyle.Information, "Pelnelia")
                End If
                randomItems.CheckState = CheckState.Unchecked
                randomplayers.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Fifth search-autoplay box; unchecking it leaves the random modes untouched.
    ''' </summary>
    Private Sub srchautoplay5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles srchautoplay5.CheckedChanged
        Try
            If srchautoplay5.CheckState = CheckState.Checked Then
                If randomItems.CheckState = CheckState.Checked Or randomplayers.CheckState = CheckState.Checked Then
                    MsgBox("Your Player mode will be set to normal upon this action." & vbCr & vbCr & "El modo de Reproducir regresará al estado normal en la ejecución de esta acción.", MsgBoxStyle.Information, "Pelnelia")
                End If
                randomItems.CheckState = CheckState.Unchecked
                randomplayers.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sixth search-autoplay box, identical in behaviour to srchautoplay2.
    ''' </summary>
    Private Sub srchautoplay6_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles srchautoplay6.CheckedChanged
        Try
            If srchautoplay6.CheckState = CheckState.Checked Then
                If randomItems.CheckState = CheckState.Checked Or randomplayers.CheckState = CheckState.Checked Then
                    MsgBox("Your Player mode will be set to normal upon this action." & vbCr & vbCr & "El modo de Reproducir regresará al estado normal en la ejecución de esta acción.", MsgBoxStyle.Information, "Pelnelia")
                End If
                randomItems.CheckState = CheckState.Unchecked
                randomplayers.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Seventh search-autoplay box, identical in behaviour to srchautoplay2.
    ''' </summary>
    Private Sub srchautoplay7_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles srchautoplay7.CheckedChanged
        Try
            If srchautoplay7.CheckState = CheckState.Checked Then
                If randomItems.CheckState = CheckState.Checked Or randomplayers.CheckState = CheckState.Checked Then
                    MsgBox("Your Player mode will be set to normal upon this action." & vbCr & vbCr & "El modo de Reproducir regresará al estado normal en la ejecución de esta acción.", MsgBoxStyle.Information, "Pelnelia")
                End If
                randomItems.CheckState = CheckState.Unchecked
                randomplayers.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Eighth search-autoplay box. Because all eight boxes clear the same two random boxes,
    ''' checking any one of them turns both random modes off.
    ''' </summary>
    Private Sub srchautoplay8_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles srchautoplay8.CheckedChanged
        Try
            If srchautoplay8.CheckState = CheckState.Checked Then
                If randomItems.CheckState = CheckState.Checked Or randomplayers.CheckState = CheckState.Checked Then
                    MsgBox("Your Player mode will be set to normal upon this action." & vbCr & vbCr & "El modo de Reproducir regresará al estado normal en la ejecución de esta acción.", MsgBoxStyle.Information, "Pelnelia")
                End If
                randomItems.CheckState = CheckState.Unchecked
                randomplayers.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "RESETPOSITIONANDZOOM"

    ''' <summary>
    ''' Clears the saved X and Y positions of front pictures 1–4. ResetFrntPicLocSvs2 handles slots
    ''' 5–8.
    ''' </summary>
    Private Sub ResetFrntPicLocSvs_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ResetFrntPicLocSvs.Click
        Try
            ' Assigning Nothing gives each setting the default value of its declared type: zero
            ' for numeric types and a null reference for strings.
            My.Settings.FrontPicX1 = Nothing
            My.Settings.FrontPicY1 = Nothing
            My.Settings.FrontPicX2 = Nothing
            My.Settings.FrontPicY2 = Nothing
            My.Settings.FrontPicX3 = Nothing
            My.Settings.FrontPicY3 = Nothing
            My.Settings.FrontPicX4 = Nothing
            My.Settings.FrontPicY4 = Nothing
            ' A single Save persists all eight cleared values together, unlike SaveAllChngs_Click,
            ' which saves after each change.
            My.Settings.Save()
            MsgBox("Reseted - Reseteado")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Clears both zoom values, Za and Zb, for front pictures 1–4. Each slot's two values are reset
    ''' together, so no slot is left half reset.
    ''' </summary>
    Private Sub ResetFrntPicZoomSvs_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ResetFrntPicZoomSvs.Click
        Try
            My.Settings.FrontPicZa1 = Nothing
            My.Settings.FrontPicZb1 = Nothing

            My.Settings.FrontPicZa2 = Nothing
            My.Settings.FrontPicZb2 = Nothing

            My.Settings.FrontPicZa3 = Nothing
            My.Settings.FrontPicZb3 = Nothing

            My.Settings.FrontPicZa4 = Nothing
            My.Settings.FrontPicZb4 = Nothing
            My.Settings.Save()
            MsgBox("Reseted - Reseteado")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Counterpart of ResetFrntPicLocSvs_Click for front pictures 5–8.
    ''' </summary>
    Private Sub ResetFrntPicLocSvs2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ResetFrntPicLocSvs2.Click
        Try
            My.Settings.FrontPicX5 = Nothing
            My.Settings.FrontPicY5 = Nothing
            My.Settings.FrontPicX6 = Nothing
            My.Settings.FrontPicY6 = Nothing
            My.Settings.FrontPicX7 = Nothing
            My.Settings.FrontPicY7 = Nothing
            My.Settings.FrontPicX8 = Nothing
            My.Settings.FrontPicY8 = Nothing
            My.Settings.Save()
            MsgBox("Reseted - Reseteado")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Counterpart of ResetFrntPicZoomSvs_Click for front pictures 5–8.
    ''' </summary>
    Private Sub ResetFrntPicZoomSvs2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ResetFrntPicZoomSvs2.Click
        Try
            My.Settings.FrontPicZa5 = Nothing
            My.Settings.FrontPicZb5 = Nothing

            My.Settings.FrontPicZa6 = Nothing
            My.Settings.FrontPicZb6 = Nothing

            My.Settings.FrontPicZa7 = Nothing
            My.Settings.FrontPicZb7 = Nothing

            My.Settings.FrontPicZa8 = Nothing
            My.Settings.FrontPicZb8 = Nothing
            My.Settings.Save()
            MsgBox("Reseted - Reseteado")
        Catch
        End Try
    End Sub

    'SELECTALL
    Private Sub FrontSelecAll1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles FrontSelecAll1.CheckedChanged
        ' Checking the select-all box checks FrontSelect1–4. Unchecking it clears all four,
        ' including boxes that were checked one by one.
        Try
            If FrontSelecAll1.CheckState = CheckState.Checked Then
                FrontSelect1.CheckState = CheckState.Checked
                FrontSelect2.CheckState = CheckState.Checked
                FrontSelect3.CheckState = CheckState.Checked
                FrontSelect4.CheckState = CheckState.Checked
            Else
                ' The box is already unchecked when this branch runs, so this assignment changes
                ' nothing and raises no event.
                FrontSelecAll1.CheckState = CheckState.Unchecked
                FrontSelect1.CheckState = CheckState.Unchecked
                FrontSelect2.CheckState = CheckState.Unchecked
                FrontSelect3.CheckState = CheckState.Unchecked
                FrontSelect4.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Select-all for the second bank, FrontSelect5–8, with the same check-all and clear-all rule.
    ''' </summary>
    Private Sub FrontSelecAll2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles FrontSelecAll2.CheckedChanged
        Try
            If FrontSelecAll2.CheckState = CheckState.Checked Then
                FrontSelect5.CheckState = CheckState.Checked
                FrontSelect6.CheckState = CheckState.Checked
                FrontSelect7.CheckState = CheckState.Checked
                FrontSelect8.CheckState = CheckState.Checked
            Else
                FrontSelecAll2.CheckState = CheckState.Unchecked
                FrontSelect5.CheckState = CheckState.Unchecked
                FrontSelect6.CheckState = CheckState.Unchecked
                FrontSelect7.CheckState = CheckState.Unchecked
                FrontSelect8.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Select-all for ExternPicSelect1–4. Unchecking clears all four regardless of how they were
    ''' set.
    ''' </summary>
    Private Sub ExternalSelecAll1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ExternalSelecAll1.CheckedChanged
        Try
            If ExternalSelecAll1.CheckState = CheckState.Checked Then
                ExternPicSelect1.CheckState = CheckState.Checked
                ExternPicSelect2.CheckState = CheckState.Checked
                ExternPicSelect3.CheckState = CheckState.Checked
                ExternPicSelect4.CheckState = CheckState.Checked
            Else
                ExternalSelecAll1.CheckState = CheckState.Unchecked
                ExternPicSelect1.CheckState = CheckState.Unchecked
                ExternPicSelect2.CheckState = CheckState.Unchecked
                ExternPicSelect3.CheckState = CheckState.Unchecked
                ExternPicSelect4.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Select-all for ExternPicSelect5–8, mirroring ExternalSelecAll1.
    ''' </summary>
    Private Sub ExternalSelecAll2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ExternalSelecAll2.CheckedChanged
        Try
            If ExternalSelecAll2.CheckState = CheckState.Checked Then
                ExternPicSelect5.CheckState = CheckState.Checked
                ExternPicSelect6.CheckState = CheckState.Checked
                ExternPicSelect7.CheckState = CheckState.Checked
                ExternPicSelect8.CheckState = CheckState.Checked
            Else
                ExternalSelecAll2.CheckState = CheckState.Unchecked
                ExternPicSelect5.CheckState = CheckState.Unchecked
                ExternPicSelect6.CheckState = CheckState.Unchecked
                ExternPicSelect7.CheckState = CheckState.Unchecked
                ExternPicSelect8.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

#Region "BACKGROUNDPROPERTIES"

    ''' <summary>
    ''' Makes Screener see-through. It picks a colour, uses it both as Screener's TransparencyKey
    ''' and as the background of the form and its eight widgets, so those areas are not drawn.
    ''' </summary>
    Private Sub TransContrl1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TransContrl1.Click
        Try
            ' These two changes happen before the dialog opens, so they stay in effect even when
            ' the user cancels.
            Screener.AllowTransparency = True
            Screener.ScreenPic.BorderStyle = BorderStyle.None
            ' On Cancel the dialog is reset and no colour is applied.
            ' Cancelling therefore leaves the key, background and widget colours as they were.
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                ' This assignment is repeated on the line after the If, so the background gets the
                ' colour either way once the dialog returns a result other than Cancel.
                Screener.BackColor = ColorDialog1.Color
            End If
            ' With AllowTransparency on, pixels painted in the TransparencyKey colour are left
            ' transparent. Giving the background the same colour is what makes it disappear.
            Screener.TransparencyKey = ColorDialog1.Color
            Screener.BackColor = ColorDialog1.Color
            ' The widgets get the key colour too, so their backgrounds become transparent along
            ' with the form.
            Screener.Widget1.BackColor = ColorDialog1.Color
            Screener.Widget2.BackColor = ColorDialog1.Color
            Screener.Widget3.BackColor = ColorDialog1.Color
            Screener.Widget4.BackColor = ColorDialog1.Color
            Screener.Widget5.BackColor = ColorDialog1.Color
            Screener.Widget6.BackColor = ColorDialog1.Color
            Screener.Widget7.BackColor = ColorDialog1.Color
            Screener.Widget8.BackColor = ColorDialog1.Color
            ' The background image is removed; otherwise it would cover the key-coloured
            ' background and nothing would turn transparent.
            Screener.ScreenPic.BackgroundImage = Nothing
            ' Removing the borders of Pic1–8 keeps their frames from being drawn around the
            ' transparent areas.
            Screener.Pic1.BorderStyle = BorderStyle.None
            Screener.Pic2.BorderStyle = BorderStyle.None
            Screener.Pic3.BorderStyle = BorderStyle.None
            Screener.Pic4.BorderStyle = BorderStyle.None
            Screener.Pic5.BorderStyle = BorderStyle.None
            Screener.Pic6.BorderStyle = BorderStyle.None
            Screener.Pic7.BorderStyle = BorderStyle.None
            Screener.Pic8.BorderStyle = BorderStyle.None
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Switches Screener back to an opaque window with an Indigo background and 3D borders. Widget
    ''' background colours keep whatever TransContrl1 last set.
    ''' </summary>
    Private Sub TransContrl2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TransContrl2.Click
        Try
            Screener.AllowTransparency = False
            ' The fixed Indigo colour is used here instead of a colour chosen in a dialog.
            Screener.BackColor = Color.Indigo
            Screener.ScreenPic.Visible = True
            Screener.ScreenPic.BorderStyle = BorderStyle.Fixed3D
            ' The 3D borders on Pic1–8 and ScreenPic restore the framed look that TransContrl1
            ' removes.
            Screener.Pic1.BorderStyle = BorderStyle.Fixed3D
            Screener.Pic2.BorderStyle = BorderStyle.Fixed3D
            Screener.Pic3.BorderStyle = BorderStyle.Fixed3D
            Screener.Pic4.BorderStyle = BorderStyle.Fixed3D
            Screener.Pic5.BorderStyle = BorderStyle.Fixed3D
            Screener.Pic6.BorderStyle = BorderStyle.Fixed3D
            Screener.Pic7.BorderStyle = BorderStyle.Fixed3D
            Screener.Pic8.BorderStyle = BorderStyle.Fixed3D
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sets Screener's frame to the standard resizable window border; ElimExtBorder2 removes it.
    ''' </summary>
    Private Sub ElimExtBorder1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ElimExtBorder1.Click
        Try
            Screener.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Removes Screener's title bar and frame entirely. ElimExtBorder1 brings them back.
    ''' </summary>
    Private Sub ElimExtBorder2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ElimExtBorder2.Click
        Try
            Screener.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Acts on this CPlayer form, not on Screener, and maximises it without changing any border
    ''' style.
    ''' </summary>
    Private Sub ChngeBorderStyle2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ChngeBorderStyle2.Click
        Try
            Me.WindowState = FormWindowState.Maximized
        Catch
        End Try
    End Sub

#End Region

#End Region

End Class

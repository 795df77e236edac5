' Event handlers on the CPlayer form manage eight player slots and the email sending settings.
' Each slot has an info box that is dismissed only once its progress bar has advanced, a view
' toggle that shows or collapses its group box and records the choice in My.Settings, and a
' picture button that passes a chosen file to SetGroupBackground. Players 3 and 4 also have mute
' checkboxes wired to their player's mute setting. The email handlers fill in server and port
' presets, copy the sender address, and persist sender, password, server and port to My.Settings.
' Most handlers swallow any exception in an empty Catch, so a failure leaves the form unchanged
' without a message.
Imports AxWMPLib
Imports System.Data.OleDb
Imports System
Imports System.Math
Imports System.Security
Imports Microsoft.Win32
Imports System.Data.SqlClient
Imports System.Drawing
Imports System.Net.Mail
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clicking the box dismisses it only after ProgressBar1 has moved past 1. With Value 0 or 1
    ''' the box stays visible and its text is replaced by the bilingual notice. With Value 2 or more
    ''' it is hidden and emptied.
    ''' </summary>
    Sub InfoBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InfoBox1.Click
        Try
            ' The test is strictly greater than 1, so a bar sitting at exactly 1 still counts as
            ' not ready.
            If ProgressBar1.Value > 1 Then
                InfoBox1.Visible = False
                InfoBox1.Text = ""
            Else
                ' The same fixed notice is written on every early click, so repeated clicks change
                ' nothing further.
                InfoBox1.Text = "Fixing Data / Arreglando Data."
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Only the Checked state mutes cmplayer3. An Indeterminate checkbox falls into the Else branch
    ''' and unmutes the player.
    ''' </summary>
    Sub MuteCB3_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MuteCB3.CheckedChanged
        Try
            If MuteCB3.CheckState = CheckState.Checked Then
                cmplayer3.settings.mute = True
            Else
                cmplayer3.settings.mute = False
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same rule as the player 3 handler, applied to cmplayer4: any state other than Checked leaves
    ''' it unmuted.
    ''' </summary>
    Sub MuteCB4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MuteCB4.CheckedChanged
        Try
            If MuteCB4.CheckState = CheckState.Checked Then
                cmplayer4.settings.mute = True
            Else
                cmplayer4.settings.mute = False
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same dismissal rule as InfoBox1, keyed to ProgressBar2 instead.
    ''' </summary>
    Sub InfoBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InfoBox2.Click
        Try
            If ProgressBar2.Value > 1 Then
                InfoBox2.Visible = False
                InfoBox2.Text = ""
            Else
                InfoBox2.Text = "Fixing Data / Arreglando Data."
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same dismissal rule, keyed to ProgressBar3.
    ''' </summary>
    Sub InfoBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InfoBox3.Click
        Try
            If ProgressBar3.Value > 1 Then
                InfoBox3.Visible = False
                InfoBox3.Text = ""
            Else
                InfoBox3.Text = "Fixing Data / Arreglando Data."
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same dismissal rule, keyed to ProgressBar4.
    ''' </summary>
    Sub InfoBox4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InfoBox4.Click
        Try
            If ProgressBar4.Value > 1 Then
                InfoBox4.Visible = False
                InfoBox4.Text = ""
            Else
                InfoBox4.Text = "Fixing Data / Arreglando Data."
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same dismissal rule, keyed to ProgressBar5.
    ''' </summary>
    Sub InfoBox5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InfoBox5.Click
        Try
            If ProgressBar5.Value > 1 Then
                InfoBox5.Visible = False
                InfoBox5.Text = ""
            Else
                InfoBox5.Text = "Fixing Data / Arreglando Data."
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same dismissal rule, keyed to ProgressBar6.
    ''' </summary>
    Sub InfoBox6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InfoBox6.Click
        Try
            If ProgressBar6.Value > 1 Then
                InfoBox6.Visible = False
                InfoBox6.Text = ""
            Else
                InfoBox6.Text = "Fixing Data / Arreglando Data."
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same dismissal rule, keyed to ProgressBar7.
    ''' </summary>
    Sub InfoBox7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InfoBox7.Click
        Try
            If ProgressBar7.Value > 1 Then
                InfoBox7.Visible = False
                InfoBox7.Text = ""
            Else
                InfoBox7.Text = "Fixing Data / Arreglando Data."
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same dismissal rule, keyed to ProgressBar8.
    ''' </summary>
    Sub InfoBox8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InfoBox8.Click
        Try
            If ProgressBar8.Value > 1 Then
                InfoBox8.Visible = False
                InfoBox8.Text = ""
            Else
                InfoBox8.Text = "Fixing Data / Arreglando Data."
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Copies whatever STimeLabel shows at the moment of the click. TimeBox1 does not follow later
    ''' changes to the label.
    ''' </summary>
    Sub TAinstTimePutter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TAinstTimePutter.Click
        Try
            TimeBox1.Text = STimeLabel.Text
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' One-time copy of the date label's current text into dateBox1, the date counterpart of the
    ''' time button above.
    ''' </summary>
    Sub TAinstdatePutter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TAinstdatePutter.Click
        Try
            dateBox1.Text = DaTeLabel.Text
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Fills in only the server name. The port is chosen separately with the port25 or port587
    ''' buttons, and nothing is saved until smtpsaver is clicked.
    ''' </summary>
    Sub smtpLive_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles smtpLive.Click
        Me.txtServer.Text = "smtp.live.com"
    End Sub
    ''' <summary>
    ''' SetToolTip replaces the text registered for this control, so calling it on every hover keeps
    ''' a single tooltip entry rather than adding more.
    ''' </summary>
    Sub smtpLive_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles smtpLive.MouseHover
        Try
            ToolTip2.SetToolTip(smtpLive, "Outlook email smtp." & vbCr & "Outlook email smtp.")
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Preset for the server box. Like the other preset, it only overwrites txtServer and does not
    ''' touch the port or the saved settings.
    ''' </summary>
    Sub smtpgmail_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles smtpgmail.Click
        Try
            txtServer.Text = "smtp.gmail.com"
        Catch
        End Try
    End Sub
    Sub smtpgmail_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles smtpgmail.MouseHover
        Try
            ToolTip2.SetToolTip(smtpgmail, "Gmail email smtp." & vbCr & "Gmail email smtp.")
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Writes the port as text. portsaver later stores this same text without converting it.
    ''' </summary>
    Sub port25_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles port25.Click
        Try
            puerto.Text = "25"
        Catch
        End Try
    End Sub
    Sub port25_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles port25.MouseHover
        Try
            ToolTip2.SetToolTip(port25, "Normal Outgoing Port 25." & vbCr & "Puerto 25 Salida Normal.")
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Alternative preset for the same puerto box. The last preset clicked wins.
    ''' </summary>
    Sub port587_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles port587.Click
        Try
            puerto.Text = "587"
        Catch
        End Try
    End Sub
    Sub port587_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles port587.MouseHover
        Try
            ToolTip2.SetToolTip(port587, "Alternate Outgoing Port 587." & vbCr & "Puerto Salida Alternativo 587.")
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Copies the sender address into the login name once. If txtFrom is edited afterwards, the
    ''' button must be clicked again to keep the two in step.
    ''' </summary>
    Sub emailduplicate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles emailduplicate.Click
        Try
            txtUsername.Text = txtFrom.Text
        Catch
        End Try
    End Sub
    Sub emailduplicate_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles emailduplicate.MouseHover
        Try
            ToolTip2.SetToolTip(emailduplicate, "Use same as Above." & vbCr & "Utilizar el mismo de Arriba.")
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' The confirmation appears only after Save returns. If Save throws, the empty Catch skips the
    ''' message, so a missing confirmation is the only sign that nothing was stored.
    ''' </summary>
    Sub emailsaver_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles emailsaver.Click
        Try
            My.Settings.CemailSaver = txtFrom.Text
            My.Settings.Save()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch
        End Try
    End Sub
    Sub passwsaver_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles passwsaver.Click
        Try
            ' Kept protected for the current user (Base64 text), not as the password's text.
            My.Settings.CpassWsaver = Convert.ToBase64String(System.Security.Cryptography.ProtectedData.Protect(System.Text.Encoding.UTF8.GetBytes(txtPassword.Text), Nothing, System.Security.Cryptography.DataProtectionScope.CurrentUser))
            ' Because Nothing was passed as entropy, reading the value back only needs
            ' ProtectedData.Unprotect under the same Windows user after decoding the Base64.
            ' Another account cannot recover the text.
            My.Settings.Save()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Stores the server name exactly as typed, including any surrounding spaces.
    ''' </summary>
    Sub smtpsaver_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles smtpsaver.Click
        Try
            My.Settings.CsmtpSaver = txtServer.Text
            My.Settings.Save()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' The port is kept as typed text, so any code that reads CportSaver has to convert it to a
    ''' number itself.
    ''' </summary>
    Sub portsaver_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles portsaver.Click
        Try
            My.Settings.CportSaver = puerto.Text
            My.Settings.Save()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Sets GlobalfunctionsPanel to a fixed 868 by 54 and reveals GFDown. Any later size change of
    ''' the panel must come from other code.
    ''' </summary>
    Sub UpForLoctns_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UpForLoctns.Click
        Try
            GlobalfunctionsPanel.Size = New Size(868, 54)
            GFDown.Visible = True
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' ViewReprod1 decides the outcome and this button only applies it. The setting is saved before
    ''' the group changes, so a failing Save leaves the group as it was. The confirmation shows in
    ''' both branches.
    ''' </summary>
    Sub viewPlayer1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles viewPlayer1.Click
        Try
            If ViewReprod1.CheckState = CheckState.Checked Then
                ' The marker is the string "Active". Clearing it stores Nothing, so code reading
                ' ViewRPlayer1 can tell the two states apart.
                My.Settings.ViewRPlayer1 = "Active"
                My.Settings.Save()
                PlayerGroup1.Visible = True
                ' 217 by 195 restores the group's full size. The hidden branch sets 0 by 0 so the
                ' collapsed group takes no room in the layout.
                PlayerGroup1.Size = New Size(217, 195)
                MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
            Else
                My.Settings.ViewRPlayer1 = Nothing
                My.Settings.Save()
                PlayerGroup1.Visible = False
                PlayerGroup1.Size = New Size(0, 0)
                MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same toggle as player 1, for ViewReprod2, ViewRPlayer2 and PlayerGroup2.
    ''' </summary>
    Sub viewPlayer2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles viewPlayer2.Click
        Try
            If ViewReprod2.CheckState = CheckState.Checked Then
                My.Settings.ViewRPlayer2 = "Active"
                My.Settings.Save()
                PlayerGroup2.Visible = True
                PlayerGroup2.Size = New Size(217, 195)
                MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
            Else
                My.Settings.ViewRPlayer2 = Nothing
                My.Settings.Save()
                PlayerGroup2.Visible = False
                PlayerGroup2.Size = New Size(0, 0)
                MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same toggle as player 1, for ViewReprod3, ViewRPlayer3 and PlayerGroup3.
    ''' </summary>
    Sub viewPlayer3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles viewPlayer3.Click
        Try
            If ViewReprod3.CheckState = CheckState.Checked Then
                My.Settings.ViewRPlayer3 = "Active"
                My.Settings.Save()
                PlayerGroup3.Visible = True
                PlayerGroup3.Size = New Size(217, 195)
                MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
            Else
                My.Settings.ViewRPlayer3 = Nothing
                My.Settings.Save()
                PlayerGroup3.Visible = False
                PlayerGroup3.Size = New Size(0, 0)
                MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same toggle as player 1, for ViewReprod4, ViewRPlayer4 and PlayerGroup4.
    ''' </summary>
    Sub viewPlayer4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles viewPlayer4.Click
        Try
            If ViewReprod4.CheckState = CheckState.Checked Then
                My.Settings.ViewRPlayer4 = "Active"
                My.Settings.Save()
                PlayerGroup4.Visible = True
                PlayerGroup4.Size = New Size(217, 195)
                MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
            Else
                My.Settings.ViewRPlayer4 = Nothing
                My.Settings.Save()
                PlayerGroup4.Visible = False
                PlayerGroup4.Size = New Size(0, 0)
                MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same toggle as player 1, for ViewReprod5, ViewRPlayer5 and PlayerGroup5.
    ''' </summary>
    Sub viewPlayer5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles viewPlayer5.Click
        Try
            If ViewReprod5.CheckState = CheckState.Checked Then
                My.Settings.ViewRPlayer5 = "Active"
                My.Settings.Save()
                PlayerGroup5.Visible = True
                PlayerGroup5.Size = New Size(217, 195)
                MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
            Else
                My.Settings.ViewRPlayer5 = Nothing
                My.Settings.Save()
                PlayerGroup5.Visible = False
                PlayerGroup5.Size = New Size(0, 0)
                MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same toggle as player 1, for ViewReprod6, ViewRPlayer6 and PlayerGroup6.
    ''' </summary>
    Sub viewPlayer6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles viewPlayer6.Click
        Try
            If ViewReprod6.CheckState = CheckState.Checked Then
                My.Settings.ViewRPlayer6 = "Active"
                My.Settings.Save()
                PlayerGroup6.Visible = True
                PlayerGroup6.Size = New Size(217, 195)
                MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
            Else
                My.Settings.ViewRPlayer6 = Nothing
                My.Settings.Save()
                PlayerGroup6.Visible = False
                PlayerGroup6.Size = New Size(0, 0)
                MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same toggle as player 1, for ViewReprod7, ViewRPlayer7 and PlayerGroup7.
    ''' </summary>
    Sub viewPlayer7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles viewPlayer7.Click
        Try
            If ViewReprod7.CheckState = CheckState.Checked Then
                My.Settings.ViewRPlayer7 = "Active"
                My.Settings.Save()
                PlayerGroup7.Visible = True
                PlayerGroup7.Size = New Size(217, 195)
                MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
            Else
                My.Settings.ViewRPlayer7 = Nothing
                My.Settings.Save()
                PlayerGroup7.Visible = False
                PlayerGroup7.Size = New Size(0, 0)
                MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same toggle as player 1, for ViewReprod8, ViewRPlayer8 and PlayerGroup8.
    ''' </summary>
    Sub viewPlayer8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles viewPlayer8.Click
        Try
            If ViewReprod8.CheckState = CheckState.Checked Then
                My.Settings.ViewRPlayer8 = "Active"
                My.Settings.Save()
                PlayerGroup8.Visible = True
                PlayerGroup8.Size = New Size(217, 195)
                MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
            Else
                My.Settings.ViewRPlayer8 = Nothing
                My.Settings.Save()
                PlayerGroup8.Visible = False
                PlayerGroup8.Size = New Size(0, 0)
                MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' The click does nothing unless ViewReprod1 is checked, so a background can only be picked for
    ''' a slot marked visible. OpenFileDialog1 is shared by all eight picture buttons.
    ''' </summary>
    Sub playerPicSave1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles playerPicSave1.Click
        Try
            If ViewReprod1.CheckState = CheckState.Checked Then
                ' Title and Filter are set again on every click because the Cancel branch calls
                ' Reset, which returns the dialog to its defaults.
                OpenFileDialog1.Title = "Pelnelia"
                ' The filter accepts any file. Whether the file is a usable image is left to
                ' SetGroupBackground.
                OpenFileDialog1.Filter = "All Files |*.*"
                If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then
                    OpenFileDialog1.Reset()
                Else
                    ' Any exception from SetGroupBackground is swallowed by the Catch below, so a
                    ' bad file leaves the group's background unchanged.
                    SetGroupBackground(PlayerGroup1, OpenFileDialog1.FileName)
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same picker flow as player 1, gated on ViewReprod2 and applied to PlayerGroup2.
    ''' </summary>
    Sub playerPicSave2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles playerPicSave2.Click
        Try
            If ViewReprod2.CheckState = CheckState.Checked Then
                OpenFileDialog1.Title = "Pelnelia"
                OpenFileDialog1.Filter = "All Files |*.*"
                If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then
                    OpenFileDialog1.Reset()
                Else
                    SetGroupBackground(PlayerGroup2, OpenFileDialog1.FileName)
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same picker flow as player 1, gated on ViewReprod3 and applied to PlayerGroup3.
    ''' </summary>
    Sub playerPicSave3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles playerPicSave3.Click
        Try
            If ViewReprod3.CheckState = CheckState.Checked Then
                OpenFileDialog1.Title = "Pelnelia"
                OpenFileDialog1.Filter = "All Files |*.*"
                If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then
                    OpenFileDialog1.Reset()
                Else
                    SetGroupBackground(PlayerGroup3, OpenFileDialog1.FileName)
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same picker flow as player 1, gated on ViewReprod4 and applied to PlayerGroup4.
    ''' </summary>
    Sub playerPicSave4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles playerPicSave4.Click
        Try
            If ViewReprod4.CheckState = CheckState.Checked Then
                OpenFileDialog1.Title = "Pelnelia"
                OpenFileDialog1.Filter = "All Files |*.*"
                If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then
                    OpenFileDialog1.Reset()
                Else
                    SetGroupBackground(PlayerGroup4, OpenFileDialog1.FileName)
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same picker flow as player 1, gated on ViewReprod5 and applied to PlayerGroup5.
    ''' </summary>
    Sub playerPicSave5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles playerPicSave5.Click
        Try
            If ViewReprod5.CheckState = CheckState.Checked Then
                OpenFileDialog1.Title = "Pelnelia"
                OpenFileDialog1.Filter = "All Files |*.*"
                If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then
                    OpenFileDialog1.Reset()
                Else
                    SetGroupBackground(PlayerGroup5, OpenFileDialog1.FileName)
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same picker flow as player 1, gated on ViewReprod6 and applied to PlayerGroup6.
    ''' </summary>
    Sub playerPicSave6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles playerPicSave6.Click
        Try
            If ViewReprod6.CheckState = CheckState.Checked Then
                OpenFileDialog1.Title = "Pelnelia"
                OpenFileDialog1.Filter = "All Files |*.*"
                If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then
                    OpenFileDialog1.Reset()
                Else
                    SetGroupBackground(PlayerGroup6, OpenFileDialog1.FileName)
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same picker flow as player 1, gated on ViewReprod7 and applied to PlayerGroup7.
    ''' </summary>
    Sub playerPicSave7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles playerPicSave7.Click
        Try
            If ViewReprod7.CheckState = CheckState.Checked Then
                OpenFileDialog1.Title = "Pelnelia"
                OpenFileDialog1.Filter = "All Files |*.*"
                If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then
                    OpenFileDialog1.Reset()
                Else
                    SetGroupBackground(PlayerGroup7, OpenFileDialog1.FileName)
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same picker flow as player 1, gated on ViewReprod8 and applied to PlayerGroup8.
    ''' </summary>
    Sub playerPicSave8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles playerPicSave8.Click
        Try
            If ViewReprod8.CheckState = CheckState.Checked Then
                OpenFileDialog1.Title = "Pelnelia"
                OpenFileDialog1.Filter = "All Files |*.*"
                If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then
                    OpenFileDialog1.Reset()
                Else
                    SetGroupBackground(PlayerGroup8, OpenFileDialog1.FileName)
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Clears the visible background at once and blanks the slot's colour and font settings.
    ''' My.Settings.Save is not called here, so the cleared values stay in memory only until other
    ''' code saves.
    ''' </summary>
    Sub playerPicRst1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles playerPicRst1.Click
        Try
            PlayerGroup1.BackgroundImage = Nothing
            ' Unlike the picture buttons, this reset does not check ViewReprod1, so it works even
            ' when the slot is hidden.
            My.Settings.PlayerGbColor1 = Nothing
            My.Settings.PlayerGbfont1 = Nothing
        Catch ex As Exception
        End Try
    End Sub

End Class

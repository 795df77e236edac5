Option Compare Text
Imports System.Net.Mail

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the scheduled option picked by the number in OPTPicBox2. The method has two independent
    ''' blocks. The first runs only while PhotoFunctionsCheckBox is checked and knows codes 0 to 15.
    ''' The second always runs and knows codes 0 to 11, and its codes 8 to 11 mean different actions
    ''' than in the first block. With PhotoFunctionsCheckBox checked, one call can therefore run two
    ''' different actions for the same code. Each block ends with its own StartPlayer step, which
    ''' runs after whatever option was handled.
    ''' </summary>
    Sub fotosearching2()
        ' Any exception not handled inside ends the first block silently, and the second block
        ' runs anyway.
        Try
            If Me.PhotoFunctionsCheckBox.CheckState = CheckState.Checked Then
                ' OPTPicBox2.Text is compared with a number, so the text is converted to Double
                ' first; "3" and "3.0" both select code 3. Non-numeric or empty text throws, and
                ' the empty Catch of this block swallows it. None of this block then runs,
                ' including its StartPlayer step, but the second block still runs.
                If OPTPicBox2.Text = 0 Then
                    If PchkActivatebox2.CheckState = CheckState.Checked Then
                        ' Unchecked before any player starts, so the second block, which tests the
                        ' same box for code 0, finds it clear. Without this, all eight players
                        ' would be started a second time in the same call.
                        PchkActivatebox2.CheckState = CheckState.Unchecked
                        ' One Try wraps all eight players. An exception while starting one of them
                        ' skips every player after it, with no message.
                        If PlayAllPlayrsSimult.CheckState = CheckState.Checked Then
                            Try
                                ' Timer33 to Timer40 are the timers code 8 starts to raise volume,
                                ' one per player in order. Each is enabled before the URL is set.
                                ' Assigning URL is what loads the selected playlist entry into the
                                ' player; with no selection, SelectedItem is Nothing.
                                Timer33.Enabled = True
                                Me.cmplayer1.URL = Me.ChordsDJList1.SelectedItem
                                Timer1.Start()
                                ' Players 1 to 6 use the timer pairs Timer1/Timer7 through
                                ' Timer6/Timer12. Players 7 and 8 break the pattern and use
                                ' Timer13/Timer19 and Timer14/Timer20. The stop branches under
                                ' code 4 stop the same pairs.
                                Timer7.Start()
                                Pause1.Visible = True
                                Me.cmplayer1.Visible = True


                                Timer34.Enabled = True
                                cmplayer2.URL = ChordsDJList2.SelectedItem
                                Timer2.Start()
                                Timer8.Start()
                                playselec2.Visible = False
                                Pause2.Visible = True
                                cmplayer2.Visible = True
                                Timer35.Enabled = True
                                cmplayer3.URL = ChordsDJList3.SelectedItem
                                Timer3.Start()
                                Timer9.Start()
                                playselec3.Visible = False
                                Pause3.Visible = True
                                cmplayer3.Visible = True
                                Timer36.Enabled = True
                                cmplayer4.URL = ChordsDJList4.SelectedItem
                                Timer4.Start()
                                Timer10.Start()
                                playselec4.Visible = False
                                Pause4.Visible = True
                                cmplayer4.Visible = True
                                Timer37.Enabled = True
                                cmplayer5.URL = ChordsDJList5.SelectedItem
                                Timer5.Start()
                                Timer11.Start()
                                playselec5.Visible = False
                                Pause5.Visible = True
                                cmplayer5.Visible = True
                                ' Timer38 belongs to player 6 even though it sits with player 5's
                                ' lines.
                                Timer38.Enabled = True

                                ' For player 6, Timer12 is both enabled here and started two lines
                                ' down. Both calls have the same effect on a Windows Forms timer.
                                Timer12.Enabled = True
                                cmplayer6.URL = ChordsDJList6.SelectedItem
                                Timer6.Start()
                                Timer12.Start()
                                Pause6.Visible = True
                                cmplayer6.Visible = True
                                Timer39.Enabled = True
                                cmplayer7.URL = ChordsDJList7.SelectedItem
                                Timer13.Start()
                                Timer19.Start()
                                playselec7.Visible = False
                                Pause7.Visible = True
                                cmplayer7.Visible = True
                                Timer40.Enabled = True
                                cmplayer8.URL = ChordsDJList8.SelectedItem
                                Timer14.Start()
                                Timer20.Start()
                                playselec8.Visible = False
                                Pause8.Visible = True
                                cmplayer8.Visible = True
                            Catch
                            End Try

                        End If
                    End If
                ElseIf OPTPicBox2.Text = 1 Then

                    If Me.ShutDownOpt.CheckState = CheckState.Checked Then
                        ' Shell returns as soon as shutdown.exe starts, and the system shuts down
                        ' 60 seconds later unless "shutdown -a" is run in that time. With photo
                        ' functions on, the second block issues the same command again for code 1.
                        Shell("shutdown -s -t 60", AppWinStyle.MinimizedFocus)
                    End If

                ElseIf OPTPicBox2.Text = 2 Then
                    If Me.RestartOpt.CheckState = CheckState.Checked Then
' A restart uses the same 60 second delay. Neither restart path shows a message.
Shell("shutdown -r -t 60", AppWinStyle.MinimizedFocus)
                    End If
                ElseIf OPTPicBox2.Text = 3 Then
                    If Me.emailOption.CheckState = CheckState.Checked Then
                        Try
                            ' create a mail message object
                            Dim to1 As New MailAddress(Me.txtFrom.Text)
                            ' MailAddress throws on an empty or malformed address. That lands in
                            ' the outer Catch, so nothing is sent and the send-problem message
                            ' appears.
                            Dim from1 As New MailAddress(Me.txtUsername.Text)
                            ' MailMessage takes the sender first and the recipient second.
                            ' Whatever the variable names say, the address in txtFrom is the
                            ' sender and the one in txtUsername is the recipient. txtFrom is also
                            ' the login name for the credentials below.
                            Dim Message As New MailMessage(to1, from1)

                            ' This overwrites the subject and body boxes on screen, not just this
                            ' message. When the second block handles code 3 in the same call, it
                            ' sends the statistics text too.
                            If Me.statistics.CheckState = CheckState.Checked Then

                                Me.txtSubject.Text = "Collage Mania Statistics - Informe Estadístico"
                                ' Example: SelectionRunning "Song A" and indexingNum1 "4" give a
                                ' body ending in "Song A    Index # / Indice #   :4". The body is
                                ' sent as HTML, so line breaks in rtbmessage collapse and
                                ' characters such as < and & are read as markup.
                                Me.rtbmessage.Text = "Current selection playing is / La Selección corriendo Actual es:   " & Me.SelectionRunning.Text & "    Index # / Indice #   :" & Me.indexingNum1.Text
                            End If
                            ' set the e-mail content to be formatted in HTML
                            Message.IsBodyHtml = True

                            ' set the e-mail body to the contents of the textarea


                            Message.Body = Me.rtbmessage.Text
                            ' set the message subject


                            Message.Subject = Me.txtSubject.Text


                            ' create an SMTP client
                            Dim Client As New SmtpClient(Me.txtServer.Text)


                            ' create a credentials object for login to the SMTP server
                            Dim Credentials As New System.Net.NetworkCredential(Me.txtFrom.Text, Me.txtPassword.Text)


                            ' tell the SMTP client which credentials to use
                            Client.Credentials = Credentials

                            ' With EnableSsl, SmtpClient connects in plain text and then upgrades
                            ' the connection with STARTTLS; it does not start in TLS. puerto must
                            ' therefore name a port that accepts STARTTLS.
                            Client.EnableSsl = True

                            ' CType throws on non-numeric text, and the Port setter throws on
                            ' values outside 1 to 65535. Both skip to the outer Catch, which
                            ' shows the same error box as a failure of Send itself.
                            Client.Port = CType(Me.puerto.Text, Integer)
                            Try
                                ' send the message to your inbox
                                Client.Send(Message)

                                ' display a message to indicate success
                                MessageBox.Show("Message sent successfully!" + vbCr + "Mensaje enviado exitosamente!")

                            Catch ex As Exception

                                ' display an error message to indicate failure
                                MessageBox.Show("There was a problem sending your message. Please try again." + vbCr + "Error de envio!. Favor intentar nuevamente.")

                            Finally
                                Message.Dispose()
                                Client.Dispose()
                            End Try

                        Catch
                            MessageBox.Show("There was a problem sending your message. Please try again." + vbCr + "Error de envio!. Favor intentar nuevamente.")
                        End Try
                    End If
                ElseIf OPTPicBox2.Text = 4 Then
                    If Me.stoplyerOption.CheckState = CheckState.Checked Then
                        Try
                            ' The text is converted to a number for each comparison. Non-numeric
                            ' text throws and shows the 1 to 8 message. A number outside 1 to 8
                            ' matches no branch and does nothing, silently.
                            If Me.PlayerStopInput.Text = 1 Then
                                ' Timer25 to Timer32 are the timers code 7 starts to lower volume,
                                ' one per player. Here each is enabled in the same step that
                                ' clears that player's URL below.
                                Timer25.Enabled = True
                                playselec1.Visible = True
                                Timer1.Stop()
                                Timer7.Stop()
                                ProgressBar1.Value = 0
                                ' An empty URL unloads the current media from the player. The
                                ' playlist selection is not touched, so a later start plays the
                                ' same entry again.
                                Me.cmplayer1.URL = ""
                            ElseIf Me.PlayerStopInput.Text = 2 Then
                                Timer26.Enabled = True
                                playselec2.Visible = True
                                Timer2.Stop()
                                Timer8.Stop()
                                ProgressBar2.Value = 0

                                cmplayer2.URL = ""
                            ElseIf Me.PlayerStopInput.Text = 3 Then
                                Timer27.Enabled = True
                                playselec3.Visible = True
                                Timer3.Stop()
                                Timer9.Stop()
                                ProgressBar3.Value = 0

                                cmplayer3.URL = ""
                            ElseIf Me.PlayerStopInput.Text = 4 Then
                                Timer28.Enabled = True
                                playselec4.Visible = True
                                Timer4.Stop()
                                Timer10.Stop()
                                ProgressBar4.Value = 0

                                cmplayer4.URL = ""
                            ElseIf Me.PlayerStopInput.Text = 5 Then
                                Timer29.Enabled = True
                                playselec5.Visible = True
                                Timer5.Stop()
                                Timer11.Stop()
                                ProgressBar5.Value = 0

                                cmplayer5.URL = ""
                            ElseIf Me.PlayerStopInput.Text = 6 Then
                                Timer30.Enabled = True
                                playselec6.Visible = True
                                Timer6.Stop()
                                Timer12.Stop()
                                ProgressBar6.Value = 0

                                cmplayer6.URL = ""
                            ElseIf Me.PlayerStopInput.Text = 7 Then
                                Timer31.Enabled = True
                                playselec7.Visible = True
                                Timer13.Stop()
                                Timer19.Stop()
                                ProgressBar7.Value = 0

                                cmplayer7.URL = ""
                            ElseIf Me.PlayerStopInput.Text = 8 Then
                                Timer32.Enabled = True
                                playselec8.Visible = True
                                Timer14.Stop()
                                Timer20.Stop()
                                ProgressBar8.Value = 0

                                cmplayer8.URL = ""
                            End If
                        Catch
                            ' Only conversion failures and exceptions from the player controls
                            ' reach this message; an out-of-range number does not.
                            MessageBox.Show("Enter a Player number from 1 to 8." + vbCr + "Entrar número de Reproductor entre el 1 al 8.")
                        End Try
                    End If
                ElseIf OPTPicBox2.Text = 5 Then
                    If Me.startplyerOption.CheckState = CheckState.Checked Then
                        Try
                            ' Works like the code 0 start, but only for the player named in
                            ' PlayerStartInput. The conversion rules are the same as for the stop
                            ' input.
                            If Me.PlayerStartInput.Text = 1 Then
                                Timer33.Enabled = True
                                Me.cmplayer1.URL = Me.ChordsDJList1.SelectedItem
                                Timer1.Start()
                                Timer7.Start()
                                Pause1.Visible = True

                                Me.cmplayer1.Visible = True
                            ElseIf Me.PlayerStartInput.Text = 2 Then
                                Timer34.Enabled = True
                                cmplayer2.URL = ChordsDJList2.SelectedItem
                                Timer2.Start()
                                Timer8.Start()
                                playselec2.Visible = False
                                Pause2.Visible = True

                                cmplayer2.Visible = True
                            ElseIf Me.PlayerStartInput.Text = 3 Then
                                Timer35.Enabled = True
                                cmplayer3.URL = ChordsDJList3.SelectedItem
                                Timer3.Start()
                                Timer9.Start()
                                playselec3.Visible = False
                                Pause3.Visible = True

                                cmplayer3.Visible = True
                            ElseIf Me.PlayerStartInput.Text = 4 Then
                                Timer36.Enabled = True
                                cmplayer4.URL = ChordsDJList4.SelectedItem
                                Timer4.Start()
                                Timer10.Start()
                                playselec4.Visible = False
                                Pause4.Visible = True

                                cmplayer4.Visible = True
                            ElseIf Me.PlayerStartInput.Text = 5 Then
                                Timer37.Enabled = True
                                cmplayer5.URL = ChordsDJList5.SelectedItem
                                Timer5.Start()
                                Timer11.Start()
                                playselec5.Visible = False
                                Pause5.Visible = True

                                cmplayer5.Visible = True
                            ElseIf Me.PlayerStartInput.Text = 6 Then
                                Timer38.Enabled = True
                                Timer12.Enabled = True
                                cmplayer6.URL = ChordsDJList6.SelectedItem
                                Timer6.Start()
                                Timer12.Start()
                                Pause6.Visible = True

                                cmplayer6.Visible = True
                            ElseIf Me.PlayerStartInput.Text = 7 Then
                                Timer39.Enabled = True
                                cmplayer7.URL = ChordsDJList7.SelectedItem
                                Timer13.Start()
                                Timer19.Start()
                                playselec7.Visible = False
                                Pause7.Visible = True

                                cmplayer7.Visible = True
                            ElseIf Me.PlayerStartInput.Text = 8 Then
                                Timer40.Enabled = True
                                cmplayer8.URL = ChordsDJList8.SelectedItem
                                Timer14.Start()
                                Timer20.Start()
                                playselec8.Visible = False
                                Pause8.Visible = True

                                cmplayer8.Visible = True
                            End If
                        Catch
                            MessageBox.Show("Enter a Player number from 1 to 8." + vbCr + "Entrar número de Reproductor entre el 1 al 8.")
                        End Try

                    End If

                ElseIf OPTPicBox2.Text = 6 Then
                    ' Code 6 has no opt-in checkbox, unlike the other codes, so it always shows
                    ' the reminder. With photo functions on, both blocks run it and copy the text
                    ' twice into the same MessageBoard instance.
                    Me.remindmethis1.Text = Me.RemindMeTBox.Text
                    Me.Reminder1.Visible = True
' MessageBoard is the project's default form instance, so calling Show while it is already open
' keeps the one window. The text box is filled after Show, so anything the form writes there
' during Load is replaced.
Messageboard.show()

                Messageboard.RemindMeTBox.Text = Me.RemindMeTBox.Text


                ElseIf OPTPicBox2.Text = 7 Then
                    ' This only starts the lowering timer; the player keeps playing.
                    ' VolumeLowerInput is not inside a local Try. Non-numeric text throws to the
                    ' outer Catch of the block, so this block's StartPlayer step is skipped too.
                    If Me.LowerPlayersAccessOpt1.CheckState = CheckState.Checked Then
                        If Me.VolumeLowerInput.Text = 1 Then
                            Timer25.Start()
                        ElseIf Me.VolumeLowerInput.Text = 2 Then
                            Timer26.Start()
                        ElseIf Me.VolumeLowerInput.Text = 3 Then
                            Timer27.Start()
                        ElseIf Me.VolumeLowerInput.Text = 4 Then
                            Timer28.Start()
                        ElseIf Me.VolumeLowerInput.Text = 5 Then
                            Timer29.Start()
                        ElseIf Me.VolumeLowerInput.Text = 6 Then
                            Timer30.Start()
                        ElseIf Me.VolumeLowerInput.Text = 7 Then
                            Timer31.Start()
                        ElseIf Me.VolumeLowerInput.Text = 8 Then
                            Timer32.Start()
                        End If
                    End If
                ElseIf OPTPicBox2.Text = 8 Then
                    ' Code 8 means raising volume only in this block; the second block treats 8 as
                    ' the web view.
                    If Me.RaiserPlayersAccessOpt1.CheckState = CheckState.Checked Then

                        If Me.VolumeRaiserInput.Text = 1 Then
                            Timer33.Start()
                        ElseIf Me.VolumeRaiserInput.Text = 2 Then
                            Timer34.Start()
                        ElseIf Me.VolumeRaiserInput.Text = 3 Then
                            Timer35.Start()
                        ElseIf Me.VolumeRaiserInput.Text = 4 Then
                            Timer36.Start()
                        ElseIf Me.VolumeRaiserInput.Text = 5 Then
                            Timer37.Start()
                        ElseIf Me.VolumeRaiserInput.Text = 6 Then
                            Timer38.Start()
                        ElseIf Me.VolumeRaiserInput.Text = 7 Then
                            Timer39.Start()
                        ElseIf Me.VolumeRaiserInput.Text = 8 Then
                            Timer40.Start()
                        End If
                    End If
                ElseIf OPTPicBox2.Text = 9 Then


                    ' With StartPlayer checked, the player named in PlayerOption is started here
                    ' through playerN. The StartPlayer step at the end of this block then starts
                    ' it again by setting its URL directly.
                    If Me.GoWbpageOption.CheckState = CheckState.Checked Then
                        If Me.StartPlayer.CheckState = CheckState.Checked Then
                            Try
                                If Me.PlayerOption.Text = 1 Then
                                    player1()
                                    My.Forms.Menu.Unpause.Enabled = True
                                    Pause1.Visible = True
                                    Me.cmplayer1.Visible = True
                                ElseIf Me.PlayerOption.Text = 2 Then
                                    player2()

                                    playselec2.Visible = False
                                    Pause2.Visible = True
                                    cmplayer2.Visible = True
                                ElseIf Me.PlayerOption.Text = 3 Then
                                    player3()
                                    playselec3.Visible = False
                                    Pause3.Visible = True
                                    cmplayer3.Visible = True
                                ElseIf Me.PlayerOption.Text = 4 Then
                                    player4()
                                    playselec4.Visible = False
                                    Pause4.Visible = True
                                    cmplayer4.Visible = True
                                ElseIf Me.PlayerOption.Text = 5 Then
                                    player5()
                                    playselec5.Visible = False
                                    Pause5.Visible = True
                                    cmplayer5.Visible = True
                                ElseIf Me.PlayerOption.Text = 6 Then
                                    player6()
                                    playselec6.Visible = False
                                    Pause6.Visible = True
                                    cmplayer6.Visible = True
                                ElseIf Me.PlayerOption.Text = 7 Then
                                    player7()
                                    playselec7.Visible = False
                                    Pause7.Visible = True
                                    cmplayer7.Visible = True
                                ElseIf Me.PlayerOption.Text = 8 Then
                                    player8()
                                    playselec8.Visible = False

                                    Pause8.Visible = True
                                    cmplayer8.Visible = True
                                End If
                            Catch
                                MessageBox.Show("Enter a Player number from 1 to 8." + vbCr + "Entrar número de Reproductor entre el 1 al 8.")
                            End Try
                        End If


                        ' This selection is outside any local Try. Non-numeric webpageplayerselect
                        ' throws to the outer Catch of the block, and this block's StartPlayer
                        ' step does not run. Values outside 1 to 8 do nothing.
                        If Me.webpageplayerselect.Text = 1 Then
                            Try
                                Call sfwebdisplayer()

                                Call groupsoff()

                                ViewWebBrw1.Enabled = True
                                ' The player group is collapsed to zero size rather than hidden,
                                ' so its Visible state is unchanged. Showing it again takes a
                                ' size, not a Visible change.
                                PlayerGroup1.Size = New System.Drawing.Size(0, 0)
                            Catch
                            End Try
                        ElseIf Me.webpageplayerselect.Text = 2 Then
                            Try
                                Call sfwebdisplayer()

                                Call groupsoff()

                                ViewWebBrw2.Enabled = True
                                PlayerGroup2.Size = New System.Drawing.Size(0, 0)
                            Catch
                            End Try
                        ElseIf Me.webpageplayerselect.Text = 3 Then
                            Try
                                Call sfwebdisplayer()

                                Call groupsoff()

                                ViewWebBrw3.Enabled = True
                                PlayerGroup3.Size = New System.Drawing.Size(0, 0)
                            Catch
                            End Try
                        ElseIf Me.webpageplayerselect.Text = 4 Then
                            Try
                                Call sfwebdisplayer()

                                Call groupsoff()

                                ViewWebBrw4.Enabled = True
                                PlayerGroup4.Size = New System.Drawing.Size(0, 0)
                            Catch
                            End Try
                        ElseIf Me.webpageplayerselect.Text = 5 Then
                            Try
                                Call sfwebdisplayer()

                                Call groupsoff()

                                ViewWebBrw5.Enabled = True
                                PlayerGroup5.Size = New System.Drawing.Size(0, 0)
                            Catch
                            End Try
                        ElseIf Me.webpageplayerselect.Text = 6 Then
                            Try
                                Call sfwebdisplayer()

                                Call groupsoff()

                                ViewWebBrw6.Enabled = True
                                PlayerGroup6.Size = New System.Drawing.Size(0, 0)
                            Catch
                            End Try
                        ElseIf Me.webpageplayerselect.Text = 7 Then
                            Try
                                Call sfwebdisplayer()

                                Call groupsoff()

                                ViewWebBrw7.Enabled = True
                                PlayerGroup7.Size = New System.Drawing.Size(0, 0)
                            Catch
                            End Try
                        ElseIf Me.webpageplayerselect.Text = 8 Then
                            Try
                                Call sfwebdisplayer()

                                Call groupsoff()

                                ViewWebBrw8.Enabled = True
                                PlayerGroup8.Size = New System.Drawing.Size(0, 0)
                            Catch
                            End Try
                        End If
                    End If


                ElseIf OPTPicBox2.Text = 10 Then

                    Try

                        ' The string "-1" is converted to the integer -1, which clears the
                        ' selection before the search.
                        Me.PictureListBox9.SelectedIndex = "-1"
                        Dim a As Integer
                        Dim x9Mstuff As String
                        ' Every item is tested, so when several names contain the search text, the
                        ' last one stays selected. An empty list leaves the selection cleared and
                        ' shows no message.
                        For a = 0 To PictureListBox9.Items.Count - 1
                            x9Mstuff = PictureListBox9.Items(a)
                            ' InStr returns the 1-based position of the search text, or 0, and If
                            ' treats any nonzero result as True. For an empty search string InStr
                            ' returns 1, so an empty picAccess1 matches every item and selects the
                            ' last one.
                            If InStr(x9Mstuff.ToLower, Me.picAccess1.Text.ToLower) Then
                                ' Position a is selected, so with duplicate names the copy
                                ' being scanned is selected, not the first equal item.
                                Me.PictureListBox9.SelectedIndex = a

                            End If
                        Next

                    Catch
                        ' Any exception in the search lands here, for example a Nothing item whose
                        ' ToLower fails. The search stops at that item.
                        MsgBox("Check to see if you have loaded a Picture List." + vbCr +
"Verificar si cargó un Listado de Fotografías." + vbCr +
 vbCr +
"Please insert the Picture name in the Picture Search Box option." + vbCr +
"Favor colocar el título de la Fotografía que desea buscar en el Encasillado de buscar Fotografía.", MsgBoxStyle.Information, "Pelnelia")

                    End Try

                ElseIf OPTPicBox2.Text = 11 Then

                    If Me.CompterApplicOpt.CheckState = CheckState.Checked Then

                        Try
                            ' Process.Start goes through the Windows shell, so a document or a URL
                            ' in appname1 opens in its associated program, as well as an
                            ' executable path. Any failure to start shows the message below.
                            System.Diagnostics.Process.Start(appname1.Text)
                        Catch ex As Exception
                            MsgBox("This Program cannot be opened by this application." + vbCr + vbCr +
"Please refer to the provided examples." + vbCr + vbCr +
"Esta aplicación no puede abrir este programa." + vbCr + vbCr +
"Favor referirse a los ejemplos provistos.",
MsgBoxStyle.Critical, "Try Again." + vbCr + vbCr +
"Intente de nuevo.")

                        End Try
                    End If

                ElseIf OPTPicBox2.Text = 12 Then
                    If Me.SoundFindCheckBox.CheckState = CheckState.Checked Then
                        If Me.findandplayselection.Text = 1 Then
                            Try
                                ' Player 1 under code 12 is the only search that leaves a match
                                ' selected. Players 2 to 8 here, and every player in the second
                                ' block, restore the previous selection.
                                Me.ChordsDJList1.SelectedIndex = "-1"
                                Dim a As Integer
                                Dim sname As String
                                ' Each match overwrites the selection and the saved index, so the
                                ' last matching name wins. The settings file is written once per
                                ' match.
                                For a = 0 To Me.ChordsDJList1.Items.Count - 1
                                    sname = Me.ChordsDJList1.Items(a)
                                    If InStr(sname.ToLower, Me.SoundFind1.Text.ToLower) Then
                                        Me.ChordsDJList1.SelectedIndex = a
                                        ' searchSaver1 is not reset before this search, so a
                                        ' search with no match keeps the index from an earlier
                                        ' search.
                                        My.Settings.searchSaver1 = a
                                        My.Settings.Save()
                                    End If
                                    ' Updated on every pass, so after the loop srchnum holds the
                                    ' 1-based position of the final selection, or 0 when nothing
                                    ' matched.
                                    srchnum.Text = Me.ChordsDJList1.SelectedIndex + 1
                                    SongTransits.Text = srchnum.Text
                                Next


                                If srchnum.Text = "-1" Then
                                    Me.ChordsDJList1.SelectedIndex = "0"

                                ElseIf srchnum.Text > Me.ChordsDJList1.Items.Count Or srchnum.Text < "-1" Then
                                    Me.ChordsDJList1.SelectedIndex = "0"
                                ElseIf srchnum.Text = "1" Then
                                    Me.ChordsDJList1.SelectedIndex = "0"
                                Else
                                    ' Steps the selection back one from the match. Example: a
                                    ' match at index 4 gives srchnum "5" and the list ends at
                                    ' index 3. A match at index 0 gives "1" and stays at 0 through
                                    ' the branch above.
                                    Me.ChordsDJList1.SelectedIndex -= 1
                                End If

                            Catch ex As Exception

                            End Try


                        ElseIf Me.findandplayselection.Text = 2 Then

                            ' Cleared first so that a search that matches nothing does not leave
                            ' an index from an earlier search behind.
                            My.Settings.searchSaver2 = Nothing
                            My.Settings.Save()
                            Try

                                ' Remembered in its own Try so a failure here does not stop the
                                ' search. The loop puts this index back after every item.
                                My.Settings.searchSavePrev2 = ChordsDJList2.SelectedIndex
                                My.Settings.Save()

                            Catch
                            End Try
                            Try
                                ChordsDJList2.SelectedIndex = "-1"
                                Dim a As Integer
                                Dim sname As String
                                For a = 0 To ChordsDJList2.Items.Count - 1
                                    sname = ChordsDJList2.Items(a)
                                    If InStr(sname.ToLower, Me.SoundFind1.Text.ToLower) Then
                                        ' SelectedIndexChanged is raised whenever the index
                                        ' actually changes, so a handler on this list runs for
                                        ' each match and for each restore on the next line.
                                        ChordsDJList2.SelectedIndex = a
                                        ' The last matching index lives only in this setting,
                                        ' because the next line puts the earlier selection back on
                                        ' the list.
                                        My.Settings.searchSaver2 = a
                                        My.Settings.Save()
                                    End If
                                    ' Runs on every pass, so the visible selection ends where it
                                    ' was before the search, and srchnum shows that earlier
                                    ' position plus one (0 if nothing was selected). If the saved
                                    ' index now lies past the end of the list, the assignment
                                    ' throws and the search stops silently after the first item.
                                    ChordsDJList2.SelectedIndex = My.Settings.searchSavePrev2

                                    srchnum.Text = ChordsDJList2.SelectedIndex + 1
                                    SongTransits.Text = srchnum.Text

                                Next

                            Catch ex As Exception
                            End Try

                        ElseIf Me.findandplayselection.Text = 3 Then

                            ' Players 3 to 8 repeat the player 2 search against their own list and
                            ' their own pair of settings.
                            My.Settings.searchSaver3 = Nothing
                            My.Settings.Save()
                            Try

                                My.Settings.searchSavePrev3 = ChordsDJList3.SelectedIndex
                                My.Settings.Save()

                            Catch
                            End Try
                            Try
                                ChordsDJList3.SelectedIndex = "-1"
                                Dim a As Integer
                                Dim sname As String
                                For a = 0 To ChordsDJList3.Items.Count - 1
                                    sname = ChordsDJList3.Items(a)
                                    If InStr(sname.ToLower, Me.SoundFind1.Text.ToLower) Then
                                        ChordsDJList3.SelectedIndex = a
                                        My.Settings.searchSaver3 = a
                                        My.Settings.Save()
                                    End If
                                    ChordsDJList3.SelectedIndex = My.Settings.searchSavePrev3
                                    srchnum.Text = ChordsDJList3.SelectedIndex + 1
                                    SongTransits.Text = srchnum.Text

                                Next
                            Catch ex As Exception

                            End Try

                        ElseIf Me.findandplayselection.Text = 4 Then

                            My.Settings.searchSaver4 = Nothing
                            My.Settings.Save()

                            Try

                                My.Settings.searchSavePrev4 = ChordsDJList4.SelectedIndex
                                My.Settings.Save()

                            Catch
                            End Try

                            Try
                                ChordsDJList4.SelectedIndex = "-1"
                                Dim a As Integer
                                Dim sname As String
                                For a = 0 To ChordsDJList4.Items.Count - 1
                                    sname = ChordsDJList4.Items(a)
                                    If InStr(sname.ToLower, Me.SoundFind1.Text.ToLower) Then
                                        ChordsDJList4.SelectedIndex = a
                                        My.Settings.searchSaver4 = a
                                        My.Settings.Save()
                                    End If
                                    ChordsDJList4.SelectedIndex = My.Settings.searchSavePrev4
                                    srchnum.Text = ChordsDJList4.SelectedIndex + 1
                                    SongTransits.Text = srchnum.Text

                                Next
                            Catch ex As Exception
                            End Try

                        ElseIf Me.findandplayselection.Text = 5 Then

                            My.Settings.searchSaver5 = Nothing
                            My.Settings.Save()

                            Try

                                My.Settings.searchSavePrev5 = ChordsDJList5.SelectedIndex
                                My.Settings.Save()

                            Catch
                            End Try

                            Try
                                ChordsDJList5.SelectedIndex = "-1"
                                Dim a As Integer
                                Dim sname As String

                                For a = 0 To ChordsDJList5.Items.Count - 1
                                    sname = ChordsDJList5.Items(a)
                                    If InStr(sname.ToLower, Me.SoundFind1.Text.ToLower) Then
                                        ChordsDJList5.SelectedIndex = a
                                        My.Settings.searchSaver5 = a
                                        My.Settings.Save()
                                    End If

                                    ChordsDJList5.SelectedIndex = My.Settings.searchSavePrev5
                                    srchnum.Text = ChordsDJList5.SelectedIndex + 1
                                    SongTransits.Text = srchnum.Text

                                Next
                            Catch ex As Exception

                            End Try

                        ElseIf Me.findandplayselection.Text = 6 Then

                            My.Settings.searchSaver6 = Nothing
                            My.Settings.Save()

                            Try

                                My.Settings.searchSavePrev6 = ChordsDJList6.SelectedIndex
                                My.Settings.Save()

                            Catch
                            End Try

                            Try
                                ChordsDJList6.SelectedIndex = "-1"
                                Dim a As Integer
                                Dim sname As String

                                For a = 0 To ChordsDJList6.Items.Count - 1
                                    sname = ChordsDJList6.Items(a)
                                    If InStr(sname.ToLower, Me.SoundFind1.Text.ToLower) Then
                                        ChordsDJList6.SelectedIndex = a
                                        My.Settings.searchSaver6 = a
                                        My.Settings.Save()
                                    End If

                                    ChordsDJList6.SelectedIndex = My.Settings.searchSavePrev6
                                    srchnum.Text = ChordsDJList6.SelectedIndex + 1
                                    SongTransits.Text = srchnum.Text

                                Next
                            Catch ex As Exception

                            End Try

                        ElseIf Me.findandplayselection.Text = 7 Then

                            My.Settings.searchSaver7 = Nothing
                            My.Settings.Save()

                            Try

                                My.Settings.searchSavePrev7 = ChordsDJList7.SelectedIndex
                                My.Settings.Save()

                            Catch
                            End Try

                            Try
                                ChordsDJList7.SelectedIndex = "-1"
                                Dim a As Integer

                                Dim sname As String

                                For a = 0 To ChordsDJList7.Items.Count - 1
                                    sname = ChordsDJList7.Items(a)
                                    If InStr(sname.ToLower, Me.SoundFind1.Text.ToLower) Then
                                        ChordsDJList7.SelectedIndex = a
                                        My.Settings.searchSaver7 = a
                                        My.Settings.Save()
                                    End If

                                    ChordsDJList7.SelectedIndex = My.Settings.searchSavePrev7
                                    srchnum.Text = ChordsDJList7.SelectedIndex + 1
                                    SongTransits.Text = srchnum.Text

                                Next
                            Catch ex As Exception

                            End Try

                        ElseIf Me.findandplayselection.Text = 8 Then


                            My.Settings.searchSaver8 = Nothing
                            My.Settings.Save()

                            Try

                                My.Settings.searchSavePrev8 = ChordsDJList8.SelectedIndex
                                My.Settings.Save()

                            Catch
                            End Try

                            Try
                                ChordsDJList8.SelectedIndex = "-1"
                                Dim a As Integer
                                Dim sname As String

                                For a = 0 To ChordsDJList8.Items.Count - 1
                                    sname = ChordsDJList8.Items(a)
                                    If InStr(sname.ToLower, Me.SoundFind1.Text.ToLower) Then
                                        ChordsDJList8.SelectedIndex = a
                                        My.Settings.searchSaver8 = a
                                        My.Settings.Save()
                                    End If
                                    ChordsDJList8.SelectedIndex = My.Settings.searchSavePrev8
                                    srchnum.Text = ChordsDJList8.SelectedIndex + 1
                                    SongTransits.Text = srchnum.Text
                                Next
                            Catch ex As Exception
                            End Try

                        End If
                    End If
                ElseIf OPTPicBox2.Text = 13 Then

                    ' Each mouse option unchecks its own checkbox before acting. One arming
                    ' performs the action once; later calls do nothing until the box is checked
                    ' again.
                    If Me.mousefunctChk.CheckState = CheckState.Checked Then

                        Me.mousefunctChk.CheckState = CheckState.Unchecked

                        If Me.mouse1Click.CheckState = CheckState.Checked Then
                            Me.mouse1Click.CheckState = CheckState.Unchecked
                            Try

                                ' CInt rounds, so "120.6" becomes 121, and it throws on
                                ' non-numeric text. A throw here drops the whole action through
                                ' the empty Catch without a message.
                                Dim mousex1fuctNumb As Integer = CInt(Me.mouseXfunct.Text)
                                Dim mousey1fuctNumb As Integer = CInt(Me.mouseYfunct.Text)
                                Me.Cursor = New Cursor(Cursor.Current.Handle)

                                Dim position1 As Point = New Point(mousex1fuctNumb, mousey1fuctNumb)
                                ' Cursor.Position uses screen coordinates, so mouseXfunct and
                                ' mouseYfunct are measured from the top-left of the primary
                                ' screen, not from this form.
                                Cursor.Position = position1
                                Call RightDown()

                                ' Timer109 is enabled only after the click call returns.
                                If Me.mouseClckProg.CheckState = CheckState.Checked Then
                                    Me.mouseClckProg.CheckState = CheckState.Unchecked
                                    Timer109.Enabled = True
                                End If

                            Catch
                            End Try

                        End If
                        If Me.mouse2Clicks.CheckState = CheckState.Checked Then
                            Me.mouse2Clicks.CheckState = CheckState.Unchecked
                            Try

                                Dim mousex1fuctNumb As Integer = CInt(Me.mouseXfunct.Text)
                                Dim mousey1fuctNumb As Integer = CInt(Me.mouseYfunct.Text)
                                Me.Cursor = New Cursor(Cursor.Current.Handle)

                                Dim position1 As Point = New Point(mousex1fuctNumb, mousey1fuctNumb)
                                Cursor.Position = position1
                                Call GenRigthDown()

                                ' This branch does not uncheck mouseClckProg. If mouse2Clicks2 is
                                ' also armed, the next branch sees it checked too and starts its
                                ' own 12 second wait as well.
                                If Me.mouseClckProg.CheckState = CheckState.Checked Then
                                    ' The wait is a one-shot timer, so the window keeps
                                    ' repainting and responding for these 5 seconds. The 12 second
                                    ' wait below does the same.
                                    EnableTimerAfter(Timer109, 5000)
                                End If

                            Catch
                            End Try

                        End If
                        If Me.mouse2Clicks2.CheckState = CheckState.Checked Then
                            Me.mouse2Clicks2.CheckState = CheckState.Unchecked
                            Try

                                Dim mousex1fuctNumb As Integer = CInt(Me.mouseXfunct.Text)
                                Dim mousey1fuctNumb As Integer = CInt(Me.mouseYfunct.Text)
                                Me.Cursor = New Cursor(Cursor.Current.Handle)

                                Dim position1 As Point = New Point(mousex1fuctNumb, mousey1fuctNumb)
                                Cursor.Position = position1
                                Call GenRigthDown()

                                If Me.mouseClckProg.CheckState = CheckState.Checked Then
                                    Me.mouseClckProg.CheckState = CheckState.Unchecked
                                    EnableTimerAfter(Timer109, 12000)
                                End If

                            Catch
                            End Try

                        End If
                    End If

                ElseIf OPTPicBox2.Text = 14 Then
                    If Me.AutoCollActvChk.CheckState = CheckState.Checked Then


                        ' Change events fire only if the box was unchecked before; setting it
                        ' again has no effect. Codes 14 and 15 exist only in this block.
                        ActvSmartCollage.CheckState = CheckState.Checked

                    End If
                ElseIf OPTPicBox2.Text = 15 Then
                    If Me.AutoColDesActChk.CheckState = CheckState.Checked Then


                        ActvSmartCollage.CheckState = CheckState.Unchecked

                    End If
                End If

                ' Runs after every code whenever StartPlayer is checked, not just after code 9. A
                ' scheduled shutdown, email or search therefore also starts the player named in
                ' PlayerOption. When photo functions are on, the StartPlayer step of the second
                ' block starts the same player again.
                If StartPlayer.CheckState = CheckState.Checked Then
                    Try
                        If Me.PlayerOption.Text = 1 Then
                            Timer33.Enabled = True
                            Me.cmplayer1.URL = Me.ChordsDJList1.SelectedItem
                            Timer1.Start()
                            Timer7.Start()
                            Pause1.Visible = True

                            Me.cmplayer1.Visible = True
                            ' The count goes through a string to FormatNumber with no decimals, so
                            ' 1234 items show as "1,234" with the current culture's group
                            ' separator. The other players use CStr and show "1234".
                            Me.TCount.Text = CStr(FormatNumber(CType(Me.ChordsDJList1.Items.Count, String), 0))
                            If Me.AutoOpenPlayers.Checked = False Then

                            ElseIf Me.AutoOpenPlayers.Checked = True Then

                                ' With AutoOpenPlayers checked, each player hides its Groupdown
                                ' control, shows GroupUp and enables its own timer. These are
                                ' Timer50 for player 1, then every second timer up to Timer64 for
                                ' player 8.
                                Me.Groupdown.Visible = False
                                Me.Timer50.Enabled = True
                                Me.GroupUp.Visible = True
                            End If
                        ElseIf Me.PlayerOption.Text = 2 Then
                            Timer34.Enabled = True

                            cmplayer2.URL = ChordsDJList2.SelectedItem
                            Timer2.Start()
                            Timer8.Start()
                            playselec2.Visible = False
                            Pause2.Visible = True

                            cmplayer2.Visible = True
                            TCount2.Text = CStr(ChordsDJList2.Items.Count)
                            If Me.AutoOpenPlayers.Checked = False Then

                            ElseIf Me.AutoOpenPlayers.Checked = True Then

                                Me.Groupdown2.Visible = False
                                Me.Timer52.Enabled = True
                                Me.GroupUp2.Visible = True
                            End If
                        ElseIf Me.PlayerOption.Text = 3 Then
                            Timer35.Enabled = True
                            cmplayer3.URL = ChordsDJList3.SelectedItem
                            Timer3.Start()
                            Timer9.Start()
                            playselec3.Visible = False
                            Pause3.Visible = True

                            cmplayer3.Visible = True
                            TCount3.Text = CStr(ChordsDJList3.Items.Count)
                            If Me.AutoOpenPlayers.Checked = False Then

                            ElseIf Me.AutoOpenPlayers.Checked = True Then

                                Me.Groupdown3.Visible = False
                                Me.Timer54.Enabled = True
                                Me.GroupUp3.Visible = True
                            End If
                        ElseIf Me.PlayerOption.Text = 4 Then
                            Timer36.Enabled = True
                            cmplayer4.URL = ChordsDJList4.SelectedItem
                            Timer4.Start()
                            Timer10.Start()
                            playselec4.Visible = False
                            Pause4.Visible = True

                            cmplayer4.Visible = True
                            TCount4.Text = CStr(ChordsDJList4.Items.Count)
                            If Me.AutoOpenPlayers.Checked = False Then

                            ElseIf Me.AutoOpenPlayers.Checked = True Then

                                Me.Groupdown4.Visible = False
                                Me.Timer56.Enabled = True
                                Me.GroupUp4.Visible = True
                            End If
                        ElseIf Me.PlayerOption.Text = 5 Then
                            Timer37.Enabled = True
                            cmplayer5.URL = ChordsDJList5.SelectedItem
                            Timer5.Start()
                            Timer11.Start()
                            playselec5.Visible = False
                            Pause5.Visible = True

                            cmplayer5.Visible = True
                            TCount5.Text = CStr(ChordsDJList5.Items.Count)
                            If Me.AutoOpenPlayers.Checked = False Then

                            ElseIf Me.AutoOpenPlayers.Checked = True Then

                                Me.Groupdown5.Visible = False
                                Me.Timer58.Enabled = True
                                Me.GroupUp5.Visible = True
                            End If
                        ElseIf Me.PlayerOption.Text = 6 Then
                            Timer38.Enabled = True

                            Timer12.Enabled = True
                            cmplayer6.URL = ChordsDJList6.SelectedItem
                            Timer6.Start()
                            Timer12.Start()
                            Pause6.Visible = True

                            cmplayer6.Visible = True
                            TCount6.Text = CStr(ChordsDJList6.Items.Count)
                            If Me.AutoOpenPlayers.Checked = False Then

                            ElseIf Me.AutoOpenPlayers.Checked = True Then

                                Me.Groupdown6.Visible = False
                                Me.Timer60.Enabled = True
                                Me.GroupUp6.Visible = True
                            End If
                        ElseIf Me.PlayerOption.Text = 7 Then
                            Timer39.Enabled = True
                            cmplayer7.URL = ChordsDJList7.SelectedItem
                            Timer13.Start()
                            Timer19.Start()
                            playselec7.Visible = False
                            Pause7.Visible = True

                            cmplayer7.Visible = True
                            TCount7.Text = CStr(ChordsDJList7.Items.Count)
                            If Me.AutoOpenPlayers.Checked = False Then

                            ElseIf Me.AutoOpenPlayers.Checked = True Then

                                Me.Groupdown7.Visible = False
                                Me.Timer62.Enabled = True
                                Me.GroupUp7.Visible = True
                            End If
                        ElseIf Me.PlayerOption.Text = 8 Then
                            Timer40.Enabled = True
                            cmplayer8.URL = ChordsDJList8.SelectedItem
                            Timer14.Start()
                            Timer20.Start()
                            playselec8.Visible = False
                            Pause8.Visible = True

                            cmplayer8.Visible = True
                            TCount8.Text = CStr(ChordsDJList8.Items.Count)
                            If Me.AutoOpenPlayers.Checked = True Then

                                Me.Groupdown8.Visible = False
                                Me.Timer64.Enabled = True
                                Me.GroupUp8.Visible = True
                            End If
                        End If
                    Catch
                        ' Non-numeric PlayerOption ends up here. A number outside 1 to 8 matches
                        ' no branch and shows nothing.
                        MessageBox.Show("Enter a Player number from 1 to 8." + vbCr + "Entrar número de Reproductor entre el 1 al 8.")
                    End Try
                End If


            End If

        Catch
        End Try

        ' This block runs even when PhotoFunctionsCheckBox is unchecked, and after the first block
        ' when it is checked. Codes 0 to 7 mean the same as above. Here 8 opens the web view, 9
        ' searches PictureListBox1, 10 opens a program and 11 searches a playlist; 12 to 15 do
        ' nothing. With photo functions on, code 8 raises a player's volume above and opens the
        ' web view here. Code 9 opens the web view and searches pictures, code 10 searches
        ' pictures and opens a program, and code 11 opens a program and searches a playlist.
        Try


            If OPTPicBox2.Text = 0 Then
                ' As in the first block, PchkActivatebox2 is unchecked before starting, so
                ' code 0 here is a one-shot step.
                If PchkActivatebox2.CheckState = CheckState.Checked Then
                    PchkActivatebox2.CheckState = CheckState.Unchecked

                    If Me.PlayAllPlayrsSimult.CheckState = CheckState.Checked Then
                        Try
                            Timer33.Enabled = True
                            Me.cmplayer1.URL = Me.ChordsDJList1.SelectedItem
                            Timer1.Start()
                            Timer7.Start()
                            Pause1.Visible = True

                            Me.cmplayer1.Visible = True


                            Timer34.Enabled = True
                            cmplayer2.URL = ChordsDJList2.SelectedItem
                            Timer2.Start()
                            Timer8.Start()
                            playselec2.Visible = False
                            Pause2.Visible = True
                            cmplayer2.Visible = True
                            Timer35.Enabled = True
                            cmplayer3.URL = ChordsDJList3.SelectedItem
                            Timer3.Start()
                            Timer9.Start()
                            playselec3.Visible = False

                            Pause3.Visible = True
                            cmplayer3.Visible = True
                            Timer36.Enabled = True

                            cmplayer4.URL = ChordsDJList4.SelectedItem
                            Timer4.Start()
                            Timer10.Start()
                            playselec4.Visible = False
                            Pause4.Visible = True
                            cmplayer4.Visible = True
                            Timer37.Enabled = True

                            cmplayer5.URL = ChordsDJList5.SelectedItem
                            Timer5.Start()
                            Timer11.Start()
                            playselec5.Visible = False
                            Pause5.Visible = True
                            cmplayer5.Visible = True
                            Timer38.Enabled = True
                            Timer12.Enabled = True
                            cmplayer6.URL = ChordsDJList6.SelectedItem
                            Timer6.Start()
                            Timer12.Start()
                            Pause6.Visible = True
                            cmplayer6.Visible = True
                            Timer39.Enabled = True
                            cmplayer7.URL = ChordsDJList7.SelectedItem
                            Timer13.Start()
                            Timer19.Start()
                            playselec7.Visible = False
                            Pause7.Visible = True
                            cmplayer7.Visible = True
                            Timer40.Enabled = True
                            cmplayer8.URL = ChordsDJList8.SelectedItem
                            Timer14.Start()
                            Timer20.Start()
                            playselec8.Visible = False
                            Pause8.Visible = True
                            cmplayer8.Visible = True
                        Catch
                        End Try

                    End If
                End If
            ElseIf OPTPicBox2.Text = 1 Then

                If ShutDownOpt.CheckState = CheckState.Checked Then
                    Shell("shutdown -s -t 60", AppWinStyle.MinimizedFocus)
                    ' Shell does not wait, so the 60 second countdown is already running while
                    ' this box is open. The code 1 path of the first block shows no such message.
                    MsgBox("Your Computer will shut down in 60 seconds." + vbCr + vbCr +
           "Su Computadora se apagará en 60 segundos.")
                End If
            ElseIf OPTPicBox2.Text = 2 Then
                If RestartOpt.CheckState = CheckState.Checked Then
                    Shell("shutdown -r -t 60", AppWinStyle.MinimizedFocus)
                End If
            ElseIf OPTPicBox2.Text = 3 Then
                If emailOption.CheckState = CheckState.Checked Then
                    Try
                        ' create a mail message object
                        Dim to1 As New MailAddress(Me.txtFrom.Text)
                        Dim from1 As New MailAddress(Me.txtUsername.Text)
                        ' The argument order is the same as in the first block: txtFrom is the
                        ' sender and txtUsername the recipient. No statistics text is written
                        ' here, so this send uses whatever the boxes hold, including text the
                        ' first block wrote in the same call.
                        Dim Message As New MailMessage(to1, from1)


                        ' set the e-mail content to be formatted in HTML
                        Message.IsBodyHtml = True

                        ' set the e-mail body to the contents of the textarea


                        Message.Body = Me.rtbmessage.Text

                        ' set the message subject


                        Message.Subject = Me.txtSubject.Text


                        ' create an SMTP client
                        Dim Client As New SmtpClient(Me.txtServer.Text)


                        ' create a credentials object for login to the SMTP server
                        Dim Credentials As New System.Net.NetworkCredential(Me.txtFrom.Text, Me.txtPassword.Text)


                        ' tell the SMTP client which credentials to use
                        Client.Credentials = Credentials

                        Client.EnableSsl = True

                        ' The port rules match the first block: bad text or an out-of-range port
                        ' ends in the outer Catch with the send-problem message.
                        Client.Port = CType(Me.puerto.Text, Integer)
                        Try
                            ' send the message to your inbox
                            Client.Send(Message)

                            ' display a message to indicate success
                            MessageBox.Show("Message sent successfully!" + vbCr + "Mensaje enviado exitosamente!")

                        Catch ex As Exception

                            ' display an error message to indicate failure
                            MessageBox.Show("There was a problem sending your message. Please try again." + vbCr + "Error de envio!. Favor intentar nuevamente.")

                        Finally
                            Message.Dispose()
                            Client.Dispose()
                        End Try


                    Catch
                        MessageBox.Show("There was a problem sending your message. Please try again." + vbCr + "Error de envio!. Favor intentar nuevamente.")
                    End Try
                End If
            ElseIf OPTPicBox2.Text = 4 Then
                If stoplyerOption.CheckState = CheckState.Checked Then
                    Try
                        If Me.PlayerStopInput.Text = 1 Then
                            Timer25.Enabled = True
                            playselec1.Visible = True
                            Timer1.Stop()
                            Timer7.Stop()
                            ProgressBar1.Value = 0
                            Me.cmplayer1.URL = ""
                        ElseIf Me.PlayerStopInput.Text = 2 Then
                            Timer26.Enabled = True
                            playselec2.Visible = True
                            Timer2.Stop()
                            Timer8.Stop()
                            ProgressBar2.Value = 0

                            cmplayer2.URL = ""
                        ElseIf Me.PlayerStopInput.Text = 3 Then
                            Timer27.Enabled = True
                            playselec3.Visible = True
                            Timer3.Stop()
                            Timer9.Stop()
                            ProgressBar3.Value = 0
                            cmplayer3.URL = ""

                        ElseIf Me.PlayerStopInput.Text = 4 Then
                            Timer28.Enabled = True
                            playselec4.Visible = True
                            Timer4.Stop()
                            Timer10.Stop()
                            ProgressBar4.Value = 0

                            cmplayer4.URL = ""
                        ElseIf Me.PlayerStopInput.Text = 5 Then
                            Timer29.Enabled = True
                            playselec5.Visible = True
                            Timer5.Stop()
                            Timer11.Stop()
                            ProgressBar5.Value = 0

                            cmplayer5.URL = ""
                        ElseIf Me.PlayerStopInput.Text = 6 Then
                            Timer30.Enabled = True
                            playselec6.Visible = True
                            Timer6.Stop()
                            Timer12.Stop()
                            ProgressBar6.Value = 0

                            cmplayer6.URL = ""
                        ElseIf Me.PlayerStopInput.Text = 7 Then
                            Timer31.Enabled = True
                            playselec7.Visible = True
                            Timer13.Stop()
                            Timer19.Stop()
                            ProgressBar7.Value = 0

                            cmplayer7.URL = ""
                        ElseIf Me.PlayerStopInput.Text = 8 Then
                            Timer32.Enabled = True
                            playselec8.Visible = True
                            Timer14.Stop()
                            Timer20.Stop()
                            ProgressBar8.Value = 0

                            cmplayer8.URL = ""
                        End If
                    Catch
                        MessageBox.Show("Enter a Player number from 1 to 8." + vbCr + "Entrar número de Reproductor entre el 1 al 8.")
                    End Try
                End If
            ElseIf OPTPicBox2.Text = 5 Then
                If startplyerOption.CheckState = CheckState.Checked Then
                    Try
                        If Me.PlayerStartInput.Text = 1 Then
                            Timer33.Enabled = True
                            Me.cmplayer1.URL = Me.ChordsDJList1.SelectedItem
                            Timer1.Start()
                            Timer7.Start()
                            Pause1.Visible = True

                            Me.cmplayer1.Visible = True
                        ElseIf Me.PlayerStartInput.Text = 2 Then
                            Timer34.Enabled = True
                            cmplayer2.URL = ChordsDJList2.SelectedItem
                            Timer2.Start()
                            Timer8.Start()
                            playselec2.Visible = False
                            Pause2.Visible = True

                            cmplayer2.Visible = True
                        ElseIf Me.PlayerStartInput.Text = 3 Then
                            Timer35.Enabled = True
                            cmplayer3.URL = ChordsDJList3.SelectedItem
                            Timer3.Start()
                            Timer9.Start()
                            playselec3.Visible = False
                            Pause3.Visible = True

                            cmplayer3.Visible = True
                        ElseIf Me.PlayerStartInput.Text = 4 Then
                            Timer36.Enabled = True
                            cmplayer4.URL = ChordsDJList4.SelectedItem
                            Timer4.Start()
                            Timer10.Start()
                            playselec4.Visible = False
                            Pause4.Visible = True

                            cmplayer4.Visible = True
                        ElseIf Me.PlayerStartInput.Text = 5 Then
                            Timer37.Enabled = True
                            cmplayer5.URL = ChordsDJList5.SelectedItem
                            Timer5.Start()
                            Timer11.Start()
                            playselec5.Visible = False
                            Pause5.Visible = True

                            cmplayer5.Visible = True
                        ElseIf Me.PlayerStartInput.Text = 6 Then
                            Timer38.Enabled = True
                            Timer12.Enabled = True
                            cmplayer6.URL = ChordsDJList6.SelectedItem
                            Timer6.Start()
                            Timer12.Start()
                            Pause6.Visible = True

                            cmplayer6.Visible = True
                        ElseIf Me.PlayerStartInput.Text = 7 Then
                            Timer39.Enabled = True
                            cmplayer7.URL = ChordsDJList7.SelectedItem
                            Timer13.Start()
                            Timer19.Start()
                            playselec7.Visible = False
                            Pause7.Visible = True

                            cmplayer7.Visible = True
                        ElseIf Me.PlayerStartInput.Text = 8 Then
                            Timer40.Enabled = True
                            cmplayer8.URL = ChordsDJList8.SelectedItem
                            Timer14.Start()
                            Timer20.Start()
                            playselec8.Visible = False
                            Pause8.Visible = True

                            cmplayer8.Visible = True
                        End If
                    Catch
                        MessageBox.Show("Enter a Player number from 1 to 8." + vbCr + "Entrar número de Reproductor entre el 1 al 8.")
                    End Try
                End If

            ElseIf OPTPicBox2.Text = 6 Then
                Me.remindmethis1.Text = Me.RemindMeTBox.Text
                Me.Reminder1.Visible = True
                MessageBoard.Show()

                MessageBoard.RemindMeTBox.Text = Me.RemindMeTBox.Text


            ElseIf OPTPicBox2.Text = 7 Then
                If Me.LowerPlayersAccessOpt1.CheckState = CheckState.Checked Then
                    If Me.VolumeLowerInput.Text = 1 Then
                        Timer25.Start()
                    ElseIf Me.VolumeLowerInput.Text = 2 Then
                        Timer26.Start()
                    ElseIf Me.VolumeLowerInput.Text = 3 Then
                        Timer27.Start()
                    ElseIf Me.VolumeLowerInput.Text = 4 Then
                        Timer28.Start()
                    ElseIf Me.VolumeLowerInput.Text = 5 Then
                        Timer29.Start()
                    ElseIf Me.VolumeLowerInput.Text = 6 Then
                        Timer30.Start()
                    ElseIf Me.VolumeLowerInput.Text = 7 Then
                        Timer31.Start()
                    ElseIf Me.VolumeLowerInput.Text = 8 Then
                        Timer32.Start()
                    End If
                End If
            ElseIf OPTPicBox2.Text = 8 Then

                ' Code 8 here is the same web view the first block runs under code 9.
                If Me.GoWbpageOption.CheckState = CheckState.Checked Then
                    If Me.StartPlayer.CheckState = CheckState.Checked Then
                        Try
                            If Me.PlayerOption.Text = 1 Then
                                ' As in the first block, the player started here is started again
                                ' by the StartPlayer step at the end of this block.
                                Call player1()
                                My.Forms.Menu.Unpause.Enabled = True
                                Pause1.Visible = True
                                Me.cmplayer1.Visible = True
                            ElseIf Me.PlayerOption.Text = 2 Then
                                Call player2()
                                playselec2.Visible = False
                                Pause2.Visible = True
                                cmplayer2.Visible = True
                            ElseIf Me.PlayerOption.Text = 3 Then
                                Call player3()
                                playselec3.Visible = False
                                Pause3.Visible = True
                                cmplayer3.Visible = True
                            ElseIf Me.PlayerOption.Text = 4 Then
                                Call player4()
                                playselec4.Visible = False
                                Pause4.Visible = True
                                cmplayer4.Visible = True
                            ElseIf Me.PlayerOption.Text = 5 Then
                                Call player5()
                                playselec5.Visible = False
                                Pause5.Visible = True
                                cmplayer5.Visible = True
                            ElseIf Me.PlayerOption.Text = 6 Then
                                Call player6()
                                playselec6.Visible = False
                                Pause6.Visible = True
                                cmplayer6.Visible = True
                            ElseIf Me.PlayerOption.Text = 7 Then
                                Call player7()
                                playselec7.Visible = False
                                Pause7.Visible = True

                                cmplayer7.Visible = True
                            ElseIf Me.PlayerOption.Text = 8 Then
                                Call player8()
                                playselec8.Visible = False

                                Pause8.Visible = True
                                cmplayer8.Visible = True
                            End If
                        Catch
                            MessageBox.Show("Enter a Player number from 1 to 8." + vbCr + "Entrar número de Reproductor entre el 1 al 8.")
                        End Try
                    End If


                    If Me.webpageplayerselect.Text = 1 Then
                        Try
                            Call sfwebdisplayer()
                            Call groupsoff()

                            ViewWebBrw1.Enabled = True
                            PlayerGroup1.Size = New System.Drawing.Size(0, 0)
                        Catch
                        End Try
                    ElseIf Me.webpageplayerselect.Text = 2 Then
                        Try
                            Call sfwebdisplayer()
                            Call groupsoff()

                            ViewWebBrw2.Enabled = True

                            PlayerGroup2.Size = New System.Drawing.Size(0, 0)
                        Catch
                        End Try
                    ElseIf Me.webpageplayerselect.Text = 3 Then
                        Try
                            Call sfwebdisplayer()
                            Call groupsoff()

                            ViewWebBrw3.Enabled = True
                            PlayerGroup3.Size = New System.Drawing.Size(0, 0)
                        Catch
                        End Try
                    ElseIf Me.webpageplayerselect.Text = 4 Then
                        Try
                            Call sfwebdisplayer()
                            Call groupsoff()

                            ViewWebBrw4.Enabled = True
                            PlayerGroup4.Size = New System.Drawing.Size(0, 0)
                        Catch
                        End Try
                    ElseIf Me.webpageplayerselect.Text = 5 Then
                        Try
                            Call sfwebdisplayer()
                            Call groupsoff()

                            ViewWebBrw5.Enabled = True
                            PlayerGroup5.Size = New System.Drawing.Size(0, 0)
                        Catch
                        End Try
                    ElseIf Me.webpageplayerselect.Text = 6 Then
                        Try
                            Call sfwebdisplayer()
                            Call groupsoff()

                            ViewWebBrw6.Enabled = True
                            PlayerGroup6.Size = New System.Drawing.Size(0, 0)
                        Catch
                        End Try
                    ElseIf Me.webpageplayerselect.Text = 7 Then
                        Try
                            Call sfwebdisplayer()
                            Call groupsoff()

                            ViewWebBrw7.Enabled = True
                            PlayerGroup7.Size = New System.Drawing.Size(0, 0)
                        Catch
                        End Try
                    ElseIf Me.webpageplayerselect.Text = 8 Then
                        Try
                            Call sfwebdisplayer()
                            Call groupsoff()

                            ViewWebBrw8.Enabled = True
                            PlayerGroup8.Size = New System.Drawing.Size(0, 0)
                        Catch
                        End Try
                    End If
                End If
            ElseIf OPTPicBox2.Text = 9 Then

                ' Code 9 here searches PictureListBox1 with the text in PicBox1. The first block's
                ' code 10 searches PictureListBox9 with picAccess1. The same rules apply: the last
                ' match wins, a duplicate name selects the copy being scanned, and an empty search
                ' box selects the last item.
                Try
                    Me.PictureListBox1.SelectedIndex = "-1"
                    Dim b As Integer
                    Dim x1Mstuff As String
                    For b = 0 To PictureListBox1.Items.Count - 1
                        x1Mstuff = PictureListBox1.Items(b)
                        If InStr(x1Mstuff.ToLower, Me.PicBox1.Text.ToLower) Then
                            Me.PictureListBox1.SelectedIndex = b
                        End If
                    Next


                Catch
                    MsgBox("Check to see if you have loaded a Picture List." + vbCr +
"Verificar si cargó un Listado de Fotografías." + vbCr +
 vbCr +
"Please insert the Picture name in the Picture Search Box option." + vbCr +
"Favor colocar el título de la Fotografía que desea buscar en el Encasillado de buscar Fotografía.", MsgBoxStyle.Information, "Pelnelia")


                End Try


            ElseIf OPTPicBox2.Text = 10 Then

                If CompterApplicOpt.CheckState = CheckState.Checked Then

                    Try

                        ' This is the program launch that the first block runs under code 11.
                        System.Diagnostics.Process.Start(appname1.Text)

                    Catch ex As Exception

                        MsgBox("This Program cannot be opened by this application." + vbCr + vbCr +
"Please refer to the provided examples." + vbCr + vbCr +
"Esta aplicación no puede abrir este programa." + vbCr + vbCr +
"Favor referirse a los ejemplos provistos.",
MsgBoxStyle.Critical, "Try Again." + vbCr + vbCr +
"Intente de nuevo.")
                    End Try

                End If


            ElseIf OPTPicBox2.Text = 11 Then

                If Me.SoundFindCheckBox.CheckState = CheckState.Checked Then

                    If Me.findandplayselection.Text = 1 Then
                        ' This search clears searchSaver1 and restores the previous selection, so
                        ' the match is kept only in the setting. Player 1 under code 12 in the
                        ' first block works differently.
                        My.Settings.searchSaver1 = Nothing
                        My.Settings.Save()

                        Try

                            My.Settings.searchSavePrev1 = ChordsDJList1.SelectedIndex
                            My.Settings.Save()

                        Catch
                        End Try

                        Try
                            Me.ChordsDJList1.SelectedIndex = "-1"
                            Dim a As Integer
                            Dim sname1 As String
                            For a = 0 To Me.ChordsDJList1.Items.Count - 1
                                sname1 = Me.ChordsDJList1.Items(a)
                                If InStr(sname1.ToLower, Me.SoundFind1.Text.ToLower) Then
                                    Me.ChordsDJList1.SelectedIndex = a
                                    My.Settings.searchSaver1 = a
                                    My.Settings.Save()
                                End If


                                ChordsDJList1.SelectedIndex = My.Settings.searchSavePrev1
                                srchnum.Text = ChordsDJList1.SelectedIndex + 1
                                SongTransits.Text = srchnum.Text
                            Next
                        Catch ex As Exception

                        End Try
                    ElseIf Me.findandplayselection.Text = 2 Then
                        My.Settings.searchSaver2 = Nothing
                        My.Settings.Save()

                        Try

                            My.Settings.searchSavePrev2 = ChordsDJList2.SelectedIndex
                            My.Settings.Save()

                        Catch
                        End Try

                        Try
                            Me.ChordsDJList2.SelectedIndex = "-1"
                            Dim a As Integer
                            Dim sname2 As String

                            For a = 0 To ChordsDJList2.Items.Count - 1
                                sname2 = Me.ChordsDJList2.Items(a)
                                If InStr(sname2.ToLower, Me.SoundFind1.Text.ToLower) Then
                                    Me.ChordsDJList2.SelectedIndex = a
                                    My.Settings.searchSaver2 = a
                                    My.Settings.Save()
                                End If

                                ChordsDJList2.SelectedIndex = My.Settings.searchSavePrev2
                                srchnum.Text = ChordsDJList2.SelectedIndex + 1
                                SongTransits.Text = srchnum.Text

                            Next

                        Catch ex As Exception

                        End Try
                    ElseIf Me.findandplayselection.Text = 3 Then

                        My.Settings.searchSaver3 = Nothing
                        My.Settings.Save()

                        Try

                            My.Settings.searchSavePrev3 = ChordsDJList3.SelectedIndex
                            My.Settings.Save()

                        Catch
                        End Try

                        Try
                            Me.ChordsDJList3.SelectedIndex = "-1"
                            Dim a As Integer
                            Dim sname3 As String

                            For a = 0 To ChordsDJList3.Items.Count - 1
                                sname3 = Me.ChordsDJList3.Items(a)
                                If InStr(sname3.ToLower, Me.SoundFind1.Text.ToLower) Then
                                    Me.ChordsDJList3.SelectedIndex = a
                                    My.Settings.searchSaver3 = a
                                    My.Settings.Save()
                                End If

                                ChordsDJList3.SelectedIndex = My.Settings.searchSavePrev3
                                srchnum.Text = ChordsDJList3.SelectedIndex + 1
                                SongTransits.Text = srchnum.Text
                            Next

                        Catch ex As Exception

                        End Try
                    ElseIf Me.findandplayselection.Text = 4 Then

                        My.Settings.searchSaver4 = Nothing
                        My.Settings.Save()

                        Try

                            My.Settings.searchSavePrev4 = ChordsDJList4.SelectedIndex
                            My.Settings.Save()

                        Catch
                        End Try

                        Try

                            Me.ChordsDJList4.SelectedIndex = "-1"
                            Dim a As Integer
                            Dim sname4 As String

                            For a = 0 To ChordsDJList4.Items.Count - 1
                                sname4 = Me.ChordsDJList4.Items(a)
                                If InStr(sname4.ToLower, Me.SoundFind1.Text.ToLower) Then
                                    Me.ChordsDJList4.SelectedIndex = a
                                    My.Settings.searchSaver4 = a
                                    My.Settings.Save()
                                End If

                                ChordsDJList4.SelectedIndex = My.Settings.searchSavePrev4
                                srchnum.Text = ChordsDJList4.SelectedIndex + 1
                                SongTransits.Text = srchnum.Text
                            Next

                        Catch ex As Exception

                        End Try
                    ElseIf Me.findandplayselection.Text = 5 Then

                        My.Settings.searchSaver5 = Nothing
                        My.Settings.Save()

                        Try

                            My.Settings.searchSavePrev5 = ChordsDJList5.SelectedIndex
                            My.Settings.Save()

                        Catch
                        End Try

                        Try

                            Me.ChordsDJList5.SelectedIndex = "-1"
                            Dim a As Integer
                            Dim sname5 As String

                            For a = 0 To ChordsDJList5.Items.Count - 1
                                sname5 = Me.ChordsDJList5.Items(a)
                                If InStr(sname5.ToLower, Me.SoundFind1.Text.ToLower) Then
                                    Me.ChordsDJList5.SelectedIndex = a
                                    My.Settings.searchSaver5 = a
                                    My.Settings.Save()
                                End If

                                ChordsDJList5.SelectedIndex = My.Settings.searchSavePrev5
                                srchnum.Text = ChordsDJList5.SelectedIndex + 1
                                SongTransits.Text = srchnum.Text
                            Next

                        Catch ex As Exception

                        End Try
                    ElseIf Me.findandplayselection.Text = 6 Then

                        My.Settings.searchSaver6 = Nothing
                        My.Settings.Save()

                        Try

                            My.Settings.searchSavePrev6 = ChordsDJList6.SelectedIndex
                            My.Settings.Save()

                        Catch
                        End Try

                        Try

                            Me.ChordsDJList6.SelectedIndex = "-1"
                            Dim a As Integer
                            Dim sname6 As String

                            For a = 0 To ChordsDJList6.Items.Count - 1
                                sname6 = Me.ChordsDJList6.Items(a)
                                If InStr(sname6.ToLower, Me.SoundFind1.Text.ToLower) Then
                                    Me.ChordsDJList6.SelectedIndex = a
                                    My.Settings.searchSaver6 = a
                                    My.Settings.Save()
                                End If

                                ChordsDJList6.SelectedIndex = My.Settings.searchSavePrev6
                                srchnum.Text = ChordsDJList6.SelectedIndex + 1
                                SongTransits.Text = srchnum.Text
                            Next

                        Catch ex As Exception

                        End Try
                    ElseIf Me.findandplayselection.Text = 7 Then

                        My.Settings.searchSaver7 = Nothing
                        My.Settings.Save()

                        Try

                            My.Settings.searchSavePrev7 = ChordsDJList7.SelectedIndex
                            My.Settings.Save()

                        Catch
                        End Try

                        Try
                            Me.ChordsDJList7.SelectedIndex = "-1"
                            Dim a As Integer
                            Dim sname7 As String

                            For a = 0 To ChordsDJList7.Items.Count - 1
                                sname7 = Me.ChordsDJList7.Items(a)
                                If InStr(sname7.ToLower, Me.SoundFind1.Text.ToLower) Then
                                    Me.ChordsDJList7.SelectedIndex = a
                                    My.Settings.searchSaver7 = a
                                    My.Settings.Save()
                                End If

                                ChordsDJList7.SelectedIndex = My.Settings.searchSavePrev7
                                srchnum.Text = ChordsDJList7.SelectedIndex + 1
                                SongTransits.Text = srchnum.Text
                            Next

                        Catch ex As Exception
                        End Try
                    ElseIf Me.findandplayselection.Text = 8 Then
                        My.Settings.searchSaver8 = Nothing
                        My.Settings.Save()

                        Try

                            My.Settings.searchSavePrev8 = ChordsDJList8.SelectedIndex
                            My.Settings.Save()

                        Catch
                        End Try

                        Try

                            Me.ChordsDJList8.SelectedIndex = "-1"
                            Dim a As Integer
                            Dim sname8 As String
                            For a = 0 To ChordsDJList8.Items.Count - 1
                                sname8 = Me.ChordsDJList8.Items(a)
                                If InStr(sname8.ToLower, Me.SoundFind1.Text.ToLower) Then
                                    Me.ChordsDJList8.SelectedIndex = a
                                    My.Settings.searchSaver8 = a
                                    My.Settings.Save()
                                End If

                                ChordsDJList8.SelectedIndex = My.Settings.searchSavePrev8
                                srchnum.Text = ChordsDJList8.SelectedIndex + 1
                                SongTransits.Text = srchnum.Text
                            Next
                        Catch ex As Exception

                        End Try
                    End If
                End If


            End If

            ' Runs whenever StartPlayer is checked, after any code and whether or not
            ' PhotoFunctionsCheckBox is checked. It starts the player through playerN and enables
            ' the raise timer. Of the player's timer pair it enables only the second timer (Timer7
            ' to Timer12, Timer19, Timer20); the first timers are not started here.
            If StartPlayer.CheckState = CheckState.Checked Then
                Try
                    If Me.PlayerOption.Text = 1 Then
                        Timer33.Enabled = True
                        Call player1()
                        ' Menu is reached through My.Forms, so if that form does not exist yet,
                        ' its default instance is created here without being shown.
                        My.Forms.Menu.Unpause.Enabled = True
                        Timer7.Enabled = True
                        Pause1.Visible = True
                        Me.cmplayer1.Visible = True
                    ElseIf Me.PlayerOption.Text = 2 Then
                        Timer34.Enabled = True
                        Timer8.Enabled = True
                        Call player2()

                        playselec2.Visible = False
                        Pause2.Visible = True
                        cmplayer2.Visible = True
                    ElseIf Me.PlayerOption.Text = 3 Then
                        Timer35.Enabled = True
                        Timer9.Enabled = True
                        Call player3()
                        playselec3.Visible = False
                        Pause3.Visible = True
                        cmplayer3.Visible = True
                    ElseIf Me.PlayerOption.Text = 4 Then
                        Timer36.Enabled = True
                        Timer10.Enabled = True
                        Call player4()
                        playselec4.Visible = False
                        Pause4.Visible = True
                        cmplayer4.Visible = True
                    ElseIf Me.PlayerOption.Text = 5 Then
                        Timer37.Enabled = True
                        Timer11.Enabled = True
                        Call player5()
                        playselec5.Visible = False
                        Pause5.Visible = True
                        cmplayer5.Visible = True
                    ElseIf Me.PlayerOption.Text = 6 Then
                        Timer38.Enabled = True
                        Timer12.Enabled = True
                        Call player6()
                        playselec6.Visible = False
                        Pause6.Visible = True
                        cmplayer6.Visible = True
                    ElseIf Me.PlayerOption.Text = 7 Then
                        Timer39.Enabled = True
                        Timer19.Enabled = True
                        Call player7()
                        playselec7.Visible = False
                        Pause7.Visible = True

                        cmplayer7.Visible = True
                    ElseIf Me.PlayerOption.Text = 8 Then
                        Timer40.Enabled = True
                        Timer20.Enabled = True
                        Call player8()
                        playselec8.Visible = False

                        Pause8.Visible = True
                        cmplayer8.Visible = True
                    End If
                Catch
                    MessageBox.Show("Enter a Player number from 1 to 8." + vbCr + "Entrar número de Reproductor entre el 1 al 8.")
                End Try
            End If


        Catch
        End Try
    End Sub
End Class

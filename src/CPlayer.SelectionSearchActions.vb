Option Compare Text
Imports System.Net
Imports System.Net.Mail
Imports WMPLib 'is the main windows player
Imports System.IO 'is the directory player
Imports System.Data.OleDb ' this allows to read excel faster without office

Imports System.Runtime.InteropServices
Imports System.Threading
Imports System.Text.RegularExpressions

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form



    Public Sub songsearching3()
        songsearching3(schkActivatebox1, OPTSearchBox1)
    End Sub
    ''' <summary>
    ''' Runs the action whose code is in OPTSearchBox1 once, when schkActivatebox1 is ticked. The
    ''' scheduled tasks of Timer98 pass their own tick box and action box.
    ''' </summary>
    Public Sub songsearching3(ByVal schkActivatebox1 As CheckBox, ByVal OPTSearchBox1 As TextBox)
        Try
            If schkActivatebox1.CheckState = Windows.Forms.CheckState.Checked Then
                schkActivatebox1.CheckState = Windows.Forms.CheckState.Unchecked
                If OPTSearchBox1.Text = 0 Then
                    If PlayAllPlayrsSimult.CheckState = Windows.Forms.CheckState.Checked Then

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
                    End If 'playall
                ElseIf OPTSearchBox1.Text = 1 Then 'shutdown option 1
                    If ShutDownOpt.CheckState = Windows.Forms.CheckState.Checked Then
                        Shell("shutdown -s -t 60")
                    End If
                ElseIf OPTSearchBox1.Text = 2 Then 'restart option 2
                    If RestartOpt.CheckState = Windows.Forms.CheckState.Checked Then
                        Shell("shutdown -r -t 60")
                    End If
                ElseIf OPTSearchBox1.Text = 3 Then 'email 3
                    If emailOption.CheckState = Windows.Forms.CheckState.Checked Then
                        schkActivatebox1.CheckState = Windows.Forms.CheckState.Unchecked 'becomes unchecked after function is preformed
                        emailOption.CheckState = Windows.Forms.CheckState.Unchecked ' becomes unchecked after function is preformed
                        Try
                            Dim Fromuser As MailAddress = New MailAddress(txtFrom.Text)
                            Dim ToUser As MailAddress = New MailAddress(txtUsername.Text)
                            Dim correo = New MailMessage(Fromuser, ToUser)
                            'set the text and body of message
                            If statistics.CheckState = Windows.Forms.CheckState.Checked Then
                                txtSubject.Text = "Collage Mania Statistics - Informe Estadístico"
                                rtbMessage.Text = ("Current selection playing is  " & Chr(13) & Chr(10) & "La Selección corriendo Actual es:" & "   " & SelectionRunning.Text & "    Index # / Indice #   :" & indexingNum1.Text)

                            End If 'check statistics

                            correo.IsBodyHtml = True
                            correo.Body = rtbMessage.Text
                            correo.Subject = txtSubject.Text
                            'Configure the SMTP client
                            Dim smtpC = New SmtpClient(txtServer.Text)
                            Dim account = New NetworkCredential(txtFrom.Text, txtPassword.Text)

                            smtpC.Credentials = account
                            smtpC.EnableSsl = True 'setting the ssl = TRUE, in the votes seem to be useful to prevent problems
                            smtpC.Port = puerto.Text '587 setting the port, yahoo used 465, others use 25 or 587, hotmail use 587! others diffrent

                            'send message
                            schkActivatebox1.CheckState = Windows.Forms.CheckState.Unchecked
                            Try

                                smtpC.Send(correo) 'send the mesge
                                MessageBox.Show("Message sent successfully!" & Chr(13) _
                                & "Mensaje enviado exitosamente!")
                                schkActivatebox1.CheckState = Windows.Forms.CheckState.Unchecked 'becomes unchecked after function is preformed
                            Catch ex As Exception
                                MessageBox.Show("There was a problem sending your message. Please try again." & Chr(13) _
                                & "Error de envio!. Favor intentar nuevamente.")
                            End Try
                            schkActivatebox1.CheckState = Windows.Forms.CheckState.Unchecked 'becomes unchecked after function is preformed
                            emailOption.CheckState = Windows.Forms.CheckState.Unchecked 'becomes unchecked after function is preformed
                            correo.Dispose()
                            smtpC.Dispose()
                        Catch
                            MessageBox.Show("There was a problem sending your message. Please try again." & Chr(13) _
                            & "Error de envio!. Favor intentar nuevamente.")
                        End Try
                    End If
                ElseIf OPTSearchBox1.Text = 4 Then 'stop player 4
                    If stoplyerOption.CheckState = Windows.Forms.CheckState.Checked Then
                        Try


                            If PlayerStopInput.Text = 1 Then
                                Timer25.Enabled = True
                                playselec1.Visible = True
                                Timer1.Stop()
                                Timer7.Stop()
                                ProgressBar1.Value = 0
                                Me.cmplayer1.URL = ""
                            ElseIf PlayerStopInput.Text = 2 Then
                                Timer26.Enabled = True
                                playselec2.Visible = True
                                Timer2.Stop()
                                Timer8.Stop()
                                ProgressBar2.Value = 0
                                cmplayer2.URL = ""
                            ElseIf PlayerStopInput.Text = 3 Then
                                Timer27.Enabled = True
                                playselec3.Visible = True
                                Timer3.Stop()
                                Timer9.Stop()
                                ProgressBar3.Value = 0
                                cmplayer3.URL = ""
                            ElseIf PlayerStopInput.Text = 4 Then
                                Timer28.Enabled = True
                                playselec4.Visible = True
                                Timer4.Stop()
                                Timer10.Stop()
                                ProgressBar4.Value = 0
                                cmplayer4.URL = ""
                            ElseIf PlayerStopInput.Text = 5 Then
                                Timer29.Enabled = True
                                playselec5.Visible = True
                                Timer5.Stop()
                                Timer11.Stop()
                                ProgressBar5.Value = 0
                                cmplayer5.URL = ""
                            ElseIf PlayerStopInput.Text = 6 Then
                                Timer30.Enabled = True
                                playselec6.Visible = True
                                Timer6.Stop()
                                Timer12.Stop()
                                ProgressBar6.Value = 0
                                cmplayer6.URL = ""
                            ElseIf PlayerStopInput.Text = 7 Then
                                Timer31.Enabled = True
                                playselec7.Visible = True
                                Timer13.Stop()
                                Timer19.Stop()
                                ProgressBar7.Value = 0
                                cmplayer7.URL = ""
                            ElseIf PlayerStopInput.Text = 8 Then
                                Timer32.Enabled = True
                                playselec8.Visible = True
                                Timer14.Stop()
                                Timer20.Stop()
                                ProgressBar8.Value = 0
                                cmplayer8.URL = ""
                            End If
                            'stops
                        Catch
                            MessageBox.Show("Enter a Player number from 1 to 8." & Chr(13) _
                            & "Entrar número de Reproductor entre el 1 al 8.")
                        End Try
                    End If ' is the stop player option
                ElseIf OPTSearchBox1.Text = 5 Then 'player to start
                    If startplyerOption.CheckState = Windows.Forms.CheckState.Checked Then
                        Try
                            'starts 
                            'start any of the players

                            If PlayerStartInput.Text = 1 Then

                                Timer33.Enabled = True
                                player1()

                                My.Forms.Menu.Unpause.Enabled = True
                                Pause1.Visible = True 'activates the hidden visibility layer so the pause button can be pressed
                                Me.cmplayer1.Visible = True
                                TCount.Text = FormatNumber(Me.ChordsDJList1.Items.Count, 0)


                            ElseIf PlayerStartInput.Text = 2 Then
                                Timer34.Enabled = True
                                player2()

                                playselec2.Visible = False
                                Pause2.Visible = True
                                cmplayer2.Visible = True
                                TCount2.Text = ChordsDJList2.Items.Count

                            ElseIf PlayerStartInput.Text = 3 Then
                                Timer35.Enabled = True
                                player3()
                                playselec3.Visible = False
                                Pause3.Visible = True
                                cmplayer3.Visible = True
                                TCount3.Text = ChordsDJList3.Items.Count

                            ElseIf PlayerStartInput.Text = 4 Then
                                Timer36.Enabled = True
                                player4()
                                playselec4.Visible = False
                                Pause4.Visible = True
                                cmplayer4.Visible = True
                                TCount4.Text = ChordsDJList4.Items.Count

                            ElseIf PlayerStartInput.Text = 5 Then
                                Timer37.Enabled = True
                                player5()
                                playselec5.Visible = False
                                Pause5.Visible = True
                                cmplayer5.Visible = True
                                TCount5.Text = ChordsDJList5.Items.Count

                            ElseIf PlayerStartInput.Text = 6 Then
                                Timer38.Enabled = True
                                player6()
                                playselec6.Visible = False
                                Pause6.Visible = True
                                cmplayer6.Visible = True
                                TCount6.Text = ChordsDJList6.Items.Count

                            ElseIf PlayerStartInput.Text = 7 Then
                                Timer39.Enabled = True
                                player7()
                                playselec7.Visible = False
                                Pause7.Visible = True
                                cmplayer7.Visible = True
                                TCount7.Text = ChordsDJList7.Items.Count

                            ElseIf PlayerStartInput.Text = 8 Then
                                Timer40.Enabled = True
                                player8()
                                playselec8.Visible = False
                                Pause8.Visible = True
                                cmplayer8.Visible = True
                                TCount8.Text = ChordsDJList8.Items.Count
                            End If
                            'starts 
                        Catch
                            MessageBox.Show("Enter a Player number from 1 to 8." & Chr(13) _
                            & "Entrar número de Reproductor entre el 1 al 8.")
                        End Try
                    End If
                ElseIf OPTSearchBox1.Text = 6 Then
                    Try
                        remindmethis1.Text = RemindMeTBox.Text
                        Reminder1.Visible = True
                        MessageBoard.Show()
                        MessageBoard.RemindMeTBox.Text = RemindMeTBox.Text
                    Catch
                    End Try
                ElseIf OPTSearchBox1.Text = 7 Then
                    Try
                        If LowerPlayersAccessOpt1.CheckState = Windows.Forms.CheckState.Checked Then
                            ' is a lower volume timmer
                            If VolumeLowerInput.Text = 1 Then

                                Timer25.Start()
                            ElseIf VolumeLowerInput.Text = 2 Then

                                Timer26.Start()
                            ElseIf VolumeLowerInput.Text = 3 Then

                                Timer27.Start()
                            ElseIf VolumeLowerInput.Text = 4 Then

                                Timer28.Start()
                            ElseIf VolumeLowerInput.Text = 5 Then

                                Timer29.Start()
                            ElseIf VolumeLowerInput.Text = 6 Then

                                Timer30.Start()
                            ElseIf VolumeLowerInput.Text = 7 Then

                                Timer31.Start()
                            ElseIf VolumeLowerInput.Text = 8 Then

                                Timer32.Start()
                            End If

                        End If
                    Catch
                    End Try
                ElseIf OPTSearchBox1.Text = 8 Then ' is volume raiser

                    Try
                        If RaiserPlayersAccessOpt1.CheckState = Windows.Forms.CheckState.Checked Then
                            'raiser timmer
                            If VolumeRaiserInput.Text = 1 Then

                                Timer33.Start()
                            ElseIf VolumeRaiserInput.Text = 2 Then

                                Timer34.Start()
                            ElseIf VolumeRaiserInput.Text = 3 Then

                                Timer35.Start()
                            ElseIf VolumeRaiserInput.Text = 4 Then

                                Timer36.Start()
                            ElseIf VolumeRaiserInput.Text = 5 Then

                                Timer37.Start()
                            ElseIf VolumeRaiserInput.Text = 6 Then

                                Timer38.Start()
                            ElseIf VolumeRaiserInput.Text = 7 Then

                                Timer39.Start()
                            ElseIf VolumeRaiserInput.Text = 8 Then

                                Timer40.Start()
                            End If

                        End If
                    Catch
                    End Try
                ElseIf OPTSearchBox1.Text = 9 Then 'start webpage and stop playeroption
                    If GoWbpageOption.CheckState = Windows.Forms.CheckState.Checked Then
                        If webpageplayerselect.Text = 1 Then
                            Try ' will set a error incase that there is no webpage displayer instance in sfwebdisplayer

                                sfwebdisplayer()
                                groupsoff()
                                ViewWebBrw1.Enabled = True
                                PlayerGroup1.Size = New Size(0, 0)
                            Catch
                            End Try

                        ElseIf webpageplayerselect.Text = 2 Then
                            Try ' will set a error incase that there is no webpage displayer instance in sfwebdisplayer

                                sfwebdisplayer()
                                groupsoff()
                                ViewWebBrw2.Enabled = True
                                PlayerGroup2.Size = New Size(0, 0)
                            Catch
                            End Try

                        ElseIf webpageplayerselect.Text = 3 Then
                            Try
                                sfwebdisplayer()
                                groupsoff()
                                ViewWebBrw3.Enabled = True
                                PlayerGroup3.Size = New Size(0, 0)
                            Catch
                            End Try

                        ElseIf webpageplayerselect.Text = 4 Then
                            Try ' will set a error incase that there is no webpage displayer instance in sfwebdisplayer

                                sfwebdisplayer()
                                groupsoff()
                                ViewWebBrw4.Enabled = True
                                PlayerGroup4.Size = New Size(0, 0)

                            Catch
                            End Try
                        ElseIf webpageplayerselect.Text = 5 Then
                            Try ' will set a error incase that there is no webpage displayer instance in sfwebdisplayer

                                sfwebdisplayer()
                                groupsoff()
                                ViewWebBrw5.Enabled = True
                                PlayerGroup5.Size = New Size(0, 0)

                            Catch
                            End Try
                        ElseIf webpageplayerselect.Text = 6 Then
                            Try ' will set a error incase that there is no webpage displayer instance in sfwebdisplayer

                                sfwebdisplayer()
                                groupsoff()
                                ViewWebBrw6.Enabled = True
                                PlayerGroup6.Size = New Size(0, 0)

                            Catch
                            End Try
                        ElseIf webpageplayerselect.Text = 7 Then
                            Try ' will set a error incase that there is no webpage displayer instance in sfwebdisplayer

                                sfwebdisplayer()
                                groupsoff()
                                ViewWebBrw7.Enabled = True
                                PlayerGroup7.Size = New Size(0, 0)

                            Catch
                            End Try
                        ElseIf webpageplayerselect.Text = 8 Then
                            Try ' will set a error incase that there is no webpage displayer instance in sfwebdisplayer

                                sfwebdisplayer()
                                groupsoff()
                                ViewWebBrw8.Enabled = True
                                PlayerGroup8.Size = New Size(0, 0)
                            Catch
                            End Try
                        End If 'webbox
                    End If
                ElseIf OPTSearchBox1.Text = 10 Then
                    Try
                        PictureListBox1.SelectedIndex = -1
                        For Indexing = 0 To PictureListBox1.Items.Count - 1 Step 1
                            Dim buscalo As String
                            buscalo = PictureListBox1.Items(Indexing)
                            If InStr(buscalo.ToLower(), PicBox1.Text.ToLower()) Then
                                PictureListBox1.SelectedIndex = Indexing 'It will try to find and play the item in the reproduction list with the word or group of words written
                            End If
                        Next
                    Catch
                        MsgBox("Check to see if you have loaded a Picture List." & Chr(13) _
                        & "Verificar si cargó un Listado de Fotografías." & Chr(13) _
                        & Chr(13) _
                        & "Please insert the Picture name in the Picture Search Box option." & Chr(13) _
                        & "Favor colocar el título de la Fotografía que desea buscar en el Encasillado de buscar Fotografía.", MsgBoxStyle.Information, "Pelnelia")
                    End Try
                ElseIf OPTSearchBox1.Text = 11 Then
                    If CompterApplicOpt.CheckState = Windows.Forms.CheckState.Checked Then
                        Try
                            Process.Start(appname1.Text) 'This will try to open the provided application and give an alert in case it doesn't

                        Catch ex As Exception
                            MsgBox("This Program cannot be opened by this application." & Chr(13) _
                            & Chr(13) _
                            & "Please refer to the provided examples." & Chr(13) _
                            & Chr(13) _
                            & "Esta aplicación no puede abrir este programa." & Chr(13) _
                            & Chr(13) _
                            & "Favor referirse a los ejemplos provistos.", MsgBoxStyle.Critical, "Try Again." & Chr(13) _
                            & Chr(13) _
                            & "Intente de nuevo.")

                        End Try
                    End If ' is close compacpapplication.
                ElseIf OPTSearchBox1.Text = 12 Then 'is close sound find in collage.

                    If SoundFindCheckBox.CheckState = Windows.Forms.CheckState.Checked Then

                        If (findandplayselection.Text) = 1 Then

                            My.Settings.searchSaver1 = Nothing
                            My.Settings.Save()
                            'saves setting
                            Try
                                'finds text
                                My.Settings.searchSavePrev1 = Me.ChordsDJList1.SelectedIndex
                                My.Settings.Save()
                            Catch
                            End Try ' at times the index is 0 therefore i placed error control, may cause other problems
                            Try
                                Me.ChordsDJList1.SelectedIndex = -1
                                For Indexing = 0 To Me.ChordsDJList1.Items.Count - 1 Step 1
                                    Dim buscalo As String
                                    buscalo = Me.ChordsDJList1.Items(Indexing)
                                    If InStr(buscalo.ToLower(), SoundFind1.Text.ToLower()) Then
                                        Me.ChordsDJList1.SelectedIndex = Indexing
                                        'It will try to find and play the item in the reproduction list with the word or group of words written

                                        'It will try to find and play the item in the reproduction list with the word or group of words written
                                        My.Settings.searchSaver1 = Indexing
                                        My.Settings.Save()

                                    End If

                                    Me.ChordsDJList1.SelectedIndex = CInt(My.Settings.searchSavePrev1)
                                    srchnum.Text = Me.ChordsDJList1.SelectedIndex + 1
                                    SongTransits.Text = srchnum.Text
                                Next
                            Catch ex As Exception

                            End Try

                        ElseIf (findandplayselection.Text) = 2 Then
                            'sets setting

                            'sets setting

                            My.Settings.searchSaver2 = Nothing
                            My.Settings.Save()
                            'saves setting
                            Try
                                'finds text
                                My.Settings.searchSavePrev2 = ChordsDJList2.SelectedIndex
                                My.Settings.Save()
                            Catch
                            End Try ' at times the index is 0 therefore i placed error control, may cause other problems
                            Try
                                ChordsDJList2.SelectedIndex = -1
                                For Indexing = 0 To ChordsDJList2.Items.Count - 1 Step 1
                                    Dim buscalo As String
                                    buscalo = ChordsDJList2.Items(Indexing)
                                    If InStr(buscalo.ToLower(), SoundFind1.Text.ToLower()) Then
                                        ChordsDJList2.SelectedIndex = Indexing
                                        'It will try to find and play the item in the reproduction list with the word or group of words written

                                        'It will try to find and play the item in the reproduction list with the word or group of words written
                                        My.Settings.searchSaver2 = Indexing
                                        My.Settings.Save()

                                    End If

                                    ChordsDJList2.SelectedIndex = CInt(My.Settings.searchSavePrev2)
                                    srchnum.Text = ChordsDJList2.SelectedIndex + 1
                                    SongTransits.Text = srchnum.Text
                                Next
                            Catch ex As Exception
                            End Try

                        ElseIf (findandplayselection.Text) = 3 Then
                            'sets setting
                            My.Settings.searchSaver3 = Nothing


                            My.Settings.Save()
                            'saves setting
                            Try
                                'finds text
                                My.Settings.searchSavePrev3 = ChordsDJList3.SelectedIndex
                                My.Settings.Save()
                            Catch
                            End Try ' at times the index is 0 therefore i placed error control, may cause other problems
                            Try
                                ChordsDJList3.SelectedIndex = -1
                                For Indexing = 0 To ChordsDJList3.Items.Count - 1 Step 1
                                    Dim buscalo As String
                                    buscalo = ChordsDJList3.Items(Indexing)
                                    If InStr(buscalo.ToLower(), SoundFind1.Text.ToLower()) Then
                                        ChordsDJList3.SelectedIndex = Indexing
                                        'It will try to find and play the item in the reproduction list with the word or group of words written

                                        'It will try to find and play the item in the reproduction list with the word or group of words written
                                        My.Settings.searchSaver3 = Indexing
                                        My.Settings.Save()

                                    End If

                                    ChordsDJList3.SelectedIndex = CInt(My.Settings.searchSavePrev3)
                                    srchnum.Text = ChordsDJList3.SelectedIndex + 1
                                    SongTransits.Text = srchnum.Text
                                Next
                            Catch ex As Exception
                            End Try

                        ElseIf (findandplayselection.Text) = 4 Then
                            'sets setting
                            My.Settings.searchSaver4 = Nothing

                            'setting
                            My.Settings.Save()
                            'saves setting
                            Try
                                'finds text
                                My.Settings.searchSavePrev4 = ChordsDJList4.SelectedIndex
                                My.Settings.Save()
                            Catch
                            End Try ' at times the index is 0 therefore i placed error control, may cause other problems
                            Try
                                ChordsDJList4.SelectedIndex = -1
                                For Indexing = 0 To ChordsDJList4.Items.Count - 1 Step 1
                                    Dim buscalo As String
                                    buscalo = ChordsDJList4.Items(Indexing)
                                    If InStr(buscalo.ToLower(), SoundFind1.Text.ToLower()) Then
                                        ChordsDJList4.SelectedIndex = Indexing
                                        'It will try to find and play the item in the reproduction list with the word or group of words written


                                        'It will try to find and play the item in the reproduction list with the word or group of words written
                                        My.Settings.searchSaver4 = Indexing
                                        My.Settings.Save()

                                    End If

                                    ChordsDJList4.SelectedIndex = CInt(My.Settings.searchSavePrev4)
                                    srchnum.Text = ChordsDJList4.SelectedIndex + 1
                                    SongTransits.Text = srchnum.Text
                                Next
                            Catch ex As Exception
                            End Try
                        ElseIf (findandplayselection.Text) = 5 Then
                            'sets setting
                            My.Settings.searchSaver5 = Nothing

                            'setting
                            My.Settings.Save()
                            'saves setting
                            Try
                                'finds text
                                My.Settings.searchSavePrev5 = ChordsDJList5.SelectedIndex
                                My.Settings.Save()
                            Catch
                            End Try ' at times the index is 0 therefore i placed error control, may cause other problems
                            Try
                                ChordsDJList5.SelectedIndex = -1
                                For Indexing = 0 To ChordsDJList5.Items.Count - 1 Step 1
                                    Dim buscalo As String
                                    buscalo = ChordsDJList5.Items(Indexing)
                                    If InStr(buscalo.ToLower(), SoundFind1.Text.ToLower()) Then
                                        ChordsDJList5.SelectedIndex = Indexing
                                        'It will try to find and play the item in the reproduction list with the word or group of words written


                                        'It will try to find and play the item in the reproduction list with the word or group of words written
                                        My.Settings.searchSaver5 = Indexing
                                        My.Settings.Save()

                                    End If

                                    ChordsDJList5.SelectedIndex = CInt(My.Settings.searchSavePrev5)
                                    srchnum.Text = ChordsDJList5.SelectedIndex + 1
                                    SongTransits.Text = srchnum.Text
                                Next
                            Catch ex As Exception
                            End Try

                        ElseIf (findandplayselection.Text) = 6 Then
                            'sets setting
                            My.Settings.searchSaver6 = Nothing

                            'setting
                            My.Settings.Save()
                            'saves setting
                            Try
                                'finds text
                                My.Settings.searchSavePrev6 = ChordsDJList6.SelectedIndex
                                My.Settings.Save()
                            Catch
                            End Try ' at times the index is 0 therefore i placed error control, may cause other problems
                            Try
                                ChordsDJList6.SelectedIndex = -1
                                For Indexing = 0 To ChordsDJList6.Items.Count - 1 Step 1
                                    Dim buscalo As String
                                    buscalo = ChordsDJList6.Items(Indexing)
                                    If InStr(buscalo.ToLower(), SoundFind1.Text.ToLower()) Then
                                        ChordsDJList6.SelectedIndex = Indexing
                                        'It will try to find and play the item in the reproduction list with the word or group of words written


                                        'It will try to find and play the item in the reproduction list with the word or group of words written
                                        My.Settings.searchSaver6 = Indexing
                                        My.Settings.Save()

                                    End If

                                    ChordsDJList6.SelectedIndex = CInt(My.Settings.searchSavePrev6)
                                    srchnum.Text = ChordsDJList6.SelectedIndex + 1
                                    SongTransits.Text = srchnum.Text
                                Next
                            Catch ex As Exception
                            End Try
                        ElseIf (findandplayselection.Text) = 7 Then
                            'sets setting
                            My.Settings.searchSaver7 = Nothing


                            'setting
                            My.Settings.Save()
                            'saves setting
                            Try
                                'finds text
                                My.Settings.searchSavePrev7 = ChordsDJList7.SelectedIndex
                                My.Settings.Save()
                            Catch
                            End Try ' at times the index is 0 therefore i placed error control, may cause other problems
                            Try
                                ChordsDJList7.SelectedIndex = -1
                                For Indexing = 0 To ChordsDJList7.Items.Count - 1 Step 1
                                    Dim buscalo As String
                                    buscalo = ChordsDJList7.Items(Indexing)
                                    If InStr(buscalo.ToLower(), SoundFind1.Text.ToLower()) Then
                                        ChordsDJList7.SelectedIndex = Indexing
                                        'It will try to find and play the item in the reproduction list with the word or group of words written


                                        'It will try to find and play the item in the reproduction list with the word or group of words written
                                        My.Settings.searchSaver7 = Indexing
                                        My.Settings.Save()

                                    End If

                                    ChordsDJList7.SelectedIndex = CInt(My.Settings.searchSavePrev7)
                                    srchnum.Text = ChordsDJList7.SelectedIndex + 1
                                    SongTransits.Text = srchnum.Text
                                Next
                            Catch ex As Exception
                            End Try
                        ElseIf (findandplayselection.Text) = 8 Then
                            'sets setting
                            My.Settings.searchSaver8 = Nothing

                            'setting
                            My.Settings.Save()
                            'saves setting
                            Try
                                'finds text
                                My.Settings.searchSavePrev8 = ChordsDJList8.SelectedIndex
                                My.Settings.Save()
                            Catch
                            End Try ' at times the index is 0 therefore i placed error control, may cause other problems
                            Try
                                ChordsDJList8.SelectedIndex = -1
                                For Indexing = 0 To ChordsDJList8.Items.Count - 1 Step 1
                                    Dim buscalo As String
                                    buscalo = ChordsDJList8.Items(Indexing)
                                    If InStr(buscalo.ToLower(), SoundFind1.Text.ToLower()) Then
                                        ChordsDJList8.SelectedIndex = Indexing
                                        'It will try to find and play the item in the reproduction list with the word or group of words written
                                        'It will try to find and play the item in the reproduction list with the word or group of words written
                                        My.Settings.searchSaver8 = Indexing
                                        My.Settings.Save()

                                    End If

                                    ChordsDJList8.SelectedIndex = CInt(My.Settings.searchSavePrev8)
                                    srchnum.Text = ChordsDJList8.SelectedIndex + 1
                                    SongTransits.Text = srchnum.Text
                                Next 'end with for list.
                            Catch ex As Exception
                            End Try 'end of reproduction list 8
                        End If 'is close find and play in collage
                    End If 'is close selection from sound find in collage.
                ElseIf OPTSearchBox1.Text = 13 Then 'is mouse functions
                    If mousefunctChk.CheckState = Windows.Forms.CheckState.Checked Then
                        mousefunctChk.CheckState = Windows.Forms.CheckState.Unchecked
                        If mouse1Click.CheckState = Windows.Forms.CheckState.Checked Then
                            mouse1Click.CheckState = Windows.Forms.CheckState.Unchecked

                            Try
                                Dim mousexcoor As Integer
                                Dim mouseycoor As Integer
                                mousexcoor = mouseXfunct.Text
                                mouseycoor = mouseYfunct.Text
                                Cursor = New Cursor(Cursor.Current.Handle)

                                Cursor.Position = New Point(mousexcoor, mouseycoor)

                                Call RightDown() 'sends a click down
                                If mouseClckProg.CheckState = Windows.Forms.CheckState.Checked Then
                                    mouseClckProg.CheckState = Windows.Forms.CheckState.Unchecked
                                    Timer109.Enabled = True
                                End If

                            Catch

                            End Try

                        End If
                        If mouse2Clicks.CheckState = Windows.Forms.CheckState.Checked Then
                            mouse2Clicks.CheckState = Windows.Forms.CheckState.Unchecked
                            Try
                                Dim mousexcoor As Integer
                                Dim mouseycoor As Integer
                                mousexcoor = mouseXfunct.Text
                                mouseycoor = mouseYfunct.Text
                                Cursor = New Cursor(Cursor.Current.Handle)

                                Cursor.Position = New Point(mousexcoor, mouseycoor)

                                Call GenRigthDown() 'sends a left and right click down, simulating 2 clicks
                                If mouseClckProg.CheckState = Windows.Forms.CheckState.Checked Then

                                    EnableTimerAfter(Timer109, 5000)
                                End If
                            Catch
                            End Try
                        End If
                        If mouse2Clicks2.CheckState = Windows.Forms.CheckState.Checked Then
                            mouse2Clicks2.CheckState = Windows.Forms.CheckState.Unchecked
                            Try
                                Dim mousexcoor As Integer
                                Dim mouseycoor As Integer
                                mousexcoor = mouseXfunct.Text
                                mouseycoor = mouseYfunct.Text
                                Cursor = New Cursor(Cursor.Current.Handle)

                                Cursor.Position = New Point(mousexcoor, mouseycoor)

                                Call GenRigthDown() 'sends a left and right click down, simulating 2 clicks
                                If mouseClckProg.CheckState = Windows.Forms.CheckState.Checked Then
                                    mouseClckProg.CheckState = Windows.Forms.CheckState.Unchecked
                                    EnableTimerAfter(Timer109, 12000)
                                End If
                            Catch
                            End Try
                        End If
                    End If 'if  close mousefunctChk.CheckState = Windows.Forms.CheckState.Checked  

                ElseIf OPTSearchBox1.Text = 14 Then
                    '05/09/15  Option 14 is Auto Collage Activation Option 
                    If AutoCollActvChk.CheckState = Windows.Forms.CheckState.Checked Then
                        ActvSmartCollage.CheckState = Windows.Forms.CheckState.Checked

                    End If
                    '05/09/15 
                ElseIf OPTSearchBox1.Text = 15 Then
                    '05/09/15  Option 15 is Auto Collage Deactivation Option 
                    If AutoColDesActChk.CheckState = Windows.Forms.CheckState.Checked Then
                        ActvSmartCollage.CheckState = Windows.Forms.CheckState.Unchecked

                    End If
                    '05/09/15 
                End If
            End If
            schkActivatebox1.CheckState = Windows.Forms.CheckState.Unchecked

        Catch

        End Try


        Try

            If schkActivatebox2.CheckState = Windows.Forms.CheckState.Checked Then
                schkActivatebox2.CheckState = Windows.Forms.CheckState.Unchecked
                If OPTSearchBox2.Text = 0 Then
                ElseIf OPTSearchBox2.Text = 1 Then 'shutdown option 1
                    If ShutDownOpt.CheckState = Windows.Forms.CheckState.Checked Then
                        Shell("shutdown -s -t 60")
                    End If
                ElseIf OPTSearchBox2.Text = 2 Then 'restart option 2
                    If RestartOpt.CheckState = Windows.Forms.CheckState.Checked Then
                        Shell("shutdown -r -t 60")
                    End If
                ElseIf OPTSearchBox2.Text = 3 Then 'email 3
                    If emailOption.CheckState = Windows.Forms.CheckState.Checked Then
                        schkActivatebox2.CheckState = Windows.Forms.CheckState.Unchecked 'becomes unchecked after function is preformed
                        emailOption.CheckState = Windows.Forms.CheckState.Unchecked 'becomes unchecked after function is preformed
                        Try
                            Dim Fromuser As MailAddress = New MailAddress(txtFrom.Text)
                            Dim ToUser As MailAddress = New MailAddress(txtUsername.Text)
                            Dim correo = New MailMessage(Fromuser, ToUser)
                            'set the text and body of message

                            correo.IsBodyHtml = True
                            correo.Body = rtbMessage.Text
                            correo.Subject = txtSubject.Text
                            'Configure the SMTP client
                            Dim smtpC = New SmtpClient(txtServer.Text)
                            Dim account = New NetworkCredential(txtFrom.Text, txtPassword.Text)

                            smtpC.Credentials = account
                            smtpC.EnableSsl = True 'setting the ssl = TRUE, in the votes seem to be useful to prevent problems
                            smtpC.Port = puerto.Text '587 setting the port, yahoo used 465, others use 25 or 587, hotmail use 587! others diffrent

                            'send message
                            Try

                                smtpC.Send(correo) 'send the mesge
                                MessageBox.Show("Message sent successfully!" & Chr(13) _
                                & "Mensaje enviado exitosamente!")
                                schkActivatebox2.CheckState = Windows.Forms.CheckState.Unchecked 'becomes unchecked after function is preformed
                                emailOption.CheckState = Windows.Forms.CheckState.Unchecked 'becomes unchecked after function is preformed
                            Catch ex As Exception
                                MessageBox.Show("There was a problem sending your message. Please try again." & Chr(13) _
                                & "Error de envio!. Favor intentar nuevamente.")
                                schkActivatebox2.CheckState = Windows.Forms.CheckState.Unchecked 'becomes unchecked after function is preformed
                                emailOption.CheckState = Windows.Forms.CheckState.Unchecked 'becomes unchecked after function is preformed
                            End Try
                            correo.Dispose()
                            smtpC.Dispose()
                        Catch
                            MessageBox.Show("There was a problem sending your message. Please try again." & Chr(13) _
                            & "Error de envio!. Favor intentar nuevamente.")
                        End Try
                        schkActivatebox2.CheckState = Windows.Forms.CheckState.Unchecked 'becomes unchecked after function is preformed
                        emailOption.CheckState = Windows.Forms.CheckState.Unchecked 'becomes unchecked after function is preformed
                    End If
                ElseIf OPTSearchBox2.Text = 4 Then 'stop player 4
                    If stoplyerOption.CheckState = Windows.Forms.CheckState.Checked Then
                        Try


                            If PlayerStopInput.Text = 1 Then
                                Timer25.Enabled = True
                                playselec1.Visible = True
                                Timer1.Stop()
                                Timer7.Stop()
                                ProgressBar1.Value = 0
                                Me.cmplayer1.URL = ""
                            ElseIf PlayerStopInput.Text = 2 Then
                                Timer26.Enabled = True
                                playselec2.Visible = True
                                Timer2.Stop()
                                Timer8.Stop()
                                ProgressBar2.Value = 0
                                cmplayer2.URL = ""
                            ElseIf PlayerStopInput.Text = 3 Then
                                Timer27.Enabled = True
                                playselec3.Visible = True
                                Timer3.Stop()
                                Timer9.Stop()
                                ProgressBar3.Value = 0
                                cmplayer3.URL = ""
                            ElseIf PlayerStopInput.Text = 4 Then
                                Timer28.Enabled = True
                                playselec4.Visible = True
                                Timer4.Stop()
                                Timer10.Stop()
                                ProgressBar4.Value = 0
                                cmplayer4.URL = ""
                            ElseIf PlayerStopInput.Text = 5 Then
                                Timer29.Enabled = True
                                playselec5.Visible = True
                                Timer5.Stop()
                                Timer11.Stop()
                                ProgressBar5.Value = 0
                                cmplayer5.URL = ""
                            ElseIf PlayerStopInput.Text = 6 Then
                                Timer30.Enabled = True
                                playselec6.Visible = True
                                Timer6.Stop()
                                Timer12.Stop()
                                ProgressBar6.Value = 0
                                cmplayer6.URL = ""
                            ElseIf PlayerStopInput.Text = 7 Then
                                Timer31.Enabled = True
                                playselec7.Visible = True
                                Timer13.Stop()
                                Timer19.Stop()
                                ProgressBar7.Value = 0
                                cmplayer7.URL = ""
                            ElseIf PlayerStopInput.Text = 8 Then
                                Timer32.Enabled = True
                                playselec8.Visible = True
                                Timer14.Stop()
                                Timer20.Stop()
                                ProgressBar8.Value = 0
                                cmplayer8.URL = ""
                            End If
                            'stops
                        Catch
                            MessageBox.Show("Enter a Player number from 1 to 8." & Chr(13) _
                            & "Entrar número de Reproductor entre el 1 al 8.")
                        End Try
                    End If ' is the stop player option
                ElseIf OPTSearchBox2.Text = 5 Then 'player to start
                    Try
                        'starts 
                        'start any of the players

                        If PlayerStartInput.Text = 1 Then
                            Timer33.Enabled = True
                            Me.cmplayer1.URL = Me.ChordsDJList1.SelectedItem
                            Timer1.Start()
                            Timer7.Start()
                            Pause1.Visible = True
                            Me.cmplayer1.Visible = True

                        ElseIf PlayerStartInput.Text = 2 Then
                            Timer34.Enabled = True
                            cmplayer2.URL = ChordsDJList2.SelectedItem

                            Timer2.Start()
                            Timer8.Start()
                            playselec2.Visible = False
                            Pause2.Visible = True
                            cmplayer2.Visible = True

                        ElseIf PlayerStartInput.Text = 3 Then
                            Timer35.Enabled = True
                            cmplayer3.URL = ChordsDJList3.SelectedItem
                            Timer3.Start()

                            Timer9.Start()
                            playselec3.Visible = False
                            Pause3.Visible = True
                            cmplayer3.Visible = True

                        ElseIf PlayerStartInput.Text = 4 Then
                            Timer36.Enabled = True
                            cmplayer4.URL = ChordsDJList4.SelectedItem

                            Timer4.Start()
                            Timer10.Start()
                            playselec4.Visible = False
                            Pause4.Visible = True
                            cmplayer4.Visible = True

                        ElseIf PlayerStartInput.Text = 5 Then
                            Timer37.Enabled = True
                            cmplayer5.URL = ChordsDJList5.SelectedItem

                            Timer5.Start()
                            Timer11.Start()
                            playselec5.Visible = False
                            Pause5.Visible = True
                            cmplayer5.Visible = True

                        ElseIf PlayerStartInput.Text = 6 Then
                            Timer38.Enabled = True
                            Timer12.Enabled = True
                            cmplayer6.URL = ChordsDJList6.SelectedItem

                            Timer6.Start()
                            Timer12.Start()
                            Pause6.Visible = True
                            cmplayer6.Visible = True

                        ElseIf PlayerStartInput.Text = 7 Then
                            Timer39.Enabled = True
                            cmplayer7.URL = ChordsDJList7.SelectedItem

                            Timer13.Start()
                            Timer19.Start()
                            playselec7.Visible = False
                            Pause7.Visible = True
                            cmplayer7.Visible = True

                        ElseIf PlayerStartInput.Text = 8 Then
                            Timer40.Enabled = True
                            cmplayer8.URL = ChordsDJList8.SelectedItem
                            Timer14.Start()
                            Timer20.Start()
                            playselec8.Visible = False
                            Pause8.Visible = True
                            cmplayer8.Visible = True
                        End If
                        'starts

                    Catch
                        MessageBox.Show("Enter a Player number from 1 to 8." & Chr(13) _
                        & "Entrar número de Reproductor entre el 1 al 8.")
                    End Try
                ElseIf OPTSearchBox2.Text = 6 Then
                    remindmethis1.Text = RemindMeTBox.Text
                    Reminder1.Visible = True
                    MessageBoard.Show()
                    MessageBoard.RemindMeTBox.Text = RemindMeTBox.Text

                ElseIf OPTSearchBox2.Text = 7 Then
                    If LowerPlayersAccessOpt1.CheckState = Windows.Forms.CheckState.Checked Then
                        ' is a lower volume timmer
                        If VolumeLowerInput.Text = 1 Then

                            Timer25.Start()
                        ElseIf VolumeLowerInput.Text = 2 Then

                            Timer26.Start()
                        ElseIf VolumeLowerInput.Text = 3 Then

                            Timer27.Start()
                        ElseIf VolumeLowerInput.Text = 4 Then

                            Timer28.Start()
                        ElseIf VolumeLowerInput.Text = 5 Then

                            Timer29.Start()
                        ElseIf VolumeLowerInput.Text = 6 Then

                            Timer30.Start()
                        ElseIf VolumeLowerInput.Text = 7 Then

                            Timer31.Start()
                        ElseIf VolumeLowerInput.Text = 8 Then

                            Timer32.Start()
                        End If

                    End If

                ElseIf OPTSearchBox2.Text = 8 Then 'start webpage and stop playeroption
                    If GoWbpageOption.CheckState = Windows.Forms.CheckState.Checked Then
                        If webpageplayerselect.Text = 1 Then
                            Try

                                sfwebdisplayer()
                                groupsoff()
                                ViewWebBrw1.Enabled = True
                                PlayerGroup1.Size = New Size(0, 0)
                            Catch
                            End Try

                        ElseIf webpageplayerselect.Text = 2 Then
                            Try

                                sfwebdisplayer()
                                groupsoff()
                                ViewWebBrw2.Enabled = True
                                PlayerGroup2.Size = New Size(0, 0)
                            Catch
                            End Try

                        ElseIf webpageplayerselect.Text = 3 Then
                            Try

                                sfwebdisplayer()
                                groupsoff()
                                ViewWebBrw3.Enabled = True
                                PlayerGroup3.Size = New Size(0, 0)
                            Catch
                            End Try

                        ElseIf webpageplayerselect.Text = 4 Then
                            Try

                                sfwebdisplayer()
                                groupsoff()
                                ViewWebBrw4.Enabled = True
                                PlayerGroup4.Size = New Size(0, 0)
                            Catch
                            End Try
                        ElseIf webpageplayerselect.Text = 5 Then
                            Try

                                sfwebdisplayer()
                                groupsoff()
                                ViewWebBrw5.Enabled = True
                                PlayerGroup5.Size = New Size(0, 0)
                            Catch
                            End Try
                        ElseIf webpageplayerselect.Text = 6 Then
                            Try

                                sfwebdisplayer()
                                groupsoff()
                                ViewWebBrw6.Enabled = True
                                PlayerGroup6.Size = New Size(0, 0)
                            Catch
                            End Try
                        ElseIf webpageplayerselect.Text = 7 Then
                            Try

                                sfwebdisplayer()
                                groupsoff()
                                ViewWebBrw7.Enabled = True
                                PlayerGroup7.Size = New Size(0, 0)
                            Catch
                            End Try
                        ElseIf webpageplayerselect.Text = 8 Then
                            Try

                                sfwebdisplayer()
                                groupsoff()
                                ViewWebBrw8.Enabled = True
                                PlayerGroup8.Size = New Size(0, 0)
                            Catch
                            End Try
                        End If 'webbox
                    End If
                ElseIf OPTSearchBox2.Text = 9 Then
                    Try
                        PictureListBox1.SelectedIndex = -1
                        For Indexing = 0 To PictureListBox1.Items.Count - 1 Step 1
                            Dim buscalo As String
                            buscalo = PictureListBox1.Items(Indexing)
                            If InStr(buscalo.ToLower(), PicBox1.Text.ToLower()) Then
                                PictureListBox1.SelectedIndex = Indexing 'It will try to find and play the item in the reproduction list with the word or group of words written
                            End If
                        Next
                    Catch
                        MsgBox("Check to see if you have loaded a Picture List." & Chr(13) _
                        & "Verificar si cargó un Listado de Fotografías." & Chr(13) _
                        & Chr(13) _
                        & "Please insert the Picture name in the Picture Search Box option." & Chr(13) _
                        & "Favor colocar el título de la Fotografía que desea buscar en el Encasillado de buscar Fotografía.", MsgBoxStyle.Information, "Pelnelia")
                    End Try
                ElseIf OPTSearchBox2.Text = 10 Then
                    If CompterApplicOpt.CheckState = Windows.Forms.CheckState.Checked Then
                        Try
                            Process.Start(appname1.Text) 'This will try to open the provided application and give an alert in case it doesn't

                        Catch ex As Exception
                            MsgBox("This Program cannot be opened by this application." & Chr(13) _
                            & Chr(13) _
                            & "Please refer to the provided examples." & Chr(13) _
                            & Chr(13) _
                            & "Esta aplicación no puede abrir este programa." & Chr(13) _
                            & Chr(13) _
                            & "Favor referirse a los ejemplos provistos.", MsgBoxStyle.Critical, "Try Again." & Chr(13) _
                            & Chr(13) _
                            & "Intente de nuevo.")

                        End Try
                    End If ' is close compacpapplication.
                ElseIf OPTSearchBox2.Text = 11 Then 'is close sound find in collage.

                    If SoundFindCheckBox.CheckState = Windows.Forms.CheckState.Checked Then


                        If (findandplayselection.Text) = 1 Then
                            'sets setting

                            'sets setting

                            My.Settings.searchSaver1 = Nothing
                            My.Settings.Save()
                            'saves setting
                            Try
                                'finds text
                                My.Settings.searchSavePrev1 = Me.ChordsDJList1.SelectedIndex
                                My.Settings.Save()
                            Catch
                            End Try ' at times the index is 0 therefore i placed error control, may cause other problems
                            Try
                                Me.ChordsDJList1.SelectedIndex = -1
                                For Indexing = 0 To Me.ChordsDJList1.Items.Count - 1 Step 1
                                    Dim buscalo As String
                                    buscalo = Me.ChordsDJList1.Items(Indexing)
                                    If InStr(buscalo.ToLower(), SoundFind1.Text.ToLower()) Then
                                        Me.ChordsDJList1.SelectedIndex = Indexing
                                        'It will try to find and play the item in the reproduction list with the word or group of words written


                                        'It will try to find and play the item in the reproduction list with the word or group of words written
                                        My.Settings.searchSaver1 = Indexing
                                        My.Settings.Save()

                                    End If

                                    Me.ChordsDJList1.SelectedIndex = CInt(My.Settings.searchSavePrev1)
                                    srchnum.Text = Me.ChordsDJList1.SelectedIndex + 1
                                    SongTransits.Text = srchnum.Text
                                Next
                            Catch ex As Exception

                            End Try

                        ElseIf (findandplayselection.Text) = 2 Then
                            'sets setting

                            'sets setting

                            My.Settings.searchSaver2 = Nothing
                            My.Settings.Save()
                            'saves setting
                            Try
                                'finds text
                                My.Settings.searchSavePrev2 = ChordsDJList2.SelectedIndex
                                My.Settings.Save()
                            Catch
                            End Try ' at times the index is 0 therefore i placed error control, may cause other problems
                            Try
                                ChordsDJList2.SelectedIndex = -1
                                For Indexing = 0 To ChordsDJList2.Items.Count - 1 Step 1
                                    Dim buscalo As String
                                    buscalo = ChordsDJList2.Items(Indexing)
                                    If InStr(buscalo.ToLower(), SoundFind1.Text.ToLower()) Then
                                        ChordsDJList2.SelectedIndex = Indexing
                                        'It will try to find and play the item in the reproduction list with the word or group of words written


                                        'It will try to find and play the item in the reproduction list with the word or group of words written
                                        My.Settings.searchSaver2 = Indexing
                                        My.Settings.Save()

                                    End If

                                    ChordsDJList2.SelectedIndex = CInt(My.Settings.searchSavePrev2)
                                    srchnum.Text = ChordsDJList2.SelectedIndex + 1
                                    SongTransits.Text = srchnum.Text
                                Next
                            Catch ex As Exception
                            End Try

                        ElseIf (findandplayselection.Text) = 3 Then
                            'sets setting
                            My.Settings.searchSaver3 = Nothing

                            'setting
                            My.Settings.Save()
                            'saves setting
                            Try
                                'finds text
                                My.Settings.searchSavePrev3 = ChordsDJList3.SelectedIndex
                                My.Settings.Save()
                            Catch
                            End Try ' at times the index is 0 therefore i placed error control, may cause other problems
                            Try
                                ChordsDJList3.SelectedIndex = -1
                                For Indexing = 0 To ChordsDJList3.Items.Count - 1 Step 1
                                    Dim buscalo As String
                                    buscalo = ChordsDJList3.Items(Indexing)
                                    If InStr(buscalo.ToLower(), SoundFind1.Text.ToLower()) Then
                                        ChordsDJList3.SelectedIndex = Indexing
                                        'It will try to find and play the item in the reproduction list with the word or group of words written


                                        'It will try to find and play the item in the reproduction list with the word or group of words written
                                        My.Settings.searchSaver3 = Indexing
                                        My.Settings.Save()

                                    End If

                                    ChordsDJList3.SelectedIndex = CInt(My.Settings.searchSavePrev3)
                                    srchnum.Text = ChordsDJList3.SelectedIndex + 1
                                    SongTransits.Text = srchnum.Text
                                Next
                            Catch ex As Exception
                            End Try

                        ElseIf (findandplayselection.Text) = 4 Then
                            'sets setting
                            My.Settings.searchSaver4 = Nothing

                            'setting
                            My.Settings.Save()
                            'saves setting
                            Try
                                'finds text
                                My.Settings.searchSavePrev4 = ChordsDJList4.SelectedIndex
                                My.Settings.Save()
                            Catch
                            End Try ' at times the index is 0 therefore i placed error control, may cause other problems
                            Try
                                ChordsDJList4.SelectedIndex = -1
                                For Indexing = 0 To ChordsDJList4.Items.Count - 1 Step 1
                                    Dim buscalo As String
                                    buscalo = ChordsDJList4.Items(Indexing)
                                    If InStr(buscalo.ToLower(), SoundFind1.Text.ToLower()) Then
                                        ChordsDJList4.SelectedIndex = Indexing
                                        'It will try to find and play the item in the reproduction list with the word or group of words written



                                        'It will try to find and play the item in the reproduction list with the word or group of words written
                                        My.Settings.searchSaver4 = Indexing
                                        My.Settings.Save()

                                    End If

                                    ChordsDJList4.SelectedIndex = CInt(My.Settings.searchSavePrev4)
                                    srchnum.Text = ChordsDJList4.SelectedIndex + 1
                                    SongTransits.Text = srchnum.Text
                                Next
                            Catch ex As Exception
                            End Try

                        ElseIf (findandplayselection.Text) = 5 Then
                            'sets setting
                            My.Settings.searchSaver5 = Nothing

                            'setting
                            My.Settings.Save()
                            'saves setting
                            Try
                                'finds text
                                My.Settings.searchSavePrev5 = ChordsDJList5.SelectedIndex
                                My.Settings.Save()
                            Catch
                            End Try ' at times the index is 0 therefore i placed error control, may cause other problems
                            Try
                                ChordsDJList5.SelectedIndex = -1
                                For Indexing = 0 To ChordsDJList5.Items.Count - 1 Step 1
                                    Dim buscalo As String
                                    buscalo = ChordsDJList5.Items(Indexing)
                                    If InStr(buscalo.ToLower(), SoundFind1.Text.ToLower()) Then
                                        ChordsDJList5.SelectedIndex = Indexing
                                        'It will try to find and play the item in the reproduction list with the word or group of words written


                                        'It will try to find and play the item in the reproduction list with the word or group of words written
                                        My.Settings.searchSaver5 = Indexing
                                        My.Settings.Save()

                                    End If

                                    ChordsDJList5.SelectedIndex = CInt(My.Settings.searchSavePrev5)
                                    srchnum.Text = ChordsDJList5.SelectedIndex + 1
                                    SongTransits.Text = srchnum.Text
                                Next
                            Catch ex As Exception
                            End Try

                        ElseIf (findandplayselection.Text) = 6 Then
                            'sets setting
                            My.Settings.searchSaver6 = Nothing

                            'setting
                            My.Settings.Save()
                            'saves setting
                            Try
                                'finds text
                                My.Settings.searchSavePrev6 = ChordsDJList6.SelectedIndex
                                My.Settings.Save()
                            Catch
                            End Try ' at times the index is 0 therefore i placed error control, may cause other problems
                            Try
                                ChordsDJList6.SelectedIndex = -1
                                For Indexing = 0 To ChordsDJList6.Items.Count - 1 Step 1
                                    Dim buscalo As String
                                    buscalo = ChordsDJList6.Items(Indexing)
                                    If InStr(buscalo.ToLower(), SoundFind1.Text.ToLower()) Then
                                        ChordsDJList6.SelectedIndex = Indexing
                                        'It will try to find and play the item in the reproduction list with the word or group of words written


                                        'It will try to find and play the item in the reproduction list with the word or group of words written
                                        My.Settings.searchSaver6 = Indexing
                                        My.Settings.Save()

                                    End If

                                    ChordsDJList6.SelectedIndex = CInt(My.Settings.searchSavePrev6)
                                    srchnum.Text = ChordsDJList6.SelectedIndex + 1
                                    SongTransits.Text = srchnum.Text
                                Next
                            Catch ex As Exception
                            End Try
                        ElseIf (findandplayselection.Text) = 7 Then
                            'sets setting
                            My.Settings.searchSaver7 = Nothing

                            'saved setting
                            My.Settings.Save()
                            'saves setting
                            Try
                                'finds text
                                My.Settings.searchSavePrev7 = ChordsDJList7.SelectedIndex
                                My.Settings.Save()
                            Catch
                            End Try ' at times the index is 0 therefore i placed error control, may cause other problems
                            Try
                                ChordsDJList7.SelectedIndex = -1
                                For Indexing = 0 To ChordsDJList7.Items.Count - 1 Step 1
                                    Dim buscalo As String
                                    buscalo = ChordsDJList7.Items(Indexing)
                                    If InStr(buscalo.ToLower(), SoundFind1.Text.ToLower()) Then
                                        ChordsDJList7.SelectedIndex = Indexing
                                        'It will try to find and play the item in the reproduction list with the word or group of words written


                                        'It will try to find and play the item in the reproduction list with the word or group of words written
                                        My.Settings.searchSaver7 = Indexing
                                        My.Settings.Save()

                                    End If

                                    ChordsDJList7.SelectedIndex = CInt(My.Settings.searchSavePrev7)
                                    srchnum.Text = ChordsDJList7.SelectedIndex + 1
                                    SongTransits.Text = srchnum.Text
                                Next
                            Catch ex As Exception
                            End Try
                        ElseIf (findandplayselection.Text) = 8 Then
                            'sets setting

                            'setting
                            My.Settings.searchSaver8 = Nothing
                            My.Settings.Save()
                            'saves setting
                            Try
                                'finds text
                                My.Settings.searchSavePrev8 = ChordsDJList8.SelectedIndex
                                My.Settings.Save()
                            Catch
                            End Try ' at times the index is 0 therefore i placed error control, may cause other problems
                            Try
                                ChordsDJList8.SelectedIndex = -1
                                For Indexing = 0 To ChordsDJList8.Items.Count - 1 Step 1
                                    Dim buscalo As String
                                    buscalo = ChordsDJList8.Items(Indexing)
                                    If InStr(buscalo.ToLower(), SoundFind1.Text.ToLower()) Then
                                        ChordsDJList8.SelectedIndex = Indexing
                                        'It will try to find and play the item in the reproduction list with the word or group of words written

                                        'It will try to find and play the item in the reproduction list with the word or group of words written
                                        My.Settings.searchSaver8 = Indexing
                                        My.Settings.Save()

                                    End If

                                    ChordsDJList8.SelectedIndex = CInt(My.Settings.searchSavePrev8)
                                    srchnum.Text = ChordsDJList8.SelectedIndex + 1
                                    SongTransits.Text = srchnum.Text
                                Next 'end with for list.
                            Catch ex As Exception
                            End Try 'end of reproduction list 8
                        End If 'close if sound find in collage.
                    End If 'end of select sound find in collage.
                ElseIf OPTSearchBox2.Text = 12 Then

                    If SoundFindCheckBox.CheckState = Windows.Forms.CheckState.Checked Then


                        If (findandplayselection.Text) = 1 Then
                            'sets setting

                            My.Settings.searchSaver1 = Nothing
                            My.Settings.Save()
                            'saves setting
                            Try
                                'finds text
                                My.Settings.searchSavePrev1 = Me.ChordsDJList1.SelectedIndex
                                My.Settings.Save()
                            Catch
                            End Try ' at times the index is 0 therefore i placed error control, may cause other problems
                            Try
                                Me.ChordsDJList1.SelectedIndex = -1
                                For Indexing = 0 To Me.ChordsDJList1.Items.Count - 1 Step 1
                                    Dim buscalo As String
                                    buscalo = Me.ChordsDJList1.Items(Indexing)
                                    If InStr(buscalo.ToLower(), SoundFind1.Text.ToLower()) Then
                                        Me.ChordsDJList1.SelectedIndex = Indexing
                                        'It will try to find and play the item in the reproduction list with the word or group of words written
                                        My.Settings.searchSaver1 = Indexing
                                        My.Settings.Save()

                                    End If

                                    Me.ChordsDJList1.SelectedIndex = CInt(My.Settings.searchSavePrev1)
                                    srchnum.Text = Me.ChordsDJList1.SelectedIndex + 1
                                    SongTransits.Text = srchnum.Text
                                Next
                            Catch ex As Exception

                            End Try

                        ElseIf (findandplayselection.Text) = 2 Then
                            'sets setting

                            My.Settings.searchSaver2 = Nothing
                            My.Settings.Save()
                            'saves setting
                            Try
                                'finds text
                                My.Settings.searchSavePrev2 = ChordsDJList2.SelectedIndex
                                My.Settings.Save()
                            Catch
                            End Try ' at times the index is 0 therefore i placed error control, may cause other problems
                            Try
                                ChordsDJList2.SelectedIndex = -1
                                For Indexing = 0 To ChordsDJList2.Items.Count - 1 Step 1
                                    Dim buscalo As String
                                    buscalo = ChordsDJList2.Items(Indexing)
                                    If InStr(buscalo.ToLower(), SoundFind1.Text.ToLower()) Then
                                        ChordsDJList2.SelectedIndex = Indexing
                                        'It will try to find and play the item in the reproduction list with the word or group of words written
                                        My.Settings.searchSaver2 = Indexing
                                        My.Settings.Save()

                                    End If

                                    ChordsDJList2.SelectedIndex = CInt(My.Settings.searchSavePrev2)
                                    srchnum.Text = ChordsDJList2.SelectedIndex + 1
                                    SongTransits.Text = srchnum.Text
                                Next
                            Catch ex As Exception
                            End Try

                        ElseIf (findandplayselection.Text) = 3 Then
                            'sets setting
                            My.Settings.searchSaver3 = Nothing

                            'setting
                            My.Settings.Save()
                            'saves setting
                            Try
                                'finds text
                                My.Settings.searchSavePrev3 = ChordsDJList3.SelectedIndex
                                My.Settings.Save()
                            Catch
                            End Try ' at times the index is 0 therefore i placed error control, may cause other problems
                            Try
                                ChordsDJList3.SelectedIndex = -1
                                For Indexing = 0 To ChordsDJList3.Items.Count - 1 Step 1
                                    Dim buscalo As String
                                    buscalo = ChordsDJList3.Items(Indexing)
                                    If InStr(buscalo.ToLower(), SoundFind1.Text.ToLower()) Then
                                        ChordsDJList3.SelectedIndex = Indexing
                                        'It will try to find and play the item in the reproduction list with the word or group of words written
                                        My.Settings.searchSaver3 = Indexing
                                        My.Settings.Save()

                                    End If

                                    ChordsDJList3.SelectedIndex = CInt(My.Settings.searchSavePrev3)
                                    srchnum.Text = ChordsDJList3.SelectedIndex + 1
                                    SongTransits.Text = srchnum.Text
                                Next
                            Catch ex As Exception
                            End Try

                        ElseIf (findandplayselection.Text) = 4 Then
                            'sets setting
                            My.Settings.searchSaver4 = Nothing

                            'setting
                            My.Settings.Save()
                            'saves setting
                            Try
                                'finds text
                                My.Settings.searchSavePrev4 = ChordsDJList4.SelectedIndex
                                My.Settings.Save()
                            Catch
                            End Try ' at times the index is 0 therefore i placed error control, may cause other problems
                            Try
                                ChordsDJList4.SelectedIndex = -1
                                For Indexing = 0 To ChordsDJList4.Items.Count - 1 Step 1
                                    Dim buscalo As String
                                    buscalo = ChordsDJList4.Items(Indexing)
                                    If InStr(buscalo.ToLower(), SoundFind1.Text.ToLower()) Then
                                        ChordsDJList4.SelectedIndex = Indexing
                                        'It will try to find and play the item in the reproduction list with the word or group of words written
                                        My.Settings.searchSaver4 = Indexing
                                        My.Settings.Save()

                                    End If

                                    ChordsDJList4.SelectedIndex = CInt(My.Settings.searchSavePrev4)
                                    srchnum.Text = ChordsDJList4.SelectedIndex + 1
                                    SongTransits.Text = srchnum.Text
                                Next
                            Catch ex As Exception
                            End Try

                        ElseIf (findandplayselection.Text) = 5 Then
                            'sets setting
                            My.Settings.searchSaver5 = Nothing

                            'setting
                            My.Settings.Save()
                            'saves setting
                            Try
                                'finds text
                                My.Settings.searchSavePrev5 = ChordsDJList5.SelectedIndex
                                My.Settings.Save()
                            Catch
                            End Try ' at times the index is 0 therefore i placed error control, may cause other problems
                            Try
                                ChordsDJList5.SelectedIndex = -1
                                For Indexing = 0 To ChordsDJList5.Items.Count - 1 Step 1
                                    Dim buscalo As String
                                    buscalo = ChordsDJList5.Items(Indexing)
                                    If InStr(buscalo.ToLower(), SoundFind1.Text.ToLower()) Then
                                        ChordsDJList5.SelectedIndex = Indexing
                                        'It will try to find and play the item in the reproduction list with the word or group of words written
                                        My.Settings.searchSaver5 = Indexing
                                        My.Settings.Save()

                                    End If

                                    ChordsDJList5.SelectedIndex = CInt(My.Settings.searchSavePrev5)
                                    srchnum.Text = ChordsDJList5.SelectedIndex + 1
                                    SongTransits.Text = srchnum.Text
                                Next
                            Catch ex As Exception
                            End Try

                        ElseIf (findandplayselection.Text) = 6 Then
                            'sets setting
                            My.Settings.searchSaver6 = Nothing

                            'setting
                            My.Settings.Save()
                            'saves setting
                            Try
                                'finds text
                                My.Settings.searchSavePrev6 = ChordsDJList6.SelectedIndex
                                My.Settings.Save()
                            Catch
                            End Try ' at times the index is 0 therefore i placed error control, may cause other problems
                            Try
                                ChordsDJList6.SelectedIndex = -1
                                For Indexing = 0 To ChordsDJList6.Items.Count - 1 Step 1
                                    Dim buscalo As String
                                    buscalo = ChordsDJList6.Items(Indexing)
                                    If InStr(buscalo.ToLower(), SoundFind1.Text.ToLower()) Then
                                        ChordsDJList6.SelectedIndex = Indexing
                                        'It will try to find and play the item in the reproduction list with the word or group of words written
                                        My.Settings.searchSaver6 = Indexing
                                        My.Settings.Save()

                                    End If

                                    ChordsDJList6.SelectedIndex = CInt(My.Settings.searchSavePrev6)
                                    srchnum.Text = ChordsDJList6.SelectedIndex + 1
                                    SongTransits.Text = srchnum.Text
                                Next
                            Catch ex As Exception
                            End Try
                        ElseIf (findandplayselection.Text) = 7 Then
                            'sets setting
                            My.Settings.searchSaver7 = Nothing

                            'saved setting
                            My.Settings.Save()
                            'saves setting
                            Try
                                'finds text
                                My.Settings.searchSavePrev7 = ChordsDJList7.SelectedIndex
                                My.Settings.Save()
                            Catch
                            End Try ' at times the index is 0 therefore i placed error control, may cause other problems
                            Try
                                ChordsDJList7.SelectedIndex = -1
                                For Indexing = 0 To ChordsDJList7.Items.Count - 1 Step 1
                                    Dim buscalo As String
                                    buscalo = ChordsDJList7.Items(Indexing)
                                    If InStr(buscalo.ToLower(), SoundFind1.Text.ToLower()) Then
                                        ChordsDJList7.SelectedIndex = Indexing
                                        'It will try to find and play the item in the reproduction list with the word or group of words written
                                        My.Settings.searchSaver7 = Indexing
                                        My.Settings.Save()

                                    End If

                                    ChordsDJList7.SelectedIndex = CInt(My.Settings.searchSavePrev7)
                                    srchnum.Text = ChordsDJList7.SelectedIndex + 1
                                    SongTransits.Text = srchnum.Text
                                Next
                            Catch ex As Exception
                            End Try
                        ElseIf (findandplayselection.Text) = 8 Then
                            'sets setting
                            My.Settings.searchSaver8 = Nothing
                            My.Settings.Save()
                            'saves setting
                            Try
                                'finds text
                                My.Settings.searchSavePrev8 = ChordsDJList8.SelectedIndex
                                My.Settings.Save()
                            Catch
                            End Try ' at times the index is 0 therefore i placed error control, may cause other problems
                            Try
                                ChordsDJList8.SelectedIndex = -1
                                For Indexing = 0 To ChordsDJList8.Items.Count - 1 Step 1
                                    Dim buscalo As String
                                    buscalo = ChordsDJList8.Items(Indexing)
                                    If InStr(buscalo.ToLower(), SoundFind1.Text.ToLower()) Then
                                        ChordsDJList8.SelectedIndex = Indexing
                                        'It will try to find and play the item in the reproduction list with the word or group of words written
                                        My.Settings.searchSaver8 = Indexing
                                        My.Settings.Save()

                                    End If

                                    ChordsDJList8.SelectedIndex = CInt(My.Settings.searchSavePrev8)
                                    srchnum.Text = ChordsDJList8.SelectedIndex + 1
                                    SongTransits.Text = srchnum.Text
                                Next 'end with for list.
                            Catch ex As Exception
                            End Try 'end of reproduction list 8
                        End If 'close if sound find in collage.
                    End If 'end of select sound find in collage.
                ElseIf OPTSearchBox2.Text = 13 Then
                    If mousefunctChk.CheckState = Windows.Forms.CheckState.Checked Then
                        mousefunctChk.CheckState = Windows.Forms.CheckState.Unchecked
                        If mouse1Click.CheckState = Windows.Forms.CheckState.Checked Then
                            mouse1Click.CheckState = Windows.Forms.CheckState.Unchecked

                            Try
                                Dim mousexcoor As Integer
                                Dim mouseycoor As Integer
                                mousexcoor = mouseXfunct.Text
                                mouseycoor = mouseYfunct.Text
                                Cursor = New Cursor(Cursor.Current.Handle)

                                Cursor.Position = New Point(mousexcoor, mouseycoor)

                                Call RightDown() 'sends a click down
                                If mouseClckProg.CheckState = Windows.Forms.CheckState.Checked Then
                                    mouseClckProg.CheckState = Windows.Forms.CheckState.Unchecked
                                    Timer109.Enabled = True
                                End If

                            Catch

                            End Try

                        End If
                        If mouse2Clicks.CheckState = Windows.Forms.CheckState.Checked Then
                            mouse2Clicks.CheckState = Windows.Forms.CheckState.Unchecked
                            Try
                                Dim mousexcoor As Integer
                                Dim mouseycoor As Integer
                                mousexcoor = mouseXfunct.Text
                                mouseycoor = mouseYfunct.Text
                                Cursor = New Cursor(Cursor.Current.Handle)

                                Cursor.Position = New Point(mousexcoor, mouseycoor)

                                Call GenRigthDown() 'sends a left and right click down, simulating 2 clicks
                                If mouseClckProg.CheckState = Windows.Forms.CheckState.Checked Then

                                    EnableTimerAfter(Timer109, 5000)
                                End If
                            Catch
                            End Try
                        End If
                        If mouse2Clicks2.CheckState = Windows.Forms.CheckState.Checked Then
                            mouse2Clicks2.CheckState = Windows.Forms.CheckState.Unchecked
                            Try
                                Dim mousexcoor As Integer
                                Dim mouseycoor As Integer
                                mousexcoor = mouseXfunct.Text
                                mouseycoor = mouseYfunct.Text
                                Cursor = New Cursor(Cursor.Current.Handle)

                                Cursor.Position = New Point(mousexcoor, mouseycoor)

                                Call GenRigthDown() 'sends a left and right click down, simulating 2 clicks
                                If mouseClckProg.CheckState = Windows.Forms.CheckState.Checked Then
                                    mouseClckProg.CheckState = Windows.Forms.CheckState.Unchecked
                                    EnableTimerAfter(Timer109, 12000)
                                End If
                            Catch
                            End Try
                        End If
                    End If 'if  close mousefunctChk.CheckState = Windows.Forms.CheckState.Checked  
                ElseIf OPTSearchBox2.Text = 14 Then
                    '5/09/15  Option 14 is Auto Collage Activation Option 
                    If AutoCollActvChk.CheckState = Windows.Forms.CheckState.Checked Then
                        ActvSmartCollage.CheckState = Windows.Forms.CheckState.Checked

                    End If
                    '5/09/15 Ending of Option 14 Auto Collage Activation Option
                ElseIf OPTSearchBox2.Text = 15 Then
                    '5/09/15  Option 15 is Auto Collage Deactivation Option 
                    If AutoColDesActChk.CheckState = Windows.Forms.CheckState.Checked Then
                        ActvSmartCollage.CheckState = Windows.Forms.CheckState.Unchecked

                    End If
                    '5/09/15 Ending of Option 15 Auto Collage Deactivation Option
                End If

                If StartPlayer.CheckState = Windows.Forms.CheckState.Checked Then
                    Try


                        If PlayerOption.Text = 1 Then

                            Timer33.Enabled = True
                            player1()

                            My.Forms.Menu.Unpause.Enabled = True
                            Timer7.Enabled = True
                            Pause1.Visible = True 'activates the hidden visibility layer so the pause button can be pressed
                            Me.cmplayer1.Visible = True
                            TCount.Text = FormatNumber(Me.ChordsDJList1.Items.Count, 0)


                        ElseIf PlayerOption.Text = 2 Then
                            Timer34.Enabled = True
                            Timer8.Enabled = True
                            player2()

                            playselec2.Visible = False
                            Pause2.Visible = True
                            cmplayer2.Visible = True
                            TCount2.Text = ChordsDJList2.Items.Count

                        ElseIf PlayerOption.Text = 3 Then
                            Timer35.Enabled = True
                            Timer9.Enabled = True
                            player3()
                            playselec3.Visible = False
                            Pause3.Visible = True
                            cmplayer3.Visible = True
                            TCount3.Text = ChordsDJList3.Items.Count

                        ElseIf PlayerOption.Text = 4 Then
                            Timer36.Enabled = True
                            Timer10.Enabled = True
                            player4()
                            playselec4.Visible = False
                            Pause4.Visible = True
                            cmplayer4.Visible = True
                            TCount4.Text = ChordsDJList4.Items.Count

                        ElseIf PlayerOption.Text = 5 Then
                            Timer37.Enabled = True
                            Timer11.Enabled = True
                            player5()
                            playselec5.Visible = False
                            Pause5.Visible = True
                            cmplayer5.Visible = True
                            TCount5.Text = ChordsDJList5.Items.Count

                        ElseIf PlayerOption.Text = 6 Then
                            Timer38.Enabled = True
                            Timer12.Enabled = True
                            player6()
                            playselec6.Visible = False
                            Pause6.Visible = True
                            cmplayer6.Visible = True
                            TCount6.Text = ChordsDJList6.Items.Count

                        ElseIf PlayerOption.Text = 7 Then
                            Timer39.Enabled = True
                            Timer19.Enabled = True
                            player7()
                            playselec7.Visible = False
                            Pause7.Visible = True
                            cmplayer7.Visible = True
                            TCount7.Text = ChordsDJList7.Items.Count

                        ElseIf PlayerOption.Text = 8 Then
                            Timer40.Enabled = True
                            Timer20.Enabled = True
                            player8()
                            playselec8.Visible = False
                            Pause8.Visible = True
                            cmplayer8.Visible = True
                            TCount8.Text = ChordsDJList8.Items.Count
                        End If
                        'starts
                    Catch
                        MessageBox.Show("Enter a Player number from 1 to 8." & Chr(13) _
                        & "Entrar número de Reproductor entre el 1 al 8.")
                    End Try
                End If

            End If
        Catch

        End Try

    End Sub

    Private Sub EnableTimerAfter(ByVal timer As System.Windows.Forms.Timer, ByVal delayMs As Integer)
        Dim waitTimer As New System.Windows.Forms.Timer()
        waitTimer.Interval = delayMs
        AddHandler waitTimer.Tick, Sub(s, e)
                                       waitTimer.Stop()
                                       waitTimer.Dispose()
                                       timer.Enabled = True
                                   End Sub
        waitTimer.Start()
    End Sub

End Class

' Turns numeric action codes typed into two option boxes into actions on eight media players and
' other form features: starting, stopping and fading players, searching song and picture lists,
' emailing, launching a program, shutting down or restarting, showing a reminder, clicking the
' mouse and toggling the smart collage. indexsearching1 reads OPTIndexBox1 only while
' IndexSongFunctionsCheckbox is checked, then reads OPTIndexBox2 through a table that numbers some
' actions differently, then starts the player named in PlayerOption if StartPlayer is checked.
' Some actions clear their own checkbox and fire once per arming, while the rest repeat on every
' call.
Option Compare Text

Imports AxAcroPDFLib
Imports System.Data.OleDb
Imports AxShockwaveFlashObjects
Imports System.Threading
Imports WMPLib
Imports System.Net
Imports System.Media
Imports System.Web
Imports System.Web.HttpUtility
Imports System.Runtime.InteropServices
Imports System.Math
Imports Microsoft.Win32
Imports System.Linq
Imports System.Net.Mail
Imports System.Net.Mime
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs at most one action from each code table per call, then the optional player start.
    ''' Comparisons such as OPTIndexBox1.Text = 0 convert the text to a number, so "03" or "3.0"
    ''' both select code 3, while text that is not a number throws InvalidCastException. In the
    ''' first table that exception is swallowed by the outer Catch and the whole first table is
    ''' skipped. The second table still runs because it has its own Try. A code with no matching
    ''' branch, such as 16 or -1, does nothing.
    ''' </summary>
    Sub indexsearching1()

        ' The whole first table sits in this Try, whose empty Catch hides any failure the inner
        ' handlers don't catch, including non-numeric text in OPTIndexBox1. Control then falls
        ' through to the second table below.
        Try


            ' The first table is gated by IndexSongFunctionsCheckbox. When it is unchecked nothing
            ' from OPTIndexBox1 runs, but the second table and the StartPlayer step still do.
            If IndexSongFunctionsCheckbox.CheckState = CheckState.Checked Then
                ' Loop counter for the picture search (code 10) and the song search (code 12).
                ' Only one of them runs per call, so no value carries between them. It is scoped
                ' to this If block, which is why the second table declares its own.
                Dim Recur1 As Integer


                ' Code 0 starts all eight players at once. It needs IndexChkActivateBox1 armed and
                ' PlayAllPlayrsSimult checked.
                If OPTIndexBox1.Text = 0 Then
                    If IndexChkActivateBox1.CheckState = CheckState.Checked Then
                        ' The arming box is cleared before the players start, even when
                        ' PlayAllPlayrsSimult turns out unchecked. Each arming therefore starts
                        ' the players at most once, however often this method is called.
                        IndexChkActivateBox1.CheckState = CheckState.Unchecked
                        If PlayAllPlayrsSimult.CheckState = CheckState.Checked Then
                            ' One Try covers all eight players. If any step throws, the players
                            ' after it stay stopped and no message appears.
                            Try
                                ' Each player is started with the same sequence. Its timer from
                                ' Timer33 to Timer40 is enabled; code 8 starts these same timers.
                                ' The list's selected item becomes the URL, the player's pair of
                                ' timers starts, and the pause button replaces the play button.
                                ' Player 1 uses Timer1 and Timer7, and players 2 to 6 use Timer n
                                ' and Timer n+6.
                                Timer33.Enabled = True
                                ' The item that plays is whatever is selected in ChordsDJList1 at
                                ' this moment. The song search in code 12 restores the earlier
                                ' selection when it finishes, so a search does not change what
                                ' this step loads.
                                cmplayer1.URL = ChordsDJList1.SelectedItem
                                Timer1.Start()
                                Timer7.Start()
                                Pause1.Visible = True
                                cmplayer1.Visible = True

                                ' Player 2 repeats the sequence with Timer34, Timer2 and Timer8,
                                ' and also hides playselec2.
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
                                ' For player 6, Timer12 is enabled here and started again three
                                ' lines later. On a Windows Forms timer both set the same Enabled
                                ' state, so the second call changes nothing.
                                Timer38.Enabled = True
                                Timer12.Enabled = True
                                cmplayer6.URL = ChordsDJList6.SelectedItem
                                Timer6.Start()
                                Timer12.Start()
                                Pause6.Visible = True
                                cmplayer6.Visible = True
                                ' Players 7 and 8 break the Timer n and n+6 pattern. They use
                                ' Timer13 with Timer19 and Timer14 with Timer20, the same pairs
                                ' that codes 4 and 5 stop and start.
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
                ElseIf OPTIndexBox1.Text = 1 Then
                    ' Code 1 schedules a Windows shutdown with a 60-second delay. It needs
                    ' ShutDownOpt checked and either IndexChkActivateBox1 or PchkActivatebox1
                    ' checked. Neither box is cleared here, so each call that meets these
                    ' conditions issues the command again.
                    If ShutDownOpt.CheckState = CheckState.Checked Then
                        If IndexChkActivateBox1.CheckState = CheckState.Checked Or
                            PchkActivatebox1.CheckState = CheckState.Checked Then
                            ' Shell starts the command without waiting for it to finish, and its
                            ' result is not checked. The countdown is already running when the
                            ' message box below appears.
                            Shell("shutdown -s -t 60")
                            ' MsgBox is modal. The rest of this call, including the second table
                            ' and the StartPlayer step, waits until the user closes the box, while
                            ' the 60-second shutdown countdown keeps running.
                            MsgBox("Your Computer will shut down in 60 seconds." + vbCr + vbCr +
                                   "Su Computadora se apagará en 60 segundos.")
                        End If
                    End If
                ElseIf OPTIndexBox1.Text = 2 Then
                    ' Code 2 restarts the machine with shutdown -r. It uses the same 60-second
                    ' delay and the same gating as code 1, but shows no message.
                    If RestartOpt.CheckState = CheckState.Checked Then
                        If IndexChkActivateBox1.CheckState = CheckState.Checked Or
                            PchkActivatebox1.CheckState = CheckState.Checked Then
                            Shell("shutdown -r -t 60")
                        End If
                    End If
                ElseIf OPTIndexBox1.Text = 3 Then
                    ' Code 3 sends one email through SMTP, built from the form's mail fields, only
                    ' while emailOption is checked.
                    If emailOption.CheckState = CheckState.Checked Then
                        Try

                            ' The sender address also serves as the SMTP user name, so txtFrom
                            ' must hold the account that txtPassword belongs to. txtUsername
                            ' supplies the recipient, not the login.
                            Dim from As System.Net.Mail.MailAddress
                            Dim too As System.Net.Mail.MailAddress
                            Dim MESSAGE As System.Net.Mail.MailMessage
                            Dim transmitter As System.Net.Mail.SmtpClient
                            Dim credentials As System.Net.NetworkCredential
                            ' MailAddress throws on an empty or malformed address. That exception
                            ' lands in the outer Catch, as does a non-numeric port, so nothing is
                            ' sent and the same error box appears as for a failure inside Send.
                            from = New System.Net.Mail.MailAddress(txtFrom.Text)
                            too = New System.Net.Mail.MailAddress(txtUsername.Text)
                            MESSAGE = New System.Net.Mail.MailMessage(from, too)
                            ' With statistics checked, the subject and body boxes on the form are
                            ' overwritten before the message is built. The new text is a status
                            ' line from SelectionRunning and indexingNum1. The user's own text in
                            ' those boxes is lost, and a later send without statistics still sends
                            ' this status text unless it is edited.
                            If statistics.CheckState = CheckState.Checked Then
                                txtSubject.Text = ("Collage Mania Statistics - Informe Estadístico")
                                rtbmessage.Text = ("Current selection playing is / " +
                                                   "La Selección corriendo Actual es:   " +
                                                   SelectionRunning.Text +
                                                   "    Index # / Indice #   :" + indexingNum1.Text)
                            End If
                            ' The body is marked as HTML. Line breaks typed into rtbmessage
                            ' collapse into one run of text when rendered, and characters such as
                            ' < are read as markup.
                            MESSAGE.IsBodyHtml = True
                            MESSAGE.Body = rtbmessage.Text
                            MESSAGE.Subject = txtSubject.Text
                            ' The server name comes from txtServer and the port from puerto. CInt
                            ' rounds a decimal port, so "587.4" becomes 587. Non-numeric port text
                            ' throws into the outer Catch before anything is sent.
                            transmitter = New SmtpClient(txtServer.Text)
                            credentials = New System.Net.NetworkCredential(txtFrom.Text, txtPassword.Text)
                            ' The credentials are set explicitly, so the account of the signed-in
                            ' Windows user is not used.
                            transmitter.Credentials = credentials
                            ' SSL is requested on every send, so the server must accept a secured
                            ' connection on the chosen port.
                            transmitter.EnableSsl = True
                            transmitter.Port = CInt(puerto.Text)
                            ' Only failures inside Send land in this inner Catch. The Finally
                            ' disposes the message and the client whether or not the send worked.
                            Try
                                transmitter.Send(MESSAGE)
                                ' The success box is modal too and holds the rest of the call
                                ' until it is closed.
                                MessageBox.Show("Message sent successfully!" + vbCr +
                                                "Mensaje enviado exitosamente!")
                            Catch ex As Exception
                                MessageBox.Show("There was a problem sending your message. Please try again." +
                                                vbCr + "Error de envio!. Favor intentar nuevamente.")
                            Finally
                                MESSAGE.Dispose()
                                transmitter.Dispose()
                            End Try
                        Catch
                            ' This outer box shows the same words as the send failure. The user
                            ' cannot tell a bad address or port from a server refusal.
                            MessageBox.Show("There was a problem sending your message. Please try again." +
                                            vbCr + "Error de envio!. Favor intentar nuevamente.")
                        End Try
                    End If
                ElseIf OPTIndexBox1.Text = 4 Then
                    If stoplyerOption.CheckState = CheckState.Checked Then
                        Try
                            ' Code 4 stops the player numbered 1 to 8 in PlayerStopInput. For
                            ' player n it enables Timer24+n, the timer code 7 starts for that
                            ' player, and shows the play button. It then stops the player's two
                            ' timers, sets its progress bar to 0 and clears its URL. A number
                            ' outside 1 to 8 matches no branch and does nothing. Letters throw on
                            ' the comparison and bring up the range message.
                            If PlayerStopInput.Text = 1 Then
                                ' Setting Enabled to True on a Windows Forms timer is what Start
                                ' does, so this has the same effect as the Timer25.Start() in code
                                ' 7.
                                Timer25.Enabled = True
                                playselec1.Visible = True
                                Timer1.Stop()
                                Timer7.Stop()
                                ProgressBar1.Value = 0
                                cmplayer1.URL = ""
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
                                ' Player 8's branch stops Timer14 and Timer20, the same pair that
                                ' starting player 8 runs.
                                Timer32.Enabled = True
                                playselec8.Visible = True
                                Timer14.Stop()
                                Timer20.Stop()
                                ProgressBar8.Value = 0
                                cmplayer8.URL = ""
                            End If
                        Catch
                            ' Reached only when something above throws, such as letters in
                            ' PlayerStopInput. A value like 9 compares cleanly, matches nothing
                            ' and never shows this box.
                            MessageBox.Show("Enter a Player number from 1 to 8." + vbCr +
                                            "Entrar número de Reproductor entre el 1 al 8.")
                        End Try
                    End If
                ElseIf OPTIndexBox1.Text = 5 Then
                    ' Code 5 starts the player numbered in PlayerStartInput with the same steps
                    ' code 0 uses for each player. It has no arming box, so every call while
                    ' startplyerOption is checked and the code is 5 starts that player again.
                    If startplyerOption.CheckState = CheckState.Checked Then
                        Try
                            If PlayerStartInput.Text = 1 Then
                                Timer33.Enabled = True
                                ' The URL is reloaded from the list's current selection on every
                                ' start, so a player that is already playing jumps to that item
                                ' again.
                                cmplayer1.URL = ChordsDJList1.SelectedItem
                                Timer1.Start()
                                Timer7.Start()
                                Pause1.Visible = True
                                cmplayer1.Visible = True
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

                                ' Player 6's branch enables Timer12 before starting it, as in code
                                ' 0.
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
                        Catch
                            ' As with code 4, only text that cannot be compared as a number
                            ' reaches this box. Out-of-range numbers fall through without a
                            ' message.
                            MessageBox.Show("Enter a Player number from 1 to 8." + vbCr +
                                            "Entrar número de Reproductor entre el 1 al 8.")
                        End Try
                    End If
                ElseIf OPTIndexBox1.Text = 6 Then
                    ' Code 6 puts the reminder text in two places: remindmethis1 on this form,
                    ' whose Reminder1 container is made visible, and the MessageBoard form. No
                    ' checkbox gates it, so it repeats on every call while the code is 6.
                    remindmethis1.Text = RemindMeTBox.Text
                    Reminder1.Visible = True
                    ' MessageBoard is the default instance of that form. Show makes it visible, or
                    ' leaves it open if it already is, before its text box is filled.
                    MessageBoard.Show()
                    MessageBoard.RemindMeTBox.Text = RemindMeTBox.Text
                ElseIf OPTIndexBox1.Text = 7 Then
                    ' Code 7 starts the volume-lowering timer of the player named in
                    ' VolumeLowerInput: Timer25 to Timer32 for players 1 to 8. Unlike codes 4 and
                    ' 5 this chain has no Try of its own, so letters here throw to the outer Catch
                    ' silently.
                    If LowerPlayersAccessOpt1.CheckState = CheckState.Checked Then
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
                ElseIf OPTIndexBox1.Text = 8 Then
                    ' Code 8 starts Timer33 to Timer40 for players 1 to 8, as named in
                    ' VolumeRaiserInput. These are the timers every player start also enables. The
                    ' second table has no counterpart for this code.
                    If RaiserPlayersAccessOpt1.CheckState = CheckState.Checked Then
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
                ElseIf OPTIndexBox1.Text = 9 Then
                    ' Code 9 switches one player to its web view. For the player named in
                    ' webpageplayerselect it calls sfwebdisplayer and groupsoff, enables
                    ' ViewWebBrw n and collapses PlayerGroup n. Each branch swallows its errors,
                    ' and steps after a failing one are skipped.
                    If GoWbpageOption.CheckState = CheckState.Checked Then
                        If webpageplayerselect.Text = 1 Then
                            Try
                                sfwebdisplayer()
                                groupsoff()
                                ViewWebBrw1.Enabled = True
                                ' Shrinking the group to 0 by 0 hides it without touching Visible.
                                ' Bringing it back means giving it a size again, not setting
                                ' Visible.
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
                        End If
                    End If

                ElseIf OPTIndexBox1.Text = 10 Then


                    Try

                        ' Code 10 searches PictureListBox1 for the text in PicBox1. The string
                        ' "-1" is converted to the integer -1, which clears the selection first.
                        ' When nothing matches, no item stays selected rather than the old one.
                        PictureListBox1.SelectedIndex = "-1"


                        ' The loop continues after a match, so the last matching item ends up
                        ' selected. Example: with items "Beach", "Park", "beach2" and the search
                        ' "beach", index 0 is selected, then index 2, and index 2 remains.
                        For Recur1 = 0 To PictureListBox1.Items.Count - 1
                            ' Each item is converted to String. An item of any other type throws
                            ' and brings up the message about loading a picture list.
                            Dim strResult As String = PictureListBox1.Items(Recur1)


                            ' InStr returns the 1-based position of the match, or 0 when there is
                            ' none, and a nonzero result converts to True. Under Option Compare
                            ' Text, InStr already ignores case when no compare mode is passed, so
                            ' lowering both sides gives the same result.
                            If InStr(strResult.ToLower, PicBox1.Text.ToLower) Then
                                ' Position Recur1 is selected, so with duplicate names the copy
                                ' being scanned is selected, not the first equal item.
                                PictureListBox1.SelectedIndex = Recur1

                            End If
                        Next
                    Catch
                        ' Shown only when the loop throws. An empty list runs the loop zero times,
                        ' and a search with no match finishes quietly with nothing selected.
                        MsgBox("Check to see if you have loaded a Picture List." + vbCr +
                               "Verificar si cargó un Listado de Fotografías." + vbCr + vbCr +
                               "Please insert the Picture name in the Picture Search Box option." + vbCr +
                               "Favor colocar el título de la Fotografía que desea buscar en el Encasillado de buscar Fotografía.",
                               vbInformation, "Pelnelia")
                    End Try
                ElseIf OPTIndexBox1.Text = 11 Then
                    ' Code 11 hands appname1's text to Process.Start. It may name a program, a
                    ' document or anything else the system can open. A name that can't be resolved
                    ' throws and shows the critical message. The returned process is neither kept
                    ' nor waited on.
                    If CompterApplicOpt.CheckState = CheckState.Checked Then
                        Try
                            System.Diagnostics.Process.Start(appname1.Text)
                        Catch ex As Exception
                            MsgBox("This Program cannot be opened by this application." + vbCr + vbCr +
                                   "Please refer to the provided examples." + vbCr + vbCr +
                                   "Esta aplicación no puede abrir este programa." + vbCr + vbCr +
                                   "Favor referirse a los ejemplos provistos.", MsgBoxStyle.Critical,
                                   "Try Again." + vbCr + vbCr + "Intente de nuevo.")
                        End Try
                    End If
                ElseIf OPTIndexBox1.Text = 12 Then
                    ' Code 12 searches one of the eight song lists, picked by
                    ' findandplayselection, for the text in SoundFind1. The lasting effects are
                    ' these: searchSaver n holds the last matching index, the list's selection is
                    ' back where it started, and srchnum and SongTransits show that position plus
                    ' one.
                    If SoundFindCheckBox.CheckState = CheckState.Checked Then
                        If findandplayselection.Text = 1 Then
                            ' searchSaver1 is reset to Nothing and saved before the search. After
                            ' a search with no match it holds the default value of its type rather
                            ' than an earlier result.
                            My.Settings.searchSaver1 = Nothing
                            My.Settings.Save()
                            Try
                                ' The selection is recorded before the list is cleared, because
                                ' the loop restores it on every pass. With nothing selected,
                                ' SelectedIndex is -1 and that is what gets stored.
                                My.Settings.searchSavePrev1 = ChordsDJList1.SelectedIndex
                                My.Settings.Save()
                            Catch
                            End Try
                            Try
                                ' Clearing the selection here only matters for an empty list. The
                                ' loop then never runs, the list stays unselected, and srchnum
                                ' keeps its old text.
                                ChordsDJList1.SelectedIndex = "-1"


                                ' Example with four items, item 3 selected and a search matching
                                ' items 0 and 2. Pass 0 selects 0, saves 0 and restores 3. Pass 2
                                ' selects 2, saves 2 and restores 3. searchSaver1 ends at 2, the
                                ' list shows item 3 and srchnum reads "4".
                                For Recur1 = 0 To ChordsDJList1.Items.Count - 1
                                    Dim strResult As String = ChordsDJList1.Items(Recur1)
                                    ' A match is any item containing the search text anywhere,
                                    ' regardless of case, so "love" matches both "Lovely" and
                                    ' "Glove".
                                    If InStr(strResult.ToLower, SoundFind1.Text.ToLower) Then
                                        ChordsDJList1.SelectedIndex = Recur1
                                        My.Settings.searchSaver1 = Recur1
                                        ' Save runs once per match, so a search with many matches
                                        ' writes the settings file many times.
                                        My.Settings.Save()
                                    End If
                                    ' The restore sits inside the loop, so the selection switches
                                    ' between each match and the saved index on every item, and
                                    ' only the last restore stays. If the saved index was -1, the
                                    ' list ends unselected and srchnum becomes "0".
                                    ChordsDJList1.SelectedIndex = My.Settings.searchSavePrev1
                                    ' Adding 1 turns the 0-based index into the 1-based number
                                    ' shown to the user, and the sum is converted to text on
                                    ' assignment. SongTransits copies the same number.
                                    srchnum.Text = (ChordsDJList1.SelectedIndex + 1)
                                    SongTransits.Text = srchnum.Text
                                Next
                            Catch ex As Exception
                            End Try
                        ElseIf findandplayselection.Text = 2 Then
                            ' Lists 2 to 8 repeat these steps with their own searchSaver and
                            ' searchSavePrev settings. All of them read SoundFind1 and write the
                            ' shared srchnum and SongTransits boxes.
                            My.Settings.searchSaver2 = Nothing
                            My.Settings.Save()
                            Try
                                My.Settings.searchSavePrev2 = ChordsDJList2.SelectedIndex
                                My.Settings.Save()
                            Catch
                            End Try
                            Try
                                ChordsDJList2.SelectedIndex = "-1"


                                For Recur1 = 0 To ChordsDJList2.Items.Count - 1
                                    Dim strResult As String = ChordsDJList2.Items(Recur1)
                                    If InStr(strResult.ToLower, SoundFind1.Text.ToLower) Then
                                        ChordsDJList2.SelectedIndex = Recur1
                                        My.Settings.searchSaver2 = Recur1
                                        My.Settings.Save()
                                    End If
                                    ChordsDJList2.SelectedIndex = My.Settings.searchSavePrev2
                                    srchnum.Text = (ChordsDJList2.SelectedIndex + 1)
                                    SongTransits.Text = srchnum.Text
                                Next
                            Catch ex As Exception
                            End Try
                        ElseIf findandplayselection.Text = 3 Then
                            My.Settings.searchSaver3 = Nothing
                            My.Settings.Save()
                            Try
                                My.Settings.searchSavePrev3 = ChordsDJList3.SelectedIndex
                                My.Settings.Save()
                            Catch
                            End Try
                            Try
                                ChordsDJList3.SelectedIndex = "-1"


                                For Recur1 = 0 To ChordsDJList3.Items.Count - 1
                                    Dim strResult As String = ChordsDJList3.Items(Recur1)
                                    If InStr(strResult.ToLower, SoundFind1.Text.ToLower) Then
                                        ChordsDJList3.SelectedIndex = Recur1
                                        My.Settings.searchSaver3 = Recur1
                                        My.Settings.Save()
                                    End If
                                    ChordsDJList3.SelectedIndex = My.Settings.searchSavePrev3
                                    srchnum.Text = (ChordsDJList3.SelectedIndex + 1)
                                    SongTransits.Text = srchnum.Text
                                Next
                            Catch ex As Exception
                            End Try
                        ElseIf findandplayselection.Text = 4 Then
                            My.Settings.searchSaver4 = Nothing
                            My.Settings.Save()
                            Try
                                My.Settings.searchSavePrev4 = ChordsDJList4.SelectedIndex
                                My.Settings.Save()
                            Catch
                            End Try
                            Try
                                ChordsDJList4.SelectedIndex = "-1"


                                For Recur1 = 0 To ChordsDJList4.Items.Count - 1
                                    Dim strResult As String = ChordsDJList4.Items(Recur1)
                                    If InStr(strResult.ToLower, SoundFind1.Text.ToLower) Then
                                        ChordsDJList4.SelectedIndex = Recur1
                                        My.Settings.searchSaver4 = Recur1
                                        My.Settings.Save()
                                    End If
                                    ChordsDJList4.SelectedIndex = My.Settings.searchSavePrev4
                                    srchnum.Text = (ChordsDJList4.SelectedIndex + 1)
                                    SongTransits.Text = srchnum.Text
                                Next
                            Catch ex As Exception
                            End Try
                        ElseIf findandplayselection.Text = 5 Then
                            My.Settings.searchSaver5 = Nothing
                            My.Settings.Save()
                            Try
                                My.Settings.searchSavePrev5 = ChordsDJList5.SelectedIndex
                                My.Settings.Save()
                            Catch
                            End Try
                            Try
                                ChordsDJList5.SelectedIndex = "-1"


                                For Recur1 = 0 To ChordsDJList5.Items.Count - 1
                                    Dim strResult As String = ChordsDJList5.Items(Recur1)
                                    If InStr(strResult.ToLower, SoundFind1.Text.ToLower) Then
                                        ChordsDJList5.SelectedIndex = Recur1
                                        My.Settings.searchSaver5 = Recur1
                                        My.Settings.Save()
                                    End If
                                    ChordsDJList5.SelectedIndex = My.Settings.searchSavePrev5
                                    srchnum.Text = (ChordsDJList5.SelectedIndex + 1)
                                    SongTransits.Text = srchnum.Text
                                Next
                            Catch ex As Exception
                            End Try
                        ElseIf findandplayselection.Text = 6 Then
                            My.Settings.searchSaver6 = Nothing
                            My.Settings.Save()
                            Try
                                My.Settings.searchSavePrev6 = ChordsDJList6.SelectedIndex
                                My.Settings.Save()
                            Catch
                            End Try
                            Try
                                ChordsDJList6.SelectedIndex = "-1"


                                For Recur1 = 0 To ChordsDJList6.Items.Count - 1
                                    Dim strResult As String = ChordsDJList6.Items(Recur1)
                                    If InStr(strResult.ToLower, SoundFind1.Text.ToLower) Then
                                        ChordsDJList6.SelectedIndex = Recur1
                                        My.Settings.searchSaver6 = Recur1
                                        My.Settings.Save()
                                    End If
                                    ChordsDJList6.SelectedIndex = My.Settings.searchSavePrev6
                                    srchnum.Text = (ChordsDJList6.SelectedIndex + 1)
                                    SongTransits.Text = srchnum.Text
                                Next
                            Catch ex As Exception
                            End Try
                        ElseIf findandplayselection.Text = 7 Then
                            My.Settings.searchSaver7 = Nothing
                            My.Settings.Save()
                            Try
                                My.Settings.searchSavePrev7 = ChordsDJList7.SelectedIndex
                                My.Settings.Save()
                            Catch
                            End Try
                            Try
                                ChordsDJList7.SelectedIndex = "-1"


                                For Recur1 = 0 To ChordsDJList7.Items.Count - 1
                                    Dim strResult As String = ChordsDJList7.Items(Recur1)
                                    If InStr(strResult.ToLower, SoundFind1.Text.ToLower) Then
                                        ChordsDJList7.SelectedIndex = Recur1
                                        My.Settings.searchSaver7 = Recur1
                                        My.Settings.Save()
                                    End If
                                    ChordsDJList7.SelectedIndex = My.Settings.searchSavePrev7
                                    srchnum.Text = (ChordsDJList7.SelectedIndex + 1)
                                    SongTransits.Text = srchnum.Text
                                Next
                            Catch ex As Exception
                            End Try
                        ElseIf findandplayselection.Text = 8 Then
                            My.Settings.searchSaver8 = Nothing
                            My.Settings.Save()
                            Try
                                My.Settings.searchSavePrev8 = ChordsDJList8.SelectedIndex
                                My.Settings.Save()
                            Catch
                            End Try
                            Try
                                ChordsDJList8.SelectedIndex = "-1"


                                For Recur1 = 0 To ChordsDJList8.Items.Count - 1
                                    Dim strResult As String = ChordsDJList8.Items(Recur1)
                                    If InStr(strResult.ToLower, SoundFind1.Text.ToLower) Then
                                        ChordsDJList8.SelectedIndex = Recur1
                                        My.Settings.searchSaver8 = Recur1
                                        My.Settings.Save()
                                    End If
                                    ChordsDJList8.SelectedIndex = My.Settings.searchSavePrev8
                                    srchnum.Text = (ChordsDJList8.SelectedIndex + 1)
                                    SongTransits.Text = srchnum.Text
                                Next
                            Catch ex As Exception
                            End Try
                        End If
                    End If
                ElseIf OPTIndexBox1.Text = 13 Then
                    ' Code 13 moves the cursor to the screen point given in mouseXfunct and
                    ' mouseYfunct and sends clicks. mousefunctChk is cleared at once, so the code
                    ' acts once per arming, and each click option also clears its own box when it
                    ' runs. If several options are checked, all of them run in this order within
                    ' one call.
                    If mousefunctChk.CheckState = CheckState.Checked Then

                        mousefunctChk.CheckState = CheckState.Unchecked
                        If mouse1Click.CheckState = CheckState.Checked Then
                            mouse1Click.CheckState = CheckState.Unchecked
                            Try
                                ' CInt rounds to the nearest integer with halves going to even:
                                ' "10.5" gives 10 and "11.5" gives 12. Letters throw, and the
                                ' empty Catch skips the click silently. The option box has already
                                ' been cleared by then.
                                Dim posX As Integer = CInt(mouseXfunct.Text)
                                Dim posY As Integer = CInt(mouseYfunct.Text)


                                ' The form's cursor is replaced by a new Cursor built from the
                                ' handle of the current system cursor.
                                Me.Cursor = New Cursor(Cursor.Current.Handle)

                                ' Cursor.Position takes screen coordinates, not form coordinates,
                                ' so the same numbers click the same spot wherever the form sits.
                                Cursor.Position = New Point(posX, posY)

                                RightDown()
                                ' With mouseClckProg checked, the box is cleared and Timer109 is
                                ' enabled right away. The double-click options below instead wait
                                ' before enabling it.
                                If mouseClckProg.CheckState = CheckState.Checked Then
                                    mouseClckProg.CheckState = CheckState.Unchecked
                                    Timer109.Enabled = True
                                End If
                            Catch

                            End Try
                        End If
                        ' The first double-click option moves the cursor the same way and calls
                        ' GenRigthDown instead of RightDown.
                        If mouse2Clicks.CheckState = CheckState.Checked Then
                            mouse2Clicks.CheckState = CheckState.Unchecked
                            Try
                                Dim posX As Integer = CInt(mouseXfunct.Text)
                                Dim posY As Integer = CInt(mouseYfunct.Text)
                                Me.Cursor = New Cursor(Cursor.Current.Handle)

                                Cursor.Position = New Point(posX, posY)


                                GenRigthDown()

                                ' This branch leaves mouseClckProg checked, so a later click
                                ' option that runs will enable Timer109 again.
                                If mouseClckProg.CheckState = CheckState.Checked Then

                                    ' Timer109 is enabled 5 seconds later by a one-shot timer, so
                                    ' the program opened by the double click can take the focus
                                    ' first, while the form keeps repainting and responding.
                                    EnableTimerAfter(Timer109, 5000)
                                End If
                            Catch

                            End Try
                        End If
                        ' The second double-click option differs from the first in two ways: it
                        ' clears mouseClckProg, and it waits 12 seconds instead of 5.
                        If mouse2Clicks2.CheckState = CheckState.Checked Then
                            mouse2Clicks2.CheckState = CheckState.Unchecked
                            Try
                                Dim posX As Integer = CInt(mouseXfunct.Text)
                                Dim posY As Integer = CInt(mouseYfunct.Text)

                                Me.Cursor = New Cursor(Cursor.Current.Handle)

                                Cursor.Position = New Point(posX, posY)


                                GenRigthDown()

                                If mouseClckProg.CheckState = CheckState.Checked Then

                                    mouseClckProg.CheckState = CheckState.Unchecked

                                    ' The same one-shot wait, here 12 seconds.
                                    EnableTimerAfter(Timer109, 12000)

                                End If
                            Catch
                            End Try
                        End If
                    End If
                ElseIf OPTIndexBox1.Text = 14 Then
                    ' Codes 14 and 15 switch ActvSmartCollage on or off when their own option box
                    ' is checked. Setting CheckState to a new value raises that checkbox's change
                    ' events, so its handlers run from within this call.
                    If AutoCollActvChk.CheckState = CheckState.Checked Then
                        ActvSmartCollage.CheckState = CheckState.Checked
                    End If
                ElseIf OPTIndexBox1.Text = 15 Then
                    If AutoColDesActChk.CheckState = CheckState.Checked Then
                        ActvSmartCollage.CheckState = CheckState.Unchecked
                    End If
                End If
            End If
        Catch
        End Try


        ' The second table runs on every call, whatever the state of IndexSongFunctionsCheckbox,
        ' and a failure in the first table does not stop it. Its codes are: 0 start all, 1
        ' shutdown, 2 restart, 3 email, 4 stop one, 5 start one, 6 reminder, 7 lower volume, 8 web
        ' page, 9 picture search, 10 program, 11 song search. So code 8 here opens a web view,
        ' while code 8 in the first table raises volume.
        Try
            If OPTIndexBox2.Text = 0 Then
                ' As in the first block, IndexChkActivateBox2 is unchecked before starting, so
                ' code 0 in the second block is a one-shot step.
                If IndexChkActivateBox2.CheckState = CheckState.Checked Then
                    IndexChkActivateBox2.CheckState = CheckState.Unchecked
                    ' The same eight-player start as the first table's code 0, using the same list
                    ' selections and timers.
                    If PlayAllPlayrsSimult.CheckState = CheckState.Checked Then
                        Try
                            Timer33.Enabled = True
                            cmplayer1.URL = ChordsDJList1.SelectedItem
                            Timer1.Start()
                            Timer7.Start()
                            Pause1.Visible = True
                            cmplayer1.Visible = True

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
            ElseIf OPTIndexBox2.Text = 1 Then

                ' Code 1 here uses the same shutdown command, gating and modal notice as code 1 in
                ' the first table. When both option boxes hold 1 in one call, the command is
                ' issued twice.
                If ShutDownOpt.CheckState = CheckState.Checked Then
                    If IndexChkActivateBox1.CheckState = CheckState.Checked Or
                        PchkActivatebox1.CheckState = CheckState.Checked Then
                        Shell("shutdown -s -t 60")
                        MsgBox("Your Computer will shut down in 60 seconds." + vbCr + vbCr +
                               "Su Computadora se apagará en 60 segundos.")
                    End If
                End If
            ElseIf OPTIndexBox2.Text = 2 Then

                If RestartOpt.CheckState = CheckState.Checked Then

                    If IndexChkActivateBox1.CheckState = CheckState.Checked Or
                        PchkActivatebox1.CheckState = CheckState.Checked Then
                        Shell("shutdown -r -t 60")
                    End If
                End If
            ElseIf OPTIndexBox2.Text = 3 Then
                ' The email step here has no statistics option. It sends the subject and body
                ' boxes as they stand, which may still hold status text written by the first
                ' table's code 3.
                If emailOption.CheckState = CheckState.Checked Then
                    Try

                        Dim from As System.Net.Mail.MailAddress
                        Dim too As System.Net.Mail.MailAddress
                        Dim MESSAGE As System.Net.Mail.MailMessage
                        Dim transmitter As System.Net.Mail.SmtpClient
                        Dim credentials As System.Net.NetworkCredential
                        from = New System.Net.Mail.MailAddress(txtFrom.Text)
                        too = New System.Net.Mail.MailAddress(txtUsername.Text)
                        MESSAGE = New System.Net.Mail.MailMessage(from, too)

                        MESSAGE.IsBodyHtml = True
                        MESSAGE.Body = rtbmessage.Text
                        MESSAGE.Subject = txtSubject.Text
                        transmitter = New SmtpClient(txtServer.Text)
                        credentials = New System.Net.NetworkCredential(txtFrom.Text, txtPassword.Text)
                        transmitter.Credentials = credentials
                        transmitter.EnableSsl = True
                        ' As in the first table, a non-numeric port throws into the outer Catch
                        ' below before Send is reached.
                        transmitter.Port = CInt(puerto.Text)
                        Try
                            transmitter.Send(MESSAGE)
                            MessageBox.Show("Message sent successfully!" + vbCr +
                                            "Mensaje enviado exitosamente!")
                        Catch ex As Exception
                            MessageBox.Show("There was a problem sending your message. Please try again." + vbCr +
                                            "Error de envio!. Favor intentar nuevamente.")
                        Finally
                            MESSAGE.Dispose()
                            transmitter.Dispose()
                        End Try
                    Catch
                        MessageBox.Show("There was a problem sending your message. Please try again." + vbCr +
                                        "Error de envio!. Favor intentar nuevamente.")
                    End Try
                End If

            ElseIf OPTIndexBox2.Text = 4 Then
                ' Stopping works exactly as the first table's code 4, with the same timers,
                ' progress bars and URL clearing.
                If stoplyerOption.CheckState = CheckState.Checked Then
                    Try
                        If PlayerStopInput.Text = 1 Then
                            Timer25.Enabled = True
                            playselec1.Visible = True
                            Timer1.Stop()
                            Timer7.Stop()
                            ProgressBar1.Value = 0
                            cmplayer1.URL = ""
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
                    Catch
                        MessageBox.Show("Enter a Player number from 1 to 8." + vbCr +
                                        "Entrar número de Reproductor entre el 1 al 8.")
                    End Try
                End If
            ElseIf OPTIndexBox2.Text = 5 Then
                ' This start differs from the first table's code 5. Each player is started through
                ' player1 to player8 instead of setting the URL and timers inline.
                If startplyerOption.CheckState = CheckState.Checked Then
                    Try
                        If PlayerStartInput.Text = 1 Then
                            Timer33.Enabled = True
                            player1()
                            ' My.Forms.Menu is the default instance of the Menu form, created on
                            ' first access if it doesn't exist yet. Only player 1's branch touches
                            ' it.
                            My.Forms.Menu.Unpause.Enabled = True
                            Pause1.Visible = True
                            cmplayer1.Visible = True
                        ElseIf PlayerStartInput.Text = 2 Then
                            Timer34.Enabled = True
                            player2()
                            playselec2.Visible = False
                            Pause2.Visible = True
                            cmplayer2.Visible = True
                        ElseIf PlayerStartInput.Text = 3 Then
                            Timer35.Enabled = True
                            player3()
                            playselec3.Visible = False
                            Pause3.Visible = True
                            cmplayer3.Visible = True
                        ElseIf PlayerStartInput.Text = 4 Then
                            Timer36.Enabled = True
                            player4()
                            playselec4.Visible = False
                            Pause4.Visible = True
                            cmplayer4.Visible = True
                        ElseIf PlayerStartInput.Text = 5 Then
                            Timer37.Enabled = True
                            player5()
                            playselec5.Visible = False
                            Pause5.Visible = True
                            cmplayer5.Visible = True
                        ElseIf PlayerStartInput.Text = 6 Then

                            Timer38.Enabled = True
                            player6()
                            playselec6.Visible = False
                            Pause6.Visible = True
                            cmplayer6.Visible = True
                        ElseIf PlayerStartInput.Text = 7 Then
                            Timer39.Enabled = True
                            player7()
                            playselec7.Visible = False
                            Pause7.Visible = True
                            cmplayer7.Visible = True
                        ElseIf PlayerStartInput.Text = 8 Then
                            Timer40.Enabled = True
                            player8()
                            playselec8.Visible = False
                            Pause8.Visible = True
                            cmplayer8.Visible = True
                        End If
                    Catch
                        MessageBox.Show("Enter a Player number from 1 to 8." + vbCr +
                                        "Entrar número de Reproductor entre el 1 al 8.")
                    End Try
                End If
            ElseIf OPTIndexBox2.Text = 6 Then
                ' The same reminder step as code 6 in the first table, with no gate, so it repeats
                ' on every call while this box holds 6.
                remindmethis1.Text = RemindMeTBox.Text
                Reminder1.Visible = True
                MessageBoard.Show()
                MessageBoard.RemindMeTBox.Text = RemindMeTBox.Text

            ElseIf OPTIndexBox2.Text = 7 Then
                ' Lowering volume is code 7 in both tables. The second table has no raise code, so
                ' raising is reachable only through OPTIndexBox1 code 8.
                If LowerPlayersAccessOpt1.CheckState = CheckState.Checked Then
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
            ElseIf OPTIndexBox2.Text = 8 Then
                ' The web-view switch, numbered 9 in the first table, is 8 here and behaves the
                ' same.
                If GoWbpageOption.CheckState = CheckState.Checked Then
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
                    End If
                End If

            ElseIf OPTIndexBox2.Text = 9 Then

                Try

                    ' The picture search, code 10 in the first table, is 9 here. Its counter is
                    ' declared inside the Try because the first table's Recur1 is out of scope at
                    ' this point.
                    PictureListBox1.SelectedIndex = "-1"

                    Dim Recur1 As Integer
                    For Recur1 = 0 To PictureListBox1.Items.Count - 1
                        Dim strResult As String = PictureListBox1.Items(Recur1)


                        If InStr(strResult.ToLower, PicBox1.Text.ToLower) Then
                            PictureListBox1.SelectedIndex = Recur1

                        End If
                    Next
                Catch
                    MsgBox("Check to see if you have loaded a Picture List." + vbCr +
                           "Verificar si cargó un Listado de Fotografías." + vbCr + vbCr +
                           "Please insert the Picture name in the Picture Search Box option." + vbCr +
                           "Favor colocar el título de la Fotografía que desea buscar en el Encasillado de buscar Fotografía.",
                           vbInformation, "Pelnelia")
                End Try
            ElseIf OPTIndexBox2.Text = 10 Then
                ' The program launch, code 11 in the first table, is 10 here.
                If CompterApplicOpt.CheckState = CheckState.Checked Then
                    Try
                        System.Diagnostics.Process.Start(appname1.Text)
                    Catch ex As Exception
                        MsgBox("This Program cannot be opened by this application." + vbCr + vbCr +
                               "Please refer to the provided examples." + vbCr + vbCr +
                               "Esta aplicación no puede abrir este programa." + vbCr + vbCr +
                               "Favor referirse a los ejemplos provistos.", MsgBoxStyle.Critical,
                               "Try Again." + vbCr + vbCr + "Intente de nuevo.")
                    End Try
                End If
            ElseIf OPTIndexBox2.Text = 11 Then
                ' The song search, code 12 in the first table, is 11 here and leaves the same
                ' settings and boxes behind.
                If SoundFindCheckBox.CheckState = CheckState.Checked Then
                    If findandplayselection.Text = 1 Then
                        My.Settings.searchSaver1 = Nothing
                        My.Settings.Save()
                        Try
                            My.Settings.searchSavePrev1 = ChordsDJList1.SelectedIndex
                            My.Settings.Save()
                        Catch
                        End Try
                        Try
                            Dim Recur1 As Integer
                            ChordsDJList1.SelectedIndex = "-1"


                            ' Example: a one-item list that matches, searched with nothing
                            ' selected beforehand. searchSaver1 ends at 0, the selection is
                            ' restored to -1, and srchnum shows "0".
                            For Recur1 = 0 To ChordsDJList1.Items.Count - 1
                                Dim strResult As String = ChordsDJList1.Items(Recur1)
                                If InStr(strResult.ToLower, SoundFind1.Text.ToLower) Then
                                    ChordsDJList1.SelectedIndex = Recur1
                                    My.Settings.searchSaver1 = Recur1
                                    My.Settings.Save()
                                End If
                                ChordsDJList1.SelectedIndex = My.Settings.searchSavePrev1
                                srchnum.Text = (ChordsDJList1.SelectedIndex + 1)
                                SongTransits.Text = srchnum.Text
                            Next
                        Catch ex As Exception
                        End Try
                    ElseIf findandplayselection.Text = 2 Then
                        My.Settings.searchSaver2 = Nothing
                        My.Settings.Save()
                        Try
                            My.Settings.searchSavePrev2 = ChordsDJList2.SelectedIndex
                            My.Settings.Save()
                        Catch
                        End Try
                        Try
                            Dim Recur1 As Integer
                            ChordsDJList2.SelectedIndex = "-1"


                            For Recur1 = 0 To ChordsDJList2.Items.Count - 1
                                Dim strResult As String = ChordsDJList2.Items(Recur1)
                                If InStr(strResult.ToLower, SoundFind1.Text.ToLower) Then
                                    ChordsDJList2.SelectedIndex = Recur1
                                    My.Settings.searchSaver2 = Recur1
                                    My.Settings.Save()
                                End If
                                ChordsDJList2.SelectedIndex = My.Settings.searchSavePrev2
                                srchnum.Text = (ChordsDJList2.SelectedIndex + 1)
                                SongTransits.Text = srchnum.Text
                            Next
                        Catch ex As Exception
                        End Try
                    ElseIf findandplayselection.Text = 3 Then
                        My.Settings.searchSaver3 = Nothing
                        My.Settings.Save()
                        Try
                            My.Settings.searchSavePrev3 = ChordsDJList3.SelectedIndex
                            My.Settings.Save()
                        Catch
                        End Try
                        Try
                            Dim Recur1 As Integer
                            ChordsDJList3.SelectedIndex = "-1"


                            For Recur1 = 0 To ChordsDJList3.Items.Count - 1
                                Dim strResult As String = ChordsDJList3.Items(Recur1)
                                If InStr(strResult.ToLower, SoundFind1.Text.ToLower) Then
                                    ChordsDJList3.SelectedIndex = Recur1
                                    My.Settings.searchSaver3 = Recur1
                                    My.Settings.Save()
                                End If
                                ChordsDJList3.SelectedIndex = My.Settings.searchSavePrev3
                                srchnum.Text = (ChordsDJList3.SelectedIndex + 1)
                                SongTransits.Text = srchnum.Text
                            Next
                        Catch ex As Exception
                        End Try
                    ElseIf findandplayselection.Text = 4 Then
                        My.Settings.searchSaver4 = Nothing
                        My.Settings.Save()
                        Try
                            My.Settings.searchSavePrev4 = ChordsDJList4.SelectedIndex
                            My.Settings.Save()
                        Catch
                        End Try
                        Try
                            Dim Recur1 As Integer
                            ChordsDJList4.SelectedIndex = "-1"


                            For Recur1 = 0 To ChordsDJList4.Items.Count - 1
                                Dim strResult As String = ChordsDJList4.Items(Recur1)
                                If InStr(strResult.ToLower, SoundFind1.Text.ToLower) Then
                                    ChordsDJList4.SelectedIndex = Recur1
                                    My.Settings.searchSaver4 = Recur1
                                    My.Settings.Save()
                                End If
                                ChordsDJList4.SelectedIndex = My.Settings.searchSavePrev4
                                srchnum.Text = (ChordsDJList4.SelectedIndex + 1)
                                SongTransits.Text = srchnum.Text
                            Next
                        Catch ex As Exception
                        End Try
                    ElseIf findandplayselection.Text = 5 Then
                        My.Settings.searchSaver5 = Nothing
                        My.Settings.Save()
                        Try
                            My.Settings.searchSavePrev5 = ChordsDJList5.SelectedIndex
                            My.Settings.Save()
                        Catch
                        End Try
                        Try
                            Dim Recur1 As Integer
                            ChordsDJList5.SelectedIndex = "-1"


                            For Recur1 = 0 To ChordsDJList5.Items.Count - 1
                                Dim strResult As String = ChordsDJList5.Items(Recur1)
                                If InStr(strResult.ToLower, SoundFind1.Text.ToLower) Then
                                    ChordsDJList5.SelectedIndex = Recur1
                                    My.Settings.searchSaver5 = Recur1
                                    My.Settings.Save()
                                End If
                                ChordsDJList5.SelectedIndex = My.Settings.searchSavePrev5
                                srchnum.Text = (ChordsDJList5.SelectedIndex + 1)
                                SongTransits.Text = srchnum.Text
                            Next
                        Catch ex As Exception
                        End Try
                    ElseIf findandplayselection.Text = 6 Then
                        My.Settings.searchSaver6 = Nothing
                        My.Settings.Save()
                        Try
                            My.Settings.searchSavePrev6 = ChordsDJList6.SelectedIndex
                            My.Settings.Save()
                        Catch
                        End Try
                        Try
                            Dim Recur1 As Integer
                            ChordsDJList6.SelectedIndex = "-1"


                            For Recur1 = 0 To ChordsDJList6.Items.Count - 1
                                Dim strResult As String = ChordsDJList6.Items(Recur1)
                                If InStr(strResult.ToLower, SoundFind1.Text.ToLower) Then
                                    ChordsDJList6.SelectedIndex = Recur1
                                    My.Settings.searchSaver6 = Recur1
                                    My.Settings.Save()
                                End If
                                ChordsDJList6.SelectedIndex = My.Settings.searchSavePrev6
                                srchnum.Text = (ChordsDJList6.SelectedIndex + 1)
                                SongTransits.Text = srchnum.Text
                            Next
                        Catch ex As Exception
                        End Try
                    ElseIf findandplayselection.Text = 7 Then
                        My.Settings.searchSaver7 = Nothing
                        My.Settings.Save()
                        Try
                            My.Settings.searchSavePrev7 = ChordsDJList7.SelectedIndex
                            My.Settings.Save()
                        Catch
                        End Try
                        Try
                            Dim Recur1 As Integer
                            ChordsDJList7.SelectedIndex = "-1"


                            For Recur1 = 0 To ChordsDJList7.Items.Count - 1
                                Dim strResult As String = ChordsDJList7.Items(Recur1)
                                If InStr(strResult.ToLower, SoundFind1.Text.ToLower) Then
                                    ChordsDJList7.SelectedIndex = Recur1
                                    My.Settings.searchSaver7 = Recur1
                                    My.Settings.Save()
                                End If
                                ChordsDJList7.SelectedIndex = My.Settings.searchSavePrev7
                                srchnum.Text = (ChordsDJList7.SelectedIndex + 1)
                                SongTransits.Text = srchnum.Text
                            Next
                        Catch ex As Exception
                        End Try
                    ElseIf findandplayselection.Text = 8 Then
                        My.Settings.searchSaver8 = Nothing
                        My.Settings.Save()
                        Try
                            My.Settings.searchSavePrev8 = ChordsDJList8.SelectedIndex
                            My.Settings.Save()
                        Catch
                        End Try
                        Try
                            Dim Recur1 As Integer
                            ChordsDJList8.SelectedIndex = "-1"


                            For Recur1 = 0 To ChordsDJList8.Items.Count - 1
                                Dim strResult As String = ChordsDJList8.Items(Recur1)
                                If InStr(strResult.ToLower, SoundFind1.Text.ToLower) Then
                                    ChordsDJList8.SelectedIndex = Recur1
                                    My.Settings.searchSaver8 = Recur1
                                    My.Settings.Save()
                                End If
                                ChordsDJList8.SelectedIndex = My.Settings.searchSavePrev8
                                srchnum.Text = (ChordsDJList8.SelectedIndex + 1)
                                SongTransits.Text = srchnum.Text
                            Next
                        Catch ex As Exception
                        End Try
                    End If
                End If
            End If
            ' After both tables, the player named in PlayerOption is started on every call while
            ' StartPlayer stays checked, since nothing here clears that box. Letters in
            ' PlayerOption show the range message, and numbers outside 1 to 8 do nothing.
            If StartPlayer.CheckState = CheckState.Checked Then
                Try
                    ' Player n gets these steps: its volume-raise timer and second timer are
                    ' enabled, player n is called, the pause button is shown, and its TCount label
                    ' is set to the number of items in its list.
                    If PlayerOption.Text = 1 Then
                        Timer33.Enabled = True
                        player1()
                        My.Forms.Menu.Unpause.Enabled = True

                        ' Timer7 is enabled after player1 runs. Players 2 to 8 enable their second
                        ' timer before calling their player method.
                        Timer7.Enabled = True
                        Pause1.Visible = True
                        cmplayer1.Visible = True
                        ' Only player 1's count goes through FormatNumber with 0 decimals. Under a
                        ' culture that groups digits, such as en-US, 1234 items show as "1,234",
                        ' while the other players' labels show "1234".
                        TCount.Text = FormatNumber(CStr(ChordsDJList1.Items.Count), 0)
                    ElseIf PlayerOption.Text = 2 Then
                        Timer34.Enabled = True
                        Timer8.Enabled = True
                        player2()
                        playselec2.Visible = False
                        Pause2.Visible = True
                        cmplayer2.Visible = True
                        ' Items.Count is converted to text on assignment, so an empty list shows
                        ' "0".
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
                Catch
                    ' As in codes 4 and 5, only a comparison or step that throws reaches this box.
                    ' Out-of-range numbers pass silently.
                    MessageBox.Show("Enter a Player number from 1 to 8." + vbCr +
                                    "Entrar número de Reproductor entre el 1 al 8.")
                End Try
            End If

        Catch

        End Try

    End Sub

End Class

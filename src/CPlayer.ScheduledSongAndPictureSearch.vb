Option Compare Text

Imports System.IO.Compression
Imports System.Security.Cryptography
Imports WMPLib
Imports AxWMPLib
Imports System.Runtime.InteropServices

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    Public Sub ListBoxY3_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxY3.DragDrop
        Try
            ' The collage box is unchecked before the drop is read, so it is cleared even when the
            ' drop fails.
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            Dim allFiles As String()
            ' Clearing first makes the list and the saved value reflect only this drop.
            ListBoxY3.Items.Clear()
            Dim filex As String = ""

            ' If the drop holds no file list, allFiles is Nothing and the loop throws. The empty
            ' catch then ends the handler with nothing saved and no message.
            allFiles = DirectCast(e.Data.GetData(DataFormats.FileDrop, True), String())

            For Each filex In allFiles
                ListBoxY3.Items.Add(filex)
            Next

            Dim allItems(ListBoxY3.Items.Count - 1) As String
            ListBoxY3.Items.CopyTo(allItems, 0)
            ' A single path is saved as is. Several paths are joined with the warning text between
            ' them, so "a.mp3" and "b.mp3" become "a.mp3,  << Only Drag One ... >> ,b.mp3".
            Dim theItems As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", allItems)
            ' The string "0" is converted to the index 0, selecting the first dropped path.
            ListBoxY3.SelectedIndex = "0"
            ' Each drop adds a new entry here, so repeated drops pile up, while soundsel77 keeps
            ' only the latest drop.
            SoundAssignListBox.Items.Add(theItems)
            My.Settings.soundsel77 = theItems
            ' Saving before the message means the assignment persists even if the app closes while
            ' the box is open.
            My.Settings.Save()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")

        Catch
        End Try
    End Sub

    Public Sub ListBoxY3_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxY3.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                ' Without setting Effect here the DragDrop handler never fires. Only file drops
                ' are accepted.
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub

    Public Sub ListBoxZ3_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxZ3.DragDrop

        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
            Dim allFiles As String()
            ListBoxZ3.Items.Clear()
            Dim filex As String = ""

            allFiles = DirectCast(e.Data.GetData(DataFormats.FileDrop, True), String())

            For Each filex In allFiles
                ListBoxZ3.Items.Add(filex)
            Next

            Dim allItems(ListBoxZ3.Items.Count - 1) As String
            ListBoxZ3.Items.CopyTo(allItems, 0)
            Dim theItems As String = String.Join(",  << Only Drag One Selection at a Time / Solo Arrastre Una Selección a la Vez >> ,", allItems)
            ListBoxZ3.SelectedIndex = "0"
            SoundAssignListBox.Items.Add(theItems)
            ' Same steps as the ListBoxY3 drop, saved under soundsel78.
            My.Settings.soundsel78 = theItems
            My.Settings.Save()
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch
        End Try
    End Sub

    Public Sub ListBoxZ3_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBoxZ3.DragOver

        Try

            ' Same rule as ListBoxY3: only file drops enable the drop.
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then

                e.Effect = DragDropEffects.All

            End If
        Catch
        End Try
    End Sub

    Public Sub DateTimeFunctionsCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimeFunctionsCheckBox.CheckedChanged

        ' Checking this box locks the photo, index-song and song function boxes so only the
        ' date/time functions can be active.
        If DateTimeFunctionsCheckBox.Checked = True Then
            DateTimeFunctionsCheckBox.Enabled = True
            PhotoFunctionsCheckBox.Enabled = False
            IndexSongFunctionsCheckbox.Enabled = False
            SongFunctionsCheckBox.Enabled = False

        Else
            ' Net effect when unchecked: all four boxes end enabled and Timer98 is stopped.
            ' Checking the box does not start Timer98 here.
            DateTimeFunctionsCheckBox.Enabled = False
            PhotoFunctionsCheckBox.Enabled = True
            IndexSongFunctionsCheckbox.Enabled = True
            DateTimeFunctionsCheckBox.Enabled = True
            SongFunctionsCheckBox.Enabled = True
            Timer98.Enabled = False
        End If

    End Sub
    ''MEGASEARCH
    Public Async Sub Timer108_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer108.Tick
        Try
            ' The timer stops before the sends, so the sequence runs once per enable even if a
            ' send throws.
            Timer108.Enabled = False
            ' SendKeys types into whichever window has focus when the timer fires. Characters such
            ' as + ^ % ~ ( ) { } in the search text are wrapped in braces so they are typed
            ' literally.
            SendKeys.Send(EscapeSendKeys(MFuntSearch.Text))
            SendKeys.Send("{ENTER}")
            ' This wait lasts five seconds without blocking the UI thread, so the form keeps
            ' repainting and other timers keep ticking until the second search is sent.
            Await Task.Delay(5000)
            SendKeys.Send(EscapeSendKeys(MFuntSearch2.Text))
            SendKeys.Send("{ENTER}")
            doMsearch.CheckState = CheckState.Unchecked
        Catch

        End Try
    End Sub
    Private Shared Function EscapeSendKeys(ByVal text As String) As String
        ' Each of + ^ % ~ ( ) { } [ ] is wrapped in braces, which SendKeys types as the character.
        Return System.Text.RegularExpressions.Regex.Replace(text, "[+^%~(){}\[\]]", "{$0}")
    End Function
    Public Sub PictureBox1_Click_12(ByVal sender As Object, ByVal e As System.EventArgs) Handles SongReprogramBtn.Click

        Try
            ' The colon keeps Exit Sub inside the single-line If, so the handler stops only when
            ' the box is unchecked.
            If schkActivatebox1.CheckState = CheckState.Unchecked Then MsgBox("Activate Function." & vbCr & "Activar la Función.", vbInformation, "Pelnelia") : Exit Sub

            ' Only the first checked box from PlayerSs1 to PlayerSs8 is handled, and any later
            ' checked boxes are ignored.
            If PlayerSs1.CheckState = CheckState.Checked Then

                ' SelectedIndex is -1 when nothing is selected, and that value is stored and
                ' reapplied below.
                My.Settings.searchSavePrev1 = Me.ChordsDJList1.SelectedIndex

                ' The setting is read back after subsearchsave, so SongTransits2 and the list
                ' selection take whatever value the setting holds at that point.
                Call subsearchsave()
                Me.SongTransits2.Text = My.Settings.searchSavePrev1
                Me.ChordsDJList1.SelectedIndex = CInt(My.Settings.searchSavePrev1)

                ' An indeterminate schkActivatebox1 passes the guard above but gets no message
                ' here.
                If schkActivatebox1.CheckState = CheckState.Checked Then
                    ' An empty SongTransitSaver is taken as no match.
                    If SongTransitSaver.Text <> "" Then
                        MsgBox("Your search has been scheduled." & vbCr & "Su búsqueda ha sido programada.", vbInformation, "Pelnelia")
                    Else
                        MsgBox("No Match Found. Please Try Another Selection." & vbCr & "No se encontró la Selección.  Favor Intentar con otra Selección", vbInformation, "Pelnelia")
                    End If
                End If

            ElseIf PlayerSs2.CheckState = CheckState.Checked Then

                My.Settings.searchSavePrev2 = Me.ChordsDJList2.SelectedIndex

                Call subsearchsave()
                Me.SongTransits2.Text = My.Settings.searchSavePrev2
                Me.ChordsDJList2.SelectedIndex = CInt(My.Settings.searchSavePrev2)

                If schkActivatebox1.CheckState = CheckState.Checked Then
                    If SongTransitSaver.Text <> "" Then
                        MsgBox("Your search has been scheduled." & vbCr & "Su búsqueda ha sido programada.", vbInformation, "Pelnelia")
                    Else
                        MsgBox("No Match Found. Please Try Another Selection." & vbCr & "No se encontró la Selección.  Favor Intentar con otra Selección", vbInformation, "Pelnelia")
                    End If
                End If

            ElseIf PlayerSs3.CheckState = CheckState.Checked Then

                My.Settings.searchSavePrev3 = Me.ChordsDJList3.SelectedIndex

                Call subsearchsave()
                Me.SongTransits2.Text = My.Settings.searchSavePrev3
                Me.ChordsDJList3.SelectedIndex = CInt(My.Settings.searchSavePrev3)

                If schkActivatebox1.CheckState = CheckState.Checked Then
                    If SongTransitSaver.Text <> "" Then
                        MsgBox("Your search has been scheduled." & vbCr & "Su búsqueda ha sido programada.", vbInformation, "Pelnelia")
                    Else
                        MsgBox("No Match Found. Please Try Another Selection." & vbCr & "No se encontró la Selección.  Favor Intentar con otra Selección", vbInformation, "Pelnelia")
                    End If
                End If

            ElseIf PlayerSs4.CheckState = CheckState.Checked Then

                My.Settings.searchSavePrev4 = Me.ChordsDJList4.SelectedIndex

                Call subsearchsave()
                Me.SongTransits2.Text = My.Settings.searchSavePrev4
                Me.ChordsDJList4.SelectedIndex = CInt(My.Settings.searchSavePrev4)

                If schkActivatebox1.CheckState = CheckState.Checked Then
                    If SongTransitSaver.Text <> "" Then
                        MsgBox("Your search has been scheduled." & vbCr & "Su búsqueda ha sido programada.", vbInformation, "Pelnelia")
                    Else
                        MsgBox("No Match Found. Please Try Another Selection." & vbCr & "No se encontró la Selección.  Favor Intentar con otra Selección", vbInformation, "Pelnelia")
                    End If
                End If
            ElseIf PlayerSs5.CheckState = CheckState.Checked Then

                My.Settings.searchSavePrev5 = Me.ChordsDJList5.SelectedIndex

                Call subsearchsave()
                Me.SongTransits2.Text = My.Settings.searchSavePrev5
                Me.ChordsDJList5.SelectedIndex = CInt(My.Settings.searchSavePrev5)

                If schkActivatebox1.CheckState = CheckState.Checked Then
                    If SongTransitSaver.Text <> "" Then
                        MsgBox("Your search has been scheduled." & vbCr & "Su búsqueda ha sido programada.", vbInformation, "Pelnelia")
                    Else
                        MsgBox("No Match Found. Please Try Another Selection." & vbCr & "No se encontró la Selección.  Favor Intentar con otra Selección", vbInformation, "Pelnelia")
                    End If
                End If

            ElseIf PlayerSs6.CheckState = CheckState.Checked Then

                My.Settings.searchSavePrev6 = Me.ChordsDJList6.SelectedIndex
                Call subsearchsave()
                Me.SongTransits2.Text = My.Settings.searchSavePrev6
                Me.ChordsDJList6.SelectedIndex = CInt(My.Settings.searchSavePrev6)

                If schkActivatebox1.CheckState = CheckState.Checked Then
                    If SongTransitSaver.Text <> "" Then
                        MsgBox("Your search has been scheduled." & vbCr & "Su búsqueda ha sido programada.", vbInformation, "Pelnelia")
                    Else
                        MsgBox("No Match Found. Please Try Another Selection." & vbCr & "No se encontró la Selección.  Favor Intentar con otra Selección", vbInformation, "Pelnelia")
                    End If
                End If

            ElseIf PlayerSs7.CheckState = CheckState.Checked Then

                My.Settings.searchSavePrev7 = Me.ChordsDJList7.SelectedIndex

                Call subsearchsave()
                Me.SongTransits2.Text = My.Settings.searchSavePrev7
                Me.ChordsDJList7.SelectedIndex = CInt(My.Settings.searchSavePrev7)

                If schkActivatebox1.CheckState = CheckState.Checked Then
                    If SongTransitSaver.Text <> "" Then
                        MsgBox("Your search has been scheduled." & vbCr & "Su búsqueda ha sido programada.", vbInformation, "Pelnelia")
                    Else
                        MsgBox("No Match Found. Please Try Another Selection." & vbCr & "No se encontró la Selección.  Favor Intentar con otra Selección", vbInformation, "Pelnelia")
                    End If
                End If

            ElseIf PlayerSs8.CheckState = CheckState.Checked Then

                My.Settings.searchSavePrev8 = Me.ChordsDJList8.SelectedIndex

                Call subsearchsave()
                Me.SongTransits2.Text = My.Settings.searchSavePrev8
                Me.ChordsDJList8.SelectedIndex = CInt(My.Settings.searchSavePrev8)

                If schkActivatebox1.CheckState = CheckState.Checked Then
                    If SongTransitSaver.Text <> "" Then
                        MsgBox("Your search has been scheduled." & vbCr & "Su búsqueda ha sido programada.", vbInformation, "Pelnelia")
                    Else
                        MsgBox("No Match Found. Please Try Another Selection." & vbCr & "No se encontró la Selección.  Favor Intentar con otra Selección", vbInformation, "Pelnelia")
                    End If
                End If
            End If

            If StartPlayer.CheckState = CheckState.Checked Then
                Try
                    ' PlayerOption.Text is compared as a number, so text that does not convert to
                    ' a number throws and lands in the catch below with the 1-to-8 message. A
                    ' number outside 1 to 8 matches no branch and starts nothing.
                    If PlayerOption.Text = 1 Then
                        Timer33.Enabled = True
                        ' Player 1 takes its volume from TrackBar1 on CreatePic15 and also loads
                        ' the same item into cmplayer1 on CreatePic5.
                        Me.cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
                        Me.cmplayer1.URL = Me.ChordsDJList1.SelectedItem
                        CreatePic5.cmplayer1.URL = Me.ChordsDJList1.SelectedItem
                        Timer1.Start()
                        Timer7.Start()
                        Me.cmplayer1.Visible = True
                    ElseIf PlayerOption.Text = 2 Then
                        Timer34.Enabled = True
                        Me.cmplayer2.settings.volume = Me.TrackBar2.Value
                        Me.cmplayer2.URL = Me.ChordsDJList2.SelectedItem
                        Timer2.Start()
                        Timer8.Start()
                        Me.cmplayer2.Visible = True
                    ElseIf PlayerOption.Text = 3 Then
                        Timer35.Enabled = True
                        Me.cmplayer3.settings.volume = Me.TrackBar3.Value
                        Me.cmplayer3.URL = Me.ChordsDJList3.SelectedItem
                        Timer3.Start()
                        Timer9.Start()
                        Me.cmplayer3.Visible = True
                    ElseIf PlayerOption.Text = 4 Then
                        Timer36.Enabled = True
                        Me.cmplayer4.settings.volume = Me.TrackBar4.Value
                        Me.cmplayer4.URL = Me.ChordsDJList4.SelectedItem
                        Timer4.Start()
                        Timer10.Start()
                        Me.cmplayer4.Visible = True
                    ElseIf PlayerOption.Text = 5 Then
                        Timer37.Enabled = True
                        Me.cmplayer5.settings.volume = Me.TrackBar5.Value
                        Me.cmplayer5.URL = Me.ChordsDJList5.SelectedItem
                        Timer5.Start()
                        Timer11.Start()
                        Me.cmplayer5.Visible = True
                    ElseIf PlayerOption.Text = 6 Then
                        Timer38.Enabled = True
                        Timer12.Enabled = True
                        Me.cmplayer6.settings.volume = Me.TrackBar6.Value
                        Me.cmplayer6.URL = Me.ChordsDJList6.SelectedItem
                        Timer6.Start()
                        Timer12.Start()
                        Me.cmplayer6.Visible = True
                    ElseIf PlayerOption.Text = 7 Then
                        Timer39.Enabled = True
                        Me.cmplayer7.settings.volume = Me.TrackBar7.Value
                        Me.cmplayer7.URL = Me.ChordsDJList7.SelectedItem
                        Timer13.Start()
                        Timer19.Start()
                        Me.cmplayer7.Visible = True
                    ElseIf PlayerOption.Text = 8 Then
                        Timer40.Enabled = True
                        Me.cmplayer8.settings.volume = Me.TrackBar8.Value
                        Me.cmplayer8.URL = Me.ChordsDJList8.SelectedItem
                        Timer14.Start()
                        Timer20.Start()
                        Me.cmplayer8.Visible = True
                    End If
                Catch
                    MessageBox.Show("Enter a Player number from 1 to 8." & vbCr & "Entrar número de Reproductor entre el 1 al 8.")
                End Try
            End If
        Catch
            ' Any exception from the branches above, including from subsearchsave, shows this
            ' player-number message whatever its real cause.
            MsgBox("Select a Player number" & vbCr & "Seleccione un número de Reproductor", MsgBoxStyle.Information, "Pelnelia")
        End Try
    End Sub

    Public Sub actionsPbtn1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles actionsPbtn1.Click
        ' The three actions buttons open the same set of panels at a fixed 868 by 605 size.
        Me.OptionsFillOptionsPanel.Size = New Size(868, 605)
        Me.OptionsFillOptionsPanel.Visible = True
        Me.CompterDoPanel.Visible = True
        Me.RemindmeGroupBox1.Visible = True
        Me.SmtpHelpGroupBox.Visible = True
        Me.emailbox1.Visible = True
    End Sub
    Public Sub actionsSbtn1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles actionsSbtn1.Click
        Me.OptionsFillOptionsPanel.Size = New Size(868, 605)
        Me.OptionsFillOptionsPanel.Visible = True
        Me.CompterDoPanel.Visible = True
        Me.RemindmeGroupBox1.Visible = True
        Me.SmtpHelpGroupBox.Visible = True
        Me.emailbox1.Visible = True
    End Sub
    Public Sub actionsIbtn1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles actionsIbtn1.Click
        Me.OptionsFillOptionsPanel.Size = New Size(868, 605)
        Me.OptionsFillOptionsPanel.Visible = True
        Me.CompterDoPanel.Visible = True
        Me.RemindmeGroupBox1.Visible = True
        Me.SmtpHelpGroupBox.Visible = True
        Me.emailbox1.Visible = True
    End Sub
    Public Sub PictureReprogramBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureReprogramBtn.Click
        Try
            If PchkActivatebox1.CheckState = CheckState.Unchecked Then MsgBox("Activate Function." & vbCr & "Activar la Función.", vbInformation, "Pelnelia") : Exit Sub
            If PlayerFS1.CheckState = CheckState.Checked Then
                ' Each branch saves at once, so the stored index survives even if starting
                ' playback below fails.
                My.Settings.PicSaverPrev1 = PictureListBox9.SelectedIndex
                My.Settings.Save()
                ' Player 1 writes to SongTransits, while players 2 to 8 write to SongTransits2.
                Me.SongTransits.Text = My.Settings.PicSaverPrev1
                Me.PictureListBox9.SelectedIndex = CInt(My.Settings.PicSaverPrev1)
            ElseIf PlayerFS2.CheckState = CheckState.Checked Then
                My.Settings.PicSaverPrev2 = PictureListBox10.SelectedIndex
                My.Settings.Save()
                Me.SongTransits2.Text = My.Settings.PicSaverPrev2
                Me.PictureListBox10.SelectedIndex = CInt(My.Settings.PicSaverPrev2)
            ElseIf PlayerFS3.CheckState = CheckState.Checked Then
                My.Settings.PicSaverPrev3 = PictureListBox11.SelectedIndex
                My.Settings.Save()
                Me.SongTransits2.Text = My.Settings.PicSaverPrev3
                Me.PictureListBox11.SelectedIndex = CInt(My.Settings.PicSaverPrev3)
            ElseIf PlayerFS4.CheckState = CheckState.Checked Then
                My.Settings.PicSaverPrev4 = PictureListBox12.SelectedIndex
                My.Settings.Save()
                Me.SongTransits2.Text = My.Settings.PicSaverPrev4
                Me.PictureListBox12.SelectedIndex = CInt(My.Settings.PicSaverPrev4)
            ElseIf PlayerFS5.CheckState = CheckState.Checked Then
                My.Settings.PicSaverPrev5 = PictureListBox13.SelectedIndex
                My.Settings.Save()
                Me.SongTransits2.Text = My.Settings.PicSaverPrev5
                Me.PictureListBox13.SelectedIndex = CInt(My.Settings.PicSaverPrev5)
            ElseIf PlayerFS6.CheckState = CheckState.Checked Then
                My.Settings.PicSaverPrev6 = PictureListBox14.SelectedIndex
                My.Settings.Save()
                Me.SongTransits2.Text = My.Settings.PicSaverPrev6
                Me.PictureListBox14.SelectedIndex = CInt(My.Settings.PicSaverPrev6)
            ElseIf PlayerFS7.CheckState = CheckState.Checked Then
                My.Settings.PicSaverPrev7 = PictureListBox15.SelectedIndex
                My.Settings.Save()
                Me.SongTransits2.Text = My.Settings.PicSaverPrev7
                Me.PictureListBox15.SelectedIndex = CInt(My.Settings.PicSaverPrev7)
            ElseIf PlayerFS8.CheckState = CheckState.Checked Then
                My.Settings.PicSaverPrev8 = PictureListBox16.SelectedIndex
                My.Settings.Save()
                Me.SongTransits2.Text = My.Settings.PicSaverPrev8
                Me.PictureListBox16.SelectedIndex = CInt(My.Settings.PicSaverPrev8)
            End If
            If StartPlayer.CheckState = CheckState.Checked Then
                Try
                    ' Whichever PlayerFS box was checked, playback always starts on player1 with
                    ' Timer1 and Timer7. Failures here are ignored silently.
                    Call player1()
                    Timer1.Start()
                    Timer7.Start()
                    Me.cmplayer1.Visible = True
                Catch

                End Try
            End If
        Catch
        End Try
    End Sub
End Class

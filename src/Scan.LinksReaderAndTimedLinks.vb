' Lets the user load a list of link entries from a text file into a list box, save the list back,
' open a selected entry in the browser, and hear typed text read aloud through the SAPI voice COM
' object. Four MouseMove handlers share mPrevPos so that dragging any of those controls moves the
' whole form. Timer4 counts timercount down from the UserTime value: at 10 it pauses the player
' timers, and at 0 it reloads random links, restarts those timers and stops itself. Many buttons
' only show a paid-version notice. Option Compare Text makes "=" string comparisons in this file
' ignore case.
Option Compare Text

Partial Public Class Scan
    Inherits System.Windows.Forms.Form

    Private Sub Exitbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Exitbtn.Click
        Try
            ' Any error while closing is swallowed, so the form simply stays open if Close fails.
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' This handler and the Click handlers for EliminarLosEnlaces, ToAddWebLinks, AddDifferentLnks,
    ''' ToLoadPelneliaSel, PicturesCategories, UserTime, TimedLinks and anadirUnEnlace do nothing
    ''' but show the same notice.
    ''' </summary>
    Private Sub SaveLinks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveLinks.Click
        Try
            MsgBox("This Setting is available in our Paid Version." & vbCr & _
             vbCr & _
                   "Please purchase the [ PELNELIA PROFESSIONAL ]" & vbCr & _
                   "Paid Version at: [ www.vendor-site.example ]")
        Catch ex As Exception
        End Try


    End Sub

    Private Sub TransferGroupBox_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TransferGroupBox.MouseDoubleClick
        Try
            System.Diagnostics.Process.Start("www." & TransferGroupBox.SelectedItem)
        Catch ex As Exception
            ' Every exception from Process.Start gets this one message, whatever its cause.
            MsgBox("Sorry!, this Web Page isn't available at the moment." & vbCr & _
             vbCr & _
                   "Please try again another")
        End Try
    End Sub
    Private Sub TransferGroupBox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TransferGroupBox.MouseMove
        Try
            ' mPrevPos is the cursor position, in this control's coordinates, from the previous
            ' event, so DelPos is how far the mouse moved since then.
            Dim DelPos As Size = New Size( _
            e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If (e.Button = Windows.Forms.MouseButtons.Left) Then
                Me.Cursor = Cursors.Cross
                ' Moving the form also moves the control under the cursor, so the next event is
                ' measured against the shifted control.
                Me.Location += DelPos
                ' Subtracting DelPos keeps mPrevPos at the original grab point. For example, with
                ' mPrevPos (10,10) and e.Location (15,12), DelPos is (5,2), the form moves by
                ' (5,2) and mPrevPos stays (10,10). Without this, each event would be measured
                ' against a moving origin and the drag would drift.
                mPrevPos = e.Location - DelPos
            Else
                ' While no button is held, the last hover point is tracked, so a drag's first
                ' delta is measured from where the cursor last rested. Because the other drag
                ' handlers share mPrevPos with control-relative points, hovering over a control
                ' resyncs it before a drag begins.
                mPrevPos = e.Location
            End If

        Catch ex As Exception
        End Try
    End Sub
    Private Sub OpenFileDialog10_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog10.FileOk
        Try

            ' The whole file is read at once and then closed before any items are touched.
            Dim reader As New IO.StreamReader(OpenFileDialog10.FileName)
            Dim readfile As String = reader.ReadToEnd
            reader.Close()
            ' Splitting on CR and LF separately turns each CRLF into an empty entry. For example,
            ' "a.com" CRLF "b.com" gives "a.com", "", "b.com".
            Dim files As String() = readfile.Split(ControlChars.Cr, ControlChars.Lf)

            ' The new entries are appended after any items already in the list, not swapped in for
            ' them.
            TransferGroupBox.Items.AddRange(files)
            Dim searchdynamic As String = ""
            Dim sx As Integer
            ' The loop walks backwards so that RemoveAt only shifts items that have already been
            ' checked; a forward loop would skip the item after each removal.
            For sx = TransferGroupBox.Items.Count - 1 To 0 Step -1
                ' Whitespace-only entries, including the blanks produced by the split, are
                ' dropped, so the example above leaves two items.
                If TransferGroupBox.Items(sx).ToString.Trim.Length = 0 Then
                    TransferGroupBox.Items.RemoveAt(sx)
                ElseIf TransferGroupBox.Items(sx).ToString.IndexOf(searchdynamic) <= -1 Then
                    TransferGroupBox.Items.RemoveAt(sx)
                End If
            Next
            ' The count label reflects the list after filtering, including any items that were
            ' already there before the load.
            TransferPiclistboxLbQty.Text = TransferGroupBox.Items.Count
        Catch ex As Exception
        End Try

    End Sub

    Private Sub SaveFileDialog2_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog2.FileOk
        Try
            ' Each item goes on its own line, which is the format the open-file handler above
            ' splits and reloads.
            Using sw As New IO.StreamWriter(SaveFileDialog2.FileName)
                Dim i As Integer
                For i = 0 To TransferGroupBox.Items.Count - 1
                    sw.WriteLine(TransferGroupBox.Items(i))
                Next
            End Using
            ' The path is recorded only after the writer has been closed by Using, so SavedLinks
            ' holds a file that was written completely. DefaultLoadList_CheckedChanged reads
            ' SavedLinks.
            SavedLinks.Text = SaveFileDialog2.FileName
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")

        Catch ex As Exception
            ' Unlike most handlers here, a failure is reported, with the exception text appended.
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try

    End Sub

    Private Sub TransferGroupBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransferGroupBox.SelectedIndexChanged
        Try
            PlayerControl.pelnelia()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ClearAddedLinks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadTextInReader.Click
        Try
            ' The handler is wired to ReadTextInReader.Click, so despite its name it reads
            ' NewsReadertxt aloud. The warning exists because SpVoice.Speak with default flags
            ' speaks synchronously and holds the UI thread until it finishes.
            If (MessageBox.Show("Voice Reader" & vbCr & _
                                     "This may take a couple of minutes and will Pause everything until the Lecture is Complete.  Would you like to continue?" & vbCr & vbCr & _
                                     "Lector de Voz" & vbCr & _
                                     "Esto podría tardar unos minutos y Pausará Todo hasta Terminado la Lectura.  ¿Desea Continuar?", _
                                     "Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = _
                                     Windows.Forms.DialogResult.Yes) Then

                ' The untyped SPeech variable makes the Speak call late-bound, which relies on
                ' Option Strict being off.
                Dim SPeech
                Dim textToRead As String
                ' Empty text is rejected before the COM object is created; text of only spaces
                ' still gets through.
                If NewsReadertxt.Text = "" Then
                    MsgBox("Enter Text to Read")
                    Exit Sub
                End If
                Try

                    ' The text is lowercased before it is spoken.
                    textToRead = NewsReadertxt.Text.ToLower
                    SPeech = CreateObject("SAPI.spvoice")
                    SPeech.Speak(textToRead)

                Catch ex As Exception
                End Try
                Exit Sub
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub TextReaderClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextReaderClear.Click
        Try
            NewsReadertxt.Text = ""
            ' A spoken confirmation is given only when VoiceActive on PelneliaSelect is checked;
            ' the text box is cleared either way.
            If PelneliaSelect.VoiceActive.CheckState = CheckState.Checked Then
                Dim SPeech
                Dim textToRead As String
                Try
                    textToRead = "Text is Erasing"
                    SPeech = CreateObject("SAPI.spvoice")
                    SPeech.Speak(textToRead)
                Catch ex As Exception
                End Try
            End If

        Catch ex As Exception
        End Try
    End Sub
    Private Sub NewsReadertxt_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NewsReadertxt.MouseMove
        Try
            Dim DelPos As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If (e.Button = Windows.Forms.MouseButtons.Left) Then
                Me.Cursor = Cursors.Cross
                Me.Location += DelPos
                mPrevPos = e.Location - DelPos
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub EliminarLosEnlaces_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EliminarLosEnlaces.Click
        Try
            MsgBox("This Setting is available in our Paid Version." & vbCr & _
             vbCr & _
                   "Please purchase the [ PELNELIA PROFESSIONAL ]" & vbCr & _
                   "Paid Version at: [ www.vendor-site.example ]")
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToAddWebLinks.Click
        Try
            MsgBox("This Setting is available in our Paid Version." & vbCr & _
             vbCr & _
                   "Please purchase the [ PELNELIA PROFESSIONAL ]" & vbCr & _
                   "Paid Version at: [ www.vendor-site.example ]")
        Catch ex As Exception
        End Try
    End Sub
    Private Sub AddDifferentLnks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddDifferentLnks.Click
        Try
            MsgBox("This Setting is available in our Paid Version." & vbCr & _
             vbCr & _
                   "Please purchase the [ PELNELIA PROFESSIONAL ]" & vbCr & _
                   "Paid Version at: [ www.vendor-site.example ]")
        Catch ex As Exception
        End Try
    End Sub
    Private Sub anadirUnEnlace_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles anadirUnEnlace.MouseMove
        Try
            Dim DelPos As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If (e.Button = Windows.Forms.MouseButtons.Left) Then
                Me.Cursor = Cursors.Cross
                Me.Location += DelPos
                mPrevPos = e.Location - DelPos
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub DefaultLoadList_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DefaultLoadList.CheckedChanged
        Try
            ' In the Checked branch with Yes, a saved path is required. SavedLinks is filled by
            ' the save handler above, and it must be non-empty for LoadList to be stored and
            ' persisted with My.Settings.Save.
            If DefaultLoadList.CheckState = CheckState.Checked Then
                If (MessageBox.Show("Do you want to use your Links at Startup?" & vbCr & _
                                     "Would you like to continue?" & vbCr & vbCr & _
                                     "Desea utulizar sus Enlaces al Cargar el Programa?" & vbCr & _
                                     "¿Desea Continuar?", _
                                     "Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = _
                                     Windows.Forms.DialogResult.Yes) Then
                    ' If no path exists, the handler exits and leaves the box checked with
                    ' LoadList unchanged.
                    If SavedLinks.Text = "" Then
                        MsgBox("Copy & Paste your saved file or Resave the Links file." & vbCr & "Copiar y Anejar el Archivo o Regrabar el Archivo de Enlaces.", MsgBoxStyle.Information, "Pelnelia")
                        Exit Sub
                    End If
                    My.Settings.LoadList = SavedLinks.Text.ToString
                    My.Settings.Save()
                    MsgBox("Pelnelia News will Load using your links at Startup." & vbCr & "Pelnelia News, utilizará sus Enlaces al Cargar.", MsgBoxStyle.Information, "Pelnelia")
                    Exit Sub
                Else
                    ' Answering No clears the stored path and unchecks the box.
                    My.Settings.LoadList = ""
                    My.Settings.Save()
                    ' The handler is detached while unchecking so CheckedChanged does not run
                    ' this code a second time.
                    RemoveHandler DefaultLoadList.CheckedChanged, AddressOf DefaultLoadList_CheckedChanged
                    DefaultLoadList.CheckState = CheckState.Unchecked
                    AddHandler DefaultLoadList.CheckedChanged, AddressOf DefaultLoadList_CheckedChanged
                    MsgBox("Done" & vbCr & "Listo", MsgBoxStyle.Information, "Pelnelia")
                End If
            Else
                ' On unchecking, the stored path is cleared. Setting CheckState to Unchecked when
                ' it already is raises no further CheckedChanged.
                My.Settings.LoadList = ""
                My.Settings.Save()
                DefaultLoadList.CheckState = CheckState.Unchecked
                MsgBox("Done" & vbCr & "Listo", MsgBoxStyle.Information, "Pelnelia")
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ToTurnOffTrans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToTurnOffTrans.Click
        Try
            ' Transparency is turned off before a solid colour is chosen.
            Me.AllowTransparency = False
            Dim resultado As DialogResult = ColorDialog1.ShowDialog()
            ' On cancel, the dialog's colour is reset and BackColor is left as it was.
            If resultado = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            End If
            Me.BackColor = ColorDialog1.Color
        Catch ex As Exception
        End Try
    End Sub
    Private Sub GroupBox2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox2.MouseMove
        Try
            Dim DelPos As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If (e.Button = Windows.Forms.MouseButtons.Left) Then
                Me.Cursor = Cursors.Cross
                Me.Location += DelPos
                mPrevPos = e.Location - DelPos
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimedLinks.CheckedChanged
        Try
            ' Checking the box hides CreatePic12 in the listed modes and starts the countdown.
            ' Unchecking only stops Timer4 and does not reset timercount, so checking again
            ' resumes from the current count.
            If TimedLinks.CheckState = CheckState.Checked Then
                If PelneliaSelect.VideoWeb.Checked Or PelneliaSelect.VideoMix.Checked Then
                    CreatePic12.Visible = False
                ElseIf PelneliaSelect.MultipleVideoView.Checked Or PelneliaSelect.DeskMix.Checked Then
                    CreatePic12.Visible = False
                ElseIf PelneliaSelect.WebArt.Checked Then
                    CreatePic12.Visible = False
                End If
                Timer4.Enabled = True
            Else
                Timer4.Enabled = False
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Try
            ' The value is shown before it is tested, so the label displays 10 and 0 on the ticks
            ' where those blocks run.
            TimerVal.Text = timercount

            ' As a trace with UserTime "12", the ticks show 12, 11, 10 (this block runs), 9, ...
            ' 1, then 0 (the reset block runs). If UserTime is below 10, this block never runs.
            If timercount = 10 Then

                ' False converts to CheckState.Unchecked, which is value 0.
                CreatePic9.ExtWebTimming.CheckState = False
                If PelneliaSelect.VideoDeskMix.Checked Or PelneliaSelect.VideoWeb.Checked Or PelneliaSelect.VideoMix.Checked Or _
                    PelneliaSelect.MultipleVideoView.Checked Or PelneliaSelect.MultipleVideoView.Checked Or PelneliaSelect.DeskMix.Checked Then
                    CreatePic12.Visible = False
                ElseIf PelneliaSelect.WebArt.Checked Then
                    CreatePic12.Visible = False
                Else
                    CreatePic9.RefreshScreen()

                End If
                UserMessage2.Show()
                ' The four CPlayer timers are stopped here and restarted when the count reaches 0.
                CPlayer.Timer197.Stop()
                CPlayer.Timer202.Stop()
                CPlayer.Timer203.Stop()
                CPlayer.Timer204.Stop()
            End If

            ' This check follows the 10 check, so a count of 10 runs only the first block and then
            ' decrements on the same tick.
            If timercount = 0 Then
                ' The timer is stopped and timercount is reloaded from UserTime. Text that is not
                ' numeric throws here, and the rest of the block is skipped by the catch.
                Timer4.Enabled = False
                timercount = UserTime.Text
                CreatePic5.LoadLinksRandom()
                If PelneliaSelect.VideoDeskMix.Checked Or PelneliaSelect.VideoWeb.Checked Or PelneliaSelect.VideoMix.Checked Or _
                    PelneliaSelect.MultipleVideoView.Checked Or PelneliaSelect.MultipleVideoView.Checked Or PelneliaSelect.DeskMix.Checked Then
                    CreatePic12.Visible = False

                Else
                    CreatePic9.refreshScreenOff()
                End If
                UserMessage.Show()
                UserMessage.Msg1.Visible = False
                UserMessage.Label1.Visible = False
                UserMessage.Msg2.Visible = True
                CPlayer.Timer197.Start()
                CPlayer.Timer202.Start()
                CPlayer.Timer203.Start()
                CPlayer.Timer204.Start()
                ' If the player is already playing, the method returns before refreshing either
                ' player; the timers and messages above have already been handled.
                If CPlayer.cmplayer1.playState = WMPLib.WMPPlayState.wmppsPlaying Then
                    Exit Sub
                End If
                CPlayer.cmplayer1.Refresh()
                CreatePic5.cmplayer1.Refresh()
            Else
                ' The decrement happens in the same tick as the display, so each tick lowers the
                ' count by one.
                timercount = timercount - 1
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub UserTime_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserTime.TextChanged
        Try
            ' Every edit reseeds timercount and the display, but not timercount2. Non-numeric text
            ' throws on the conversion, and timercount keeps its old value.
            timercount = UserTime.Text
            TimerVal.Text = UserTime.Text
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MinimizeScan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinimizeScan.Click
        Try
            Me.WindowState = FormWindowState.Minimized
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        Try
            ' The counter stops once it is below 11. For example, starting at 13 the ticks give
            ' 12, 11, 10, and the fourth tick shows UserMessage2 and reloads timercount2 from
            ' UserTime.
            If timercount2 < 11 Then

                Timer5.Enabled = False
                UserMessage2.Show()
                timercount2 = UserTime.Text
            Else
                timercount2 = timercount2 - 1
            End If
        Catch ex As Exception
        End Try
    End Sub


    Private Sub ToLoadPelneliaSel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToLoadPelneliaSel.Click
        Try
            MsgBox("This Setting is available in our Paid Version." & vbCr & _
             vbCr & _
                   "Please purchase the [ PELNELIA PROFESSIONAL ]" & vbCr & _
                   "Paid Version at: [ www.vendor-site.example ]")
        Catch ex As Exception
        End Try
    End Sub
    Private Sub PicturesCategories_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicturesCategories.Click
        Try
            MsgBox("This Setting is available in our Paid Version." & vbCr & _
             vbCr & _
                   "Please purchase the [ PELNELIA PROFESSIONAL ]" & vbCr & _
                   "Paid Version at: [ www.vendor-site.example ]")
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Shows the PlayerControl form; this handler does not reset or reload anything.
            PlayerControl.Show()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub UserTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserTime.Click
        Try
            MsgBox("This Setting is available in our Paid Version." & vbCr & _
             vbCr & _
                   "Please purchase the [ PELNELIA PROFESSIONAL ]" & vbCr & _
                   "Paid Version at: [ www.vendor-site.example ]")
        Catch ex As Exception
        End Try
    End Sub
    Private Sub TimedLinks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimedLinks.Click
        Try
            MsgBox("This Setting is available in our Paid Version." & vbCr & _
         vbCr & _
               "Please purchase the [ PELNELIA PROFESSIONAL ]" & vbCr & _
               "Paid Version at: [ www.vendor-site.example ]")
        Catch ex As Exception
        End Try
    End Sub
    Private Sub anadirUnEnlace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles anadirUnEnlace.Click
        Try
            MsgBox("This Setting is available in our Paid Version." & vbCr & _
             vbCr & _
                   "Please purchase the [ PELNELIA PROFESSIONAL ]" & vbCr & _
                   "Paid Version at: [ www.vendor-site.example ]")
        Catch ex As Exception
        End Try
    End Sub

End Class

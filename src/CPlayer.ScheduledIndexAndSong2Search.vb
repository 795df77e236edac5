' Handles the index and song scheduling buttons on the player form. It also handles two buttons
' that open the options panel. Each scheduling handler first refuses to run unless its activation
' checkbox is ticked. It then walks a chain of eight player checkboxes, and only the first ticked
' one acts: it records that player list's current selection in My.Settings, runs the matching save
' routine, shows a stored value in SongTransits2 and puts the list selection back from the
' recorded index. If StartPlayer is ticked, playback then starts on a player together with its
' timers. Option Compare Text makes string comparisons here case-insensitive, and empty Catch
' blocks end most failures silently.
Option Compare Text
Imports AxWMPLib
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    '''<summary>
    ''' This area will run the searches that activate Playerlist 1 or Player 2 or Player 3 or Player 4 or Player 5 from Index Search.
    '''</summary>
    Public Sub IndexReprogramBtn_Click(sender As System.Object, e As System.EventArgs) Handles IndexReprogramBtn.Click
        ' Schedules the first index search slot. The boxes are tested from PlayerIS1 to PlayerIS8,
        ' so if several are ticked only the lowest-numbered one is used. If none is ticked, no
        ' setting is written and no save routine runs, yet the StartPlayer step and the closing
        ' message still happen.
        Try
            ' With the activation box unticked, the handler shows the bilingual prompt and returns
            ' before touching any setting or list.
            If IndexChkActivateBox1.CheckState = CheckState.Unchecked Then
                MsgBox("Activate Function." & vbCr & "Activar la Función.", MsgBoxStyle.Information, "Pelnelia")
                Exit Sub
            End If
            If PlayerIS1.CheckState = CheckState.Checked Then
                ' SelectedIndex is stored before indexsearchsave runs. It is -1 when the list has
                ' no selection, and that -1 is what gets stored and later written back.
                My.Settings.IndexSaverPrev1 = ChordsDJList1.SelectedIndex
                indexsearchsave()
                ' Shows the stored index number, not a song title: a selection at position 4 puts
                ' 4 into SongTransits2.
                SongTransits2.Text = My.Settings.IndexSaverPrev1
                ' Reassigns the selection from the stored setting, converted back with CInt. The
                ' list therefore ends on the item selected before the save routine, whatever that
                ' routine did to SelectedIndex in between.
                ChordsDJList1.SelectedIndex = CInt(My.Settings.IndexSaverPrev1)
            ElseIf PlayerIS2.CheckState = CheckState.Checked Then
                My.Settings.IndexSaverPrev2 = ChordsDJList2.SelectedIndex
                indexsearchsave()
                SongTransits2.Text = My.Settings.IndexSaverPrev2
                ChordsDJList2.SelectedIndex = CInt(My.Settings.IndexSaverPrev2)
            ElseIf PlayerIS3.CheckState = CheckState.Checked Then
                My.Settings.IndexSaverPrev3 = ChordsDJList3.SelectedIndex
                indexsearchsave()
                SongTransits2.Text = My.Settings.IndexSaverPrev3
                ChordsDJList3.SelectedIndex = CInt(My.Settings.IndexSaverPrev3)
            ElseIf PlayerIS4.CheckState = CheckState.Checked Then
                My.Settings.IndexSaverPrev4 = ChordsDJList4.SelectedIndex
                indexsearchsave()
                SongTransits2.Text = My.Settings.IndexSaverPrev4
                ChordsDJList4.SelectedIndex = CInt(My.Settings.IndexSaverPrev4)
            ElseIf PlayerIS5.CheckState = CheckState.Checked Then
                My.Settings.IndexSaverPrev5 = ChordsDJList5.SelectedIndex
                indexsearchsave()
                SongTransits2.Text = My.Settings.IndexSaverPrev5
                ChordsDJList5.SelectedIndex = CInt(My.Settings.IndexSaverPrev5)
            ElseIf PlayerIS6.CheckState = CheckState.Checked Then
                My.Settings.IndexSaverPrev6 = ChordsDJList6.SelectedIndex
                indexsearchsave()
                SongTransits2.Text = My.Settings.IndexSaverPrev6
                ChordsDJList6.SelectedIndex = CInt(My.Settings.IndexSaverPrev6)
            ElseIf PlayerIS7.CheckState = CheckState.Checked Then
                My.Settings.IndexSaverPrev7 = ChordsDJList7.SelectedIndex
                indexsearchsave()
                SongTransits2.Text = My.Settings.IndexSaverPrev7
                ChordsDJList7.SelectedIndex = CInt(My.Settings.IndexSaverPrev7)
            ElseIf PlayerIS8.CheckState = CheckState.Checked Then
                My.Settings.IndexSaverPrev8 = ChordsDJList8.SelectedIndex
                indexsearchsave()
                SongTransits2.Text = My.Settings.IndexSaverPrev8
                ChordsDJList8.SelectedIndex = CInt(My.Settings.IndexSaverPrev8)
            End If
            ' Only player 1 is started here, whichever PlayerIS box was used. The inner Try keeps
            ' a playback failure from skipping the result message. If player1 throws, cmplayer1 is
            ' not shown and Timer1 and Timer7 are not started.
            If StartPlayer.CheckState = CheckState.Checked Then
                Try
                    player1()
                    cmplayer1.Visible = True
                    Timer1.Start()
                    Timer7.Start()
                Catch
                End Try
            End If
            ' The message depends solely on whether IndexTransitSaver contains text at this point.
            ' The box is read as it stands, so text left over from an earlier run still reports
            ' success even when no branch above ran.
            If IndexTransitSaver.Text <> "" Then
                MsgBox("Your search has been scheduled." & vbCr & "Su búsqueda ha sido programada.", MsgBoxStyle.Information, "Pelnelia")
            Else
                MsgBox("No Match Found. Please Try Another Selection." & vbCr & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Schedules the second index slot. It follows the same flow as IndexReprogramBtn_Click, using
    ''' the PlayerISNb boxes, the IndexSaverPrevNb settings and indexsearchsave2. It is guarded by
    ''' the same IndexChkActivateBox1.
    ''' </summary>
    Public Sub PictureBox4_Click_4(sender As System.Object, e As System.EventArgs) Handles IndexReprogramBtn2.Click
        Try
            If IndexChkActivateBox1.CheckState = CheckState.Unchecked Then
                MsgBox("Activate Function." & vbCr & "Activar la Función.", MsgBoxStyle.Information, "Pelnelia")
                Exit Sub
            End If
            ' As in the first slot, the b boxes are tested from 1 to 8 and the first ticked one
            ' wins; later ticked boxes are ignored.
            If PlayerIS1b.CheckState = CheckState.Checked Then
                My.Settings.IndexSaverPrev1b = ChordsDJList1.SelectedIndex
                indexsearchsave2()
                ' Here SongTransits2 receives the IndexSaver1b setting instead of the recorded
                ' previous index, so it can show something other than a number.
                SongTransits2.Text = My.Settings.IndexSaver1b
                ChordsDJList1.SelectedIndex = CInt(My.Settings.IndexSaverPrev1b)
            ElseIf PlayerIS2b.CheckState = CheckState.Checked Then
                My.Settings.IndexSaverPrev2b = ChordsDJList2.SelectedIndex
                indexsearchsave2()
                SongTransits2.Text = My.Settings.IndexSaver2b
                ChordsDJList2.SelectedIndex = CInt(My.Settings.IndexSaverPrev2b)
            ElseIf PlayerIS3b.CheckState = CheckState.Checked Then
                My.Settings.IndexSaverPrev3b = ChordsDJList3.SelectedIndex
                indexsearchsave2()
                SongTransits2.Text = My.Settings.IndexSaver3b
                ChordsDJList3.SelectedIndex = CInt(My.Settings.IndexSaverPrev3b)
            ElseIf PlayerIS4b.CheckState = CheckState.Checked Then
                My.Settings.IndexSaverPrev4b = ChordsDJList4.SelectedIndex
                indexsearchsave2()
                SongTransits2.Text = My.Settings.IndexSaver4b
                ChordsDJList4.SelectedIndex = CInt(My.Settings.IndexSaverPrev4b)
            ElseIf PlayerIS5b.CheckState = CheckState.Checked Then
                My.Settings.IndexSaverPrev5b = ChordsDJList5.SelectedIndex
                indexsearchsave2()
                SongTransits2.Text = My.Settings.IndexSaver5b
                ChordsDJList5.SelectedIndex = CInt(My.Settings.IndexSaverPrev5b)
            ElseIf PlayerIS6b.CheckState = CheckState.Checked Then
                My.Settings.IndexSaverPrev6b = ChordsDJList6.SelectedIndex
                indexsearchsave2()
                SongTransits2.Text = My.Settings.IndexSaver6b
                ChordsDJList6.SelectedIndex = CInt(My.Settings.IndexSaverPrev6b)
            ElseIf PlayerIS7b.CheckState = CheckState.Checked Then
                My.Settings.IndexSaverPrev7b = ChordsDJList7.SelectedIndex
                indexsearchsave2()
                SongTransits2.Text = My.Settings.IndexSaver7b
                ChordsDJList7.SelectedIndex = CInt(My.Settings.IndexSaverPrev7b)
            ElseIf PlayerIS8b.CheckState = CheckState.Checked Then
                My.Settings.IndexSaverPrev8b = ChordsDJList8.SelectedIndex
                indexsearchsave2()
                SongTransits2.Text = My.Settings.IndexSaver8b
                ChordsDJList8.SelectedIndex = CInt(My.Settings.IndexSaverPrev8b)
            End If
            ' In this handler the timers start before cmplayer1 is made visible, so an exception
            ' while starting them leaves the player hidden.
            If StartPlayer.CheckState = CheckState.Checked Then
                Try
                    player1()
                    Timer1.Start()
                    Timer7.Start()
                    cmplayer1.Visible = True
                Catch
                End Try
            End If
            ' Reads IndexTransitSaver2, the second slot's counterpart, with the same rule: any
            ' text means success and empty means no match.
            If IndexTransitSaver2.Text <> "" Then
                MsgBox("Your search has been scheduled." & vbCr & "Su búsqueda ha sido programada.", MsgBoxStyle.Information, "Pelnelia")
            Else
                MsgBox("No Match Found. Please Try Another Selection." & vbCr & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Opens the options panel at a fixed 868 by 605 pixels and reveals the task, reminder, SMTP
    ''' help and email areas inside it.
    ''' </summary>
    Public Sub actionsIbtn2_Click(sender As System.Object, e As System.EventArgs) Handles actionsIbtn2.Click
        Try
            OptionsFillOptionsPanel.Size = New Size(868, 605)
            OptionsFillOptionsPanel.Visible = True
            CompterDoPanel.Visible = True
            RemindmeGroupBox1.Visible = True
            SmtpHelpGroupBox.Visible = True
            emailbox1.Visible = True
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Performs exactly the same steps as actionsIbtn2_Click, so both buttons open the same panel
    ''' in the same state.
    ''' </summary>
    Public Sub actionsSbtn2_Click(sender As System.Object, e As System.EventArgs) Handles actionsSbtn2.Click
        Try
            OptionsFillOptionsPanel.Size = New Size(868, 605)
            OptionsFillOptionsPanel.Visible = True
            CompterDoPanel.Visible = True
            RemindmeGroupBox1.Visible = True
            SmtpHelpGroupBox.Visible = True
            emailbox1.Visible = True
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Schedules the second song search slot. It is keyed on the PlayerSs boxes, the
    ''' searchSavePrevNb and searchSaverNb settings and subsearchsave2. Unlike the index handlers,
    ''' the result message is shown inside each branch, so when no PlayerSs box is ticked no message
    ''' appears at all.
    ''' </summary>
    Public Sub SongReprogramBtn2_Click(sender As System.Object, e As System.EventArgs) Handles SongReprogramBtn2.Click
        Try
            If schkActivatebox2.CheckState = CheckState.Unchecked Then
                MsgBox("Activate Function." & vbCr & "Activar la Función.", MsgBoxStyle.Information, "Pelnelia")
                Exit Sub
            End If

            ' The first ticked PlayerSs box decides which list's selection is recorded and
            ' restored around subsearchsave2.
            If PlayerSs1.CheckState = CheckState.Checked Then
                My.Settings.searchSavePrev1b = ChordsDJList1.SelectedIndex
                subsearchsave2()
                SongTransits2.Text = My.Settings.searchSaver1b
                ChordsDJList1.SelectedIndex = CInt(My.Settings.searchSavePrev1b)
                ' The activation box is tested again after subsearchsave2 has run. The result
                ' message is then driven by whether SongTransitSaver2 holds text.
                If schkActivatebox2.CheckState = CheckState.Checked Then
                    If SongTransitSaver2.Text <> "" Then
                        MsgBox("Your search has been scheduled." & vbCr & "Su búsqueda ha sido programada.", MsgBoxStyle.Information, "Pelnelia")
                    Else
                        MsgBox("No Match Found. Please Try Another Selection." & vbCr & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")
                    End If
                End If
            ElseIf PlayerSs2.CheckState = CheckState.Checked Then
                My.Settings.searchSavePrev2b = ChordsDJList2.SelectedIndex
                subsearchsave2()
                SongTransits2.Text = My.Settings.searchSaver2b
                ChordsDJList2.SelectedIndex = CInt(My.Settings.searchSavePrev2b)
                If schkActivatebox2.CheckState = CheckState.Checked Then
                    If SongTransitSaver2.Text <> "" Then
                        MsgBox("Your search has been scheduled." & vbCr & "Su búsqueda ha sido programada.", MsgBoxStyle.Information, "Pelnelia")
                    Else
                        MsgBox("No Match Found. Please Try Another Selection." & vbCr & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")
                    End If
                End If

            ElseIf PlayerSs3.CheckState = CheckState.Checked Then
                My.Settings.searchSavePrev3b = ChordsDJList3.SelectedIndex
                subsearchsave2()
                SongTransits2.Text = My.Settings.searchSaver3b
                ChordsDJList3.SelectedIndex = CInt(My.Settings.searchSavePrev3b)
                If schkActivatebox2.CheckState = CheckState.Checked Then
                    If SongTransitSaver2.Text <> "" Then
                        MsgBox("Your search has been scheduled." & vbCr & "Su búsqueda ha sido programada.", MsgBoxStyle.Information, "Pelnelia")
                    Else
                        MsgBox("No Match Found. Please Try Another Selection." & vbCr & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")
                    End If
                End If
            ElseIf PlayerSs4.CheckState = CheckState.Checked Then
                My.Settings.searchSavePrev4b = ChordsDJList4.SelectedIndex
                subsearchsave2()
                SongTransits2.Text = My.Settings.searchSaver4b
                ChordsDJList4.SelectedIndex = CInt(My.Settings.searchSavePrev4b)
                If schkActivatebox2.CheckState = CheckState.Checked Then
                    If SongTransitSaver2.Text <> "" Then
                        MsgBox("Your search has been scheduled." & vbCr & "Su búsqueda ha sido programada.", MsgBoxStyle.Information, "Pelnelia")
                    Else
                        MsgBox("No Match Found. Please Try Another Selection." & vbCr & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")
                    End If
                End If
            ElseIf PlayerSs5.CheckState = CheckState.Checked Then
                My.Settings.searchSavePrev5b = ChordsDJList5.SelectedIndex
                subsearchsave2()
                SongTransits2.Text = My.Settings.searchSaver5b
                ChordsDJList5.SelectedIndex = CInt(My.Settings.searchSavePrev5b)
                If schkActivatebox2.CheckState = CheckState.Checked Then
                    If SongTransitSaver2.Text <> "" Then
                        MsgBox("Your search has been scheduled." & vbCr & "Su búsqueda ha sido programada.", MsgBoxStyle.Information, "Pelnelia")
                    Else
                        MsgBox("No Match Found. Please Try Another Selection." & vbCr & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")
                    End If
                End If
            ElseIf PlayerSs6.CheckState = CheckState.Checked Then
                My.Settings.searchSavePrev6b = ChordsDJList6.SelectedIndex
                subsearchsave2()
                SongTransits2.Text = My.Settings.searchSaver6b
                ChordsDJList6.SelectedIndex = CInt(My.Settings.searchSavePrev6b)
                If schkActivatebox2.CheckState = CheckState.Checked Then
                    If SongTransitSaver2.Text <> "" Then
                        MsgBox("Your search has been scheduled." & vbCr & "Su búsqueda ha sido programada.", MsgBoxStyle.Information, "Pelnelia")
                    Else
                        MsgBox("No Match Found. Please Try Another Selection." & vbCr & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")
                    End If
                End If
            ElseIf PlayerSs7.CheckState = CheckState.Checked Then
                My.Settings.searchSavePrev7b = ChordsDJList7.SelectedIndex
                subsearchsave2()
                SongTransits2.Text = My.Settings.searchSaver7b
                ChordsDJList7.SelectedIndex = CInt(My.Settings.searchSavePrev7b)
                If schkActivatebox2.CheckState = CheckState.Checked Then
                    If SongTransitSaver2.Text <> "" Then
                        MsgBox("Your search has been scheduled." & vbCr & "Su búsqueda ha sido programada.", MsgBoxStyle.Information, "Pelnelia")
                    Else
                        MsgBox("No Match Found. Please Try Another Selection." & vbCr & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")
                    End If
                End If
            ElseIf PlayerSs8.CheckState = CheckState.Checked Then
                My.Settings.searchSavePrev8b = ChordsDJList8.SelectedIndex
                subsearchsave2()
                SongTransits2.Text = My.Settings.searchSaver8b
                ChordsDJList8.SelectedIndex = CInt(My.Settings.searchSavePrev8b)
                If schkActivatebox2.CheckState = CheckState.Checked Then
                    If SongTransitSaver2.Text <> "" Then
                        MsgBox("Your search has been scheduled." & vbCr & "Su búsqueda ha sido programada.", MsgBoxStyle.Information, "Pelnelia")
                    Else
                        MsgBox("No Match Found. Please Try Another Selection." & vbCr & "No se encontró la Selección.  Favor Intentar con otra Selección", MsgBoxStyle.Information, "Pelnelia")
                    End If
                End If
            End If

            ' PlayerOption.Text is compared with numbers, so Visual Basic converts the text to a
            ' number first: "3" equals 3 and selects player 3. Text such as "abc" fails conversion
            ' and lands in the inner Catch with the 1-to-8 prompt. A number outside the range,
            ' such as 9, matches no branch, and nothing starts and no message appears.
            If StartPlayer.CheckState = CheckState.Checked Then
                Try
                    ' Each player N enables Timer(32+N), so player 1 uses Timer33 and player 8
                    ' uses Timer40. It also starts its own pair of timers: Timer1 with Timer7 for
                    ' player 1, up to Timer6 with Timer12 for player 6, then Timer13 with Timer19
                    ' and Timer14 with Timer20 for players 7 and 8.
                    If PlayerOption.Text = 1 Then
                        Timer33.Enabled = True
                        player1()
                        Timer1.Start()
                        Timer7.Start()
                        cmplayer1.Visible = True
                    ElseIf PlayerOption.Text = 2 Then
                        Timer34.Enabled = True
                        ' Players 2 to 8 take the selected item of their own list as the media
                        ' URL, while player 1 is started through player1. A list with no selection
                        ' yields Nothing from SelectedItem.
                        cmplayer2.URL = ChordsDJList2.SelectedItem
                        Timer2.Start()
                        Timer8.Start()
                        cmplayer2.Visible = True
                    ElseIf PlayerOption.Text = 3 Then
                        Timer35.Enabled = True
                        cmplayer3.URL = ChordsDJList3.SelectedItem
                        Timer3.Start()
                        Timer9.Start()
                        ' Hides the play button and shows the pause button so the controls match
                        ' the started playback. Player 2 changes neither button, and player 6 only
                        ' shows Pause6.
                        playselec3.Visible = False
                        Pause3.Visible = True
                        cmplayer3.Visible = True
                    ElseIf PlayerOption.Text = 4 Then
                        Timer36.Enabled = True
                        cmplayer4.URL = ChordsDJList4.SelectedItem
                        Timer4.Start()
                        Timer10.Start()
                        playselec4.Visible = False
                        Pause4.Visible = True
                        cmplayer4.Visible = True
                    ElseIf PlayerOption.Text = 5 Then
                        Timer37.Enabled = True
                        cmplayer5.URL = ChordsDJList5.SelectedItem
                        Timer5.Start()
                        Timer11.Start()
                        playselec5.Visible = False
                        Pause5.Visible = True
                        cmplayer5.Visible = True
                    ElseIf PlayerOption.Text = 6 Then
                        Timer38.Enabled = True
                        Timer12.Enabled = True
                        cmplayer6.URL = ChordsDJList6.SelectedItem
                        Timer6.Start()
                        Timer12.Start()
                        Pause6.Visible = True
                        cmplayer6.Visible = True
                    ElseIf PlayerOption.Text = 7 Then
                        Timer39.Enabled = True
                        cmplayer7.URL = ChordsDJList7.SelectedItem
                        Timer13.Start()
                        Timer19.Start()
                        playselec7.Visible = False
                        Pause7.Visible = True
                        cmplayer7.Visible = True
                    ElseIf PlayerOption.Text = 8 Then
                        Timer40.Enabled = True
                        cmplayer8.URL = ChordsDJList8.SelectedItem
                        Timer14.Start()
                        Timer20.Start()
                        playselec8.Visible = False
                        Pause8.Visible = True
                        cmplayer8.Visible = True
                    End If
                Catch
                    ' Any exception from the player-start steps reaches this prompt, not only a
                    ' non-numeric player number.
                    MessageBox.Show("Enter a Player number from 1 to 8." & vbCr & "Entrar número de Reproductor entre el 1 al 8.")
                End Try
            End If
        Catch
            ' Exceptions outside the inner Try, for example one thrown by subsearchsave2 or by the
            ' settings and selection steps, end here with a generic select-a-player prompt instead
            ' of being swallowed.
            MsgBox("Select a Player number" & vbCr & "Seleccione un número de Reproductor", MsgBoxStyle.Information, "Pelnelia")
        End Try
    End Sub
End Class

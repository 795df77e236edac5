' Ramps deck volumes up, shows track lists, and loads and saves playlists for a multi-deck player
' form. Each raiser button starts a timer whose tick raises one trackbar a step at a time until it
' reaches 100, copying the value into that deck's player volume and, when open, into the matching
' player window. Opening a playlist is split in two: the click handler shows a dialog, its FileOk
' handler fills the list while the dialog is still open, and only after ShowDialog returns does
' the click handler reset the counters from the filled list. Saving follows the same split, with
' each FileOk handler writing one list entry per line. Deck 5 instead adds picked media files
' directly and keeps its counters in step when appending.
Option Compare Text
Imports System.IO
Imports System.Media
Partial Public Class CPlayer
 ''' <summary>
 ''' Fades deck 4 up one volume step per tick. Interval is forced to 1 and then reused as the step
 ''' size, so changing that value changes both the tick rate and the increment. Math.Min clamps at
 ''' 100, so from 98 the ticks give 99, then 100, and the timer stops; a trackbar already at 100
 ''' stays there and stops on the first tick. If any line throws before Stop, the empty Catch
 ''' swallows it and the timer keeps ticking.
 ''' </summary>
 Sub Timer36_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer36.Tick
        Try
            Timer36.Interval = 1
            TrackBar4.Value = Math.Min(100, TrackBar4.Value + Timer36.Interval)
            cmplayer4.settings.volume = TrackBar4.Value
            ' The open Player4 window is kept in step with this trackbar; its label shows the
            ' trackbar value plus one.
            If My.Forms.Player4.Visible = True Then
                My.Forms.Player4.MainTrackBar.Value = TrackBar4.Value
                My.Forms.Player4.LabelOpacity.Text = (My.Forms.Player4.MainTrackBar.Value + 1) & "%"
            End If
            If TrackBar4.Value >= 100 Then
                Timer36.Stop()
            End If
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Same ramp as Timer36_Tick, for deck 5 with TrackBar5, cmplayer5 and the Player5 window.
    ''' </summary>
    Sub Timer37_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer37.Tick
        Try
            Timer37.Interval = 1
            TrackBar5.Value = Math.Min(100, TrackBar5.Value + Timer37.Interval)
            cmplayer5.settings.volume = TrackBar5.Value
            If My.Forms.Player5.Visible = True Then
                My.Forms.Player5.MainTrackBar.Value = TrackBar5.Value
                My.Forms.Player5.LabelOpacity.Text = (My.Forms.Player5.MainTrackBar.Value + 1) & "%"
            End If
            If TrackBar5.Value >= 100 Then
                Timer37.Stop()
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same ramp as Timer36_Tick, for deck 6 with TrackBar6, cmplayer6 and the Player6 window.
    ''' </summary>
    Sub Timer38_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer38.Tick
        Try
            Timer38.Interval = 1
            TrackBar6.Value = Math.Min(100, TrackBar6.Value + Timer38.Interval)
            cmplayer6.settings.volume = TrackBar6.Value
            If My.Forms.Player6.Visible = True Then
                My.Forms.Player6.MainTrackBar.Value = TrackBar6.Value
                My.Forms.Player6.LabelOpacity.Text = (My.Forms.Player6.MainTrackBar.Value + 1) & "%"
            End If
            If TrackBar6.Value >= 100 Then
                Timer38.Stop()
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same ramp as Timer36_Tick, for deck 7 with TrackBar7, cmplayer7 and the Player7 window.
    ''' </summary>
    Sub Timer39_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer39.Tick
        Try
            Timer39.Interval = 1
            TrackBar7.Value = Math.Min(100, TrackBar7.Value + Timer39.Interval)
            cmplayer7.settings.volume = TrackBar7.Value
            If My.Forms.Player7.Visible = True Then
                My.Forms.Player7.MainTrackBar.Value = TrackBar7.Value
                My.Forms.Player7.LabelOpacity.Text = (My.Forms.Player7.MainTrackBar.Value + 1) & "%"
            End If
            If TrackBar7.Value >= 100 Then
                Timer39.Stop()
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same ramp as Timer36_Tick, for deck 8; the mirrored window is reached through PlayerOcho
    ''' rather than through My.Forms.
    ''' </summary>
    Sub Timer40_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer40.Tick
        Try
            Timer40.Interval = 1
            TrackBar8.Value = Math.Min(100, TrackBar8.Value + Timer40.Interval)
            cmplayer8.settings.volume = TrackBar8.Value
            If PlayerOcho.Visible = True Then
                PlayerOcho.MainTrackBar.Value = TrackBar8.Value
                PlayerOcho.LabelOpacity.Text = (PlayerOcho.MainTrackBar.Value + 1) & "%"
            End If
            If TrackBar8.Value >= 100 Then
                Timer40.Stop()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Changes only visibility and touches no volume: each list whose ViewReprod item is checked is
    ''' shown. Lists whose item is unchecked are left as they are, not hidden, so this handler can
    ''' only reveal lists.
    ''' </summary>
    Sub FadeInAllVolumes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenAllPlysApps.Click
        Try
            If ViewReprod1.CheckState = CheckState.Checked Then
                ChordsDJList1.Visible = True
            End If
            If ViewReprod2.CheckState = CheckState.Checked Then
                ChordsDJList2.Visible = True
            End If
            If ViewReprod3.CheckState = CheckState.Checked Then
                ChordsDJList3.Visible = True
            End If
            If ViewReprod4.CheckState = CheckState.Checked Then
                ChordsDJList4.Visible = True
            End If
            If ViewReprod5.CheckState = CheckState.Checked Then
                ChordsDJList5.Visible = True
            End If
            If ViewReprod6.CheckState = CheckState.Checked Then
                ChordsDJList6.Visible = True
            End If
            If ViewReprod7.CheckState = CheckState.Checked Then
                ChordsDJList7.Visible = True
            End If
            If ViewReprod8.CheckState = CheckState.Checked Then
                ChordsDJList8.Visible = True
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Raiser buttons map to timers by an offset of 32: button 1 starts Timer33, button 4 starts
    ''' Timer36, and button 8 starts Timer40.
    ''' </summary>
    Sub volumeminzer1raiser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles volumeminzer1raiser.Click
        Try
            Timer33.Start()
        Catch
        End Try
    End Sub
    Sub volumeminzer2raiser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles volumeminzer2raiser.Click
        Try
            Timer34.Start()
        Catch
        End Try
    End Sub
    Sub volumeminzer3raiser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles volumeminzer3raiser.Click
        Try
            Timer35.Start()
        Catch
        End Try
    End Sub
    Sub volumeminzer4raiser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles volumeminzer4raiser.Click
        Try
            ' Timer36 is the deck 4 ramp above. Starting it again while it runs just keeps it
            ' running, and starting it after it stopped at 100 makes it stop again on its next
            ' tick.
            Timer36.Start()
        Catch
        End Try
    End Sub
    
    Sub volumeminzer6raiser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles volumeminzer6raiser.Click
        Try
            Timer38.Start()
        Catch
        End Try
    End Sub
    Sub volumeminzer7raiser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles volumeminzer7raiser.Click
        Try
            Timer39.Start()
        Catch
        End Try
    End Sub
    Sub volumeminzer8raiser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles volumeminzer8raiser.Click
        Try
            Timer40.Start()
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Only opens the dialog; the list is written in SaveFileDialog1_FileOk, which runs before
    ''' ShowDialog returns and only when the user confirms a name.
    ''' </summary>
    Sub saveplaylist1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveplaylist1.Click
        Try
            SaveFileDialog1.ShowDialog()
        Catch
        End Try
    End Sub

    Sub openplaylist1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles openplaylist1.Click
        Try
            ' OpenFileDialog9_FileOk fills ChordsDJList1 before ShowDialog returns, so by the next
            ' lines the list already holds the loaded entries. On cancel, Reset returns the dialog
            ' to its defaults, which clears the last file name.
            If OpenFileDialog9.ShowDialog = DialogResult.Cancel Then
                OpenFileDialog9.Reset()
                Exit Sub
            End If
            ' After a load every track counts as not yet played, so the total and not-played
            ' counters both take the item count and the played counter is zeroed. The count also
            ' includes entries that were in the list before the load.
            trackPlayer1.Text = ChordsDJList1.Items.Count
            trackPlayer1Notplay.Text = ChordsDJList1.Items.Count
            trackPlayer1Played.Text = 0
            ' FormatNumber with zero decimals groups digits by the current culture; for example,
            ' 1234 items show as 1,234 under an en-US setting.
            TCount.Text = FormatNumber(CStr(ChordsDJList1.Items.Count), 0)
            ' SelectedIndex is compared with, and assigned, string literals, which relies on
            ' implicit conversion to Integer. If the list is empty, setting index 0 throws, and
            ' the empty Catch swallows it after the counters have already been updated.
            If ChordsDJList1.SelectedIndex = "-1" Then
                ChordsDJList1.SelectedIndex = "0"
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Runs only after the user confirms a file name. The StreamWriter overwrites any existing file
    ''' and writes each item's text on its own line ending with the platform newline. The Using
    ''' block flushes and closes the file before the success message, so a write or close error
    ''' reaches the Catch and shows the failure message with the exception text.
    ''' </summary>
    Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        Try
            Using b As New System.IO.StreamWriter(SaveFileDialog1.FileName)
                Dim i As Integer
                For i = 0 To ChordsDJList1.Items.Count - 1
                    b.WriteLine(ChordsDJList1.Items(i))
                Next
            End Using
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Appends the lines of the chosen file to ChordsDJList1. Only CR is a separator here, so for a
    ''' file with CR LF endings the LF of each ending stays at the start of the next entry, and
    ''' empty entries are not dropped. For example, a file holding a and b yields a, LF b and LF.
    ''' The dialog 9 and 10 handlers split on both characters and prune blanks instead.
    ''' </summary>
    Sub OpenFileDialog2_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog2.FileOk
        Try
            Dim z As New System.IO.StreamReader(OpenFileDialog2.FileName)
            Dim zz As String = z.ReadToEnd
            z.Close()
            Dim carac As Char() = New Char() {vbCr}
            Dim hola() As String = zz.Split(carac)
            ChordsDJList1.Items.AddRange(hola)
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' player4 runs before cmplayer4 is shown; if player4 throws, the control stays hidden because
    ''' the exception skips the next line.
    ''' </summary>
    Sub playselec4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playselec4.Click
        Try
            player4()
            cmplayer4.Visible = True
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as openplaylist1_Click, with OpenFileDialog10 filling ChordsDJList2, except that
    ''' TCount2 shows the raw count without FormatNumber grouping.
    ''' </summary>
    Sub openplaylist2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles openplaylist2.Click
        Try
            If OpenFileDialog10.ShowDialog = DialogResult.Cancel Then
                OpenFileDialog10.Reset()
                Exit Sub
            End If
            trackPlayer2.Text = ChordsDJList2.Items.Count
            trackPlayer2Notplay.Text = ChordsDJList2.Items.Count
            trackPlayer2Played.Text = 0
            TCount2.Text = ChordsDJList2.Items.Count
            If ChordsDJList2.SelectedIndex = "-1" Then
                ChordsDJList2.SelectedIndex = "0"
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' The writing happens in SaveFileDialog2_FileOk once a name is confirmed.
    ''' </summary>
    Sub saveplaylist2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveplaylist2.Click
        Try
            SaveFileDialog2.ShowDialog()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Reads the whole file, splits it on both CR and LF, and appends every piece to ChordsDJList1.
    ''' Each CR LF line ending therefore produces an empty piece between its two characters, which
    ''' the pruning loop below removes.
    ''' </summary>
    Sub OpenFileDialog9_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog9.FileOk
        Try
            Dim z As New System.IO.StreamReader(OpenFileDialog9.FileName)
            Dim zz As String = z.ReadToEnd
            z.Close()
            Dim carac As Char() = New Char() {vbCr, vbLf}
            Dim hola() As String = zz.Split(carac)
            ChordsDJList1.Items.AddRange(hola)
            Dim Ima As String = ""
            Dim i As Integer
            ' Walks backwards so that RemoveAt only shifts items already visited. The loop covers
            ' the whole list, not just the new pieces, so blank entries that were in the list
            ' before are removed too. Example: a file holding a CR LF b CR LF splits into a,
            ' empty, b, empty, empty, and only a and b remain.
            For i = ChordsDJList1.Items.Count - 1 To 0 Step -1
                ' Trim makes entries that hold only whitespace count as blank.
                If ChordsDJList1.Items(i).ToString.Trim.Length = 0 Then
                    ChordsDJList1.Items.RemoveAt(i)
                ElseIf ChordsDJList1.Items(i).ToString.IndexOf(Ima) <= -1 Then
                    ChordsDJList1.Items.RemoveAt(i)
                End If
            Next
            ' openplaylist1_Click sets this count again after ShowDialog returns.
            TCount.Text = FormatNumber(CStr(ChordsDJList1.Items.Count), 0)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same load and prune as OpenFileDialog9_FileOk, for ChordsDJList2 and TCount2.
    ''' </summary>
    Sub OpenFileDialog10_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog10.FileOk
        Try
            Dim z As New System.IO.StreamReader(OpenFileDialog10.FileName)
            Dim zz As String = z.ReadToEnd
            z.Close()
            Dim carac As Char() = New Char() {vbCr, vbLf}
            Dim hola() As String = zz.Split(carac)
            ChordsDJList2.Items.AddRange(hola)
            Dim Ima As String = ""
            Dim i As Integer
            For i = ChordsDJList2.Items.Count - 1 To 0 Step -1
                If ChordsDJList2.Items(i).ToString.Trim.Length = 0 Then
                    ChordsDJList2.Items.RemoveAt(i)
                ElseIf ChordsDJList2.Items(i).ToString.IndexOf(Ima) <= -1 Then
                    ChordsDJList2.Items.RemoveAt(i)
                End If
            Next
            TCount2.Text = ChordsDJList2.Items.Count
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same save as SaveFileDialog1_FileOk, writing ChordsDJList2.
    ''' </summary>
    Sub SaveFileDialog2_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog2.FileOk
        Try
            Using b As New System.IO.StreamWriter(SaveFileDialog2.FileName)
                Dim i As Integer
                For i = 0 To ChordsDJList2.Items.Count - 1
                    b.WriteLine(ChordsDJList2.Items(i))
                Next
            End Using
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Same counter reset as openplaylist1_Click, for list 3 after OpenFileDialog11 closes, with
    ''' TCount3 left unformatted.
    ''' </summary>
    Sub openplaylist3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles openplaylist3.Click
        Try
            If OpenFileDialog11.ShowDialog = DialogResult.Cancel Then
                OpenFileDialog11.Reset()
                Exit Sub
            End If
            trackPlayer3.Text = ChordsDJList3.Items.Count
            trackPlayer3Notplay.Text = ChordsDJList3.Items.Count
            trackPlayer3Played.Text = 0
            TCount3.Text = ChordsDJList3.Items.Count
            If ChordsDJList3.SelectedIndex = "-1" Then
                ChordsDJList3.SelectedIndex = "0"
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same counter reset as openplaylist1_Click, for list 4 after OpenFileDialog12 closes, with
    ''' TCount4 left unformatted.
    ''' </summary>
    Sub openplaylist4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles openplaylist4.Click
        Try
            If OpenFileDialog12.ShowDialog = DialogResult.Cancel Then
                OpenFileDialog12.Reset()
                Exit Sub
            End If
            trackPlayer4.Text = ChordsDJList4.Items.Count
            trackPlayer4Notplay.Text = ChordsDJList4.Items.Count
            trackPlayer4Played.Text = 0
            TCount4.Text = ChordsDJList4.Items.Count
            If ChordsDJList4.SelectedIndex = "-1" Then
                ChordsDJList4.SelectedIndex = "0"
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Unlike the other save buttons, these two have no Try block, so an exception from ShowDialog
    ''' itself reaches the caller; the FileOk handlers still catch their own write errors.
    ''' </summary>
    Sub saveplaylist3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveplaylist3.Click
        SaveFileDialog3.ShowDialog()
    End Sub
    Sub saveplaylist4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveplaylist4.Click
        SaveFileDialog4.ShowDialog()
    End Sub

    ''' <summary>
    ''' SaveFileDialog3 through SaveFileDialog8 repeat SaveFileDialog1_FileOk, each writing its own
    ''' numbered list and showing the same bilingual result message.
    ''' </summary>
    Sub SaveFileDialog3_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog3.FileOk
        Try
            Using b As New System.IO.StreamWriter(SaveFileDialog3.FileName)
                Dim i As Integer
                For i = 0 To ChordsDJList3.Items.Count - 1
                    b.WriteLine(ChordsDJList3.Items(i))
                Next
            End Using
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub
    Sub SaveFileDialog4_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog4.FileOk
        Try
            Using b As New System.IO.StreamWriter(SaveFileDialog4.FileName)
                Dim i As Integer
                For i = 0 To ChordsDJList4.Items.Count - 1
                    b.WriteLine(ChordsDJList4.Items(i))
                Next
            End Using
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub
    Sub SaveFileDialog5_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog5.FileOk
        Try
            Using b As New System.IO.StreamWriter(SaveFileDialog5.FileName)
                Dim i As Integer
                For i = 0 To ChordsDJList5.Items.Count - 1
                    b.WriteLine(ChordsDJList5.Items(i))
                Next
            End Using
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub
    Sub SaveFileDialog6_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog6.FileOk
        Try
            Using b As New System.IO.StreamWriter(SaveFileDialog6.FileName)
                Dim i As Integer
                For i = 0 To ChordsDJList6.Items.Count - 1
                    b.WriteLine(ChordsDJList6.Items(i))
                Next
            End Using
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub
    Sub SaveFileDialog7_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog7.FileOk
        Try
            Using b As New System.IO.StreamWriter(SaveFileDialog7.FileName)
                Dim i As Integer
                For i = 0 To ChordsDJList7.Items.Count - 1
                    b.WriteLine(ChordsDJList7.Items(i))
                Next
            End Using
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub
    Sub SaveFileDialog8_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog8.FileOk
        Try
            Using b As New System.IO.StreamWriter(SaveFileDialog8.FileName)
                Dim i As Integer
                For i = 0 To ChordsDJList8.Items.Count - 1
                    b.WriteLine(ChordsDJList8.Items(i))
                Next
            End Using
            MsgBox("Saved." & vbCr & vbCr & "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." & vbCr & vbCr & "No guardado." & vbCr & vbCr & ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Adds media files picked in a multi-select dialog straight into ChordsDJList5. An empty list
    ''' gets fresh counters; a list that already has items gets the new files appended and its
    ''' counters raised by the number added.
    ''' </summary>
    Sub PictureBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles selectlist5.Click

        Dim Playlist5Load As String
        Dim Playlist5Load2 As String
        Try
            If ChordsDJList5.Items.Count = 0 Then


                Try
                    ' Set before every ShowDialog because Reset on a cancel restores the dialog
                    ' defaults, which turn Multiselect off.
                    OpenFileDialog5.Multiselect = True
                    ' Allow the user to select multiple files.

                    If (OpenFileDialog5.ShowDialog() = DialogResult.Cancel) Then
                        OpenFileDialog5.Reset()
                        Exit Sub
                    End If

                    For Each Playlist5Load In OpenFileDialog5.FileNames
                        ChordsDJList5.Items.Add(Playlist5Load)


                    Next
                    ' A fresh list has nothing played yet, so both totals take the item count and
                    ' the played and fade counters are zeroed.
                    trackPlayer5Notplay.Text = ChordsDJList5.Items.Count
                    trackPlayer5.Text = ChordsDJList5.Items.Count
                    trackPlayer5Played.Text = 0
                    FadesInTime5.Text = 0
                    TCount5.Text = ChordsDJList5.Items.Count
                    If ChordsDJList5.SelectedIndex = "-1" Then
                        ChordsDJList5.SelectedIndex = "0"
                    End If

                Catch
                End Try

            Else

                ' TransitionList is cleared so that after the loop its count equals exactly the
                ' number of files just picked; that count is then used as the increment.
                TransitionList.Items.Clear()

                Try
                    OpenFileDialog5.Multiselect = True
                    ' Allow the user to select multiple files.

                    If (OpenFileDialog5.ShowDialog() = DialogResult.Cancel) Then
                        OpenFileDialog5.Reset()
                        Exit Sub
                    End If

                    For Each Playlist5Load2 In OpenFileDialog5.FileNames
                        ChordsDJList5.Items.Add(Playlist5Load2)
                        TransitionList.Items.Add(Playlist5Load2)

                    Next
                    ' Implicit conversion makes a numeric string plus an Integer add numerically,
                    ' so not-played 3 with 2 new files becomes 5. The played counter is not reset
                    ' here, so earlier progress is kept. A non-numeric label text would throw into
                    ' the empty Catch after the files are already added, skipping the remaining
                    ' counter updates.
                    trackPlayer5Notplay.Text = trackPlayer5Notplay.Text + TransitionList.Items.Count
                    trackPlayer5.Text = trackPlayer5.Text + TransitionList.Items.Count

                    TCount5.Text = ChordsDJList5.Items.Count
                    If ChordsDJList5.SelectedIndex = "-1" Then
                        ChordsDJList5.SelectedIndex = "0"
                    End If

                Catch
                End Try


            End If

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Removes the selected entry, if any, then sets both totals to the new item count whatever was
    ''' played, for example 4 after removing one of 5. When removal leaves no selection, the first
    ''' item is selected; on an emptied list that assignment throws and is swallowed.
    ''' </summary>
    Sub removeselec5_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles removeselec5.Click
        Try
            If ChordsDJList5.SelectedIndex >= 0 Then ChordsDJList5.Items.RemoveAt(ChordsDJList5.SelectedIndex)
            trackPlayer5Notplay.Text = ChordsDJList5.Items.Count
            trackPlayer5.Text = ChordsDJList5.Items.Count
            TCount5.Text = ChordsDJList5.Items.Count
            If ChordsDJList5.SelectedIndex = "-1" Then
                ChordsDJList5.SelectedIndex = "0"
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same as playselec4_Click_1, for deck 5.
    ''' </summary>
    Sub playselec5_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playselec5.Click
        Try
            player5()
            cmplayer5.Visible = True
        Catch
        End Try
    End Sub
End Class

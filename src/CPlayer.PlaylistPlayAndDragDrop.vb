' Manages the playlist list boxes and media controls of the player form, plus a simple microphone
' recorder. Files dragged from the shell are added to a list box as full paths, and that list's
' count label is refreshed. Pressing Enter or double-clicking a list calls that list's numbered
' player routine and shows its cmplayer control. A mouse double-click on lists 2, 3, 5 and 6
' instead loads the selected path straight into the player, rewrites all six not-played count
' labels and starts two timers per player. Recording goes through the MCI alias recsound, which
' RecordButton opens and StopButton saves and closes, and the two buttons toggle each other so
' that order holds; nearly every handler swallows exceptions in empty Catch blocks.
Option Compare Text

Imports WMPLib
Imports AxWMPLib
Imports System.Runtime.InteropServices

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ANSI entry point of the Windows MCI command interface; it returns 0 on success and an MCI
    ''' error code otherwise, and passing 0 as uReturnLength asks for no reply text.
    ''' </summary>
    Declare Function mciSendString Lib "winmm.dll" Alias "mciSendStringA" (ByVal lpstrCommand As String, ByVal lpstrReturnString As String, ByVal uReturnLength As Integer, ByVal hwndCallback As Integer) As Integer

    ''' <summary>
    ''' Starts player one only when its count label is above zero, then enables the pause and skip
    ''' controls on this form and on the Menu form.
    ''' </summary>
    Public Sub ChordsDJ1List_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChordsDJList1.DoubleClick
        ' PLAY ON CLICK
        Try

            ' Both sides are strings, so under Option Compare Text this is a text comparison, not
            ' a numeric one: an empty label or "0" takes the empty branch, while "3" or "10" sort
            ' after "0" and start playback.
            If TCount.Text <= "0" Then

            Else
                ' PLAY ON CLICK
                Unpause1.Enabled = True
                ' The control changes below run only after player1 returns, so if it throws, the
                ' Catch skips them and cmplayer1 stays as it was.
                player1()
                Me.cmplayer1.Visible = True
                Unpause1.Enabled = True
                ' Unpause1 stays enabled but hidden, so it can still be made visible later without
                ' re-enabling it.
                Unpause1.Visible = False
                backselec1.Enabled = True
                fowardselec1.Enabled = True
                ' Reaches the default instance of the Menu form, so the pause control there
                ' follows player one's state.
                My.Forms.Menu.Unpause.Enabled = True
            End If
            ' PLAY ON CLICK
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' A mouse double click raises both DoubleClick and MouseDoubleClick, so this handler runs
    ''' together with the MouseDoubleClick handler for the same list below.
    ''' </summary>
    Public Sub ChordsDJ2List_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChordsDJList2.DoubleClick
        Try
            player2()
            cmplayer2.Visible = True
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Appends every dropped path to list two, keeping the paths already there, and refreshes its
    ''' count label.
    ''' </summary>
    Public Sub ChordsDJ2List_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ChordsDJList2.DragDrop
        Try
            ' With FileDrop the data is a string array of full paths; for any other data GetData
            ' gives Nothing, the loop throws, and the empty Catch leaves the list untouched.
            Dim files As String() = e.Data.GetData(DataFormats.FileDrop, True)
            Dim filepath As String
            For Each filepath In files
                ChordsDJList2.Items.Add(filepath)
            Next
            ' SETS THE SELECTION INDEX = to zero when youd drag something and drop it into the listbox that are empty.
            If ChordsDJList2.SelectedIndex = -1 Then ChordsDJList2.SelectedIndex = 0
            ' The Integer count is converted to text implicitly; dropping three files on an empty
            ' list gives selection 0 and "3".
            TCount2.Text = ChordsDJList2.Items.Count
            ' SETS THE SELECTION INDEX = to zero when youd drag something and drop it into the listbox that are empty.
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Allows a drop only when the drag carries files, which keeps DragDrop from receiving other
    ''' data from this source.
    ''' </summary>
    Public Sub ChordsDJ2List_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ChordsDJList2.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Enter on the list plays the selected entry the same way a double click does.
    ''' </summary>
    Public Sub ChordsDJ2List_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ChordsDJList2.KeyPress
        Try
            ' Character code 13 is the carriage return produced by the Enter key.
            If Asc(e.KeyChar) = 13 Then
                Try ' to catch error during playing operations
                    player2()
                    Me.cmplayer2.Visible = True
                Catch

                End Try
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Plays the selected path of list two directly on cmplayer2, rather than going through
    ''' player2.
    ''' </summary>
    Public Sub ChordsDJ2List_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChordsDJList2.MouseDoubleClick
        Try
            ' With nothing selected SelectedItem is Nothing, and CStr turns Nothing into an empty
            ' string, so this branch also covers an empty list.
            If CStr(ChordsDJList2.SelectedItem) = "" Then
                MsgBox("No selection available." & vbCr & vbCr & "No hay selección disponible.", MsgBoxStyle.Exclamation, "Pelnelia")
            Else
                Try
                    ' Refreshes the not-played labels of all six lists, not only this one, with
                    ' each count converted to text.
                    Me.trackPlayer1Notplay.Text = Me.ChordsDJList1.Items.Count
                    Me.trackPlayer2Notplay.Text = ChordsDJList2.Items.Count
                    Me.trackPlayer3Notplay.Text = ChordsDJList3.Items.Count
                    Me.trackPlayer4Notplay.Text = ChordsDJList4.Items.Count
                    Me.trackPlayer5Notplay.Text = ChordsDJList5.Items.Count
                    Me.trackPlayer6Notplay.Text = ChordsDJList6.Items.Count
                    ' Assigning URL loads the path into the Windows Media Player control, which
                    ' starts playback when its autoStart setting is on.
                    Me.cmplayer2.URL = Me.ChordsDJList2.SelectedItem
                    ' Timer2 is started with Start and Timer8 through Enabled; both calls have the
                    ' same effect of starting the timer.
                    Me.Timer2.Start()

                    Timer8.Enabled = True
                Catch ex As Exception
                    ' Any failure while setting the labels, URL or timers shows this retry
                    ' message, in English and Spanish, instead of being swallowed.
                    MsgBox("Please try again." & vbCr & vbCr & "Favor intentar de nuevo.", MsgBoxStyle.Exclamation, "Pelnelia")
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

    Public Sub ChordsDJ3List_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChordsDJList3.DoubleClick
        Try
            player3()
            cmplayer3.Visible = True
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same drop handling as list two, applied to list three and its TCount3 label.
    ''' </summary>
    Public Sub ChordsDJ3List_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ChordsDJList3.DragDrop
        Try
            Dim files As String() = e.Data.GetData(DataFormats.FileDrop, True)
            Dim filepath As String
            For Each filepath In files
                ChordsDJList3.Items.Add(filepath)
            Next
            ' An existing selection is kept, so dropping onto a list that already has one adds the
            ' new paths at the end without moving it.
            If ChordsDJList3.SelectedIndex = -1 Then ChordsDJList3.SelectedIndex = 0

            TCount3.Text = ChordsDJList3.Items.Count
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Unlike list two, this DragOver has no Try block around the format check.
    ''' </summary>
    Public Sub ChordsDJ3List_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ChordsDJList3.DragOver

        If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
            e.Effect = DragDropEffects.All
        End If
    End Sub

    Public Sub ChordsDJ3List_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ChordsDJList3.KeyPress
        Try
            If Asc(e.KeyChar) = 13 Then
                Try ' to catch error during playing operations
                    player3()
                    Me.cmplayer3.Visible = True
                Catch

                End Try
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Matches the list two handler except that the volume is applied from TrackBar3 before the
    ''' file is loaded.
    ''' </summary>
    Public Sub ChordsDJ3List_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChordsDJList3.MouseDoubleClick
        Try
            If CStr(ChordsDJList3.SelectedItem) = "" Then
                MsgBox("No selection available." & vbCr & vbCr & "No hay selección disponible.", MsgBoxStyle.Exclamation, "Pelnelia")
            Else
                Try
                    Me.trackPlayer1Notplay.Text = Me.ChordsDJList1.Items.Count
                    Me.trackPlayer2Notplay.Text = ChordsDJList2.Items.Count
                    Me.trackPlayer3Notplay.Text = ChordsDJList3.Items.Count
                    Me.trackPlayer4Notplay.Text = ChordsDJList4.Items.Count
                    Me.trackPlayer5Notplay.Text = ChordsDJList5.Items.Count
                    Me.trackPlayer6Notplay.Text = ChordsDJList6.Items.Count
                    ' Setting volume before URL makes the new track start at the slider's level;
                    ' the media player's volume range is 0 to 100.
                    Me.cmplayer3.settings.volume = Me.TrackBar3.Value
                    Me.cmplayer3.URL = Me.ChordsDJList3.SelectedItem
                    Me.Timer3.Start()

                    Timer9.Enabled = True
                Catch ex As Exception
                    MsgBox("Please try again." & vbCr & vbCr & "Favor intentar de nuevo.", MsgBoxStyle.Exclamation, "Pelnelia")
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

    Public Sub ChordsDJ5List_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChordsDJList5.DoubleClick
        Try
            player5()
            cmplayer5.Visible = True
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drop handler for list five; it updates TCount5 the same way.
    ''' </summary>
    Public Sub ChordsDJ5List_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ChordsDJList5.DragDrop
        Try
            Dim files As String() = e.Data.GetData(DataFormats.FileDrop, True)
            Dim filepath As String
            For Each filepath In files
                ChordsDJList5.Items.Add(filepath)
            Next
            If ChordsDJList5.SelectedIndex = -1 Then ChordsDJList5.SelectedIndex = 0
            TCount5.Text = ChordsDJList5.Items.Count
        Catch
        End Try
    End Sub

    Public Sub ChordsDJ5List_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ChordsDJList5.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
            e.Effect = DragDropEffects.All
        End If
    End Sub

    ''' <summary>
    ''' Here only the playing step sits inside a Try, so an error raised while reading the key is
    ''' not caught in this handler.
    ''' </summary>
    Public Sub ChordsDJ5List_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ChordsDJList5.KeyPress
        If Asc(e.KeyChar) = 13 Then
            Try ' to catch error during playing operations
                player5()
                Me.cmplayer5.Visible = True
            Catch

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Despite its name this handler serves ChordsDJList5.
    ''' </summary>
    Public Sub ChordsDJ4List_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChordsDJList5.MouseDoubleClick
        Try
            If CStr(ChordsDJList5.SelectedItem) = "" Then
                MsgBox("No selection available." & vbCr & vbCr & "No hay selección disponible.", MsgBoxStyle.Exclamation, "Pelnelia")
            Else
                Try
                    Me.trackPlayer1Notplay.Text = Me.ChordsDJList1.Items.Count
                    Me.trackPlayer2Notplay.Text = ChordsDJList2.Items.Count
                    Me.trackPlayer3Notplay.Text = ChordsDJList3.Items.Count
                    Me.trackPlayer4Notplay.Text = ChordsDJList4.Items.Count
                    Me.trackPlayer5Notplay.Text = ChordsDJList5.Items.Count
                    Me.trackPlayer6Notplay.Text = ChordsDJList6.Items.Count
                    ' Loads the selected path into cmplayer5, then starts Timer5 and Timer11 in
                    ' the same pattern used for the other players.
                    Me.cmplayer5.URL = Me.ChordsDJList5.SelectedItem
                    Me.Timer5.Start()
                    Timer11.Enabled = True
                Catch ex As Exception
                    MsgBox("Please try again." & vbCr & vbCr & "Favor intentar de nuevo.", MsgBoxStyle.Exclamation, "Pelnelia")
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

    Public Sub ChordsDJ6List_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChordsDJList6.DoubleClick
        Try
            player6()
            cmplayer6.Visible = True
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drop handler for list six, refreshing TCount6.
    ''' </summary>
    Public Sub ChordsDJ6List_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ChordsDJList6.DragDrop
        Try
            Dim files As String() = e.Data.GetData(DataFormats.FileDrop, True)
            Dim filepath As String
            For Each filepath In files
                ChordsDJList6.Items.Add(filepath)
            Next
            If ChordsDJList6.SelectedIndex = -1 Then ChordsDJList6.SelectedIndex = 0
            TCount6.Text = ChordsDJList6.Items.Count
        Catch
        End Try
    End Sub

    Public Sub ChordsDJ6List_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ChordsDJList6.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
            e.Effect = DragDropEffects.All
        End If
    End Sub

    Public Sub ChordsDJ6List_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChordsDJList6.Enter
    End Sub

    ''' <summary>
    ''' Enter on list six plays the selection through player6 and reveals cmplayer6.
    ''' </summary>
    Public Sub ChordsDJ6List_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ChordsDJList6.KeyPress
        If Asc(e.KeyChar) = 13 Then
            Try ' to catch error during playing operations
                player6()
                Me.cmplayer6.Visible = True
            Catch

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Despite its name this handler serves ChordsDJList6, and it drives cmplayer6.
    ''' </summary>
    Public Sub ChordsDJ5List_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChordsDJList6.MouseDoubleClick
        Try
            If CStr(ChordsDJList6.SelectedItem) = "" Then
                MsgBox("No selection available." & vbCr & vbCr & "No hay selección disponible.", MsgBoxStyle.Exclamation, "Pelnelia")
            Else
                Try
                    Me.trackPlayer1Notplay.Text = Me.ChordsDJList1.Items.Count
                    Me.trackPlayer2Notplay.Text = ChordsDJList2.Items.Count
                    Me.trackPlayer3Notplay.Text = ChordsDJList3.Items.Count
                    Me.trackPlayer4Notplay.Text = ChordsDJList4.Items.Count
                    Me.trackPlayer5Notplay.Text = ChordsDJList5.Items.Count
                    Me.trackPlayer6Notplay.Text = ChordsDJList6.Items.Count

                    ' Loads the selected path into cmplayer6, then starts Timer6 and enables
                    ' Timer12.
                    Me.cmplayer6.URL = Me.ChordsDJList6.SelectedItem
                    Me.Timer6.Start()
                    Timer12.Enabled = True
                Catch ex As Exception
                    MsgBox("Please try again." & vbCr & vbCr & "Favor intentar de nuevo.", MsgBoxStyle.Exclamation, "Pelnelia")
                End Try
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Double click on list seven runs player7 and reveals cmplayer7.
    ''' </summary>
    Sub ChordsDJ7List_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChordsDJList7.DoubleClick
        Try
            player7()
            cmplayer7.Visible = True
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drop handler for list seven, refreshing TCount7 with the new item count.
    ''' </summary>
    Sub ChordsDJ7List_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ChordsDJList7.DragDrop
        Try
            Dim files As String() = e.Data.GetData(DataFormats.FileDrop, True)
            Dim filepath As String
            For Each filepath In files
                ChordsDJList7.Items.Add(filepath)
            Next
            If ChordsDJList7.SelectedIndex = -1 Then ChordsDJList7.SelectedIndex = 0
            TCount7.Text = ChordsDJList7.Items.Count
        Catch
        End Try
    End Sub

    Sub ChordsDJ7List_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ChordsDJList7.DragOver
        If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
            e.Effect = DragDropEffects.All
        End If
    End Sub

    Public Sub ChordsDJ7List_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ChordsDJList7.KeyPress
        Try
            If Asc(e.KeyChar) = 13 Then
                Try ' to catch error during playing operations
                    player7()
                    Me.cmplayer7.Visible = True
                Catch

                End Try
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Starts a microphone recording. Disabling RecordButton until Stop prevents a second open of
    ''' the recsound alias while it is still open.
    ''' </summary>
    Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecordButton.Click
        Try
            RecordButton.Enabled = False
            StopButton.Enabled = True
            ' Opens a new, empty waveaudio device under the alias recsound, which the Stop handler
            ' later saves and closes by that name.
            Dim mciText1 As String = ("open new Type waveaudio Alias recsound")
            Dim mciText2 As String = ""
            Dim datasrec As Integer
            ' The return code is stored but not checked, so a failed open leaves the buttons
            ' toggled anyway.
            datasrec = mciSendString(mciText1, mciText2, 0, 0)
            mciText2 = ("record recsound")
            mciText1 = ""
            ' The two string variables swap roles here: mciText2 now holds the command and
            ' mciText1 the empty reply buffer.
            datasrec = mciSendString(mciText2, mciText1, 0, 0)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Ends the recording, writes it to a wav file and reports the outcome, then re-enables Record
    ''' and Play.
    ''' </summary>
    Sub Button2_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles StopButton.Click
        Try
            RecordButton.Enabled = True
            StopButton.Enabled = False
            PlayButton.Enabled = True
            ' Save must come before close, because closing a new waveaudio device first drops the
            ' recorded audio. If writing to the root of drive C is refused, that shows only in
            ' datasrec, which keeps the save's code, so the message below says whether it was saved.
            Dim mciText1 As String = ("save recsound c:\recsound.wav")
            Dim mciText2 As String = ""
            Dim datasrec As Integer
            datasrec = mciSendString(mciText1, mciText2, 0, 0)
            mciText2 = ("close recsound")
            mciText1 = ""
            ' The close result is ignored, so datasrec still holds the code of the save.
            mciSendString(mciText2, mciText1, 0, 0)
            ' MCI returns 0 on success, so any nonzero code means the file was not written.
            If datasrec = 0 Then
                MsgBox("File created- Archivo creado: c:\recsound.wav")
            Else
                MsgBox("Not saved." & vbCr & vbCr & "No guardado.", MsgBoxStyle.Critical, "Pelnelia")
            End If
            ' Stops any sound started by the Play button, so a previous playback does not keep
            ' running after a new recording.
            My.Computer.Audio.Stop()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Plays the last saved recording from the fixed path the Stop handler writes to.
    ''' </summary>
    Sub Button3_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles PlayButton.Click
        Try
            ' Play returns at once and plays in the background. The file is read first, so a
            ' missing file throws here, which leads to the message naming the expected path (Mono's
            ' Play with a path would fail later on another thread and end the program).
            My.Computer.Audio.Play(My.Computer.FileSystem.ReadAllBytes("c:\recsound.wav"), AudioPlayMode.Background)
        Catch ex As Exception
            ' Any failure while reading or playing ends here, and the message tells the user where
            ' the file is expected.
            MsgBox("Location and filename is: c:\recsound.wav" & vbCr & "Localización y el nombre del archivo es: c:\recsound.wav")
        End Try
    End Sub

    ''' <summary>
    ''' There is no Handles clause, so this runs only if attached with AddHandler. The volume comes
    ''' from the TrackBar1 on My.Forms.CreatePic15, whose default instance is created on first
    ''' access, and the detached Player1 window mirrors that same slider.
    ''' </summary>
    Sub TrackBar1_Scroll(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Me.cmplayer1.settings.volume = My.Forms.CreatePic15.TrackBar1.Value
            ' Only an open Player1 window is updated; its slider and label are not touched while
            ' it is hidden.
            If My.Forms.Player1.Visible = True Then
                My.Forms.Player1.MainTrackBar.Value = My.Forms.CreatePic15.TrackBar1.Value
                ' The label shows the slider value with a percent sign, so a value of 40 becomes
                ' "40%".
                My.Forms.Player1.LabelOpacity.Text = My.Forms.CreatePic15.TrackBar1.Value & "%"
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the mute box onto player one's mute setting each time its state changes.
    ''' </summary>
    Sub CheckBox7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MuteCB1.CheckedChanged
        Try
            ' Only the Checked state mutes; both Unchecked and Indeterminate unmute the player.
            If MuteCB1.CheckState = CheckState.Checked Then
                Me.cmplayer1.settings.mute = True
            Else
                Me.cmplayer1.settings.mute = False
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only when attached elsewhere, and it has no Try block.
    ''' </summary>
    Sub TrackBar4_Scroll(ByVal sender As Object, ByVal e As System.EventArgs)
        ' currentPosition is a Double in seconds, converted implicitly to the Integer slider value
        ' with banker's rounding, so 12.5 becomes 12 and 13.5 becomes 14; a position outside the
        ' slider's Minimum to Maximum range raises ArgumentOutOfRangeException.
        TrackBar5.Value = cmplayer1.Ctlcontrols.currentPosition
    End Sub

End Class

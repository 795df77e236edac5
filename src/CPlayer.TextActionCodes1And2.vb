' Dispatches numbered text-action codes against the first player on this form. TActCodePlay reads
' its code from TAtextOptInput1 and writes any read-back into mTextInput1. TactCodePlay2 does the
' same with TAtextOptInput2 and mTextInput2. Both act only when TAPlayerOptInput1 holds 1. Codes 1
' to 8 act on cmplayer1, the timers, the ChordsDJList1 playlist and its counter labels, while
' codes 9 to 16 copy a display value into the output box. Each branch swallows its own exceptions,
' so a failed action leaves the form as far as it got.
Option Compare Text
Imports WMPLib

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs one action chosen by the text of TAtextOptInput1. Each code is compared as a string
    ''' such as "3", so it must match that text exactly, with no surrounding spaces. A code that
    ''' matches no branch does nothing.
    ''' </summary>
    Public Sub TActCodePlay()
        Try
            ' Comparing the Text string with the number 1 converts the text to a number, so any
            ' text that converts to 1 passes. Text that is not numeric throws, and the outer Catch
            ' ends the call silently.
            If TAPlayerOptInput1.Text = 1 Then
                'Player 1
                If TAtextOptInput1.Text = "1" Then
                    ' Code 1 calls player1 first, then enables Unpause on the Menu form and shows
                    ' cmplayer1 and Pause1. If player1 throws, none of those UI changes happen.
                    Try
                        player1()
                        My.Forms.Menu.Unpause.Enabled = True
                        cmplayer1.Visible = True
                        Pause1.Visible = True
                    Catch
                    End Try
                ElseIf TAtextOptInput1.Text = "2" Then
                    Try
                        ' Code 2 shows playselec1 before anything else, so it stays visible even
                        ' if a later step throws. It then stops Timer1 and Timer7 and clears the
                        ' progress, picture and URL.
                        playselec1.Visible = True
                        Timer1.Stop()
                        Timer7.Stop()
                        ProgressBar1.Value = 0
                        PicQuick1.BackgroundImage = My.Resources.photo
                        cmplayer1.URL = ""
                    Catch
                    End Try
                ElseIf TAtextOptInput1.Text = "3" Then
                    Try
                        ' Code 3 advances only when the list has at least two items. With no
                        ' selection (-1) the index becomes 0 and the first item is chosen. On the
                        ' last item the new index equals Items.Count, the assignment throws, and
                        ' the inner Catch skips the rest, so nothing changes.
                        If ChordsDJList1.Items.Count > 1 Then
                            Try
                                ChordsDJList1.SelectedIndex = ChordsDJList1.SelectedIndex + 1
                                ' The volume from CreatePic15's TrackBar1 is applied to cmplayer1
                                ' before player1 is called.
                                cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
                                player1()
                                SelectionRunning.Text = ChordsDJList1.SelectedItem
                                ' indexingNum1 shows a 1-based position: moving from index 2 to 3
                                ' displays 4.
                                indexingNum1.Text = (ChordsDJList1.SelectedIndex) + 1
                            Catch
                            End Try
                        End If
                    Catch ex As Exception
                    End Try
                ElseIf TAtextOptInput1.Text = "4" Then
                    Try
                        ' On the first track, or with no selection, nothing changes and the
                        ' current track keeps playing.
                        If ChordsDJList1.SelectedIndex < 1 Then Exit Try
                        ' Stepping back, e.g. from index 3 to 2, sets the URL on both cmplayer1
                        ' and CreatePic5's cmplayer1 directly instead of calling player1.
                        ' indexingNum1 then shows 3.
                        ChordsDJList1.SelectedIndex = ChordsDJList1.SelectedIndex - 1
                        cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
                        cmplayer1.URL = ChordsDJList1.SelectedItem
                        CreatePic5.cmplayer1.URL = ChordsDJList1.SelectedItem
                        SelectionRunning.Text = ChordsDJList1.SelectedItem
                        indexingNum1.Text = (ChordsDJList1.SelectedIndex) + 1
                    Catch
                    End Try
                ElseIf TAtextOptInput1.Text = "5" Then
                    Try
                        ' Codes 5 and 6 only start Timer25 and Timer33. Whatever those timers do
                        ' happens later in their Tick handlers, not here.
                        Timer25.Start()
                    Catch
                    End Try
                ElseIf TAtextOptInput1.Text = "6" Then
                    Try
                        Timer33.Start()
                    Catch
                    End Try
                ElseIf TAtextOptInput1.Text = "7" Then
                    Try
                        ' Code 7 pauses only when cmplayer1 is not stopped, and then shows
                        ' Unpause1. In the stopped state the empty Then branch leaves everything
                        ' as is.
                        If cmplayer1.playState = WMPPlayState.wmppsStopped Then
                        Else
                            Unpause1.Visible = True
                            Me.cmplayer1.Ctlcontrols.pause()
                        End If
                    Catch
                    End Try
                ElseIf TAtextOptInput1.Text = "8" Then
                    Try
                        ' Code 8 adds files picked in OpenFileDialog1. TransitionList is cleared
                        ' first, so after the loop it holds only the files added by this call,
                        ' which the counter updates in the non-empty branch rely on.
                        TransitionList.Items.Clear()
                        Dim loadItem As String
                        Dim loadTransition As String
                        If ChordsDJList1.Items.Count = 0 Then
                            Try

                                ' Multiselect is set on every call because Reset, used on cancel,
                                ' restores the dialog's defaults, which turn multi-selection off.
                                OpenFileDialog1.Multiselect = True
                                Dim dlgResult As DialogResult = OpenFileDialog1.ShowDialog()
                                If dlgResult = Windows.Forms.DialogResult.Cancel Then
                                    ' Cancel resets the dialog and Exit Sub leaves TActCodePlay
                                    ' entirely, so neither the list nor the counters change.
                                    OpenFileDialog1.Reset()
                                    Exit Sub
                                End If

                                For Each loadItem In OpenFileDialog1.FileNames
                                    ChordsDJList1.Items.Add(loadItem)
                                Next
                                ' On an empty list the counters are set from scratch. With 12
                                ' files picked, trackPlayer1Notplay and trackPlayer1 show 12 and
                                ' trackPlayer1Played shows 0.
                                trackPlayer1Notplay.Text = ChordsDJList1.Items.Count
                                trackPlayer1.Text = ChordsDJList1.Items.Count
                                trackPlayer1Played.Text = 0
                                ' FormatNumber with 0 decimal places shows the count as a whole
                                ' number, grouped by the current regional settings.
                                TCount.Text = FormatNumber(CStr(ChordsDJList1.Items.Count), 0)
                            Catch ex As Exception

                            End Try

                        Else
                            TransitionList.Items.Clear()
                            Try

                                OpenFileDialog1.Multiselect = True
                                Dim dlgResult As DialogResult = OpenFileDialog1.ShowDialog()
                                If dlgResult = Windows.Forms.DialogResult.Cancel Then
                                    OpenFileDialog1.Reset()
                                    Exit Sub
                                End If

                                ' When the list already has items, the new files are appended
                                ' after the existing ones in ChordsDJList1 and also recorded in
                                ' TransitionList.
                                For Each loadTransition In OpenFileDialog1.FileNames
                                    ChordsDJList1.Items.Add(loadTransition)
                                    TransitionList.Items.Add(loadTransition)
                                Next
                                TCount.Text = FormatNumber(CStr(ChordsDJList1.Items.Count), 0)
                                ' The + adds numerically because VB converts the label text to a
                                ' number. With trackPlayer1Notplay showing 5 and 3 files added, it
                                ' becomes 8. trackPlayer1Played is left unchanged.
                                trackPlayer1Notplay.Text = trackPlayer1Notplay.Text + TransitionList.Items.Count
                                trackPlayer1.Text = trackPlayer1.Text + TransitionList.Items.Count
                            Catch ex As Exception

                            End Try

                        End If
                    Catch
                    End Try
                ElseIf TAtextOptInput1.Text = "9" Then
                    Try
                        ' Codes 9 to 16 only copy text into mTextInput1. Code 9 copies the running
                        ' selection, 10 the 1-based position, and 11 to 15 copy songMinleft1,
                        ' fintimetxt, STimeLabel, DaTeLabel and TCount in that order.
                        mTextInput1.Text = SelectionRunning.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput1.Text = "10" Then
                    Try
                        mTextInput1.Text = indexingNum1.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput1.Text = "11" Then
                    Try
                        mTextInput1.Text = songMinleft1.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput1.Text = "12" Then
                    Try
                        mTextInput1.Text = fintimetxt.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput1.Text = "13" Then
                    Try
                        mTextInput1.Text = STimeLabel.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput1.Text = "14" Then
                    Try
                        mTextInput1.Text = DaTeLabel.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput1.Text = "15" Then
                    Try
                        mTextInput1.Text = TCount.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput1.Text = "16" Then
                    Try
                        ' Text without a qualifier is the form's own Text property, the caption of
                        ' this CPlayer window.
                        mTextInput1.Text = Text
                    Catch
                    End Try
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same dispatcher as TActCodePlay, but it reads its code from TAtextOptInput2 and writes
    ''' read-backs to mTextInput2. It still gates on TAPlayerOptInput1 and acts on player 1's
    ''' controls.
    ''' </summary>
    Public Sub TactCodePlay2()
        Try
            If TAPlayerOptInput1.Text = 1 Then
                If TAtextOptInput2.Text = "1" Then
                    Try
                        player1()
                        My.Forms.Menu.Unpause.Enabled = True
                        cmplayer1.Visible = True

                        Pause1.Visible = True
                    Catch
                    End Try
                ElseIf TAtextOptInput2.Text = "2" Then
                    Try
                        playselec1.Visible = True
                        Timer1.Stop()
                        Timer7.Stop()
                        ProgressBar1.Value = 0
                        PicQuick1.BackgroundImage = My.Resources.photo
                        cmplayer1.URL = ""
                    Catch
                    End Try
                ElseIf TAtextOptInput2.Text = "3" Then
                    Try
                        If ChordsDJList1.Items.Count > 1 Then
                            Try
                                ' Unlike code 3 in TActCodePlay, this version does not call
                                ' player1. It sets the URL on cmplayer1 and on CreatePic5's
                                ' cmplayer1 directly. The same Count > 1 rule and the last-item
                                ' exception apply.
                                ChordsDJList1.SelectedIndex = ChordsDJList1.SelectedIndex + 1
                                cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
                                cmplayer1.URL = ChordsDJList1.SelectedItem
                                CreatePic5.cmplayer1.URL = ChordsDJList1.SelectedItem
                                SelectionRunning.Text = ChordsDJList1.SelectedItem
                                indexingNum1.Text = (ChordsDJList1.SelectedIndex) + 1
                            Catch
                            End Try
                        End If
                    Catch ex As Exception
                    End Try
                ElseIf TAtextOptInput2.Text = "4" Then
                    Try
                        ' On the first track, or with no selection, nothing changes.
                        If ChordsDJList1.SelectedIndex < 1 Then Exit Try
                        ' Same step back as code 4 in TActCodePlay: index 1 becomes 0 and
                        ' indexingNum1 shows 1.
                        ChordsDJList1.SelectedIndex = ChordsDJList1.SelectedIndex - 1
                        cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
                        cmplayer1.URL = ChordsDJList1.SelectedItem
                        CreatePic5.cmplayer1.URL = ChordsDJList1.SelectedItem
                        SelectionRunning.Text = ChordsDJList1.SelectedItem
                        indexingNum1.Text = (ChordsDJList1.SelectedIndex) + 1
                    Catch
                    End Try
                ElseIf TAtextOptInput2.Text = "5" Then
                    Try
                        Timer25.Start()
                    Catch
                    End Try
                ElseIf TAtextOptInput2.Text = "6" Then
                    Try
                        Timer33.Start()
                    Catch
                    End Try
                ElseIf TAtextOptInput2.Text = "7" Then
                    Try

                        If cmplayer1.playState = WMPPlayState.wmppsStopped Then
                        Else
                            Unpause1.Visible = True
                            Me.cmplayer1.Ctlcontrols.pause()
                        End If
                    Catch
                    End Try
                ElseIf TAtextOptInput2.Text = "8" Then
                    Try
                        TransitionList.Items.Clear()
                        Dim loadItem As String
                        Dim loadTransition As String
                        ' Only the empty-list branch resets trackPlayer1Played to 0. Appending
                        ' keeps the played count and raises the other two counters by the number
                        ' of new files.
                        If ChordsDJList1.Items.Count = 0 Then
                            Try
                                OpenFileDialog1.Multiselect = True
                                Dim dlgResult As DialogResult = OpenFileDialog1.ShowDialog()
                                If dlgResult = Windows.Forms.DialogResult.Cancel Then
                                    OpenFileDialog1.Reset()
                                    ' Cancelling exits TactCodePlay2 with TransitionList already
                                    ' cleared and ChordsDJList1 unchanged.
                                    Exit Sub
                                End If

                                For Each loadItem In OpenFileDialog1.FileNames
                                    ChordsDJList1.Items.Add(loadItem)
                                Next
                                trackPlayer1Notplay.Text = ChordsDJList1.Items.Count
                                trackPlayer1.Text = ChordsDJList1.Items.Count
                                trackPlayer1Played.Text = 0
                                TCount.Text = FormatNumber(CStr(ChordsDJList1.Items.Count), 0)
                            Catch ex As Exception

                            End Try
                        Else
                            TransitionList.Items.Clear()
                            Try

                                OpenFileDialog1.Multiselect = True
                                Dim dlgResult As DialogResult = OpenFileDialog1.ShowDialog()
                                If dlgResult = Windows.Forms.DialogResult.Cancel Then
                                    OpenFileDialog1.Reset()
                                    Exit Sub
                                End If

                                For Each loadTransition In OpenFileDialog1.FileNames

                                    ChordsDJList1.Items.Add(loadTransition)
                                    TransitionList.Items.Add(loadTransition)
                                Next
                                TCount.Text = FormatNumber(CStr(ChordsDJList1.Items.Count), 0)
                                ' Same numeric addition as in TActCodePlay: a label text of "10"
                                ' plus 4 new files gives 14.
                                trackPlayer1Notplay.Text = trackPlayer1Notplay.Text + TransitionList.Items.Count
                                trackPlayer1.Text = trackPlayer1.Text + TransitionList.Items.Count
                            Catch ex As Exception

                            End Try

                        End If
                    Catch
                    End Try
                ElseIf TAtextOptInput2.Text = "9" Then
                    Try
                        mTextInput2.Text = SelectionRunning.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput2.Text = "10" Then
                    Try
                        mTextInput2.Text = indexingNum1.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput2.Text = "11" Then
                    Try
                        mTextInput2.Text = songMinleft1.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput2.Text = "12" Then
                    Try
                        mTextInput2.Text = fintimetxt.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput2.Text = "13" Then
                    Try
                        mTextInput2.Text = STimeLabel.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput2.Text = "14" Then
                    Try
                        mTextInput2.Text = DaTeLabel.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput2.Text = "15" Then
                    Try
                        mTextInput2.Text = TCount.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput2.Text = "16" Then
                    Try
                        ' Code 16 copies this form's Text, its window caption, into mTextInput2.
                        mTextInput2.Text = Text
                    Catch
                    End Try
                End If
            End If
        Catch
        End Try
    End Sub
End Class

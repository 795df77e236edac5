' Option Compare Text makes the string "=" tests in this file case-insensitive. The code relays
' user actions on this form to the CPlayer form and its media player control, cmplayer1.
' CPlayer.ChordsDJList1 is the playlist, and its SelectedIndex is the cursor that the back,
' forward and remove handlers move. The labels trackPlayer1, trackPlayer1Notplay and TCount hold
' counts derived from that list, and each handler that changes the list recomputes them. pelnelia
' separately copies one randomly chosen list's selection into a CreateText form and
' CreatePic9.ToLookFor. Every handler wraps its body in Try/Catch, so a failing step ends that
' handler quietly and nothing propagates.
Option Compare Text

Partial Public Class PlayerControl
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These ten lists feed pelnelia's branches for tv values 11 to 20. They are absent from its
    ''' Handles clause, so a selection change in them does not raise it, but a timer tick can still
    ''' read their current selection.
    ''' </summary>
    Friend WithEvents SenderGroupBoxj As System.Windows.Forms.ListBox
    Friend WithEvents SenderGroupBoxk As System.Windows.Forms.ListBox
    Friend WithEvents SenderGroupBoxl As System.Windows.Forms.ListBox
    Friend WithEvents SenderGroupBoxm As System.Windows.Forms.ListBox
    Friend WithEvents SenderGroupBoxn As System.Windows.Forms.ListBox
    Friend WithEvents SenderGroupBoxo As System.Windows.Forms.ListBox
    Friend WithEvents SenderGroupBoxp As System.Windows.Forms.ListBox
    Friend WithEvents SenderGroupBoxq As System.Windows.Forms.ListBox
    Friend WithEvents SenderGroupBoxr As System.Windows.Forms.ListBox
    Friend WithEvents SenderGroupBoxs As System.Windows.Forms.ListBox

    ''' <summary>
    ''' Each call runs exactly one branch, chosen by tv. Branches map to CreateText1 through
    ''' CreateText8 in rotation: tv 1 to 8 go to CreateText1 to 8, 9 to 16 wrap round to 1 to 8
    ''' again, and 17 to 20 go to 1 to 4. For example, tv 13 copies SenderGroupBoxl into
    ''' CreateText5. Each branch then mirrors the same text into CreatePic9.ToLookFor.
    ''' </summary>
    Sub pelnelia() Handles Timer365.Tick, SenderListBox.SelectedIndexChanged, SenderGroupBoxA.SelectedIndexChanged, SenderGroupBoxb.SelectedIndexChanged, SenderGroupBoxc.SelectedIndexChanged, SenderGroupBoxd.SelectedIndexChanged, SenderGroupBoxE.SelectedIndexChanged, SenderGroupBoxF.SelectedIndexChanged, SenderGroupBoxG.SelectedIndexChanged, SenderGroupBoxH.SelectedIndexChanged, SenderGroupBoxi.SelectedIndexChanged
      Try
        ' Random.Next excludes its upper bound, so tv is always 1 to 21. A new Random is seeded from
        ' a Guid, so calls made in quick succession draw independently.
        Dim tv As Integer : Dim obj As New Random(Guid.NewGuid().GetHashCode()) : tv = obj.Next(1, 22)
        If tv = 1 Then
            Try
                CreateText1.Text1.Text = Me.SenderListBox.SelectedItem
                CreatePic9.ToLookFor.Text = CreateText1.Text1.Text

            Catch

            End Try
        End If
        If tv = 2 Then
            Try
                CreateText2.Text1.Text = Me.SenderGroupBoxA.SelectedItem
                CreatePic9.ToLookFor.Text = CreateText2.Text1.Text
            Catch

            End Try
        End If
        If tv = 3 Then
            Try
                CreateText3.Text1.Text = Me.SenderGroupBoxb.SelectedItem
                CreatePic9.ToLookFor.Text = CreateText3.Text1.Text
            Catch

            End Try
        End If
        If tv = 4 Then
            Try
                CreateText4.Text1.Text = Me.SenderGroupBoxc.SelectedItem
                CreatePic9.ToLookFor.Text = CreateText4.Text1.Text
            Catch

            End Try
        End If
        If tv = 5 Then
            Try
                CreateText5.Text1.Text = Me.SenderGroupBoxd.SelectedItem
                CreatePic9.ToLookFor.Text = CreateText5.Text1.Text
            Catch

            End Try
        End If
        If tv = 6 Then
            Try
                CreateText6.Text1.Text = Me.SenderGroupBoxE.SelectedItem
                CreatePic9.ToLookFor.Text = CreateText6.Text1.Text
            Catch

            End Try
        End If
        If tv = 7 Then
            Try
                CreateText7.Text1.Text = Me.SenderGroupBoxF.SelectedItem
                CreatePic9.ToLookFor.Text = CreateText7.Text1.Text
            Catch

            End Try
        End If
        If tv = 8 Then
            Try
                CreateText8.Text1.Text = Me.SenderGroupBoxG.SelectedItem
                CreatePic9.ToLookFor.Text = CreateText8.Text1.Text
            Catch

            End Try
        End If
        If tv = 9 Then
            Try
                CreateText1.Text1.Text = Me.SenderGroupBoxH.SelectedItem
                CreatePic9.ToLookFor.Text = CreateText1.Text1.Text
            Catch

            End Try
        End If
        If tv = 10 Then
            Try
                CreateText2.Text1.Text = Me.SenderGroupBoxi.SelectedItem
                CreatePic9.ToLookFor.Text = CreateText2.Text1.Text
            Catch

            End Try
        End If
        If tv = 11 Then
            Try
                CreateText3.Text1.Text = Me.SenderGroupBoxj.SelectedItem
                CreatePic9.ToLookFor.Text = CreateText3.Text1.Text
            Catch

            End Try
        End If
        If tv = 12 Then
            Try
                CreateText4.Text1.Text = Me.SenderGroupBoxk.SelectedItem
                CreatePic9.ToLookFor.Text = CreateText4.Text1.Text
            Catch

            End Try
        End If
        If tv = 13 Then
            Try
                CreateText5.Text1.Text = Me.SenderGroupBoxl.SelectedItem
                CreatePic9.ToLookFor.Text = CreateText5.Text1.Text
            Catch

            End Try
        End If
        If tv = 14 Then
            Try
                CreateText6.Text1.Text = Me.SenderGroupBoxm.SelectedItem
                CreatePic9.ToLookFor.Text = CreateText6.Text1.Text
            Catch

            End Try
        End If
        If tv = 15 Then
            Try
                CreateText7.Text1.Text = Me.SenderGroupBoxn.SelectedItem
                CreatePic9.ToLookFor.Text = CreateText7.Text1.Text
            Catch

            End Try
        End If
        If tv = 16 Then
            Try
                CreateText8.Text1.Text = Me.SenderGroupBoxo.SelectedItem
                CreatePic9.ToLookFor.Text = CreateText8.Text1.Text
            Catch

            End Try
        End If
        If tv = 17 Then
            Try
                CreateText1.Text1.Text = Me.SenderGroupBoxp.SelectedItem
                CreatePic9.ToLookFor.Text = CreateText1.Text1.Text
            Catch

            End Try
        End If
        If tv = 18 Then
            Try
                CreateText2.Text1.Text = Me.SenderGroupBoxq.SelectedItem
                CreatePic9.ToLookFor.Text = CreateText2.Text1.Text
            Catch

            End Try
        End If
        If tv = 19 Then
            Try
                CreateText3.Text1.Text = Me.SenderGroupBoxr.SelectedItem
                CreatePic9.ToLookFor.Text = CreateText3.Text1.Text
            Catch

            End Try
        End If
        If tv = 20 Then
            Try
                CreateText4.Text1.Text = Me.SenderGroupBoxs.SelectedItem
                CreatePic9.ToLookFor.Text = CreateText4.Text1.Text
            Catch

            End Try
        End If
        If tv = 21 Then
            Try
                ' CreateText8 takes SenderGroupBoxA's selection only while its text is empty.
                ' After that it takes Scan.TransferGroupBox's selection, and tv 8 and 16 also
                ' write to it.
                If CreateText8.Text1.Text = "" Then
                    CreateText8.Text1.Text = Me.SenderGroupBoxA.SelectedItem
                    CreatePic9.ToLookFor.Text = CreateText8.Text1.Text
                Else
                    CreateText8.Text1.Text = Scan.TransferGroupBox.SelectedItem
                    CreatePic9.ToLookFor.Text = CreateText8.Text1.Text
                End If
            Catch

            End Try
        End If

    Catch ex As Exception

    End Try
    End Sub
    ''' <summary>
    ''' The list is cleared first so that, in the Else branch, it ends up holding only the files
    ''' added by this click, and its count becomes the increment for the counters.
    ''' </summary>
    Private Sub Seleclist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Seleclist.Click
        Try

            CPlayer.TransitionList.Items.Clear()
            ' When the playlist starts empty, the chosen files become the whole playlist, so every
            ' counter is set to the new count and the played and fade-in labels return to 0.
            If CPlayer.ChordsDJList1.Items.Count = 0 Then
                Try

                    CPlayer.OpenFileDialog1.Multiselect = True
                    Dim selectedOption As DialogResult = CPlayer.OpenFileDialog1.ShowDialog
                    ' Reset clears the dialog's file names, so after Cancel the loop adds nothing.
                    ' It also resets Multiselect, which is why each click sets Multiselect again
                    ' before showing the dialog.
                    If selectedOption = Windows.Forms.DialogResult.Cancel Then
                        CPlayer.OpenFileDialog1.Reset()
                    End If

                    For Each files As String In CPlayer.OpenFileDialog1.FileNames
                        CPlayer.ChordsDJList1.Items.Add(files)
                    Next

                    CPlayer.trackPlayer1Notplay.Text = CPlayer.ChordsDJList1.Items.Count

                    CPlayer.trackPlayer1.Text = CPlayer.ChordsDJList1.Items.Count
                    CPlayer.trackPlayer1Played.Text = 0
                    CPlayer.FadesInTime.Text = 0
                    CPlayer.TCount.Text = CPlayer.ChordsDJList1.Items.Count
                    ' SelectedIndex is compared numerically with the string. If the list is still
                    ' empty after a cancel, setting index 0 throws, and the Catch absorbs it.
                    If CPlayer.ChordsDJList1.SelectedIndex = "-1" Then
                        CPlayer.ChordsDJList1.SelectedIndex = "0"
                    End If
                Catch ex As Exception
                End Try
            Else
                ' The appending branch adds new files after the existing ones and also records
                ' them in TransitionList, which was cleared above.
                CPlayer.TransitionList.Items.Clear()

                Try
                    CPlayer.OpenFileDialog1.Multiselect = True
                    Dim selectedOption As DialogResult = CPlayer.OpenFileDialog1.ShowDialog
                    If selectedOption = Windows.Forms.DialogResult.Cancel Then
                        CPlayer.OpenFileDialog1.Reset()
                    End If

                    For Each files As String In CPlayer.OpenFileDialog1.FileNames
                        CPlayer.ChordsDJList1.Items.Add(files)

                        CPlayer.TransitionList.Items.Add(files)

                    Next


                    CPlayer.TCount.Text = CPlayer.ChordsDJList1.Items.Count
                    If CPlayer.ChordsDJList1.SelectedIndex = "-1" Then
                        CPlayer.ChordsDJList1.SelectedIndex = "0"
                    End If
                    CPlayer.trackPlayer1Notplay.Text = CPlayer.trackPlayer1Notplay.Text + CPlayer.TransitionList.Items.Count
                    CPlayer.trackPlayer1.Text = CPlayer.trackPlayer1.Text + CPlayer.TransitionList.Items.Count
                Catch ex As Exception

                End Try
            End If
        Catch

        End Try
    End Sub
    Private Sub openplaylist1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles openplaylist1.Click
        Try

            ' The counters are refreshed from ChordsDJList1 only after the dialog returns, so they
            ' reflect whatever the list holds at that point. The first item is selected only when
            ' one exists.
            CPlayer.OpenFileDialog9.ShowDialog()
            CPlayer.trackPlayer1.Text = CPlayer.ChordsDJList1.Items.Count
            CPlayer.trackPlayer1Notplay.Text = CPlayer.ChordsDJList1.Items.Count
            CPlayer.trackPlayer1Played.Text = 0
            If CPlayer.ChordsDJList1.Items.Count > 0 Then
                CPlayer.ChordsDJList1.SelectedIndex = "0"
            End If
            ' This TCount is this form's own label, not CPlayer.TCount, which the other handlers
            ' update.
            TCount.Text = CPlayer.ChordsDJList1.Items.Count

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Stopping hides nothing but shows CPlayer's play button again. It halts CPlayer's Timer1 and
    ''' Timer7 and this form's Timer7, and zeroes both progress bars. An empty URL takes the media
    ''' out of the player.
    ''' </summary>
    Private Sub stopselec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stopselec.Click
        Try

            CPlayer.playselec1.Visible = True
            CPlayer.Timer1.Stop()
            CPlayer.Timer7.Stop()
            CPlayer.ProgressBar1.Value = 0

            CPlayer.cmplayer1.URL = ""
            My.Forms.Menu.Unpause.Enabled = True
            ProgressBar1.Value = 0
            Timer7.Stop()

        Catch
        End Try
    End Sub
    Private Sub backselec1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles backselec1.Click
        Try
            ' At index 0 the index stays, and that item plays again.
            If CPlayer.ChordsDJList1.SelectedIndex > 0 Then CPlayer.ChordsDJList1.SelectedIndex = CPlayer.ChordsDJList1.SelectedIndex - 1
            ' The volume is set before the URL, so the new track starts at the level of player 1's
            ' slider on OPTIONS MENU I (CreatePic15.TrackBar1).
            CPlayer.cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
            CPlayer.cmplayer1.URL = (CPlayer.ChordsDJList1.SelectedItem)
            CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList1.SelectedItem
            ' The label is 1-based. For example, SelectedIndex 2 shows "3".
            CPlayer.indexingNum1.Text = CPlayer.ChordsDJList1.SelectedIndex + 1
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' CPlayer is shown first if hidden, so the playback branch below always acts on a visible
    ''' window.
    ''' </summary>
    Private Sub playselec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playselec.Click

        Try
            If CPlayer.Visible = True Then
            Else
                CPlayer.Show()
            End If

        Catch

        End Try

        Try
            ' Only the stopped state resumes the current URL with play(). In any other state the
            ' handler calls CPlayer.player1 instead. Both paths start this form's Timer7, which
            ' stopselec_Click stops.
            If CPlayer.cmplayer1.playState = WMPLib.WMPPlayState.wmppsStopped Then
                CPlayer.cmplayer1.Ctlcontrols.play()
                CPlayer.Unpause1.Visible = False
                CPlayer.Pause1.Visible = True
                Timer7.Start()
            Else
                CPlayer.player1()
                CPlayer.cmplayer1.Visible = True
                CPlayer.playselec1.Visible = False
                CPlayer.Pause1.Visible = True
                Timer7.Start()
            End If
        Catch


        End Try
    End Sub
    Private Sub Pause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pause.Click
        Try


            ' Only the stopped state leads to play. Playing and paused both take the Else path, so
            ' a click on an already paused player pauses it again and shows Unpause1.
            If CPlayer.cmplayer1.playState = WMPLib.WMPPlayState.wmppsStopped Then
                CPlayer.cmplayer1.Ctlcontrols.play()
                CPlayer.Unpause1.Visible = False
                CPlayer.Pause1.Visible = True
            Else
                CPlayer.Unpause1.Visible = True
                CPlayer.cmplayer1.Ctlcontrols.pause()
            End If

        Catch

        End Try

    End Sub
    Private Sub fowardselec1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fowardselec1.Click
        Try
            ' A list with one or no items is left alone. On a longer list, the index moves up by
            ' one. At the last item, for example index 2 of 3, setting index 3 throws, and the
            ' inner Catch leaves the URL and labels unchanged. With no selection (-1) it moves to
            ' index 0, the first track.
            If CPlayer.ChordsDJList1.Items.Count > 1 Then

                Try
                    CPlayer.ChordsDJList1.SelectedIndex = CPlayer.ChordsDJList1.SelectedIndex + 1

                    ' Player 1's slider on OPTIONS MENU I sets the new track's volume.
                    CPlayer.cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
                    CPlayer.cmplayer1.URL = (CPlayer.ChordsDJList1.SelectedItem)
                    CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList1.SelectedItem
                    CPlayer.indexingNum1.Text = CPlayer.ChordsDJList1.SelectedIndex + 1
                Catch
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub saveplaylist1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveplaylist1.Click
        Try

            ' Only the dialog is shown. Its result is not read here.
            CPlayer.SaveFileDialog1.ShowDialog()
        Catch

        End Try
    End Sub
    Private Sub removeselec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles removeselec.Click
        Try
            ' Nothing is removed when no item is selected. In both cases, all three count labels
            ' are reset to the current list size, so the not-played counter ignores tracks already
            ' played. For example, 5 items with one removed gives 4 in each label.
            If CPlayer.ChordsDJList1.SelectedIndex >= 0 Then CPlayer.ChordsDJList1.Items.RemoveAt(CPlayer.ChordsDJList1.SelectedIndex)
            CPlayer.trackPlayer1Notplay.Text = CPlayer.ChordsDJList1.Items.Count
            CPlayer.trackPlayer1.Text = CPlayer.ChordsDJList1.Items.Count
            CPlayer.TCount.Text = CPlayer.ChordsDJList1.Items.Count
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' This handler removes nothing itself. It shrinks this form to 261 by 320 and enables
    ''' CPlayer.Timer333, so that timer's Tick takes over from here.
    ''' </summary>
    Private Sub RemoveAllSelec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveAllSelec.Click
        Try
            Me.Size = New Size(261, 320)
            CPlayer.Timer333.Enabled = True
        Catch

        End Try
    End Sub
    Private Sub SearchFiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchFiles.Click
        Try

            ' The panel is sized before it is made visible, so it first appears at 326 by 448.
            CPlayer.SearchOptPanel.Size = New Size(326, 448)
            CPlayer.SearchOptPanel.Visible = True
        Catch ex As Exception

        End Try
    End Sub

End Class

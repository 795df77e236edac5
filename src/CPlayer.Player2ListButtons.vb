' Drives the second deck's track list buttons: loading files into ChordsDJList2, removing the
' selected entry, starting playback through player2 and stopping it. The load and remove handlers
' keep the counter labels trackPlayer2Notplay, trackPlayer2 and TCount2 in step with the list.
' Every handler swallows exceptions without reporting them. Stop also resets the progress bar and
' updates the Player2 form's play buttons when that form is visible.
Option Compare Text
Imports System.Threading
Imports System.Windows.Forms
Imports AxWMPLib
Imports System.Media
Imports System.Runtime.InteropServices
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    'Here We control the sequence of tracks playback

    Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Seleclist2.Click
        Try
            TransitionList.Items.Clear()

            Dim file2 As String
            Dim file1 As String

            ' An empty list sets the labels to the new count and resets played and fade values to
            ' zero, then exits, so the append path below only runs when the list already holds
            ' tracks.
            If ChordsDJList2.Items.Count = 0 Then

                Try
                    OpenFileDialog1.Multiselect = True

                    If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                        Exit Sub
                    End If

                    For Each file1 In OpenFileDialog1.FileNames
                        ChordsDJList2.Items.Add(file1)
                    Next

                    trackPlayer2Notplay.Text = ChordsDJList2.Items.Count
                    trackPlayer2.Text = ChordsDJList2.Items.Count
                    trackPlayer2Played.Text = 0
                    FadesInTime2.Text = 0
                    TCount2.Text = ChordsDJList2.Items.Count
                    ' Selects the first entry when nothing is selected, so a track is ready for
                    ' playback.
                    If ChordsDJList2.SelectedIndex = CInt("-1") Then
                        ChordsDJList2.SelectedIndex = "0"
                    End If
                    Exit Sub
                Catch

                End Try

                Exit Sub
            End If

            TransitionList.Items.Clear()
            Try
                OpenFileDialog1.Multiselect = True
                If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    OpenFileDialog1.Reset()
                    Exit Try
                End If

                ' TransitionList was cleared above, so its count afterwards equals the number of
                ' files added in this pass.
                For Each file2 In OpenFileDialog1.FileNames
                    ChordsDJList2.Items.Add(file2)
                    TransitionList.Items.Add(file2)
                Next

                ' Label text plus an integer is a numeric addition. For example, "3" with 2 new
                ' files gives 5. Non-numeric text throws and is silently caught.
                trackPlayer2Notplay.Text = trackPlayer2Notplay.Text + TransitionList.Items.Count
                trackPlayer2.Text = trackPlayer2.Text + TransitionList.Items.Count
                TCount2.Text = ChordsDJList2.Items.Count
                If ChordsDJList2.SelectedIndex = CInt("-1") Then
                    ChordsDJList2.SelectedIndex = "0"
                End If
            Catch

            End Try
        Catch

        End Try


    End Sub

    Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles removeselec2.Click
        Try
            ' The labels are reset to the remaining count. Reselecting index 0 on an emptied list
            ' throws, and that exception is swallowed.
            If Me.ChordsDJList2.SelectedIndex >= 0 Then ChordsDJList2.Items.RemoveAt(Me.ChordsDJList2.SelectedIndex)
            trackPlayer2Notplay.Text = ChordsDJList2.Items.Count
            trackPlayer2.Text = ChordsDJList2.Items.Count
            TCount2.Text = ChordsDJList2.Items.Count
            If ChordsDJList2.SelectedIndex = CInt("-1") Then
                ChordsDJList2.SelectedIndex = "0"
            End If
        Catch ex As Exception

        End Try
    End Sub

    Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playselec2.Click
        Try
            player2()
            ' The player control is only shown if player2 returns without throwing.
            cmplayer2.Visible = True
        Catch

        End Try
    End Sub

    Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stopselec2.Click
        Try
            playselec2.Visible = True
            Pause2.Visible = False
            Unpause2.Visible = False
            Timer2.Stop()
            Timer8.Stop()
            PicQuick2.BackgroundImage = My.Resources.photo
            ProgressBar2.Value = 0
            ' Emptying the URL unloads the current media from the player control.
            cmplayer2.URL = ""
            ' Player2's buttons are only touched while that form is shown.
            If My.Forms.Player2.Visible = True Then
                My.Forms.Player2.MainUnpause.Visible = False
                My.Forms.Player2.MainPause.Visible = False
                My.Forms.Player2.MainPlay.Visible = True
            End If

        Catch

        End Try
    End Sub
End Class

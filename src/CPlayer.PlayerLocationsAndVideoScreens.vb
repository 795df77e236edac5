' Event handlers on the CPlayer form for the eight player controls, their group boxes and eight
' secondary video-screen forms. Editing any of the AssignName21–26 boxes unchecks
' SelectionsCollageChk. The Save and Go buttons move cmplayer1–8 to a fixed point or to typed
' coordinates. One chosen image file is applied to all eight PlayerGroup boxes through
' SetGroupBackground. The VideoScreen checkboxes swap each secondary form between its picture box
' and its player, and ViewAll sets all eight checkboxes so that their own handlers do the
' swapping. Every handler wraps its body in a Try with an empty Catch, so a failure partway
' through just stops that handler silently.
Imports System
Imports System.Windows.Forms
Imports System.Net.Mail
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Security.Permissions
Imports System.Media
Imports AxWMPLib
Imports AxSHDocVw
Imports Microsoft.VisualBasic.FileIO


Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any edit to this name box, including text set by code, unchecks SelectionsCollageChk. The
    ''' AssignName22 to AssignName26 handlers below do the same for their boxes.
    ''' </summary>
    Private Sub AssignName21_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AssignName21.TextChanged
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
        Catch ex As Exception

        End Try
    End Sub
    Private Sub AssignName22_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AssignName22.TextChanged
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked

        Catch ex As Exception

        End Try
    End Sub
    Private Sub AssignName23_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AssignName23.TextChanged
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
        Catch ex As Exception

        End Try
    End Sub
    Private Sub AssignName24_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AssignName24.TextChanged
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
        Catch ex As Exception

        End Try
    End Sub
    Private Sub AssignName25_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AssignName25.TextChanged
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
        Catch ex As Exception

        End Try
    End Sub
    Private Sub AssignName26_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AssignName26.TextChanged
        Try
            SelectionsCollageChk.CheckState = CheckState.Unchecked
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Moves cmplayer1 to a preset point: X is taken from MOUSEEVENTF_MIDDLEDOWN and Y is fixed at
    ''' 59. The other playerlocSave handlers move cmplayer2 to cmplayer8 to this same point, so all
    ''' eight controls overlap there.
    ''' </summary>
    Private Sub PlayerlocSave1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayerlocSave1.Click
        Try
            cmplayer1.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 59)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Moves cmplayer1 to the X and Y typed into playerW1 and playerH1. The PlayerLocGo2 to
    ''' PlayerLocGo8 handlers repeat this for each numbered player and its pair of boxes.
    ''' </summary>
    Private Sub PlayerLocGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayerLocGo.Click
        Try

            ' CInt rounds numeric text, so "120.6" becomes 121. Empty or non-numeric text throws
            ' InvalidCastException, which is swallowed, and the player stays where it was. Both
            ' values are converted before Location is assigned, so a bad Y also leaves X
            ' unchanged.
            cmplayer1.Location = New Point(CInt(playerW1.Text), CInt(playerH1.Text))

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same fixed point as playerlocSave1, applied to cmplayer2.
    ''' </summary>
    Private Sub playerlocSave2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerlocSave2.Click
        Try
            cmplayer2.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 59)

        Catch ex As Exception

        End Try
    End Sub
    Private Sub playerlocSave3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerlocSave3.Click
        Try
            cmplayer3.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 59)


        Catch ex As Exception

        End Try
    End Sub
    Private Sub playerlocSave4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerlocSave4.Click
        Try
            cmplayer4.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 59)

        Catch ex As Exception

        End Try
    End Sub
    Private Sub playerlocSave5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerlocSave5.Click
        Try
            cmplayer5.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 59)

        Catch ex As Exception

        End Try
    End Sub
    Private Sub playerlocSave6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerlocSave6.Click
        Try
            cmplayer6.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 59)

        Catch ex As Exception

        End Try
    End Sub
    Private Sub playerlocSave7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerlocSave7.Click
        Try
            cmplayer7.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 59)

        Catch ex As Exception

        End Try
    End Sub
    Private Sub playerlocSave8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerlocSave8.Click
        Try
            cmplayer8.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 59)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Both boxes must parse as integers, or the click does nothing.
    ''' </summary>
    Private Sub PlayerLocGo2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayerLocGo2.Click
        Try

            cmplayer2.Location = New Point(CInt(playerW2.Text), CInt(playerH2.Text))

        Catch ex As Exception

        End Try
    End Sub
    Private Sub PlayerLocGo3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayerLocGo3.Click
        Try

            cmplayer3.Location = New Point(CInt(playerW3.Text), CInt(playerH3.Text))

        Catch ex As Exception

        End Try
    End Sub
    Private Sub PlayerLocGo4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayerLocGo4.Click
        Try

            cmplayer4.Location = New Point(CInt(playerW4.Text), CInt(playerH4.Text))

        Catch ex As Exception

        End Try
    End Sub
    Private Sub PlayerLocGo5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayerLocGo5.Click
        Try

            cmplayer5.Location = New Point(CInt(playerW5.Text), CInt(playerH5.Text))

        Catch ex As Exception

        End Try
    End Sub
    Private Sub PlayerLocGo6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayerLocGo6.Click
        Try

            cmplayer6.Location = New Point(CInt(playerW6.Text), CInt(playerH6.Text))

        Catch ex As Exception

        End Try
    End Sub
    Private Sub PlayerLocGo7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayerLocGo7.Click
        Try

            cmplayer7.Location = New Point(CInt(playerW7.Text), CInt(playerH7.Text))

        Catch ex As Exception

        End Try
    End Sub
    Private Sub PlayerLocGo8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayerLocGo8.Click
        Try

            cmplayer8.Location = New Point(CInt(playerW8.Text), CInt(playerH8.Text))

        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Runs only while ViewReprod1 is checked. Otherwise the click is ignored without showing the
    ''' dialog.
    ''' </summary>
    Private Sub playerPicAllLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerPicAllLoad.Click
        Try
            If ViewReprod1.CheckState = CheckState.Checked Then
                ' Title and Filter are set again on every click because the Cancel branch calls
                ' Reset, which restores the dialog's default settings.
                OpenFileDialog1.Title = "Pelnelia"
                OpenFileDialog1.Filter = "All Files |*.*"

                If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    OpenFileDialog1.Reset()
                Else
                    ' Each call loads the file separately, so every group owns its own Image.
                    ' Disposing one group's old image later cannot affect another group. If a load
                    ' throws, for example on a file that is not an image, the remaining groups
                    ' keep their old backgrounds.
                    SetGroupBackground(PlayerGroup1, OpenFileDialog1.FileName)
                    SetGroupBackground(PlayerGroup2, OpenFileDialog1.FileName)
                    SetGroupBackground(PlayerGroup3, OpenFileDialog1.FileName)
                    SetGroupBackground(PlayerGroup4, OpenFileDialog1.FileName)
                    SetGroupBackground(PlayerGroup5, OpenFileDialog1.FileName)
                    SetGroupBackground(PlayerGroup6, OpenFileDialog1.FileName)
                    SetGroupBackground(PlayerGroup7, OpenFileDialog1.FileName)
                    SetGroupBackground(PlayerGroup8, OpenFileDialog1.FileName)
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Replaces a control's background with an image loaded from fileName and releases the previous
    ''' one. Exceptions from loading are not caught here; they reach the caller.
    ''' </summary>
    Friend Sub SetGroupBackground(ByVal group As Control, ByVal fileName As String)
        ' The old image is held first so it can be disposed only after the new one loads
        ' successfully. A failed load leaves the current background in place.
        Dim oldImage As Image = group.BackgroundImage
        ' Image.FromFile keeps the file open for as long as the image lives. Disposing the
        ' replaced image below releases the earlier file.
        group.BackgroundImage = System.Drawing.Image.FromFile(fileName)
        If oldImage IsNot Nothing Then oldImage.Dispose()
    End Sub

    ''' <summary>
    ''' Shows the eight secondary forms in a fixed order. One Try surrounds all the calls, so an
    ''' exception on any form skips every form after it.
    ''' </summary>
    Private Sub PicturesPopoutTransp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureVideoFrames.Click
        Try
            CreatePic16.Show()
            CreatePic15.Show()
            CreatePic14.Show()
            CreatePic13.Show()
            CreatePic12.Show()
            CreatePic11.Show()
            PLAYLISTCOLOR.Show()
            CreatePic9.Show()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Closes the same eight forms that PictureVideoFrames opens. As there, an exception on one
    ''' form stops the closes that follow it.
    ''' </summary>
    Private Sub PicturesPopoutTranspOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureVideoFramesOff.Click
        Try
            CreatePic16.Close()
            CreatePic15.Close()
            CreatePic14.Close()
            CreatePic13.Close()
            CreatePic12.Close()
            CreatePic11.Close()
            PLAYLISTCOLOR.Close()
            CreatePic9.Close()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' VideoScreen1 drives CreatePic9. Unlike the other seven screens, checking it only undocks and
    ''' hides the picture box; no player is docked or shown here.
    ''' </summary>
    Private Sub VideoScreen1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VideoScreen1.CheckedChanged
        Try
            If VideoScreen1.CheckState = CheckState.Checked Then


                ' The form is shown only if hidden, so checking the box opens the window when
                ' needed. Unchecking never hides it.
                If CreatePic9.Visible = False Then CreatePic9.Show()
                CreatePic9.CreatePictureBox1.Dock = DockStyle.None
                CreatePic9.CreatePictureBox1.Visible = False


            Else
                ' Unchecking restores the picture box to fill the form.
                CreatePic9.CreatePictureBox1.Dock = DockStyle.Fill
                CreatePic9.CreatePictureBox1.Visible = True

            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' VideoScreen2 drives PLAYLISTCOLOR. Checked shows the player filling the form; unchecked
    ''' shows the picture box instead.
    ''' </summary>
    Private Sub VideoScreen2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VideoScreen2.CheckedChanged
        Try
            If VideoScreen2.CheckState = CheckState.Checked Then


                If PLAYLISTCOLOR.Visible = False Then PLAYLISTCOLOR.Show()
                ' The picture box gives up Fill before the player takes it, so only one control
                ' fills the form at a time.
                PLAYLISTCOLOR.CreatePictureBox1.Dock = DockStyle.None
                PLAYLISTCOLOR.AxWindowsMediaPlayer1.Dock = DockStyle.Fill
                PLAYLISTCOLOR.AxWindowsMediaPlayer1.Visible = True
                PLAYLISTCOLOR.CreatePictureBox1.Visible = False
            Else
                ' The reverse swap follows the same order: the picture box fills first, then the
                ' player is undocked and hidden.
                PLAYLISTCOLOR.CreatePictureBox1.Dock = DockStyle.Fill
                PLAYLISTCOLOR.AxWindowsMediaPlayer1.Dock = DockStyle.None
                PLAYLISTCOLOR.AxWindowsMediaPlayer1.Visible = False
                PLAYLISTCOLOR.CreatePictureBox1.Visible = True

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' VideoScreen3 to VideoScreen7 repeat the PLAYLISTCOLOR swap for CreatePic11 to CreatePic15 in
    ''' turn.
    ''' </summary>
    Private Sub VideoScreen3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VideoScreen3.CheckedChanged
        Try
            If VideoScreen3.CheckState = CheckState.Checked Then


                If CreatePic11.Visible = False Then CreatePic11.Show()
                CreatePic11.CreatePictureBox1.Dock = DockStyle.None
                CreatePic11.AxWindowsMediaPlayer1.Dock = DockStyle.Fill
                CreatePic11.AxWindowsMediaPlayer1.Visible = True
                CreatePic11.CreatePictureBox1.Visible = False
            Else
                CreatePic11.CreatePictureBox1.Dock = DockStyle.Fill
                CreatePic11.AxWindowsMediaPlayer1.Dock = DockStyle.None
                CreatePic11.AxWindowsMediaPlayer1.Visible = False
                CreatePic11.CreatePictureBox1.Visible = True

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub VideoScreen4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VideoScreen4.CheckedChanged
        Try
            If VideoScreen4.CheckState = CheckState.Checked Then


                If CreatePic12.Visible = False Then CreatePic12.Show()
                CreatePic12.CreatePictureBox1.Dock = DockStyle.None
                CreatePic12.AxWindowsMediaPlayer1.Dock = DockStyle.Fill
                CreatePic12.AxWindowsMediaPlayer1.Visible = True
                CreatePic12.CreatePictureBox1.Visible = False
            Else
                CreatePic12.CreatePictureBox1.Dock = DockStyle.Fill
                CreatePic12.AxWindowsMediaPlayer1.Dock = DockStyle.None
                CreatePic12.AxWindowsMediaPlayer1.Visible = False
                CreatePic12.CreatePictureBox1.Visible = True

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub VideoScreen5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VideoScreen5.CheckedChanged
        Try
            If VideoScreen5.CheckState = CheckState.Checked Then


                If CreatePic13.Visible = False Then CreatePic13.Show()
                CreatePic13.CreatePictureBox1.Dock = DockStyle.None
                CreatePic13.AxWindowsMediaPlayer1.Dock = DockStyle.Fill
                CreatePic13.AxWindowsMediaPlayer1.Visible = True
                CreatePic13.CreatePictureBox1.Visible = False
            Else
                CreatePic13.CreatePictureBox1.Dock = DockStyle.Fill
                CreatePic13.AxWindowsMediaPlayer1.Dock = DockStyle.None
                CreatePic13.AxWindowsMediaPlayer1.Visible = False
                CreatePic13.CreatePictureBox1.Visible = True

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub VideoScreen6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VideoScreen6.CheckedChanged
        Try
            If VideoScreen6.CheckState = CheckState.Checked Then


                If CreatePic14.Visible = False Then CreatePic14.Show()
                CreatePic14.CreatePictureBox1.Dock = DockStyle.None
                CreatePic14.AxWindowsMediaPlayer1.Dock = DockStyle.Fill
                CreatePic14.AxWindowsMediaPlayer1.Visible = True
                CreatePic14.CreatePictureBox1.Visible = False
            Else
                CreatePic14.CreatePictureBox1.Dock = DockStyle.Fill
                CreatePic14.AxWindowsMediaPlayer1.Dock = DockStyle.None
                CreatePic14.AxWindowsMediaPlayer1.Visible = False
                CreatePic14.CreatePictureBox1.Visible = True

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub VideoScreen7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VideoScreen7.CheckedChanged
        Try
            If VideoScreen7.CheckState = CheckState.Checked Then


                If CreatePic15.Visible = False Then CreatePic15.Show()
                CreatePic15.CreatePictureBox1.Dock = DockStyle.None
                CreatePic15.AxWindowsMediaPlayer1.Dock = DockStyle.Fill
                CreatePic15.AxWindowsMediaPlayer1.Visible = True
                CreatePic15.CreatePictureBox1.Visible = False
            Else
                CreatePic15.CreatePictureBox1.Dock = DockStyle.Fill
                CreatePic15.AxWindowsMediaPlayer1.Dock = DockStyle.None
                CreatePic15.AxWindowsMediaPlayer1.Visible = False
                CreatePic15.CreatePictureBox1.Visible = True

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' VideoScreen8 drives CreatePic16, but the control it swaps in is that form's cmplayer1 rather
    ''' than an AxWindowsMediaPlayer1.
    ''' </summary>
    Private Sub VideoScreen8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VideoScreen8.CheckedChanged
        Try
            If VideoScreen8.CheckState = CheckState.Checked Then


                If CreatePic16.Visible = False Then CreatePic16.Show()
                CreatePic16.CreatePictureBox1.Dock = DockStyle.None
                CreatePic16.cmplayer1.Dock = DockStyle.Fill
                CreatePic16.cmplayer1.Visible = True
                CreatePic16.CreatePictureBox1.Visible = False
            Else
                CreatePic16.CreatePictureBox1.Dock = DockStyle.Fill
                CreatePic16.cmplayer1.Dock = DockStyle.None
                CreatePic16.cmplayer1.Visible = False
                CreatePic16.CreatePictureBox1.Visible = True

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Drives all eight VideoScreen checkboxes to match ViewAll, so their CheckedChanged handlers
    ''' do the actual swaps. A box that already has the target state raises no CheckedChanged, and
    ''' its handler does not run again.
    ''' </summary>
    Private Sub ViewAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewAll.CheckedChanged
        Try
            If ViewAll.CheckState = CheckState.Checked Then

                ' The boxes are set in order from 1 to 8. An exception escaping one box's handler
                ' would stop the rest, but each handler catches its own errors.
                VideoScreen1.CheckState = Windows.Forms.CheckState.Checked
                VideoScreen2.CheckState = Windows.Forms.CheckState.Checked
                VideoScreen3.CheckState = Windows.Forms.CheckState.Checked
                VideoScreen4.CheckState = Windows.Forms.CheckState.Checked
                VideoScreen5.CheckState = Windows.Forms.CheckState.Checked
                VideoScreen6.CheckState = Windows.Forms.CheckState.Checked
                VideoScreen7.CheckState = Windows.Forms.CheckState.Checked
                VideoScreen8.CheckState = Windows.Forms.CheckState.Checked

            Else
                ' Unchecking ViewAll unchecks every screen, which restores the picture boxes. The
                ' secondary forms remain open.
                VideoScreen1.CheckState = Windows.Forms.CheckState.Unchecked
                VideoScreen2.CheckState = Windows.Forms.CheckState.Unchecked
                VideoScreen3.CheckState = Windows.Forms.CheckState.Unchecked
                VideoScreen4.CheckState = Windows.Forms.CheckState.Unchecked
                VideoScreen5.CheckState = Windows.Forms.CheckState.Unchecked
                VideoScreen6.CheckState = Windows.Forms.CheckState.Unchecked
                VideoScreen7.CheckState = Windows.Forms.CheckState.Unchecked
                VideoScreen8.CheckState = Windows.Forms.CheckState.Unchecked

            End If

        Catch ex As Exception

        End Try

    End Sub
End Class

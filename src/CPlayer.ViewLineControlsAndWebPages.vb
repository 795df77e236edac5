' Click and timer handlers on the CPlayer form drive its layout and look. One set switches which
' of eight player lines is on screen, and another hides the web, picture and list controls.
' Another applies or removes a see-through colour theme on this form and on the Player1, Player2,
' PlayerControl and Menu forms. Timer25 fades the first player's volume to zero in steps. Option
' Compare Text makes every string "=" below case-insensitive, so the "Active" setting test also
' matches "active" or "ACTIVE". Nearly every handler swallows exceptions in an empty Catch, so a
' failing step stops the remaining steps without any message.
Option Compare Text

Imports System.Text.Encoding
Imports WMPLib
Imports AxWMPLib
Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates
Imports System.Net.Security
Imports System.Media
Imports System.Media.SoundPlayer
Imports Microsoft
Imports System.Drawing.Imaging
Imports AxAcroPDFLib
Imports AxSHDocVw


Partial Public Class CPlayer
    Inherits Form

    ''' <summary>
    ''' Runs when GotoWebPage3 is clicked. If ConfPlayView2 is "Active" it calls weboffset2,
    ''' otherwise WebOff. Whether or not webdjbrow3 holds a value, it then enables ViewWebBrw3,
    ''' disables GotoWebPage3 and hides cmplayer3, so the saved setting does not change the end
    ''' state.
    ''' </summary>
    Public Sub GotoWebPage3_Click(sender As Object, e As EventArgs) Handles GotoWebPage3.Click

        ' If weboffset2 or WebOff throws, the button and player changes below are skipped and the
        ' Catch discards the error.
        Try
            If My.Settings.ConfPlayView2 = "Active" Then
                weboffset2()
                ' Comparing a String to Nothing with "=" treats Nothing as an empty string, so
                ' this is True for both an unset and an empty setting.
                If My.Settings.webdjbrow3 = Nothing Then
                    ViewWebBrw3.Enabled = True
                    GotoWebPage3.Enabled = False
                Else
                    ViewWebBrw3.Enabled = True
                    GotoWebPage3.Enabled = False
                End If
                cmplayer3.Visible = False
            Else
                WebOff()
                If My.Settings.webdjbrow3 = Nothing Then
                    ViewWebBrw3.Enabled = True
                    GotoWebPage3.Enabled = False
                Else
                    ViewWebBrw3.Enabled = True
                    GotoWebPage3.Enabled = False
                End If
                cmplayer3.Visible = False
            End If
        Catch
        End Try

    End Sub

  
    ''' <summary>
    ''' Despite its name, this handles GotoWebPage6. It follows the same pattern as
    ''' GotoWebPage3_Click with weboffset3, webdjbrow6, ViewWebBrw6 and cmplayer6: ViewWebBrw6 ends
    ''' up enabled, GotoWebPage6 disabled and cmplayer6 hidden in every branch.
    ''' </summary>
    Public Sub GotoWebPage5_Click(sender As Object, e As EventArgs) Handles GotoWebPage6.Click

        Try
            If My.Settings.ConfPlayView2 = "Active" Then
                weboffset3()
                If My.Settings.webdjbrow6 = Nothing Then
                    ViewWebBrw6.Enabled = True
                    GotoWebPage6.Enabled = False
                Else
                    ViewWebBrw6.Enabled = True
                    GotoWebPage6.Enabled = False
                End If
                cmplayer6.Visible = False
            Else
                WebOff()
                If My.Settings.webdjbrow6 = Nothing Then
                    ViewWebBrw6.Enabled = True
                    GotoWebPage6.Enabled = False
                Else
                    ViewWebBrw6.Enabled = True
                    GotoWebPage6.Enabled = False
                End If
                cmplayer6.Visible = False
            End If
        Catch
        End Try
       
    End Sub

    ''' <summary>
    ''' Handles GotoWebPage7. It calls weboff4 in "Active" mode or WebOff otherwise, then always
    ''' enables ViewWebBrw7, disables GotoWebPage7 and hides cmplayer7.
    ''' </summary>
    Public Sub GotoWebPage6_Click(sender As Object, e As EventArgs) Handles GotoWebPage7.Click

        Try
            If My.Settings.ConfPlayView2 = "Active" Then
                weboff4()
                If My.Settings.webdjbrow7 = Nothing Then
                    ViewWebBrw7.Enabled = True
                    GotoWebPage7.Enabled = False
                Else
                    ViewWebBrw7.Enabled = True
                    GotoWebPage7.Enabled = False
                End If
                cmplayer7.Visible = False
            Else
                WebOff()
                If My.Settings.webdjbrow7 = Nothing Then
                    ViewWebBrw7.Enabled = True
                    GotoWebPage7.Enabled = False
                Else
                    ViewWebBrw7.Enabled = True
                    GotoWebPage7.Enabled = False
                End If
                cmplayer7.Visible = False
            End If
        Catch
        End Try
      
    End Sub
    Public Sub viewlinecontrolB_Click(sender As Object, e As EventArgs) Handles viewlinecontrolB.Click

        ' This is the only line-switch handler wrapped in Try, so an exception here is swallowed,
        ' while the same exception in the C to H handlers reaches the caller.
        Try
            ' A group is hidden by shrinking it to zero size rather than by setting Visible, so
            ' its child controls keep their own Visible values.
            PlayerGroup1.Size = New Size(0, 0)
            PlayerGroup2.Size = New Size(217, 195)
            PlayerGroup3.Size = New Size(0, 0)
            PlayerGroup4.Size = New Size(0, 0)
            PlayerGroup5.Size = New Size(0, 0)
            PlayerGroup6.Size = New Size(0, 0)
            PlayerGroup7.Size = New Size(0, 0)
            PlayerGroup8.Size = New Size(0, 0)
            cmplayer1.Visible = False
            cmplayer2.Visible = True
            cmplayer3.Visible = False
            cmplayer4.Visible = False
            cmplayer5.Visible = False
            cmplayer6.Visible = False
            cmplayer7.Visible = False
            cmplayer8.Visible = False

            ChordsDJList1.Visible = False
            ChordsDJList2.Visible = True
            ChordsDJList3.Visible = False
            ChordsDJList4.Visible = False
            ChordsDJList5.Visible = False
            ChordsDJList6.Visible = False
            ChordsDJList7.Visible = False
            ChordsDJList8.Visible = False

        Catch
        End Try

    End Sub

    Public Sub viewlinecontrolC_Click(sender As Object, e As EventArgs) Handles viewlinecontrolC.Click

        PlayerGroup1.Size = New Size(0, 0)
        PlayerGroup2.Size = New Size(0, 0)
        PlayerGroup3.Size = New Size(217, 195)
        PlayerGroup4.Size = New Size(0, 0)
        PlayerGroup5.Size = New Size(0, 0)
        PlayerGroup6.Size = New Size(0, 0)
        PlayerGroup7.Size = New Size(0, 0)
        PlayerGroup8.Size = New Size(0, 0)
        cmplayer1.Visible = False
        cmplayer2.Visible = False
        cmplayer3.Visible = True
        cmplayer4.Visible = False
        cmplayer5.Visible = False
        cmplayer6.Visible = False
        cmplayer7.Visible = False
        cmplayer8.Visible = False

        ChordsDJList1.Visible = False
        ChordsDJList2.Visible = False
        ChordsDJList3.Visible = True
        ChordsDJList4.Visible = False
        ChordsDJList5.Visible = False
        ChordsDJList6.Visible = False
        ChordsDJList7.Visible = False
        ChordsDJList8.Visible = False

    End Sub

    Public Sub viewlinecontrolD_Click(sender As Object, e As EventArgs) Handles viewlinecontrolD.Click
        PlayerGroup1.Size = New Size(0, 0)
        PlayerGroup2.Size = New Size(0, 0)
        PlayerGroup3.Size = New Size(0, 0)
        PlayerGroup4.Size = New Size(217, 195)
        PlayerGroup5.Size = New Size(0, 0)
        PlayerGroup6.Size = New Size(0, 0)
        PlayerGroup7.Size = New Size(0, 0)
        PlayerGroup8.Size = New Size(0, 0)
        cmplayer1.Visible = False
        cmplayer2.Visible = False
        cmplayer3.Visible = False
        cmplayer4.Visible = True
        cmplayer5.Visible = False
        cmplayer6.Visible = False
        cmplayer7.Visible = False
        cmplayer8.Visible = False

        ChordsDJList1.Visible = False
        ChordsDJList2.Visible = False
        ChordsDJList3.Visible = False
        ChordsDJList4.Visible = True
        ChordsDJList5.Visible = False
        ChordsDJList6.Visible = False
        ChordsDJList7.Visible = False
        ChordsDJList8.Visible = False

    End Sub

    Public Sub viewlinecontrolE_Click(sender As Object, e As EventArgs) Handles viewlinecontrolE.Click

        PlayerGroup1.Size = New Size(0, 0)
        PlayerGroup2.Size = New Size(0, 0)
        PlayerGroup3.Size = New Size(0, 0)
        PlayerGroup4.Size = New Size(0, 0)
        PlayerGroup5.Size = New Size(217, 195)
        PlayerGroup6.Size = New Size(0, 0)
        PlayerGroup7.Size = New Size(0, 0)
        PlayerGroup8.Size = New Size(0, 0)
        cmplayer1.Visible = False
        cmplayer2.Visible = False
        cmplayer3.Visible = False
        cmplayer4.Visible = False
        cmplayer5.Visible = True
        cmplayer6.Visible = False
        cmplayer7.Visible = False
        cmplayer8.Visible = False

        ChordsDJList1.Visible = False
        ChordsDJList2.Visible = False
        ChordsDJList3.Visible = False
        ChordsDJList4.Visible = False
        ChordsDJList5.Visible = True
        ChordsDJList6.Visible = False
        ChordsDJList7.Visible = False
        ChordsDJList8.Visible = False

    End Sub

    Public Sub viewlinecontrolF_Click(sender As Object, e As EventArgs) Handles viewlinecontrolF.Click

        PlayerGroup1.Size = New Size(0, 0)
        PlayerGroup2.Size = New Size(0, 0)
        PlayerGroup3.Size = New Size(0, 0)
        PlayerGroup4.Size = New Size(0, 0)
        PlayerGroup5.Size = New Size(0, 0)
        PlayerGroup6.Size = New Size(217, 195)
        PlayerGroup7.Size = New Size(0, 0)
        PlayerGroup8.Size = New Size(0, 0)
        cmplayer1.Visible = False
        cmplayer2.Visible = False
        cmplayer3.Visible = False
        cmplayer4.Visible = False
        cmplayer5.Visible = False
        cmplayer6.Visible = True
        cmplayer7.Visible = False
        cmplayer8.Visible = False

        ChordsDJList1.Visible = False
        ChordsDJList2.Visible = False
        ChordsDJList3.Visible = False
        ChordsDJList4.Visible = False
        ChordsDJList5.Visible = False
        ChordsDJList6.Visible = True
        ChordsDJList7.Visible = False
        ChordsDJList8.Visible = False

    End Sub

    Public Sub viewlineWebP4_Click(sender As Object, e As EventArgs) Handles viewlinecontrolG.Click

        PlayerGroup1.Size = New Size(0, 0)
        PlayerGroup2.Size = New Size(0, 0)
        PlayerGroup3.Size = New Size(0, 0)
        PlayerGroup4.Size = New Size(0, 0)
        PlayerGroup5.Size = New Size(0, 0)
        PlayerGroup6.Size = New Size(0, 0)
        PlayerGroup7.Size = New Size(217, 195)
        PlayerGroup8.Size = New Size(0, 0)
        cmplayer1.Visible = False
        cmplayer2.Visible = False
        cmplayer3.Visible = False
        cmplayer4.Visible = False
        cmplayer5.Visible = False
        cmplayer6.Visible = False
        cmplayer7.Visible = True
        cmplayer8.Visible = False

        ChordsDJList1.Visible = False
        ChordsDJList2.Visible = False
        ChordsDJList3.Visible = False
        ChordsDJList4.Visible = False
        ChordsDJList5.Visible = False
        ChordsDJList6.Visible = False
        ChordsDJList7.Visible = True
        ChordsDJList8.Visible = False

    End Sub

    Public Sub viewlineWebP8_Click(sender As Object, e As EventArgs) Handles viewlinecontrolH.Click

        PlayerGroup1.Size = New Size(0, 0)
        PlayerGroup2.Size = New Size(0, 0)
        PlayerGroup3.Size = New Size(0, 0)
        PlayerGroup4.Size = New Size(0, 0)
        PlayerGroup5.Size = New Size(0, 0)
        PlayerGroup6.Size = New Size(0, 0)
        PlayerGroup7.Size = New Size(0, 0)
        PlayerGroup8.Size = New Size(217, 195)
        cmplayer1.Visible = False
        cmplayer2.Visible = False
        cmplayer3.Visible = False
        cmplayer4.Visible = False
        cmplayer5.Visible = False
        cmplayer6.Visible = False
        cmplayer7.Visible = False
        cmplayer8.Visible = True

        ChordsDJList1.Visible = False
        ChordsDJList2.Visible = False
        ChordsDJList3.Visible = False
        ChordsDJList4.Visible = False
        ChordsDJList5.Visible = False
        ChordsDJList6.Visible = False
        ChordsDJList7.Visible = False
        ChordsDJList8.Visible = True

    End Sub

    ''' <summary>
    ''' Hides all eight DjPicbox picture boxes. None of the other handlers in this class touches
    ''' their Visible property.
    ''' </summary>
    Public Sub PicContrlsIcon_Click(sender As Object, e As EventArgs) Handles PicContrlsIcon.Click

        Try
            DjPicbox1.Visible = False
            DjPicbox2.Visible = False
            DjPicbox3.Visible = False
            DjPicbox4.Visible = False
            DjPicbox5.Visible = False
            DjPicbox6.Visible = False
            DjPicbox7.Visible = False
            DjPicbox8.Visible = False
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Gives the form a resizable border again. It is the counterpart of the VolumeOffAll handler
    ''' below, and the TransOn theme also removes the border.
    ''' </summary>
    Public Sub VolumeAll_Click(sender As Object, e As EventArgs) Handles VolumeAll.Click
        Try
            Me.FormBorderStyle = FormBorderStyle.Sizable
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Handles VolumeOffAll and removes the form border and title bar, leaving the form without a
    ''' caption to drag or resize by.
    ''' </summary>
    Public Sub PictureBox2_Click_2(sender As Object, e As EventArgs) Handles VolumeOffAll.Click
        Try
            Me.FormBorderStyle = FormBorderStyle.None
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Handles TransOn and applies the see-through theme. The colour picked in ColorDialog1 becomes
    ''' the form's TransparencyKey and the BackColor of the form, the panels, the picture boxes and
    ''' the other forms. Every form-area pixel of that exact colour is then drawn as a hole.
    ''' </summary>
    Public Sub PauseAll_Click(sender As Object, e As EventArgs) Handles TransOn.Click
        Try
            Me.AllowTransparency = True
            ' On Cancel, Reset returns the dialog's Color to its default of Black. The code after
            ' the If still runs, so a cancelled dialog makes black the transparent colour.
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
            Else
                Me.BackColor = ColorDialog1.Color
                MainPictureChordM.BackColor = ColorDialog1.Color
                MainPictureChordM.BackgroundImage = Nothing
            End If
            ' BackColor is set to this same colour below, so the bare form background turns
            ' see-through. For example, picking magenta gives magenta back and key, and only the
            ' controls with their own images or colours remain visible.
            Me.TransparencyKey = ColorDialog1.Color

            'Main Form Clear
            Me.BackColor = ColorDialog1.Color
            ' The background image is cleared because image pixels do not match the key and would
            ' otherwise cover the transparent area.
            Me.BackgroundImage = Nothing
            ' The border is removed as well, since the key colour only makes the client area
            ' transparent.
            Me.FormBorderStyle = FormBorderStyle.None

            'MainChordsControl
            MainPictureChordM.BorderStyle = BorderStyle.None
            ' Borders are dropped so that no frame lines are left floating around the now
            ' invisible backgrounds.
            DjPicbox1.BorderStyle = BorderStyle.None
            DjPicbox2.BorderStyle = BorderStyle.None
            DjPicbox3.BorderStyle = BorderStyle.None
            DjPicbox4.BorderStyle = BorderStyle.None
            DjPicbox5.BorderStyle = BorderStyle.None
            DjPicbox6.BorderStyle = BorderStyle.None
            DjPicbox7.BorderStyle = BorderStyle.None
            DjPicbox8.BorderStyle = BorderStyle.None
            ChordsDJList1.BorderStyle = BorderStyle.None
            ChordsDJList2.BorderStyle = BorderStyle.None
            ChordsDJList3.BorderStyle = BorderStyle.None
            ChordsDJList4.BorderStyle = BorderStyle.None
            ChordsDJList5.BorderStyle = BorderStyle.None
            ChordsDJList6.BorderStyle = BorderStyle.None
            ChordsDJList7.BorderStyle = BorderStyle.None
            ChordsDJList8.BorderStyle = BorderStyle.None

           
            ' The panel gets the key colour but also a background image, so only the parts of the
            ' panel the image does not cover show through.
            Me.DesignSoundPanel.BackColor = ColorDialog1.Color
            Me.DesignSoundPanel.BackgroundImage = My.Resources.bgroundBlack


            ' These forms get the key colour and AllowTransparency, but no TransparencyKey is set
            ' on them here, so they change colour without becoming see-through.
            My.Forms.Player1.BackColor = ColorDialog1.Color
            My.Forms.Player1.AllowTransparency = True
            My.Forms.Player2.BackColor = ColorDialog1.Color
            My.Forms.Player2.AllowTransparency = True
            PlayerControl.BackColor = ColorDialog1.Color
            PlayerControl.AllowTransparency = True
            Me.GlobalfunctionsPanel.BackColor = ColorDialog1.Color
            Me.PlayYourNamePanel.BackColor = ColorDialog1.Color
            Me.PlayYourNAssigSndsPanel.BackColor = ColorDialog1.Color
            Me.PictureHoverPanel.BackColor = ColorDialog1.Color
            Me.WebAndPicturesPanel.BackColor = ColorDialog1.Color
            Me.SongFunctionPanel.BackColor = ColorDialog1.Color
            Me.LocationFuntionsPanel.BackColor = ColorDialog1.Color
            Me.LocationFuntionsPanel.BackgroundImage = My.Resources.bgroundBlack

            DjPicbox1.BackColor = ColorDialog1.Color
            DjPicbox2.BackColor = ColorDialog1.Color
            DjPicbox3.BackColor = ColorDialog1.Color
            DjPicbox4.BackColor = ColorDialog1.Color
            DjPicbox5.BackColor = ColorDialog1.Color
            DjPicbox6.BackColor = ColorDialog1.Color
            DjPicbox7.BackColor = ColorDialog1.Color
            DjPicbox8.BackColor = ColorDialog1.Color
            ' The Menu form only takes the colour; its transparency settings are left unchanged.
            My.Forms.Menu.BackColor = ColorDialog1.Color

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Handles TransOff and restores the opaque black look: borders come back, the panels and
    ''' player forms turn black, and transparency is switched off. FormBorderStyle and the
    ''' LocationFuntionsPanel background image are not reset here; VolumeAll restores the border.
    ''' </summary>
    Public Sub UnPauseAll_Click(sender As Object, e As EventArgs) Handles TransOff.Click
        Try
            Me.AllowTransparency = False
            ' MainPictureChordM is shown again. Its background image, cleared by TransOn, is not
            ' put back.
            MainPictureChordM.Visible = True

            ' The background image goes back onto the form so the area that had the key colour is
            ' covered again.
            Me.BackgroundImage = My.Resources.bgroundBlack
            MainPictureChordM.BorderStyle = BorderStyle.FixedSingle

            DjPicbox1.BorderStyle = BorderStyle.Fixed3D
            DjPicbox2.BorderStyle = BorderStyle.Fixed3D
            DjPicbox3.BorderStyle = BorderStyle.Fixed3D
            DjPicbox4.BorderStyle = BorderStyle.Fixed3D
            DjPicbox5.BorderStyle = BorderStyle.Fixed3D
            DjPicbox6.BorderStyle = BorderStyle.Fixed3D
            DjPicbox7.BorderStyle = BorderStyle.Fixed3D
            DjPicbox8.BorderStyle = BorderStyle.Fixed3D
            ChordsDJList1.BorderStyle = BorderStyle.FixedSingle
            ChordsDJList2.BorderStyle = BorderStyle.FixedSingle
            ChordsDJList3.BorderStyle = BorderStyle.FixedSingle
            ChordsDJList4.BorderStyle = BorderStyle.FixedSingle
            ChordsDJList5.BorderStyle = BorderStyle.FixedSingle
            ChordsDJList6.BorderStyle = BorderStyle.FixedSingle
            ChordsDJList7.BorderStyle = BorderStyle.FixedSingle
            ChordsDJList8.BorderStyle = BorderStyle.FixedSingle

            My.Forms.Player1.BackColor = Color.Black
            My.Forms.Player1.AllowTransparency = False
            My.Forms.Player2.BackColor = Color.Black
            My.Forms.Player2.AllowTransparency = False
            PlayerControl.BackColor = Color.Black
            PlayerControl.AllowTransparency = False
            Me.DesignSoundPanel.BackColor = Color.Black
            Me.GlobalfunctionsPanel.BackColor = Color.Black
            Me.PlayYourNamePanel.BackColor = Color.Black
            Me.PlayYourNAssigSndsPanel.BackColor = Color.Black
            Me.PictureHoverPanel.BackColor = Color.Black
            Me.WebAndPicturesPanel.BackColor = Color.Black
            Me.SongFunctionPanel.BackColor = Color.Black
            Me.LocationFuntionsPanel.BackColor = Color.Black

            ' Assigning Nothing gives Color.Empty, which makes each picture box take its parent's
            ' back colour instead of keeping the TransOn colour.
            DjPicbox1.BackColor = Nothing
            DjPicbox2.BackColor = Nothing
            DjPicbox3.BackColor = Nothing
            DjPicbox4.BackColor = Nothing
            DjPicbox5.BackColor = Nothing
            DjPicbox6.BackColor = Nothing
            DjPicbox7.BackColor = Nothing
            DjPicbox8.BackColor = Nothing

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Handles CloseAllPlysApps and hides all eight chord lists. Player groups and cmplayer
    ''' controls keep their current size and visibility.
    ''' </summary>
    Public Sub PictureBox2_Click_3(sender As Object, e As EventArgs) Handles CloseAllPlysApps.Click
        Try

            ChordsDJList1.Visible = False
            ChordsDJList2.Visible = False
            ChordsDJList3.Visible = False
            ChordsDJList4.Visible = False
            ChordsDJList5.Visible = False
            ChordsDJList6.Visible = False
            ChordsDJList7.Visible = False
            ChordsDJList8.Visible = False

        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Each tick lowers CreatePic15.TrackBar1 by 5, copies it to cmplayer1's volume and mirrors it
    ''' on Player1 when that form is shown. For example, a value of 23 goes 18, 13, 8, 3, 0 over
    ''' five ticks, and then the timer stops.
    ''' </summary>
    Public Sub Timer25_Tick(sender As Object, e As EventArgs) Handles Timer25.Tick

        Try
            ' Interval serves as both the tick period in milliseconds and the step size below, so
            ' changing this number changes both the speed and the size of each step.
            Timer25.Interval = 5
            ' Math.Max keeps the value from going below zero, so the last step may be smaller than
            ' 5, as with 3 going to 0.
            CreatePic15.TrackBar1.Value = Math.Max(0, CreatePic15.TrackBar1.Value - Timer25.Interval)
            cmplayer1.settings.volume = (CreatePic15.TrackBar1.Value)
            If My.Forms.Player1.Visible = True Then
                My.Forms.Player1.MainTrackBar.Value = CreatePic15.TrackBar1.Value
                ' The label shows one less than the trackbar value: a value of 45 reads "44%", and
                ' a value of 0 reads "-1%".
                My.Forms.Player1.LabelOpacity.Text = My.Forms.Player1.MainTrackBar.Value - 1 & "%"

            End If
            ' Stopping at zero ends the fade. If the trackbar is already 0 when the timer starts,
            ' the first tick only reassigns 0 and stops it.
            If CreatePic15.TrackBar1.Value <= 0 Then
                Timer25.Stop()
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Handles volumeminzer1 and starts the fade-out. Clicking again while it runs does not restart
    ''' or speed up the timer.
    ''' </summary>
    Public Sub PictureBox3_Click_1(sender As Object, e As EventArgs) Handles volumeminzer1.Click
        Try
            Timer25.Start()
        Catch
        End Try
    End Sub


End Class

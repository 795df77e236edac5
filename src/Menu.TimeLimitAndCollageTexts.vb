' Runs a one-second time limit for collage sessions and the menu options that launch and tune
' them. Timer2 is started only by the two automated collage handlers, and only when
' SelectionsTiming is checked. Each tick adds to tval until the seconds in SelTimeInput have
' passed; it then minimizes the collage windows, resets the first CPlayer player and stops itself.
' The collage handlers make their option exclusive, ask for confirmation, fade and minimize the
' menu, lock some menu choices, set the captions and open CPlayer minimized. The other handlers
' style eight text labels through one shared FontDialog1 and ColorDialog1, copy two checkboxes
' onto CPlayer and hide CPlayer's on-screen controls. Each handler catches every exception and
' ignores it.
Option Compare Text
Imports System
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Security
Imports System.Security.Permissions
Imports System.Xml.XPath
Imports System.Xml.Serialization
Imports System.Runtime.Serialization.Formatters.Binary
Imports WMPLib
Imports AxWMPLib
Imports AxSHDocVw
Imports System.Drawing.Printing
Imports microsoft.visualbasic.FileIO


Partial Public Class Menu
    Inherits Form
#Region "My Global"

#End Region
#Region "Time limitter"
    'Time limiter
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Any exception, such as one from a non-numeric time limit, ends the tick silently. Timer2
        ' keeps running, so the next tick tries again.
        Try
            ' Setting the interval on each tick means that, after the first tick, the timer fires
            ' once a second whatever its designer interval. tval therefore counts elapsed
            ' milliseconds in steps of 1000.
            Timer2.Interval = 1000
            tval += 1000
            ' The label shows whole seconds; for example, a tval of 5000 shows 5.
            TimeLB.Text = (tval / 1000)
            ' The input text is converted to a number and scaled to milliseconds. For example,
            ' "30" is reached on the thirtieth tick, when tval is 30000. A value of zero or below
            ' ends the session on the first tick. Empty or non-numeric text throws here, so the
            ' limit cannot be reached while the input stays that way, although tval keeps growing.
            If tval >= SelTimeInput.Text * 1000 Then

                ' Screener is maximized only if it is already shown, so a hidden Screener stays
                ' hidden.
                If Screener.Visible = True Then
                    Screener.WindowState = FormWindowState.Maximized
                End If
                ' The collage window, all nine CreatePic windows and RandomCreate are minimized
                ' whether or not they are open.
                collage.WindowState = FormWindowState.Minimized
                CreatePic1.WindowState = FormWindowState.Minimized
                CreatePic2.WindowState = FormWindowState.Minimized
                CreatePic3.WindowState = FormWindowState.Minimized
                CreatePic4.WindowState = FormWindowState.Minimized
                CreatePic5.WindowState = FormWindowState.Minimized
                CreatePic6.WindowState = FormWindowState.Minimized
                CreatePic7.WindowState = FormWindowState.Minimized
                CreatePic8.WindowState = FormWindowState.Minimized
                CreatePic9.WindowState = FormWindowState.Minimized
                RandomCreate.WindowState = FormWindowState.Minimized
                ' Dropping TopMost lets other windows come in front of the maximized Screener.
                Screener.TopMost = False
                ' CreatePic1 was minimized just above, so a visible CreatePic1 always passes the
                ' inner test. It is restored at the size saved in My.Settings.CreateP1 and stays
                ' as the one picture window left on screen.
                If CreatePic1.Visible = True Then
                    If CreatePic1.WindowState = FormWindowState.Minimized Then
                        CreatePic1.Size = My.Settings.CreateP1
                        CreatePic1.WindowState = FormWindowState.Normal
                    End If
                End If
                ' This inner Try means a failure while resetting the player skips only the
                ' remaining player steps. The counter reset and the Timer2.Stop call after it
                ' still run.
                Try
                    CPlayer.Timer25.Start()
                    CPlayer.Timer383.Start()
                    ' The sleep blocks the UI thread for one second, between starting the two
                    ' CPlayer timers and resetting the player-1 controls. The forms do not repaint
                    ' during that second.
                    Threading.Thread.Sleep(1000)
                    ' These steps put player 1 back in its idle state. Only the play selector is
                    ' shown, both pause buttons are hidden, its timers are stopped, the
                    ' placeholder image and a zero progress bar are shown, and the media URL is
                    ' cleared.
                    CPlayer.playselec1.Visible = True
                    CPlayer.Pause1.Visible = False
                    CPlayer.Unpause1.Visible = False
                    CPlayer.Timer1.Stop()
                    CPlayer.Timer7.Stop()
                    CPlayer.PicQuick1.BackgroundImage = My.Resources.photo
                    CPlayer.ProgressBar1.Value = 0
                    CPlayer.cmplayer1.URL = ""
                Catch
                End Try

                ' tval is reset before the timer stops, so the next start counts from zero again.
                tval = 0
                CPlayer.ActivarSelectores1.CheckState = CheckState.Unchecked
                CPlayer.ActivarSelectores2.CheckState = CheckState.Unchecked
                Timer2.Stop()
            End If
        Catch

        End Try
    End Sub
#End Region
#Region "Create a collage w/ texts Options"
    ''' <summary>
    ''' Handles the web collage option. Checking the box clears the other collage and presentation
    ''' boxes, then asks for confirmation before preparing and opening CPlayer. Unchecking the box
    ''' does nothing.
    ''' </summary>
    Private Sub CAOption4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CollageWweb.CheckedChanged
        ' Each assignment that changes a box raises that box's CheckedChanged handler. Like this
        ' one, the CollageWVideo handler below clears the other boxes only while its own box is
        ' checked, so unchecking it here leaves CollageWweb checked.
        Try
            If CollageWweb.CheckState = CheckState.Checked Then
                CollageI.CheckState = CheckState.Unchecked
                CollageII.CheckState = CheckState.Unchecked
                CollageWtext.CheckState = CheckState.Unchecked
                CollageWVideo.CheckState = CheckState.Unchecked
                CollageIII.CheckState = CheckState.Unchecked
                YouCreateCol.CheckState = CheckState.Unchecked
                SelecMusicCol.CheckState = CheckState.Unchecked
                RdomPresentations.CheckState = CheckState.Unchecked
                FilesCollage.CheckState = CheckState.Unchecked

                ' Unlike the video option, this path leaves FadeOutOpt and SelectionsTiming as the
                ' user set them, so a time limit chosen beforehand starts Timer2 below.
                ' The DialogResult is stored in a MsgBoxResult. Comparing it with MsgBoxResult.Yes
                ' works because both enums give Yes the value 6.
                Dim w As MsgBoxResult = MessageBox.Show("This automated option may take several minutes depending on the Pictures or Selections you have on your Computer." & vbCr & vbCr & "Would you like to Continue?" & vbCr & vbCr & "Esta opción automatizada podría tardar unos minutos dependiendo de las Fotografías o Selecciones que tengas en su Computador. " & vbCr & vbCr & "¿Desea Continuar?", "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                ' Answering No leaves this box checked with the other boxes already cleared, and
                ' nothing is launched.
                If w = MsgBoxResult.Yes Then
                    ' The form's opacity drops from 0.9 to 0.1 in nine steps of 50 ms, about 450
                    ' ms in all. Refresh repaints each step by hand, because the sleep blocks the
                    ' message loop.
                    For q As Integer = 90 To 10 Step -10     'Fade OUT b4 showing everything
                        Me.Opacity = q / 100
                        Me.Refresh()
                        Threading.Thread.Sleep(50)
                    Next
                    ' The menu is minimized and the loading screen is shown while CPlayer is
                    ' prepared.
                    Me.WindowState = FormWindowState.Minimized
                    LoadScreen.Show()

                    ' The wizard and player-count choices are disabled. Nothing in this file
                    ' enables them again.
                    DJWizard.Enabled = False
                    oneplayer.Enabled = False
                    twoplayers1.Enabled = False
                    twoplayers2.Enabled = False
                    eightplayers1.Enabled = False
                    eightplayers2.Enabled = False
                    eightplayers3.Enabled = False
                    eightplayers4.Enabled = False




                    ' The lock image and the disabled state together show the media access button
                    ' as unavailable.
                    AccessCMdia.Image = My.Resources.lock
                    AccessCMdia.Enabled = False

                    ' Each caption takes the input laid over it: lsbox takes rstextInp and rsbox takes
                    ' lsTextInp, as DoText and the captions' MouseLeave handlers do. An empty
                    ' lsTextInp makes the first block, and an empty rstextInp the second, set both
                    ' boxes to the loading captions. For example, rstextInp "A" with lsTextInp ""
                    ' ends with lsbox showing "A" and rsbox showing loading text.
                    If lsTextInp.Text <> "" Then
                        rsbox.Text = lsTextInp.Text
                    Else
                        lsbox.Text = "L   O   A   D   I   N   G"
                        rsbox.Text = "C   A   R   G   A   N   D   O"
                    End If

                    ' Both captions are given a fixed size, whatever text they received.
                    lsbox.Size = New Size(265, 38)
                    rsbox.Size = New Size(258, 38)

                    If rstextInp.Text <> "" Then
                        lsbox.Text = rstextInp.Text
                    Else
                        lsbox.Text = "L   O   A   D   I   N   G"
                        rsbox.Text = "C   A   R   G   A   N   D   O"
                    End If

                    ' The time limit applies only when SelectionsTiming is checked. Timer2_Tick
                    ' then counts seconds up to the value in SelTimeInput.
                    If SelectionsTiming.CheckState = CheckState.Checked Then
                        Timer2.Start()
                    Else
                        Timer2.Stop()
                    End If

                    ' These steps repeat the lock, caption and size steps above with the same
                    ' inputs, so the controls end in the same state as after the first pass.
                    AccessCMdia.Image = My.Resources.lock
                    AccessCMdia.Enabled = False

                    If lsTextInp.Text <> "" Then
                        rsbox.Text = lsTextInp.Text
                    Else
                        lsbox.Text = "L   O   A   D   I   N   G"
                        rsbox.Text = "C   A   R   G   A   N   D   O"
                    End If

                    lsbox.Size = New Size(265, 38)
                    rsbox.Size = New Size(258, 38)

                    If rstextInp.Text <> "" Then
                        lsbox.Text = rstextInp.Text
                    Else
                        lsbox.Text = "L   O   A   D   I   N   G"
                        rsbox.Text = "C   A   R   G   A   N   D   O"
                    End If
                    ' Form opacity is clamped to at most 1, so this restores the menu to fully
                    ' opaque after the fade.
                    Me.Opacity = 100
                    ' CPlayer is shown and minimized before its size-settings loader runs.
                    CPlayer.Show()
                    CPlayer.WindowState = FormWindowState.Minimized
                    CPlayer.loadDifPlayersAndListsSizeSettings2()
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' If the dialog is cancelled, Ctext1 keeps its font and FontDialog1 is reset to its defaults.
    ''' After OK, the chosen font is applied. All eight font buttons share this one dialog, so each
    ''' opens on the last font chosen with OK, or on the defaults after a cancel.
    ''' </summary>
    Private Sub CtextFont1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CtextFont1.Click
        Try

            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            End If
            Ctext1.Font = FontDialog1.Font
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' This handler and the six after it follow the CtextFont1 pattern, each for its own numbered
    ''' label.
    ''' </summary>
    Private Sub CtextFont2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CtextFont2.Click
        Try

            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            End If
            Ctext2.Font = FontDialog1.Font
        Catch
        End Try
    End Sub
    Private Sub CtextFont3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CtextFont3.Click
        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            End If
            Ctext3.Font = FontDialog1.Font
        Catch
        End Try
    End Sub
    Private Sub CtextFont4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CtextFont4.Click
        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            End If
            Ctext4.Font = FontDialog1.Font
        Catch
        End Try
    End Sub
    Private Sub CtextFont5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CtextFont5.Click
        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            End If
            Ctext5.Font = FontDialog1.Font
        Catch
        End Try
    End Sub
    Private Sub CtextFont6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CtextFont6.Click
        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            End If
            Ctext6.Font = FontDialog1.Font
        Catch
        End Try
    End Sub
    Private Sub CtextFont7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CtextFont7.Click
        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            End If
            Ctext7.Font = FontDialog1.Font
        Catch
        End Try
    End Sub
    Private Sub CtextFont8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CtextFont8.Click
        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
                Exit Sub
            End If
            Ctext8.Font = FontDialog1.Font
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Colour works like font. A cancel resets the shared ColorDialog1 and leaves Ctext1 unchanged,
    ''' and OK applies the chosen colour as the text colour.
    ''' </summary>
    Private Sub CtextColor1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CtextColor1.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            End If
            Ctext1.ForeColor = ColorDialog1.Color
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' This handler and the six after it follow the CtextColor1 pattern, each for its own numbered
    ''' label.
    ''' </summary>
    Private Sub CtextColor2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CtextColor2.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            End If
            Ctext2.ForeColor = ColorDialog1.Color
        Catch
        End Try
    End Sub
    Private Sub CtextColor3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CtextColor3.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            End If
            Ctext3.ForeColor = ColorDialog1.Color
        Catch
        End Try
    End Sub
    Private Sub CtextColor4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CtextColor4.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            End If
            Ctext4.ForeColor = ColorDialog1.Color
        Catch
        End Try
    End Sub

    Private Sub CtextColor5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CtextColor5.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            End If
            Ctext5.ForeColor = ColorDialog1.Color
        Catch
        End Try
    End Sub
    Private Sub CtextColor6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CtextColor6.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            End If
            Ctext6.ForeColor = ColorDialog1.Color
        Catch
        End Try
    End Sub
    Private Sub CtextColor7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CtextColor7.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            End If
            Ctext7.ForeColor = ColorDialog1.Color
        Catch
        End Try
    End Sub
    Private Sub CtextColor8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CtextColor8.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            End If
            Ctext8.ForeColor = ColorDialog1.Color
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Handles the video collage option in the same way as the web option. It also clears
    ''' FadeOutOpt and SelectionsTiming, so this path ignores any fade-out or time limit chosen
    ''' earlier.
    ''' </summary>
    Private Sub CAOption3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CollageWVideo.CheckedChanged
        Try
            If CollageWVideo.CheckState = CheckState.Checked Then
                CollageI.CheckState = CheckState.Unchecked
                CollageII.CheckState = CheckState.Unchecked
                CollageWtext.CheckState = CheckState.Unchecked
                CollageWweb.CheckState = CheckState.Unchecked
                CollageIII.CheckState = CheckState.Unchecked
                YouCreateCol.CheckState = CheckState.Unchecked
                SelecMusicCol.CheckState = CheckState.Unchecked
                RdomPresentations.CheckState = CheckState.Unchecked
                FilesCollage.CheckState = CheckState.Unchecked
                FadeOutOpt.CheckState = CheckState.Unchecked
                ' SelectionsTiming is cleared here, so the timing check further down takes the
                ' Stop branch unless the box is checked again in between.
                SelectionsTiming.CheckState = CheckState.Unchecked

                Dim w As MsgBoxResult = MessageBox.Show("This automated option may take several minutes depending on the Pictures or Selections you have on your Computer." & vbCr & vbCr & "Would you like to Continue?" & vbCr & vbCr & "Esta opción automatizada podría tardar unos minutos dependiendo de las Fotografías o Selecciones que tengas en su Computador. " & vbCr & vbCr & "¿Desea Continuar?", "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                ' Answering No leaves this box checked with the other boxes, including both timing
                ' options, already cleared.
                If w = MsgBoxResult.Yes Then
                    For q As Integer = 90 To 10 Step -10     'Fade OUT b4 showing everything
                        Me.Opacity = q / 100
                        Me.Refresh()
                        Threading.Thread.Sleep(50)
                    Next
                    Me.WindowState = FormWindowState.Minimized
                    LoadScreen.Show()

                    DJWizard.Enabled = False
                    oneplayer.Enabled = False
                    twoplayers1.Enabled = False
                    twoplayers2.Enabled = False
                    eightplayers1.Enabled = False
                    eightplayers2.Enabled = False
                    eightplayers3.Enabled = False
                    eightplayers4.Enabled = False
                    AccessCMdia.Image = My.Resources.lock
                    AccessCMdia.Enabled = False

                    ' The caption rules are the same as in the CollageWweb handler: each box takes
                    ' the input laid over it, and an empty input sets both to the loading captions.
                    If lsTextInp.Text <> "" Then
                        rsbox.Text = lsTextInp.Text
                    Else
                        lsbox.Text = "L   O   A   D   I   N   G"
                        rsbox.Text = "C   A   R   G   A   N   D   O"
                    End If
                    lsbox.Size = New Size(265, 38)
                    rsbox.Size = New Size(258, 38)

                    If rstextInp.Text <> "" Then
                        lsbox.Text = rstextInp.Text
                    Else
                        lsbox.Text = "L   O   A   D   I   N   G"
                        rsbox.Text = "C   A   R   G   A   N   D   O"
                    End If

                    ' After the clearing above, this normally stops Timer2, so a video collage
                    ' runs with no time limit.
                    If SelectionsTiming.CheckState = CheckState.Checked Then
                        Timer2.Start()
                    Else
                        Timer2.Stop()
                    End If

                    ' These steps repeat the lock, caption and size steps above with the same
                    ' inputs, so the controls end in the same state.
                    AccessCMdia.Image = My.Resources.lock
                    AccessCMdia.Enabled = False

                    If lsTextInp.Text <> "" Then
                        rsbox.Text = lsTextInp.Text
                    Else
                        lsbox.Text = "L   O   A   D   I   N   G"
                        rsbox.Text = "C   A   R   G   A   N   D   O"
                    End If
                    lsbox.Size = New Size(265, 38)
                    rsbox.Size = New Size(258, 38)

                    If rstextInp.Text <> "" Then
                        lsbox.Text = rstextInp.Text
                    Else
                        lsbox.Text = "L   O   A   D   I   N   G"
                        rsbox.Text = "C   A   R   G   A   N   D   O"
                    End If
                    ' Opacity is clamped to 1, so the menu returns to fully opaque before CPlayer
                    ' opens.
                    Me.Opacity = 100
                    CPlayer.Show()
                    CPlayer.WindowState = FormWindowState.Minimized
                    CPlayer.loadDifPlayersAndListsSizeSettings2()
                End If
            End If
        Catch ex As Exception
        End Try

    End Sub
#End Region
#Region "randomItems Opts"
    ''' <summary>
    ''' Copies the menu's random-items box onto CPlayer's box of the same name.
    ''' </summary>
    Private Sub randomItems_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles randomItems.CheckedChanged
        Try
            If randomItems.CheckState = CheckState.Checked Then
                ' Checking the box turns random items on in CPlayer and turns off its random
                ' players, fade-out and automatic DJ modes.
                CPlayer.randomItems.CheckState = CheckState.Checked
                CPlayer.randomplayers.CheckState = CheckState.Unchecked
                CPlayer.FadeOutInScnds.CheckState = CheckState.Unchecked
                CPlayer.FadeOutInScnds.CheckState = CheckState.Unchecked
                CPlayer.AutomaticDJ.CheckState = CheckState.Unchecked

            Else
                ' Any state other than Checked ends as Unchecked on both boxes. Assigning the
                ' value a box already has raises no further CheckedChanged event, so the handler
                ' does not loop.
                randomItems.CheckState = CheckState.Unchecked
                CPlayer.randomItems.CheckState = CheckState.Unchecked
            End If
        Catch
        End Try
    End Sub
#End Region
#Region "SmartCollages"
    ''' <summary>
    ''' Copies the smart-collage box onto CPlayer's box of the same name, in the same way the
    ''' random-items handler does.
    ''' </summary>
    Private Sub ActvSmartCollage_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActvSmartCollage.CheckedChanged
        Try
            If ActvSmartCollage.CheckState = CheckState.Checked Then
                CPlayer.ActvSmartCollage.CheckState = CheckState.Checked

            Else
                ' Any state other than Checked is forced to Unchecked on both forms.
                ActvSmartCollage.CheckState = CheckState.Unchecked
                CPlayer.ActvSmartCollage.CheckState = CheckState.Unchecked

            End If
        Catch
        End Try
    End Sub
#End Region
#Region "Hide ALL Controls"

    ''' <summary>
    ''' Hides the listed CPlayer icons, panels, view buttons and main selectors. Nothing in this
    ''' file shows them again.
    ''' </summary>
    Private Sub HideAllControls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideAllControls.Click
        Try

            ' Nothing is hidden while CPlayer is not shown. If setting one control throws, the
            ' steps after it are skipped, so the controls listed after it stay visible.
            If CPlayer.Visible = True Then
                CPlayer.PicContrlsIcon.Visible = False
                CPlayer.ViewAllFrontPictures.Visible = False

                CPlayer.PicWebPanel.Visible = False
                CPlayer.Functions.Visible = False
                CPlayer.tracksInf.Visible = False
                CPlayer.OpenMixingIcon.Visible = False
                CPlayer.SongFunctionAccessMnu.Visible = False
                CPlayer.AccessLocationSrc.Visible = False
                CPlayer.LoadAllWebPages.Visible = False
                CPlayer.ViewPlayNamesPnl.Visible = False
                CPlayer.MovingIcons.Visible = False
                CPlayer.PlayNamePanelAccess.Visible = False
                CPlayer.StopIconMoving.Visible = False
                CPlayer.CloseCollageM.Visible = False
                CPlayer.IconProfSelect.Visible = False
                CPlayer.IconSimpSelect.Visible = False
                CPlayer.cmChangeSz.Visible = False
                CPlayer.cmChangeSz2.Visible = False
                CPlayer.oneplayerview.Visible = False
                CPlayer.twoplayerview.Visible = False
                CPlayer.eightplayerview.Visible = False
                CPlayer.playbview1.Visible = False
                CPlayer.playbview2.Visible = False
                CPlayer.playbview3.Visible = False
                CPlayer.playbview4.Visible = False
                CPlayer.playbview5.Visible = False
                CPlayer.playbview6.Visible = False
                CPlayer.playbview7.Visible = False
                CPlayer.playbview8.Visible = False
                CPlayer.PicturesMainSel.Visible = False
                CPlayer.ConfigMainSel.Visible = False
                CPlayer.PlayersMainSel.Visible = False
                CPlayer.MiscMainSel.Visible = False
                CPlayer.HelpMainSel.Visible = False
            End If

        Catch ex As Exception
        End Try
    End Sub
#End Region
End Class

' Handles the menu's buttons and check boxes that drive the other forms: Screener shows a chosen
' picture full screen, CPlayer gets its toolbar laid out or a collage started, and LoadScreen is
' shown while a collage loads. The collage check boxes form an exclusive group: checking one
' clears the rest, and CollageI, CollageII and CollageWtext first ask for a Yes on a bilingual
' prompt. After a Yes, each of those three fades and minimizes the menu, shows LoadScreen, locks
' the player buttons, sets the two captions from the text inputs, starts or stops Timer2 and then
' hands over to CPlayer. FadeOutOpt and SelectionsTiming clear each other. Every handler but
' DoText wraps its work in a Try with an empty Catch, so any error just ends that handler
' silently. Option Compare Text makes the string comparisons here case-insensitive, which does not
' change the tests against "".
Option Compare Text

Partial Public Class Menu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only reveals Screener's PlayerPanel; when Screener is hidden the click does nothing and
    ''' Screener stays hidden.
    ''' </summary>
    Private Sub PlayerCntrl1Load_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayerCntrl1Load.Click

        Try

            If Screener.Visible Then
                Screener.PlayerPanel.Visible = True
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Restores CPlayer to its full toolbar view, but only when CPlayer is already visible; a
    ''' hidden CPlayer is left as it is and is not shown.
    ''' </summary>
    Private Sub ViewControls_Click(ByVal sender As System.Object, _
                   ByVal e As System.EventArgs) Handles ViewControls.Click

        Try

            If CPlayer.Visible = True Then

                ' Timer372 is stopped and MainContInMovmnt cleared before the resize and layout,
                ' and Timer367 is stopped only after every icon is placed.
                CPlayer.Timer372.Stop()
                CPlayer.MainContInMovmnt.CheckState = CheckState.Unchecked
                ' The form is set to a fixed 874 by 656 at screen point 75,100, whatever size or
                ' place it had before.
                CPlayer.Size = New System.Drawing.Size(874, 656)
                CPlayer.Location = New System.Drawing.Point(75, 100)
                CPlayer.PicContrlsIcon.Visible = True

                CPlayer.ViewAllFrontPictures.Visible = True
                CPlayer.PicWebPanel.Visible = True
                CPlayer.Functions.Visible = True
                CPlayer.tracksInf.Visible = True
                CPlayer.OpenMixingIcon.Visible = True
                CPlayer.SongFunctionAccessMnu.Visible = True
                CPlayer.AccessLocationSrc.Visible = True
                CPlayer.LoadAllWebPages.Visible = True
                CPlayer.ViewPlayNamesPnl.Visible = True
                CPlayer.PlayNamePanelAccess.Visible = True
                CPlayer.MovingIcons.Visible = True
                CPlayer.StopIconMoving.Visible = True
                CPlayer.CloseCollageM.Visible = True
                CPlayer.IconProfSelect.Visible = True
                CPlayer.IconSimpSelect.Visible = True
                CPlayer.cmChangeSz.Visible = True
                CPlayer.cmChangeSz2.Visible = True
                CPlayer.oneplayerview.Visible = True
                CPlayer.twoplayerview.Visible = True
                CPlayer.eightplayerview.Visible = True
                CPlayer.playbview1.Visible = True
                CPlayer.playbview2.Visible = True
                CPlayer.playbview3.Visible = True
                CPlayer.playbview4.Visible = True
                CPlayer.playbview5.Visible = True
                CPlayer.playbview6.Visible = True
                CPlayer.playbview7.Visible = True
                CPlayer.playbview8.Visible = True
                CPlayer.PicturesMainSel.Visible = True
                CPlayer.ConfigMainSel.Visible = True
                CPlayer.PlayersMainSel.Visible = True
                CPlayer.MiscMainSel.Visible = True
                CPlayer.HelpMainSel.Visible = True

                ' The icons sit in one row at y = 4, from x = 4 for PicContrlsIcon to x = 843 for
                ' CloseCollageM, all within the 874-wide form. IconProfSelect, IconSimpSelect,
                ' cmChangeSz, cmChangeSz2 and the five MainSel items are made visible above but
                ' get no location, so they stay wherever they already were.
                CPlayer.PicContrlsIcon.Location = New Point(4, 4)
                CPlayer.ViewAllFrontPictures.Location = New Point(28, 4)
                CPlayer.PicWebPanel.Location = New Point(52, 4)
                CPlayer.Functions.Location = New Point(131, 4)
                CPlayer.tracksInf.Location = New Point(158, 4)
                CPlayer.OpenMixingIcon.Location = New Point(182, 4)
                CPlayer.SongFunctionAccessMnu.Location = New Point(208, 4)
                CPlayer.oneplayerview.Location = New Point(283, 4)
                CPlayer.twoplayerview.Location = New Point(307, 4)
                CPlayer.eightplayerview.Location = New Point(331, 4)
                CPlayer.playbview1.Location = New Point(358, 4)
                CPlayer.playbview2.Location = New Point(386, 4)
                CPlayer.playbview3.Location = New Point(412, 4)
                CPlayer.playbview4.Location = New Point(442, 4)
                CPlayer.playbview5.Location = New Point(469, 4)
                CPlayer.playbview6.Location = New Point(498, 4)
                CPlayer.playbview7.Location = New Point(527, 4)
                CPlayer.playbview8.Location = New Point(555, 4)
                CPlayer.AccessLocationSrc.Location = New Point(632, 4)
                CPlayer.LoadAllWebPages.Location = New Point(658, 4)
                CPlayer.MovingIcons.Location = New Point(686, 4)
                CPlayer.StopIconMoving.Location = New Point(712, 4)
                CPlayer.PlayNamePanelAccess.Location = New Point(797, 4)
                CPlayer.ViewPlayNamesPnl.Location = New Point(820, 4)
                CPlayer.CloseCollageM.Location = New Point(843, 4)
                CPlayer.Timer367.Stop()


            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FrontTextColor_Click(ByVal sender As System.Object, _
                       ByVal e As System.EventArgs) Handles FrontTextColor.Click

        Try

            ' The colour is applied only when the dialog is confirmed with OK.
            If Me.ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

                ' Both captions always get the same colour; there is no way here to colour lsbox
                ' and rsbox differently.
                rsbox.ForeColor = Me.ColorDialog1.Color
                lsbox.ForeColor = Me.ColorDialog1.Color
            End If

        Catch
        End Try
    End Sub

    Private Sub OpenFrontPresentation_Click(ByVal sender As System.Object, _
           ByVal e As System.EventArgs) Handles OpenFrontPresentation.Click

        Try

            ' The filter lists every file, so nothing here limits the choice to image types; a
            ' file that is not an image fails only when it is loaded below.
            OpenFileDialog1.Filter = "All Files |*.*"
            ' The user can only select one file
            OpenFileDialog1.Multiselect = False

            ' Reset returns every dialog property to its default, including Filter and
            ' Multiselect, which is why both are set again at the start of each click.
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then

                OpenFileDialog1.Reset()

            Else

                ' Any file can be picked. Image.FromFile throws OutOfMemoryException for a file
                ' that is not a supported image, and it keeps the file locked while the image is
                ' in use. The image is loaded before Screener is shown, so a failed load leaves
                ' Screener as it was; the empty Catch below shows no message, as the menu's other
                ' picture buttons do.
                Dim pic As System.Drawing.Image = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)

                ' Screener is shown first and then maximized and made borderless, so it covers the
                ' whole screen with no title bar.
                Screener.Show()
                Screener.WindowState = FormWindowState.Maximized
                Screener.FormBorderStyle = FormBorderStyle.None
                Screener.ScreenPic.Visible = True
                ' As the other screen picture buttons do, the player is undocked and hidden and
                ' ScreenPic takes Fill, so the picture fills the screen after the screen's player
                ' has played too.
                Screener.MainCmMediaPlayer.Dock = DockStyle.None
                Screener.ScreenPic.Dock = DockStyle.Fill
                Screener.MainCmMediaPlayer.Visible = False
                ' The old image is disposed only after the new one is in place, so ScreenPic never
                ' paints a disposed image. InitialImage and ErrorImage belong to the PictureBox
                ' and are skipped so they stay usable.
                Dim oldPic As System.Drawing.Image = Screener.ScreenPic.Image
                Screener.ScreenPic.Image = pic
                If oldPic IsNot Nothing AndAlso oldPic IsNot Screener.ScreenPic.InitialImage AndAlso oldPic IsNot Screener.ScreenPic.ErrorImage Then oldPic.Dispose()

            End If

            ' Runs after either branch, so even a cancelled dialog leaves the menu in the Normal
            ' window state.
            WindowState = FormWindowState.Minimized
            WindowState = FormWindowState.Normal

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Handles CollageII. After a Yes it does the full collage start and ends by running CPlayer's
    ''' CollageAutomationII.
    ''' </summary>
    Private Sub Go_CheckedChanged(ByVal sender As System.Object, _
             ByVal e As System.EventArgs) Handles CollageII.CheckedChanged

        Try
            ' This handler also runs when the box is unchecked. The clearing, the prompt and the
            ' show run only on a check.
            If CollageII.CheckState = CheckState.Checked Then
                ' Unchecking a box raises its CheckedChanged, but the collage handlers in this
                ' class act only on a check, so these changes open no second prompt.
                CollageI.CheckState = CheckState.Unchecked
                CollageWtext.CheckState = CheckState.Unchecked
                CollageWVideo.CheckState = CheckState.Unchecked
                CollageWweb.CheckState = CheckState.Unchecked
                CollageIII.CheckState = CheckState.Unchecked
                YouCreateCol.CheckState = CheckState.Unchecked
                SelecMusicCol.CheckState = CheckState.Unchecked
                RdomPresentations.CheckState = CheckState.Unchecked
                FilesCollage.CheckState = CheckState.Unchecked

                ' On No the other boxes are already cleared and CollageII stays checked, but
                ' nothing else runs: no fade, no LoadScreen and no CPlayer.
                If MessageBox.Show("This automated option may take several minutes depending on the Pictures or Selections you have on your Computer." & vbCr & vbCr & "Would you like to Continue?" & vbCr & vbCr & "Esta opción automatizada podría tardar unos minutos dependiendo de las Fotografías o Selecciones que tengas en su Computador. " & vbCr & vbCr & _
                "¿Desea Continuar?", "Pelnelia Wizard / El Mago de Pelnelia", _
           MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then

                    ' Opacity goes 0.9, 0.8 down to 0.1 in nine steps. Sleep blocks the UI thread
                    ' for about 450 ms in all, so Refresh is what gets each step painted.
                    Dim i As Integer
                    ' Gradually increase the forms transparency
                    For i = 90 To 10 Step -10

                        'Change the forms opacity slightly
                        Me.Opacity = i / 100
                        'Update the form
                        Me.Refresh()
                        ' Delay the next opacity change
                        Threading.Thread.Sleep(50)

                    Next

                    ' The menu is minimized while still at opacity 0.1 and is set back to full
                    ' opacity only near the end of this handler.
                    WindowState = FormWindowState.Minimized

                    LoadScreen.Show()

                    ' Every player-count button is disabled before CPlayer starts, so no other
                    ' player layout can be picked while the collage loads.
                    DJWizard.Enabled = False
                    oneplayer.Enabled = False
                    twoplayers1.Enabled = False
                    twoplayers2.Enabled = False
                    eightplayers1.Enabled = False
                    eightplayers2.Enabled = False
                    eightplayers3.Enabled = False
                    eightplayers4.Enabled = False

                    ' AccessCMdia gets the lock image and is disabled. DoText later changes only
                    ' its image, not Enabled.
                    Me.AccessCMdia.Image = My.Resources.lock
                    Me.AccessCMdia.Enabled = False
                    ' rsbox takes lsTextInp, the input laid over it. When lsTextInp is empty,
                    ' both captions get the loading words, English on lsbox and Spanish on rsbox.
                    If lsTextInp.Text <> "" Then

                        rsbox.Text = lsTextInp.Text

                    Else

                        lsbox.Text = "L   O   A   D   I   N   G"
                        rsbox.Text = "C   A   R   G   A   N   D   O"

                    End If

                    ' lsbox and rsbox get fixed sizes, 265 by 38 and 258 by 38, whatever text they
                    ' now hold.
                    lsbox.Size = New System.Drawing.Size(265, 38)

                    rsbox.Size = New System.Drawing.Size(258, 38)

                    ' A filled rstextInp gives lsbox its text, replacing any loading word set
                    ' above. An empty one puts both loading words back.
                    If rstextInp.Text <> "" Then

                        lsbox.Text = rstextInp.Text

                    Else

                        lsbox.Text = "L   O   A   D   I   N   G"
                        rsbox.Text = "C   A   R   G   A   N   D   O"

                    End If

                    ' Timer2 runs only when SelectionsTiming is checked. Otherwise it is stopped,
                    ' so a run left from an earlier start does not go on.
                    If SelectionsTiming.CheckState = CheckState.Checked Then
                        Timer2.Start()

                    Else

                        Timer2.Stop()

                    End If

                    ' This block repeats the lock and caption steps above with the same inputs, so
                    ' the captions end the same. Example: lsTextInp "Hi" and rstextInp empty give
                    ' rsbox "Hi" first, then both loading words, so rsbox ends as CARGANDO. Both
                    ' inputs filled give rsbox = lsTextInp and lsbox = rstextInp.
                    Me.AccessCMdia.Image = My.Resources.lock
                    Me.AccessCMdia.Enabled = False
                    If lsTextInp.Text <> "" Then

                        rsbox.Text = lsTextInp.Text

                    Else

                        lsbox.Text = "L   O   A   D   I   N   G"
                        rsbox.Text = "C   A   R   G   A   N   D   O"

                    End If

                    lsbox.Size = New System.Drawing.Size(265, 38)

                    rsbox.Size = New System.Drawing.Size(258, 38)

                    If rstextInp.Text <> "" Then

                        lsbox.Text = rstextInp.Text

                    Else

                        lsbox.Text = "L   O   A   D   I   N   G"
                        rsbox.Text = "C   A   R   G   A   N   D   O"

                    End If

                    ' 100% is the Integer 100, and Form.Opacity clamps any value above 1, so the
                    ' menu goes back to fully opaque.
                    Me.Opacity = 100%

                    ' CPlayer is shown and minimized, then loadDifPlayersAndListsSizeSettings2
                    ' runs and CollageAutomationII runs last.
                    CPlayer.Show()
                    CPlayer.WindowState = FormWindowState.Minimized

                    CPlayer.loadDifPlayersAndListsSizeSettings2()
                    CPlayer.CollageAutomationII()

                End If

            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Copies the inputs across to the captions: lsTextInp goes to rsbox and rstextInp to lsbox.
    ''' Unlike the collage handlers, it puts in no loading words.
    ''' </summary>
    Private Sub DoText_Click(ByVal sender As System.Object, _
               ByVal e As System.EventArgs) Handles DoText.Click
        ' The two checks only decide whether the captions are copied early; the same copies run
        ' anyway a few lines down. So an empty input still ends as an empty caption, not as a
        ' loading word.
        If rsbox.Text <> "" Then

            rsbox.Text = lsTextInp.Text
        End If
        If lsbox.Text <> "" Then

            lsbox.Text = rstextInp.Text

        End If
        Me.AccessCMdia.Image = My.Resources.Ph7
        ' AccessCMdia gets the Ph7 image but keeps whatever Enabled state the collage handlers
        ' left, so a button disabled there stays disabled.
        rsbox.Text = lsTextInp.Text
        lsbox.Text = rstextInp.Text
        lsbox.Size = New System.Drawing.Size(265, 38)
        rsbox.Size = New System.Drawing.Size(258, 38)
    End Sub

    ''' <summary>
    ''' Handles CollageI. The steps match the CollageII handler up to restoring opacity, but it ends
    ''' with only CPlayer.Show(): CPlayer is not minimized and neither the settings load nor an
    ''' automation routine is called.
    ''' </summary>
    Private Sub AutomaticCreator_CheckedChanged(ByVal sender As System.Object, _
           ByVal e As System.EventArgs) Handles CollageI.CheckedChanged
        Try

            If CollageI.CheckState = CheckState.Checked Then
                ' Same exclusive clearing as in the CollageII handler, done only on a check.
                CollageII.CheckState = CheckState.Unchecked
                CollageWVideo.CheckState = CheckState.Unchecked
                CollageWweb.CheckState = CheckState.Unchecked
                CollageWtext.CheckState = CheckState.Unchecked
                CollageIII.CheckState = CheckState.Unchecked
                YouCreateCol.CheckState = CheckState.Unchecked
                SelecMusicCol.CheckState = CheckState.Unchecked
                RdomPresentations.CheckState = CheckState.Unchecked
                FilesCollage.CheckState = CheckState.Unchecked

                If MessageBox.Show("This automated option may take several minutes depending on the Pictures or Selections you have on your Computer." & vbCr & vbCr & "Would you like to Continue?" & vbCr & vbCr & "Esta opción automatizada podría tardar unos minutos dependiendo de las Fotografías o Selecciones que tengas en su Computador. " & vbCr & vbCr & _
                "¿Desea Continuar?", "Pelnelia Wizard / El Mago de Pelnelia", _
           MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then

                    Dim i As Integer
                    ' Gradually increase the forms transparency
                    For i = 90 To 10 Step -10

                        'Change the forms opacity slightly
                        Me.Opacity = i / 100
                        'Update the form
                        Me.Refresh()
                        ' Delay the next opacity change
                        Threading.Thread.Sleep(50)

                    Next

                    ' As in the CollageII handler, the menu is minimized while faded and
                    ' LoadScreen is shown over it.
                    WindowState = FormWindowState.Minimized

                    LoadScreen.Show()

                    DJWizard.Enabled = False
                    oneplayer.Enabled = False
                    twoplayers1.Enabled = False
                    twoplayers2.Enabled = False
                    eightplayers1.Enabled = False
                    eightplayers2.Enabled = False
                    eightplayers3.Enabled = False
                    eightplayers4.Enabled = False

                    Me.AccessCMdia.Image = My.Resources.lock
                    Me.AccessCMdia.Enabled = False
                    If lsTextInp.Text <> "" Then

                        rsbox.Text = lsTextInp.Text

                    Else

                        lsbox.Text = "L   O   A   D   I   N   G"
                        rsbox.Text = "C   A   R   G   A   N   D   O"

                    End If

                    lsbox.Size = New System.Drawing.Size(265, 38)

                    rsbox.Size = New System.Drawing.Size(258, 38)

                    If rstextInp.Text <> "" Then

                        lsbox.Text = rstextInp.Text

                    Else

                        lsbox.Text = "L   O   A   D   I   N   G"
                        rsbox.Text = "C   A   R   G   A   N   D   O"

                    End If

                    If SelectionsTiming.CheckState = CheckState.Checked Then
                        Timer2.Start()

                    Else

                        Timer2.Stop()

                    End If

                    Me.AccessCMdia.Image = My.Resources.lock
                    Me.AccessCMdia.Enabled = False
                    If lsTextInp.Text <> "" Then

                        rsbox.Text = lsTextInp.Text

                    Else

                        lsbox.Text = "L   O   A   D   I   N   G"
                        rsbox.Text = "C   A   R   G   A   N   D   O"

                    End If

                    lsbox.Size = New System.Drawing.Size(265, 38)

                    rsbox.Size = New System.Drawing.Size(258, 38)

                    If rstextInp.Text <> "" Then

                        lsbox.Text = rstextInp.Text

                    Else

                        lsbox.Text = "L   O   A   D   I   N   G"
                        rsbox.Text = "C   A   R   G   A   N   D   O"

                    End If

                    Me.Opacity = 100%

                    ' The last step for CollageI shows CPlayer in whatever window state it already
                    ' had.
                    CPlayer.Show()

                End If

            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shrinks the menu to a 559 by 42 strip rather than closing it, so the form and its state stay
    ''' alive.
    ''' </summary>
    Private Sub MenClose_Click(ByVal sender As System.Object, _
              ByVal e As System.EventArgs) Handles MenClose.Click

        Try

            Me.Size = New System.Drawing.Size(559, 42)


        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Handles CollageWtext. After a Yes it runs the same start as CollageII but stops after the
    ''' settings load and never calls CollageAutomationII.
    ''' </summary>
    Private Sub CAOption2_CheckedChanged(ByVal sender As System.Object, _
         ByVal e As System.EventArgs) Handles CollageWtext.CheckedChanged

        Try

            If CollageWtext.CheckState = CheckState.Checked Then
                ' Same exclusive clearing as in the other collage handlers, done only on a check.
                CollageI.CheckState = CheckState.Unchecked
                CollageII.CheckState = CheckState.Unchecked
                CollageWVideo.CheckState = CheckState.Unchecked
                CollageWweb.CheckState = CheckState.Unchecked
                SelecMusicCol.CheckState = CheckState.Unchecked
                RdomPresentations.CheckState = CheckState.Unchecked
                YouCreateCol.CheckState = CheckState.Unchecked
                CollageIII.CheckState = CheckState.Unchecked
                FilesCollage.CheckState = CheckState.Unchecked

                If MessageBox.Show("This automated option may take several minutes depending on the Pictures or Selections you have on your Computer." & vbCr & vbCr & "Would you like to Continue?" & vbCr & vbCr & "Esta opción automatizada podría tardar unos minutos dependiendo de las Fotografías o Selecciones que tengas en su Computador. " & vbCr & vbCr & _
                "¿Desea Continuar?", "Pelnelia Wizard / El Mago de Pelnelia", _
           MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

                    Dim i As Integer
                    ' Gradually increase the forms transparency
                    For i = 90 To 10 Step -10

                        'Change the forms opacity slightly
                        Me.Opacity = i / 100
                        'Update the form
                        Me.Refresh()
                        ' Delay the next opacity change
                        Threading.Thread.Sleep(50)

                    Next


                    WindowState = FormWindowState.Minimized

                    LoadScreen.Show()


                    DJWizard.Enabled = False
                    oneplayer.Enabled = False
                    twoplayers1.Enabled = False
                    twoplayers2.Enabled = False
                    eightplayers1.Enabled = False
                    eightplayers2.Enabled = False
                    eightplayers3.Enabled = False
                    eightplayers4.Enabled = False

                    Me.AccessCMdia.Image = My.Resources.lock
                    Me.AccessCMdia.Enabled = False
                    If lsTextInp.Text <> "" Then

                        rsbox.Text = lsTextInp.Text

                    Else

                        lsbox.Text = "L   O   A   D   I   N   G"
                        rsbox.Text = "C   A   R   G   A   N   D   O"

                    End If

                    lsbox.Size = New System.Drawing.Size(265, 38)
                    rsbox.Size = New System.Drawing.Size(258, 38)

                    If rstextInp.Text <> "" Then

                        lsbox.Text = rstextInp.Text

                    Else

                        lsbox.Text = "L   O   A   D   I   N   G"
                        rsbox.Text = "C   A   R   G   A   N   D   O"

                    End If

                    If SelectionsTiming.CheckState = CheckState.Checked Then
                        Timer2.Start()


                    Else

                        Timer2.Stop()

                    End If


                    Me.AccessCMdia.Image = My.Resources.lock
                    Me.AccessCMdia.Enabled = False
                    If lsTextInp.Text <> "" Then

                        rsbox.Text = lsTextInp.Text

                    Else

                        lsbox.Text = "L   O   A   D   I   N   G"
                        rsbox.Text = "C   A   R   G   A   N   D   O"

                    End If

                    lsbox.Size = New System.Drawing.Size(265, 38)
                    rsbox.Size = New System.Drawing.Size(258, 38)


                    If rstextInp.Text <> "" Then

                        lsbox.Text = rstextInp.Text

                    Else

                        lsbox.Text = "L   O   A   D   I   N   G"
                        rsbox.Text = "C   A   R   G   A   N   D   O"

                    End If


                    Me.Opacity = 100%


                    CPlayer.Show()
                    CPlayer.WindowState = FormWindowState.Minimized

                    ' Only loadDifPlayersAndListsSizeSettings2 runs on the minimized CPlayer; no
                    ' collage routine is started here.
                    CPlayer.loadDifPlayersAndListsSizeSettings2()

                End If
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves six boxes, and the box that raised the event comes in as sender.
    ''' </summary>
    Private Sub CollageIII_CheckedChanged(ByVal sender As System.Object, _
                ByVal e As System.EventArgs) Handles CollageIII.CheckedChanged, YouCreateCol.CheckedChanged, _
                SelecMusicCol.CheckedChanged, RdomPresentations.CheckedChanged, FilesCollage.CheckedChanged, _
                CollagePatterns.CheckedChanged
        Try
            ' These boxes belong to the collage choices that the handlers above clear, so checking
            ' one clears the others in turn and only one choice stays checked.
            Dim chosen As CheckBox = sender
            ' An uncheck changes nothing here, so the clearing below, which unchecks other boxes
            ' in this group, does not loop back into more clearing.
            If chosen.CheckState = CheckState.Checked Then
                CollageI.CheckState = CheckState.Unchecked
                CollageII.CheckState = CheckState.Unchecked
                CollageWtext.CheckState = CheckState.Unchecked
                CollageWVideo.CheckState = CheckState.Unchecked
                CollageWweb.CheckState = CheckState.Unchecked
                ' Each IsNot test keeps the box just checked from being unchecked again, while
                ' every other box in the group is cleared. None of these five boxes asks for
                ' confirmation or starts a collage.
                If chosen IsNot CollageIII Then CollageIII.CheckState = CheckState.Unchecked
                If chosen IsNot YouCreateCol Then YouCreateCol.CheckState = CheckState.Unchecked
                If chosen IsNot SelecMusicCol Then SelecMusicCol.CheckState = CheckState.Unchecked
                If chosen IsNot RdomPresentations Then RdomPresentations.CheckState = CheckState.Unchecked
                If chosen IsNot FilesCollage Then FilesCollage.CheckState = CheckState.Unchecked
                If chosen IsNot CollagePatterns Then CollagePatterns.CheckState = CheckState.Unchecked
                ' Collage Patterns shows CPlayer and runs its patterns collage, ScreenPic filling Screener.
                If chosen Is CollagePatterns Then
                    ' Only CollagePatterns starts anything: CPlayer is shown and collpatterns runs
                    ' right away, with no prompt and no LoadScreen.
                    CPlayer.Show()
                    CPlayer.collpatterns()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs on any change, check or uncheck, and always clears SelectionsTiming.
    ''' </summary>
    Private Sub FadeOutOpt_CheckedChanged(ByVal sender As System.Object, _
                  ByVal e As System.EventArgs) Handles FadeOutOpt.CheckedChanged
        Try

            ' Setting CheckState raises CheckedChanged only when the value really changes, so
            ' clearing an already unchecked box here runs no further handler.
            SelectionsTiming.CheckState = CheckState.Unchecked

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs on any change, check or uncheck, always clearing FadeOutOpt. This is the setting that
    ''' the collage handlers read to decide whether Timer2 runs.
    ''' </summary>
    Private Sub SelectionsTiming_CheckedChanged(ByVal sender As System.Object, _
                    ByVal e As System.EventArgs) Handles SelectionsTiming.CheckedChanged

        Try
            FadeOutOpt.CheckState = CheckState.Unchecked
            ' An empty SelTimeInput gets "30" so a timing value is always present; any text
            ' already there, numeric or not, is left as it is.
            If SelTimeInput.Text = "" Then

                SelTimeInput.Text = "30"

            End If

        Catch ex As Exception
        End Try
    End Sub

End Class

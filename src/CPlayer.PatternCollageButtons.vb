' Button handlers that drive a full-screen picture collage shown on the Screener form, with
' CPlayer acting as its control panel. PatternCollage_Click shows and maximizes Screener, then
' resets every picture list, preview image and selector on CPlayer to a known start state, hides
' most panels and icons, and shows only the players whose ViewReprod box is checked.
' PatternCollageOff_Click closes Screener and puts the eight DjPicbox previews back into a fixed
' two-row grid. The remaining handlers adjust Screener's window border, picture borders, window
' state and transparency, or close helper forms. Each handler wraps its calls in Try blocks with
' empty Catch sections, so a failure stops that block silently.
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    'Patterns Collage Show
    Private Sub PatternCollage_Click(sender As Object, e As System.EventArgs) Handles PatternCollage.Click
        ' The panel is collapsed to zero size as well as hidden, so it takes no space in the
        ' layout until something resizes it again.
        GlobalfunctionsPanel.Size = New System.Drawing.Size(0, 0)
        GlobalfunctionsPanel.Visible = False
        ' Both helpers run before Screener is shown, so whatever they change is already in place
        ' when the collage window appears.
        StartTransOff()
        TopControsOn()
        Try
            ' Screener is configured inside its own Try, so if showing or docking fails, the
            ' remaining resets in this handler still run.
            Screener.Show()
            Screener.FormBorderStyle = FormBorderStyle.None
            Screener.WindowState = FormWindowState.Maximized
            Screener.ScreenPic.Visible = True
            ' The media player is undocked and hidden before ScreenPic is set to Fill, so the
            ' collage picture alone takes Screener's whole client area.
            Screener.MainCmMediaPlayer.Dock = DockStyle.None
            Screener.ScreenPic.Dock = DockStyle.Fill
            Screener.MainCmMediaPlayer.Visible = False
        Catch
        End Try
        Try
            ' CPlayer and the Menu form are minimized while the resets below run; CPlayer is
            ' restored to Normal at the end of this handler, but Menu is left minimized.
            Me.WindowState = FormWindowState.Minimized
            My.Forms.Menu.WindowState = FormWindowState.Minimized
        Catch

        End Try
        ' Each of the sixteen picture lists is emptied, and its count label is set from
        ' Items.Count, which is 0 after Clear, so every label shows "0". Its PicChngeSel box is
        ' unchecked here, but all sixteen are checked again further down, so they end up checked.
        PictureListBox1.Items.Clear()
        PiclistboxLbQty1.Text = PictureListBox1.Items.Count
        PicChngeSel1.CheckState = CheckState.Unchecked
        PictureListBox2.Items.Clear()
        PiclistboxLbQty2.Text = PictureListBox2.Items.Count
        PicChngeSel2.CheckState = CheckState.Unchecked
        PictureListBox3.Items.Clear()
        PiclistboxLbQty3.Text = PictureListBox3.Items.Count
        PicChngeSel3.CheckState = CheckState.Unchecked
        PictureListBox4.Items.Clear()
        PiclistboxLbQty4.Text = PictureListBox4.Items.Count
        PicChngeSel4.CheckState = CheckState.Unchecked
        PictureListBox5.Items.Clear()
        PiclistboxLbQty5.Text = PictureListBox5.Items.Count
        PicChngeSel5.CheckState = CheckState.Unchecked
        PictureListBox6.Items.Clear()
        PiclistboxLbQty6.Text = PictureListBox6.Items.Count
        PicChngeSel6.CheckState = CheckState.Unchecked
        PictureListBox7.Items.Clear()
        PiclistboxLbQty7.Text = PictureListBox7.Items.Count
        PicChngeSel7.CheckState = CheckState.Unchecked
        PictureListBox8.Items.Clear()
        PiclistboxLbQty8.Text = PictureListBox8.Items.Count
        PicChngeSel8.CheckState = CheckState.Unchecked
        PictureListBox9.Items.Clear()
        PiclistboxLbQty9.Text = PictureListBox9.Items.Count
        PicChngeSel9.CheckState = CheckState.Unchecked
        PictureListBox10.Items.Clear()
        PiclistboxLbQty10.Text = PictureListBox10.Items.Count
        PicChngeSel10.CheckState = CheckState.Unchecked
        PictureListBox11.Items.Clear()
        PiclistboxLbQty11.Text = PictureListBox11.Items.Count
        PicChngeSel11.CheckState = CheckState.Unchecked
        PictureListBox12.Items.Clear()
        PiclistboxLbQty12.Text = PictureListBox12.Items.Count
        PicChngeSel12.CheckState = CheckState.Unchecked
        PictureListBox13.Items.Clear()
        PiclistboxLbQty13.Text = PictureListBox13.Items.Count
        PicChngeSel13.CheckState = CheckState.Unchecked
        PictureListBox14.Items.Clear()
        PiclistboxLbQty14.Text = PictureListBox14.Items.Count
        PicChngeSel14.CheckState = CheckState.Unchecked
        PictureListBox15.Items.Clear()
        PiclistboxLbQty15.Text = PictureListBox15.Items.Count
        PicChngeSel15.CheckState = CheckState.Unchecked
        PictureListBox16.Items.Clear()
        PiclistboxLbQty16.Text = PictureListBox16.Items.Count
        PicChngeSel16.CheckState = CheckState.Unchecked

        ' Each front preview DjPicboxN is paired with Screener.PicN and both get the same black
        ' image, so the control panel and the collage screen start out matching. These Screener
        ' assignments sit outside any Try, so an exception here leaves the handler.
        DjPicbox1.Image = My.Resources.bgroundBlack
        Screener.Pic1.Image = My.Resources.bgroundBlack
        DjPicbox2.Image = My.Resources.bgroundBlack
        Screener.Pic2.Image = My.Resources.bgroundBlack
        DjPicbox3.Image = My.Resources.bgroundBlack
        Screener.Pic3.Image = My.Resources.bgroundBlack
        DjPicbox4.Image = My.Resources.bgroundBlack
        Screener.Pic4.Image = My.Resources.bgroundBlack
        DjPicbox5.Image = My.Resources.bgroundBlack
        Screener.Pic5.Image = My.Resources.bgroundBlack
        DjPicbox6.Image = My.Resources.bgroundBlack
        Screener.Pic6.Image = My.Resources.bgroundBlack
        DjPicbox7.Image = My.Resources.bgroundBlack
        Screener.Pic7.Image = My.Resources.bgroundBlack
        DjPicbox8.Image = My.Resources.bgroundBlack
        Screener.Pic8.Image = My.Resources.bgroundBlack


        MainPicTimmingSel.CheckState = CheckState.Unchecked
        MainPicRandomChk.CheckState = CheckState.Unchecked


        ' The background list is cleared and its label shows 0, and both the front preview and
        ' ScreenPic are blanked to the same black image.
        BackGPictureListbox.Items.Clear()
        BAckGMainPicLbQty.Text = BackGPictureListbox.Items.Count
        MainPictureChordM.Image = My.Resources.bgroundBlack
        Screener.ScreenPic.Image = My.Resources.bgroundBlack
        ' The two selector switches are set opposite each other: the first is unchecked and the
        ' second checked.
        ActivarSelectores1.CheckState = CheckState.Unchecked
        ActivarSelectores2.CheckState = CheckState.Checked
        PicChngeSel1.CheckState = CheckState.Checked
        PicChngeSel2.CheckState = CheckState.Checked
        PicChngeSel3.CheckState = CheckState.Checked
        PicChngeSel4.CheckState = CheckState.Checked
        PicChngeSel5.CheckState = CheckState.Checked
        PicChngeSel6.CheckState = CheckState.Checked
        PicChngeSel7.CheckState = CheckState.Checked
        PicChngeSel8.CheckState = CheckState.Checked
        PicChngeSel9.CheckState = CheckState.Checked
        PicChngeSel10.CheckState = CheckState.Checked
        PicChngeSel11.CheckState = CheckState.Checked
        PicChngeSel12.CheckState = CheckState.Checked
        PicChngeSel13.CheckState = CheckState.Checked
        PicChngeSel14.CheckState = CheckState.Checked
        PicChngeSel15.CheckState = CheckState.Checked
        PicChngeSel16.CheckState = CheckState.Checked

        ' Front and external selection and timing options are checked for both selector groups, 1
        ' and 2, so a new collage starts with all of them on.
        FrontSelecAll1.CheckState = CheckState.Checked
        ExternalSelecAll1.CheckState = CheckState.Checked
        FrontPicTimAct1.CheckState = CheckState.Checked
        FrontPicTimActAll.CheckState = CheckState.Checked
        FrontSelecAll2.CheckState = CheckState.Checked
        ExternalSelecAll2.CheckState = CheckState.Checked
        FrontPicTimAct2.CheckState = CheckState.Checked
        FrontPicTimActAll2.CheckState = CheckState.Checked
        ' Most navigation icons, panels and view buttons are hidden so that only the collage
        ' controls remain on CPlayer during the show.
        PicContrlsIcon.Visible = False
        ViewAllFrontPictures.Visible = False
        PicWebPanel.Visible = False
        Functions.Visible = False
        tracksInf.Visible = False
        OpenMixingIcon.Visible = False
        SongFunctionAccessMnu.Visible = False
        AccessLocationSrc.Visible = False
        LoadAllWebPages.Visible = False
        ViewPlayNamesPnl.Visible = False
        MovingIcons.Visible = False
        PlayNamePanelAccess.Visible = False
        StopIconMoving.Visible = False
        CloseCollageM.Visible = False
        IconProfSelect.Visible = False
        IconSimpSelect.Visible = False
        cmChangeSz.Visible = False
        cmChangeSz2.Visible = False
        oneplayerview.Visible = False
        twoplayerview.Visible = False
        eightplayerview.Visible = False
        playbview1.Visible = False
        playbview2.Visible = False
        playbview3.Visible = False
        playbview4.Visible = False
        playbview5.Visible = False
        playbview6.Visible = False
        playbview7.Visible = False
        playbview8.Visible = False
        PicturesMainSel.Visible = False
        ConfigMainSel.Visible = False
        PlayersMainSel.Visible = False
        MiscMainSel.Visible = False
        HelpMainSel.Visible = False
        ' The comparison is evaluated first and its Boolean result is then compared with True, so
        ' each player is shown only when its ViewReprod box is exactly Checked. For example, with
        ' ViewReprod3 checked, cmplayer3 becomes visible and movingP3 is checked; if it is
        ' Unchecked or Indeterminate, cmplayer3 is hidden and movingP3 is unchecked.
        If ViewReprod1.CheckState = CheckState.Checked = True Then cmplayer1.Visible = True Else cmplayer1.Visible = False
        If ViewReprod2.CheckState = CheckState.Checked = True Then cmplayer2.Visible = True Else cmplayer2.Visible = False
        If ViewReprod3.CheckState = CheckState.Checked = True Then cmplayer3.Visible = True Else cmplayer3.Visible = False
        If ViewReprod4.CheckState = CheckState.Checked = True Then cmplayer4.Visible = True Else cmplayer4.Visible = False
        If ViewReprod5.CheckState = CheckState.Checked = True Then cmplayer5.Visible = True Else cmplayer5.Visible = False
        If ViewReprod6.CheckState = CheckState.Checked = True Then cmplayer6.Visible = True Else cmplayer6.Visible = False
        If ViewReprod7.CheckState = CheckState.Checked = True Then cmplayer7.Visible = True Else cmplayer7.Visible = False
        If ViewReprod8.CheckState = CheckState.Checked = True Then cmplayer8.Visible = True Else cmplayer8.Visible = False
        ' Each movingP box is made to match its ViewReprod box, so only the players left visible
        ' above are marked for movement.
        If ViewReprod1.CheckState = CheckState.Checked = True Then movingP1.CheckState = CheckState.Checked Else movingP1.CheckState = CheckState.Unchecked
        If ViewReprod2.CheckState = CheckState.Checked = True Then movingP2.CheckState = CheckState.Checked Else movingP2.CheckState = CheckState.Unchecked
        If ViewReprod3.CheckState = CheckState.Checked = True Then movingP3.CheckState = CheckState.Checked Else movingP3.CheckState = CheckState.Unchecked
        If ViewReprod4.CheckState = CheckState.Checked = True Then movingP4.CheckState = CheckState.Checked Else movingP4.CheckState = CheckState.Unchecked
        If ViewReprod5.CheckState = CheckState.Checked = True Then movingP5.CheckState = CheckState.Checked Else movingP5.CheckState = CheckState.Unchecked
        If ViewReprod6.CheckState = CheckState.Checked = True Then movingP6.CheckState = CheckState.Checked Else movingP6.CheckState = CheckState.Unchecked
        If ViewReprod7.CheckState = CheckState.Checked = True Then movingP7.CheckState = CheckState.Checked Else movingP7.CheckState = CheckState.Unchecked
        If ViewReprod8.CheckState = CheckState.Checked = True Then movingP8.CheckState = CheckState.Checked Else movingP8.CheckState = CheckState.Unchecked
        ChordsDJList1.Visible = False
        ChordsDJList2.Visible = False
        ChordsDJList3.Visible = False
        ChordsDJList4.Visible = False
        ChordsDJList5.Visible = False
        ChordsDJList6.Visible = False
        ChordsDJList7.Visible = False
        ChordsDJList8.Visible = False
        ' The eight player groups are shrunk to 0 by 0 instead of being hidden, so they keep their
        ' Visible state but take no space.
        PlayerGroup1.Size = New System.Drawing.Size(0, 0)
        PlayerGroup2.Size = New System.Drawing.Size(0, 0)
        PlayerGroup3.Size = New System.Drawing.Size(0, 0)
        PlayerGroup4.Size = New System.Drawing.Size(0, 0)
        PlayerGroup5.Size = New System.Drawing.Size(0, 0)
        PlayerGroup6.Size = New System.Drawing.Size(0, 0)
        PlayerGroup7.Size = New System.Drawing.Size(0, 0)
        PlayerGroup8.Size = New System.Drawing.Size(0, 0)
        randomItems.CheckState = CheckState.Checked
        ' CPlayer is restored at the end, after all the resets, so it reappears already in the
        ' collage state.
        Me.WindowState = FormWindowState.Normal
    End Sub

    ''' <summary>
    ''' Every step is inside a single Try, so if Screener.Close or any later call throws, the rest
    ''' is skipped. In that case the DjPicbox layout is not restored and Timer373 is not stopped.
    ''' </summary>
    Private Sub PatternCollageOff_Click(sender As Object, e As System.EventArgs) Handles PatternCollageOff.Click
        Try
            Screener.Close()
            ExternalPicSync.CheckState = CheckState.Unchecked
            FrontSelecAll1.CheckState = CheckState.Unchecked
            ExternalSelecAll1.CheckState = CheckState.Unchecked
            FrontPicTimAct1.CheckState = CheckState.Unchecked
            FrontSelecAll2.CheckState = CheckState.Unchecked
            ExternalSelecAll2.CheckState = CheckState.Unchecked
            FrontPicTimAct2.CheckState = CheckState.Unchecked
            ' Timer372 is stopped before the layout is rebuilt, and Timer373 only after it.
            Timer372.Stop()
            MainContInMovmnt.CheckState = CheckState.Unchecked
            ' These sizes and points rebuild a two-row grid of four previews. Row one starts at
            ' y=25 with height 305 and ends at 330, which is exactly where row two starts. Row two
            ' is 325 high and ends at 655, inside the form height of 656. The columns start at x
            ' 0, 218, 435 and 652. The last column is 222 wide, so it ends at 874, matching the
            ' form width.
            Me.Size = New System.Drawing.Size(874, 656)
            DjPicbox1.Visible = True
            DjPicbox2.Visible = True
            DjPicbox3.Visible = True
            DjPicbox4.Visible = True
            DjPicbox5.Visible = True
            DjPicbox6.Visible = True
            DjPicbox7.Visible = True
            DjPicbox8.Visible = True
            DjPicbox1.Size = New System.Drawing.Size(217, 305)
            DjPicbox2.Size = New System.Drawing.Size(217, 305)
            DjPicbox3.Size = New System.Drawing.Size(217, 305)
            DjPicbox4.Size = New System.Drawing.Size(222, 305)
            DjPicbox5.Size = New System.Drawing.Size(217, 325)
            DjPicbox6.Size = New System.Drawing.Size(217, 325)
            DjPicbox7.Size = New System.Drawing.Size(217, 325)
            DjPicbox8.Size = New System.Drawing.Size(222, 325)
            DjPicbox1.Location = New System.Drawing.Point(0, 25)
            DjPicbox2.Location = New System.Drawing.Point(218, 25)
            DjPicbox3.Location = New System.Drawing.Point(435, 25)
            DjPicbox4.Location = New System.Drawing.Point(652, 25)
            DjPicbox5.Location = New System.Drawing.Point(0, 330)
            DjPicbox6.Location = New System.Drawing.Point(218, 330)
            DjPicbox7.Location = New System.Drawing.Point(435, 330)
            DjPicbox8.Location = New System.Drawing.Point(652, 330)
            Timer373.Stop()
        Catch ex As Exception


        End Try
    End Sub

    ''' <summary>
    ''' Turns Screener's window frame back on, so it can be moved and resized;
    ''' PatternCollageBoff_Click sets it back to None.
    ''' </summary>
    Private Sub PatternCollageBon_Click(sender As Object, e As System.EventArgs) Handles PatternCollageBon.Click
        Try
            Screener.FormBorderStyle = FormBorderStyle.Sizable
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Gives ScreenPic and all eight collage pictures a 3D border. PatternCollageTon_Click clears
    ''' the borders of Pic1 to Pic8, but not ScreenPic's.
    ''' </summary>
    Private Sub PatternCollageToff_Click(sender As Object, e As System.EventArgs) Handles PatternCollageToff.Click
        Try
            Screener.ScreenPic.BorderStyle = BorderStyle.Fixed3D
            Screener.Pic1.BorderStyle = BorderStyle.Fixed3D
            Screener.Pic2.BorderStyle = BorderStyle.Fixed3D
            Screener.Pic3.BorderStyle = BorderStyle.Fixed3D
            Screener.Pic4.BorderStyle = BorderStyle.Fixed3D
            Screener.Pic5.BorderStyle = BorderStyle.Fixed3D
            Screener.Pic6.BorderStyle = BorderStyle.Fixed3D
            Screener.Pic7.BorderStyle = BorderStyle.Fixed3D
            Screener.Pic8.BorderStyle = BorderStyle.Fixed3D
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Maximizes the collage screen while restoring CPlayer to Normal, so both windows are
    ''' available at once.
    ''' </summary>
    Private Sub PatternCollageMax_Click(sender As Object, e As System.EventArgs) Handles PatternCollageMax.Click
        Try
            Screener.WindowState = FormWindowState.Maximized
            Me.WindowState = FormWindowState.Normal
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' The border is made sizable before Screener is minimized. Screener and CPlayer then go to the
    ''' taskbar together.
    ''' </summary>
    Private Sub PatternCollageMin_Click(sender As Object, e As System.EventArgs) Handles PatternCollageMin.Click
        Try
            Screener.FormBorderStyle = FormBorderStyle.Sizable
            Screener.WindowState = FormWindowState.Minimized
            Me.WindowState = FormWindowState.Minimized
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Lets the user pick a color that becomes both Screener's back color and its TransparencyKey.
    ''' Any area painted in that color is shown as see-through.
    ''' </summary>
    Private Sub PatternCollageTon_Click(sender As Object, e As System.EventArgs) Handles PatternCollageTon.Click
        Try
            Screener.AllowTransparency = True
            ' On Cancel the dialog is reset, so its Color goes back to the dialog's default. The
            ' lines below then use that default as both the key and the back color. On OK, the
            ' chosen color is applied here and then applied again below.
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
            Else
                Screener.BackColor = ColorDialog1.Color
            End If
            ' TransparencyKey and BackColor are given the same value, which is what makes
            ' Screener's empty background transparent.
            Screener.TransparencyKey = ColorDialog1.Color
            Screener.BackColor = ColorDialog1.Color
            ' ScreenPic's background image is removed so that its back color, rather than an
            ' image, shows in the transparent areas.
            Screener.ScreenPic.BackgroundImage = Nothing
            ' Pic1 to Pic8 lose their borders so no frame is drawn around the pictures on the
            ' transparent screen; ScreenPic's border is left as it is.
            Screener.Pic1.BorderStyle = BorderStyle.None
            Screener.Pic2.BorderStyle = BorderStyle.None
            Screener.Pic3.BorderStyle = BorderStyle.None
            Screener.Pic4.BorderStyle = BorderStyle.None
            Screener.Pic5.BorderStyle = BorderStyle.None
            Screener.Pic6.BorderStyle = BorderStyle.None
            Screener.Pic7.BorderStyle = BorderStyle.None
            Screener.Pic8.BorderStyle = BorderStyle.None
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Removes Screener's window frame again, matching the borderless full-screen state set by
    ''' PatternCollage_Click.
    ''' </summary>
    Private Sub PatternCollageBoff_Click(sender As Object, e As System.EventArgs) Handles PatternCollageBoff.Click
        Try
            Screener.FormBorderStyle = FormBorderStyle.None
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Runs the selections collage and silently ignores any exception it raises.
    ''' </summary>
    Private Sub SelectionsCollage_Click(sender As Object, e As System.EventArgs) Handles SelectionsCollage.Click
        Try
            MusicSelectionsCollage()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Closes the PlayerControl form; any exception on closing is ignored.
    ''' </summary>
    Private Sub CollageSenderOff_Click(sender As Object, e As System.EventArgs) Handles CollageSenderOff.Click
        Try
            PlayerControl.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Calls crlocations and ignores any exception it throws.
    ''' </summary>
    Private Sub PicPopOutsCollage_Click(sender As Object, e As System.EventArgs) Handles PicPopOutsCollage.Click
        Try
            crlocations()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The two pop-out options on PlayerControl are unchecked first, and then the eight CreateText
    ''' forms are closed in order, 1 to 8. If one Close throws, the forms after it stay open,
    ''' because the whole sequence shares one Try.
    ''' </summary>
    Private Sub SelectionsCollageOff_Click(sender As Object, e As System.EventArgs) Handles SelectionsCollageOff.Click
        Try
            PlayerControl.ExtendToTPopOuts.CheckState = CheckState.Unchecked
            PlayerControl.AddMovToTxtPopOuts.CheckState = CheckState.Unchecked
            CreateText1.Close()
            CreateText2.Close()
            CreateText3.Close()
            CreateText4.Close()
            CreateText5.Close()
            CreateText6.Close()
            CreateText7.Close()
            CreateText8.Close()

        Catch ex As Exception
        End Try

    End Sub

End Class

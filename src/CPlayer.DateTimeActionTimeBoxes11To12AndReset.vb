' Event handlers for the CPlayer form. They cover the date/time activation boxes for slots 11 and
' 12, the time-copy buttons, play and stop for the first created player, the chord-list and player
' visibility toggles, the eight-player layout, and a reset of every date/time activation box. The
' two CheckedChanged handlers follow one flow: force date/time function mode, mirror the time box
' onto its date box, then walk all thirteen date/time pairs to start Timer98 or hide each
' incomplete pair's labels. ActivateReset_Click unchecks those same boxes, so the slot 11 and 12
' handlers run during a reset. Every handler except SoundMediaPlay1_Click ends in an empty Catch,
' so a failing step leaves earlier assignments in place. Option Compare Text makes string
' comparisons in this file case-insensitive.
Option Compare Text

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs whenever time box 11 changes state, whether the user clicked it or code such as
    ''' ActivateReset_Click set it.
    ''' </summary>
    Private Sub TaTmeChckBox11_CheckedChanged(sender As Object, e As EventArgs) Handles TaTmeChckBox11.CheckedChanged
        Try
            ' Any change to this slot's time box, checked or unchecked, switches the function mode
            ' to date/time and clears the song, photo and index-song modes.
            DateTimeFunctionsCheckBox.CheckState = CheckState.Checked
            SongFunctionsCheckBox.CheckState = CheckState.Unchecked
            PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked
            IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked

            ' A checked time box pulls its date box along. Every other state falls into the Else
            ' and forces both boxes to Unchecked. That includes Indeterminate, which still reports
            ' Checked as True, so leaving Indeterminate changes Checked and runs this handler once
            ' more.
            If TaTmeChckBox11.CheckState = Checkstate.Checked Then
                TaDtChckBox11.CheckState = CheckState.Checked
            Else
                TaDtChckBox11.CheckState = CheckState.Unchecked
                TaTmeChckBox11.CheckState = CheckState.Unchecked
            End If
            ' Each of the thirteen blocks below tests one date/time pair. A complete pair enables
            ' Timer98, and nothing in this handler disables it again. The inner mode test reads
            ' the box set at the top of this handler, so it passes unless something in between
            ' changed it.
            If TimechkActivatebox1.Checked And DatechkActbox1.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                ' An incomplete pair hides its own number and labels and also the shared
                ' funtionlabel. funtionlabel is therefore left visible only when all thirteen
                ' pairs are complete. Example: with only pair 11 ticked, this first block already
                ' hides it.
                funtionlabel.Visible = False
                functionNum.Visible = False
                faLabel1.Visible = False
                mfLabel1.Visible = False
            End If
            If TaDtChckBox1.Checked And TaTmeChckBox1.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                ' Pair 1 hides faLabel1, the same label the activation pair above uses, and has no
                ' mfLabel of its own; pairs 9 to 12 hide only their functionNum.
                functionNum1.Visible = False
                faLabel1.Visible = False
            End If
            If TaDtChckBox2.Checked And TaTmeChckBox2.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum2.Visible = False
                faLabel2.Visible = False
                mfLabel2.Visible = False
            End If
            If TaDtChckBox3.Checked And TaTmeChckBox3.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum3.Visible = False
                faLabel3.Visible = False
                mfLabel3.Visible = False
            End If
            If TaDtChckBox4.Checked And TaTmeChckBox4.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum4.Visible = False
                faLabel4.Visible = False
                mfLabel4.Visible = False
            End If
            If TaDtChckBox5.Checked And TaTmeChckBox5.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum5.Visible = False
                faLabel5.Visible = False
                mfLabel5.Visible = False
            End If
            If TaDtChckBox6.Checked And TaTmeChckBox6.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum6.Visible = False
                faLabel6.Visible = False
                mfLabel6.Visible = False
            End If
            If TaDtChckBox7.Checked And TaTmeChckBox7.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum7.Visible = False
                faLabel7.Visible = False
                mfLabel7.Visible = False
            End If
            If TaDtChckBox8.Checked And TaTmeChckBox8.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum8.Visible = False
                faLabel8.Visible = False
                mfLabel8.Visible = False
            End If
            If TaDtChckBox9.Checked And TaTmeChckBox9.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum9.Visible = False
            End If
            If TaDtChckBox10.Checked And TaTmeChckBox10.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum10.Visible = False
            End If
            If TaDtChckBox11.Checked And TaTmeChckBox11.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum11.Visible = False
            End If
            If TaDtChckBox12.Checked And TaTmeChckBox12.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum12.Visible = False
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as the slot 11 handler, but mirroring time box 12 onto date box 12 before
    ''' rechecking all thirteen pairs.
    ''' </summary>
    Private Sub TaTmeChckBox12_CheckedChanged(sender As Object, e As EventArgs) Handles TaTmeChckBox12.CheckedChanged
        Try
            DateTimeFunctionsCheckBox.CheckState = CheckState.Checked
            SongFunctionsCheckBox.CheckState = CheckState.Unchecked
            PhotoFunctionsCheckBox.CheckState = CheckState.Unchecked
            IndexSongFunctionsCheckbox.CheckState = CheckState.Unchecked
            If TaTmeChckBox12.CheckState = Checkstate.Checked Then
                TaDtChckBox12.CheckState = CheckState.Checked
            Else
                TaDtChckBox12.CheckState = CheckState.Unchecked
                TaTmeChckBox12.CheckState = CheckState.Unchecked
            End If
            If TimechkActivatebox1.Checked And DatechkActbox1.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum.Visible = False
                faLabel1.Visible = False
                mfLabel1.Visible = False
            End If
            If TaDtChckBox1.Checked And TaTmeChckBox1.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum1.Visible = False
                faLabel1.Visible = False
            End If
            If TaDtChckBox2.Checked And TaTmeChckBox2.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum2.Visible = False
                faLabel2.Visible = False
                mfLabel2.Visible = False
            End If
            If TaDtChckBox3.Checked And TaTmeChckBox3.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum3.Visible = False
                faLabel3.Visible = False
                mfLabel3.Visible = False
            End If
            If TaDtChckBox4.Checked And TaTmeChckBox4.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum4.Visible = False
                faLabel4.Visible = False
                mfLabel4.Visible = False
            End If
            If TaDtChckBox5.Checked And TaTmeChckBox5.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum5.Visible = False
                faLabel5.Visible = False
                mfLabel5.Visible = False
            End If
            If TaDtChckBox6.Checked And TaTmeChckBox6.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum6.Visible = False
                faLabel6.Visible = False
                mfLabel6.Visible = False
            End If
            If TaDtChckBox7.Checked And TaTmeChckBox7.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum7.Visible = False
                faLabel7.Visible = False
                mfLabel7.Visible = False
            End If
            If TaDtChckBox8.Checked And TaTmeChckBox8.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum8.Visible = False
                faLabel8.Visible = False
                mfLabel8.Visible = False
            End If
            If TaDtChckBox9.Checked And TaTmeChckBox9.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum9.Visible = False
            End If
            If TaDtChckBox10.Checked And TaTmeChckBox10.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum10.Visible = False
            End If
            If TaDtChckBox11.Checked And TaTmeChckBox11.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum11.Visible = False
            End If
            If TaDtChckBox12.Checked And TaTmeChckBox12.Checked Then
                If DateTimeFunctionsCheckBox.CheckState = CheckState.Checked Then
                    Timer98.Enabled = True
                End If
            Else
                funtionlabel.Visible = False
                functionNum12.Visible = False
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Closes the picture hover panel by hiding it; the panel itself is kept.
    ''' </summary>
    Public Sub TIClosebtn1_Click(sender As Object, e As EventArgs) Handles TIClosebtn1.Click
        Try

            PictureHoverPanel.Visible = False
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Copies STimeLabel's text into time box 11 as it stands, with no parsing or format check. The
    ''' buttons for slots 10 and 12 below do the same for their own boxes.
    ''' </summary>
    Public Sub TAinstTimePutter11_Click(sender As Object, e As EventArgs) Handles TAinstTimePutter11.Click
        Try
            TAtimeBox11.Text = STimeLabel.Text
        Catch
        End Try
    End Sub
    Public Sub TAinstTimePutter10_Click(sender As Object, e As EventArgs) Handles TAinstTimePutter10.Click
        Try
            TAtimeBox10.Text = STimeLabel.Text
        Catch
        End Try
    End Sub
    Public Sub TAinstTimePutter12_Click(sender As Object, e As EventArgs) Handles TAinstTimePutter12.Click
        Try

            TAtimeBox12.Text = STimeLabel.Text
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Hides the activation-reset message; nothing is reset here.
    ''' </summary>
    Public Sub ActRestMsgClose_Click(sender As Object, e As EventArgs) Handles ActRestMsgClose.Click
        Try
            ActResetMsg.Visible = False
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Starts the selected song of CreateListBox1. In pop-out mode it hands the item to
    ''' CreatePic1's media player at the track bar's volume; otherwise it only unmutes and, in
    ''' random mode, moves the selection. With no item selected, the Try does nothing.
    ''' </summary>
    Public Sub SoundMediaPlay1_Click(sender As Object, e As EventArgs) Handles SoundMediaPlay1.Click
        Try
            If PictureFrameSizer.PopOutVideoInt.CheckState = CheckState.Checked Then
                If CreateListBox1.SelectedIndex >= 0 Then
                    MutePlayer1.CheckState = CheckState.Unchecked
                    If PlayInRndmMode.CheckState = CheckState.Checked Then
                        ' Seeding from a fresh Guid hash gives a different sequence on each click,
                        ' even for two clicks within the same clock tick. The upper bound of Next
                        ' is exclusive: a SelQty1 of 5 yields an index from 0 to 4.
                        Dim BrndBGPopNum As New Random(Guid.NewGuid().GetHashCode())
                        Dim RndmSongIndex1 As Integer = BrndBGPopNum.Next(0, CInt(SelQty1.Text))
                        CreateListBox1.SelectedIndex = RndmSongIndex1
                        ' The player gets a new URL only while CreatePic1 is shown. The volume is
                        ' applied before the URL so the new track uses the track bar's level.
                        If CreatePic1.Visible = True Then
                            CreatePic1.CoverPageMediaPlayer.settings.volume = SoundMediaTrackBar1.Value
                            CreatePic1.CoverPageMediaPlayer.URL = CreateListBox1.SelectedItem
                        End If
                    Else
                        If CreatePic1.Visible = True Then
                            CreatePic1.CoverPageMediaPlayer.settings.volume = SoundMediaTrackBar1.Value
                            CreatePic1.CoverPageMediaPlayer.URL = CreateListBox1.SelectedItem
                        End If
                    End If
                End If
            Else
                ' Outside pop-out mode no URL is set; selecting the item is the whole effect of
                ' the click.
                If CreateListBox1.SelectedIndex >= 0 Then
                    MutePlayer1.CheckState = CheckState.Unchecked
                    If PlayInRndmMode.CheckState = CheckState.Checked Then
                        Dim BrndBGPopNum As New Random(Guid.NewGuid().GetHashCode())
                        Dim RndmSongIndex1 As Integer = BrndBGPopNum.Next(0, CInt(SelQty1.Text))
                        CreateListBox1.SelectedIndex = RndmSongIndex1
                    End If
                End If
            End If
        Catch
            ' Fallback when the play step fails, for example when SelQty1 is not a number or names
            ' more songs than the list holds. It steps to the next list item instead, when SelQty1
            ' is above zero and a next item exists.
            If PictureFrameSizer.PopOutVideoInt.CheckState = CheckState.Checked Then
                ' Val reads leading digits and gives 0 for text without any, so "abc" blocks the
                ' step while "3 songs" counts as 3, even though CInt rejected it. Example:
                ' SelectedIndex 2 with 3 items gives 3 < 3, so nothing moves.
                If Val(SelQty1.Text) > 0 AndAlso CreateListBox1.SelectedIndex + 1 < CreateListBox1.Items.Count Then

                    CreateListBox1.SelectedIndex = CreateListBox1.SelectedIndex + 1
                    If CreatePic1.Visible = True Then
                        CreatePic1.CoverPageMediaPlayer.settings.volume = SoundMediaTrackBar1.Value
                        CreatePic1.CoverPageMediaPlayer.URL = CreateListBox1.SelectedItem
                    End If
                End If
            Else
                If Val(SelQty1.Text) > 0 AndAlso CreateListBox1.SelectedIndex + 1 < CreateListBox1.Items.Count Then

                    CreateListBox1.SelectedIndex = CreateListBox1.SelectedIndex + 1
                    ' Outside pop-out mode, only this fallback starts Timer110 and Timer118. A
                    ' zero or negative SelQty1, or no next item, stops them.
                    Timer110.Start()
                    Timer118.Start()
                Else
                    Timer110.Stop()
                    Timer118.Stop()
                End If
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Clears the pop-out player's URL. Outside pop-out mode the click changes nothing.
    ''' </summary>
    Public Sub SoundMediaStop1_Click(sender As Object, e As EventArgs) Handles SoundMediaStop1.Click
        Try
            If PictureFrameSizer.PopOutVideoInt.CheckState = CheckState.Checked Then
                CreatePic1.CoverPageMediaPlayer.URL = ""
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Hides all eight chord lists. IconProfSelect_Click below brings back only those whose
    ''' ViewReprod box is checked.
    ''' </summary>
    Public Sub IconSimpSelect_Click(sender As Object, e As EventArgs) Handles IconSimpSelect.Click
        Try
            Try
                ChordsDJList1.Visible = False
                ChordsDJList2.Visible = False
                ChordsDJList3.Visible = False
                ChordsDJList4.Visible = False
                ChordsDJList5.Visible = False
                ChordsDJList6.Visible = False
                ChordsDJList7.Visible = False
                ChordsDJList8.Visible = False

            Catch ex As Exception
            End Try
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Shows each chord list whose matching ViewReprod box is checked and leaves the rest as they
    ''' are. Lists hidden by IconSimpSelect_Click stay hidden for unchecked players.
    ''' </summary>
    Public Sub IconProfSelect_Click(sender As Object, e As EventArgs) Handles IconProfSelect.Click
        Try
            If ViewReprod1.CheckState = Checkstate.Checked Then
                ChordsDJList1.Visible = True
            End If
            If ViewReprod2.CheckState = Checkstate.Checked Then
                ChordsDJList2.Visible = True
            End If
            If ViewReprod3.CheckState = Checkstate.Checked Then
                ChordsDJList3.Visible = True
            End If
            If ViewReprod4.CheckState = Checkstate.Checked Then
                ChordsDJList4.Visible = True
            End If
            If ViewReprod5.CheckState = Checkstate.Checked Then
                ChordsDJList5.Visible = True
            End If
            If ViewReprod6.CheckState = Checkstate.Checked Then
                ChordsDJList6.Visible = True
            End If
            If ViewReprod7.CheckState = Checkstate.Checked Then
                ChordsDJList7.Visible = True
            End If
            If ViewReprod8.CheckState = Checkstate.Checked Then
                ChordsDJList8.Visible = True
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Arranges the eight-player view only when all eight ViewReprod boxes are checked. Each nested
    ''' test shows the same bilingual warning when its pair of boxes fails.
    ''' </summary>
    Public Sub eightplayerview_Click_1(sender As Object, e As EventArgs) Handles eightplayerview.Click
        Try
            If ViewReprod1.CheckState = Checkstate.Checked And ViewReprod2.CheckState = Checkstate.Checked Then
                If ViewReprod3.CheckState = Checkstate.Checked And ViewReprod4.CheckState = Checkstate.Checked Then
                    If ViewReprod5.CheckState = Checkstate.Checked And ViewReprod6.CheckState = Checkstate.Checked Then
                        If ViewReprod7.CheckState = Checkstate.Checked And ViewReprod8.CheckState = Checkstate.Checked Then
                            ' With EducChk checked, display and arranger run here and again below,
                            ' and the DjPicbox grid is placed between the two calls.
                            If EducChk.CheckState = Checkstate.Checked Then
                                display()
                                arranger()
                                ' The picture boxes form a 2 by 4 grid. The top row sits at y 25
                                ' with height 305, ending at 330, where the bottom row starts with
                                ' height 325. Columns start at 0, 218, 435 and 652. The first
                                ' column is 217 wide, leaving a 1 px gap before column 2; columns
                                ' 2 to 4 abut (218+217=435, 435+217=652). The last column is 222
                                ' wide and reaches x 874.
                                DjPicbox1.Location = New System.Drawing.Point(0, 25)
                                DjPicbox2.Location = New System.Drawing.Point(218, 25)
                                DjPicbox3.Location = New System.Drawing.Point(435, 25)
                                DjPicbox4.Location = New System.Drawing.Point(652, 25)
                                DjPicbox5.Location = New System.Drawing.Point(0, 330)
                                DjPicbox6.Location = New System.Drawing.Point(218, 330)
                                DjPicbox7.Location = New System.Drawing.Point(435, 330)
                                DjPicbox8.Location = New System.Drawing.Point(652, 330)

                                DjPicbox1.Size = New Size(217, 305)
                                DjPicbox2.Size = New Size(217, 305)
                                DjPicbox3.Size = New Size(217, 305)
                                DjPicbox4.Size = New Size(222, 305)
                                DjPicbox5.Size = New Size(217, 325)
                                DjPicbox6.Size = New Size(217, 325)
                                DjPicbox7.Size = New Size(217, 325)
                                DjPicbox8.Size = New Size(222, 325)
                                ViewFrontPictures()
                            End If
                            ' A docked control is placed by its parent and ignores Location and
                            ' Size. Each chord list is therefore undocked before display and
                            ' arranger run.
                            ChordsDJList1.Dock = DockStyle.None
                            ChordsDJList2.Dock = DockStyle.None
                            ChordsDJList3.Dock = DockStyle.None
                            ChordsDJList4.Dock = DockStyle.None
                            ChordsDJList5.Dock = DockStyle.None
                            ChordsDJList6.Dock = DockStyle.None
                            ChordsDJList7.Dock = DockStyle.None
                            ChordsDJList8.Dock = DockStyle.None
                            display()
                            arranger()

                            ' The eight viewlinecontrol items are hidden in every accepted
                            ' eight-player arrangement, with or without EducChk.
                            viewlinecontrolA.Visible = False
                            viewlinecontrolB.Visible = False
                            viewlinecontrolC.Visible = False
                            viewlinecontrolD.Visible = False
                            viewlinecontrolE.Visible = False
                            viewlinecontrolF.Visible = False
                            viewlinecontrolG.Visible = False
                            viewlinecontrolH.Visible = False
                        Else
                            MsgBox("Activate all 8 Players." + vbCr + "Activar los 8 Reproductores.", MsgBoxStyle.Exclamation, "Pelnelia")
                        End If
                    Else
                        MsgBox("Activate all 8 Players." + vbCr + "Activar los 8 Reproductores.", MsgBoxStyle.Exclamation, "Pelnelia")
                    End If
                Else
                    MsgBox("Activate all 8 Players." + vbCr + "Activar los 8 Reproductores.", MsgBoxStyle.Exclamation, "Pelnelia")
                End If
            Else
                MsgBox("Activate all 8 Players." + vbCr + "Activar los 8 Reproductores.", MsgBoxStyle.Exclamation, "Pelnelia")
            End If

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Hides all eight cmplayer controls. cmChangeSz2_Click restores only those whose ViewReprod
    ''' box is checked.
    ''' </summary>
    Public Sub cmChangeSz_Click(sender As Object, e As EventArgs) Handles cmChangeSz.Click
        Try
            cmplayer1.Visible = False
            cmplayer2.Visible = False
            cmplayer3.Visible = False
            cmplayer4.Visible = False
            cmplayer5.Visible = False
            cmplayer6.Visible = False
            cmplayer7.Visible = False
            cmplayer8.Visible = False

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Reshows each cmplayer whose ViewReprod box is checked; unchecked players keep whatever
    ''' visibility they had.
    ''' </summary>
    Public Sub cmChangeSz2_Click(sender As Object, e As EventArgs) Handles cmChangeSz2.Click
        Try
            If ViewReprod1.CheckState = Checkstate.Checked Then
                cmplayer1.Visible = True
            End If
            If ViewReprod2.CheckState = Checkstate.Checked Then
                cmplayer2.Visible = True
            End If
            If ViewReprod3.CheckState = Checkstate.Checked Then
                cmplayer3.Visible = True
            End If
            If ViewReprod4.CheckState = Checkstate.Checked Then
                cmplayer4.Visible = True
            End If
            If ViewReprod5.CheckState = Checkstate.Checked Then
                cmplayer5.Visible = True
            End If
            If ViewReprod6.CheckState = Checkstate.Checked Then
                cmplayer6.Visible = True
            End If
            If ViewReprod7.CheckState = Checkstate.Checked Then
                cmplayer7.Visible = True
            End If
            If ViewReprod8.CheckState = Checkstate.Checked Then
                cmplayer8.Visible = True
            End If
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Unchecks all 26 date/time activation boxes: the main pair plus the date and time boxes for
    ''' slots 1 to 12. Each change of Checked raises CheckedChanged. Unchecking a ticked time box 11
    ''' or 12 therefore runs the handlers above, which force DateTimeFunctionsCheckBox to Checked
    ''' and clear the other function modes.
    ''' </summary>
    Public Sub ActivateReset_Click(sender As Object, e As EventArgs) Handles ActivateReset.Click
        Try
            DatechkActbox1.CheckState = CheckState.Unchecked
            TimechkActivatebox1.CheckState = CheckState.Unchecked
            ' Date boxes are cleared before time boxes. When the slot 11 and 12 handlers fire on
            ' their time box, their date box is already unchecked, and their Else branch only
            ' confirms that state.
            TaDtChckBox1.CheckState = CheckState.Unchecked
            TaDtChckBox2.CheckState = CheckState.Unchecked
            TaDtChckBox3.CheckState = CheckState.Unchecked
            TaDtChckBox4.CheckState = CheckState.Unchecked
            TaDtChckBox5.CheckState = CheckState.Unchecked
            TaDtChckBox6.CheckState = CheckState.Unchecked
            TaDtChckBox7.CheckState = CheckState.Unchecked
            TaDtChckBox8.CheckState = CheckState.Unchecked
            TaDtChckBox9.CheckState = CheckState.Unchecked
            TaDtChckBox10.CheckState = CheckState.Unchecked
            TaDtChckBox11.CheckState = CheckState.Unchecked
            TaDtChckBox12.CheckState = CheckState.Unchecked
            TaTmeChckBox1.CheckState = CheckState.Unchecked
            TaTmeChckBox2.CheckState = CheckState.Unchecked
            TaTmeChckBox3.CheckState = CheckState.Unchecked
            TaTmeChckBox4.CheckState = CheckState.Unchecked
            TaTmeChckBox5.CheckState = CheckState.Unchecked
            TaTmeChckBox6.CheckState = CheckState.Unchecked
            TaTmeChckBox7.CheckState = CheckState.Unchecked
            TaTmeChckBox8.CheckState = CheckState.Unchecked
            TaTmeChckBox9.CheckState = CheckState.Unchecked
            TaTmeChckBox10.CheckState = CheckState.Unchecked
            TaTmeChckBox11.CheckState = CheckState.Unchecked
            TaTmeChckBox12.CheckState = CheckState.Unchecked
        Catch
        End Try
    End Sub
End Class

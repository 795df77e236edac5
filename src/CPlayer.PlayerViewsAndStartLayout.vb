' Switches the player form between layouts by changing the visibility, size, dock and position of
' eight parallel sets of controls, one set for each player numbered 1 to 8. CPatterLoad sets the
' start layout, with only player 1's list, view and group showing, and loadDifferentSavedSettings
' then restores the saved front pictures and their geometry. The show and hide methods for lists,
' player views and player groups undo each other in pairs. EightPlayerViewer builds the
' eight-player grid only when all eight ViewReprod boxes are checked. Each method's Catch is
' empty, so an exception ends that method at the failing line and keeps the changes already made.
' Option Compare Text makes every string test here case-insensitive, so a HidingPlist value of
' "hide" or "HIDE" matches "Hide".
Option Compare Text
Imports WMPLib
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

#Region " Código generado por el Diseñador de Windows Forms "

#End Region

    ''' <summary>
    ''' Makes all eight chord lists visible. CPatterLoad hides lists 2 to 8, and this method shows
    ''' them again.
    ''' </summary>
    Public Sub viewPlayerslists()
        Try

            ChordsDJList1.Visible = True
            ChordsDJList2.Visible = True
            ChordsDJList3.Visible = True
            ChordsDJList4.Visible = True
            ChordsDJList5.Visible = True
            ChordsDJList6.Visible = True
            ChordsDJList7.Visible = True
            ChordsDJList8.Visible = True

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Hides all eight player views and leaves their size and position unchanged. viewPlayersViews
    ''' reverses it.
    ''' </summary>
    Public Sub hidePlayersViews()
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

    Public Sub viewPlayersViews()
        Try

            cmplayer1.Visible = True
            cmplayer2.Visible = True
            cmplayer3.Visible = True
            cmplayer4.Visible = True
            cmplayer5.Visible = True
            cmplayer6.Visible = True
            cmplayer7.Visible = True
            cmplayer8.Visible = True


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Collapses each group to 0 by 0 instead of setting Visible to False. The group keeps its
    ''' location and children, and ViewPlayerGroups makes it appear again by restoring its size.
    ''' </summary>
    Public Sub HidePlayerGroups()

        Try

            PlayerGroup1.Size = New System.Drawing.Size(0, 0)
            PlayerGroup2.Size = New System.Drawing.Size(0, 0)
            PlayerGroup3.Size = New System.Drawing.Size(0, 0)
            PlayerGroup4.Size = New System.Drawing.Size(0, 0)
            PlayerGroup5.Size = New System.Drawing.Size(0, 0)
            PlayerGroup6.Size = New System.Drawing.Size(0, 0)
            PlayerGroup7.Size = New System.Drawing.Size(0, 0)
            PlayerGroup8.Size = New System.Drawing.Size(0, 0)

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Uses 217 by 195, the same size CPatterLoad gives group 1, so switching back matches the
    ''' start layout.
    ''' </summary>
    Public Sub ViewPlayerGroups()
        Try


            PlayerGroup1.Size = New System.Drawing.Size(217, 195)
            PlayerGroup2.Size = New System.Drawing.Size(217, 195)
            PlayerGroup3.Size = New System.Drawing.Size(217, 195)
            PlayerGroup4.Size = New System.Drawing.Size(217, 195)
            PlayerGroup5.Size = New System.Drawing.Size(217, 195)
            PlayerGroup6.Size = New System.Drawing.Size(217, 195)
            PlayerGroup7.Size = New System.Drawing.Size(217, 195)
            PlayerGroup8.Size = New System.Drawing.Size(217, 195)

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' All eight ViewReprod boxes must be Checked. The four nested tests each send a failing pair
    ''' to the same bilingual message, so the user sees one message whichever player is off.
    ''' </summary>
    Public Sub EightPlayerViewer()
        Try

            If ViewReprod1.CheckState = CheckState.Checked And ViewReprod2.CheckState = CheckState.Checked Then
                If ViewReprod3.CheckState = CheckState.Checked And ViewReprod4.CheckState = CheckState.Checked Then
                    If ViewReprod5.CheckState = CheckState.Checked And ViewReprod6.CheckState = CheckState.Checked Then
                        If ViewReprod7.CheckState = CheckState.Checked And ViewReprod8.CheckState = CheckState.Checked Then


                            ' The picture grid is laid out only in this mode. The list and
                            ' line-control steps after this block run whether EducChk is checked
                            ' or not, so display and arranger run twice when it is checked.
                            If EducChk.CheckState = CheckState.Checked Then
                                display()
                                arranger()

                                ' This is a 2 by 4 grid. The columns start at 0, 218, 435 and 652:
                                ' 0+217 leaves a 1-pixel gap before 218, and 218+217=435 and
                                ' 435+217=652 leave none. The top row starts at y=25 and is 305
                                ' high, ending at 330, which is exactly where the bottom row
                                ' starts.
                                DjPicbox1.Location = New Point(0, 25)
                                DjPicbox2.Location = New Point(218, 25)
                                DjPicbox3.Location = New Point(435, 25)
                                DjPicbox4.Location = New Point(652, 25)
                                DjPicbox5.Location = New Point(0, 330)
                                DjPicbox6.Location = New Point(218, 330)
                                DjPicbox7.Location = New Point(435, 330)
                                DjPicbox8.Location = New Point(652, 330)

                                DjPicbox1.Size = New System.Drawing.Size(217, 305)
                                DjPicbox2.Size = New System.Drawing.Size(217, 305)
                                DjPicbox3.Size = New System.Drawing.Size(217, 305)
                                ' The right-hand column is 5 pixels wider, so it ends at
                                ' 652+222=874. The bottom row below is 325 high and ends at y=655.
                                DjPicbox4.Size = New System.Drawing.Size(222, 305)

                                DjPicbox5.Size = New System.Drawing.Size(217, 325)
                                DjPicbox6.Size = New System.Drawing.Size(217, 325)
                                DjPicbox7.Size = New System.Drawing.Size(217, 325)
                                DjPicbox8.Size = New System.Drawing.Size(222, 325)
                                ViewFrontPictures()

                            End If

                            ' Undocking lets arranger or later layout code place the lists by
                            ' location instead of filling their parent.
                            ChordsDJList1.Dock = Windows.Forms.DockStyle.None
                            ChordsDJList2.Dock = Windows.Forms.DockStyle.None
                            ChordsDJList3.Dock = Windows.Forms.DockStyle.None
                            ChordsDJList4.Dock = Windows.Forms.DockStyle.None
                            ChordsDJList5.Dock = Windows.Forms.DockStyle.None
                            ChordsDJList6.Dock = Windows.Forms.DockStyle.None
                            ChordsDJList7.Dock = Windows.Forms.DockStyle.None
                            ChordsDJList8.Dock = Windows.Forms.DockStyle.None

                            display()
                            arranger()
                            viewlinecontrolA.Visible = False
                            viewlinecontrolB.Visible = False
                            viewlinecontrolC.Visible = False
                            viewlinecontrolD.Visible = False
                            viewlinecontrolE.Visible = False
                            viewlinecontrolF.Visible = False
                            viewlinecontrolG.Visible = False
                            viewlinecontrolH.Visible = False

                        Else
                            MessageBox.Show("Activate all 8 Players" & Chr(13) & "Activar los 8 Reproductores")

                        End If

                    Else

                        MessageBox.Show("Activate all 8 Players" & Chr(13) & "Activar los 8 Reproductores")
                    End If

                Else

                    MessageBox.Show("Activate all 8 Players" & Chr(13) & "Activar los 8 Reproductores")
                End If

            Else

                MessageBox.Show("Activate all 8 Players" & Chr(13) & "Activar los 8 Reproductores")
            End If




        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Sets the start layout. Only player 1's list, view and group are shown, and group 1 gets the
    ''' same 217 by 195 size that ViewPlayerGroups uses.
    ''' </summary>
    Public Sub CPatterLoad()

        Try

            ChordsDJList1.Visible = True
            ChordsDJList2.Visible = False
            ChordsDJList3.Visible = False
            ChordsDJList4.Visible = False
            ChordsDJList5.Visible = False
            ChordsDJList6.Visible = False
            ChordsDJList7.Visible = False
            ChordsDJList8.Visible = False

            cmplayer1.Visible = True
            cmplayer2.Visible = False
            cmplayer3.Visible = False
            cmplayer4.Visible = False
            cmplayer5.Visible = False
            cmplayer6.Visible = False
            cmplayer7.Visible = False
            cmplayer8.Visible = False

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
            PlayNamePanelAccess.Visible = False
            MovingIcons.Visible = False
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
            ' The menu selectors are hidden but given fixed widths, so they already have their
            ' size when other code makes them visible.
            PicturesMainSel.Visible = False
            PicturesMainSel.Size = New System.Drawing.Size(75, 25)
            ConfigMainSel.Visible = False
            ConfigMainSel.Size = New System.Drawing.Size(98, 25)
            PlayersMainSel.Visible = False
            PlayersMainSel.Size = New System.Drawing.Size(290, 25)
            MiscMainSel.Visible = False
            MiscMainSel.Size = New System.Drawing.Size(98, 25)
            HelpMainSel.Visible = False
            HelpMainSel.Size = New System.Drawing.Size(82, 25)
            PlayerGroup1.Size = New System.Drawing.Size(217, 195)
            ' Groups 2 to 8 are collapsed to zero size, as in HidePlayerGroups, rather than
            ' hidden.
            PlayerGroup2.Size = New System.Drawing.Size(0, 0)
            PlayerGroup3.Size = New System.Drawing.Size(0, 0)
            PlayerGroup4.Size = New System.Drawing.Size(0, 0)
            PlayerGroup5.Size = New System.Drawing.Size(0, 0)
            PlayerGroup6.Size = New System.Drawing.Size(0, 0)
            PlayerGroup7.Size = New System.Drawing.Size(0, 0)
            PlayerGroup8.Size = New System.Drawing.Size(0, 0)

        Catch ex As Exception

        End Try
    End Sub

    Public Sub loadFrontPictures()

        Try

            ' An empty setting shows the built-in black background. Any other value, including one
            ' that is only spaces, goes to ImageLocation, which the PictureBox loads as a path or
            ' URL.
            If My.Settings.djpic1 = "" Then
                DjPicbox1.Image = My.Resources.bgroundBlack
            Else
                DjPicbox1.ImageLocation = My.Settings.djpic1
            End If

            If My.Settings.djpic2 = "" Then
                DjPicbox2.Image = My.Resources.bgroundBlack
            Else
                DjPicbox2.ImageLocation = My.Settings.djpic2
            End If

            If My.Settings.djpic3 = "" Then
                DjPicbox3.Image = My.Resources.bgroundBlack
            Else
                DjPicbox3.ImageLocation = My.Settings.djpic3
            End If

            If My.Settings.djpic4 = "" Then
                DjPicbox4.Image = My.Resources.bgroundBlack
            Else
                DjPicbox4.ImageLocation = My.Settings.djpic4
            End If

            If My.Settings.djpic5 = "" Then
                DjPicbox5.Image = My.Resources.bgroundBlack
            Else
                DjPicbox5.ImageLocation = My.Settings.djpic5
            End If

            If My.Settings.djpic6 = "" Then
                DjPicbox6.Image = My.Resources.bgroundBlack
            Else
                DjPicbox6.ImageLocation = My.Settings.djpic6
            End If

            If My.Settings.djpic7 = "" Then
                DjPicbox7.Image = My.Resources.bgroundBlack
            Else
                DjPicbox7.ImageLocation = My.Settings.djpic7
            End If

            If My.Settings.djpic8 = "" Then
                DjPicbox8.Image = My.Resources.bgroundBlack
            Else
                DjPicbox8.ImageLocation = My.Settings.djpic8
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Restores at start what was saved for the next start and is read nowhere else: the eight
    ''' front pictures with their saved locations and sizes, and the choice to hide playlist 1.
    ''' </summary>
    Public Sub loadDifferentSavedSettings()
        ' Called before the Try, so the pictures still load if restoring the geometry below
        ' throws. loadFrontPictures catches its own exceptions.
        loadFrontPictures()
        Try
            ' Because of Option Compare Text, any casing of "Hide" hides playlist 1. Any other
            ' value leaves the list's visibility as it is.
            If My.Settings.HidingPlist = "Hide" Then ChordsDJList1.Visible = False
            ' Only the X and Za settings are checked for being empty. The Y and Zb strings are
            ' converted to Integer without a check. A value that cannot be converted throws, and
            ' the Catch then ends the method, so the pictures after that point keep their current
            ' layout. For example, with FrontPicX1 set to "10" and FrontPicY1 set to "" this line
            ' throws.
            If My.Settings.FrontPicX1 <> "" Then DjPicbox1.Location = New Point(My.Settings.FrontPicX1, My.Settings.FrontPicY1)
            If My.Settings.FrontPicZa1 <> "" Then DjPicbox1.Size = New Size(My.Settings.FrontPicZa1, My.Settings.FrontPicZb1)
            If My.Settings.FrontPicX2 <> "" Then DjPicbox2.Location = New Point(My.Settings.FrontPicX2, My.Settings.FrontPicY2)
            If My.Settings.FrontPicZa2 <> "" Then DjPicbox2.Size = New Size(My.Settings.FrontPicZa2, My.Settings.FrontPicZb2)
            If My.Settings.FrontPicX3 <> "" Then DjPicbox3.Location = New Point(My.Settings.FrontPicX3, My.Settings.FrontPicY3)
            If My.Settings.FrontPicZa3 <> "" Then DjPicbox3.Size = New Size(My.Settings.FrontPicZa3, My.Settings.FrontPicZb3)
            If My.Settings.FrontPicX4 <> "" Then DjPicbox4.Location = New Point(My.Settings.FrontPicX4, My.Settings.FrontPicY4)
            If My.Settings.FrontPicZa4 <> "" Then DjPicbox4.Size = New Size(My.Settings.FrontPicZa4, My.Settings.FrontPicZb4)
            If My.Settings.FrontPicX5 <> "" Then DjPicbox5.Location = New Point(My.Settings.FrontPicX5, My.Settings.FrontPicY5)
            If My.Settings.FrontPicZa5 <> "" Then DjPicbox5.Size = New Size(My.Settings.FrontPicZa5, My.Settings.FrontPicZb5)
            If My.Settings.FrontPicX6 <> "" Then DjPicbox6.Location = New Point(My.Settings.FrontPicX6, My.Settings.FrontPicY6)
            If My.Settings.FrontPicZa6 <> "" Then DjPicbox6.Size = New Size(My.Settings.FrontPicZa6, My.Settings.FrontPicZb6)
            If My.Settings.FrontPicX7 <> "" Then DjPicbox7.Location = New Point(My.Settings.FrontPicX7, My.Settings.FrontPicY7)
            If My.Settings.FrontPicZa7 <> "" Then DjPicbox7.Size = New Size(My.Settings.FrontPicZa7, My.Settings.FrontPicZb7)
            If My.Settings.FrontPicX8 <> "" Then DjPicbox8.Location = New Point(My.Settings.FrontPicX8, My.Settings.FrontPicY8)
            If My.Settings.FrontPicZa8 <> "" Then DjPicbox8.Size = New Size(My.Settings.FrontPicZa8, My.Settings.FrontPicZb8)
        Catch ex As Exception
        End Try
    End Sub

End Class

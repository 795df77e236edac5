' Two click handlers switch the form to a single-player layout that shows only player 5 or only
' player 6, with the matching chord list and player group. Each handler first checks its
' ViewReprod box. If that box is unchecked, it shows a warning and changes nothing. Otherwise it
' lays out all eight cmplayer, ChordsDJList and PlayerGroup controls, and in educational mode all
' eight DjPicbox controls. Only the chosen index stays visible or keeps a non-zero size. Both
' handlers also clear and save the ConfPlayView2 setting, and both swallow any exception.
Option Compare Text

Imports WMPLib
Imports AxWMPLib

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

#Region "Declaraciones"

#End Region

#Region "PlayerView5"

    ''' <summary>
    ''' Handles playbview5: puts player 5 alone on screen. Player 6 is handled by a near-identical
    ''' handler below, so any layout change made here usually has to be repeated there.
    ''' </summary>
    Public Sub playbview5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playbview5.Click
        ' Any exception in this block is caught by the empty Catch and dropped. A failure partway
        ' through therefore leaves the form partly rearranged, with no message to the user.
        Try
            ' The whole rearrangement depends on player 5 being activated through ViewReprod5; the
            ' Else branch only warns.
            If ViewReprod5.CheckState = CheckState.Checked Then
                ' The chord list for player 5 is docked to the bottom of its container before any
                ' of the sizing below runs.
                ChordsDJList5.Dock = DockStyle.Bottom
                ' In educational mode the eight DJ picture boxes are stacked on the same bounds,
                ' and only the one matching this player is left visible.
                If EducChk.CheckState = CheckState.Checked Then

                    ' HideFrontPictures runs before the picture boxes are moved, so the front
                    ' pictures do not remain shown over the DJ pictures.
                    HideFrontPictures()

                    ' All eight boxes share the origin (0, 25), so they overlap exactly and
                    ' visibility alone decides which one is seen.
                    DjPicbox1.Location = New System.Drawing.Point(0, 25)
                    DjPicbox2.Location = New System.Drawing.Point(0, 25)
                    DjPicbox3.Location = New System.Drawing.Point(0, 25)
                    DjPicbox4.Location = New System.Drawing.Point(0, 25)
                    DjPicbox5.Location = New System.Drawing.Point(0, 25)
                    DjPicbox6.Location = New System.Drawing.Point(0, 25)
                    DjPicbox7.Location = New System.Drawing.Point(0, 25)
                    DjPicbox8.Location = New System.Drawing.Point(0, 25)

                    ' The shared size of 874x340 keeps the overlap exact whichever box is shown.
                    DjPicbox1.Size = New System.Drawing.Size(874, 340)
                    DjPicbox2.Size = New System.Drawing.Size(874, 340)
                    DjPicbox3.Size = New System.Drawing.Size(874, 340)
                    DjPicbox4.Size = New System.Drawing.Size(874, 340)
                    DjPicbox5.Size = New System.Drawing.Size(874, 340)
                    DjPicbox6.Size = New System.Drawing.Size(874, 340)
                    DjPicbox7.Size = New System.Drawing.Size(874, 340)
                    DjPicbox8.Size = New System.Drawing.Size(874, 340)
                    ' DjPicbox5 is shown and the other seven are hidden; leaving any of them
                    ' visible would cover it, since all eight now share the same bounds.
                    DjPicbox5.Visible = True

                    DjPicbox1.Visible = False
                    DjPicbox2.Visible = False
                    DjPicbox3.Visible = False
                    DjPicbox4.Visible = False
                    DjPicbox6.Visible = False
                    DjPicbox7.Visible = False
                    DjPicbox8.Visible = False

                End If
                ' The setting is reset and written to disk on every successful switch, whether or
                ' not educational mode is on.
                My.Settings.ConfPlayView2 = Nothing
                My.Settings.Save()

                ' The player size comes from the first checked box in the order OnePicView,
                ' EightPicview, RandomPicView. For example, with both One and Eight checked, One
                ' wins and the size is 868x605. With none checked, the size falls to 807x306.
                If OnePicView.CheckState = CheckState.Checked Then
                    cmplayer5.Size = New System.Drawing.Size(868, 605)
                ElseIf EightPicview.CheckState = CheckState.Checked Then
                    cmplayer5.Size = New System.Drawing.Size(434, 365)
                ElseIf RandomPicView.CheckState = CheckState.Checked Then
                    cmplayer5.Size = New System.Drawing.Size(217, 191)

                Else
                    cmplayer5.Size = New System.Drawing.Size(807, 306)

                End If

                ' All eight players are moved to one shared point (x from MOUSEEVENTF_MIDDLEDOWN,
                ' y 59), so switching views only has to change which one is visible.
                cmplayer1.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer2.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer3.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer4.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer5.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer6.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer7.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer8.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                ' Only cmplayer5 is made visible; the other seven stay at the shared location but
                ' are hidden.
                cmplayer1.Visible = False
                cmplayer2.Visible = False
                cmplayer3.Visible = False
                cmplayer4.Visible = False
                cmplayer5.Visible = True
                cmplayer6.Visible = False
                cmplayer7.Visible = False
                cmplayer8.Visible = False
                ' Only ChordsDJList5 is visible; this matches the player shown above it.
                ChordsDJList1.Visible = False
                ChordsDJList2.Visible = False
                ChordsDJList3.Visible = False
                ChordsDJList4.Visible = False
                ChordsDJList5.Visible = True
                ChordsDJList6.Visible = False
                ChordsDJList7.Visible = False
                ChordsDJList8.Visible = False
                ' The chord lists start at y 375. With the default player height of 306 starting
                ' at y 59, the player ends at 365, which leaves a 10-pixel gap above the list.
                ChordsDJList1.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList2.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList3.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList4.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList5.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList6.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList7.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList8.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ' Every list gets the same 807x236 size, so any of them could be shown later
                ' without being resized.
                ChordsDJList1.Size = New System.Drawing.Size(807, 236)
                ChordsDJList2.Size = New System.Drawing.Size(807, 236)
                ChordsDJList3.Size = New System.Drawing.Size(807, 236)
                ChordsDJList4.Size = New System.Drawing.Size(807, 236)
                ChordsDJList5.Size = New System.Drawing.Size(807, 236)
                ChordsDJList6.Size = New System.Drawing.Size(807, 236)
                ChordsDJList7.Size = New System.Drawing.Size(807, 236)
                ChordsDJList8.Size = New System.Drawing.Size(807, 236)

                ' When ViewReprod5 is checked, player group 5 is placed at (326, 155) with a size
                ' of 217x195.
                If ViewReprod5.CheckState = CheckState.Checked Then
                    PlayerGroup5.Size = New System.Drawing.Size(217, 195)
                    PlayerGroup5.Location = New System.Drawing.Point(326, 155)
                Else
                    PlayerGroup5.Size = New System.Drawing.Size(0, 0)
                End If

                ' The other groups are collapsed to 0x0 rather than hidden, so they take no space
                ' on screen. Group 5 is the only one left at 217x195.
                PlayerGroup1.Size = New System.Drawing.Size(0, 0)
                PlayerGroup2.Size = New System.Drawing.Size(0, 0)
                PlayerGroup3.Size = New System.Drawing.Size(0, 0)
                PlayerGroup4.Size = New System.Drawing.Size(0, 0)
                PlayerGroup5.Size = New System.Drawing.Size(217, 195)
                PlayerGroup6.Size = New System.Drawing.Size(0, 0)
                PlayerGroup7.Size = New System.Drawing.Size(0, 0)
                PlayerGroup8.Size = New System.Drawing.Size(0, 0)
                ' The other chord lists are hidden again after the groups are resized, so
                ' ChordsDJList5 stays the only visible list.
                ChordsDJList1.Visible = False
                ChordsDJList2.Visible = False
                ChordsDJList3.Visible = False
                ChordsDJList4.Visible = False
                ChordsDJList6.Visible = False
                ChordsDJList7.Visible = False
                ChordsDJList8.Visible = False
            Else
                ' The warning is a single exclamation box in English and Spanish; the layout is
                ' left exactly as it was.
                MsgBox("Activate Player 5." & vbCr & "Activar el Reproductor 5.", MsgBoxStyle.Exclamation, "Pelnelia")
            End If
        Catch
        End Try
    End Sub

#End Region

#Region "PlayerView6"

    ''' <summary>
    ''' Handles playbview6 and mirrors the player 5 handler, with index 6 as the one kept visible
    ''' and sized.
    ''' </summary>
    Public Sub playbview6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playbview6.Click
        ' As in the player 5 handler, any exception is dropped by the empty Catch, and the layout
        ' may be left half switched.
        Try
            ' Nothing is rearranged unless player 6 is activated through ViewReprod6.
            If ViewReprod6.CheckState = CheckState.Checked Then
                ChordsDJList6.Dock = DockStyle.Bottom
                ' In educational mode the same stacking of the DJ picture boxes at (0, 25) and
                ' 874x340 is done, with DjPicbox6 as the visible one.
                If EducChk.CheckState = CheckState.Checked Then

                    HideFrontPictures()

                    DjPicbox1.Location = New System.Drawing.Point(0, 25)
                    DjPicbox2.Location = New System.Drawing.Point(0, 25)
                    DjPicbox3.Location = New System.Drawing.Point(0, 25)
                    DjPicbox4.Location = New System.Drawing.Point(0, 25)
                    DjPicbox5.Location = New System.Drawing.Point(0, 25)
                    DjPicbox6.Location = New System.Drawing.Point(0, 25)
                    DjPicbox7.Location = New System.Drawing.Point(0, 25)
                    DjPicbox8.Location = New System.Drawing.Point(0, 25)

                    DjPicbox1.Size = New System.Drawing.Size(874, 340)
                    DjPicbox2.Size = New System.Drawing.Size(874, 340)
                    DjPicbox3.Size = New System.Drawing.Size(874, 340)
                    DjPicbox4.Size = New System.Drawing.Size(874, 340)
                    DjPicbox5.Size = New System.Drawing.Size(874, 340)
                    DjPicbox6.Size = New System.Drawing.Size(874, 340)
                    DjPicbox7.Size = New System.Drawing.Size(874, 340)
                    DjPicbox8.Size = New System.Drawing.Size(874, 340)
                    ' DjPicbox6 is the only picture box left visible; the other seven overlap it
                    ' exactly, so they must be hidden.
                    DjPicbox6.Visible = True

                    DjPicbox1.Visible = False
                    DjPicbox2.Visible = False
                    DjPicbox3.Visible = False
                    DjPicbox4.Visible = False
                    DjPicbox5.Visible = False
                    DjPicbox7.Visible = False
                    DjPicbox8.Visible = False

                End If
                ' ConfPlayView2 is cleared and saved here too, so either single-player view leaves
                ' the same saved value.
                My.Settings.ConfPlayView2 = Nothing
                My.Settings.Save()

                ' The size follows the same first-checked order as player 5. The only difference
                ' is the one-picture width, which is 872 here instead of 868. With nothing
                ' checked, the player is 807x306.
                If OnePicView.CheckState = CheckState.Checked Then
                    cmplayer6.Size = New System.Drawing.Size(872, 605)
                ElseIf EightPicview.CheckState = CheckState.Checked Then
                    cmplayer6.Size = New System.Drawing.Size(434, 365)
                ElseIf RandomPicView.CheckState = CheckState.Checked Then
                    cmplayer6.Size = New System.Drawing.Size(217, 191)
                Else
                    cmplayer6.Size = New System.Drawing.Size(807, 306)

                End If

                ' The shared location matches the one used for player 5, so switching between the
                ' two views only swaps which player is visible.
                cmplayer1.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer2.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer3.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer4.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer5.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer6.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer7.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer8.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer1.Visible = False
                cmplayer2.Visible = False
                cmplayer3.Visible = False
                cmplayer4.Visible = False
                cmplayer5.Visible = False
                ' cmplayer6 is the only visible player after this block.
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
                ' The chord lists take the same shared position and size as in the player 5 view.
                ' The list below player 6 therefore sits 10 pixels under a default-height player.
                ChordsDJList1.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList2.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList3.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList4.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList5.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList6.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList7.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList8.Location = New System.Drawing.Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList1.Size = New System.Drawing.Size(807, 236)
                ChordsDJList2.Size = New System.Drawing.Size(807, 236)
                ChordsDJList3.Size = New System.Drawing.Size(807, 236)
                ChordsDJList4.Size = New System.Drawing.Size(807, 236)
                ChordsDJList5.Size = New System.Drawing.Size(807, 236)
                ChordsDJList6.Size = New System.Drawing.Size(807, 236)
                ChordsDJList7.Size = New System.Drawing.Size(807, 236)
                ChordsDJList8.Size = New System.Drawing.Size(807, 236)

                ' Player group 6 gets the visible 217x195 size at (326, 155). All other groups are
                ' collapsed to 0x0 below.
                If ViewReprod6.CheckState = CheckState.Checked Then
                    PlayerGroup6.Size = New System.Drawing.Size(217, 195)
                    PlayerGroup6.Location = New System.Drawing.Point(326, 155)
                Else
                    PlayerGroup6.Size = New System.Drawing.Size(0, 0)
                End If

                PlayerGroup1.Size = New System.Drawing.Size(0, 0)
                PlayerGroup2.Size = New System.Drawing.Size(0, 0)
                PlayerGroup3.Size = New System.Drawing.Size(0, 0)
                PlayerGroup4.Size = New System.Drawing.Size(0, 0)
                PlayerGroup5.Size = New System.Drawing.Size(0, 0)
                PlayerGroup6.Size = New System.Drawing.Size(217, 195)
                PlayerGroup7.Size = New System.Drawing.Size(0, 0)
                PlayerGroup8.Size = New System.Drawing.Size(0, 0)
                ' The other chord lists are hidden again after the group sizing, so ChordsDJList6
                ' stays the only visible list.
                ChordsDJList1.Visible = False
                ChordsDJList2.Visible = False
                ChordsDJList3.Visible = False
                ChordsDJList4.Visible = False
                ChordsDJList5.Visible = False
                ChordsDJList7.Visible = False
                ChordsDJList8.Visible = False
            Else
                ' Without ViewReprod6 checked, the user only sees this English and Spanish warning
                ' and the layout is left unchanged.
                MsgBox("Activate Player 6." & vbCr & "Activar el Reproductor 6.", MsgBoxStyle.Exclamation, "Pelnelia")
            End If
        Catch
        End Try
    End Sub

#End Region

End Class

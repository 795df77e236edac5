' Two click handlers switch the form to a single-player view of player 1 or player 2. Each first
' checks that player's ViewReprod checkbox, then moves all eight cmplayer controls and all eight
' ChordsDJList controls to shared positions so they overlap, and shows only the chosen index's
' pair. When EducChk is checked, the eight DjPicbox controls are stacked the same way. The chosen
' player's size depends on which view-mode checkbox is ticked, and the PlayerGroup panels are
' collapsed to 0x0 except the chosen one. Both handlers clear and save the ConfPlayView2 setting
' and swallow any exception.
Option Compare Text

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

#Region "Eventos PlayViews"

    ''' <summary>
    ''' Shows player 1 alone. Because every cmplayer and chord list gets the same location, the
    ''' Visible flags alone decide which one is on screen, so each index must be hidden explicitly.
    ''' </summary>
    Public Sub playbview1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playbview1.Click
        ' The empty Catch discards any exception, and no layout change is rolled back. A failure
        ' partway through leaves the controls set before it in their new state, with no message to
        ' the user.
        Try
            If ViewReprod1.CheckState = CheckState.Checked Then
                ' Docking the list to the bottom means WinForms places it by docking, not by the
                ' Location set further down. Its width follows the parent, and only the height of
                ' 236 from the later Size call still applies.
                ChordsDJList1.Dock = DockStyle.Bottom
                ' Educational mode adds the large picture boxes above the player area. They are
                ' stacked at (0, 25) with one visible, matching the selected player.
                If EducChk.CheckState = CheckState.Checked Then
                    ' HideFrontPictures runs before the picture boxes are repositioned and
                    ' re-shown, so DjPicbox1 is shown after whatever that call hides.
                    HideFrontPictures()
                    DjPicbox1.Location = New Point(0, 25)
                    DjPicbox2.Location = New Point(0, 25)
                    DjPicbox3.Location = New Point(0, 25)
                    DjPicbox4.Location = New Point(0, 25)
                    DjPicbox5.Location = New Point(0, 25)
                    DjPicbox6.Location = New Point(0, 25)
                    DjPicbox7.Location = New Point(0, 25)
                    DjPicbox8.Location = New Point(0, 25)
                    DjPicbox1.Size = New Size(874, 340)
                    DjPicbox2.Size = New Size(874, 340)
                    DjPicbox3.Size = New Size(874, 340)
                    DjPicbox4.Size = New Size(874, 340)
                    DjPicbox5.Size = New Size(874, 340)
                    DjPicbox6.Size = New Size(874, 340)
                    DjPicbox7.Size = New Size(874, 340)
                    DjPicbox8.Size = New Size(874, 340)
                    DjPicbox1.Visible = True
                    DjPicbox2.Visible = False
                    DjPicbox3.Visible = False
                    DjPicbox4.Visible = False
                    DjPicbox5.Visible = False
                    DjPicbox6.Visible = False
                    DjPicbox7.Visible = False
                    DjPicbox8.Visible = False
                End If
                ' Clearing ConfPlayView2 and calling Save writes the cleared value to the user
                ' settings store, so it persists beyond this session.
                My.Settings.ConfPlayView2 = Nothing
                My.Settings.Save()
                'PLAYER VISUALIZATION
                If OnePicView.CheckState = CheckState.Checked Then
                    cmplayer1.Size = New Size(874, 605)
                ElseIf EightPicview.CheckState = CheckState.Checked Then
                    cmplayer1.Size = New Size(434, 365)
                ElseIf RandomPicView.CheckState = CheckState.Checked Then
                    cmplayer1.Size = New Size(217, 191)
                Else
                    cmplayer1.Size = New Size(807, 306)
                End If
                ' All eight players share the X value of MOUSEEVENTF_MIDDLEDOWN and Y 59. The
                ' chord lists below use the same X with Y 375, so player and list line up in one
                ' column.
                cmplayer1.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer2.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer3.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer4.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer5.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer6.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer7.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer8.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer1.Visible = True
                cmplayer2.Visible = False
                cmplayer3.Visible = False
                cmplayer4.Visible = False
                cmplayer5.Visible = False
                cmplayer6.Visible = False
                cmplayer7.Visible = False
                cmplayer8.Visible = False
                ChordsDJList1.Visible = True
                ChordsDJList2.Visible = False
                ChordsDJList3.Visible = False
                ChordsDJList4.Visible = False
                ChordsDJList5.Visible = False
                ChordsDJList6.Visible = False
                ChordsDJList7.Visible = False
                ChordsDJList8.Visible = False
                ChordsDJList1.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList2.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList3.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList4.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList5.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList6.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList7.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList8.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList1.Size = New Size(807, 236)
                ChordsDJList2.Size = New Size(807, 236)
                ChordsDJList3.Size = New Size(807, 236)
                ChordsDJList4.Size = New Size(807, 236)
                ChordsDJList5.Size = New Size(807, 236)
                ChordsDJList6.Size = New Size(807, 236)
                ChordsDJList7.Size = New Size(807, 236)
                ChordsDJList8.Size = New Size(807, 236)

                ' Inside this branch ViewReprod1 is already checked, so PlayerGroup1 ends at
                ' 217x195 at (326, 155).
                If ViewReprod1.CheckState = CheckState.Checked Then
                    PlayerGroup1.Size = New Size(217, 195)
                    PlayerGroup1.Location = New Point(326, 155)
                Else
                    PlayerGroup1.Size = New Size(0, 0)
                End If

                ' Collapsing the other groups to 0x0 hides them by size rather than through
                ' Visible. Their Visible state is left as it was.
                PlayerGroup2.Size = New Size(0, 0)
                PlayerGroup3.Size = New Size(0, 0)
                PlayerGroup4.Size = New Size(0, 0)
                PlayerGroup5.Size = New Size(0, 0)
                PlayerGroup6.Size = New Size(0, 0)
                PlayerGroup7.Size = New Size(0, 0)
                PlayerGroup8.Size = New Size(0, 0)

                ' After this block, ChordsDJList1 is the only chord list left visible.
                ChordsDJList2.Visible = False
                ChordsDJList3.Visible = False
                ChordsDJList4.Visible = False
                ChordsDJList5.Visible = False
                ChordsDJList6.Visible = False
                ChordsDJList7.Visible = False
                ChordsDJList8.Visible = False
            Else
                ' Chr(13) puts the English and Spanish text of the warning on separate lines. No
                ' layout is changed when the player is not activated.
                MsgBox("Activate Player 1." & Chr(13) & "Activar el Reproductor 1.", MsgBoxStyle.Exclamation, "Pelnelia")
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of the player 1 handler for index 2. It shows cmplayer2, ChordsDJList2 and, in
    ''' educational mode, DjPicbox2, and hides the other seven of each. It also ends with its own
    ''' hiding pass over the other lists and players.
    ''' </summary>
    Public Sub playbview2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playbview2.Click
        Try
            If ViewReprod2.CheckState = CheckState.Checked Then
                ' As for list 1, bottom docking overrides the Location set below for
                ' ChordsDJList2, and only its 236 height from the later Size call holds.
                ChordsDJList2.Dock = DockStyle.Bottom
                If EducChk.CheckState = CheckState.Checked Then
                    HideFrontPictures()
                    DjPicbox1.Location = New Point(0, 25)
                    DjPicbox2.Location = New Point(0, 25)
                    DjPicbox3.Location = New Point(0, 25)
                    DjPicbox4.Location = New Point(0, 25)
                    DjPicbox5.Location = New Point(0, 25)
                    DjPicbox6.Location = New Point(0, 25)
                    DjPicbox7.Location = New Point(0, 25)
                    DjPicbox8.Location = New Point(0, 25)
                    DjPicbox1.Size = New Size(874, 340)
                    DjPicbox2.Size = New Size(874, 340)
                    DjPicbox3.Size = New Size(874, 340)
                    DjPicbox4.Size = New Size(874, 340)
                    DjPicbox5.Size = New Size(874, 340)
                    DjPicbox6.Size = New Size(874, 340)
                    DjPicbox7.Size = New Size(874, 340)
                    DjPicbox8.Size = New Size(874, 340)
                    DjPicbox1.Visible = False
                    ' Only the second picture box stays visible, so the educational image matches
                    ' player 2.
                    DjPicbox2.Visible = True
                    DjPicbox3.Visible = False
                    DjPicbox4.Visible = False
                    DjPicbox5.Visible = False
                    DjPicbox6.Visible = False
                    DjPicbox7.Visible = False
                    DjPicbox8.Visible = False
                End If
                ' Same persisted clearing of ConfPlayView2 as in the player 1 handler.
                My.Settings.ConfPlayView2 = Nothing
                My.Settings.Save()
                'PLAYER VISUALIZATION
                If OnePicView.CheckState = CheckState.Checked Then
                    ' The one-picture size here is 872x605, while the player 1 handler uses
                    ' 874x605. The other three cases match player 1: 434x365, 217x191, and the
                    ' default 807x306.
                    cmplayer2.Size = New Size(872, 605)
                ElseIf EightPicview.CheckState = CheckState.Checked Then
                    cmplayer2.Size = New Size(434, 365)
                ElseIf RandomPicView.CheckState = CheckState.Checked Then
                    cmplayer2.Size = New Size(217, 191)
                Else
                    cmplayer2.Size = New Size(807, 306)
                End If
                cmplayer1.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer2.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer3.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer4.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer5.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer6.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer7.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 59)
                cmplayer8.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 59)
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
                ChordsDJList1.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList2.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList3.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList4.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList5.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList6.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList7.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList8.Location = New Point(MOUSEEVENTF_MIDDLEDOWN, 375)
                ChordsDJList1.Size = New Size(807, 236)
                ChordsDJList2.Size = New Size(807, 236)
                ChordsDJList3.Size = New Size(807, 236)
                ChordsDJList4.Size = New Size(807, 236)
                ChordsDJList5.Size = New Size(807, 236)
                ChordsDJList6.Size = New Size(807, 236)
                ChordsDJList7.Size = New Size(807, 236)
                ChordsDJList8.Size = New Size(807, 236)

                ' With ViewReprod2 checked on entry, PlayerGroup2 gets 217x195 at (326, 155).
                If ViewReprod2.CheckState = CheckState.Checked Then
                    PlayerGroup2.Size = New Size(217, 195)
                    PlayerGroup2.Location = New Point(326, 155)
                Else
                    PlayerGroup2.Size = New Size(0, 0)
                End If

                PlayerGroup1.Size = New Size(0, 0)
                ' PlayerGroup2 is set to 217x195 again, so it finishes at that size after the
                ' other groups collapse. It keeps the location set just above.
                PlayerGroup2.Size = New Size(217, 195)
                PlayerGroup3.Size = New Size(0, 0)
                PlayerGroup4.Size = New Size(0, 0)
                PlayerGroup5.Size = New Size(0, 0)
                PlayerGroup6.Size = New Size(0, 0)
                PlayerGroup7.Size = New Size(0, 0)
                PlayerGroup8.Size = New Size(0, 0)

                ' This hides every chord list except ChordsDJList2. It leaves the same final state
                ' as the Visible block above.
                ChordsDJList1.Visible = False
                ChordsDJList3.Visible = False
                ChordsDJList4.Visible = False
                ChordsDJList5.Visible = False
                ChordsDJList6.Visible = False
                ChordsDJList7.Visible = False
                ChordsDJList8.Visible = False

                ' The last pass hides every player but cmplayer2, so only player 2 remains visible
                ' when the handler returns.
                cmplayer1.Visible = False
                cmplayer3.Visible = False
                cmplayer4.Visible = False
                cmplayer5.Visible = False
                cmplayer6.Visible = False
                cmplayer7.Visible = False
                cmplayer8.Visible = False
            Else
                ' Shown when player 2 is not activated. The layout stays untouched, as in the
                ' player 1 handler.
                MsgBox("Activate Player 2." & Chr(13) & "Activar el Reproductor 2.", MsgBoxStyle.Exclamation, "Pelnelia")
            End If
        Catch
        End Try
    End Sub

#End Region

End Class

' Option Compare Text makes string comparisons in this file ignore case, such as the empty-text
' check on AutmSrchTimeSync. The three CPlayer form handlers below work only on the form's
' controls and share no other state, and each one discards any exception. ChngeBorderStyle1_Click
' puts the window back to normal size and lays out a fixed collage of eight picture boxes under a
' toolbar row of icons. SelViewStyl_Click sizes and places the eight cmplayer controls according
' to the view checkboxes. AutmSearchDJChk_CheckedChanged starts or stops Timer306 to match the
' auto-search checkbox.
Option Compare Text

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    Private Sub ChngeBorderStyle1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChngeBorderStyle1.Click
        Try
            ' Setting the window back to Normal first means the fixed pixel sizes and positions
            ' below are applied to a normal-sized window rather than a maximized or minimized one.
            Me.WindowState = FormWindowState.Normal
            DjPicbox1.Visible = True : DjPicbox2.Visible = True : DjPicbox3.Visible = True : DjPicbox4.Visible = True
            DjPicbox5.Visible = True : DjPicbox6.Visible = True : DjPicbox7.Visible = True : DjPicbox8.Visible = True
            ' The boxes tile from y=25, leaving room for the icon row at y=4. Neighbours overlap
            ' by one pixel: DjPicbox1 spans x 0–239 while DjPicbox2 starts at 238, and DjPicbox1
            ' ends at y 247 while DjPicbox5 starts at 246.
            DjPicbox1.Size = New Size(239, 222) : DjPicbox2.Size = New Size(239, 443) : DjPicbox3.Size = New Size(398, 265) : DjPicbox4.Size = New Size(210, 179)
            DjPicbox5.Size = New Size(239, 222) : DjPicbox6.Size = New Size(477, 189) : DjPicbox7.Size = New Size(210, 189) : DjPicbox8.Size = New Size(189, 367)
            DjPicbox1.Location = New Point(0, 25) : DjPicbox2.Location = New Point(238, 25) : DjPicbox3.Location = New Point(476, 25) : DjPicbox4.Location = New Point(476, 289)
            DjPicbox5.Location = New Point(0, 246) : DjPicbox6.Location = New Point(0, 467) : DjPicbox7.Location = New Point(476, 467) : DjPicbox8.Location = New Point(685, 289)
            PicContrlsIcon.Visible = True : ViewAllFrontPictures.Visible = True : PicWebPanel.Visible = True : Functions.Visible = True : tracksInf.Visible = True
            OpenMixingIcon.Visible = True : SongFunctionAccessMnu.Visible = True : AccessLocationSrc.Visible = True : LoadAllWebPages.Visible = True : ViewPlayNamesPnl.Visible = True
            PlayNamePanelAccess.Visible = True : MovingIcons.Visible = True : StopIconMoving.Visible = True : CloseCollageM.Visible = True : IconProfSelect.Visible = True : IconSimpSelect.Visible = True
            cmChangeSz.Visible = True : cmChangeSz2.Visible = True
            oneplayerview.Visible = True : twoplayerview.Visible = True : eightplayerview.Visible = True
            playbview1.Visible = True : playbview2.Visible = True : playbview3.Visible = True : playbview4.Visible = True : playbview5.Visible = True : playbview6.Visible = True : playbview7.Visible = True : playbview8.Visible = True
            PicturesMainSel.Visible = True : ConfigMainSel.Visible = True : PlayersMainSel.Visible = True : MiscMainSel.Visible = True : HelpMainSel.Visible = True
            ' All icons share y=4, and their x values rise left to right, not in statement order.
            ' For example, Functions at 131 sits between PicWebPanel at 52 and OpenMixingIcon at
            ' 182. IconProfSelect, IconSimpSelect, cmChangeSz, cmChangeSz2 and the *MainSel items
            ' are made visible above but keep their current positions.
            PicContrlsIcon.Location = New Point(4, 4) : ViewAllFrontPictures.Location = New Point(28, 4) : PicWebPanel.Location = New Point(52, 4) : OpenMixingIcon.Location = New Point(182, 4)
            Functions.Location = New Point(131, 4) : tracksInf.Location = New Point(158, 4) : SongFunctionAccessMnu.Location = New Point(208, 4) : oneplayerview.Location = New Point(283, 4)
            twoplayerview.Location = New Point(307, 4) : eightplayerview.Location = New Point(331, 4) : playbview1.Location = New Point(358, 4) : playbview2.Location = New Point(386, 4)
            playbview3.Location = New Point(412, 4) : playbview4.Location = New Point(442, 4) : playbview5.Location = New Point(469, 4) : playbview6.Location = New Point(498, 4)
            playbview7.Location = New Point(527, 4) : playbview8.Location = New Point(555, 4) : AccessLocationSrc.Location = New Point(632, 4) : LoadAllWebPages.Location = New Point(658, 4)
            MovingIcons.Location = New Point(686, 4) : StopIconMoving.Location = New Point(712, 4) : PlayNamePanelAccess.Location = New Point(797, 4) : ViewPlayNamesPnl.Location = New Point(820, 4)
            CloseCollageM.Location = New Point(843, 4)
            ' The timer is stopped only after the whole layout succeeds. If any earlier step
            ' throws, the empty Catch skips this line and Timer367 keeps running.
            Timer367.Stop()
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' The three view blocks are separate If statements, not ElseIf. When several view boxes are
    ''' checked, each later block overwrites the sizes set by an earlier one, so RandomPicView takes
    ''' precedence, then EightPicview.
    ''' </summary>
    Private Sub SelViewStyl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' In the one-picture view, each player whose popt box is checked grows to 868x605 but
            ' keeps its current location. Players whose box is unchecked keep their visibility.
            ' The ChordsDJList panels are hidden only in this view.
            If OnePicView.CheckState = CheckState.Checked Then
                If popt1.CheckState = CheckState.Checked Then
                    cmplayer1.Visible = True
                    cmplayer1.Size = New Size(868, 605)
                End If
                If popt2.CheckState = CheckState.Checked Then
                    cmplayer2.Visible = True
                    cmplayer2.Size = New Size(868, 605)
                End If
                If popt3.CheckState = CheckState.Checked Then
                    cmplayer3.Visible = True
                    cmplayer3.Size = New Size(868, 605)
                End If
                If popt4.CheckState = CheckState.Checked Then
                    cmplayer4.Visible = True
                    cmplayer4.Size = New Size(868, 605)
                End If
                If popt5.CheckState = CheckState.Checked Then
                    cmplayer5.Visible = True
                    cmplayer5.Size = New Size(868, 605)
                End If
                If popt6.CheckState = CheckState.Checked Then
                    cmplayer6.Visible = True
                    cmplayer6.Size = New Size(868, 605)
                End If
                If popt7.CheckState = CheckState.Checked Then
                    cmplayer7.Visible = True
                    cmplayer7.Size = New Size(868, 605)
                End If
                If popt8.CheckState = CheckState.Checked Then
                    cmplayer8.Visible = True
                    cmplayer8.Size = New Size(868, 605)
                End If
                ChordsDJList1.Visible = False
                ChordsDJList2.Visible = False
                ChordsDJList3.Visible = False
                ChordsDJList4.Visible = False
                ChordsDJList5.Visible = False
                ChordsDJList6.Visible = False
                ChordsDJList7.Visible = False
                ChordsDJList8.Visible = False
            End If

            ' Each pair of players splits the 868-pixel width into two 434-pixel halves:
            ' odd-numbered players go left at x=0 and even-numbered players go right at x=434. All
            ' four pairs occupy the same two rectangles, so they overlay one another.
            If EightPicview.CheckState = CheckState.Checked Then
                cmplayer1.Visible = True
                cmplayer1.Location = New Point(0, 25)
                cmplayer1.Size = New Size(434, 605)
                cmplayer2.Visible = True
                cmplayer2.Location = New Point(434, 25)
                cmplayer2.Size = New Size(434, 605)

                cmplayer3.Visible = True
                cmplayer3.Location = New Point(0, 25)
                cmplayer3.Size = New Size(434, 605)
                cmplayer4.Visible = True
                cmplayer4.Location = New Point(434, 25)
                cmplayer4.Size = New Size(434, 605)

                cmplayer5.Visible = True
                cmplayer5.Location = New Point(0, 25)
                cmplayer5.Size = New Size(434, 605)
                cmplayer6.Visible = True
                cmplayer6.Location = New Point(434, 25)
                cmplayer6.Size = New Size(434, 605)

                cmplayer7.Visible = True
                cmplayer7.Location = New Point(0, 25)
                cmplayer7.Size = New Size(434, 605)
                cmplayer8.Visible = True
                cmplayer8.Location = New Point(434, 25)
                cmplayer8.Size = New Size(434, 605)
            End If

            ' This block builds a 4x2 grid with columns at x 0, 217, 434 and 651, in steps of 217
            ' that add up to 868. The top row (players 1–4) is 305 tall, spanning y 25–330, and
            ' the bottom row starts at y 329 with height 300, ending at 629.
            If RandomPicView.CheckState = CheckState.Checked Then
                cmplayer1.Visible = True
                cmplayer2.Visible = True
                cmplayer3.Visible = True
                cmplayer4.Visible = True
                cmplayer5.Visible = True
                cmplayer6.Visible = True
                cmplayer7.Visible = True
                cmplayer8.Visible = True
                cmplayer1.Size = New Size(217, 305)
                cmplayer2.Size = New Size(217, 305)
                cmplayer3.Size = New Size(217, 305)
                cmplayer4.Size = New Size(217, 305)
                cmplayer5.Size = New Size(217, 300)
                cmplayer6.Size = New Size(217, 300)
                cmplayer7.Size = New Size(217, 300)
                cmplayer8.Size = New Size(217, 300)
                cmplayer1.Location = New Point(0, 25)
                cmplayer2.Location = New Point(217, 25)
                cmplayer3.Location = New Point(434, 25)
                cmplayer4.Location = New Point(651, 25)
                cmplayer5.Location = New Point(0, 329)
                cmplayer6.Location = New Point(217, 329)
                cmplayer7.Location = New Point(434, 329)
                cmplayer8.Location = New Point(651, 329)
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub AutmSearchDJChk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutmSearchDJChk.CheckedChanged
        Try
            If AutmSearchDJChk.CheckState = CheckState.Checked Then
                ' Empty text means no search interval has been set yet, so the user is asked
                ' before the one-hour default is applied.
                If AutmSrchTimeSync.Text = "" Then
                    If MessageBox.Show("Timing will be set to Auto Search in 1 hour." & vbCr & _
                                       "Would you like to continue?" & vbCr & vbCr & _
                                       "El Tiempo de búsqueda comenzará automáticamente en 1 hora." & vbCr & _
                                       "¿Desea Continuar?", "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        ' The prompt describes 3600 as one hour. This handler only stores the text
                        ' and starts Timer306; it never sets the timer's Interval.
                        AutmSrchTimeSync.Text = "3600"
                        Timer306.Start()
                        ' The eight playchk boxes become usable only once timed search is armed.
                        ' Unchecking auto-search later does not disable them again.
                        playchk1.Enabled = True : playchk2.Enabled = True : playchk3.Enabled = True : playchk4.Enabled = True
                        playchk5.Enabled = True : playchk6.Enabled = True : playchk7.Enabled = True : playchk8.Enabled = True
                    Else
                        Timer306.Stop()
                        ' Unchecking the box from inside its own CheckedChanged handler raises the
                        ' event again. That second call takes the Else branch, which stops the
                        ' timer and sets Unchecked once more. Because the state no longer changes,
                        ' no third event follows.
                        AutmSearchDJChk.CheckState = CheckState.Unchecked
                    End If
                Else
                    ' Existing text is accepted without a prompt or validation, and the timer is
                    ' simply started.
                    Timer306.Start()
                    playchk1.Enabled = True : playchk2.Enabled = True : playchk3.Enabled = True : playchk4.Enabled = True
                    playchk5.Enabled = True : playchk6.Enabled = True : playchk7.Enabled = True : playchk8.Enabled = True
                End If
            Else
                ' Setting Unchecked here on a box that is already unchecked raises no further
                ' CheckedChanged event.
                Timer306.Stop()
                AutmSearchDJChk.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class

' Event handlers for the CPlayer form's options: they show or collapse eight player-and-list
' pairs, keep pairs of resize and slide checkboxes mutually exclusive, and dock a chosen list.
' They also drift the form around the screen on a timer, drag the form by four small controls,
' pick fonts for eight widget lists, and decide what plays after a media error. The four drag
' handlers share the form field mPrevPos, and the eight font buttons share FontDialog1. Timer372
' is started and stopped by MainContInMovmnt, and it also stops itself once that box is cleared.
' Option Compare Text governs the string comparisons below, such as TCount.Text > "0".
Option Compare Text
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports System.Random
Imports System.Threading

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Checking collapses all eight groups to 0 by 0 and hides every player and list. Clearing
    ''' restores only the pairs whose ViewReprod box is checked, at a fixed 217 by 195, so unchecked
    ''' pairs stay hidden and collapsed.
    ''' </summary>
    Private Sub HideAllListPlyView_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HideAllListPlyView.CheckedChanged
        Try
            If HideAllListPlyView.CheckState = CheckState.Checked Then
                Me.cmplayer1.Visible = False
                cmplayer2.Visible = False
                cmplayer3.Visible = False
                cmplayer4.Visible = False
                cmplayer5.Visible = False
                cmplayer6.Visible = False
                cmplayer7.Visible = False
                cmplayer8.Visible = False
                Me.ChordsDJList1.Visible = False
                ChordsDJList2.Visible = False
                ChordsDJList3.Visible = False
                ChordsDJList4.Visible = False
                ChordsDJList5.Visible = False
                ChordsDJList6.Visible = False
                ChordsDJList7.Visible = False
                ChordsDJList8.Visible = False
                PlayerGroup1.Size = New Size(0, 0)
                PlayerGroup2.Size = New Size(0, 0)
                PlayerGroup3.Size = New Size(0, 0)
                PlayerGroup4.Size = New Size(0, 0)
                PlayerGroup5.Size = New Size(0, 0)
                PlayerGroup6.Size = New Size(0, 0)
                PlayerGroup7.Size = New Size(0, 0)
                PlayerGroup8.Size = New Size(0, 0)
            Else
                If ViewReprod1.CheckState = CheckState.Checked Then
                    Me.cmplayer1.Visible = True
                    Me.ChordsDJList1.Visible = True
                    PlayerGroup1.Size = New Size(217, 195)
                End If
                If ViewReprod2.CheckState = CheckState.Checked Then
                    cmplayer2.Visible = True
                    ChordsDJList2.Visible = True
                    PlayerGroup2.Size = New Size(217, 195)
                End If
                If ViewReprod3.CheckState = CheckState.Checked Then
                    cmplayer3.Visible = True
                    ChordsDJList3.Visible = True
                    PlayerGroup3.Size = New Size(217, 195)
                End If
                If ViewReprod4.CheckState = CheckState.Checked Then
                    cmplayer4.Visible = True
                    ChordsDJList4.Visible = True
                    PlayerGroup4.Size = New Size(217, 195)
                End If
                If ViewReprod5.CheckState = CheckState.Checked Then
                    cmplayer5.Visible = True
                    ChordsDJList5.Visible = True
                    PlayerGroup5.Size = New Size(217, 195)
                End If
                If ViewReprod6.CheckState = CheckState.Checked Then
                    cmplayer6.Visible = True
                    ChordsDJList6.Visible = True
                    PlayerGroup6.Size = New Size(217, 195)
                End If
                If ViewReprod7.CheckState = CheckState.Checked Then
                    cmplayer7.Visible = True
                    ChordsDJList7.Visible = True
                    PlayerGroup7.Size = New Size(217, 195)
                End If
                If ViewReprod8.CheckState = CheckState.Checked Then
                    cmplayer8.Visible = True
                    ChordsDJList8.Visible = True
                    PlayerGroup8.Size = New Size(217, 195)
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the slide pair exclusive. Checking this box clears MainPicSlideRandm, whose own
    ''' handler then takes its Else branch on a box that is already unchecked, so the exchange
    ''' raises no further events. Both boxes may end unchecked, but at most one stays checked.
    ''' </summary>
    Private Sub MainPicSlideNorm_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MainPicSlideNorm.CheckedChanged
        Try
            If MainPicSlideNorm.CheckState = CheckState.Checked Then
                MainPicSlideRandm.CheckState = CheckState.Unchecked
            Else
                ' Sets the state the box already has, so nothing changes and no event is raised.
                MainPicSlideNorm.CheckState = CheckState.Unchecked
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Mirror of MainPicSlideNorm_CheckedChanged; the two handlers together hold the one-of-two
    ''' rule.
    ''' </summary>
    Private Sub MainPicSlideRandm_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MainPicSlideRandm.CheckedChanged
        Try
            If MainPicSlideRandm.CheckState = CheckState.Checked Then
                MainPicSlideNorm.CheckState = CheckState.Unchecked
            Else
                MainPicSlideRandm.CheckState = CheckState.Unchecked
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same exclusion rule for the main-frame width pair RszPicsMnFrmWth1 and RszPicsMnFrmRdWth2.
    ''' </summary>
    Private Sub RszPicsMainFrameEnl_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RszPicsMnFrmWth1.CheckedChanged
        Try
            If RszPicsMnFrmWth1.CheckState = CheckState.Checked Then
                RszPicsMnFrmRdWth2.CheckState = CheckState.Unchecked
            Else
                RszPicsMnFrmWth1.CheckState = CheckState.Unchecked
            End If

        Catch ex As Exception

        End Try
    End Sub
    Private Sub RszPicsMainFrmRed_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RszPicsMnFrmRdWth2.CheckedChanged
        Try
            If RszPicsMnFrmRdWth2.CheckState = CheckState.Checked Then
                RszPicsMnFrmWth1.CheckState = CheckState.Unchecked
            Else
                RszPicsMnFrmRdWth2.CheckState = CheckState.Unchecked
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same exclusion rule for the frame width pair PicsFrmsEnlWidth1 and PicsFrmsRdWidth2.
    ''' </summary>
    Private Sub AllPicsFramesEnl_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicsFrmsEnlWidth1.CheckedChanged
        Try
            If PicsFrmsEnlWidth1.CheckState = CheckState.Checked Then
                PicsFrmsRdWidth2.CheckState = CheckState.Unchecked
            Else
                PicsFrmsEnlWidth1.CheckState = CheckState.Unchecked
            End If

        Catch ex As Exception

        End Try
    End Sub
    Private Sub AllPicsFramesRed_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicsFrmsRdWidth2.CheckedChanged
        Try
            If PicsFrmsRdWidth2.CheckState = CheckState.Checked Then
                PicsFrmsEnlWidth1.CheckState = CheckState.Unchecked
            Else
                PicsFrmsRdWidth2.CheckState = CheckState.Unchecked
            End If

        Catch ex As Exception

        End Try
    End Sub
    Private Sub MainPictureChordM_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles MainPictureChordM.MouseHover
    End Sub


    ''' <summary>
    ''' Runs on both check and uncheck, because CheckState is not read. Each run docks the chosen
    ''' list to the bottom of its parent, and nothing here undocks it.
    ''' </summary>
    Private Sub PinPlayerList_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PinPlayerList.CheckedChanged
        Try
            ' Text is converted to a number for each comparison. Empty or non-numeric text shows
            ' the range message and nothing docks. A value such as 2.5 passes the range check but
            ' matches no list.
            If Not IsNumeric(PinPlayerSel.Text) OrElse PinPlayerSel.Text < 1 OrElse PinPlayerSel.Text >= 9 Then
                MsgBox("Enter Playlist from: 1 - 8" & Chr(13) & "Entre el Listado de Selecciones desde el: 1 - 8", MsgBoxStyle.Information, "Pelnelia")
            Else
                If PinPlayerSel.Text = 1 Then
                    ChordsDJList1.Dock = DockStyle.Bottom
                End If
                If PinPlayerSel.Text = 2 Then
                    ChordsDJList2.Dock = DockStyle.Bottom
                End If
                If PinPlayerSel.Text = 3 Then
                    ChordsDJList3.Dock = DockStyle.Bottom
                End If
                If PinPlayerSel.Text = 4 Then
                    ChordsDJList4.Dock = DockStyle.Bottom
                End If
                If PinPlayerSel.Text = 5 Then
                    ChordsDJList5.Dock = DockStyle.Bottom
                End If
                If PinPlayerSel.Text = 6 Then
                    ChordsDJList6.Dock = DockStyle.Bottom
                End If
                If PinPlayerSel.Text = 7 Then
                    ChordsDJList7.Dock = DockStyle.Bottom
                End If
                If PinPlayerSel.Text = 8 Then
                    ChordsDJList8.Dock = DockStyle.Bottom
                End If
            End If


        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same exclusion rule for the frame height pair PicsFrmsEnlHeight1 and PicsFrmsRdHeight2.
    ''' </summary>
    Private Sub PicsFrmsEnlHeight_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicsFrmsEnlHeight1.CheckedChanged
        Try
            If PicsFrmsEnlHeight1.CheckState = CheckState.Checked Then
                PicsFrmsRdHeight2.CheckState = CheckState.Unchecked
            Else
                PicsFrmsEnlHeight1.CheckState = CheckState.Unchecked
            End If

        Catch ex As Exception

        End Try
    End Sub
    Private Sub PicsFrmsRdHeight_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicsFrmsRdHeight2.CheckedChanged
        Try
            If PicsFrmsRdHeight2.CheckState = CheckState.Checked Then
                PicsFrmsEnlHeight1.CheckState = CheckState.Unchecked
            Else
                PicsFrmsRdHeight2.CheckState = CheckState.Unchecked
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same exclusion rule for the list width pair RszPlayersListsWidth1 and RszPlayersListsWidth2.
    ''' </summary>
    Private Sub RszPlayersListsWidth1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RszPlayersListsWidth1.CheckedChanged
        Try
            If RszPlayersListsWidth1.CheckState = CheckState.Checked Then
                RszPlayersListsWidth2.CheckState = CheckState.Unchecked
            Else
                RszPlayersListsWidth1.CheckState = CheckState.Unchecked
            End If

        Catch ex As Exception

        End Try
    End Sub
    Private Sub RszPlayersListsWidth2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RszPlayersListsWidth2.CheckedChanged
        Try
            If RszPlayersListsWidth2.CheckState = CheckState.Checked Then
                RszPlayersListsWidth1.CheckState = CheckState.Unchecked
            Else
                RszPlayersListsWidth2.CheckState = CheckState.Unchecked
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same exclusion rule for the list height pair RszPlayersListsHeight1 and
    ''' RszPlayersListsHeight2.
    ''' </summary>
    Private Sub RszPlayersListsHeight1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RszPlayersListsHeight1.CheckedChanged
        Try
            If RszPlayersListsHeight1.CheckState = CheckState.Checked Then
                RszPlayersListsHeight2.CheckState = CheckState.Unchecked
            Else
                RszPlayersListsHeight1.CheckState = CheckState.Unchecked
            End If

        Catch ex As Exception

        End Try
    End Sub
    Private Sub RszPlayersListsHeight2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RszPlayersListsHeight2.CheckedChanged
        Try
            If RszPlayersListsHeight2.CheckState = CheckState.Checked Then
                RszPlayersListsHeight1.CheckState = CheckState.Unchecked
            Else
                RszPlayersListsHeight2.CheckState = CheckState.Unchecked
            End If

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' While MainContInMovmnt is checked, each tick restores a shrunken form, fades it out, moves
    ''' it to a random place and size, then fades it back in. The sleeps run on the UI thread inside
    ''' the Tick event, so the form handles no other input for over a second per tick.
    ''' </summary>
    Private Sub Timer372_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer372.Tick
        Try


            If MainContInMovmnt.CheckState = CheckState.Checked Then


                Dim mousex, mousey, xlo, ylo, xc, yc As Integer
                ' If either side is under 10 pixels, both sides are grown. Each loop adds 100, 95,
                ' down to 10, which is 19 steps totalling 1045 pixels, with a repaint and a 50 ms
                ' pause per step. A 5 by 5 form therefore asks for 1050 by 1050.
                If Me.Height < 10 Or Me.Width < 10 Then
                    For xlo = 100 To 10 Step -5
                        Me.Width = Me.Width + xlo
                        Me.Refresh()
                        Thread.Sleep(50)
                    Next
                    For ylo = 100 To 10 Step -5
                        Me.Height = Me.Height + ylo
                        Me.Refresh()
                        Thread.Sleep(50)
                    Next
                End If

                ' Fades from 0.9 down to 0.1 opacity in nine steps of 50 ms each, so the form is
                ' still faintly visible when it moves.
                For n = 90 To 10 Step -10
                    Me.Opacity = n / 100
                    Me.Refresh()
                    Thread.Sleep(50)
                Next
                ' From here on the tick interval is 7000 ms, whatever it was when MainContInMovmnt
                ' started the timer.
                Me.Timer372.Interval = 7000
                ' Each generator is seeded from a new GUID's hash, so generators created in the
                ' same tick get different seeds.
                Dim PlacX As New Random(Guid.NewGuid().GetHashCode())
                Dim PlacY As New Random(Guid.NewGuid().GetHashCode())
                Dim PlacX1 As New Random(Guid.NewGuid().GetHashCode())
                Dim PlacY1 As New Random(Guid.NewGuid().GetHashCode())
                Dim PlacX2 As New Random(Guid.NewGuid().GetHashCode())
                Dim PlacY2 As New Random(Guid.NewGuid().GetHashCode())
                mousex = PlacX.Next(0, 900)
                mousey = PlacY.Next(0, 900)
                xlo = PlacX.Next(0, 900)
                ylo = PlacY.Next(0, 900)
                xc = PlacX.Next(0, 900)
                yc = PlacY.Next(0, 900)
                ' Each coordinate is a + b - c from three draws between 0 and 899, so x and y each
                ' fall between -899 and 1798. For example, draws of 400, 300 and 650 give x = 50.
                ' Negative results put the form partly past the left or top edge.
                Me.Location = New Point(mousex + xlo - xc, mousey - ylo + yc)
                Me.Timer372.Interval = 7000

                mousex = PlacX.Next(0, 900)
                mousey = PlacY.Next(0, 900)
                xlo = PlacX.Next(0, 900)
                ylo = PlacY.Next(0, 900)
                xc = PlacX.Next(0, 900)
                yc = PlacY.Next(0, 900)
                ' Uses the same formula with six fresh draws, so a requested side can be negative,
                ' zero or up to 1798. A side under 10 makes the next tick run the growth loops
                ' above.
                Me.Size = New Size(mousex + xlo - xc, mousey - ylo + yc)
                ' Fades back toward full opacity in steps of 0.1, with a 100 ms pause per step.
                For n = 0 To 1.1 Step 0.1
                    Me.Opacity = n
                    Me.Refresh()
                    Thread.Sleep(100)
                Next

            Else
                ' Reached only if a tick arrives while the box is clear; the timer then stops
                ' instead of moving the form.
                Me.Timer372.Stop()
            End If

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Checking hides PictureHoverPanel and starts the drift timer. The first tick comes after the
    ''' interval the timer already has, and later ticks come after 7000 ms. Clearing stops the
    ''' timer, but PictureHoverPanel is not shown again here.
    ''' </summary>
    Private Sub MainContInMovmnt_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MainContInMovmnt.CheckedChanged
        Try
            If MainContInMovmnt.CheckState = CheckState.Checked Then
                Me.PictureHoverPanel.Visible = False
                Me.Timer372.Start()
            Else
                Me.Timer372.Stop()
                MainContInMovmnt.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs on both check and uncheck, and it only ever checks ViewReprod1 to 8, never clears them.
    ''' With all eight checked, clearing HideAllListPlyView restores every player and list pair.
    ''' </summary>
    Private Sub EducChk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EducChk.CheckedChanged
        Try
            ViewReprod1.CheckState = CheckState.Checked
            ViewReprod2.CheckState = CheckState.Checked
            ViewReprod3.CheckState = CheckState.Checked
            ViewReprod4.CheckState = CheckState.Checked
            ViewReprod5.CheckState = CheckState.Checked
            ViewReprod6.CheckState = CheckState.Checked
            ViewReprod7.CheckState = CheckState.Checked
            ViewReprod8.CheckState = CheckState.Checked
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Drags the whole form, not the icon, while the left button is held. diff is the pointer's
    ''' offset from mPrevPos in the control's own coordinates. The form moves by diff, which carries
    ''' the control under the pointer again, and mPrevPos is set to e.Location - diff, its old
    ''' value, so the grab point stays fixed. For example, mPrevPos (10, 10) and a pointer at (15,
    ''' 12) give diff (5, 2); the form moves 5 right and 2 down, and mPrevPos stays (10, 10).
    ''' </summary>
    Private Sub IconSimpSelect_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles IconSimpSelect.MouseMove
        Try
            ' See if there is a mouse movement:
            Dim diff As New System.Drawing.Size(e.X - mPrevPos.X, _
            e.Y - mPrevPos.Y)
            If e.Button = _
            System.Windows.Forms.MouseButtons.Left Then
                ' Reposition the control:
                Me.Location = Me.Location + diff
                ' New mouse position:
                mPrevPos = e.Location - diff
            Else
                ' With no left button, the stored point follows the pointer, so a drag starts from
                ' where the button goes down rather than from an older position.
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same drag logic as IconSimpSelect_MouseMove. mPrevPos is shared by all four drag handlers,
    ''' so hovering over one control without the button re-anchors the drag for the others.
    ''' </summary>
    Private Sub cmChangeSz_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cmChangeSz.MouseMove
        Try

            ' See if there is a mouse movement:
            Dim diff As New System.Drawing.Size(e.X - mPrevPos.X, _
            e.Y - mPrevPos.Y)
            If e.Button = _
            System.Windows.Forms.MouseButtons.Left Then
                ' Reposition the control:
                Me.Location = Me.Location + diff
                ' New mouse position:
                mPrevPos = e.Location - diff
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same drag logic and the same shared mPrevPos; it moves the form and does not change its
    ''' size.
    ''' </summary>
    Private Sub cmChangeSz2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cmChangeSz2.MouseMove
        Try

            ' See if there is a mouse movement:
            Dim diff As New System.Drawing.Size(e.X - mPrevPos.X, _
            e.Y - mPrevPos.Y)
            If e.Button = _
            System.Windows.Forms.MouseButtons.Left Then
                ' Reposition the control:
                Me.Location = Me.Location + diff
                ' New mouse position:
                mPrevPos = e.Location - diff
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Same drag logic for IconProfSelect.
    ''' </summary>
    Private Sub IconProfSelect_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles IconProfSelect.MouseMove
        Try
            ' See if there is a mouse movement:
            Dim diff As New System.Drawing.Size(e.X - mPrevPos.X, _
            e.Y - mPrevPos.Y)
            If e.Button = _
            System.Windows.Forms.MouseButtons.Left Then
                ' Reposition the control:
                Me.Location = Me.Location + diff
                ' New mouse position:
                mPrevPos = e.Location - diff
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Applies the chosen font to WidgListBox1 only on OK. Cancel resets FontDialog1, which all
    ''' eight font buttons share, so the next dialog from any button opens at defaults. Fonts
    ''' already applied to list boxes are kept.
    ''' </summary>
    Private Sub Button91_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Widgfont1.Click
        Try
        If FontDialog1.ShowDialog = System.Windows.Forms.DialogResult.Cancel Then
            FontDialog1.Reset()
        Else
            WidgListBox1.Font = FontDialog1.Font
        End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as the first font button, targeting WidgListBox2.
    ''' </summary>
    Private Sub Widgfont2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Widgfont2.Click
        Try
        If FontDialog1.ShowDialog = System.Windows.Forms.DialogResult.Cancel Then
            FontDialog1.Reset()
        Else
            WidgListBox2.Font = FontDialog1.Font
        End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Widgfont3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Widgfont3.Click
        Try
        If FontDialog1.ShowDialog = System.Windows.Forms.DialogResult.Cancel Then
            FontDialog1.Reset()
        Else
            WidgListBox3.Font = FontDialog1.Font
        End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Widgfont4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Widgfont4.Click
        Try
        If FontDialog1.ShowDialog = System.Windows.Forms.DialogResult.Cancel Then
            FontDialog1.Reset()
        Else
            WidgListBox4.Font = FontDialog1.Font
        End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Widgfont5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Widgfont5.Click
        Try
        If FontDialog1.ShowDialog = System.Windows.Forms.DialogResult.Cancel Then
            FontDialog1.Reset()
        Else
            WidgListBox5.Font = FontDialog1.Font
        End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Widgfont6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Widgfont6.Click
        Try
        If FontDialog1.ShowDialog = System.Windows.Forms.DialogResult.Cancel Then
            FontDialog1.Reset()
        Else
            WidgListBox6.Font = FontDialog1.Font
        End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Widgfont7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Widgfont7.Click
        Try
        If FontDialog1.ShowDialog = System.Windows.Forms.DialogResult.Cancel Then
            FontDialog1.Reset()
        Else
            WidgListBox7.Font = FontDialog1.Font
        End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same flow for the last list, WidgListBox8, through the same shared dialog.
    ''' </summary>
    Private Sub Widgfont8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Widgfont8.Click
        Try
        If FontDialog1.ShowDialog = System.Windows.Forms.DialogResult.Cancel Then
            FontDialog1.Reset()
        Else
            WidgListBox8.Font = FontDialog1.Font
        End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' With RepeatCB1 checked, the selected item is loaded again. Otherwise the first checked box
    ''' among AutomaticDJ, randomplayers and randomItems decides what happens next. With none of
    ''' them checked, the list steps to the next item or stops at the end.
    ''' </summary>
    Private Sub cmplayer1_MediaError(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_MediaErrorEvent) Handles cmplayer1.MediaError
        If RepeatCB1.Checked = True Then
            ' The count is stored as text and compared as a string. Any count other than 0 gives
            ' text that sorts after "0", so for example "12" passes and only an empty list skips
            ' the reload.
            TCount.Text = ChordsDJList1.Items.Count
            If TCount.Text > "0" Then
                ' Volume is taken from TrackBar1 on CreatePic15, and the same item is also loaded
                ' into the cmplayer1 on CreatePic5, so both players load it again.
                Me.cmplayer1.settings.volume = My.Forms.CreatePic15.TrackBar1.Value
                Me.cmplayer1.URL = ChordsDJList1.SelectedItem
                My.Forms.CreatePic5.cmplayer1.URL = ChordsDJList1.SelectedItem
                Me.Timer1.Start()
                Me.Timer7.Start()
                My.Forms.Menu.Unpause.Enabled = True
            End If
        Else
            ' Read before any branch runs. It is -1 when nothing is selected, so the sequential
            ' branch then moves to the first item.
            Dim index As Integer = ChordsDJList1.SelectedIndex
            If AutomaticDJ.CheckState = CheckState.Checked Then
                Me.Timer1.Stop()
                Me.Timer7.Stop()
                Me.playselec1.Visible = True
                Me.Pause1.Visible = False
                ' Stops Timer1 and Timer7 and swaps the pause button for the play button before
                ' calling player2.
                player2()

            ElseIf randomplayers.CheckState = CheckState.Checked Then
                Me.Timer1.Stop()
                Me.Timer7.Stop()
                randomplyer()
                Me.playselec1.Visible = True
                Me.Pause1.Visible = False

            ElseIf randomItems.CheckState = CheckState.Checked Then
                Me.Timer1.Stop()
                Me.Timer7.Stop()
                ' randomItems calls player1 with both timers stopped; this branch does not change
                ' the selection.
                player1()
                My.Forms.Menu.Unpause.Enabled = True

            ElseIf index + 1 < TCount.Text Then
                ' Compares index + 1 with the number shown in TCount. With 4 items, index 2 moves
                ' to 3 and plays, but at index 3 the test 4 < 4 fails and both timers stop. TCount
                ' is not refreshed in this branch, so it holds whatever was last written to it.
                ChordsDJList1.SelectedIndex = index + 1
                Me.cmplayer1.settings.volume = My.Forms.CreatePic15.TrackBar1.Value
                player1()
                My.Forms.Menu.Unpause.Enabled = True
                Me.Timer7.Start()

            Else
                ' End of the list: both timers stop and nothing further is loaded.
                Me.Timer1.Stop()
                Me.Timer7.Stop()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same precedence as player 1, but volume comes from TrackBar2, only Timer8 is restarted, and
    ''' no second form is mirrored. Exceptions are dropped. Not wired to ErrorEvent: a file that
    ''' cannot be played raises MediaError too, and cmplayer2_MediaError alone moves the list on.
    ''' </summary>
    Private Sub cmplayer2_ErrorEvent(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If RepeatCB2.Checked = True Then
                TCount2.Text = ChordsDJList2.Items.Count
                ' Same text comparison as in cmplayer1_MediaError: only a count of 0 fails it.
                If TCount2.Text > "0" Then
                    cmplayer2.settings.volume = TrackBar2.Value
                    cmplayer2.URL = ChordsDJList2.SelectedItem
                    Me.Timer8.Start()
                End If
            Else
                ' -1 when nothing is selected, so the sequential branch then loads the first item.
                Dim index As Integer = ChordsDJList2.SelectedIndex
                If AutomaticDJ.CheckState = CheckState.Checked Then
                    Me.Timer2.Stop()
                    Me.Timer8.Stop()
                    player3()


                ElseIf randomplayers.CheckState = CheckState.Checked Then
                    Me.Timer2.Stop()
                    Me.Timer8.Stop()
                    randomplyer()


                ElseIf randomItems.CheckState = CheckState.Checked Then
                    Me.Timer2.Stop()
                    Me.Timer8.Stop()
                    player2()


                ElseIf index + 1 < TCount2.Text Then
                    ' Loads the next item directly instead of calling a player routine. With 3
                    ' items, index 1 moves to 2, while at index 2 the test 3 < 3 fails and both
                    ' timers stop.
                    ChordsDJList2.SelectedIndex = index + 1
                    cmplayer2.settings.volume = TrackBar2.Value
                    cmplayer2.URL = ChordsDJList2.SelectedItem
                    Me.Timer8.Start()

                Else
                    Me.Timer2.Stop()
                    Me.Timer8.Stop()

                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class

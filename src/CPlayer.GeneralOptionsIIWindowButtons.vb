' Click and check-change handlers on the main CPlayer form that open, close and resize other forms
' and panels. Most controls come in on/off pairs: one handler calls Show on a group of forms
' (CreatePic1-8, CreateText1-16, the player windows, the collage windows, Screener) and its
' partner calls Close on the same group. Two check boxes share the Timer1 of each CreatePic form,
' starting it on visible frames and stopping it on all eight. Several button pairs swap each
' other's visibility and set a list box size, so the visible button records the current mode. Each
' handler puts its calls in a Try with an empty Catch, so an exception quietly skips the rest of
' that block.
Imports System.Windows.Forms
Imports AxWMPLib
Imports AxSHDocVw
Imports Microsoft.Win32
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Data.OleDb
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Showing and then cycling WindowState from Minimized to Normal restores the window to normal
    ''' size even if the user had minimized or maximized it before.
    ''' </summary>
    Private Sub TextsScenesOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextsScenesOn.Click
        Try
            CollagesSavedTexts.Show()
            CollagesSavedTexts.WindowState = FormWindowState.Minimized
            CollagesSavedTexts.WindowState = FormWindowState.Normal
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Undoes TextsScenesOn; a later click on TextsScenesOn shows CollagesSavedTexts again.
    ''' </summary>
    Private Sub TextsScenesOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextsScenesOff.Click
        Try
            CollagesSavedTexts.Close()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Checking the box turns automatic movement off and starts Timer1 only on CreatePic frames
    ''' that are currently visible, while unchecking stops all eight timers whatever their
    ''' visibility. PopOutsHeight drives the same eight timers, so whichever of the two boxes
    ''' changed last decides whether they run.
    ''' </summary>
    Private Sub PopOutsWidth_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopOutsWidth.CheckedChanged
        Try
            If PopOutsWidth.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' Setting PopOutAutoMovmnt this way raises that box's own CheckedChanged event if
                ' it was checked, so its handler runs before the timers start.
                PopOutAutoMovmnt.CheckState = System.Windows.Forms.CheckState.Unchecked


                If (CreatePic1.Visible) Then
                    CreatePic1.Timer1.Start()
                End If
                If (CreatePic2.Visible) Then
                    CreatePic2.Timer1.Start()
                End If
                If (CreatePic3.Visible) Then
                    CreatePic3.Timer1.Start()
                End If
                If (CreatePic4.Visible) Then
                    CreatePic4.Timer1.Start()
                End If
                If (CreatePic5.Visible) Then
                    CreatePic5.Timer1.Start()
                End If
                If (CreatePic6.Visible) Then
                    CreatePic6.Timer1.Start()
                End If
                If (CreatePic7.Visible) Then
                    CreatePic7.Timer1.Start()
                End If
                If (CreatePic8.Visible) Then
                    CreatePic8.Timer1.Start()
                End If
            Else
                ' Stop is called even on hidden frames; if one call throws, the Stop calls after
                ' it are skipped.
                CreatePic1.Timer1.Stop()
                CreatePic2.Timer1.Stop()
                CreatePic3.Timer1.Stop()
                CreatePic4.Timer1.Stop()
                CreatePic5.Timer1.Stop()
                CreatePic6.Timer1.Stop()
                CreatePic7.Timer1.Stop()
                CreatePic8.Timer1.Stop()
            End If
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Same logic as PopOutsWidth_CheckedChanged: checked clears automatic movement and starts
    ''' timers on visible frames, unchecked stops every frame's timer.
    ''' </summary>
    Private Sub PopOutsHeight_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopOutsHeight.CheckedChanged
        Try
            If PopOutsHeight.CheckState = System.Windows.Forms.CheckState.Checked Then
                PopOutAutoMovmnt.CheckState = System.Windows.Forms.CheckState.Unchecked

                If (CreatePic1.Visible) Then
                    CreatePic1.Timer1.Start()
                End If
                If (CreatePic2.Visible) Then
                    CreatePic2.Timer1.Start()
                End If
                If (CreatePic3.Visible) Then
                    CreatePic3.Timer1.Start()
                End If
                If (CreatePic4.Visible) Then
                    CreatePic4.Timer1.Start()
                End If
                If (CreatePic5.Visible) Then
                    CreatePic5.Timer1.Start()
                End If
                If (CreatePic6.Visible) Then
                    CreatePic6.Timer1.Start()
                End If
                If (CreatePic7.Visible) Then
                    CreatePic7.Timer1.Start()
                End If
                If (CreatePic8.Visible) Then
                    CreatePic8.Timer1.Start()
                End If
            Else
                CreatePic1.Timer1.Stop()
                CreatePic2.Timer1.Stop()
                CreatePic3.Timer1.Stop()
                CreatePic4.Timer1.Stop()
                CreatePic5.Timer1.Stop()
                CreatePic6.Timer1.Stop()
                CreatePic7.Timer1.Stop()
                CreatePic8.Timer1.Stop()
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Only hides the panel; its contents and size stay as they were, so showing it again restores
    ''' it unchanged.
    ''' </summary>
    Private Sub PopMnUClosing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopMnUClosing.Click
        Try
            WebAndPicturesPanel.Visible = False
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Buttons 1 to 7 show the My.Forms default instance of Player1 to Player7; Show on a form that
    ''' is already open leaves it as it is.
    ''' </summary>
    Private Sub LoadPlayerAplc1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadPlayerAplc1.Click
        Try
            My.Forms.Player1.Show()
        Catch
        End Try
    End Sub
    Private Sub LoadPlayerAplc2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadPlayerAplc2.Click
        Try
            My.Forms.Player2.Show()
        Catch
        End Try
    End Sub
    Private Sub LoadPlayerAplc3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadPlayerAplc3.Click
        Try
            My.Forms.Player3.Show()
        Catch
        End Try
    End Sub
    Private Sub LoadPlayerAplc4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadPlayerAplc4.Click
        Try
            My.Forms.Player4.Show()
        Catch
        End Try
    End Sub
    Private Sub LoadPlayerAplc5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadPlayerAplc5.Click
        Try
            My.Forms.Player5.Show()
        Catch
        End Try
    End Sub
    Private Sub LoadPlayerAplc6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadPlayerAplc6.Click
        Try
            My.Forms.Player6.Show()
        Catch
        End Try
    End Sub
    Private Sub LoadPlayerAplc7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadPlayerAplc7.Click
        Try
            My.Forms.Player7.Show()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' The eighth button shows PlayerOcho rather than a My.Forms PlayerN entry, and
    ''' ClosePlayerAppl8 closes the same object.
    ''' </summary>
    Private Sub LoadPlayerAplc8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadPlayerAplc8.Click
        Try
            PlayerOcho.Show()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Closing a My.Forms default instance disposes it, and the next access creates a new instance,
    ''' so a player window opened again starts from its initial state.
    ''' </summary>
    Private Sub ClosePlayerAppl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClosePlayerAppl1.Click
        Try
            My.Forms.Player1.Close()
        Catch
        End Try
    End Sub
    Private Sub ClosePlayerAppl2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClosePlayerAppl2.Click
        Try
            My.Forms.Player2.Close()
        Catch
        End Try
    End Sub
    Private Sub ClosePlayerAppl3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClosePlayerAppl3.Click
        Try
            My.Forms.Player3.Close()
        Catch
        End Try
    End Sub
    Private Sub ClosePlayerAppl4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClosePlayerAppl4.Click
        Try
            My.Forms.Player4.Close()
        Catch
        End Try
    End Sub
    Private Sub ClosePlayerAppl5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClosePlayerAppl5.Click
        Try
            My.Forms.Player5.Close()
        Catch
        End Try
    End Sub
    Private Sub ClosePlayerAppl6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClosePlayerAppl6.Click
        Try
            My.Forms.Player6.Close()
        Catch
        End Try
    End Sub
    Private Sub ClosePlayerAppl7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClosePlayerAppl7.Click
        Try
            My.Forms.Player7.Close()
        Catch
        End Try
    End Sub
    Private Sub ClosePlayerAppl8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClosePlayerAppl8.Click
        Try
            PlayerOcho.Close()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Shows Player1 and Player2 together; if showing Player1 throws, Player2 is not shown.
    ''' </summary>
    Private Sub lplayApp1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lplayApp1.Click
        Try
            My.Forms.Player1.Show()
            My.Forms.Player2.Show()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Closes the pair opened by lplayApp1, in the same order.
    ''' </summary>
    Private Sub lplayApp1Off_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lplayApp1Off.Click
        Try
            My.Forms.Player1.Close()
            My.Forms.Player2.Close()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Frames are shown from 8 down to 1, and Show activates each form, so CreatePic1 ends up as
    ''' the most recently activated frame.
    ''' </summary>
    Private Sub LdAllPicFrames_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LdAllPicFrames.Click
        Try
            CreatePic8.Show()
            CreatePic7.Show()
            CreatePic6.Show()
            CreatePic5.Show()
            CreatePic4.Show()
            CreatePic3.Show()
            CreatePic2.Show()
            CreatePic1.Show()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Closes in ascending order; an exception on any frame leaves the frames after it open.
    ''' </summary>
    Private Sub LdAllPicFramesOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LdAllPicFramesOff.Click
        Try
            CreatePic1.Close()
            CreatePic2.Close()
            CreatePic3.Close()
            CreatePic4.Close()
            CreatePic5.Close()
            CreatePic6.Close()
            CreatePic7.Close()
            CreatePic8.Close()
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Shows all sixteen text frames from 16 down to 1, so CreateText1 is activated last.
    ''' </summary>
    Private Sub loadAllTxtPOFrms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles loadAllTxtPOFrms.Click
        Try
            CreateText16.Show()
            CreateText15.Show()
            CreateText14.Show()
            CreateText13.Show()
            CreateText12.Show()
            CreateText11.Show()
            CreateText10.Show()
            CreateText9.Show()
            CreateText8.Show()
            CreateText7.Show()
            CreateText6.Show()
            CreateText5.Show()
            CreateText4.Show()
            CreateText3.Show()
            CreateText2.Show()
            CreateText1.Show()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Closes all sixteen text frames in ascending order; a failure part way leaves the
    ''' higher-numbered frames open.
    ''' </summary>
    Private Sub loadAllTxtPOFrmsOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles loadAllTxtPOFrmsOff.Click
        Try
            CreateText1.Close()
            CreateText2.Close()
            CreateText3.Close()
            CreateText4.Close()
            CreateText5.Close()
            CreateText6.Close()
            CreateText7.Close()
            CreateText8.Close()
            CreateText9.Close()
            CreateText10.Close()
            CreateText11.Close()
            CreateText12.Close()
            CreateText13.Close()
            CreateText14.Close()
            CreateText15.Close()
            CreateText16.Close()
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' BackGNormalize and BackGOptionsView swap visibility, so only one of them shows at a time.
    ''' This one sets the larger list size of 676 by 82, and BackGOptionsView sets the smaller 330
    ''' by 43.
    ''' </summary>
    Private Sub BackGNormalize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackGNormalize.Click
        Try
            BackGOptionsView.Visible = True
            BackGNormalize.Visible = False
            BackGPictureListbox.Size = New System.Drawing.Size(676, 82)

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Reverse of BackGNormalize_Click: hides itself, shows BackGNormalize and shrinks the
    ''' background list to 330 by 43.
    ''' </summary>
    Private Sub BackGOptionsView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackGOptionsView.Click
        Try
            BackGOptionsView.Visible = False
            BackGNormalize.Visible = True
            BackGPictureListbox.Size = New System.Drawing.Size(330, 43)

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' MainLOptions and MainLNormal form a pair like the background buttons. The options view
    ''' narrows MainListBox1 to 334 pixels and the normal view widens it to 555, with the height
    ''' fixed at 43 in both.
    ''' </summary>
    Private Sub MainLOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainLOptions.Click
        Try
            MainLNormal.Visible = True
            MainLOptions.Visible = False
            MainListBox1.Size = New System.Drawing.Size(334, 43)

        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Returns MainListBox1 to 555 by 43 and shows MainLOptions again.
    ''' </summary>
    Private Sub MainLNormal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainLNormal.Click
        Try
            MainLNormal.Visible = False
            MainLOptions.Visible = True
            MainListBox1.Size = New System.Drawing.Size(555, 43)

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The panel is resized to 199 by 152 before it is made visible; no handler here hides it
    ''' again.
    ''' </summary>
    Private Sub FetchMousePos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FetchMousePos.Click
        Try
            LocationFuntionsPanel.Size = New System.Drawing.Size(199, 152)
            LocationFuntionsPanel.Visible = True
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Only hides the search options panel; none of its settings change.
    ''' </summary>
    Private Sub SearchOptPanelOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchOptPanelOff.Click
        Try
            SearchOptPanel.Visible = False
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Shows Screener borderless and maximized, with ScreenPic filling the client area and the
    ''' media player hidden, then shows eight picture boxes at 265 by 190 each. Show comes first, so
    ''' border and window state are applied to a form that is already visible.
    ''' </summary>
    Private Sub ViewExtrnlMonPics_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewExtrnlMonPics.Click
        Try
            Screener.Show()
            Screener.FormBorderStyle = FormBorderStyle.None
            Screener.WindowState = FormWindowState.Maximized
            Screener.ScreenPic.Visible = True

            ' The media player is undocked and hidden so that ScreenPic alone is docked to fill
            ' the form.
            Screener.MainCmMediaPlayer.Dock = DockStyle.None
            Screener.ScreenPic.Dock = System.Windows.Forms.DockStyle.Fill


            Screener.MainCmMediaPlayer.Visible = False
            ' Only size and visibility are set; each picture box keeps whatever location it
            ' already has.
            Screener.Pic1.Visible = True
            Screener.Pic1.Size = New System.Drawing.Size(265, 190)


            Screener.Pic2.Visible = True
            Screener.Pic2.Size = New System.Drawing.Size(265, 190)

            Screener.Pic3.Visible = True
            Screener.Pic3.Size = New System.Drawing.Size(265, 190)

            Screener.Pic4.Visible = True
            Screener.Pic4.Size = New System.Drawing.Size(265, 190)

            Screener.Pic5.Visible = True
            Screener.Pic5.Size = New System.Drawing.Size(265, 190)

            Screener.Pic6.Visible = True
            Screener.Pic6.Size = New System.Drawing.Size(265, 190)

            Screener.Pic7.Visible = True
            Screener.Pic7.Size = New System.Drawing.Size(265, 190)

            Screener.Pic8.Visible = True
            Screener.Pic8.Size = New System.Drawing.Size(265, 190)

        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Does nothing unless Screener is visible. It hides only the eight thumbnails; ScreenPic, the
    ''' borderless maximized window and the hidden media player stay as ViewExtrnlMonPics left them.
    ''' </summary>
    Private Sub ViewExtrnlMonPicsOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewExtrnlMonPicsOff.Click
        Try
            If (Screener.Visible) Then
                Screener.Pic1.Visible = False
                Screener.Pic2.Visible = False
                Screener.Pic3.Visible = False
                Screener.Pic4.Visible = False
                Screener.Pic5.Visible = False
                Screener.Pic6.Visible = False
                Screener.Pic7.Visible = False
                Screener.Pic8.Visible = False
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The outer Try holds four separate inner blocks, so a failure while showing the frames does
    ''' not stop CollagesSaved, CollagesSavedTexts or PictureFrameSizer from opening.
    ''' </summary>
    Private Sub YouCreateCollage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YouCreateCollage.Click
        Try
            Try

                ' Only text frames 1 to 8 are opened here, not 9 to 16. Picture frames come first,
                ' then text frames, so CreateText1 is the last form activated in this block.
                CreatePic8.Show()
                CreatePic7.Show()
                CreatePic6.Show()
                CreatePic5.Show()
                CreatePic4.Show()
                CreatePic3.Show()
                CreatePic2.Show()
                CreatePic1.Show()
                CreateText8.Show()
                CreateText7.Show()
                CreateText6.Show()
                CreateText5.Show()
                CreateText4.Show()
                CreateText3.Show()
                CreateText2.Show()
                CreateText1.Show()
            Catch ex As Exception
            End Try
            ' Each remaining window has its own Try so that one failing to open does not block the
            ' next.
            Try
                CollagesSaved.Show()
            Catch ex As Exception

            End Try
            Try
                CollagesSavedTexts.Show()
            Catch ex As Exception

            End Try
            Try
                PictureFrameSizer.Show()
            Catch ex As Exception

            End Try
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Closes the same set that YouCreateCollage opens, with the same separate blocks. Text frames
    ''' 9 to 16, if opened by loadAllTxtPOFrms, remain open.
    ''' </summary>
    Private Sub CloseYouCreateCol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseYouCreateCol.Click
        Try
            Try
                CreatePic8.Close()
                CreatePic7.Close()
                CreatePic6.Close()
                CreatePic5.Close()
                CreatePic4.Close()
                CreatePic3.Close()
                CreatePic2.Close()
                CreatePic1.Close()
                CreateText8.Close()
                CreateText7.Close()
                CreateText6.Close()
                CreateText5.Close()
                CreateText4.Close()
                CreateText3.Close()
                CreateText2.Close()
                CreateText1.Close()
            Catch ex As Exception
            End Try
            ' CollagesSaved, CollagesSavedTexts and PictureFrameSizer are closed in their own
            ' blocks, so a failure closing the frames above does not prevent these from closing.
            Try
                CollagesSaved.Close()
            Catch ex As Exception

            End Try
            Try
                CollagesSavedTexts.Close()
            Catch ex As Exception

            End Try
            Try
                PictureFrameSizer.Close()
            Catch ex As Exception

            End Try
        Catch ex As Exception
        End Try
    End Sub
End Class

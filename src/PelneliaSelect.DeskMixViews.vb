' Switches the application's companion windows between display layouts in response to four check
' boxes on this form. DeskMix and VideoDeskMix minimize this form and most companion windows, fade
' CreatePic8 back in maximized with black as its transparency key, and start a timer; unchecking
' either one returns every window to Normal, visible and fully opaque, and stops that timer.
' MultipleVideoView keeps four windows on screen, hides the rest and runs Timer5, while HideWOrld
' only toggles CreatePic18. The handlers share no state of their own, only the forms they change,
' so unchecking any layout restores windows without regard to the others.
Option Explicit On

Partial Public Class PelneliaSelect
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' CheckedChanged fires on both check and uncheck, so each toggle runs exactly one of the two
    ''' branches: the first builds the DeskMix layout, the second undoes it.
    ''' </summary>
    Private Sub DeskMix_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeskMix.CheckedChanged
        Try

            If DeskMix.Checked Then

                ' Minimizing this form and CreatePic18, then hiding and minimizing the other
                ' windows, leaves CreatePic8 as the only window this branch brings forward.
                CreatePic18.WindowState = FormWindowState.Minimized

                Me.WindowState = FormWindowState.Minimized
                CreatePic3.Visible = False
                CreatePic17.Visible = False
                PLAYLISTCOLOR.Visible = False

                CreatePic5.Visible = False
                CreatePic8.CreatePictureBox1.Visible = False
                CreatePic16.Visible = False
                CreatePic15.Visible = False
                CreatePic14.Visible = False
                CreatePic13.Visible = False
                CreatePic4.Visible = False
                CreatePic1.Visible = False
                CPlayer.Visible = False
                CreatePic6.Visible = False
                CreatePic7.Visible = False
                CreateText16.Visible = False
                CreatePic12.Visible = False
                CreatePic9.Visible = False
                CreatePic3.WindowState = FormWindowState.Minimized
                CreatePic17.WindowState = FormWindowState.Minimized
                PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                CreatePic5.WindowState = FormWindowState.Minimized
                ' CreatePic5 is minimized and made fully transparent here, but it is made visible
                ' again later in this branch with its four panels shown in yellow.
                CreatePic5.Opacity = 0

                CreatePic2.WindowState = FormWindowState.Minimized
                ' x holds the fade-out level as a percentage of full opacity.
                Dim x As Integer
                ' A fade-out runs only when CreatePic8 is already maximized: x takes the values
                ' 90, 80, …, 10, giving opacity 0.9 down to 0.1 in nine 50 ms steps (about 450
                ' ms), and the loop ends once x reaches 0. Otherwise the window is minimized at
                ' opacity 0, so the fade-in below starts from invisible either way.
                If CreatePic8.WindowState = FormWindowState.Maximized Then
                    x = 90
                    Do
                        ' Each Refresh repaints the form at once, so every opacity step is drawn
                        ' before the thread sleeps.
                        CreatePic8.Opacity = x / 100
                        CreatePic8.Refresh()
                        CreatePic8.Opacity = x / 100
                        CreatePic8.Refresh()
                        System.Threading.Thread.Sleep(50)
                        x = x - 10
                    Loop Until x < 10
                Else
                    CreatePic8.WindowState = FormWindowState.Minimized
                    CreatePic8.Opacity = 0

                End If

                ' The fade-in raises opacity in steps of 0.1 from 0.0, sleeping 100 ms per step,
                ' so it lasts about a second; Form.Opacity clamps any value above 1.0 to fully
                ' opaque. The whole animation runs inside this handler, which returns only after
                ' it ends.
                CreatePic8.WindowState = FormWindowState.Maximized
                For i As Double = 0.0 To 1.1 Step 0.1

                    CreatePic8.Opacity = i
                    CreatePic8.Refresh()
                    System.Threading.Thread.Sleep(100)
                Next

                ' Form.Opacity takes values from 0.0 to 1.0 and clamps 100 to 1.0, so this makes
                ' CreatePic8 fully opaque; every Opacity = 100 in this file works the same way.
                CreatePic8.Opacity = 100

                CreatePic8.Visible = True
                CreatePic3.Visible = True

                CreatePic17.Visible = True
                PLAYLISTCOLOR.Visible = True
                CreatePic5.Visible = True


                CreatePic5.Panel1.Visible = True
                CreatePic5.Panel2.Visible = True
                CreatePic5.Panel3.Visible = True
                CreatePic5.Panel4.Visible = True
                ' These YellowGreen colours are replaced by White a few steps later, before the
                ' handler returns, so White is the colour the panels end up with.
                CreatePic8.Panel1.BackColor = System.Drawing.Color.YellowGreen
                CreatePic8.Panel2.BackColor = System.Drawing.Color.YellowGreen
                CreatePic8.Panel3.BackColor = System.Drawing.Color.YellowGreen
                CreatePic8.Panel4.BackColor = System.Drawing.Color.YellowGreen
                CreatePic8.Visible = True
                ' AllowTransparency turns CreatePic8 into a layered window, which TransparencyKey
                ' needs; with the key set to Black, any pixel of CreatePic8 painted exactly black
                ' is drawn see-through.
                CreatePic8.AllowTransparency = True
                CreatePic8.TransparencyKey = System.Drawing.Color.Black
                CreatePic8.Panel1.Visible = True
                CreatePic8.Panel2.Visible = True
                CreatePic8.Panel3.Visible = True
                CreatePic8.Panel4.Visible = True
                CreatePic8.Panel1.BackColor = System.Drawing.Color.White
                CreatePic8.Panel2.BackColor = System.Drawing.Color.White
                CreatePic8.Panel3.BackColor = System.Drawing.Color.White
                CreatePic8.Panel4.BackColor = System.Drawing.Color.White
                ' Hiding the picture box leaves the white panels and the transparent area as the
                ' content of CreatePic8.
                CreatePic8.CreatePictureBox1.Visible = False
                CreatePic5.Panel1.Visible = True
                CreatePic5.Panel2.Visible = True
                CreatePic5.Panel3.Visible = True
                CreatePic5.Panel4.Visible = True
                CreatePic5.Panel1.BackColor = System.Drawing.Color.Yellow
                CreatePic5.Panel2.BackColor = System.Drawing.Color.Yellow
                CreatePic5.Panel3.BackColor = System.Drawing.Color.Yellow
                CreatePic5.Panel4.BackColor = System.Drawing.Color.Yellow
                ' Timer14 stays enabled for as long as DeskMix remains checked; only the unchecked
                ' branch turns it off.
                Timer14.Enabled = True

            Else
                ' Any exception in this inner block silently ends the remaining restore steps, and
                ' the outer Catch does the same for the whole handler.
                Try


                    ' Panels are hidden and transparency turned off before windows are resized and
                    ' shown, so CreatePic8 is back to its picture box before it returns to Normal.
                    CreatePic5.Panel1.Visible = False
                    CreatePic5.Panel2.Visible = False
                    CreatePic5.Panel3.Visible = False
                    CreatePic5.Panel4.Visible = False
                    ' TransparencyKey is left at Black; turning AllowTransparency off is what
                    ' stops the black pixels being drawn see-through.
                    CreatePic8.AllowTransparency = False
                    CreatePic8.CreatePictureBox1.Visible = True


                    CreatePic8.Panel1.Visible = False
                    CreatePic8.Panel2.Visible = False
                    CreatePic8.Panel3.Visible = False
                    CreatePic8.Panel4.Visible = False

                    CreatePic8.CreatePictureBox1.Visible = True
                    ' Every window goes back to Normal rather than to the state it had before
                    ' DeskMix was checked, since that earlier state is not stored anywhere.
                    CreatePic16.WindowState = FormWindowState.Normal
                    CreatePic15.WindowState = FormWindowState.Normal
                    CreatePic14.WindowState = FormWindowState.Normal
                    CreatePic13.WindowState = FormWindowState.Normal
                    CreatePic17.WindowState = FormWindowState.Normal
                    PLAYLISTCOLOR.WindowState = FormWindowState.Normal

                    CreateText16.WindowState = FormWindowState.Normal
                    CreatePic9.WindowState = FormWindowState.Normal
                    CreatePic5.WindowState = FormWindowState.Normal
                    CreatePic6.WindowState = FormWindowState.Normal
                    CreatePic7.WindowState = FormWindowState.Normal
                    CreatePic8.WindowState = FormWindowState.Normal

                    CreatePic2.WindowState = FormWindowState.Normal
                    CreatePic3.WindowState = FormWindowState.Normal
                    CPlayer.WindowState = FormWindowState.Normal
                    CreatePic18.WindowState = FormWindowState.Normal

                    CreateText16.Visible = True
                    CreatePic16.Visible = True
                    CreatePic15.Visible = True
                    CreatePic14.Visible = True
                    CreatePic13.Visible = True
                    CreatePic12.Visible = True
                    CreatePic6.Visible = True
                    CreatePic7.Visible = True
                    CreatePic4.Visible = True
                    CreatePic1.Visible = True

                    CreatePic8.Visible = True
                    CreatePic9.Visible = True
                    CPlayer.Visible = True
                    CreatePic2.Visible = True
                    CreatePic3.Visible = True
                    CreatePic17.Visible = True
                    PLAYLISTCOLOR.Visible = True
                    CreateText16.Visible = True
                    ' CreatePic5 and CreatePic8 were set to opacity 0 or faded in the checked
                    ' branch; these assignments make them and the other windows fully opaque
                    ' again.
                    CreatePic5.Opacity = 100
                    CreatePic8.Opacity = 100
                    CreatePic2.Opacity = 100
                    CreatePic3.Opacity = 100
                    CreatePic17.Opacity = 100
                    PLAYLISTCOLOR.Opacity = 100
                    ' Turning Timer14 off ends the work started when DeskMix was checked.
                    Timer14.Enabled = False
                Catch
                End Try

            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Checking shows only CreatePic2, CreatePic3, CreatePic17 and PLAYLISTCOLOR, hides the other
    ''' companion windows and starts Timer5; it changes no window state or opacity. Unchecking
    ''' brings every window back to Normal and shows the hidden ones again.
    ''' </summary>
    Private Sub MultipleVideoView_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MultipleVideoView.CheckedChanged
        Try
            If MultipleVideoView.Checked Then
                CreatePic2.Visible = True
                CreatePic3.Visible = True
                CreatePic17.Visible = True
                PLAYLISTCOLOR.Visible = True
                CreatePic1.Visible = False
                CreatePic4.Visible = False
                CreatePic5.Visible = False
                CreatePic6.Visible = False
                CreatePic7.Visible = False
                CreatePic8.Visible = False
                CreatePic9.Visible = False
                CreatePic16.Visible = False
                CreatePic15.Visible = False
                CreatePic14.Visible = False
                CreatePic13.Visible = False
                CreateText16.Visible = False

                CPlayer.Visible = False
                CreatePic12.Visible = False
                Timer5.Enabled = True
            Else
                ' Timer5 is disabled outside the inner Try, so it stops even if one of the restore
                ' steps below throws.
                Timer5.Enabled = False
                Try

                    ' CreatePic2, CreatePic3 and PLAYLISTCOLOR only have their window state reset
                    ' here, because the checked branch left them visible.
                    CreatePic16.WindowState = FormWindowState.Normal
                    CreatePic15.WindowState = FormWindowState.Normal
                    CreatePic14.WindowState = FormWindowState.Normal
                    CreatePic13.WindowState = FormWindowState.Normal
                    CreatePic17.WindowState = FormWindowState.Normal

                    CreatePic2.WindowState = FormWindowState.Normal
                    CreatePic3.WindowState = FormWindowState.Normal
                    CreateText16.WindowState = FormWindowState.Normal
                    CreatePic5.WindowState = FormWindowState.Normal
                    CreatePic6.WindowState = FormWindowState.Normal
                    CreatePic7.WindowState = FormWindowState.Normal
                    CreatePic8.WindowState = FormWindowState.Normal
                    CreatePic1.WindowState = FormWindowState.Normal
                    CreatePic4.WindowState = FormWindowState.Normal
                    PLAYLISTCOLOR.WindowState = FormWindowState.Normal
                    CreatePic9.WindowState = FormWindowState.Normal
                    CPlayer.WindowState = FormWindowState.Normal

                    CreatePic1.Visible = True
                    CreatePic4.Visible = True
                    CreatePic5.Visible = True
                    CreatePic6.Visible = True
                    CreatePic7.Visible = True
                    CreatePic8.Visible = True
                    CreatePic9.Visible = True
                    CreateText16.Visible = True
                    CreatePic16.Visible = True
                    CreatePic15.Visible = True
                    CreatePic14.Visible = True
                    CreatePic13.Visible = True
                    CreatePic17.Visible = True

                    CPlayer.Visible = True
                    CreatePic12.Visible = True
                Catch
                End Try

            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' The test compares CheckState with Checked, so an Indeterminate state takes the Else branch
    ''' and shows CreatePic18.
    ''' </summary>
    Private Sub HideWOrld_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideWOrld.CheckedChanged

        Try
            If HideWOrld.CheckState = CheckState.Checked Then

                ' The form and its picture box are hidden together, and the Else branch shows both
                ' together again.
                CreatePic18.Visible = False
                CreatePic18.CreatePictureBox1.Visible = False

            Else
                CreatePic18.Visible = True
                CreatePic18.CreatePictureBox1.Visible = True
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same sequence as DeskMix_CheckedChanged, except that CreatePic5 is only
    ''' minimized at opacity 0 and not hidden, its panels are left unchanged, and Timer13 is used
    ''' instead of Timer14. Both handlers change CreatePic8, so whichever runs last decides its
    ''' layout.
    ''' </summary>
    Private Sub VideoDeskMix_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VideoDeskMix.CheckedChanged
        Try

            If VideoDeskMix.Checked Then

                CreatePic18.WindowState = FormWindowState.Minimized

                Me.WindowState = FormWindowState.Minimized
                CreatePic3.Visible = False
                CreatePic17.Visible = False
                PLAYLISTCOLOR.Visible = False
                CreatePic8.CreatePictureBox1.Visible = False

                CreatePic16.Visible = False
                CreatePic15.Visible = False
                CreatePic14.Visible = False
                CreatePic13.Visible = False
                CreatePic4.Visible = False
                CreatePic1.Visible = False
                CPlayer.Visible = False
                CreatePic6.Visible = False
                CreatePic7.Visible = False
                CreateText16.Visible = False
                CreatePic12.Visible = False
                CreatePic9.Visible = False
                CreatePic3.WindowState = FormWindowState.Minimized
                CreatePic17.WindowState = FormWindowState.Minimized
                PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                CreatePic5.WindowState = FormWindowState.Minimized
                CreatePic5.Opacity = 0

                CreatePic2.WindowState = FormWindowState.Minimized
                Dim x As Integer
                ' Same fade-out as in DeskMix: opacity goes from 0.9 to 0.1 in nine 50 ms steps
                ' when CreatePic8 is maximized; otherwise the window starts minimized at opacity
                ' 0.
                If CreatePic8.WindowState = FormWindowState.Maximized Then
                    x = 90
                    Do
                        CreatePic8.Opacity = x / 100
                        CreatePic8.Refresh()
                        CreatePic8.Opacity = x / 100
                        CreatePic8.Refresh()
                        System.Threading.Thread.Sleep(50)
                        x = x - 10
                    Loop Until x < 10
                Else
                    CreatePic8.WindowState = FormWindowState.Minimized
                    CreatePic8.Opacity = 0

                End If


                CreatePic8.WindowState = FormWindowState.Maximized
                ' Same fade-in of about a second in 0.1 steps, with values above 1.0 clamped to
                ' fully opaque.
                For i As Double = 0.0 To 1.1 Step 0.1

                    CreatePic8.Opacity = i
                    CreatePic8.Refresh()
                    System.Threading.Thread.Sleep(100)
                Next

                CreatePic8.Opacity = 100

                CreatePic8.Visible = True
                CreatePic3.Visible = True

                CreatePic17.Visible = True
                PLAYLISTCOLOR.Visible = True


                CreatePic8.Visible = True
                CreatePic8.Panel1.BackColor = System.Drawing.Color.YellowGreen
                CreatePic8.Panel2.BackColor = System.Drawing.Color.YellowGreen
                CreatePic8.Panel3.BackColor = System.Drawing.Color.YellowGreen
                CreatePic8.Panel4.BackColor = System.Drawing.Color.YellowGreen


                ' Black becomes the transparent colour of the layered CreatePic8 window, as in
                ' DeskMix.
                CreatePic8.AllowTransparency = True
                CreatePic8.TransparencyKey = System.Drawing.Color.Black

                CreatePic8.Panel1.Visible = True
                CreatePic8.Panel2.Visible = True
                CreatePic8.Panel3.Visible = True
                CreatePic8.Panel4.Visible = True
                CreatePic8.Panel1.BackColor = System.Drawing.Color.White
                CreatePic8.Panel2.BackColor = System.Drawing.Color.White
                CreatePic8.Panel3.BackColor = System.Drawing.Color.White
                CreatePic8.Panel4.BackColor = System.Drawing.Color.White

                CreatePic8.CreatePictureBox1.Visible = False
                ' Timer13 runs while VideoDeskMix stays checked and is disabled at the end of the
                ' unchecked branch.
                Timer13.Enabled = True

            Else
                Try

                    ' The restore turns transparency off and hides the panels first, then returns
                    ' all windows to Normal and shows them; an exception anywhere in it ends the
                    ' remaining steps silently.
                    CreatePic8.AllowTransparency = False
                    CreatePic8.CreatePictureBox1.Visible = True

                    CreatePic8.Panel1.Visible = False
                    CreatePic8.Panel2.Visible = False
                    CreatePic8.Panel3.Visible = False
                    CreatePic8.Panel4.Visible = False

                    CreatePic8.CreatePictureBox1.Visible = True
                    CreatePic16.WindowState = FormWindowState.Normal
                    CreatePic15.WindowState = FormWindowState.Normal
                    CreatePic14.WindowState = FormWindowState.Normal
                    CreatePic13.WindowState = FormWindowState.Normal
                    CreatePic17.WindowState = FormWindowState.Normal
                    PLAYLISTCOLOR.WindowState = FormWindowState.Normal

                    CreateText16.WindowState = FormWindowState.Normal
                    CreatePic9.WindowState = FormWindowState.Normal
                    CreatePic5.WindowState = FormWindowState.Normal
                    CreatePic6.WindowState = FormWindowState.Normal
                    CreatePic7.WindowState = FormWindowState.Normal
                    CreatePic8.WindowState = FormWindowState.Normal

                    CreatePic2.WindowState = FormWindowState.Normal
                    CreatePic3.WindowState = FormWindowState.Normal
                    CPlayer.WindowState = FormWindowState.Normal
                    CreatePic18.WindowState = FormWindowState.Normal

                    CreateText16.Visible = True
                    CreatePic16.Visible = True
                    CreatePic15.Visible = True
                    CreatePic14.Visible = True
                    CreatePic13.Visible = True
                    CreatePic12.Visible = True
                    CreatePic6.Visible = True
                    CreatePic7.Visible = True
                    CreatePic5.Visible = True

                    CreatePic4.Visible = True
                    CreatePic1.Visible = True

                    CreatePic8.Visible = True
                    CreatePic9.Visible = True
                    CPlayer.Visible = True
                    CreatePic2.Visible = True
                    CreatePic3.Visible = True
                    CreatePic17.Visible = True
                    PLAYLISTCOLOR.Visible = True
                    CreateText16.Visible = True
                    ' Opacity 100 is clamped to 1.0, undoing the opacity 0 set on CreatePic5 and
                    ' the fade applied to CreatePic8.
                    CreatePic5.Opacity = 100
                    CreatePic8.Opacity = 100
                    CreatePic2.Opacity = 100
                    CreatePic3.Opacity = 100
                    CreatePic17.Opacity = 100
                    PLAYLISTCOLOR.Opacity = 100
                    Timer13.Enabled = False


                Catch
                End Try

            End If
        Catch ex As Exception
        End Try
    End Sub
End Class

' Switches the form between two layouts using a pair of mutually exclusive check boxes. LinksView
' shows and positions the CreatePic and CreateText windows and closes the Facelinks-side forms.
' FacelinksView does the reverse: it shows those forms, hides the Links-side ones, speaks a hint
' and hides this form. The picture-box click handlers only set a box's CheckState, so every layout
' change runs through the CheckedChanged handlers. TimedView starts or stops the timers, and four
' MouseMove handlers share the mPrevPos field so the form can be dragged by any of those controls.
' Option Compare Text makes string comparisons in this file case-insensitive.
Option Compare Text

Partial Public Class PelneliaSelect
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the Links layout only when the box becomes checked; unchecking it does nothing here,
    ''' because the FacelinksView handler has already hidden the Links-side windows.
    ''' </summary>
    Private Sub LinksView_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinksView.CheckedChanged
        Try
            If LinksView.CheckState = CheckState.Checked Then
                ' If FacelinksView was checked, this raises its CheckedChanged handler. Its If is
                ' false, so it only calls Hide on this form, which is why Visible is set back to
                ' True further down. If FacelinksView was already unchecked, no event fires.
                FacelinksView.CheckState = CheckState.Unchecked

                ' The pixel layout keeps these windows from overlapping. CreatePic1 spans x 43 to
                ' 285 and y 46 to 486. CreatePic6 spans x 549 to 685 and ends at y 454. Below it
                ' sit CreatePic7 (x 549 to 616) and CreatePic8 (x 618 to 684), both starting at y
                ' 457.
                CreatePic1.Location = New Point(43, 46)
                CreatePic1.Size = New Size(242, 440)
                CreatePic6.Location = New Point(549, 386)
                CreatePic6.Size = New Size(136, 68)
                CreatePic7.Location = New Point(549, 457)
                CreatePic7.Size = New Size(67, 49)
                CreatePic8.Location = New Point(618, 457)
                CreatePic8.Size = New Size(66, 49)

                ' CreatePic5 and CreatePic12 share the origin (691, 19), just right of
                ' CreatePic6's edge at 685, so the two windows cover the same area, with
                ' CreatePic12 one pixel taller.
                CreatePic5.Location = New Point(691, 19)
                CreatePic5.Size = New Size(667, 486)

                CreatePic12.Location = New Point(691, 19)
                CreatePic12.Size = New Size(667, 487)

                CPlayer.Visible = True
                CreatePic1.Visible = True
                CreatePic2.Visible = True
                CreatePic3.Visible = True
                CreatePic4.Visible = True
                CreatePic5.Visible = True
                CreatePic6.Visible = True
                CreatePic7.Visible = True
                CreatePic8.Visible = True

                CreatePic12.Visible = True
                CreatePic13.Visible = True
                CreatePic14.Visible = True
                CreatePic15.Visible = True
                CreatePic16.Visible = True
                ' These forms are closed, not just hidden, while the FacelinksView path only sets
                ' Visible on them. Each must exist by the time FacelinksView shows it again.
                PLAYLISTCOLOR.Close()
                CreatePic17.Close()
                CreatePic18.Close()
                CreatePic19.Close()
                CreatePic20.Close()
                CreatePic21.Close()
                CreatePic22.Close()
                CreatePic23.Close()
                CreatePic24.Close()
                CreatePic26.Close()

                FaceCMLogo.Close()
                LornerixLogo.Close()
                AlronexLogo.Close()
                MediaLinksLogo.Close()
                VoiceWidget.Close()
                SocialMedias.Close()
                PelneliaRunner.Close()

                PLAY.Close()
                STOPLAYER.Close()
                FOWARDPLAYER.Close()
                REVERSEPLAYER.Close()

                ANIMALS.Close()
                NEWS.Close()
                SPORTS.Close()
                EDUCATION.Close()
                TimeConfig.Close()
                FOOD.Close()
                BIBLE.Close()
                ViewSelector.Close()
                Msg.Close()

                ' Both the CreateText windows and their Text1 controls are re-shown, because the
                ' FacelinksView path hides both levels separately.
                CreateText1.Visible = True
                CreateText2.Visible = True
                CreateText3.Visible = True
                CreateText4.Visible = True
                CreateText5.Visible = True
                CreateText6.Visible = True
                CreateText7.Visible = True
                CreateText8.Visible = True
                CreateText16.Visible = True

                CreateText1.Text1.Visible = True
                CreateText2.Text1.Visible = True
                CreateText3.Text1.Visible = True
                CreateText4.Text1.Visible = True
                CreateText5.Text1.Visible = True
                CreateText6.Text1.Visible = True
                CreateText7.Text1.Visible = True
                CreateText8.Text1.Visible = True
                CreateText16.Text1.Visible = True

                ' Restores this form after the Hide call triggered by unchecking FacelinksView
                ' above. Without this line the selector would vanish while switching from
                ' Facelinks to Links.
                Visible = True


                ' Leaves every Facelinks-side window non-topmost, so none of them stays above the
                ' Links layout.
                CreatePic18.TopMost = False
                CreatePic19.TopMost = False
                CreatePic20.TopMost = False
                CreatePic21.TopMost = False
                CreatePic22.TopMost = False
                CreatePic23.TopMost = False
                CreatePic24.TopMost = False
                CreatePic26.TopMost = False
                FaceCMLogo.TopMost = False
                LornerixLogo.TopMost = False
                AlronexLogo.TopMost = False
                MediaLinksLogo.TopMost = False
                VoiceWidget.TopMost = False
                SocialMedias.TopMost = False
                PelneliaRunner.TopMost = False
                PLAY.TopMost = False
                STOPLAYER.TopMost = False
                FOWARDPLAYER.TopMost = False
                REVERSEPLAYER.TopMost = False
                ANIMALS.TopMost = False
                NEWS.TopMost = False
                SPORTS.TopMost = False
                EDUCATION.TopMost = False
                FOOD.TopMost = False
                BIBLE.TopMost = False

                ViewSelector.TopMost = False
                TimeConfig.TopMost = False
                Msg.TopMost = False

                ' Starts Timer247 and shows the inner picture boxes; the FacelinksView path hides
                ' them and stops the same timer, so the two handlers keep that timer's state
                ' paired with the view.
                CreatePic1.CreatePictureBox1.Visible = True
                CreatePic1.Timer247.Start()
                CreatePic12.CreatePictureBox1.Visible = True
                CreatePic4.WindowState = FormWindowState.Normal
                ' CreatePic18's Timer5 is stopped when leaving the Facelinks layout.
                CreatePic18.Timer5.Stop()
            End If
        Catch ex As Exception
        End Try


    End Sub
    ''' <summary>
    ''' Builds the Facelinks layout when the box becomes checked. Hide at the end of the handler
    ''' runs in both the checked and unchecked cases.
    ''' </summary>
    Private Sub FacelinksView_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FacelinksView.CheckedChanged
        Try
            If FacelinksView.CheckState = CheckState.Checked Then
                ' Unchecking LinksView raises its handler, but that handler acts only on Checked,
                ' so nothing else happens there.
                LinksView.CheckState = CheckState.Unchecked
                CreatePic18.Visible = True
                CreatePic19.Visible = True
                CreatePic20.Visible = True
                CreatePic21.Visible = True
                CreatePic22.Visible = True
                CreatePic23.Visible = True
                CreatePic24.Visible = True
                CreatePic26.Visible = True
                FaceCMLogo.Visible = True
                LornerixLogo.Visible = True
                AlronexLogo.Visible = True
                MediaLinksLogo.Visible = True
                VoiceWidget.Visible = True
                SocialMedias.Visible = True
                PelneliaRunner.Visible = True
                PLAY.Visible = True
                STOPLAYER.Visible = True
                FOWARDPLAYER.Visible = True
                REVERSEPLAYER.Visible = True
                ANIMALS.Visible = True
                NEWS.Visible = True
                SPORTS.Visible = True
                EDUCATION.Visible = True
                TimeConfig.Visible = True
                FOOD.Visible = True
                BIBLE.Visible = True

                ViewSelector.Visible = True
                Msg.Visible = True
                TimeConfig.Visible = True

                ' Clears TopMost on the shown forms, so the newly visible windows do not cover
                ' unrelated windows.
                CreatePic18.TopMost = False
                CreatePic19.TopMost = False
                CreatePic20.TopMost = False
                Msg.TopMost = False
                CreatePic21.TopMost = False
                CreatePic22.TopMost = False
                CreatePic23.TopMost = False
                CreatePic24.TopMost = False
                CreatePic26.TopMost = False
                FaceCMLogo.TopMost = False
                LornerixLogo.TopMost = False
                AlronexLogo.TopMost = False
                MediaLinksLogo.TopMost = False
                VoiceWidget.TopMost = False
                SocialMedias.TopMost = False
                PelneliaRunner.TopMost = False
                PLAY.TopMost = False
                STOPLAYER.TopMost = False
                FOWARDPLAYER.TopMost = False
                REVERSEPLAYER.TopMost = False
                ANIMALS.TopMost = False
                NEWS.TopMost = False
                SPORTS.TopMost = False
                EDUCATION.TopMost = False
                FOOD.TopMost = False
                BIBLE.TopMost = False

                ViewSelector.TopMost = False
                TimeConfig.TopMost = False

                ' Only Visible is set on the Links-side windows here, unlike the LinksView path,
                ' which closes the Facelinks-side forms.
                CPlayer.Visible = False
                CreatePic1.Visible = False
                CreatePic2.Visible = False
                CreatePic3.Visible = False
                CreatePic4.Visible = False
                CreatePic5.Visible = False
                CreatePic6.Visible = False
                CreatePic7.Visible = False
                CreatePic8.Visible = False
                PLAYLISTCOLOR.Visible = False
                CreatePic11.Visible = False
                CreatePic12.Visible = False
                CreatePic13.Visible = False
                CreatePic14.Visible = False
                CreatePic15.Visible = False
                CreatePic16.Visible = False
                CreatePic17.Visible = False

                CreateText1.Visible = False
                CreateText2.Visible = False
                CreateText3.Visible = False
                CreateText4.Visible = False
                CreateText5.Visible = False
                CreateText6.Visible = False
                CreateText7.Visible = False
                CreateText8.Visible = False
                CreateText16.Visible = False

                CreateText1.Text1.Visible = False
                CreateText2.Text1.Visible = False
                CreateText3.Text1.Visible = False
                CreateText4.Text1.Visible = False
                CreateText5.Text1.Visible = False
                CreateText6.Text1.Visible = False
                CreateText7.Text1.Visible = False
                CreateText8.Text1.Visible = False
                CreateText16.Text1.Visible = False

                ' Hides this form; the Hide call below hides it again, even when the box was
                ' unchecked.
                Visible = False


                CreatePic1.CreatePictureBox1.Visible = False
                CreatePic1.Timer247.Stop()
                CreatePic12.CreatePictureBox1.Visible = False
                CreatePic12.Visible = False

                ' Speech goes through the late-bound SAPI SpVoice COM object. The inner Try keeps
                ' a missing or failing speech engine from jumping to the outer Catch, which would
                ' skip the Hide that follows.
                Try
                    Dim merr As String
                    merr = "To return!, double pelnelia on the red x facelink"
                    Dim ObjEsc As Object
                    ObjEsc = CreateObject("SAPI.spvoice")
                    ObjEsc.Speak(merr)

                Catch ex As Exception
                End Try

            End If
            ' Sits outside the If, so it runs whenever FacelinksView changes state, including when
            ' the LinksView handler unchecks it.
            Hide()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Checking the box supplies a default interval text of "5" when ToggleTime is empty, then
    ''' starts Timer1.
    ''' </summary>
    Private Sub TimedView_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimedView.CheckedChanged
        Try
            If TimedView.CheckState = CheckState.Checked Then
                If ToggleTime.Text = "" Then
                    ToggleTime.Text = "5"
                End If
                Timer1.Start()
            Else
                ' Timer2 is stopped as well, so neither timer keeps running after the box is
                ' cleared.
                Timer1.Stop()
                Timer2.Stop()
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Drags the form while the left button is held. mPrevPos is a shared field that holds the last
    ''' cursor point in the control's own coordinates.
    ''' </summary>
    Private Sub VoiceActive_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VoiceActive.MouseMove
        Try
            Dim diff As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Location += diff
                ' Moving the form shifts the control under a still cursor, so the cursor's client
                ' position becomes e.Location minus diff. For example, with mPrevPos at (10,10)
                ' and the mouse at (15,12), diff is (5,2), the form moves by (5,2), and mPrevPos
                ' becomes (10,10) again. The next event then sees no change unless the mouse
                ' really moved.
                mPrevPos = e.Location - diff
            Else
                ' Without the button held, the handler only tracks the cursor, so a drag starts
                ' from the latest point rather than an old one.
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same drag logic as VoiceActive, using the same mPrevPos field.
    ''' </summary>
    Private Sub LinksView_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LinksView.MouseMove
        Try
            Dim diff As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Location += diff
                mPrevPos = e.Location - diff
            Else
                mPrevPos = e.Location

            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub FacelinksView_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FacelinksView.MouseMove
        Try
            Dim diff As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Location += diff
                mPrevPos = e.Location - diff
            Else
                mPrevPos = e.Location

            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub TimedView_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TimedView.MouseMove
        Try
            Dim diff As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Location += diff
                mPrevPos = e.Location - diff
            Else
                mPrevPos = e.Location

            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Setting CheckState raises CheckedChanged only when the state actually changes, so clicking
    ''' while VoiceActive is already checked has no further effect.
    ''' </summary>
    Private Sub VoicePic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VoicePic.Click
        Try
            VoiceActive.CheckState = CheckState.Checked
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Routes the click through LinksView so the layout switch runs in its CheckedChanged handler.
    ''' Like the next two clicks, it does nothing if the box is already checked.
    ''' </summary>
    Private Sub CreatePictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreatePictureBox1.Click
        Try
            LinksView.CheckState = CheckState.Checked
        Catch ex As Exception
        End Try
    End Sub
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Try
            FacelinksView.CheckState = CheckState.Checked
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Try
            TimedView.CheckState = CheckState.Checked
        Catch ex As Exception
        End Try
    End Sub

End Class

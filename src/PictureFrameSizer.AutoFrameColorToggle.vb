' Switches a large set of panel-based frame controls on the form between two modes in response to
' the AutomfrmColor check box. When the box becomes checked, each of 45 listed frame controls has
' its four panels, Panel1 to Panel4, made visible and their background images removed. That is 180
' panels, each set twice. Timer6 is then started and the handler returns. When the box is not
' checked, Timer6 to Timer21 are stopped, the form-level tval is reset to 0 and Timer5 is stopped.
' The panels, the timers and tval are all members of the form, shared with code outside this
' handler, and Option Compare Text makes any string comparison in the file case-insensitive.
Option Compare Text
Imports System.Data.SqlClient
Imports System.IO.Directory
Imports System.Data.OleDb


Partial Public Class PictureFrameSizer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change of the check box in either direction, whether the user clicks it or
    ''' code assigns Checked or CheckState, so setting the box from code triggers the same panel and
    ''' timer changes. The checked branch only turns panels on, clears images and starts a timer.
    ''' The other branch only stops timers and resets tval, so neither branch undoes the other's
    ''' panel changes.
    ''' </summary>
    Private Sub AutomfrmColor_CheckedChanged(sender As Object, e As EventArgs) Handles AutomfrmColor.CheckedChanged
        ' Any exception raised by a step below, for example a frame control or one of its panels
        ' not being available, is caught by the empty Catch and dropped. The handler then simply
        ' returns, with every step after the failing line left undone and every earlier assignment
        ' still applied, so the frames can end up partly updated.
        Try


            ' CheckState is compared with Checked instead of reading the Checked property. If the
            ' box allows three states, an Indeterminate value is treated like unchecked: it goes
            ' to the Else branch, which stops the timers instead of starting Timer6.
            If AutomfrmColor.CheckState = CheckState.Checked Then
                ' Each frame control is handled the same way, four panels at a time. This first
                ' visibility pass covers CreatePic1 to CreatePic9, then PLAYLISTCOLOR, then
                ' CreatePic11 to CreatePic17. There is no CreatePic10 in the sequence, and
                ' PLAYLISTCOLOR sits in that place in the order. Setting Visible to True on a
                ' panel that is already visible changes nothing, so checking the box again repeats
                ' these lines without effect.
                CreatePic1.Panel1.Visible = True
                CreatePic1.Panel2.Visible = True
                CreatePic1.Panel3.Visible = True
                CreatePic1.Panel4.Visible = True
                CreatePic2.Panel1.Visible = True
                CreatePic2.Panel2.Visible = True
                CreatePic2.Panel3.Visible = True
                CreatePic2.Panel4.Visible = True

                CreatePic3.Panel1.Visible = True
                CreatePic3.Panel2.Visible = True
                CreatePic3.Panel3.Visible = True
                CreatePic3.Panel4.Visible = True
                CreatePic4.Panel1.Visible = True
                CreatePic4.Panel2.Visible = True
                CreatePic4.Panel3.Visible = True
                CreatePic4.Panel4.Visible = True

                CreatePic5.Panel1.Visible = True
                CreatePic5.Panel2.Visible = True
                CreatePic5.Panel3.Visible = True
                CreatePic5.Panel4.Visible = True
                CreatePic6.Panel1.Visible = True
                CreatePic6.Panel2.Visible = True
                CreatePic6.Panel3.Visible = True
                CreatePic6.Panel4.Visible = True

                CreatePic7.Panel1.Visible = True
                CreatePic7.Panel2.Visible = True
                CreatePic7.Panel3.Visible = True
                CreatePic7.Panel4.Visible = True
                CreatePic8.Panel1.Visible = True
                CreatePic8.Panel2.Visible = True
                CreatePic8.Panel3.Visible = True
                CreatePic8.Panel4.Visible = True

                CreatePic9.Panel1.Visible = True
                CreatePic9.Panel2.Visible = True
                CreatePic9.Panel3.Visible = True
                CreatePic9.Panel4.Visible = True
                PLAYLISTCOLOR.Panel1.Visible = True
                PLAYLISTCOLOR.Panel2.Visible = True
                PLAYLISTCOLOR.Panel3.Visible = True
                PLAYLISTCOLOR.Panel4.Visible = True
                CreatePic11.Panel1.Visible = True
                CreatePic11.Panel2.Visible = True
                CreatePic11.Panel3.Visible = True
                CreatePic11.Panel4.Visible = True

                CreatePic12.Panel1.Visible = True
                CreatePic12.Panel2.Visible = True
                CreatePic12.Panel3.Visible = True
                CreatePic12.Panel4.Visible = True
                CreatePic13.Panel1.Visible = True
                CreatePic13.Panel2.Visible = True
                CreatePic13.Panel3.Visible = True
                CreatePic13.Panel4.Visible = True

                CreatePic14.Panel1.Visible = True
                CreatePic14.Panel2.Visible = True
                CreatePic14.Panel3.Visible = True
                CreatePic14.Panel4.Visible = True
                CreatePic15.Panel1.Visible = True
                CreatePic15.Panel2.Visible = True
                CreatePic15.Panel3.Visible = True
                CreatePic15.Panel4.Visible = True

                CreatePic16.Panel1.Visible = True
                CreatePic16.Panel2.Visible = True
                CreatePic16.Panel3.Visible = True
                CreatePic16.Panel4.Visible = True
                CreatePic17.Panel1.Visible = True
                CreatePic17.Panel2.Visible = True
                CreatePic17.Panel3.Visible = True
                CreatePic17.Panel4.Visible = True
                ' With the panels of CreatePic1 to CreatePic17 and PLAYLISTCOLOR now visible,
                ' their background images are removed. Assigning Nothing leaves each panel painted
                ' with its background colour alone.
                CreatePic1.Panel1.BackgroundImage = Nothing
                CreatePic1.Panel2.BackgroundImage = Nothing
                CreatePic1.Panel3.BackgroundImage = Nothing
                CreatePic1.Panel4.BackgroundImage = Nothing


                CreatePic2.Panel1.BackgroundImage = Nothing
                CreatePic2.Panel2.BackgroundImage = Nothing
                CreatePic2.Panel3.BackgroundImage = Nothing
                CreatePic2.Panel4.BackgroundImage = Nothing


                CreatePic3.Panel1.BackgroundImage = Nothing
                CreatePic3.Panel2.BackgroundImage = Nothing
                CreatePic3.Panel3.BackgroundImage = Nothing
                CreatePic3.Panel4.BackgroundImage = Nothing
                CreatePic4.Panel1.BackgroundImage = Nothing
                CreatePic4.Panel2.BackgroundImage = Nothing
                CreatePic4.Panel3.BackgroundImage = Nothing
                CreatePic4.Panel4.BackgroundImage = Nothing

                CreatePic5.Panel1.BackgroundImage = Nothing
                CreatePic5.Panel2.BackgroundImage = Nothing
                CreatePic5.Panel3.BackgroundImage = Nothing
                CreatePic5.Panel4.BackgroundImage = Nothing
                CreatePic6.Panel1.BackgroundImage = Nothing
                CreatePic6.Panel2.BackgroundImage = Nothing
                CreatePic6.Panel3.BackgroundImage = Nothing
                CreatePic6.Panel4.BackgroundImage = Nothing

                CreatePic7.Panel1.BackgroundImage = Nothing
                CreatePic7.Panel2.BackgroundImage = Nothing
                CreatePic7.Panel3.BackgroundImage = Nothing
                CreatePic7.Panel4.BackgroundImage = Nothing
                CreatePic8.Panel1.BackgroundImage = Nothing
                CreatePic8.Panel2.BackgroundImage = Nothing
                CreatePic8.Panel3.BackgroundImage = Nothing
                CreatePic8.Panel4.BackgroundImage = Nothing

                CreatePic9.Panel1.BackgroundImage = Nothing
                CreatePic9.Panel2.BackgroundImage = Nothing
                CreatePic9.Panel3.BackgroundImage = Nothing
                CreatePic9.Panel4.BackgroundImage = Nothing
                PLAYLISTCOLOR.Panel1.BackgroundImage = Nothing
                PLAYLISTCOLOR.Panel2.BackgroundImage = Nothing
                PLAYLISTCOLOR.Panel3.BackgroundImage = Nothing
                PLAYLISTCOLOR.Panel4.BackgroundImage = Nothing


                CreatePic11.Panel1.BackgroundImage = Nothing
                CreatePic11.Panel2.BackgroundImage = Nothing
                CreatePic11.Panel3.BackgroundImage = Nothing
                CreatePic11.Panel4.BackgroundImage = Nothing
                CreatePic12.Panel1.BackgroundImage = Nothing
                CreatePic12.Panel2.BackgroundImage = Nothing
                CreatePic12.Panel3.BackgroundImage = Nothing
                CreatePic12.Panel4.BackgroundImage = Nothing

                CreatePic13.Panel1.BackgroundImage = Nothing
                CreatePic13.Panel2.BackgroundImage = Nothing
                CreatePic13.Panel3.BackgroundImage = Nothing
                CreatePic13.Panel4.BackgroundImage = Nothing
                CreatePic14.Panel1.BackgroundImage = Nothing
                CreatePic14.Panel2.BackgroundImage = Nothing
                CreatePic14.Panel3.BackgroundImage = Nothing
                CreatePic14.Panel4.BackgroundImage = Nothing


                CreatePic15.Panel1.BackgroundImage = Nothing
                CreatePic15.Panel2.BackgroundImage = Nothing
                CreatePic15.Panel3.BackgroundImage = Nothing
                CreatePic15.Panel4.BackgroundImage = Nothing
                CreatePic16.Panel1.BackgroundImage = Nothing
                CreatePic16.Panel2.BackgroundImage = Nothing
                CreatePic16.Panel3.BackgroundImage = Nothing
                CreatePic16.Panel4.BackgroundImage = Nothing


                CreatePic17.Panel1.BackgroundImage = Nothing
                CreatePic17.Panel2.BackgroundImage = Nothing
                CreatePic17.Panel3.BackgroundImage = Nothing
                CreatePic17.Panel4.BackgroundImage = Nothing
                ' The remaining frame controls, Msg through CreatePic18, have their images cleared
                ' here, before their panels are made visible further down. This is the reverse of
                ' the order used for the first group. The whole handler runs on the UI thread, and
                ' the panels are not repainted until it returns and the message loop runs, so both
                ' orders give the same result on screen.
                Msg.Panel1.BackgroundImage = Nothing
                Msg.Panel2.BackgroundImage = Nothing
                Msg.Panel3.BackgroundImage = Nothing
                Msg.Panel4.BackgroundImage = Nothing
                ViewSelector.Panel1.BackgroundImage = Nothing
                ViewSelector.Panel2.BackgroundImage = Nothing
                ViewSelector.Panel3.BackgroundImage = Nothing
                ViewSelector.Panel4.BackgroundImage = Nothing
                BIBLE.Panel1.BackgroundImage = Nothing
                BIBLE.Panel2.BackgroundImage = Nothing
                BIBLE.Panel3.BackgroundImage = Nothing
                BIBLE.Panel4.BackgroundImage = Nothing
                FOOD.Panel1.BackgroundImage = Nothing
                FOOD.Panel2.BackgroundImage = Nothing
                FOOD.Panel3.BackgroundImage = Nothing
                FOOD.Panel4.BackgroundImage = Nothing
                TimeConfig.Panel1.BackgroundImage = Nothing
                TimeConfig.Panel2.BackgroundImage = Nothing
                TimeConfig.Panel3.BackgroundImage = Nothing
                TimeConfig.Panel4.BackgroundImage = Nothing
                EDUCATION.Panel1.BackgroundImage = Nothing
                EDUCATION.Panel2.BackgroundImage = Nothing
                EDUCATION.Panel3.BackgroundImage = Nothing
                EDUCATION.Panel4.BackgroundImage = Nothing
                SPORTS.Panel1.BackgroundImage = Nothing
                SPORTS.Panel2.BackgroundImage = Nothing
                SPORTS.Panel3.BackgroundImage = Nothing
                SPORTS.Panel4.BackgroundImage = Nothing
                NEWS.Panel1.BackgroundImage = Nothing
                NEWS.Panel2.BackgroundImage = Nothing
                NEWS.Panel3.BackgroundImage = Nothing
                NEWS.Panel4.BackgroundImage = Nothing
                ANIMALS.Panel1.BackgroundImage = Nothing
                ANIMALS.Panel2.BackgroundImage = Nothing
                ANIMALS.Panel3.BackgroundImage = Nothing
                ANIMALS.Panel4.BackgroundImage = Nothing
                REVERSEPLAYER.Panel1.BackgroundImage = Nothing
                REVERSEPLAYER.Panel2.BackgroundImage = Nothing
                REVERSEPLAYER.Panel3.BackgroundImage = Nothing
                REVERSEPLAYER.Panel4.BackgroundImage = Nothing
                FOWARDPLAYER.Panel1.BackgroundImage = Nothing
                FOWARDPLAYER.Panel2.BackgroundImage = Nothing
                FOWARDPLAYER.Panel3.BackgroundImage = Nothing
                FOWARDPLAYER.Panel4.BackgroundImage = Nothing
                STOPLAYER.Panel1.BackgroundImage = Nothing
                STOPLAYER.Panel2.BackgroundImage = Nothing
                STOPLAYER.Panel3.BackgroundImage = Nothing
                STOPLAYER.Panel4.BackgroundImage = Nothing
                PLAY.Panel1.BackgroundImage = Nothing
                PLAY.Panel2.BackgroundImage = Nothing
                PLAY.Panel3.BackgroundImage = Nothing
                PLAY.Panel4.BackgroundImage = Nothing
                PelneliaRunner.Panel1.BackgroundImage = Nothing
                PelneliaRunner.Panel2.BackgroundImage = Nothing
                PelneliaRunner.Panel3.BackgroundImage = Nothing
                PelneliaRunner.Panel4.BackgroundImage = Nothing
                SocialMedias.Panel1.BackgroundImage = Nothing
                SocialMedias.Panel2.BackgroundImage = Nothing
                SocialMedias.Panel3.BackgroundImage = Nothing
                SocialMedias.Panel4.BackgroundImage = Nothing
                VoiceWidget.Panel1.BackgroundImage = Nothing
                VoiceWidget.Panel2.BackgroundImage = Nothing
                VoiceWidget.Panel3.BackgroundImage = Nothing
                VoiceWidget.Panel4.BackgroundImage = Nothing

                ' MediaLinksLogo, AlronexLogo, LornerixLogo and FaceCMLogo follow the same
                ' four-panel pattern as the other frames. Each is cleared here and made visible in
                ' the second visibility pass, in the same relative order.
                MediaLinksLogo.Panel1.BackgroundImage = Nothing
                MediaLinksLogo.Panel2.BackgroundImage = Nothing
                MediaLinksLogo.Panel3.BackgroundImage = Nothing
                MediaLinksLogo.Panel4.BackgroundImage = Nothing
                AlronexLogo.Panel1.BackgroundImage = Nothing
                AlronexLogo.Panel2.BackgroundImage = Nothing
                AlronexLogo.Panel3.BackgroundImage = Nothing
                AlronexLogo.Panel4.BackgroundImage = Nothing
                LornerixLogo.Panel1.BackgroundImage = Nothing
                LornerixLogo.Panel2.BackgroundImage = Nothing
                LornerixLogo.Panel3.BackgroundImage = Nothing
                LornerixLogo.Panel4.BackgroundImage = Nothing
                FaceCMLogo.Panel1.BackgroundImage = Nothing
                FaceCMLogo.Panel2.BackgroundImage = Nothing
                FaceCMLogo.Panel3.BackgroundImage = Nothing
                FaceCMLogo.Panel4.BackgroundImage = Nothing
                ' The numbered controls in this group run in descending order: CreatePic26, then
                ' CreatePic24 down to CreatePic18, with no CreatePic25. The same order is repeated
                ' for their Visible settings below, so a frame added to this list also needs
                ' matching lines in the visibility pass.
                CreatePic26.Panel1.BackgroundImage = Nothing
                CreatePic26.Panel2.BackgroundImage = Nothing
                CreatePic26.Panel3.BackgroundImage = Nothing
                CreatePic26.Panel4.BackgroundImage = Nothing
                CreatePic24.Panel1.BackgroundImage = Nothing
                CreatePic24.Panel2.BackgroundImage = Nothing
                CreatePic24.Panel3.BackgroundImage = Nothing
                CreatePic24.Panel4.BackgroundImage = Nothing
                CreatePic23.Panel1.BackgroundImage = Nothing
                CreatePic23.Panel2.BackgroundImage = Nothing
                CreatePic23.Panel3.BackgroundImage = Nothing
                CreatePic23.Panel4.BackgroundImage = Nothing
                CreatePic22.Panel1.BackgroundImage = Nothing
                CreatePic22.Panel2.BackgroundImage = Nothing
                CreatePic22.Panel3.BackgroundImage = Nothing
                CreatePic22.Panel4.BackgroundImage = Nothing
                CreatePic21.Panel1.BackgroundImage = Nothing
                CreatePic21.Panel2.BackgroundImage = Nothing
                CreatePic21.Panel3.BackgroundImage = Nothing
                CreatePic21.Panel4.BackgroundImage = Nothing
                CreatePic20.Panel1.BackgroundImage = Nothing
                CreatePic20.Panel2.BackgroundImage = Nothing
                CreatePic20.Panel3.BackgroundImage = Nothing
                CreatePic20.Panel4.BackgroundImage = Nothing
                CreatePic19.Panel1.BackgroundImage = Nothing
                CreatePic19.Panel2.BackgroundImage = Nothing
                CreatePic19.Panel3.BackgroundImage = Nothing
                CreatePic19.Panel4.BackgroundImage = Nothing
                CreatePic18.Panel1.BackgroundImage = Nothing
                CreatePic18.Panel2.BackgroundImage = Nothing
                CreatePic18.Panel3.BackgroundImage = Nothing
                CreatePic18.Panel4.BackgroundImage = Nothing

                ' Second visibility pass, for the controls whose images were cleared above: Msg,
                ' ViewSelector and the named frames, then the logo frames and CreatePic26 to
                ' CreatePic18. That is 28 controls here plus 17 in the first pass, giving 45.
                ' Every control touched in the image pass appears in exactly one of the two
                ' visibility passes, so after this branch each listed panel is both shown and
                ' without a background image.
                Msg.Panel1.Visible = True
                Msg.Panel2.Visible = True
                Msg.Panel3.Visible = True
                Msg.Panel4.Visible = True

                ViewSelector.Panel1.Visible = True
                ViewSelector.Panel2.Visible = True
                ViewSelector.Panel3.Visible = True
                ViewSelector.Panel4.Visible = True
                BIBLE.Panel1.Visible = True
                BIBLE.Panel2.Visible = True
                BIBLE.Panel3.Visible = True
                BIBLE.Panel4.Visible = True
                FOOD.Panel1.Visible = True
                FOOD.Panel2.Visible = True
                FOOD.Panel3.Visible = True
                FOOD.Panel4.Visible = True
                TimeConfig.Panel1.Visible = True
                TimeConfig.Panel2.Visible = True
                TimeConfig.Panel3.Visible = True
                TimeConfig.Panel4.Visible = True
                EDUCATION.Panel1.Visible = True
                EDUCATION.Panel2.Visible = True
                EDUCATION.Panel3.Visible = True
                EDUCATION.Panel4.Visible = True
                SPORTS.Panel1.Visible = True
                SPORTS.Panel2.Visible = True
                SPORTS.Panel3.Visible = True
                SPORTS.Panel4.Visible = True
                NEWS.Panel1.Visible = True
                NEWS.Panel2.Visible = True
                NEWS.Panel3.Visible = True
                NEWS.Panel4.Visible = True
                ANIMALS.Panel1.Visible = True
                ANIMALS.Panel2.Visible = True
                ANIMALS.Panel3.Visible = True
                ANIMALS.Panel4.Visible = True
                REVERSEPLAYER.Panel1.Visible = True
                REVERSEPLAYER.Panel2.Visible = True
                REVERSEPLAYER.Panel3.Visible = True
                REVERSEPLAYER.Panel4.Visible = True
                FOWARDPLAYER.Panel1.Visible = True
                FOWARDPLAYER.Panel2.Visible = True
                FOWARDPLAYER.Panel3.Visible = True
                FOWARDPLAYER.Panel4.Visible = True
                STOPLAYER.Panel1.Visible = True
                STOPLAYER.Panel2.Visible = True
                STOPLAYER.Panel3.Visible = True
                STOPLAYER.Panel4.Visible = True
                PLAY.Panel1.Visible = True
                PLAY.Panel2.Visible = True
                PLAY.Panel3.Visible = True
                PLAY.Panel4.Visible = True
                PelneliaRunner.Panel1.Visible = True
                PelneliaRunner.Panel2.Visible = True
                PelneliaRunner.Panel3.Visible = True
                PelneliaRunner.Panel4.Visible = True
                SocialMedias.Panel1.Visible = True
                SocialMedias.Panel2.Visible = True
                SocialMedias.Panel3.Visible = True
                SocialMedias.Panel4.Visible = True
                VoiceWidget.Panel1.Visible = True
                VoiceWidget.Panel2.Visible = True
                VoiceWidget.Panel3.Visible = True
                VoiceWidget.Panel4.Visible = True

                ' The logo frames are made visible in the same order in which their images were
                ' cleared, keeping the two lists easy to compare line for line when one of them is
                ' edited.
                MediaLinksLogo.Panel1.Visible = True
                MediaLinksLogo.Panel2.Visible = True
                MediaLinksLogo.Panel3.Visible = True
                MediaLinksLogo.Panel4.Visible = True
                AlronexLogo.Panel1.Visible = True
                AlronexLogo.Panel2.Visible = True
                AlronexLogo.Panel3.Visible = True
                AlronexLogo.Panel4.Visible = True
                LornerixLogo.Panel1.Visible = True
                LornerixLogo.Panel2.Visible = True
                LornerixLogo.Panel3.Visible = True
                LornerixLogo.Panel4.Visible = True
                FaceCMLogo.Panel1.Visible = True
                FaceCMLogo.Panel2.Visible = True
                FaceCMLogo.Panel3.Visible = True
                FaceCMLogo.Panel4.Visible = True
                CreatePic26.Panel1.Visible = True
                CreatePic26.Panel2.Visible = True
                CreatePic26.Panel3.Visible = True
                CreatePic26.Panel4.Visible = True
                CreatePic24.Panel1.Visible = True
                CreatePic24.Panel2.Visible = True
                CreatePic24.Panel3.Visible = True
                CreatePic24.Panel4.Visible = True
                CreatePic23.Panel1.Visible = True
                CreatePic23.Panel2.Visible = True
                CreatePic23.Panel3.Visible = True
                CreatePic23.Panel4.Visible = True
                CreatePic22.Panel1.Visible = True
                CreatePic22.Panel2.Visible = True
                CreatePic22.Panel3.Visible = True
                CreatePic22.Panel4.Visible = True
                CreatePic21.Panel1.Visible = True
                CreatePic21.Panel2.Visible = True
                CreatePic21.Panel3.Visible = True
                CreatePic21.Panel4.Visible = True
                CreatePic20.Panel1.Visible = True
                CreatePic20.Panel2.Visible = True
                CreatePic20.Panel3.Visible = True
                CreatePic20.Panel4.Visible = True
                CreatePic19.Panel1.Visible = True
                CreatePic19.Panel2.Visible = True
                CreatePic19.Panel3.Visible = True
                CreatePic19.Panel4.Visible = True
                CreatePic18.Panel1.Visible = True
                CreatePic18.Panel2.Visible = True
                CreatePic18.Panel3.Visible = True
                CreatePic18.Panel4.Visible = True
                ' Timer6 is the only timer started on this path. Timer5 and Timer7 to Timer21 are
                ' left as they are, and Exit Sub returns straight away. Calling Start on a timer
                ' that is already running leaves it running, so repeated checking does not restart
                ' or duplicate it.
                Timer6.Start()
                Exit Sub
            Else
                ' Unchecking stops sixteen timers, Timer6 through Timer21, in numeric order. Stop
                ' on a timer that is not running has no effect, so the whole list can be stopped
                ' no matter which of them were started earlier. The panel visibility and cleared
                ' images set by the checked branch are not restored here, so the frames keep that
                ' state after the box is cleared.
                Timer6.Stop()
                Timer7.Stop()
                Timer8.Stop()
                Timer9.Stop()
                Timer10.Stop()
                Timer11.Stop()
                Timer12.Stop()
                Timer13.Stop()
                Timer14.Stop()
                Timer15.Stop()
                Timer16.Stop()
                Timer17.Stop()
                Timer18.Stop()
                Timer19.Stop()
                Timer20.Stop()
                Timer21.Stop()
            End If

            If AutomfrmColor.CheckState = CheckState.Checked Then
                If Not IsNumeric(PicOptionColor.Text) OrElse (PicOptionColor.Text < 1 Or PicOptionColor.Text >= 17) Then
                    MsgBox("Enter a Frame Number from: 1 - 16" & vbCr & "Entre un Número de Cuadro desde el: 1 - 16", vbInformation)
                Else
                    Timer5.Start()
                End If

            Else
                ' Reached only when the box is not checked, after Timer6 to Timer21 have been
                ' stopped. The form-level tval is set back to 0, and Timer5 is stopped on the next
                ' line. Once this branch ends, none of Timer5 through Timer21 is running and tval
                ' reads 0 for whatever code uses it next.
                tval = 0
                Timer5.Stop()
                Exit Sub
            End If
            Exit Sub
        Catch ex As Exception
        End Try
    End Sub


End Class

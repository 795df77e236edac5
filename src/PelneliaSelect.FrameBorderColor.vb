' Recolours the four panels Panel1 to Panel4 on a fixed set of 45 forms with one colour the user
' picks in ColorDialog1, when ChngInnerFrmClrs is clicked. The handler first turns off the
' AutomfrmColor check box on PictureFrameSizer. It then removes each panel's background image
' before giving the panel the chosen BackColor, because a BackgroundImage is painted over the
' BackColor and would hide it. Seventeen forms are handled one form at a time. The other
' twenty-eight are handled in two passes: all their images are cleared first, then all of them are
' coloured. Every write reads ColorDialog1.Color again, and a single Try block around the whole
' sequence decides how far a run gets when something throws.
Imports System.Console
Imports System.Math
Imports clsClipboardswap
Imports Microsoft.Win32
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System
Imports System.Net.Mail
Imports System.Management

Partial Public Class PelneliaSelect
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on each click of ChngInnerFrmClrs and returns nothing; its whole effect is on other
    ''' forms. With 45 forms and four panels each, one confirmed choice makes 180 image clears and
    ''' 180 colour writes, all inside this handler on the UI thread. Nothing here keeps the old
    ''' images or colours, so there is no undo. Getting pictures back needs other code to assign
    ''' BackgroundImage again.
    ''' </summary>
    Private Sub ChngInnerFrmClrs_Click(sender As System.Object, e As System.EventArgs) Handles ChngInnerFrmClrs.Click
        ' Any exception raised below is caught and dropped, with no message, log or rollback, so
        ' writes already made stay and the rest are skipped. For example, if the image clear on
        ' NEWS.Panel1 threw, all seventeen forms of the first block would already show the new
        ' colour. Msg through SPORTS would have lost their images but kept their old colour, and
        ' none of the twenty-eight later forms would be recoloured.
        Try
            ' ShowDialog blocks until the dialog closes. Closing it with the window's close box
            ' also yields Cancel, so only a confirmed choice reaches the Else branch, and any
            ' result other than Cancel counts as acceptance.
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ' Reset returns every dialog option to its default, including Color, which becomes
                ' black. The next click therefore opens the dialog preselected on black. On the
                ' accept path no reset happens, so the dialog reopens on the last confirmed
                ' colour.
                ColorDialog1.Reset()
                ' Leaving here means a cancelled dialog changes no form and leaves the
                ' AutomfrmColor check box as it was.
                Exit Sub
            Else
                ' The check box is cleared before any panel changes, so a manual pick turns the
                ' automatic option off even if a later line throws. This handler only writes
                ' CheckState and never reads it; what that state does is decided elsewhere.
                PictureFrameSizer.AutomfrmColor.CheckState = CheckState.Unchecked
                'resets pictures on createpic and playlist forms
                CreatePic1.Panel1.BackgroundImage = Nothing
                CreatePic1.Panel2.BackgroundImage = Nothing
                CreatePic1.Panel3.BackgroundImage = Nothing
                CreatePic1.Panel4.BackgroundImage = Nothing
                ' In this first block each form is finished before the next one starts: its four
                ' images are cleared, then its four panels take the colour. The same
                ' ColorDialog1.Color is read for every write, so all panels end with an identical
                ' colour. Setting BackColor without the clears above would leave any picture
                ' covering it.
                CreatePic1.Panel1.BackColor = ColorDialog1.Color
                CreatePic1.Panel2.BackColor = ColorDialog1.Color
                CreatePic1.Panel3.BackColor = ColorDialog1.Color
                CreatePic1.Panel4.BackColor = ColorDialog1.Color
                ' Each form adds exactly four clears and four colour writes. Every listed form
                ' must expose Panel1 to Panel4 for this file to compile, which ties each form's
                ' layout to this handler.
                CreatePic2.Panel1.BackgroundImage = Nothing
                CreatePic2.Panel2.BackgroundImage = Nothing
                CreatePic2.Panel3.BackgroundImage = Nothing
                CreatePic2.Panel4.BackgroundImage = Nothing
                CreatePic2.Panel1.BackColor = ColorDialog1.Color
                CreatePic2.Panel2.BackColor = ColorDialog1.Color
                CreatePic2.Panel3.BackColor = ColorDialog1.Color
                CreatePic2.Panel4.BackColor = ColorDialog1.Color
                CreatePic3.Panel1.BackgroundImage = Nothing
                CreatePic3.Panel2.BackgroundImage = Nothing
                CreatePic3.Panel3.BackgroundImage = Nothing
                CreatePic3.Panel4.BackgroundImage = Nothing
                CreatePic3.Panel1.BackColor = ColorDialog1.Color
                CreatePic3.Panel2.BackColor = ColorDialog1.Color
                CreatePic3.Panel3.BackColor = ColorDialog1.Color
                CreatePic3.Panel4.BackColor = ColorDialog1.Color
                CreatePic4.Panel1.BackgroundImage = Nothing
                CreatePic4.Panel2.BackgroundImage = Nothing
                CreatePic4.Panel3.BackgroundImage = Nothing
                CreatePic4.Panel4.BackgroundImage = Nothing
                CreatePic4.Panel1.BackColor = ColorDialog1.Color
                CreatePic4.Panel2.BackColor = ColorDialog1.Color
                CreatePic4.Panel3.BackColor = ColorDialog1.Color
                CreatePic4.Panel4.BackColor = ColorDialog1.Color
                CreatePic5.Panel1.BackgroundImage = Nothing
                CreatePic5.Panel2.BackgroundImage = Nothing
                CreatePic5.Panel3.BackgroundImage = Nothing
                CreatePic5.Panel4.BackgroundImage = Nothing
                CreatePic5.Panel1.BackColor = ColorDialog1.Color
                CreatePic5.Panel2.BackColor = ColorDialog1.Color
                CreatePic5.Panel3.BackColor = ColorDialog1.Color
                CreatePic5.Panel4.BackColor = ColorDialog1.Color
                CreatePic6.Panel1.BackgroundImage = Nothing
                CreatePic6.Panel2.BackgroundImage = Nothing
                CreatePic6.Panel3.BackgroundImage = Nothing
                CreatePic6.Panel4.BackgroundImage = Nothing
                CreatePic6.Panel1.BackColor = ColorDialog1.Color
                CreatePic6.Panel2.BackColor = ColorDialog1.Color
                CreatePic6.Panel3.BackColor = ColorDialog1.Color
                CreatePic6.Panel4.BackColor = ColorDialog1.Color
                CreatePic7.Panel1.BackgroundImage = Nothing
                CreatePic7.Panel2.BackgroundImage = Nothing
                CreatePic7.Panel3.BackgroundImage = Nothing
                CreatePic7.Panel4.BackgroundImage = Nothing
                CreatePic7.Panel1.BackColor = ColorDialog1.Color
                CreatePic7.Panel2.BackColor = ColorDialog1.Color
                CreatePic7.Panel3.BackColor = ColorDialog1.Color
                CreatePic7.Panel4.BackColor = ColorDialog1.Color
                CreatePic8.Panel1.BackgroundImage = Nothing
                CreatePic8.Panel2.BackgroundImage = Nothing
                CreatePic8.Panel3.BackgroundImage = Nothing
                CreatePic8.Panel4.BackgroundImage = Nothing
                CreatePic8.Panel1.BackColor = ColorDialog1.Color
                CreatePic8.Panel2.BackColor = ColorDialog1.Color
                CreatePic8.Panel3.BackColor = ColorDialog1.Color
                CreatePic8.Panel4.BackColor = ColorDialog1.Color
                CreatePic9.Panel1.BackgroundImage = Nothing
                CreatePic9.Panel2.BackgroundImage = Nothing
                CreatePic9.Panel3.BackgroundImage = Nothing
                CreatePic9.Panel4.BackgroundImage = Nothing
                CreatePic9.Panel1.BackColor = ColorDialog1.Color
                CreatePic9.Panel2.BackColor = ColorDialog1.Color
                CreatePic9.Panel3.BackColor = ColorDialog1.Color
                CreatePic9.Panel4.BackColor = ColorDialog1.Color
                ' PLAYLISTCOLOR gets the same treatment as the CreatePic forms in this block. A
                ' form added here needs both its four clears and its four colour writes in the
                ' same pattern, or its panels keep their old look.
                PLAYLISTCOLOR.Panel1.BackgroundImage = Nothing
                PLAYLISTCOLOR.Panel2.BackgroundImage = Nothing
                PLAYLISTCOLOR.Panel3.BackgroundImage = Nothing
                PLAYLISTCOLOR.Panel4.BackgroundImage = Nothing
                PLAYLISTCOLOR.Panel1.BackColor = ColorDialog1.Color
                PLAYLISTCOLOR.Panel2.BackColor = ColorDialog1.Color
                PLAYLISTCOLOR.Panel3.BackColor = ColorDialog1.Color
                PLAYLISTCOLOR.Panel4.BackColor = ColorDialog1.Color
                ' Numbering resumes at CreatePic11 after PLAYLISTCOLOR. Forms 11 to 17 complete
                ' the seventeen that are handled form by form.
                CreatePic11.Panel1.BackgroundImage = Nothing
                CreatePic11.Panel2.BackgroundImage = Nothing
                CreatePic11.Panel3.BackgroundImage = Nothing
                CreatePic11.Panel4.BackgroundImage = Nothing
                CreatePic11.Panel1.BackColor = ColorDialog1.Color
                CreatePic11.Panel2.BackColor = ColorDialog1.Color
                CreatePic11.Panel3.BackColor = ColorDialog1.Color
                CreatePic11.Panel4.BackColor = ColorDialog1.Color
                CreatePic12.Panel1.BackgroundImage = Nothing
                CreatePic12.Panel2.BackgroundImage = Nothing
                CreatePic12.Panel3.BackgroundImage = Nothing
                CreatePic12.Panel4.BackgroundImage = Nothing
                CreatePic12.Panel1.BackColor = ColorDialog1.Color
                CreatePic12.Panel2.BackColor = ColorDialog1.Color
                CreatePic12.Panel3.BackColor = ColorDialog1.Color
                CreatePic12.Panel4.BackColor = ColorDialog1.Color
                CreatePic13.Panel1.BackgroundImage = Nothing
                CreatePic13.Panel2.BackgroundImage = Nothing
                CreatePic13.Panel3.BackgroundImage = Nothing
                CreatePic13.Panel4.BackgroundImage = Nothing
                CreatePic13.Panel1.BackColor = ColorDialog1.Color
                CreatePic13.Panel2.BackColor = ColorDialog1.Color
                CreatePic13.Panel3.BackColor = ColorDialog1.Color
                CreatePic13.Panel4.BackColor = ColorDialog1.Color
                CreatePic14.Panel1.BackgroundImage = Nothing
                CreatePic14.Panel2.BackgroundImage = Nothing
                CreatePic14.Panel3.BackgroundImage = Nothing
                CreatePic14.Panel4.BackgroundImage = Nothing
                CreatePic14.Panel1.BackColor = ColorDialog1.Color
                CreatePic14.Panel2.BackColor = ColorDialog1.Color
                CreatePic14.Panel3.BackColor = ColorDialog1.Color
                CreatePic14.Panel4.BackColor = ColorDialog1.Color
                CreatePic15.Panel1.BackgroundImage = Nothing
                CreatePic15.Panel2.BackgroundImage = Nothing
                CreatePic15.Panel3.BackgroundImage = Nothing
                CreatePic15.Panel4.BackgroundImage = Nothing
                CreatePic15.Panel1.BackColor = ColorDialog1.Color
                CreatePic15.Panel2.BackColor = ColorDialog1.Color
                CreatePic15.Panel3.BackColor = ColorDialog1.Color
                CreatePic15.Panel4.BackColor = ColorDialog1.Color
                CreatePic16.Panel1.BackgroundImage = Nothing
                CreatePic16.Panel2.BackgroundImage = Nothing
                CreatePic16.Panel3.BackgroundImage = Nothing
                CreatePic16.Panel4.BackgroundImage = Nothing
                CreatePic16.Panel1.BackColor = ColorDialog1.Color
                CreatePic16.Panel2.BackColor = ColorDialog1.Color
                CreatePic16.Panel3.BackColor = ColorDialog1.Color
                CreatePic16.Panel4.BackColor = ColorDialog1.Color
                ' CreatePic17 is the last form handled one at a time; from here on the handler
                ' switches to two separate passes.
                CreatePic17.Panel1.BackgroundImage = Nothing
                CreatePic17.Panel2.BackgroundImage = Nothing
                CreatePic17.Panel3.BackgroundImage = Nothing
                CreatePic17.Panel4.BackgroundImage = Nothing
                CreatePic17.Panel1.BackColor = ColorDialog1.Color
                CreatePic17.Panel2.BackColor = ColorDialog1.Color
                CreatePic17.Panel3.BackColor = ColorDialog1.Color
                CreatePic17.Panel4.BackColor = ColorDialog1.Color

                ' Second block, first pass: images are removed from all twenty-eight remaining
                ' forms before any of them is coloured. Because the passes are separate, an
                ' exception part way through leaves some forms with no image and their previous
                ' colour, showing as plain panels in the old colour.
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

                ' These eleven forms continue the clearing pass. A form listed here must also
                ' appear in the matching colour pass below; otherwise its panels end with no image
                ' and keep whatever colour they had.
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

                ' The last eight CreatePic forms are listed in descending order, 26, then 24 down
                ' to 18. The order has no effect on the result when nothing throws, since each
                ' panel is written on its own, and the colour pass below follows the same order.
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

                ' Second pass: the forms whose images were just removed now take the chosen
                ' colour, in the same order as the clearing pass. Every panel in this block has
                ' already lost its image by now, so this pass alone decides whether the new colour
                ' shows.
                Msg.Panel1.BackColor = ColorDialog1.Color
                Msg.Panel2.BackColor = ColorDialog1.Color
                Msg.Panel3.BackColor = ColorDialog1.Color
                Msg.Panel4.BackColor = ColorDialog1.Color
                ViewSelector.Panel1.BackColor = ColorDialog1.Color
                ViewSelector.Panel2.BackColor = ColorDialog1.Color
                ViewSelector.Panel3.BackColor = ColorDialog1.Color
                ViewSelector.Panel4.BackColor = ColorDialog1.Color
                BIBLE.Panel1.BackColor = ColorDialog1.Color
                BIBLE.Panel2.BackColor = ColorDialog1.Color
                BIBLE.Panel3.BackColor = ColorDialog1.Color
                BIBLE.Panel4.BackColor = ColorDialog1.Color
                FOOD.Panel1.BackColor = ColorDialog1.Color
                FOOD.Panel2.BackColor = ColorDialog1.Color
                FOOD.Panel3.BackColor = ColorDialog1.Color
                FOOD.Panel4.BackColor = ColorDialog1.Color
                TimeConfig.Panel1.BackColor = ColorDialog1.Color
                TimeConfig.Panel2.BackColor = ColorDialog1.Color
                TimeConfig.Panel3.BackColor = ColorDialog1.Color
                TimeConfig.Panel4.BackColor = ColorDialog1.Color
                EDUCATION.Panel1.BackColor = ColorDialog1.Color
                EDUCATION.Panel2.BackColor = ColorDialog1.Color
                EDUCATION.Panel3.BackColor = ColorDialog1.Color
                EDUCATION.Panel4.BackColor = ColorDialog1.Color
                SPORTS.Panel1.BackColor = ColorDialog1.Color
                SPORTS.Panel2.BackColor = ColorDialog1.Color
                SPORTS.Panel3.BackColor = ColorDialog1.Color
                SPORTS.Panel4.BackColor = ColorDialog1.Color
                NEWS.Panel1.BackColor = ColorDialog1.Color
                NEWS.Panel2.BackColor = ColorDialog1.Color
                NEWS.Panel3.BackColor = ColorDialog1.Color
                NEWS.Panel4.BackColor = ColorDialog1.Color
                ANIMALS.Panel1.BackColor = ColorDialog1.Color
                ANIMALS.Panel2.BackColor = ColorDialog1.Color
                ANIMALS.Panel3.BackColor = ColorDialog1.Color
                ANIMALS.Panel4.BackColor = ColorDialog1.Color

                ' Colour writes for the eleven forms cleared in the matching group of the first
                ' pass.
                REVERSEPLAYER.Panel1.BackColor = ColorDialog1.Color
                REVERSEPLAYER.Panel2.BackColor = ColorDialog1.Color
                REVERSEPLAYER.Panel3.BackColor = ColorDialog1.Color
                REVERSEPLAYER.Panel4.BackColor = ColorDialog1.Color
                FOWARDPLAYER.Panel1.BackColor = ColorDialog1.Color
                FOWARDPLAYER.Panel2.BackColor = ColorDialog1.Color
                FOWARDPLAYER.Panel3.BackColor = ColorDialog1.Color
                FOWARDPLAYER.Panel4.BackColor = ColorDialog1.Color
                STOPLAYER.Panel1.BackColor = ColorDialog1.Color
                STOPLAYER.Panel2.BackColor = ColorDialog1.Color
                STOPLAYER.Panel3.BackColor = ColorDialog1.Color
                STOPLAYER.Panel4.BackColor = ColorDialog1.Color
                PLAY.Panel1.BackColor = ColorDialog1.Color
                PLAY.Panel2.BackColor = ColorDialog1.Color
                PLAY.Panel3.BackColor = ColorDialog1.Color
                PLAY.Panel4.BackColor = ColorDialog1.Color
                PelneliaRunner.Panel1.BackColor = ColorDialog1.Color
                PelneliaRunner.Panel2.BackColor = ColorDialog1.Color
                PelneliaRunner.Panel3.BackColor = ColorDialog1.Color
                PelneliaRunner.Panel4.BackColor = ColorDialog1.Color
                SocialMedias.Panel1.BackColor = ColorDialog1.Color
                SocialMedias.Panel2.BackColor = ColorDialog1.Color
                SocialMedias.Panel3.BackColor = ColorDialog1.Color
                SocialMedias.Panel4.BackColor = ColorDialog1.Color
                VoiceWidget.Panel1.BackColor = ColorDialog1.Color
                VoiceWidget.Panel2.BackColor = ColorDialog1.Color
                VoiceWidget.Panel3.BackColor = ColorDialog1.Color
                VoiceWidget.Panel4.BackColor = ColorDialog1.Color
                MediaLinksLogo.Panel1.BackColor = ColorDialog1.Color
                MediaLinksLogo.Panel2.BackColor = ColorDialog1.Color
                MediaLinksLogo.Panel3.BackColor = ColorDialog1.Color
                MediaLinksLogo.Panel4.BackColor = ColorDialog1.Color
                AlronexLogo.Panel1.BackColor = ColorDialog1.Color
                AlronexLogo.Panel2.BackColor = ColorDialog1.Color
                AlronexLogo.Panel3.BackColor = ColorDialog1.Color
                AlronexLogo.Panel4.BackColor = ColorDialog1.Color
                LornerixLogo.Panel1.BackColor = ColorDialog1.Color
                LornerixLogo.Panel2.BackColor = ColorDialog1.Color
                LornerixLogo.Panel3.BackColor = ColorDialog1.Color
                LornerixLogo.Panel4.BackColor = ColorDialog1.Color
                FaceCMLogo.Panel1.BackColor = ColorDialog1.Color
                FaceCMLogo.Panel2.BackColor = ColorDialog1.Color
                FaceCMLogo.Panel3.BackColor = ColorDialog1.Color
                FaceCMLogo.Panel4.BackColor = ColorDialog1.Color

                ' Final group. Once these writes finish without an exception, every panel named in
                ' this handler shows the confirmed colour and none carries a background image.
                CreatePic26.Panel1.BackColor = ColorDialog1.Color
                CreatePic26.Panel2.BackColor = ColorDialog1.Color
                CreatePic26.Panel3.BackColor = ColorDialog1.Color
                CreatePic26.Panel4.BackColor = ColorDialog1.Color
                CreatePic24.Panel1.BackColor = ColorDialog1.Color
                CreatePic24.Panel2.BackColor = ColorDialog1.Color
                CreatePic24.Panel3.BackColor = ColorDialog1.Color
                CreatePic24.Panel4.BackColor = ColorDialog1.Color
                CreatePic23.Panel1.BackColor = ColorDialog1.Color
                CreatePic23.Panel2.BackColor = ColorDialog1.Color
                CreatePic23.Panel3.BackColor = ColorDialog1.Color
                CreatePic23.Panel4.BackColor = ColorDialog1.Color
                CreatePic22.Panel1.BackColor = ColorDialog1.Color
                CreatePic22.Panel2.BackColor = ColorDialog1.Color
                CreatePic22.Panel3.BackColor = ColorDialog1.Color
                CreatePic22.Panel4.BackColor = ColorDialog1.Color
                CreatePic21.Panel1.BackColor = ColorDialog1.Color
                CreatePic21.Panel2.BackColor = ColorDialog1.Color
                CreatePic21.Panel3.BackColor = ColorDialog1.Color
                CreatePic21.Panel4.BackColor = ColorDialog1.Color
                CreatePic20.Panel1.BackColor = ColorDialog1.Color
                CreatePic20.Panel2.BackColor = ColorDialog1.Color
                CreatePic20.Panel3.BackColor = ColorDialog1.Color
                CreatePic20.Panel4.BackColor = ColorDialog1.Color
                CreatePic19.Panel1.BackColor = ColorDialog1.Color
                CreatePic19.Panel2.BackColor = ColorDialog1.Color
                CreatePic19.Panel3.BackColor = ColorDialog1.Color
                CreatePic19.Panel4.BackColor = ColorDialog1.Color
                ' Setting BackColor or BackgroundImage makes a WinForms panel repaint itself, so
                ' no explicit refresh follows the last form.
                CreatePic18.Panel1.BackColor = ColorDialog1.Color
                CreatePic18.Panel2.BackColor = ColorDialog1.Color
                CreatePic18.Panel3.BackColor = ColorDialog1.Color
                CreatePic18.Panel4.BackColor = ColorDialog1.Color
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class

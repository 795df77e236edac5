' Switches the background panels of the program's screens to the centred image layout when the
' PicStyle2 button is clicked. The handler walks a fixed sequence of screens, each exposing Panel1
' through Panel4, and writes ImageLayout.Center to each panel's BackgroundImageLayout. CreatePic1
' through CreatePic17 and PLAYLISTCOLOR are written only when visible, while the remaining screens
' are written unconditionally. All writes share one Try block, so the listed order decides how far
' an update gets before a failure stops it, and nothing is reported to the user.
Imports System.Media
Imports AxShockwaveFlashObjects
Imports AxWMPLib
Imports System.Drawing.Printing
Imports System.Net.Mail
Imports System.Threading.Thread
Partial Public Class PelneliaSelect
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Applies the centred picture style to the four background panels of every screen.
    ''' ImageLayout.Center draws each background image at its own size, with no scaling. For
    ''' example, a 200 x 100 image in a 300 x 300 panel leaves 50 pixels of BackColor on the left
    ''' and right, and 100 above and below. An image larger than the panel is cropped equally on
    ''' opposite edges. Only the layout changes; the images stay as they are.
    ''' </summary>
    Private Sub PicStyle2_Click(sender As Object, e As EventArgs) Handles PicStyle2.Click
        ' If any assignment below raises an exception, control jumps straight to the empty Catch.
        ' Every panel after the failing line then keeps its previous layout, and the click gives
        ' no sign of it. So the order of the lines decides which screens are still updated when
        ' one access fails.
        Try
            ' The first seventeen screens, through CreatePic17, are updated only while their
            ' Visible property is True. A hidden screen keeps the layout it had, and shows that
            ' layout when it next appears until this handler runs again while it is visible.
            If CreatePic1.Visible = True Then
                ' Within a screen the panels are set in the order Panel1 to Panel4. If reading
                ' Panel3 failed, say, Panel1 and Panel2 would already be centred while Panel4
                ' keeps its old layout. A screen can therefore be left with mixed layouts, as well
                ' as the screens after it untouched.
                CreatePic1.Panel1.BackgroundImageLayout = ImageLayout.Center
                CreatePic1.Panel2.BackgroundImageLayout = ImageLayout.Center
                CreatePic1.Panel3.BackgroundImageLayout = ImageLayout.Center
                CreatePic1.Panel4.BackgroundImageLayout = ImageLayout.Center
            End If
            ' Each screen's visibility is tested on its own, so the outcome mixes freely. With
            ' CreatePic1 hidden and CreatePic2 shown, the first If skips all four of CreatePic1's
            ' panels and this one centres all four of CreatePic2's.
            If CreatePic2.Visible = True Then
                CreatePic2.Panel1.BackgroundImageLayout = ImageLayout.Center
                CreatePic2.Panel2.BackgroundImageLayout = ImageLayout.Center
                CreatePic2.Panel3.BackgroundImageLayout = ImageLayout.Center
                CreatePic2.Panel4.BackgroundImageLayout = ImageLayout.Center
            End If
            ' Only BackgroundImageLayout is written; BackgroundImage is never read or replaced. A
            ' panel with no image shows just its BackColor, but it keeps the Center value and
            ' draws any image assigned to it later in the centred style.
            If CreatePic3.Visible = True Then
                CreatePic3.Panel1.BackgroundImageLayout = ImageLayout.Center
                CreatePic3.Panel2.BackgroundImageLayout = ImageLayout.Center
                CreatePic3.Panel3.BackgroundImageLayout = ImageLayout.Center
                CreatePic3.Panel4.BackgroundImageLayout = ImageLayout.Center
            End If
            ' Writing Center to a panel that already has it leaves that panel as it was. Clicking
            ' the button twice therefore ends in the same state as clicking once, apart from
            ' screens whose visibility changed in between.
            If CreatePic4.Visible = True Then
                CreatePic4.Panel1.BackgroundImageLayout = ImageLayout.Center
                CreatePic4.Panel2.BackgroundImageLayout = ImageLayout.Center
                CreatePic4.Panel3.BackgroundImageLayout = ImageLayout.Center
                CreatePic4.Panel4.BackgroundImageLayout = ImageLayout.Center
            End If
            ' Centring needs no scaling arithmetic. A 400 x 300 image in a 200 x 200 panel has 200
            ' extra pixels across and 100 down, so 100 are cut from the left and right edges and
            ' 50 from the top and bottom, and the middle 200 x 200 region shows.
            If CreatePic5.Visible = True Then
                CreatePic5.Panel1.BackgroundImageLayout = ImageLayout.Center
                CreatePic5.Panel2.BackgroundImageLayout = ImageLayout.Center
                CreatePic5.Panel3.BackgroundImageLayout = ImageLayout.Center
                CreatePic5.Panel4.BackgroundImageLayout = ImageLayout.Center
            End If
            ' A screen centred while visible keeps Center after it is hidden, because nothing in
            ' this handler resets a layout. The guard only decides whether a write happens; it
            ' never undoes one.
            If CreatePic6.Visible = True Then
                CreatePic6.Panel1.BackgroundImageLayout = ImageLayout.Center
                CreatePic6.Panel2.BackgroundImageLayout = ImageLayout.Center
                CreatePic6.Panel3.BackgroundImageLayout = ImageLayout.Center
                CreatePic6.Panel4.BackgroundImageLayout = ImageLayout.Center
            End If
            ' The guard keeps a hidden screen's panels from being touched, so a fault in one of
            ' them cannot stop the handler while that screen is hidden. The Visible read itself
            ' still runs for every screen, so CreatePic7 being Nothing would end the Try here even
            ' when it would be hidden.
            If CreatePic7.Visible = True Then
                CreatePic7.Panel1.BackgroundImageLayout = ImageLayout.Center
                CreatePic7.Panel2.BackgroundImageLayout = ImageLayout.Center
                CreatePic7.Panel3.BackgroundImageLayout = ImageLayout.Center
                CreatePic7.Panel4.BackgroundImageLayout = ImageLayout.Center
            End If
            ' Until a later click finds it visible, a guarded screen that was hidden can show a
            ' different layout from the always-set screens, namely whatever layout it held before.
            If CreatePic8.Visible = True Then
                CreatePic8.Panel1.BackgroundImageLayout = ImageLayout.Center
                CreatePic8.Panel2.BackgroundImageLayout = ImageLayout.Center
                CreatePic8.Panel3.BackgroundImageLayout = ImageLayout.Center
                CreatePic8.Panel4.BackgroundImageLayout = ImageLayout.Center
            End If
            If CreatePic9.Visible = True Then
                CreatePic9.Panel1.BackgroundImageLayout = ImageLayout.Center
                CreatePic9.Panel2.BackgroundImageLayout = ImageLayout.Center
                CreatePic9.Panel3.BackgroundImageLayout = ImageLayout.Center
                CreatePic9.Panel4.BackgroundImageLayout = ImageLayout.Center
            End If
            ' PLAYLISTCOLOR is in the guarded group, so it follows the same visible-only rule as
            ' the CreatePic screens around it.
            If PLAYLISTCOLOR.Visible = True Then
                PLAYLISTCOLOR.Panel1.BackgroundImageLayout = ImageLayout.Center
                PLAYLISTCOLOR.Panel2.BackgroundImageLayout = ImageLayout.Center
                PLAYLISTCOLOR.Panel3.BackgroundImageLayout = ImageLayout.Center
                PLAYLISTCOLOR.Panel4.BackgroundImageLayout = ImageLayout.Center
            End If
            ' From CreatePic11 the guarded run continues in ascending order up to CreatePic17. A
            ' failure in, say, CreatePic13 leaves CreatePic14 to CreatePic17 and every
            ' unconditional screen below unchanged.
            If CreatePic11.Visible = True Then
                CreatePic11.Panel1.BackgroundImageLayout = ImageLayout.Center
                CreatePic11.Panel2.BackgroundImageLayout = ImageLayout.Center
                CreatePic11.Panel3.BackgroundImageLayout = ImageLayout.Center
                CreatePic11.Panel4.BackgroundImageLayout = ImageLayout.Center
            End If
            If CreatePic12.Visible = True Then
                CreatePic12.Panel1.BackgroundImageLayout = ImageLayout.Center
                CreatePic12.Panel2.BackgroundImageLayout = ImageLayout.Center
                CreatePic12.Panel3.BackgroundImageLayout = ImageLayout.Center
                CreatePic12.Panel4.BackgroundImageLayout = ImageLayout.Center
            End If
            If CreatePic13.Visible = True Then
                CreatePic13.Panel1.BackgroundImageLayout = ImageLayout.Center
                CreatePic13.Panel2.BackgroundImageLayout = ImageLayout.Center
                CreatePic13.Panel3.BackgroundImageLayout = ImageLayout.Center
                CreatePic13.Panel4.BackgroundImageLayout = ImageLayout.Center
            End If
            ' CreatePic14's panels are reached only when every earlier screen in the handler
            ' either completed without an exception or was hidden.
            If CreatePic14.Visible = True Then
                CreatePic14.Panel1.BackgroundImageLayout = ImageLayout.Center
                CreatePic14.Panel2.BackgroundImageLayout = ImageLayout.Center
                CreatePic14.Panel3.BackgroundImageLayout = ImageLayout.Center
                CreatePic14.Panel4.BackgroundImageLayout = ImageLayout.Center
            End If
            If CreatePic15.Visible = True Then
                CreatePic15.Panel1.BackgroundImageLayout = ImageLayout.Center
                CreatePic15.Panel2.BackgroundImageLayout = ImageLayout.Center
                CreatePic15.Panel3.BackgroundImageLayout = ImageLayout.Center
                CreatePic15.Panel4.BackgroundImageLayout = ImageLayout.Center
            End If
            If CreatePic16.Visible = True Then
                CreatePic16.Panel1.BackgroundImageLayout = ImageLayout.Center
                CreatePic16.Panel2.BackgroundImageLayout = ImageLayout.Center
                CreatePic16.Panel3.BackgroundImageLayout = ImageLayout.Center
                CreatePic16.Panel4.BackgroundImageLayout = ImageLayout.Center
            End If
            ' CreatePic17 closes the guarded group. If it is hidden, control passes straight to
            ' the Msg lines with its panels untouched.
            If CreatePic17.Visible = True Then
                CreatePic17.Panel1.BackgroundImageLayout = ImageLayout.Center
                CreatePic17.Panel2.BackgroundImageLayout = ImageLayout.Center
                CreatePic17.Panel3.BackgroundImageLayout = ImageLayout.Center
                CreatePic17.Panel4.BackgroundImageLayout = ImageLayout.Center
            End If
            ' From here on every screen is set whether or not it is visible, so these show the
            ' centred style whenever they are later displayed. Each must expose Panel1 through
            ' Panel4. A screen or panel that is Nothing raises an exception here, and through the
            ' Catch stops every line after it.
            Msg.Panel1.BackgroundImageLayout = ImageLayout.Center
            ' Msg comes first in the unconditional run, so even when every guarded screen was
            ' hidden and skipped, this is where writes resume. A failure in the guarded run above
            ' means these lines are never reached.
            Msg.Panel2.BackgroundImageLayout = ImageLayout.Center
            Msg.Panel3.BackgroundImageLayout = ImageLayout.Center
            Msg.Panel4.BackgroundImageLayout = ImageLayout.Center
            ' Each unconditional write happens on every click, so the work a click does depends on
            ' how many screens are listed here, not on how many are on screen.
            ViewSelector.Panel1.BackgroundImageLayout = ImageLayout.Center
            ViewSelector.Panel2.BackgroundImageLayout = ImageLayout.Center
            ViewSelector.Panel3.BackgroundImageLayout = ImageLayout.Center
            ViewSelector.Panel4.BackgroundImageLayout = ImageLayout.Center
            ' BIBLE, FOOD, TimeConfig, EDUCATION, SPORTS, NEWS and ANIMALS follow as one run of
            ' seven screens and 28 assignments. Each screen is set Panel1 to Panel4 before the
            ' next begins.
            BIBLE.Panel1.BackgroundImageLayout = ImageLayout.Center
            BIBLE.Panel2.BackgroundImageLayout = ImageLayout.Center
            BIBLE.Panel3.BackgroundImageLayout = ImageLayout.Center
            BIBLE.Panel4.BackgroundImageLayout = ImageLayout.Center
            FOOD.Panel1.BackgroundImageLayout = ImageLayout.Center
            FOOD.Panel2.BackgroundImageLayout = ImageLayout.Center
            FOOD.Panel3.BackgroundImageLayout = ImageLayout.Center
            FOOD.Panel4.BackgroundImageLayout = ImageLayout.Center
            TimeConfig.Panel1.BackgroundImageLayout = ImageLayout.Center
            TimeConfig.Panel2.BackgroundImageLayout = ImageLayout.Center
            TimeConfig.Panel3.BackgroundImageLayout = ImageLayout.Center
            TimeConfig.Panel4.BackgroundImageLayout = ImageLayout.Center
            EDUCATION.Panel1.BackgroundImageLayout = ImageLayout.Center
            EDUCATION.Panel2.BackgroundImageLayout = ImageLayout.Center
            EDUCATION.Panel3.BackgroundImageLayout = ImageLayout.Center
            EDUCATION.Panel4.BackgroundImageLayout = ImageLayout.Center
            SPORTS.Panel1.BackgroundImageLayout = ImageLayout.Center
            SPORTS.Panel2.BackgroundImageLayout = ImageLayout.Center
            SPORTS.Panel3.BackgroundImageLayout = ImageLayout.Center
            SPORTS.Panel4.BackgroundImageLayout = ImageLayout.Center
            NEWS.Panel1.BackgroundImageLayout = ImageLayout.Center
            NEWS.Panel2.BackgroundImageLayout = ImageLayout.Center
            NEWS.Panel3.BackgroundImageLayout = ImageLayout.Center
            NEWS.Panel4.BackgroundImageLayout = ImageLayout.Center
            ANIMALS.Panel1.BackgroundImageLayout = ImageLayout.Center
            ANIMALS.Panel2.BackgroundImageLayout = ImageLayout.Center
            ANIMALS.Panel3.BackgroundImageLayout = ImageLayout.Center
            ANIMALS.Panel4.BackgroundImageLayout = ImageLayout.Center
            ' REVERSEPLAYER, FOWARDPLAYER, STOPLAYER and PLAY are four adjacent screens set in
            ' that order. An exception in FOWARDPLAYER would leave REVERSEPLAYER centred but
            ' STOPLAYER and PLAY with their previous layout.
            REVERSEPLAYER.Panel1.BackgroundImageLayout = ImageLayout.Center
            REVERSEPLAYER.Panel2.BackgroundImageLayout = ImageLayout.Center
            REVERSEPLAYER.Panel3.BackgroundImageLayout = ImageLayout.Center
            REVERSEPLAYER.Panel4.BackgroundImageLayout = ImageLayout.Center
            FOWARDPLAYER.Panel1.BackgroundImageLayout = ImageLayout.Center
            FOWARDPLAYER.Panel2.BackgroundImageLayout = ImageLayout.Center
            FOWARDPLAYER.Panel3.BackgroundImageLayout = ImageLayout.Center
            FOWARDPLAYER.Panel4.BackgroundImageLayout = ImageLayout.Center
            STOPLAYER.Panel1.BackgroundImageLayout = ImageLayout.Center
            STOPLAYER.Panel2.BackgroundImageLayout = ImageLayout.Center
            STOPLAYER.Panel3.BackgroundImageLayout = ImageLayout.Center
            STOPLAYER.Panel4.BackgroundImageLayout = ImageLayout.Center
            PLAY.Panel1.BackgroundImageLayout = ImageLayout.Center
            PLAY.Panel2.BackgroundImageLayout = ImageLayout.Center
            PLAY.Panel3.BackgroundImageLayout = ImageLayout.Center
            PLAY.Panel4.BackgroundImageLayout = ImageLayout.Center
            ' PelneliaRunner, SocialMedias and VoiceWidget are written the same way, whether or
            ' not they are currently open.
            PelneliaRunner.Panel1.BackgroundImageLayout = ImageLayout.Center
            PelneliaRunner.Panel2.BackgroundImageLayout = ImageLayout.Center
            PelneliaRunner.Panel3.BackgroundImageLayout = ImageLayout.Center
            PelneliaRunner.Panel4.BackgroundImageLayout = ImageLayout.Center
            SocialMedias.Panel1.BackgroundImageLayout = ImageLayout.Center
            SocialMedias.Panel2.BackgroundImageLayout = ImageLayout.Center
            SocialMedias.Panel3.BackgroundImageLayout = ImageLayout.Center
            SocialMedias.Panel4.BackgroundImageLayout = ImageLayout.Center
            VoiceWidget.Panel1.BackgroundImageLayout = ImageLayout.Center
            VoiceWidget.Panel2.BackgroundImageLayout = ImageLayout.Center
            VoiceWidget.Panel3.BackgroundImageLayout = ImageLayout.Center
            VoiceWidget.Panel4.BackgroundImageLayout = ImageLayout.Center
            ' MediaLinksLogo, AlronexLogo, LornerixLogo and FaceCMLogo form the last named run
            ' before the CreatePic screens. Each of them must succeed for any of CreatePic26 down
            ' to CreatePic18 to be reached.
            MediaLinksLogo.Panel1.BackgroundImageLayout = ImageLayout.Center
            MediaLinksLogo.Panel2.BackgroundImageLayout = ImageLayout.Center
            MediaLinksLogo.Panel3.BackgroundImageLayout = ImageLayout.Center
            MediaLinksLogo.Panel4.BackgroundImageLayout = ImageLayout.Center
            AlronexLogo.Panel1.BackgroundImageLayout = ImageLayout.Center
            AlronexLogo.Panel2.BackgroundImageLayout = ImageLayout.Center
            AlronexLogo.Panel3.BackgroundImageLayout = ImageLayout.Center
            AlronexLogo.Panel4.BackgroundImageLayout = ImageLayout.Center
            LornerixLogo.Panel1.BackgroundImageLayout = ImageLayout.Center
            LornerixLogo.Panel2.BackgroundImageLayout = ImageLayout.Center
            LornerixLogo.Panel3.BackgroundImageLayout = ImageLayout.Center
            LornerixLogo.Panel4.BackgroundImageLayout = ImageLayout.Center
            FaceCMLogo.Panel1.BackgroundImageLayout = ImageLayout.Center
            FaceCMLogo.Panel2.BackgroundImageLayout = ImageLayout.Center
            FaceCMLogo.Panel3.BackgroundImageLayout = ImageLayout.Center
            FaceCMLogo.Panel4.BackgroundImageLayout = ImageLayout.Center
            ' These CreatePic screens are set from 26 down to 18 with no visibility check, unlike
            ' CreatePic1 through CreatePic17 above.
            CreatePic26.Panel1.BackgroundImageLayout = ImageLayout.Center
            ' In this descending run, a failure at CreatePic22 would leave CreatePic26,
            ' CreatePic24 and CreatePic23 centred and CreatePic21 down to CreatePic18 unchanged.
            CreatePic26.Panel2.BackgroundImageLayout = ImageLayout.Center
            CreatePic26.Panel3.BackgroundImageLayout = ImageLayout.Center
            CreatePic26.Panel4.BackgroundImageLayout = ImageLayout.Center
            CreatePic24.Panel1.BackgroundImageLayout = ImageLayout.Center
            CreatePic24.Panel2.BackgroundImageLayout = ImageLayout.Center
            CreatePic24.Panel3.BackgroundImageLayout = ImageLayout.Center
            CreatePic24.Panel4.BackgroundImageLayout = ImageLayout.Center
            CreatePic23.Panel1.BackgroundImageLayout = ImageLayout.Center
            CreatePic23.Panel2.BackgroundImageLayout = ImageLayout.Center
            CreatePic23.Panel3.BackgroundImageLayout = ImageLayout.Center
            CreatePic23.Panel4.BackgroundImageLayout = ImageLayout.Center
            CreatePic22.Panel1.BackgroundImageLayout = ImageLayout.Center
            CreatePic22.Panel2.BackgroundImageLayout = ImageLayout.Center
            CreatePic22.Panel3.BackgroundImageLayout = ImageLayout.Center
            CreatePic22.Panel4.BackgroundImageLayout = ImageLayout.Center
            CreatePic21.Panel1.BackgroundImageLayout = ImageLayout.Center
            CreatePic21.Panel2.BackgroundImageLayout = ImageLayout.Center
            CreatePic21.Panel3.BackgroundImageLayout = ImageLayout.Center
            CreatePic21.Panel4.BackgroundImageLayout = ImageLayout.Center
            CreatePic20.Panel1.BackgroundImageLayout = ImageLayout.Center
            CreatePic20.Panel2.BackgroundImageLayout = ImageLayout.Center
            CreatePic20.Panel3.BackgroundImageLayout = ImageLayout.Center
            CreatePic20.Panel4.BackgroundImageLayout = ImageLayout.Center
            CreatePic19.Panel1.BackgroundImageLayout = ImageLayout.Center
            CreatePic19.Panel2.BackgroundImageLayout = ImageLayout.Center
            CreatePic19.Panel3.BackgroundImageLayout = ImageLayout.Center
            CreatePic19.Panel4.BackgroundImageLayout = ImageLayout.Center
            ' CreatePic18 is the final target in the Try block. Once its Panel4 is assigned, every
            ' panel named in the handler holds Center, except those of guarded screens that were
            ' hidden at the time of the click.
            CreatePic18.Panel1.BackgroundImageLayout = ImageLayout.Center
            CreatePic18.Panel2.BackgroundImageLayout = ImageLayout.Center
            CreatePic18.Panel3.BackgroundImageLayout = ImageLayout.Center
            CreatePic18.Panel4.BackgroundImageLayout = ImageLayout.Center
        Catch ex As Exception

        End Try
    End Sub
End Class

' Applies picture style 4 by setting the background image layout of four panels on each screen the
' handler names to tiling. All of the work happens in one click handler, which reads and writes
' those other screens directly and stores nothing on this form. Control runs top to bottom through
' a single Try block. First comes a run of numbered screens and PLAYLISTCOLOR, each written only
' if its Visible is True when reached. Then comes a longer run of widget, player, logo and
' higher-numbered screens that are always written. Each screen must expose members Panel1 to
' Panel4 for this to compile, and the one Catch ends the whole sequence at the first assignment
' that throws.
Partial Public Class PelneliaSelect
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when style 4 is picked. It sets only BackgroundImageLayout to Tile on Panel1 to Panel4
    ''' of each screen listed. The background images stay as they are, so a panel with no
    ''' BackgroundImage looks the same afterwards. Tile repeats the image from the panel's top-left
    ''' corner at its own size. For example, a 100×100 image in a 250×120 panel shows as 3 columns
    ''' by 2 rows, with the right and bottom copies cut off.
    ''' </summary>
    Private Sub PicStyle4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicStyle4.Click
        ' The assignments run one after another inside this block. If any of them throws, the rest
        ' are skipped and the handler returns with no message. Screens earlier in the list then
        ' keep Tile, while later ones keep their previous layout. The order of the blocks below
        ' therefore decides which screens get updated in that case.
        Try


            ' The numbered display screens are changed only while they are visible. A hidden
            ' screen keeps its earlier layout and shows it when it next appears, until this style
            ' is picked again. Remove the check if hidden screens should follow the selection as
            ' well.
            If CreatePic1.Visible = True Then
                ' Panel1 to Panel4 are written in that fixed order on each screen, so a throw on
                ' Panel3 leaves Panel1 and Panel2 of that screen already tiled and Panel4
                ' untouched, which gives that one screen a mixed layout.
                CreatePic1.Panel1.BackgroundImageLayout = ImageLayout.Tile
                CreatePic1.Panel2.BackgroundImageLayout = ImageLayout.Tile
                CreatePic1.Panel3.BackgroundImageLayout = ImageLayout.Tile
                CreatePic1.Panel4.BackgroundImageLayout = ImageLayout.Tile
            End If
            ' Visible is read once per screen, at the moment its If is reached. Each screen is
            ' tested on its own, so CreatePic2 is still updated when CreatePic1 was hidden and
            ' skipped.
            If CreatePic2.Visible = True Then
                CreatePic2.Panel1.BackgroundImageLayout = ImageLayout.Tile
                CreatePic2.Panel2.BackgroundImageLayout = ImageLayout.Tile
                CreatePic2.Panel3.BackgroundImageLayout = ImageLayout.Tile
                CreatePic2.Panel4.BackgroundImageLayout = ImageLayout.Tile
            End If
            ' Writing Tile to a panel that already uses Tile changes nothing on screen, so picking
            ' style 4 twice in a row leaves these screens as the first click left them.
            If CreatePic3.Visible = True Then
                CreatePic3.Panel1.BackgroundImageLayout = ImageLayout.Tile
                CreatePic3.Panel2.BackgroundImageLayout = ImageLayout.Tile
                CreatePic3.Panel3.BackgroundImageLayout = ImageLayout.Tile
                CreatePic3.Panel4.BackgroundImageLayout = ImageLayout.Tile
            End If
            ' For a form or control, Visible is True only while it is shown. A screen that exists
            ' but was never shown, or was hidden, fails this test and keeps its current layout.
            If CreatePic4.Visible = True Then
                CreatePic4.Panel1.BackgroundImageLayout = ImageLayout.Tile
                CreatePic4.Panel2.BackgroundImageLayout = ImageLayout.Tile
                CreatePic4.Panel3.BackgroundImageLayout = ImageLayout.Tile
                CreatePic4.Panel4.BackgroundImageLayout = ImageLayout.Tile
            End If
            ' For example, with CreatePic1 and CreatePic5 shown and every other screen in this
            ' gated run hidden, this part makes 8 assignments, four for each of those two, before
            ' the unconditional part starts.
            If CreatePic5.Visible = True Then
                CreatePic5.Panel1.BackgroundImageLayout = ImageLayout.Tile
                CreatePic5.Panel2.BackgroundImageLayout = ImageLayout.Tile
                CreatePic5.Panel3.BackgroundImageLayout = ImageLayout.Tile
                CreatePic5.Panel4.BackgroundImageLayout = ImageLayout.Tile
            End If
            If CreatePic6.Visible = True Then
                CreatePic6.Panel1.BackgroundImageLayout = ImageLayout.Tile
                CreatePic6.Panel2.BackgroundImageLayout = ImageLayout.Tile
                CreatePic6.Panel3.BackgroundImageLayout = ImageLayout.Tile
                CreatePic6.Panel4.BackgroundImageLayout = ImageLayout.Tile
            End If
            If CreatePic7.Visible = True Then
                CreatePic7.Panel1.BackgroundImageLayout = ImageLayout.Tile
                CreatePic7.Panel2.BackgroundImageLayout = ImageLayout.Tile
                CreatePic7.Panel3.BackgroundImageLayout = ImageLayout.Tile
                CreatePic7.Panel4.BackgroundImageLayout = ImageLayout.Tile
            End If
            If CreatePic8.Visible = True Then
                CreatePic8.Panel1.BackgroundImageLayout = ImageLayout.Tile
                CreatePic8.Panel2.BackgroundImageLayout = ImageLayout.Tile
                CreatePic8.Panel3.BackgroundImageLayout = ImageLayout.Tile
                CreatePic8.Panel4.BackgroundImageLayout = ImageLayout.Tile
            End If
            ' An exception anywhere in this gated run, such as a panel member being Nothing on a
            ' visible screen, jumps straight to the Catch. In that case none of the always-set
            ' screens further down get Tile on that click.
            If CreatePic9.Visible = True Then
                CreatePic9.Panel1.BackgroundImageLayout = ImageLayout.Tile
                CreatePic9.Panel2.BackgroundImageLayout = ImageLayout.Tile
                CreatePic9.Panel3.BackgroundImageLayout = ImageLayout.Tile
                CreatePic9.Panel4.BackgroundImageLayout = ImageLayout.Tile
            End If
            ' PLAYLISTCOLOR follows the same visibility rule as the numbered display screens
            ' around it.
            If PLAYLISTCOLOR.Visible = True Then
                ' PLAYLISTCOLOR sits between CreatePic9 and CreatePic11 in the order. A failure
                ' inside its block therefore leaves any visible screen from CreatePic1 to
                ' CreatePic9 updated and everything from CreatePic11 onward untouched.
                PLAYLISTCOLOR.Panel1.BackgroundImageLayout = ImageLayout.Tile
                PLAYLISTCOLOR.Panel2.BackgroundImageLayout = ImageLayout.Tile
                PLAYLISTCOLOR.Panel3.BackgroundImageLayout = ImageLayout.Tile
                PLAYLISTCOLOR.Panel4.BackgroundImageLayout = ImageLayout.Tile
            End If
            If CreatePic11.Visible = True Then
                CreatePic11.Panel1.BackgroundImageLayout = ImageLayout.Tile
                CreatePic11.Panel2.BackgroundImageLayout = ImageLayout.Tile
                CreatePic11.Panel3.BackgroundImageLayout = ImageLayout.Tile
                CreatePic11.Panel4.BackgroundImageLayout = ImageLayout.Tile
            End If
            If CreatePic12.Visible = True Then
                CreatePic12.Panel1.BackgroundImageLayout = ImageLayout.Tile
                CreatePic12.Panel2.BackgroundImageLayout = ImageLayout.Tile
                CreatePic12.Panel3.BackgroundImageLayout = ImageLayout.Tile
                CreatePic12.Panel4.BackgroundImageLayout = ImageLayout.Tile
            End If
            If CreatePic13.Visible = True Then
                CreatePic13.Panel1.BackgroundImageLayout = ImageLayout.Tile
                CreatePic13.Panel2.BackgroundImageLayout = ImageLayout.Tile
                CreatePic13.Panel3.BackgroundImageLayout = ImageLayout.Tile
                CreatePic13.Panel4.BackgroundImageLayout = ImageLayout.Tile
            End If
            If CreatePic14.Visible = True Then
                CreatePic14.Panel1.BackgroundImageLayout = ImageLayout.Tile
                CreatePic14.Panel2.BackgroundImageLayout = ImageLayout.Tile
                CreatePic14.Panel3.BackgroundImageLayout = ImageLayout.Tile
                CreatePic14.Panel4.BackgroundImageLayout = ImageLayout.Tile
            End If
            If CreatePic15.Visible = True Then
                CreatePic15.Panel1.BackgroundImageLayout = ImageLayout.Tile
                CreatePic15.Panel2.BackgroundImageLayout = ImageLayout.Tile
                CreatePic15.Panel3.BackgroundImageLayout = ImageLayout.Tile
                CreatePic15.Panel4.BackgroundImageLayout = ImageLayout.Tile
            End If
            If CreatePic16.Visible = True Then
                CreatePic16.Panel1.BackgroundImageLayout = ImageLayout.Tile
                CreatePic16.Panel2.BackgroundImageLayout = ImageLayout.Tile
                CreatePic16.Panel3.BackgroundImageLayout = ImageLayout.Tile
                CreatePic16.Panel4.BackgroundImageLayout = ImageLayout.Tile
            End If
            If CreatePic17.Visible = True Then
                CreatePic17.Panel1.BackgroundImageLayout = ImageLayout.Tile
                CreatePic17.Panel2.BackgroundImageLayout = ImageLayout.Tile
                CreatePic17.Panel3.BackgroundImageLayout = ImageLayout.Tile
                CreatePic17.Panel4.BackgroundImageLayout = ImageLayout.Tile
            End If

            ' From here to the end, every screen is set without a Visible check. This is the fixed
            ' set of widget screens, so they take the layout whether they are on view or not.
            Msg.Panel1.BackgroundImageLayout = ImageLayout.Tile
            ' Setting the property on a hidden screen only stores the value. The panel draws with
            ' tiling the next time it paints, for example once its screen is shown.
            Msg.Panel2.BackgroundImageLayout = ImageLayout.Tile
            Msg.Panel3.BackgroundImageLayout = ImageLayout.Tile
            Msg.Panel4.BackgroundImageLayout = ImageLayout.Tile

            ' Tile draws the image at its own pixel size with no scaling. A 300×200 image in a
            ' 250×120 panel therefore appears once, clipped to its top-left 250×120 area, and is
            ' not shrunk to fit as Stretch or Zoom would do.
            ViewSelector.Panel1.BackgroundImageLayout = ImageLayout.Tile
            ViewSelector.Panel2.BackgroundImageLayout = ImageLayout.Tile
            ViewSelector.Panel3.BackgroundImageLayout = ImageLayout.Tile
            ViewSelector.Panel4.BackgroundImageLayout = ImageLayout.Tile
            BIBLE.Panel1.BackgroundImageLayout = ImageLayout.Tile
            BIBLE.Panel2.BackgroundImageLayout = ImageLayout.Tile
            BIBLE.Panel3.BackgroundImageLayout = ImageLayout.Tile
            BIBLE.Panel4.BackgroundImageLayout = ImageLayout.Tile
            FOOD.Panel1.BackgroundImageLayout = ImageLayout.Tile
            FOOD.Panel2.BackgroundImageLayout = ImageLayout.Tile
            FOOD.Panel3.BackgroundImageLayout = ImageLayout.Tile
            FOOD.Panel4.BackgroundImageLayout = ImageLayout.Tile
            ' The Tile value stays on each panel until something changes it. An image assigned to
            ' one of these panels later is then drawn tiled without this handler running again.
            TimeConfig.Panel1.BackgroundImageLayout = ImageLayout.Tile
            TimeConfig.Panel2.BackgroundImageLayout = ImageLayout.Tile
            TimeConfig.Panel3.BackgroundImageLayout = ImageLayout.Tile
            TimeConfig.Panel4.BackgroundImageLayout = ImageLayout.Tile
            EDUCATION.Panel1.BackgroundImageLayout = ImageLayout.Tile
            EDUCATION.Panel2.BackgroundImageLayout = ImageLayout.Tile
            EDUCATION.Panel3.BackgroundImageLayout = ImageLayout.Tile
            EDUCATION.Panel4.BackgroundImageLayout = ImageLayout.Tile
            ' To add a screen to the always-set run, add a block of four writes here. Placing it
            ' before any screen that can throw keeps it updated even on a click that fails
            ' partway.
            SPORTS.Panel1.BackgroundImageLayout = ImageLayout.Tile
            SPORTS.Panel2.BackgroundImageLayout = ImageLayout.Tile
            SPORTS.Panel3.BackgroundImageLayout = ImageLayout.Tile
            SPORTS.Panel4.BackgroundImageLayout = ImageLayout.Tile
            NEWS.Panel1.BackgroundImageLayout = ImageLayout.Tile
            NEWS.Panel2.BackgroundImageLayout = ImageLayout.Tile
            NEWS.Panel3.BackgroundImageLayout = ImageLayout.Tile
            NEWS.Panel4.BackgroundImageLayout = ImageLayout.Tile
            ANIMALS.Panel1.BackgroundImageLayout = ImageLayout.Tile
            ANIMALS.Panel2.BackgroundImageLayout = ImageLayout.Tile
            ANIMALS.Panel3.BackgroundImageLayout = ImageLayout.Tile
            ANIMALS.Panel4.BackgroundImageLayout = ImageLayout.Tile

            ' The player screens are part of the unconditional set, just like the widget screens.
            REVERSEPLAYER.Panel1.BackgroundImageLayout = ImageLayout.Tile
            ' The player screens run in the order REVERSEPLAYER, FOWARDPLAYER, STOPLAYER, PLAY. A
            ' throw in an earlier one leaves the later ones with their previous layout.
            REVERSEPLAYER.Panel2.BackgroundImageLayout = ImageLayout.Tile
            REVERSEPLAYER.Panel3.BackgroundImageLayout = ImageLayout.Tile
            REVERSEPLAYER.Panel4.BackgroundImageLayout = ImageLayout.Tile
            FOWARDPLAYER.Panel1.BackgroundImageLayout = ImageLayout.Tile
            FOWARDPLAYER.Panel2.BackgroundImageLayout = ImageLayout.Tile
            FOWARDPLAYER.Panel3.BackgroundImageLayout = ImageLayout.Tile
            FOWARDPLAYER.Panel4.BackgroundImageLayout = ImageLayout.Tile
            STOPLAYER.Panel1.BackgroundImageLayout = ImageLayout.Tile
            STOPLAYER.Panel2.BackgroundImageLayout = ImageLayout.Tile
            STOPLAYER.Panel3.BackgroundImageLayout = ImageLayout.Tile
            STOPLAYER.Panel4.BackgroundImageLayout = ImageLayout.Tile
            PLAY.Panel1.BackgroundImageLayout = ImageLayout.Tile
            PLAY.Panel2.BackgroundImageLayout = ImageLayout.Tile
            PLAY.Panel3.BackgroundImageLayout = ImageLayout.Tile
            PLAY.Panel4.BackgroundImageLayout = ImageLayout.Tile

            ' The seven blocks from PelneliaRunner to the last logo screen share no values, so any
            ' one can be removed or moved without affecting the others. Moving one changes only
            ' which screens are reached when an earlier write fails.
            PelneliaRunner.Panel1.BackgroundImageLayout = ImageLayout.Tile
            PelneliaRunner.Panel2.BackgroundImageLayout = ImageLayout.Tile
            PelneliaRunner.Panel3.BackgroundImageLayout = ImageLayout.Tile
            PelneliaRunner.Panel4.BackgroundImageLayout = ImageLayout.Tile

            SocialMedias.Panel1.BackgroundImageLayout = ImageLayout.Tile
            SocialMedias.Panel2.BackgroundImageLayout = ImageLayout.Tile
            SocialMedias.Panel3.BackgroundImageLayout = ImageLayout.Tile
            SocialMedias.Panel4.BackgroundImageLayout = ImageLayout.Tile

            VoiceWidget.Panel1.BackgroundImageLayout = ImageLayout.Tile
            VoiceWidget.Panel2.BackgroundImageLayout = ImageLayout.Tile
            VoiceWidget.Panel3.BackgroundImageLayout = ImageLayout.Tile
            VoiceWidget.Panel4.BackgroundImageLayout = ImageLayout.Tile

            MediaLinksLogo.Panel1.BackgroundImageLayout = ImageLayout.Tile
            MediaLinksLogo.Panel2.BackgroundImageLayout = ImageLayout.Tile
            MediaLinksLogo.Panel3.BackgroundImageLayout = ImageLayout.Tile
            MediaLinksLogo.Panel4.BackgroundImageLayout = ImageLayout.Tile

            ' Each logo screen is written the same way as the widget screens, with no check, so it
            ' takes Tile even when it is not on view.
            AlronexLogo.Panel1.BackgroundImageLayout = ImageLayout.Tile
            AlronexLogo.Panel2.BackgroundImageLayout = ImageLayout.Tile
            AlronexLogo.Panel3.BackgroundImageLayout = ImageLayout.Tile
            AlronexLogo.Panel4.BackgroundImageLayout = ImageLayout.Tile

            LornerixLogo.Panel1.BackgroundImageLayout = ImageLayout.Tile
            LornerixLogo.Panel2.BackgroundImageLayout = ImageLayout.Tile
            LornerixLogo.Panel3.BackgroundImageLayout = ImageLayout.Tile
            LornerixLogo.Panel4.BackgroundImageLayout = ImageLayout.Tile

            FaceCMLogo.Panel1.BackgroundImageLayout = ImageLayout.Tile
            FaceCMLogo.Panel2.BackgroundImageLayout = ImageLayout.Tile
            FaceCMLogo.Panel3.BackgroundImageLayout = ImageLayout.Tile
            FaceCMLogo.Panel4.BackgroundImageLayout = ImageLayout.Tile

            ' These numbered screens are set without a Visible check, unlike CreatePic1 to
            ' CreatePic17 above. Their descending order matters only for the partial result when
            ' an exception stops the run early.
            CreatePic26.Panel1.BackgroundImageLayout = ImageLayout.Tile
            ' Because this run has no check, its screens hold Tile even while hidden and show
            ' style 4 when next shown, if nothing changes them in between. A hidden screen from
            ' CreatePic1 to CreatePic17, by contrast, keeps its old layout.
            CreatePic26.Panel2.BackgroundImageLayout = ImageLayout.Tile
            CreatePic26.Panel3.BackgroundImageLayout = ImageLayout.Tile
            CreatePic26.Panel4.BackgroundImageLayout = ImageLayout.Tile

            CreatePic24.Panel1.BackgroundImageLayout = ImageLayout.Tile
            CreatePic24.Panel2.BackgroundImageLayout = ImageLayout.Tile
            CreatePic24.Panel3.BackgroundImageLayout = ImageLayout.Tile
            CreatePic24.Panel4.BackgroundImageLayout = ImageLayout.Tile

            CreatePic23.Panel1.BackgroundImageLayout = ImageLayout.Tile
            CreatePic23.Panel2.BackgroundImageLayout = ImageLayout.Tile
            CreatePic23.Panel3.BackgroundImageLayout = ImageLayout.Tile
            CreatePic23.Panel4.BackgroundImageLayout = ImageLayout.Tile

            CreatePic22.Panel1.BackgroundImageLayout = ImageLayout.Tile
            CreatePic22.Panel2.BackgroundImageLayout = ImageLayout.Tile
            CreatePic22.Panel3.BackgroundImageLayout = ImageLayout.Tile
            CreatePic22.Panel4.BackgroundImageLayout = ImageLayout.Tile

            ' For example, if CreatePic22 threw on Panel1, CreatePic26, CreatePic24 and
            ' CreatePic23 would already be tiled. CreatePic21, CreatePic20, CreatePic19 and
            ' CreatePic18 would keep their layout, and CreatePic22 itself would be unchanged.
            CreatePic21.Panel1.BackgroundImageLayout = ImageLayout.Tile
            CreatePic21.Panel2.BackgroundImageLayout = ImageLayout.Tile
            CreatePic21.Panel3.BackgroundImageLayout = ImageLayout.Tile
            CreatePic21.Panel4.BackgroundImageLayout = ImageLayout.Tile

            CreatePic20.Panel1.BackgroundImageLayout = ImageLayout.Tile
            CreatePic20.Panel2.BackgroundImageLayout = ImageLayout.Tile
            CreatePic20.Panel3.BackgroundImageLayout = ImageLayout.Tile
            CreatePic20.Panel4.BackgroundImageLayout = ImageLayout.Tile

            CreatePic19.Panel1.BackgroundImageLayout = ImageLayout.Tile
            CreatePic19.Panel2.BackgroundImageLayout = ImageLayout.Tile
            CreatePic19.Panel3.BackgroundImageLayout = ImageLayout.Tile
            CreatePic19.Panel4.BackgroundImageLayout = ImageLayout.Tile

            ' CreatePic18 holds the final four writes. Only when they finish without an exception
            ' has every always-set screen, and every gated screen that passed its Visible test,
            ' received Tile. In that case the empty Catch is skipped.
            CreatePic18.Panel1.BackgroundImageLayout = ImageLayout.Tile
            CreatePic18.Panel2.BackgroundImageLayout = ImageLayout.Tile
            CreatePic18.Panel3.BackgroundImageLayout = ImageLayout.Tile
            CreatePic18.Panel4.BackgroundImageLayout = ImageLayout.Tile
        Catch ex As Exception

        End Try
    End Sub
End Class

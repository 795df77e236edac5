' Responds to a click on PicStyle3 by switching the background-image layout of Panel1 to Panel4 to
' Zoom across many content windows held by the form. Control passes straight down one sequence.
' First come CreatePic1 to CreatePic17 and PLAYLISTCOLOR, each gated by its own Visible flag, then
' a fixed list of named windows and a further group of CreatePic windows with no check. The only
' state touched is each panel's layout property, which the handler overwrites without reading. A
' window field that holds Nothing when the click arrives throws at its first access, and the
' sequence ends at that point.
Partial Public Class PelneliaSelect
    Inherits Form

    ''' <summary>
    ''' Applies the Zoom layout to Panel1 through Panel4 of every content window so their background
    ''' images scale to fit. Only the layout mode changes; the images already assigned to the panels
    ''' stay as they are. Running it twice gives the same result as running it once.
    ''' </summary>
    Private Sub PicStyle3_Click(sender As Object, e As EventArgs) Handles PicStyle3.Click
        ' Statements run in order, and any exception jumps straight to the empty Catch. Every
        ' window after the failing line then keeps its old layout, while the ones before it stay
        ' changed. Nothing is logged or shown. Moving a block earlier or later therefore changes
        ' which windows are updated when something throws.
        Try
            ' The numbered windows CreatePic1 to CreatePic17, with PLAYLISTCOLOR in that run, are
            ' changed only when Visible is True. In Windows Forms, Visible also reads False when a
            ' parent is hidden, so a window inside a hidden container is skipped as well. This
            ' handler leaves a skipped window's panels in whatever layout they had before.
            If CreatePic1.Visible Then
                ' Zoom keeps the image's aspect ratio, so a panel whose shape differs from the
                ' picture shows empty bands on two sides. For example, a 400 by 300 image in a 200
                ' by 200 panel is scaled by 0.5 to 200 by 150, leaving 25 pixels empty above and
                ' below.
                CreatePic1.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic1.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                ' Each panel is set separately, so an exception on this line or the next leaves
                ' the window split, with Panel1 already Zoom and the later panels still in their
                ' earlier layout. The same partial state can occur inside any of the blocks below.
                CreatePic1.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                ' A panel with no background image shows no change now. The layout is stored on
                ' the panel, though, so an image assigned to it later is drawn with Zoom.
                CreatePic1.Panel4.BackgroundImageLayout = ImageLayout.Zoom
            End If

            ' Visible is read at the moment of the click, not remembered. A window that is hidden
            ' now and shown afterwards keeps its former layout until PicStyle3 is clicked again,
            ' when this check passes and the block runs.
            If CreatePic2.Visible Then
                CreatePic2.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic2.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic2.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic2.Panel4.BackgroundImageLayout = ImageLayout.Zoom
            End If

            ' A tall image mirrors the wide case: 300 by 400 in a 200 by 200 panel takes the
            ' smaller of 200/300 and 200/400, which is 0.5. It is drawn at 150 by 200, with 25
            ' empty pixels on the left and on the right.
            If CreatePic3.Visible Then
                CreatePic3.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic3.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic3.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic3.Panel4.BackgroundImageLayout = ImageLayout.Zoom
            End If

            ' Zoom also enlarges images smaller than the panel. A 100 by 50 image in a 300 by 300
            ' panel uses the smaller of 3 and 6, so it is drawn at 300 by 150 with 75 empty pixels
            ' above and below.
            If CreatePic4.Visible Then
                CreatePic4.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic4.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic4.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic4.Panel4.BackgroundImageLayout = ImageLayout.Zoom
            End If

            ' The scaled size is worked out each time the panel paints, so after this assignment a
            ' later resize of the panel rescales the image without the handler running again.
            If CreatePic5.Visible Then
                CreatePic5.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic5.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic5.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic5.Panel4.BackgroundImageLayout = ImageLayout.Zoom
            End If

            ' A panel whose layout was never set keeps the Windows Forms default, Tile. Under
            ' Tile, the 100 by 50 image in a 300 by 300 panel repeats 3 times across and 6 times
            ' down at its own size, and this line replaces that with a single scaled copy.
            If CreatePic6.Visible Then
                CreatePic6.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic6.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic6.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic6.Panel4.BackgroundImageLayout = ImageLayout.Zoom
            End If

            If CreatePic7.Visible Then
                CreatePic7.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic7.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic7.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic7.Panel4.BackgroundImageLayout = ImageLayout.Zoom
            End If

            ' The handler runs from the button's Click event, which Windows Forms raises on the
            ' thread that owns the form, so these property writes happen on the UI thread and the
            ' resulting repaints are processed after the handler returns.
            If CreatePic8.Visible Then
                CreatePic8.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic8.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic8.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic8.Panel4.BackgroundImageLayout = ImageLayout.Zoom
            End If

            ' Both groups can be seen together: if CreatePic9 and Msg are both hidden, a click
            ' leaves CreatePic9's panels as they were but sets Msg's panels to Zoom, because only
            ' the numbered run checks Visible.
            If CreatePic9.Visible Then
                CreatePic9.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic9.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic9.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic9.Panel4.BackgroundImageLayout = ImageLayout.Zoom
            End If

            ' PLAYLISTCOLOR sits among the numbered windows and follows the same visibility rule.
            If PLAYLISTCOLOR.Visible Then
                PLAYLISTCOLOR.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                PLAYLISTCOLOR.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                PLAYLISTCOLOR.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                PLAYLISTCOLOR.Panel4.BackgroundImageLayout = ImageLayout.Zoom
            End If
            ' After PLAYLISTCOLOR the numbered run resumes with CreatePic11 under the same rule,
            ' so a window placed in this stretch is changed only while it reports Visible as True.
            If CreatePic11.Visible Then
                CreatePic11.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic11.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic11.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic11.Panel4.BackgroundImageLayout = ImageLayout.Zoom
            End If

            ' The blocks do not depend on one another's results. Each reads only its own window's
            ' Visible flag, so their relative order matters only for how far the sequence gets
            ' before an exception.
            If CreatePic12.Visible Then
                CreatePic12.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic12.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic12.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic12.Panel4.BackgroundImageLayout = ImageLayout.Zoom
            End If

            If CreatePic13.Visible Then
                CreatePic13.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic13.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic13.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic13.Panel4.BackgroundImageLayout = ImageLayout.Zoom
            End If

            ' If a window here is a field that still holds Nothing, reading its Visible throws
            ' before any of its panels change, and the Catch then skips this window and every one
            ' after it.
            If CreatePic14.Visible Then
                CreatePic14.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic14.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic14.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic14.Panel4.BackgroundImageLayout = ImageLayout.Zoom
            End If

            If CreatePic15.Visible Then
                CreatePic15.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic15.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic15.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic15.Panel4.BackgroundImageLayout = ImageLayout.Zoom
            End If

            If CreatePic16.Visible Then
                CreatePic16.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic16.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic16.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic16.Panel4.BackgroundImageLayout = ImageLayout.Zoom
            End If

            ' CreatePic17 is the last window gated by Visible. A window that should follow the
            ' visibility rule needs its block above the unconditional section that begins with
            ' Msg.
            If CreatePic17.Visible Then
                CreatePic17.Panel1.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic17.Panel2.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic17.Panel3.BackgroundImageLayout = ImageLayout.Zoom
                CreatePic17.Panel4.BackgroundImageLayout = ImageLayout.Zoom
            End If

            ' From here on every window is changed whether it is shown or not, so its panels take
            ' Zoom even while hidden.
            Msg.Panel1.BackgroundImageLayout = ImageLayout.Zoom
            ' These assignments apply even if Msg has never been shown, so its layout is already
            ' Zoom the first time it appears on screen.
            Msg.Panel2.BackgroundImageLayout = ImageLayout.Zoom
            Msg.Panel3.BackgroundImageLayout = ImageLayout.Zoom
            Msg.Panel4.BackgroundImageLayout = ImageLayout.Zoom

            ViewSelector.Panel1.BackgroundImageLayout = ImageLayout.Zoom
            ViewSelector.Panel2.BackgroundImageLayout = ImageLayout.Zoom
            ViewSelector.Panel3.BackgroundImageLayout = ImageLayout.Zoom
            ViewSelector.Panel4.BackgroundImageLayout = ImageLayout.Zoom

            BIBLE.Panel1.BackgroundImageLayout = ImageLayout.Zoom
            BIBLE.Panel2.BackgroundImageLayout = ImageLayout.Zoom
            BIBLE.Panel3.BackgroundImageLayout = ImageLayout.Zoom
            BIBLE.Panel4.BackgroundImageLayout = ImageLayout.Zoom

            FOOD.Panel1.BackgroundImageLayout = ImageLayout.Zoom
            FOOD.Panel2.BackgroundImageLayout = ImageLayout.Zoom
            FOOD.Panel3.BackgroundImageLayout = ImageLayout.Zoom
            FOOD.Panel4.BackgroundImageLayout = ImageLayout.Zoom

            ' Each named window below receives the same four assignments and none reads Visible or
            ' any other state, so after a full run the result does not depend on which windows the
            ' user has opened.
            TimeConfig.Panel1.BackgroundImageLayout = ImageLayout.Zoom
            TimeConfig.Panel2.BackgroundImageLayout = ImageLayout.Zoom
            TimeConfig.Panel3.BackgroundImageLayout = ImageLayout.Zoom
            TimeConfig.Panel4.BackgroundImageLayout = ImageLayout.Zoom

            EDUCATION.Panel1.BackgroundImageLayout = ImageLayout.Zoom
            EDUCATION.Panel2.BackgroundImageLayout = ImageLayout.Zoom
            EDUCATION.Panel3.BackgroundImageLayout = ImageLayout.Zoom
            EDUCATION.Panel4.BackgroundImageLayout = ImageLayout.Zoom

            SPORTS.Panel1.BackgroundImageLayout = ImageLayout.Zoom
            SPORTS.Panel2.BackgroundImageLayout = ImageLayout.Zoom
            SPORTS.Panel3.BackgroundImageLayout = ImageLayout.Zoom
            SPORTS.Panel4.BackgroundImageLayout = ImageLayout.Zoom

            NEWS.Panel1.BackgroundImageLayout = ImageLayout.Zoom
            NEWS.Panel2.BackgroundImageLayout = ImageLayout.Zoom
            NEWS.Panel3.BackgroundImageLayout = ImageLayout.Zoom
            NEWS.Panel4.BackgroundImageLayout = ImageLayout.Zoom

            ANIMALS.Panel1.BackgroundImageLayout = ImageLayout.Zoom
            ANIMALS.Panel2.BackgroundImageLayout = ImageLayout.Zoom
            ANIMALS.Panel3.BackgroundImageLayout = ImageLayout.Zoom
            ANIMALS.Panel4.BackgroundImageLayout = ImageLayout.Zoom

            ' REVERSEPLAYER, FOWARDPLAYER, STOPLAYER and PLAY get the same treatment as the other
            ' named windows, so any image on their panels is scaled to fit rather than kept at its
            ' own size or tiled.
            REVERSEPLAYER.Panel1.BackgroundImageLayout = ImageLayout.Zoom
            REVERSEPLAYER.Panel2.BackgroundImageLayout = ImageLayout.Zoom
            REVERSEPLAYER.Panel3.BackgroundImageLayout = ImageLayout.Zoom
            REVERSEPLAYER.Panel4.BackgroundImageLayout = ImageLayout.Zoom

            FOWARDPLAYER.Panel1.BackgroundImageLayout = ImageLayout.Zoom
            FOWARDPLAYER.Panel2.BackgroundImageLayout = ImageLayout.Zoom
            FOWARDPLAYER.Panel3.BackgroundImageLayout = ImageLayout.Zoom
            FOWARDPLAYER.Panel4.BackgroundImageLayout = ImageLayout.Zoom

            STOPLAYER.Panel1.BackgroundImageLayout = ImageLayout.Zoom
            STOPLAYER.Panel2.BackgroundImageLayout = ImageLayout.Zoom
            STOPLAYER.Panel3.BackgroundImageLayout = ImageLayout.Zoom
            STOPLAYER.Panel4.BackgroundImageLayout = ImageLayout.Zoom

            PLAY.Panel1.BackgroundImageLayout = ImageLayout.Zoom
            PLAY.Panel2.BackgroundImageLayout = ImageLayout.Zoom
            PLAY.Panel3.BackgroundImageLayout = ImageLayout.Zoom
            PLAY.Panel4.BackgroundImageLayout = ImageLayout.Zoom

            PelneliaRunner.Panel1.BackgroundImageLayout = ImageLayout.Zoom
            PelneliaRunner.Panel2.BackgroundImageLayout = ImageLayout.Zoom
            PelneliaRunner.Panel3.BackgroundImageLayout = ImageLayout.Zoom
            PelneliaRunner.Panel4.BackgroundImageLayout = ImageLayout.Zoom

            SocialMedias.Panel1.BackgroundImageLayout = ImageLayout.Zoom
            SocialMedias.Panel2.BackgroundImageLayout = ImageLayout.Zoom
            SocialMedias.Panel3.BackgroundImageLayout = ImageLayout.Zoom
            SocialMedias.Panel4.BackgroundImageLayout = ImageLayout.Zoom

            VoiceWidget.Panel1.BackgroundImageLayout = ImageLayout.Zoom
            VoiceWidget.Panel2.BackgroundImageLayout = ImageLayout.Zoom
            VoiceWidget.Panel3.BackgroundImageLayout = ImageLayout.Zoom
            VoiceWidget.Panel4.BackgroundImageLayout = ImageLayout.Zoom

            MediaLinksLogo.Panel1.BackgroundImageLayout = ImageLayout.Zoom
            MediaLinksLogo.Panel2.BackgroundImageLayout = ImageLayout.Zoom
            MediaLinksLogo.Panel3.BackgroundImageLayout = ImageLayout.Zoom
            MediaLinksLogo.Panel4.BackgroundImageLayout = ImageLayout.Zoom

            ' Scaling keeps the picture whole. A 640 by 480 image in a 320 by 320 panel takes the
            ' smaller of 0.5 and about 0.67, so it is drawn at 320 by 240 with 40 empty pixels
            ' above and below, and nothing is cropped.
            AlronexLogo.Panel1.BackgroundImageLayout = ImageLayout.Zoom
            AlronexLogo.Panel2.BackgroundImageLayout = ImageLayout.Zoom
            AlronexLogo.Panel3.BackgroundImageLayout = ImageLayout.Zoom
            AlronexLogo.Panel4.BackgroundImageLayout = ImageLayout.Zoom

            LornerixLogo.Panel1.BackgroundImageLayout = ImageLayout.Zoom
            LornerixLogo.Panel2.BackgroundImageLayout = ImageLayout.Zoom
            LornerixLogo.Panel3.BackgroundImageLayout = ImageLayout.Zoom
            LornerixLogo.Panel4.BackgroundImageLayout = ImageLayout.Zoom

            FaceCMLogo.Panel1.BackgroundImageLayout = ImageLayout.Zoom
            FaceCMLogo.Panel2.BackgroundImageLayout = ImageLayout.Zoom
            FaceCMLogo.Panel3.BackgroundImageLayout = ImageLayout.Zoom
            FaceCMLogo.Panel4.BackgroundImageLayout = ImageLayout.Zoom

            ' The CreatePic windows below run from 26 downward and, unlike CreatePic1 to
            ' CreatePic17, have no visibility check.
            CreatePic26.Panel1.BackgroundImageLayout = ImageLayout.Zoom
            ' The group is written from the highest number down. Every block here runs
            ' unconditionally, so that order only decides which windows are already changed when
            ' an exception stops the sequence.
            CreatePic26.Panel2.BackgroundImageLayout = ImageLayout.Zoom
            CreatePic26.Panel3.BackgroundImageLayout = ImageLayout.Zoom
            CreatePic26.Panel4.BackgroundImageLayout = ImageLayout.Zoom

            CreatePic24.Panel1.BackgroundImageLayout = ImageLayout.Zoom
            CreatePic24.Panel2.BackgroundImageLayout = ImageLayout.Zoom
            CreatePic24.Panel3.BackgroundImageLayout = ImageLayout.Zoom
            CreatePic24.Panel4.BackgroundImageLayout = ImageLayout.Zoom

            CreatePic23.Panel1.BackgroundImageLayout = ImageLayout.Zoom
            CreatePic23.Panel2.BackgroundImageLayout = ImageLayout.Zoom
            CreatePic23.Panel3.BackgroundImageLayout = ImageLayout.Zoom
            CreatePic23.Panel4.BackgroundImageLayout = ImageLayout.Zoom

            CreatePic22.Panel1.BackgroundImageLayout = ImageLayout.Zoom
            CreatePic22.Panel2.BackgroundImageLayout = ImageLayout.Zoom
            CreatePic22.Panel3.BackgroundImageLayout = ImageLayout.Zoom
            CreatePic22.Panel4.BackgroundImageLayout = ImageLayout.Zoom

            CreatePic21.Panel1.BackgroundImageLayout = ImageLayout.Zoom
            CreatePic21.Panel2.BackgroundImageLayout = ImageLayout.Zoom
            CreatePic21.Panel3.BackgroundImageLayout = ImageLayout.Zoom
            CreatePic21.Panel4.BackgroundImageLayout = ImageLayout.Zoom

            CreatePic20.Panel1.BackgroundImageLayout = ImageLayout.Zoom
            CreatePic20.Panel2.BackgroundImageLayout = ImageLayout.Zoom
            CreatePic20.Panel3.BackgroundImageLayout = ImageLayout.Zoom
            CreatePic20.Panel4.BackgroundImageLayout = ImageLayout.Zoom

            CreatePic19.Panel1.BackgroundImageLayout = ImageLayout.Zoom
            CreatePic19.Panel2.BackgroundImageLayout = ImageLayout.Zoom
            CreatePic19.Panel3.BackgroundImageLayout = ImageLayout.Zoom
            CreatePic19.Panel4.BackgroundImageLayout = ImageLayout.Zoom

            ' CreatePic18 is the last window changed. If everything before it succeeds, the
            ' handler finishes here and the Catch is never reached.
            CreatePic18.Panel1.BackgroundImageLayout = ImageLayout.Zoom
            CreatePic18.Panel2.BackgroundImageLayout = ImageLayout.Zoom
            CreatePic18.Panel3.BackgroundImageLayout = ImageLayout.Zoom
            CreatePic18.Panel4.BackgroundImageLayout = ImageLayout.Zoom

        Catch ex As Exception
        End Try
    End Sub
End Class

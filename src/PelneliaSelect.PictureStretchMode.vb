' When the PicStyle1 picture is clicked, the background images of many other screens' decorative
' panels switch to stretched drawing. The class inherits from Windows Forms Form, and this part
' holds a single Click handler that shares no state. The handler reaches each screen directly by
' name and writes the same layout value into that screen's Panel1 to Panel4. The first group of
' screens changes only while visible, and the later screens change whether they are shown or not.
' All the writes run in a fixed order inside one Try, so that order decides which screens end up
' changed if any write throws.
Partial Public Class PelneliaSelect
    Inherits System.Windows.Forms.Form

#Region "Selección de estilo"
#Region "caras"

    ''' <summary>
    ''' Applies the stretched background layout to the four decorative panels, Panel1 to Panel4, of
    ''' each screen named in this handler. Every screen touched here must expose members with
    ''' exactly those four names. Nothing enumerates open forms, so a new screen needs its own block
    ''' of four lines.
    ''' </summary>
    Private Sub PicStyle1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicStyle1.Click
        ' Every assignment below sits in one Try, so the first exception ends the whole pass.
        ' Screens listed before the failing line keep Stretch, every screen after it keeps its
        ' previous layout, and the empty Catch gives no sign that this happened. Moving a screen
        ' that is more likely to throw toward the top leaves more screens unchanged when it fails.
        Try


            ' Screens in this first group change only while visible. A hidden one keeps its
            ' earlier layout after the click, and nothing in this handler updates it when it is
            ' shown later.
            If CreatePic1.Visible Then
                ' Stretch scales the image to the panel's client size without keeping its aspect
                ' ratio. For example, a 200x100 image in a 400x400 panel is drawn twice as wide
                ' and four times as tall. Only the way the existing BackgroundImage is drawn
                ' changes; the image itself is not replaced here.
                CreatePic1.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                ' Panel2 to Panel4 get the identical value. The handler never checks whether a
                ' panel has a BackgroundImage, so a panel without one shows no change now; once an
                ' image is assigned later, it is drawn stretched because the layout is already
                ' stored.
                CreatePic1.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic1.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic1.Panel4.BackgroundImageLayout = ImageLayout.Stretch

            End If
            ' Each If tests only its own screen, so any mix of shown and hidden screens is handled
            ' block by block. If none of these screens is visible, the first group changes nothing
            ' and control goes straight on to the unconditional writes that begin with Msg.
            If CreatePic2.Visible Then
                CreatePic2.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic2.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic2.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic2.Panel4.BackgroundImageLayout = ImageLayout.Stretch

            End If
            ' Visible reflects the screen's own shown or hidden state, not whether anyone can see
            ' it. A screen that is open but covered by other windows, or minimized, still passes
            ' this test and is updated.
            If CreatePic3.Visible Then
                CreatePic3.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic3.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic3.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic3.Panel4.BackgroundImageLayout = ImageLayout.Stretch

            End If
            ' Worked example: with only CreatePic1 and CreatePic4 visible in this group, only
            ' those two screens' eight panels change here. The unconditional screens further down
            ' are then written in full regardless.
            If CreatePic4.Visible Then
                CreatePic4.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic4.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic4.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic4.Panel4.BackgroundImageLayout = ImageLayout.Stretch

            End If
            ' CreatePic5 to CreatePic9 repeat the same pattern. The order of these blocks is only
            ' the order of the writes; one screen's outcome depends on another's only when an
            ' exception cuts the pass short.
            If CreatePic5.Visible Then
                CreatePic5.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic5.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic5.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic5.Panel4.BackgroundImageLayout = ImageLayout.Stretch

            End If
            If CreatePic6.Visible Then
                CreatePic6.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic6.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic6.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic6.Panel4.BackgroundImageLayout = ImageLayout.Stretch

            End If
            If CreatePic7.Visible Then
                CreatePic7.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic7.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic7.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic7.Panel4.BackgroundImageLayout = ImageLayout.Stretch

            End If
            If CreatePic8.Visible Then
                CreatePic8.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic8.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic8.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic8.Panel4.BackgroundImageLayout = ImageLayout.Stretch

            End If
            If CreatePic9.Visible Then

                CreatePic9.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic9.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic9.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic9.Panel4.BackgroundImageLayout = ImageLayout.Stretch

            End If
            ' PLAYLISTCOLOR follows the same visible-only rule as the numbered screens around it.
            If PLAYLISTCOLOR.Visible Then
                PLAYLISTCOLOR.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                PLAYLISTCOLOR.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                PLAYLISTCOLOR.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                PLAYLISTCOLOR.Panel4.BackgroundImageLayout = ImageLayout.Stretch

            End If
            ' Worked example of the single Try: if any of CreatePic11's four writes throws, these
            ' screens keep their old layout: CreatePic12 to CreatePic17, and every unconditional
            ' screen from Msg through CreatePic18. CreatePic1 through PLAYLISTCOLOR keep the
            ' Stretch they already received.
            If CreatePic11.Visible Then
                CreatePic11.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic11.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic11.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic11.Panel4.BackgroundImageLayout = ImageLayout.Stretch

            End If
            If CreatePic12.Visible Then
                CreatePic12.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic12.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic12.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic12.Panel4.BackgroundImageLayout = ImageLayout.Stretch

            End If
            If CreatePic13.Visible Then
                CreatePic13.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic13.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic13.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic13.Panel4.BackgroundImageLayout = ImageLayout.Stretch

            End If
            If CreatePic14.Visible Then
                CreatePic14.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic14.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic14.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic14.Panel4.BackgroundImageLayout = ImageLayout.Stretch

            End If
            If CreatePic15.Visible Then
                CreatePic15.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic15.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic15.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic15.Panel4.BackgroundImageLayout = ImageLayout.Stretch

            End If
            If CreatePic16.Visible Then
                CreatePic16.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic16.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic16.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic16.Panel4.BackgroundImageLayout = ImageLayout.Stretch

            End If
            ' CreatePic17 closes the visible-only group. A screen that should change only while
            ' shown belongs inside this run of If blocks, above the unconditional write to Msg.
            If CreatePic17.Visible Then
                CreatePic17.Panel1.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic17.Panel2.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic17.Panel3.BackgroundImageLayout = ImageLayout.Stretch
                CreatePic17.Panel4.BackgroundImageLayout = ImageLayout.Stretch


            End If


            ' From here on the Visible check is dropped, so each of these screens gets Stretch
            ' whether it is shown or not. A screen moved into this group must have its four panels
            ' reachable even while hidden, because a failure here aborts every assignment that
            ' follows.
            Msg.Panel1.BackgroundImageLayout = ImageLayout.Stretch
            ' Msg is updated even while hidden. The next time it appears, its panels already draw
            ' their backgrounds stretched, with no second click needed.
            Msg.Panel2.BackgroundImageLayout = ImageLayout.Stretch
            Msg.Panel3.BackgroundImageLayout = ImageLayout.Stretch
            Msg.Panel4.BackgroundImageLayout = ImageLayout.Stretch

            ViewSelector.Panel1.BackgroundImageLayout = ImageLayout.Stretch
            ViewSelector.Panel2.BackgroundImageLayout = ImageLayout.Stretch
            ViewSelector.Panel3.BackgroundImageLayout = ImageLayout.Stretch
            ViewSelector.Panel4.BackgroundImageLayout = ImageLayout.Stretch

            ' BIBLE, FOOD, TimeConfig, EDUCATION, SPORTS, NEWS and ANIMALS follow in a fixed
            ' sequence. A throw in any one of them leaves every screen written after it, down to
            ' CreatePic18, with its previous layout.
            BIBLE.Panel1.BackgroundImageLayout = ImageLayout.Stretch
            BIBLE.Panel2.BackgroundImageLayout = ImageLayout.Stretch
            BIBLE.Panel3.BackgroundImageLayout = ImageLayout.Stretch
            BIBLE.Panel4.BackgroundImageLayout = ImageLayout.Stretch


            FOOD.Panel1.BackgroundImageLayout = ImageLayout.Stretch
            FOOD.Panel2.BackgroundImageLayout = ImageLayout.Stretch
            FOOD.Panel3.BackgroundImageLayout = ImageLayout.Stretch
            FOOD.Panel4.BackgroundImageLayout = ImageLayout.Stretch

            TimeConfig.Panel1.BackgroundImageLayout = ImageLayout.Stretch
            TimeConfig.Panel2.BackgroundImageLayout = ImageLayout.Stretch
            TimeConfig.Panel3.BackgroundImageLayout = ImageLayout.Stretch
            TimeConfig.Panel4.BackgroundImageLayout = ImageLayout.Stretch


            EDUCATION.Panel1.BackgroundImageLayout = ImageLayout.Stretch
            EDUCATION.Panel2.BackgroundImageLayout = ImageLayout.Stretch
            EDUCATION.Panel3.BackgroundImageLayout = ImageLayout.Stretch
            EDUCATION.Panel4.BackgroundImageLayout = ImageLayout.Stretch

            SPORTS.Panel1.BackgroundImageLayout = ImageLayout.Stretch
            SPORTS.Panel2.BackgroundImageLayout = ImageLayout.Stretch
            SPORTS.Panel3.BackgroundImageLayout = ImageLayout.Stretch
            SPORTS.Panel4.BackgroundImageLayout = ImageLayout.Stretch


            NEWS.Panel1.BackgroundImageLayout = ImageLayout.Stretch
            NEWS.Panel2.BackgroundImageLayout = ImageLayout.Stretch
            NEWS.Panel3.BackgroundImageLayout = ImageLayout.Stretch
            NEWS.Panel4.BackgroundImageLayout = ImageLayout.Stretch

            ANIMALS.Panel1.BackgroundImageLayout = ImageLayout.Stretch
            ANIMALS.Panel2.BackgroundImageLayout = ImageLayout.Stretch
            ANIMALS.Panel3.BackgroundImageLayout = ImageLayout.Stretch
            ANIMALS.Panel4.BackgroundImageLayout = ImageLayout.Stretch

            ' The player screens REVERSEPLAYER, FOWARDPLAYER, STOPLAYER and PLAY are set one after
            ' another. The code reaches each screen by exactly the name written here, so renaming
            ' a screen means changing its four lines in this handler.
            REVERSEPLAYER.Panel1.BackgroundImageLayout = ImageLayout.Stretch
            REVERSEPLAYER.Panel2.BackgroundImageLayout = ImageLayout.Stretch
            REVERSEPLAYER.Panel3.BackgroundImageLayout = ImageLayout.Stretch
            REVERSEPLAYER.Panel4.BackgroundImageLayout = ImageLayout.Stretch

            FOWARDPLAYER.Panel1.BackgroundImageLayout = ImageLayout.Stretch
            FOWARDPLAYER.Panel2.BackgroundImageLayout = ImageLayout.Stretch
            FOWARDPLAYER.Panel3.BackgroundImageLayout = ImageLayout.Stretch
            FOWARDPLAYER.Panel4.BackgroundImageLayout = ImageLayout.Stretch

            STOPLAYER.Panel1.BackgroundImageLayout = ImageLayout.Stretch
            STOPLAYER.Panel2.BackgroundImageLayout = ImageLayout.Stretch
            STOPLAYER.Panel3.BackgroundImageLayout = ImageLayout.Stretch
            STOPLAYER.Panel4.BackgroundImageLayout = ImageLayout.Stretch

            PLAY.Panel1.BackgroundImageLayout = ImageLayout.Stretch
            PLAY.Panel2.BackgroundImageLayout = ImageLayout.Stretch
            PLAY.Panel3.BackgroundImageLayout = ImageLayout.Stretch
            PLAY.Panel4.BackgroundImageLayout = ImageLayout.Stretch

            ' PelneliaRunner receives the same four writes as every other screen. This handler
            ' treats it no differently from the decorative screens around it.
            PelneliaRunner.Panel1.BackgroundImageLayout = ImageLayout.Stretch
            PelneliaRunner.Panel2.BackgroundImageLayout = ImageLayout.Stretch
            PelneliaRunner.Panel3.BackgroundImageLayout = ImageLayout.Stretch
            PelneliaRunner.Panel4.BackgroundImageLayout = ImageLayout.Stretch

            SocialMedias.Panel1.BackgroundImageLayout = ImageLayout.Stretch
            SocialMedias.Panel2.BackgroundImageLayout = ImageLayout.Stretch
            SocialMedias.Panel3.BackgroundImageLayout = ImageLayout.Stretch
            SocialMedias.Panel4.BackgroundImageLayout = ImageLayout.Stretch


            VoiceWidget.Panel1.BackgroundImageLayout = ImageLayout.Stretch
            VoiceWidget.Panel2.BackgroundImageLayout = ImageLayout.Stretch
            VoiceWidget.Panel3.BackgroundImageLayout = ImageLayout.Stretch
            VoiceWidget.Panel4.BackgroundImageLayout = ImageLayout.Stretch

            ' MediaLinksLogo, AlronexLogo, LornerixLogo and FaceCMLogo are stretched too. Any
            ' image on their panels is scaled to fill each panel, which changes its proportions
            ' whenever the panel's shape differs from the image's.
            MediaLinksLogo.Panel1.BackgroundImageLayout = ImageLayout.Stretch
            MediaLinksLogo.Panel2.BackgroundImageLayout = ImageLayout.Stretch
            MediaLinksLogo.Panel3.BackgroundImageLayout = ImageLayout.Stretch
            MediaLinksLogo.Panel4.BackgroundImageLayout = ImageLayout.Stretch


            AlronexLogo.Panel1.BackgroundImageLayout = ImageLayout.Stretch
            AlronexLogo.Panel2.BackgroundImageLayout = ImageLayout.Stretch
            AlronexLogo.Panel3.BackgroundImageLayout = ImageLayout.Stretch
            AlronexLogo.Panel4.BackgroundImageLayout = ImageLayout.Stretch

            LornerixLogo.Panel1.BackgroundImageLayout = ImageLayout.Stretch
            LornerixLogo.Panel2.BackgroundImageLayout = ImageLayout.Stretch
            LornerixLogo.Panel3.BackgroundImageLayout = ImageLayout.Stretch
            LornerixLogo.Panel4.BackgroundImageLayout = ImageLayout.Stretch

            ' FaceCMLogo is the last named screen. The CreatePic writes after it run only if every
            ' assignment above finished without throwing.
            FaceCMLogo.Panel1.BackgroundImageLayout = ImageLayout.Stretch
            FaceCMLogo.Panel2.BackgroundImageLayout = ImageLayout.Stretch
            FaceCMLogo.Panel3.BackgroundImageLayout = ImageLayout.Stretch
            FaceCMLogo.Panel4.BackgroundImageLayout = ImageLayout.Stretch

            ' These screens are also set without a Visible check. Their order matters only in
            ' deciding which of them are skipped if an earlier assignment throws.
            CreatePic26.Panel1.BackgroundImageLayout = ImageLayout.Stretch
            ' Because this run counts downward from CreatePic26 to CreatePic18, a failure while
            ' writing CreatePic26 leaves CreatePic24 through CreatePic18 unchanged. A failure at
            ' CreatePic19 affects only CreatePic18.
            CreatePic26.Panel2.BackgroundImageLayout = ImageLayout.Stretch
            CreatePic26.Panel3.BackgroundImageLayout = ImageLayout.Stretch
            CreatePic26.Panel4.BackgroundImageLayout = ImageLayout.Stretch

            CreatePic24.Panel1.BackgroundImageLayout = ImageLayout.Stretch
            CreatePic24.Panel2.BackgroundImageLayout = ImageLayout.Stretch
            CreatePic24.Panel3.BackgroundImageLayout = ImageLayout.Stretch
            CreatePic24.Panel4.BackgroundImageLayout = ImageLayout.Stretch

            CreatePic23.Panel1.BackgroundImageLayout = ImageLayout.Stretch
            CreatePic23.Panel2.BackgroundImageLayout = ImageLayout.Stretch
            CreatePic23.Panel3.BackgroundImageLayout = ImageLayout.Stretch
            CreatePic23.Panel4.BackgroundImageLayout = ImageLayout.Stretch

            CreatePic22.Panel1.BackgroundImageLayout = ImageLayout.Stretch
            CreatePic22.Panel2.BackgroundImageLayout = ImageLayout.Stretch
            CreatePic22.Panel3.BackgroundImageLayout = ImageLayout.Stretch
            CreatePic22.Panel4.BackgroundImageLayout = ImageLayout.Stretch

            CreatePic21.Panel1.BackgroundImageLayout = ImageLayout.Stretch
            CreatePic21.Panel2.BackgroundImageLayout = ImageLayout.Stretch
            CreatePic21.Panel3.BackgroundImageLayout = ImageLayout.Stretch
            CreatePic21.Panel4.BackgroundImageLayout = ImageLayout.Stretch

            CreatePic20.Panel1.BackgroundImageLayout = ImageLayout.Stretch
            CreatePic20.Panel2.BackgroundImageLayout = ImageLayout.Stretch
            CreatePic20.Panel3.BackgroundImageLayout = ImageLayout.Stretch
            CreatePic20.Panel4.BackgroundImageLayout = ImageLayout.Stretch

            CreatePic19.Panel1.BackgroundImageLayout = ImageLayout.Stretch
            CreatePic19.Panel2.BackgroundImageLayout = ImageLayout.Stretch
            CreatePic19.Panel3.BackgroundImageLayout = ImageLayout.Stretch
            CreatePic19.Panel4.BackgroundImageLayout = ImageLayout.Stretch

            CreatePic18.Panel1.BackgroundImageLayout = ImageLayout.Stretch
            CreatePic18.Panel2.BackgroundImageLayout = ImageLayout.Stretch
            CreatePic18.Panel3.BackgroundImageLayout = ImageLayout.Stretch
            ' This is the last write. When it completes, the Catch is skipped and the handler
            ' returns. By then every unconditional screen is set to Stretch, as is every
            ' first-group screen that was visible at the moment of the click.
            CreatePic18.Panel4.BackgroundImageLayout = ImageLayout.Stretch


        Catch ex As Exception

        End Try
    End Sub

#End Region
#End Region


End Class

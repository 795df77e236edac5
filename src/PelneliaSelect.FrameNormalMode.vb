' Gives one click a single action that strips the borders from the four panels of a long, fixed
' list of other windows. The handler reaches each window directly by name and writes
' BorderStyle.None to its Panel1 through Panel4. It does this first for a group it only touches
' while shown, then for a group it touches unconditionally. The handler keeps no state of its own.
' What a click changes depends only on which windows are visible at that moment and on how far the
' pass gets before any exception ends it.
Partial Public Class PelneliaSelect
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Removes the border from all four panels of every display window in one click. Each target
    ''' must expose Panel1 through Panel4. Setting BorderStyle.None again changes nothing, so
    ''' repeated clicks have no further effect. A new window needs its own four lines in the
    ''' matching group below.
    ''' </summary>
    Private Sub BorderStyleNone_Click(sender As System.Object, e As System.EventArgs) Handles BorderStyleNone.Click
        ' Every assignment sits in one Try, so the first exception ends the whole pass and nothing
        ' is reported. Windows earlier in the list keep the new style, and every later one keeps
        ' its border. The order of the blocks therefore decides which windows are finished when
        ' something throws.
        Try
            ' The 17 windows in this first group are only changed while Visible is True. A hidden
            ' one keeps its current borders until this is clicked again while it is shown. At most
            ' 17 × 4 = 68 panels change in this group.
            If CreatePic1.Visible = True Then
                ' Within one window the panels change in the order Panel1 to Panel4. An exception
                ' on, say, Panel3 leaves that window half done: Panel1 and Panel2 lose their
                ' borders, Panel3 and Panel4 keep theirs, and every window after it stays
                ' untouched.
                CreatePic1.Panel1.BorderStyle = BorderStyle.None
                CreatePic1.Panel2.BorderStyle = BorderStyle.None
                CreatePic1.Panel3.BorderStyle = BorderStyle.None
                CreatePic1.Panel4.BorderStyle = BorderStyle.None
            End If

            ' Visible is read once per window, at the moment of the click. Worked example: if
            ' CreatePic3 and CreatePic12 are the only hidden windows in this group, 15 × 4 = 60
            ' panels change here. With the 112 unconditioned assignments further down, the pass
            ' then makes 172.
            If CreatePic2.Visible = True Then
                CreatePic2.Panel1.BorderStyle = BorderStyle.None
                CreatePic2.Panel2.BorderStyle = BorderStyle.None
                CreatePic2.Panel3.BorderStyle = BorderStyle.None
                CreatePic2.Panel4.BorderStyle = BorderStyle.None
            End If

            If CreatePic3.Visible = True Then
                CreatePic3.Panel1.BorderStyle = BorderStyle.None
                CreatePic3.Panel2.BorderStyle = BorderStyle.None
                CreatePic3.Panel3.BorderStyle = BorderStyle.None
                CreatePic3.Panel4.BorderStyle = BorderStyle.None
            End If

            If CreatePic4.Visible = True Then
                CreatePic4.Panel1.BorderStyle = BorderStyle.None
                CreatePic4.Panel2.BorderStyle = BorderStyle.None
                CreatePic4.Panel3.BorderStyle = BorderStyle.None
                CreatePic4.Panel4.BorderStyle = BorderStyle.None
            End If

            If CreatePic5.Visible = True Then
                CreatePic5.Panel1.BorderStyle = BorderStyle.None
                CreatePic5.Panel2.BorderStyle = BorderStyle.None
                CreatePic5.Panel3.BorderStyle = BorderStyle.None
                CreatePic5.Panel4.BorderStyle = BorderStyle.None
            End If

            ' Each If guards only its own four lines, so a hidden window does not stop the windows
            ' after it from being processed; only an exception does that.
            If CreatePic6.Visible = True Then
                CreatePic6.Panel1.BorderStyle = BorderStyle.None
                CreatePic6.Panel2.BorderStyle = BorderStyle.None
                CreatePic6.Panel3.BorderStyle = BorderStyle.None
                CreatePic6.Panel4.BorderStyle = BorderStyle.None
            End If

            If CreatePic7.Visible = True Then
                CreatePic7.Panel1.BorderStyle = BorderStyle.None
                CreatePic7.Panel2.BorderStyle = BorderStyle.None
                CreatePic7.Panel3.BorderStyle = BorderStyle.None
                CreatePic7.Panel4.BorderStyle = BorderStyle.None
            End If

            If CreatePic8.Visible = True Then
                CreatePic8.Panel1.BorderStyle = BorderStyle.None
                CreatePic8.Panel2.BorderStyle = BorderStyle.None
                CreatePic8.Panel3.BorderStyle = BorderStyle.None
                CreatePic8.Panel4.BorderStyle = BorderStyle.None
            End If

            If CreatePic9.Visible = True Then
                CreatePic9.Panel1.BorderStyle = BorderStyle.None
                CreatePic9.Panel2.BorderStyle = BorderStyle.None
                CreatePic9.Panel3.BorderStyle = BorderStyle.None
                CreatePic9.Panel4.BorderStyle = BorderStyle.None
            End If

            ' PLAYLISTCOLOR follows the same visible-only rule as the numbered windows around it.
            If PLAYLISTCOLOR.Visible = True Then
                ' PLAYLISTCOLOR takes the slot between CreatePic9 and CreatePic11, and no
                ' CreatePic10 appears anywhere in this handler. The 17 checked windows are
                ' therefore 16 numbered ones plus this one.
                PLAYLISTCOLOR.Panel1.BorderStyle = BorderStyle.None
                PLAYLISTCOLOR.Panel2.BorderStyle = BorderStyle.None
                PLAYLISTCOLOR.Panel3.BorderStyle = BorderStyle.None
                PLAYLISTCOLOR.Panel4.BorderStyle = BorderStyle.None
            End If

            If CreatePic11.Visible = True Then
                CreatePic11.Panel1.BorderStyle = BorderStyle.None
                CreatePic11.Panel2.BorderStyle = BorderStyle.None
                CreatePic11.Panel3.BorderStyle = BorderStyle.None
                CreatePic11.Panel4.BorderStyle = BorderStyle.None
            End If

            If CreatePic12.Visible = True Then
                CreatePic12.Panel1.BorderStyle = BorderStyle.None
                CreatePic12.Panel2.BorderStyle = BorderStyle.None
                CreatePic12.Panel3.BorderStyle = BorderStyle.None
                CreatePic12.Panel4.BorderStyle = BorderStyle.None
            End If

            If CreatePic13.Visible = True Then
                CreatePic13.Panel1.BorderStyle = BorderStyle.None
                CreatePic13.Panel2.BorderStyle = BorderStyle.None
                CreatePic13.Panel3.BorderStyle = BorderStyle.None
                CreatePic13.Panel4.BorderStyle = BorderStyle.None
            End If

            ' A window added to this group needs the same If wrapper if it should keep its borders
            ' while hidden. Left unwrapped, it gets the unconditioned behaviour of the list below
            ' instead.
            If CreatePic14.Visible = True Then
                CreatePic14.Panel1.BorderStyle = BorderStyle.None
                CreatePic14.Panel2.BorderStyle = BorderStyle.None
                CreatePic14.Panel3.BorderStyle = BorderStyle.None
                CreatePic14.Panel4.BorderStyle = BorderStyle.None
            End If

            If CreatePic15.Visible = True Then
                CreatePic15.Panel1.BorderStyle = BorderStyle.None
                CreatePic15.Panel2.BorderStyle = BorderStyle.None
                CreatePic15.Panel3.BorderStyle = BorderStyle.None
                CreatePic15.Panel4.BorderStyle = BorderStyle.None
            End If

            If CreatePic16.Visible = True Then
                CreatePic16.Panel1.BorderStyle = BorderStyle.None
                CreatePic16.Panel2.BorderStyle = BorderStyle.None
                CreatePic16.Panel3.BorderStyle = BorderStyle.None
                CreatePic16.Panel4.BorderStyle = BorderStyle.None
            End If

            ' CreatePic17 closes the checked group. The numbered windows above 17 are handled
            ' further down without any Visible test, so showing or hiding them does not change
            ' what this click does to them.
            If CreatePic17.Visible = True Then
                CreatePic17.Panel1.BorderStyle = BorderStyle.None
                CreatePic17.Panel2.BorderStyle = BorderStyle.None
                CreatePic17.Panel3.BorderStyle = BorderStyle.None
                CreatePic17.Panel4.BorderStyle = BorderStyle.None
            End If

            ' From here on there is no Visible check. The 28 windows below always get all four
            ' panels set, whether they are shown or not. That is 28 × 4 = 112 assignments, so a
            ' pass with every checked window open makes 68 + 112 = 180. Any one of them that
            ' throws stops the rest of the list.
            Msg.Panel1.BorderStyle = BorderStyle.None
            ' Because nothing guards these lines, a hidden window here still has BorderStyle.None
            ' written into its panels, so it already shows no borders when it is next displayed.
            ' Msg comes first, so an exception on Msg leaves all 28 of these windows unchanged
            ' while the checked group above is already finished.
            Msg.Panel2.BorderStyle = BorderStyle.None
            Msg.Panel3.BorderStyle = BorderStyle.None
            Msg.Panel4.BorderStyle = BorderStyle.None
            ViewSelector.Panel1.BorderStyle = BorderStyle.None
            ViewSelector.Panel2.BorderStyle = BorderStyle.None
            ViewSelector.Panel3.BorderStyle = BorderStyle.None
            ViewSelector.Panel4.BorderStyle = BorderStyle.None
            BIBLE.Panel1.BorderStyle = BorderStyle.None
            BIBLE.Panel2.BorderStyle = BorderStyle.None
            BIBLE.Panel3.BorderStyle = BorderStyle.None
            BIBLE.Panel4.BorderStyle = BorderStyle.None
            FOOD.Panel1.BorderStyle = BorderStyle.None
            FOOD.Panel2.BorderStyle = BorderStyle.None
            FOOD.Panel3.BorderStyle = BorderStyle.None
            FOOD.Panel4.BorderStyle = BorderStyle.None
            TimeConfig.Panel1.BorderStyle = BorderStyle.None
            TimeConfig.Panel2.BorderStyle = BorderStyle.None
            TimeConfig.Panel3.BorderStyle = BorderStyle.None
            TimeConfig.Panel4.BorderStyle = BorderStyle.None
            EDUCATION.Panel1.BorderStyle = BorderStyle.None
            EDUCATION.Panel2.BorderStyle = BorderStyle.None
            EDUCATION.Panel3.BorderStyle = BorderStyle.None
            EDUCATION.Panel4.BorderStyle = BorderStyle.None
            SPORTS.Panel1.BorderStyle = BorderStyle.None
            SPORTS.Panel2.BorderStyle = BorderStyle.None
            SPORTS.Panel3.BorderStyle = BorderStyle.None
            SPORTS.Panel4.BorderStyle = BorderStyle.None
            NEWS.Panel1.BorderStyle = BorderStyle.None
            NEWS.Panel2.BorderStyle = BorderStyle.None
            NEWS.Panel3.BorderStyle = BorderStyle.None
            NEWS.Panel4.BorderStyle = BorderStyle.None
            ' Worked count: ANIMALS is the ninth window of this group, so 8 × 4 = 32 unconditioned
            ' assignments have already run when it is reached. If its Panel1 throws, the remaining
            ' 112 − 32 = 80 never happen.
            ANIMALS.Panel1.BorderStyle = BorderStyle.None
            ANIMALS.Panel2.BorderStyle = BorderStyle.None
            ANIMALS.Panel3.BorderStyle = BorderStyle.None
            ANIMALS.Panel4.BorderStyle = BorderStyle.None
            REVERSEPLAYER.Panel1.BorderStyle = BorderStyle.None
            REVERSEPLAYER.Panel2.BorderStyle = BorderStyle.None
            REVERSEPLAYER.Panel3.BorderStyle = BorderStyle.None
            REVERSEPLAYER.Panel4.BorderStyle = BorderStyle.None
            FOWARDPLAYER.Panel1.BorderStyle = BorderStyle.None
            FOWARDPLAYER.Panel2.BorderStyle = BorderStyle.None
            FOWARDPLAYER.Panel3.BorderStyle = BorderStyle.None
            FOWARDPLAYER.Panel4.BorderStyle = BorderStyle.None
            STOPLAYER.Panel1.BorderStyle = BorderStyle.None
            STOPLAYER.Panel2.BorderStyle = BorderStyle.None
            STOPLAYER.Panel3.BorderStyle = BorderStyle.None
            STOPLAYER.Panel4.BorderStyle = BorderStyle.None
            PLAY.Panel1.BorderStyle = BorderStyle.None
            PLAY.Panel2.BorderStyle = BorderStyle.None
            PLAY.Panel3.BorderStyle = BorderStyle.None
            PLAY.Panel4.BorderStyle = BorderStyle.None
            PelneliaRunner.Panel1.BorderStyle = BorderStyle.None
            PelneliaRunner.Panel2.BorderStyle = BorderStyle.None
            PelneliaRunner.Panel3.BorderStyle = BorderStyle.None
            PelneliaRunner.Panel4.BorderStyle = BorderStyle.None
            SocialMedias.Panel1.BorderStyle = BorderStyle.None
            SocialMedias.Panel2.BorderStyle = BorderStyle.None
            SocialMedias.Panel3.BorderStyle = BorderStyle.None
            SocialMedias.Panel4.BorderStyle = BorderStyle.None
            VoiceWidget.Panel1.BorderStyle = BorderStyle.None
            VoiceWidget.Panel2.BorderStyle = BorderStyle.None
            VoiceWidget.Panel3.BorderStyle = BorderStyle.None
            VoiceWidget.Panel4.BorderStyle = BorderStyle.None
            ' The four logo windows from here through FaceCMLogo finish the 20 named windows.
            ' Reaching CreatePic26 therefore means 20 × 4 = 80 of the 112 unconditioned
            ' assignments have run.
            MediaLinksLogo.Panel1.BorderStyle = BorderStyle.None
            MediaLinksLogo.Panel2.BorderStyle = BorderStyle.None
            MediaLinksLogo.Panel3.BorderStyle = BorderStyle.None
            MediaLinksLogo.Panel4.BorderStyle = BorderStyle.None
            AlronexLogo.Panel1.BorderStyle = BorderStyle.None
            AlronexLogo.Panel2.BorderStyle = BorderStyle.None
            AlronexLogo.Panel3.BorderStyle = BorderStyle.None
            AlronexLogo.Panel4.BorderStyle = BorderStyle.None
            LornerixLogo.Panel1.BorderStyle = BorderStyle.None
            LornerixLogo.Panel2.BorderStyle = BorderStyle.None
            LornerixLogo.Panel3.BorderStyle = BorderStyle.None
            LornerixLogo.Panel4.BorderStyle = BorderStyle.None
            FaceCMLogo.Panel1.BorderStyle = BorderStyle.None
            FaceCMLogo.Panel2.BorderStyle = BorderStyle.None
            FaceCMLogo.Panel3.BorderStyle = BorderStyle.None
            FaceCMLogo.Panel4.BorderStyle = BorderStyle.None
            ' These numbered windows run in descending order, 26 down to 18. If one of them
            ' throws, the lower-numbered ones after it keep their borders.
            CreatePic26.Panel1.BorderStyle = BorderStyle.None
            CreatePic26.Panel2.BorderStyle = BorderStyle.None
            CreatePic26.Panel3.BorderStyle = BorderStyle.None
            CreatePic26.Panel4.BorderStyle = BorderStyle.None
            ' CreatePic24 follows CreatePic26 directly, and CreatePic25 is not named in this
            ' handler. The descending run therefore covers 8 windows, or 8 × 4 = 32 assignments,
            ' which with the 80 above makes the 112.
            CreatePic24.Panel1.BorderStyle = BorderStyle.None
            CreatePic24.Panel2.BorderStyle = BorderStyle.None
            CreatePic24.Panel3.BorderStyle = BorderStyle.None
            CreatePic24.Panel4.BorderStyle = BorderStyle.None
            CreatePic23.Panel1.BorderStyle = BorderStyle.None
            CreatePic23.Panel2.BorderStyle = BorderStyle.None
            CreatePic23.Panel3.BorderStyle = BorderStyle.None
            CreatePic23.Panel4.BorderStyle = BorderStyle.None
            CreatePic22.Panel1.BorderStyle = BorderStyle.None
            CreatePic22.Panel2.BorderStyle = BorderStyle.None
            CreatePic22.Panel3.BorderStyle = BorderStyle.None
            CreatePic22.Panel4.BorderStyle = BorderStyle.None
            CreatePic21.Panel1.BorderStyle = BorderStyle.None
            CreatePic21.Panel2.BorderStyle = BorderStyle.None
            CreatePic21.Panel3.BorderStyle = BorderStyle.None
            CreatePic21.Panel4.BorderStyle = BorderStyle.None
            CreatePic20.Panel1.BorderStyle = BorderStyle.None
            CreatePic20.Panel2.BorderStyle = BorderStyle.None
            CreatePic20.Panel3.BorderStyle = BorderStyle.None
            CreatePic20.Panel4.BorderStyle = BorderStyle.None
            CreatePic19.Panel1.BorderStyle = BorderStyle.None
            CreatePic19.Panel2.BorderStyle = BorderStyle.None
            CreatePic19.Panel3.BorderStyle = BorderStyle.None
            CreatePic19.Panel4.BorderStyle = BorderStyle.None
            ' CreatePic18 is the last window in the pass. The handler returns the same way after
            ' finishing here as after an early exception caught by the empty Catch. The only sign
            ' of a partial pass is which panels still show borders.
            CreatePic18.Panel1.BorderStyle = BorderStyle.None
            CreatePic18.Panel2.BorderStyle = BorderStyle.None
            CreatePic18.Panel3.BorderStyle = BorderStyle.None
            CreatePic18.Panel4.BorderStyle = BorderStyle.None
        Catch ex As Exception

        End Try
    End Sub
End Class

' Responds to a click on BorderStyle2 by giving Panel1 to Panel4 of each widget on the form a
' FixedSingle border, walking the widgets in one fixed sequence. The widgets are form fields
' shared with the rest of the class. The handler writes only their panels' BorderStyle, and reads
' only each guarded slot's Visible flag and the panel references. The pass has two phases:
' CreatePic1 to CreatePic17 and PLAYLISTCOLOR are styled only when visible, then every later
' widget is styled unconditionally. No setup call is needed beyond the widgets existing, since a
' Nothing widget raises an exception that the single Catch swallows, which ends the pass at that
' point.
Partial Public Class PelneliaSelect
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clicking BorderStyle2 gives Panel1 to Panel4 of every listed widget the FixedSingle border.
    ''' Assigning the same style again leaves the result unchanged, so repeated clicks end in the
    ''' same state.
    ''' </summary>
    Private Sub BorderStyle2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BorderStyle2.Click

        ' All assignments share this one Try and the Catch discards the exception. If any widget
        ' throws, the handler stops at that widget. Widgets earlier in the list have already
        ' changed, and those after it keep their previous border. Moving a block therefore changes
        ' which widgets are updated when a failure occurs.
        Try
            ' Visible is read only at click time. A WinForms control also reports False when a
            ' parent is hidden, so a slot inside a hidden container is skipped as well. A skipped
            ' slot keeps its old border after it is shown, until this handler runs again.
            If CreatePic1.Visible = True Then
                ' Panel1 to Panel4 are written in this fixed order. If the third write threw,
                ' Panel1 and Panel2 would keep FixedSingle while Panel3 and Panel4 kept their old
                ' style, because the Catch ends the whole handler partway through a widget.
                CreatePic1.Panel1.BorderStyle = BorderStyle.FixedSingle
                CreatePic1.Panel2.BorderStyle = BorderStyle.FixedSingle
                CreatePic1.Panel3.BorderStyle = BorderStyle.FixedSingle
                ' Panel4 is the last write for a slot, and only after it completes does control
                ' move to the next slot's If.
                CreatePic1.Panel4.BorderStyle = BorderStyle.FixedSingle
            Else

            End If

            ' Each slot's check is independent of the others. With CreatePic1 hidden and
            ' CreatePic2 visible, the first block is skipped and this one still runs, so one
            ' hidden slot never stops later slots from being styled.
            If CreatePic2.Visible = True Then
                CreatePic2.Panel1.BorderStyle = BorderStyle.FixedSingle
                CreatePic2.Panel2.BorderStyle = BorderStyle.FixedSingle
                CreatePic2.Panel3.BorderStyle = BorderStyle.FixedSingle
                CreatePic2.Panel4.BorderStyle = BorderStyle.FixedSingle
            Else
            End If

            ' The empty Else branches have no effect. A hidden slot falls through to the next If
            ' with its four borders exactly as they were, whatever style they held.
            If CreatePic3.Visible = True Then
                CreatePic3.Panel1.BorderStyle = BorderStyle.FixedSingle
                CreatePic3.Panel2.BorderStyle = BorderStyle.FixedSingle
                CreatePic3.Panel3.BorderStyle = BorderStyle.FixedSingle
                CreatePic3.Panel4.BorderStyle = BorderStyle.FixedSingle
            Else

            End If

            ' As a worked case, with slots 1, 3 and 4 visible and slot 2 hidden, these first four
            ' blocks write twelve panel borders and leave the four panels of CreatePic2 untouched.
            If CreatePic4.Visible = True Then
                CreatePic4.Panel1.BorderStyle = BorderStyle.FixedSingle
                CreatePic4.Panel2.BorderStyle = BorderStyle.FixedSingle
                CreatePic4.Panel3.BorderStyle = BorderStyle.FixedSingle
                CreatePic4.Panel4.BorderStyle = BorderStyle.FixedSingle
            Else
            End If

            ' The handler only ever assigns FixedSingle and never assigns any other style. A
            ' border changed elsewhere therefore returns to FixedSingle only when this handler
            ' runs again while the slot is visible.
            If CreatePic5.Visible = True Then
                CreatePic5.Panel1.BorderStyle = BorderStyle.FixedSingle
                CreatePic5.Panel2.BorderStyle = BorderStyle.FixedSingle
                CreatePic5.Panel3.BorderStyle = BorderStyle.FixedSingle
                CreatePic5.Panel4.BorderStyle = BorderStyle.FixedSingle
            Else
            End If

            If CreatePic6.Visible = True Then
                CreatePic6.Panel1.BorderStyle = BorderStyle.FixedSingle
                CreatePic6.Panel2.BorderStyle = BorderStyle.FixedSingle
                CreatePic6.Panel3.BorderStyle = BorderStyle.FixedSingle
                CreatePic6.Panel4.BorderStyle = BorderStyle.FixedSingle
            Else
            End If

            If CreatePic7.Visible = True Then
                CreatePic7.Panel1.BorderStyle = BorderStyle.FixedSingle
                CreatePic7.Panel2.BorderStyle = BorderStyle.FixedSingle
                CreatePic7.Panel3.BorderStyle = BorderStyle.FixedSingle
                CreatePic7.Panel4.BorderStyle = BorderStyle.FixedSingle
            Else
            End If

            If CreatePic8.Visible = True Then
                CreatePic8.Panel1.BorderStyle = BorderStyle.FixedSingle
                CreatePic8.Panel2.BorderStyle = BorderStyle.FixedSingle
                CreatePic8.Panel3.BorderStyle = BorderStyle.FixedSingle
                CreatePic8.Panel4.BorderStyle = BorderStyle.FixedSingle
            Else

            End If

            If CreatePic9.Visible = True Then
                CreatePic9.Panel1.BorderStyle = BorderStyle.FixedSingle
                CreatePic9.Panel2.BorderStyle = BorderStyle.FixedSingle
                CreatePic9.Panel3.BorderStyle = BorderStyle.FixedSingle
                CreatePic9.Panel4.BorderStyle = BorderStyle.FixedSingle
            Else

            End If

            ' PLAYLISTCOLOR sits in the slot sequence and follows the same visible-only rule as
            ' the CreatePic slots around it.
            If PLAYLISTCOLOR.Visible = True Then
                ' PLAYLISTCOLOR is reached only if every guarded slot before it finished without
                ' an exception. Its four writes keep the same Panel1 to Panel4 order as the
                ' numbered slots.
                PLAYLISTCOLOR.Panel1.BorderStyle = BorderStyle.FixedSingle
                PLAYLISTCOLOR.Panel2.BorderStyle = BorderStyle.FixedSingle
                PLAYLISTCOLOR.Panel3.BorderStyle = BorderStyle.FixedSingle
                PLAYLISTCOLOR.Panel4.BorderStyle = BorderStyle.FixedSingle
            Else

            End If

            ' The visible-only rule continues through CreatePic17. Only the widgets from here up
            ' to that point are guarded.
            If CreatePic11.Visible = True Then
                ' There are seventeen guarded widgets in all: CreatePic1 to CreatePic9,
                ' PLAYLISTCOLOR and CreatePic11 to CreatePic17. One click therefore writes between
                ' 0 and 68 borders in this phase: 0 when all are hidden and 17 times 4 when all
                ' are visible.
                CreatePic11.Panel1.BorderStyle = BorderStyle.FixedSingle
                CreatePic11.Panel2.BorderStyle = BorderStyle.FixedSingle
                CreatePic11.Panel3.BorderStyle = BorderStyle.FixedSingle
                CreatePic11.Panel4.BorderStyle = BorderStyle.FixedSingle
            Else

            End If

            If CreatePic12.Visible = True Then
                CreatePic12.Panel1.BorderStyle = BorderStyle.FixedSingle
                CreatePic12.Panel2.BorderStyle = BorderStyle.FixedSingle
                CreatePic12.Panel3.BorderStyle = BorderStyle.FixedSingle
                CreatePic12.Panel4.BorderStyle = BorderStyle.FixedSingle

            Else
            End If

            ' Visible is read at the moment control reaches this slot. A slot that becomes visible
            ' after a click keeps whatever border it had then until BorderStyle2 is clicked again.
            If CreatePic13.Visible = True Then
                CreatePic13.Panel1.BorderStyle = BorderStyle.FixedSingle
                CreatePic13.Panel2.BorderStyle = BorderStyle.FixedSingle
                CreatePic13.Panel3.BorderStyle = BorderStyle.FixedSingle
                CreatePic13.Panel4.BorderStyle = BorderStyle.FixedSingle
            Else

            End If

            If CreatePic14.Visible = True Then
                CreatePic14.Panel1.BorderStyle = BorderStyle.FixedSingle
                CreatePic14.Panel2.BorderStyle = BorderStyle.FixedSingle
                CreatePic14.Panel3.BorderStyle = BorderStyle.FixedSingle
                CreatePic14.Panel4.BorderStyle = BorderStyle.FixedSingle
            Else

            End If

            If CreatePic15.Visible = True Then
                CreatePic15.Panel1.BorderStyle = BorderStyle.FixedSingle
                CreatePic15.Panel2.BorderStyle = BorderStyle.FixedSingle
                CreatePic15.Panel3.BorderStyle = BorderStyle.FixedSingle
                CreatePic15.Panel4.BorderStyle = BorderStyle.FixedSingle
            Else

            End If


            If CreatePic16.Visible = True Then
                CreatePic16.Panel1.BorderStyle = BorderStyle.FixedSingle
                CreatePic16.Panel2.BorderStyle = BorderStyle.FixedSingle
                CreatePic16.Panel3.BorderStyle = BorderStyle.FixedSingle
                CreatePic16.Panel4.BorderStyle = BorderStyle.FixedSingle
            Else

            End If

            ' CreatePic17 closes the guarded phase. Any block placed after this one without an If
            ' is styled even while hidden, like the group that follows.
            If CreatePic17.Visible = True Then
                CreatePic17.Panel1.BorderStyle = BorderStyle.FixedSingle
                CreatePic17.Panel2.BorderStyle = BorderStyle.FixedSingle
                CreatePic17.Panel3.BorderStyle = BorderStyle.FixedSingle
                CreatePic17.Panel4.BorderStyle = BorderStyle.FixedSingle
            Else

            End If

            ' From here on, each widget is styled whether it is visible or not. Hidden widgets in
            ' this group therefore already carry the border when they are shown later.
            Msg.Panel1.BorderStyle = BorderStyle.FixedSingle
            ' The unguarded phase is reached only if no guarded block threw. A failure in any of
            ' the seventeen blocks above leaves Msg and every widget after it unchanged.
            Msg.Panel2.BorderStyle = BorderStyle.FixedSingle
            Msg.Panel3.BorderStyle = BorderStyle.FixedSingle
            Msg.Panel4.BorderStyle = BorderStyle.FixedSingle

            ' Widgets in this phase have no branch around their writes. The number of borders
            ' written here is four times the number of widgets reached before any exception.
            ViewSelector.Panel1.BorderStyle = BorderStyle.FixedSingle
            ViewSelector.Panel2.BorderStyle = BorderStyle.FixedSingle
            ViewSelector.Panel3.BorderStyle = BorderStyle.FixedSingle
            ViewSelector.Panel4.BorderStyle = BorderStyle.FixedSingle

            BIBLE.Panel1.BorderStyle = BorderStyle.FixedSingle
            BIBLE.Panel2.BorderStyle = BorderStyle.FixedSingle
            BIBLE.Panel3.BorderStyle = BorderStyle.FixedSingle
            BIBLE.Panel4.BorderStyle = BorderStyle.FixedSingle

            ' Order matters here only when a write fails. If FOOD threw at Panel1, Msg,
            ' ViewSelector and BIBLE would already be framed, while TimeConfig and everything
            ' after it would keep their old borders.
            FOOD.Panel1.BorderStyle = BorderStyle.FixedSingle
            FOOD.Panel2.BorderStyle = BorderStyle.FixedSingle
            FOOD.Panel3.BorderStyle = BorderStyle.FixedSingle
            FOOD.Panel4.BorderStyle = BorderStyle.FixedSingle

            TimeConfig.Panel1.BorderStyle = BorderStyle.FixedSingle
            TimeConfig.Panel2.BorderStyle = BorderStyle.FixedSingle
            TimeConfig.Panel3.BorderStyle = BorderStyle.FixedSingle
            TimeConfig.Panel4.BorderStyle = BorderStyle.FixedSingle

            EDUCATION.Panel1.BorderStyle = BorderStyle.FixedSingle
            EDUCATION.Panel2.BorderStyle = BorderStyle.FixedSingle
            EDUCATION.Panel3.BorderStyle = BorderStyle.FixedSingle
            EDUCATION.Panel4.BorderStyle = BorderStyle.FixedSingle

            SPORTS.Panel1.BorderStyle = BorderStyle.FixedSingle
            SPORTS.Panel2.BorderStyle = BorderStyle.FixedSingle
            SPORTS.Panel3.BorderStyle = BorderStyle.FixedSingle
            SPORTS.Panel4.BorderStyle = BorderStyle.FixedSingle

            ' None of these blocks reads another widget's state. Swapping two of them changes
            ' nothing on a successful pass, only which widget is left unstyled when a write
            ' throws.
            NEWS.Panel1.BorderStyle = BorderStyle.FixedSingle
            NEWS.Panel2.BorderStyle = BorderStyle.FixedSingle
            NEWS.Panel3.BorderStyle = BorderStyle.FixedSingle
            NEWS.Panel4.BorderStyle = BorderStyle.FixedSingle

            ANIMALS.Panel1.BorderStyle = BorderStyle.FixedSingle
            ANIMALS.Panel2.BorderStyle = BorderStyle.FixedSingle
            ANIMALS.Panel3.BorderStyle = BorderStyle.FixedSingle
            ANIMALS.Panel4.BorderStyle = BorderStyle.FixedSingle

            ' The player buttons, logos and other widgets below use the same four-panel layout.
            ' Each needs all four panels set, or the frame will show on some sides only.
            REVERSEPLAYER.Panel1.BorderStyle = BorderStyle.FixedSingle
            REVERSEPLAYER.Panel2.BorderStyle = BorderStyle.FixedSingle
            REVERSEPLAYER.Panel3.BorderStyle = BorderStyle.FixedSingle
            REVERSEPLAYER.Panel4.BorderStyle = BorderStyle.FixedSingle

            ' Each write assigns the same constant, so a second click produces the same borders as
            ' the first and only repeats the assignments.
            FOWARDPLAYER.Panel1.BorderStyle = BorderStyle.FixedSingle
            FOWARDPLAYER.Panel2.BorderStyle = BorderStyle.FixedSingle
            FOWARDPLAYER.Panel3.BorderStyle = BorderStyle.FixedSingle
            FOWARDPLAYER.Panel4.BorderStyle = BorderStyle.FixedSingle

            STOPLAYER.Panel1.BorderStyle = BorderStyle.FixedSingle
            STOPLAYER.Panel2.BorderStyle = BorderStyle.FixedSingle
            STOPLAYER.Panel3.BorderStyle = BorderStyle.FixedSingle
            STOPLAYER.Panel4.BorderStyle = BorderStyle.FixedSingle

            PLAY.Panel1.BorderStyle = BorderStyle.FixedSingle
            PLAY.Panel2.BorderStyle = BorderStyle.FixedSingle
            PLAY.Panel3.BorderStyle = BorderStyle.FixedSingle
            PLAY.Panel4.BorderStyle = BorderStyle.FixedSingle

            ' This phase never reads Visible. A widget here that sits inside a hidden container
            ' still receives all four writes, unlike a guarded slot in the same position.
            PelneliaRunner.Panel1.BorderStyle = BorderStyle.FixedSingle
            PelneliaRunner.Panel2.BorderStyle = BorderStyle.FixedSingle
            PelneliaRunner.Panel3.BorderStyle = BorderStyle.FixedSingle
            PelneliaRunner.Panel4.BorderStyle = BorderStyle.FixedSingle


            ' The widgets from here through the logo blocks follow the same pattern as the player
            ' buttons: four unconditional writes each, run in the order listed.
            SocialMedias.Panel1.BorderStyle = BorderStyle.FixedSingle
            SocialMedias.Panel2.BorderStyle = BorderStyle.FixedSingle
            SocialMedias.Panel3.BorderStyle = BorderStyle.FixedSingle
            SocialMedias.Panel4.BorderStyle = BorderStyle.FixedSingle


            VoiceWidget.Panel1.BorderStyle = BorderStyle.FixedSingle
            VoiceWidget.Panel2.BorderStyle = BorderStyle.FixedSingle
            VoiceWidget.Panel3.BorderStyle = BorderStyle.FixedSingle
            VoiceWidget.Panel4.BorderStyle = BorderStyle.FixedSingle


            MediaLinksLogo.Panel1.BorderStyle = BorderStyle.FixedSingle
            MediaLinksLogo.Panel2.BorderStyle = BorderStyle.FixedSingle
            MediaLinksLogo.Panel3.BorderStyle = BorderStyle.FixedSingle
            MediaLinksLogo.Panel4.BorderStyle = BorderStyle.FixedSingle


            AlronexLogo.Panel1.BorderStyle = BorderStyle.FixedSingle
            AlronexLogo.Panel2.BorderStyle = BorderStyle.FixedSingle
            AlronexLogo.Panel3.BorderStyle = BorderStyle.FixedSingle
            AlronexLogo.Panel4.BorderStyle = BorderStyle.FixedSingle


            ' Like the other blocks in this phase, this one runs only if every earlier write
            ' succeeded, because all the assignments share one Try.
            LornerixLogo.Panel1.BorderStyle = BorderStyle.FixedSingle
            LornerixLogo.Panel2.BorderStyle = BorderStyle.FixedSingle
            LornerixLogo.Panel3.BorderStyle = BorderStyle.FixedSingle
            LornerixLogo.Panel4.BorderStyle = BorderStyle.FixedSingle


            FaceCMLogo.Panel1.BorderStyle = BorderStyle.FixedSingle
            FaceCMLogo.Panel2.BorderStyle = BorderStyle.FixedSingle
            FaceCMLogo.Panel3.BorderStyle = BorderStyle.FixedSingle
            FaceCMLogo.Panel4.BorderStyle = BorderStyle.FixedSingle


            ' These higher-numbered slots are styled in descending order. Unlike CreatePic1 to
            ' CreatePic17 above, they ignore Visible. Adding a Visible check here would leave
            ' hidden slots without the border until the next click.
            CreatePic26.Panel1.BorderStyle = BorderStyle.FixedSingle
            CreatePic26.Panel2.BorderStyle = BorderStyle.FixedSingle
            CreatePic26.Panel3.BorderStyle = BorderStyle.FixedSingle
            CreatePic26.Panel4.BorderStyle = BorderStyle.FixedSingle

            CreatePic24.Panel1.BorderStyle = BorderStyle.FixedSingle
            CreatePic24.Panel2.BorderStyle = BorderStyle.FixedSingle
            CreatePic24.Panel3.BorderStyle = BorderStyle.FixedSingle
            CreatePic24.Panel4.BorderStyle = BorderStyle.FixedSingle

            CreatePic23.Panel1.BorderStyle = BorderStyle.FixedSingle
            CreatePic23.Panel2.BorderStyle = BorderStyle.FixedSingle
            CreatePic23.Panel3.BorderStyle = BorderStyle.FixedSingle
            CreatePic23.Panel4.BorderStyle = BorderStyle.FixedSingle

            ' Because this group runs from higher to lower numbers, a failure here leaves the
            ' lower-numbered slots unstyled. If CreatePic22 threw, CreatePic26, CreatePic24 and
            ' CreatePic23 would be framed while CreatePic21 down to CreatePic18 kept their old
            ' border.
            CreatePic22.Panel1.BorderStyle = BorderStyle.FixedSingle
            CreatePic22.Panel2.BorderStyle = BorderStyle.FixedSingle
            CreatePic22.Panel3.BorderStyle = BorderStyle.FixedSingle
            CreatePic22.Panel4.BorderStyle = BorderStyle.FixedSingle

            CreatePic21.Panel1.BorderStyle = BorderStyle.FixedSingle
            CreatePic21.Panel2.BorderStyle = BorderStyle.FixedSingle
            CreatePic21.Panel3.BorderStyle = BorderStyle.FixedSingle
            CreatePic21.Panel4.BorderStyle = BorderStyle.FixedSingle

            CreatePic20.Panel1.BorderStyle = BorderStyle.FixedSingle
            CreatePic20.Panel2.BorderStyle = BorderStyle.FixedSingle
            CreatePic20.Panel3.BorderStyle = BorderStyle.FixedSingle
            CreatePic20.Panel4.BorderStyle = BorderStyle.FixedSingle

            CreatePic19.Panel1.BorderStyle = BorderStyle.FixedSingle
            CreatePic19.Panel2.BorderStyle = BorderStyle.FixedSingle
            CreatePic19.Panel3.BorderStyle = BorderStyle.FixedSingle
            CreatePic19.Panel4.BorderStyle = BorderStyle.FixedSingle

            ' CreatePic18 is the final widget in the pass. Only when its Panel4 assignment
            ' completes has every listed widget been reached. Control then leaves the Try
            ' normally, and the handler returns nothing and records nothing.
            CreatePic18.Panel1.BorderStyle = BorderStyle.FixedSingle
            CreatePic18.Panel2.BorderStyle = BorderStyle.FixedSingle
            CreatePic18.Panel3.BorderStyle = BorderStyle.FixedSingle
            CreatePic18.Panel4.BorderStyle = BorderStyle.FixedSingle

        Catch ex As Exception

        End Try

    End Sub
End Class

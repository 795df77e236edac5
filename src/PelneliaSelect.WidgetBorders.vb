' Toggles a frame of four border strips on a fixed set of widget windows from one check box on
' this form. The only state involved is the check box and each strip's Visible and BackColor. No
' list of framed windows is kept, so each click rewrites every strip it names regardless of what
' the previous click did. Running either branch twice gives the same result as running it once.
' Windows not named in the handler keep their strips unchanged whatever the box shows.
Partial Public Class PelneliaSelect
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows or hides the four border strips, Panel1 to Panel4, on 37 widget windows. Both branches
    ''' walk the same windows in the same order. A widget added to one list must also be added to
    ''' the other, or its borders get stuck on or off.
    ''' </summary>
    Private Sub ActivateWidgetsBords_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ActivateWidgetsBords.CheckedChanged
        ' Any exception from the hide branch ends up here silently. Windows after the failing line
        ' are left as they were, so the layout can end up partly shown and partly hidden.
        Try

            ' This compares CheckState rather than Checked, so Indeterminate, if the box is ever
            ' given it, falls to the hide branch.
            If ActivateWidgetsBords.CheckState = CheckState.Checked Then


                ' An exception in the show branch is caught here rather than by the outer handler.
                ' Either way the remaining windows are skipped and nothing is reported.
                Try

                    ' Each line changes only a strip, not the window that holds it. A strip set
                    ' visible inside a window that is not currently shown stays flagged as visible
                    ' and appears once that window is shown.
                    CreatePic1.Panel1.Visible = True
                    CreatePic1.Panel2.Visible = True
                    CreatePic1.Panel3.Visible = True
                    ' The four strips are set one at a time, so between these lines a window has
                    ' some strips on and others off. Only the end of the four-line block leaves
                    ' all four in step.
                    CreatePic1.Panel4.Visible = True


                    ' Only CreatePic1 and CreatePic4 get a colour in this handler; every other
                    ' window's strips keep whatever colour they already have. The hide branch
                    ' never resets these colours, so Indigo and LemonChiffon stay assigned after
                    ' unchecking and show again on the next check.
                    CreatePic1.Panel1.BackColor = Color.Indigo

                    CreatePic1.Panel2.BackColor = Color.Indigo

                    CreatePic1.Panel3.BackColor = Color.Indigo

                    CreatePic1.Panel4.BackColor = Color.Indigo


                    ' CreatePic4 uses the same order as CreatePic1: strips shown first, then
                    ' coloured. If a line in CreatePic1's block fails, CreatePic4 is never reached
                    ' and keeps the visibility and colour it had before the click.
                    CreatePic4.Panel1.Visible = True
                    CreatePic4.Panel2.Visible = True
                    CreatePic4.Panel3.Visible = True
                    CreatePic4.Panel4.Visible = True

                    ' All four strips of CreatePic4 are given the same colour. If one assignment
                    ' is dropped, that strip keeps its previous colour and the frame shows mixed
                    ' colours.
                    CreatePic4.Panel1.BackColor = Color.LemonChiffon
                    CreatePic4.Panel2.BackColor = Color.LemonChiffon
                    CreatePic4.Panel3.BackColor = Color.LemonChiffon
                    CreatePic4.Panel4.BackColor = Color.LemonChiffon

                    ' From here on only Visible is changed, so each window's strips appear in the
                    ' colour already assigned to them elsewhere.
                    CreatePic5.Panel1.Visible = True
                    CreatePic5.Panel2.Visible = True
                    CreatePic5.Panel3.Visible = True
                    CreatePic5.Panel4.Visible = True

                    ' Worked example of a failure part way down the list: if CreatePic9.Panel2
                    ' threw here, CreatePic1, CreatePic4 and CreatePic5 would be fully framed.
                    ' CreatePic9 would show only Panel1, and the remaining 33 of the 37 windows
                    ' would keep their earlier state.
                    CreatePic9.Panel1.Visible = True
                    CreatePic9.Panel2.Visible = True
                    CreatePic9.Panel3.Visible = True
                    CreatePic9.Panel4.Visible = True

                    CreatePic11.Panel1.Visible = True
                    CreatePic11.Panel2.Visible = True
                    CreatePic11.Panel3.Visible = True
                    CreatePic11.Panel4.Visible = True

                    ' The CreatePic windows handled here are 1, 4, 5, 9, 11, 12, 14, 15 and 16,
                    ' and later 26 and 24 down to 18. Any CreatePic number outside those runs,
                    ' such as 2, 13 or 25, is not touched when the box changes.
                    CreatePic12.Panel1.Visible = True
                    CreatePic12.Panel2.Visible = True
                    CreatePic12.Panel3.Visible = True
                    CreatePic12.Panel4.Visible = True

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

                    ' Msg, ViewSelector and the named windows after them are treated exactly like
                    ' the CreatePic windows. They go through the same four strip names, so every
                    ' one of them has to expose Panel1 to Panel4 for this handler to compile.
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

                    ' The handler reads nothing from TimeConfig or any other window. Their
                    ' contents and current state play no part in the result, which depends only on
                    ' the check box.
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


                    ' The four player windows are framed in the order REVERSEPLAYER, FOWARDPLAYER,
                    ' STOPLAYER, PLAY. No block depends on another, so this order only decides how
                    ' far a failure gets before the rest is skipped.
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

                    ' None of the four logo windows is coloured here. Each shows whatever
                    ' BackColor its strips already hold, which may differ from Indigo or
                    ' LemonChiffon.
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


                    ' This last run counts down from CreatePic26 to CreatePic18 and skips 25. The
                    ' hide branch lists the same windows in the same descending order, so the two
                    ' lists can be compared block by block.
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
                    ' CreatePic18 is the final window in the show list. When this line completes,
                    ' all 148 strips named in this branch are visible and the inner Catch is not
                    ' entered.
                    CreatePic18.Panel4.Visible = True


                Catch ex As Exception


                End Try
            Else
                ' Hiding needs no colour step. The 148 assignments here, 37 windows times four
                ' strips, mirror the 148 Visible assignments in the show branch.
                CreatePic1.Panel1.Visible = False
                CreatePic1.Panel2.Visible = False
                CreatePic1.Panel3.Visible = False
                CreatePic1.Panel4.Visible = False

                ' Unchecking again when the frames are already hidden does no harm. Setting
                ' Visible to False on a hidden strip leaves it hidden, so this branch can run any
                ' number of times with the same outcome.
                CreatePic4.Panel1.Visible = False
                CreatePic4.Panel2.Visible = False
                CreatePic4.Panel3.Visible = False
                CreatePic4.Panel4.Visible = False

                CreatePic5.Panel1.Visible = False
                CreatePic5.Panel2.Visible = False
                CreatePic5.Panel3.Visible = False
                CreatePic5.Panel4.Visible = False

                CreatePic9.Panel1.Visible = False
                CreatePic9.Panel2.Visible = False
                CreatePic9.Panel3.Visible = False
                CreatePic9.Panel4.Visible = False

                CreatePic11.Panel1.Visible = False
                CreatePic11.Panel2.Visible = False
                CreatePic11.Panel3.Visible = False
                CreatePic11.Panel4.Visible = False

                CreatePic12.Panel1.Visible = False
                CreatePic12.Panel2.Visible = False
                CreatePic12.Panel3.Visible = False
                CreatePic12.Panel4.Visible = False

                CreatePic14.Panel1.Visible = False
                CreatePic14.Panel2.Visible = False
                CreatePic14.Panel3.Visible = False
                CreatePic14.Panel4.Visible = False

                CreatePic15.Panel1.Visible = False
                CreatePic15.Panel2.Visible = False
                CreatePic15.Panel3.Visible = False
                CreatePic15.Panel4.Visible = False

                CreatePic16.Panel1.Visible = False
                CreatePic16.Panel2.Visible = False
                CreatePic16.Panel3.Visible = False
                CreatePic16.Panel4.Visible = False
                ' Msg's block follows CreatePic16's with no gap but is still its own four-line
                ' group. Its place in the list only affects how far a failure gets, not the final
                ' state when every line succeeds.
                Msg.Panel1.Visible = False
                Msg.Panel2.Visible = False
                Msg.Panel3.Visible = False
                Msg.Panel4.Visible = False

                ViewSelector.Panel1.Visible = False
                ViewSelector.Panel2.Visible = False
                ViewSelector.Panel3.Visible = False
                ViewSelector.Panel4.Visible = False


                BIBLE.Panel1.Visible = False
                BIBLE.Panel2.Visible = False
                BIBLE.Panel3.Visible = False
                BIBLE.Panel4.Visible = False


                FOOD.Panel1.Visible = False
                FOOD.Panel2.Visible = False
                FOOD.Panel3.Visible = False
                FOOD.Panel4.Visible = False


                TimeConfig.Panel1.Visible = False
                TimeConfig.Panel2.Visible = False
                TimeConfig.Panel3.Visible = False
                TimeConfig.Panel4.Visible = False

                EDUCATION.Panel1.Visible = False
                EDUCATION.Panel2.Visible = False
                EDUCATION.Panel3.Visible = False
                EDUCATION.Panel4.Visible = False


                SPORTS.Panel1.Visible = False
                SPORTS.Panel2.Visible = False
                SPORTS.Panel3.Visible = False
                SPORTS.Panel4.Visible = False


                NEWS.Panel1.Visible = False
                NEWS.Panel2.Visible = False
                NEWS.Panel3.Visible = False
                NEWS.Panel4.Visible = False

                ANIMALS.Panel1.Visible = False
                ANIMALS.Panel2.Visible = False
                ANIMALS.Panel3.Visible = False
                ANIMALS.Panel4.Visible = False


                ' Worked example for this branch: if REVERSEPLAYER.Panel1 threw here, the 18
                ' windows listed before it would be hidden. The 19 windows from REVERSEPLAYER
                ' onward would keep their frames, because the outer Catch ends the handler.
                REVERSEPLAYER.Panel1.Visible = False
                REVERSEPLAYER.Panel2.Visible = False
                REVERSEPLAYER.Panel3.Visible = False
                REVERSEPLAYER.Panel4.Visible = False

                FOWARDPLAYER.Panel1.Visible = False
                FOWARDPLAYER.Panel2.Visible = False
                FOWARDPLAYER.Panel3.Visible = False
                FOWARDPLAYER.Panel4.Visible = False

                STOPLAYER.Panel1.Visible = False
                STOPLAYER.Panel2.Visible = False
                STOPLAYER.Panel3.Visible = False
                STOPLAYER.Panel4.Visible = False

                PLAY.Panel1.Visible = False
                PLAY.Panel2.Visible = False
                PLAY.Panel3.Visible = False
                PLAY.Panel4.Visible = False

                PelneliaRunner.Panel1.Visible = False
                PelneliaRunner.Panel2.Visible = False
                PelneliaRunner.Panel3.Visible = False
                PelneliaRunner.Panel4.Visible = False

                SocialMedias.Panel1.Visible = False
                SocialMedias.Panel2.Visible = False
                SocialMedias.Panel3.Visible = False
                SocialMedias.Panel4.Visible = False

                VoiceWidget.Panel1.Visible = False
                VoiceWidget.Panel2.Visible = False
                VoiceWidget.Panel3.Visible = False
                VoiceWidget.Panel4.Visible = False

                MediaLinksLogo.Panel1.Visible = False
                MediaLinksLogo.Panel2.Visible = False
                MediaLinksLogo.Panel3.Visible = False
                MediaLinksLogo.Panel4.Visible = False

                AlronexLogo.Panel1.Visible = False
                AlronexLogo.Panel2.Visible = False
                AlronexLogo.Panel3.Visible = False
                AlronexLogo.Panel4.Visible = False

                LornerixLogo.Panel1.Visible = False
                LornerixLogo.Panel2.Visible = False
                LornerixLogo.Panel3.Visible = False
                LornerixLogo.Panel4.Visible = False

                FaceCMLogo.Panel1.Visible = False
                FaceCMLogo.Panel2.Visible = False
                FaceCMLogo.Panel3.Visible = False
                FaceCMLogo.Panel4.Visible = False

                ' A window added to this descending run needs a matching four-line block at the
                ' same point in the show branch. Otherwise it can be shown but not hidden, or
                ' hidden but not shown.
                CreatePic26.Panel1.Visible = False
                CreatePic26.Panel2.Visible = False
                CreatePic26.Panel3.Visible = False
                CreatePic26.Panel4.Visible = False

                CreatePic24.Panel1.Visible = False
                CreatePic24.Panel2.Visible = False
                CreatePic24.Panel3.Visible = False
                CreatePic24.Panel4.Visible = False

                CreatePic23.Panel1.Visible = False
                CreatePic23.Panel2.Visible = False
                CreatePic23.Panel3.Visible = False
                CreatePic23.Panel4.Visible = False

                CreatePic22.Panel1.Visible = False
                CreatePic22.Panel2.Visible = False
                CreatePic22.Panel3.Visible = False
                CreatePic22.Panel4.Visible = False

                CreatePic21.Panel1.Visible = False
                CreatePic21.Panel2.Visible = False
                CreatePic21.Panel3.Visible = False
                CreatePic21.Panel4.Visible = False

                CreatePic20.Panel1.Visible = False
                CreatePic20.Panel2.Visible = False
                CreatePic20.Panel3.Visible = False
                CreatePic20.Panel4.Visible = False

                CreatePic19.Panel1.Visible = False
                CreatePic19.Panel2.Visible = False
                CreatePic19.Panel3.Visible = False
                CreatePic19.Panel4.Visible = False

                ' This is the final block. After it the If ends and control leaves the outer Try
                ' normally, with every listed strip hidden and no colour changed.
                CreatePic18.Panel1.Visible = False
                CreatePic18.Panel2.Visible = False
                CreatePic18.Panel3.Visible = False
                CreatePic18.Panel4.Visible = False
            End If


        Catch ex As Exception

        End Try
    End Sub
End Class

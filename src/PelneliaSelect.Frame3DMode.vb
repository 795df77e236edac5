' Switches the form's controls that expose Panel1 through Panel4 to a three-dimensional look by
' giving each of those four panels BorderStyle.Fixed3D. All the work sits in one Click handler
' wired by its Handles clause, so no other method has to call it and nothing is kept between
' clicks. Controls are handled in two passes that run in a fixed order: first a group that is
' restyled only while visible, then a group restyled whether visible or not. The whole sequence
' runs inside one Try whose Catch is empty, so a failure ends the pass where it happens and shows
' no message.
Partial Public Class PelneliaSelect
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when BorderStyle1 is clicked, through the Handles clause rather than an AddHandler
    ''' call, so renaming that control means editing this line too. Nothing is returned or stored;
    ''' the only result is the changed BorderStyle values. When all of the first group is visible,
    ''' 45 controls times 4 panels gives 180 assignments; when none of that group is visible, 28
    ''' times 4 gives 112.
    ''' </summary>
    Private Sub BorderStyle1_Click(sender As Object, e As EventArgs) Handles BorderStyle1.Click
        ' The Try covers every assignment, so the order below matters. If any reference throws,
        ' for example a panel that is Nothing, the assignments already made stay in place and
        ' everything after it is skipped. With an exception at FOOD.Panel3, the visible
        ' first-group controls, Msg, ViewSelector, BIBLE and two FOOD panels end up Fixed3D, while
        ' TimeConfig and every control below it keep their old style.
        Try
            ' Visible is read before each of the first seventeen controls is touched. In Windows
            ' Forms this property reports False when the control or any of its parents is hidden.
            ' A control whose own flag is True but whose container is hidden is therefore skipped
            ' as well.
            If CreatePic1.Visible Then
                CreatePic1.Panel1.BorderStyle = BorderStyle.Fixed3D
                CreatePic1.Panel2.BorderStyle = BorderStyle.Fixed3D
                CreatePic1.Panel3.BorderStyle = BorderStyle.Fixed3D
                CreatePic1.Panel4.BorderStyle = BorderStyle.Fixed3D
            End If
            ' A control skipped here is not updated later when it becomes visible. If CreatePic2
            ' is hidden at the click and shown afterward, its four panels keep whatever border
            ' they had until the button is clicked again.
            If CreatePic2.Visible Then
                CreatePic2.Panel1.BorderStyle = BorderStyle.Fixed3D
                CreatePic2.Panel2.BorderStyle = BorderStyle.Fixed3D
                CreatePic2.Panel3.BorderStyle = BorderStyle.Fixed3D
                CreatePic2.Panel4.BorderStyle = BorderStyle.Fixed3D
            End If
            If CreatePic3.Visible Then
                CreatePic3.Panel1.BorderStyle = BorderStyle.Fixed3D
                CreatePic3.Panel2.BorderStyle = BorderStyle.Fixed3D
                CreatePic3.Panel3.BorderStyle = BorderStyle.Fixed3D
                CreatePic3.Panel4.BorderStyle = BorderStyle.Fixed3D
            End If
            If CreatePic4.Visible Then
                CreatePic4.Panel1.BorderStyle = BorderStyle.Fixed3D
                CreatePic4.Panel2.BorderStyle = BorderStyle.Fixed3D
                CreatePic4.Panel3.BorderStyle = BorderStyle.Fixed3D
                CreatePic4.Panel4.BorderStyle = BorderStyle.Fixed3D
            End If
            If CreatePic5.Visible Then
                CreatePic5.Panel1.BorderStyle = BorderStyle.Fixed3D
                CreatePic5.Panel2.BorderStyle = BorderStyle.Fixed3D
                CreatePic5.Panel3.BorderStyle = BorderStyle.Fixed3D
                CreatePic5.Panel4.BorderStyle = BorderStyle.Fixed3D
            End If
            If CreatePic6.Visible Then
                CreatePic6.Panel1.BorderStyle = BorderStyle.Fixed3D
                CreatePic6.Panel2.BorderStyle = BorderStyle.Fixed3D
                CreatePic6.Panel3.BorderStyle = BorderStyle.Fixed3D
                CreatePic6.Panel4.BorderStyle = BorderStyle.Fixed3D
            End If
            If CreatePic7.Visible Then
                CreatePic7.Panel1.BorderStyle = BorderStyle.Fixed3D
                CreatePic7.Panel2.BorderStyle = BorderStyle.Fixed3D
                CreatePic7.Panel3.BorderStyle = BorderStyle.Fixed3D
                CreatePic7.Panel4.BorderStyle = BorderStyle.Fixed3D
            End If
            If CreatePic8.Visible Then
                CreatePic8.Panel1.BorderStyle = BorderStyle.Fixed3D
                CreatePic8.Panel2.BorderStyle = BorderStyle.Fixed3D
                CreatePic8.Panel3.BorderStyle = BorderStyle.Fixed3D
                CreatePic8.Panel4.BorderStyle = BorderStyle.Fixed3D
            End If
            If CreatePic9.Visible Then
                CreatePic9.Panel1.BorderStyle = BorderStyle.Fixed3D
                CreatePic9.Panel2.BorderStyle = BorderStyle.Fixed3D
                CreatePic9.Panel3.BorderStyle = BorderStyle.Fixed3D
                CreatePic9.Panel4.BorderStyle = BorderStyle.Fixed3D
            End If
            ' PLAYLISTCOLOR sits between CreatePic9 and CreatePic11 and follows the same
            ' visibility rule, so it too must expose Panel1 through Panel4 for this block to
            ' compile.
            If PLAYLISTCOLOR.Visible Then
                PLAYLISTCOLOR.Panel1.BorderStyle = BorderStyle.Fixed3D
                PLAYLISTCOLOR.Panel2.BorderStyle = BorderStyle.Fixed3D
                PLAYLISTCOLOR.Panel3.BorderStyle = BorderStyle.Fixed3D
                PLAYLISTCOLOR.Panel4.BorderStyle = BorderStyle.Fixed3D
            End If
            If CreatePic11.Visible Then
                CreatePic11.Panel1.BorderStyle = BorderStyle.Fixed3D
                CreatePic11.Panel2.BorderStyle = BorderStyle.Fixed3D
                CreatePic11.Panel3.BorderStyle = BorderStyle.Fixed3D
                CreatePic11.Panel4.BorderStyle = BorderStyle.Fixed3D
            End If
            If CreatePic12.Visible Then
                CreatePic12.Panel1.BorderStyle = BorderStyle.Fixed3D
                CreatePic12.Panel2.BorderStyle = BorderStyle.Fixed3D
                CreatePic12.Panel3.BorderStyle = BorderStyle.Fixed3D
                CreatePic12.Panel4.BorderStyle = BorderStyle.Fixed3D
            End If
            If CreatePic13.Visible Then
                CreatePic13.Panel1.BorderStyle = BorderStyle.Fixed3D
                CreatePic13.Panel2.BorderStyle = BorderStyle.Fixed3D
                CreatePic13.Panel3.BorderStyle = BorderStyle.Fixed3D
                CreatePic13.Panel4.BorderStyle = BorderStyle.Fixed3D
            End If
            If CreatePic14.Visible Then
                CreatePic14.Panel1.BorderStyle = BorderStyle.Fixed3D
                CreatePic14.Panel2.BorderStyle = BorderStyle.Fixed3D
                CreatePic14.Panel3.BorderStyle = BorderStyle.Fixed3D
                CreatePic14.Panel4.BorderStyle = BorderStyle.Fixed3D
            End If
            If CreatePic15.Visible Then
                CreatePic15.Panel1.BorderStyle = BorderStyle.Fixed3D
                CreatePic15.Panel2.BorderStyle = BorderStyle.Fixed3D
                CreatePic15.Panel3.BorderStyle = BorderStyle.Fixed3D
                CreatePic15.Panel4.BorderStyle = BorderStyle.Fixed3D
            End If
            If CreatePic16.Visible Then
                CreatePic16.Panel1.BorderStyle = BorderStyle.Fixed3D
                CreatePic16.Panel2.BorderStyle = BorderStyle.Fixed3D
                CreatePic16.Panel3.BorderStyle = BorderStyle.Fixed3D
                CreatePic16.Panel4.BorderStyle = BorderStyle.Fixed3D
            End If
            If CreatePic17.Visible Then
                CreatePic17.Panel1.BorderStyle = BorderStyle.Fixed3D
                CreatePic17.Panel2.BorderStyle = BorderStyle.Fixed3D
                CreatePic17.Panel3.BorderStyle = BorderStyle.Fixed3D
                CreatePic17.Panel4.BorderStyle = BorderStyle.Fixed3D
            End If
            ' From this line on no Visible check is made. These 28 controls get Fixed3D on all
            ' four panels even while hidden, so they already show the 3D border whenever they
            ' appear later. Putting a new control above or below this point decides which of the
            ' two behaviours it gets.
            Msg.Panel1.BorderStyle = BorderStyle.Fixed3D
            Msg.Panel2.BorderStyle = BorderStyle.Fixed3D
            Msg.Panel3.BorderStyle = BorderStyle.Fixed3D
            Msg.Panel4.BorderStyle = BorderStyle.Fixed3D
            ViewSelector.Panel1.BorderStyle = BorderStyle.Fixed3D
            ViewSelector.Panel2.BorderStyle = BorderStyle.Fixed3D
            ViewSelector.Panel3.BorderStyle = BorderStyle.Fixed3D
            ViewSelector.Panel4.BorderStyle = BorderStyle.Fixed3D
            BIBLE.Panel1.BorderStyle = BorderStyle.Fixed3D
            BIBLE.Panel2.BorderStyle = BorderStyle.Fixed3D
            BIBLE.Panel3.BorderStyle = BorderStyle.Fixed3D
            BIBLE.Panel4.BorderStyle = BorderStyle.Fixed3D
            FOOD.Panel1.BorderStyle = BorderStyle.Fixed3D
            FOOD.Panel2.BorderStyle = BorderStyle.Fixed3D
            FOOD.Panel3.BorderStyle = BorderStyle.Fixed3D
            FOOD.Panel4.BorderStyle = BorderStyle.Fixed3D
            ' TimeConfig is handled the same way as its neighbours. It changes only if Msg,
            ' ViewSelector, BIBLE and FOOD all finished without an exception.
            TimeConfig.Panel1.BorderStyle = BorderStyle.Fixed3D
            TimeConfig.Panel2.BorderStyle = BorderStyle.Fixed3D
            TimeConfig.Panel3.BorderStyle = BorderStyle.Fixed3D
            TimeConfig.Panel4.BorderStyle = BorderStyle.Fixed3D
            EDUCATION.Panel1.BorderStyle = BorderStyle.Fixed3D
            EDUCATION.Panel2.BorderStyle = BorderStyle.Fixed3D
            EDUCATION.Panel3.BorderStyle = BorderStyle.Fixed3D
            EDUCATION.Panel4.BorderStyle = BorderStyle.Fixed3D
            SPORTS.Panel1.BorderStyle = BorderStyle.Fixed3D
            SPORTS.Panel2.BorderStyle = BorderStyle.Fixed3D
            SPORTS.Panel3.BorderStyle = BorderStyle.Fixed3D
            SPORTS.Panel4.BorderStyle = BorderStyle.Fixed3D
            NEWS.Panel1.BorderStyle = BorderStyle.Fixed3D
            NEWS.Panel2.BorderStyle = BorderStyle.Fixed3D
            NEWS.Panel3.BorderStyle = BorderStyle.Fixed3D
            NEWS.Panel4.BorderStyle = BorderStyle.Fixed3D
            ANIMALS.Panel1.BorderStyle = BorderStyle.Fixed3D
            ANIMALS.Panel2.BorderStyle = BorderStyle.Fixed3D
            ANIMALS.Panel3.BorderStyle = BorderStyle.Fixed3D
            ANIMALS.Panel4.BorderStyle = BorderStyle.Fixed3D
            ' Each four-line block sets Panel1 to Panel4 in that order. A failure inside a block
            ' can therefore leave one control with mixed borders, some panels Fixed3D and the rest
            ' unchanged.
            REVERSEPLAYER.Panel1.BorderStyle = BorderStyle.Fixed3D
            REVERSEPLAYER.Panel2.BorderStyle = BorderStyle.Fixed3D
            REVERSEPLAYER.Panel3.BorderStyle = BorderStyle.Fixed3D
            REVERSEPLAYER.Panel4.BorderStyle = BorderStyle.Fixed3D
            FOWARDPLAYER.Panel1.BorderStyle = BorderStyle.Fixed3D
            FOWARDPLAYER.Panel2.BorderStyle = BorderStyle.Fixed3D
            FOWARDPLAYER.Panel3.BorderStyle = BorderStyle.Fixed3D
            FOWARDPLAYER.Panel4.BorderStyle = BorderStyle.Fixed3D
            STOPLAYER.Panel1.BorderStyle = BorderStyle.Fixed3D
            STOPLAYER.Panel2.BorderStyle = BorderStyle.Fixed3D
            STOPLAYER.Panel3.BorderStyle = BorderStyle.Fixed3D
            STOPLAYER.Panel4.BorderStyle = BorderStyle.Fixed3D
            PLAY.Panel1.BorderStyle = BorderStyle.Fixed3D
            PLAY.Panel2.BorderStyle = BorderStyle.Fixed3D
            PLAY.Panel3.BorderStyle = BorderStyle.Fixed3D
            PLAY.Panel4.BorderStyle = BorderStyle.Fixed3D
            ' Fixed3D draws a sunken border inside each panel's bounds and takes a few pixels from
            ' its client area. Docked or anchored children of these panels may shift slightly
            ' after the click.
            PelneliaRunner.Panel1.BorderStyle = BorderStyle.Fixed3D
            PelneliaRunner.Panel2.BorderStyle = BorderStyle.Fixed3D
            PelneliaRunner.Panel3.BorderStyle = BorderStyle.Fixed3D
            PelneliaRunner.Panel4.BorderStyle = BorderStyle.Fixed3D
            SocialMedias.Panel1.BorderStyle = BorderStyle.Fixed3D
            SocialMedias.Panel2.BorderStyle = BorderStyle.Fixed3D
            SocialMedias.Panel3.BorderStyle = BorderStyle.Fixed3D
            SocialMedias.Panel4.BorderStyle = BorderStyle.Fixed3D
            VoiceWidget.Panel1.BorderStyle = BorderStyle.Fixed3D
            VoiceWidget.Panel2.BorderStyle = BorderStyle.Fixed3D
            VoiceWidget.Panel3.BorderStyle = BorderStyle.Fixed3D
            VoiceWidget.Panel4.BorderStyle = BorderStyle.Fixed3D
            ' Clicking again reapplies the same value, and a panel that is already Fixed3D stays
            ' as it is. Nothing in this handler restores the previous style, so going back needs
            ' other code that sets a different BorderStyle.
            MediaLinksLogo.Panel1.BorderStyle = BorderStyle.Fixed3D
            MediaLinksLogo.Panel2.BorderStyle = BorderStyle.Fixed3D
            MediaLinksLogo.Panel3.BorderStyle = BorderStyle.Fixed3D
            MediaLinksLogo.Panel4.BorderStyle = BorderStyle.Fixed3D
            AlronexLogo.Panel1.BorderStyle = BorderStyle.Fixed3D
            AlronexLogo.Panel2.BorderStyle = BorderStyle.Fixed3D
            AlronexLogo.Panel3.BorderStyle = BorderStyle.Fixed3D
            AlronexLogo.Panel4.BorderStyle = BorderStyle.Fixed3D
            LornerixLogo.Panel1.BorderStyle = BorderStyle.Fixed3D
            LornerixLogo.Panel2.BorderStyle = BorderStyle.Fixed3D
            LornerixLogo.Panel3.BorderStyle = BorderStyle.Fixed3D
            LornerixLogo.Panel4.BorderStyle = BorderStyle.Fixed3D
            FaceCMLogo.Panel1.BorderStyle = BorderStyle.Fixed3D
            FaceCMLogo.Panel2.BorderStyle = BorderStyle.Fixed3D
            FaceCMLogo.Panel3.BorderStyle = BorderStyle.Fixed3D
            FaceCMLogo.Panel4.BorderStyle = BorderStyle.Fixed3D
            ' The CreatePic blocks here run in descending order, 26 and then 24 down to 18. That
            ' order only matters when one of them throws, because the blocks after it are then
            ' left unchanged.
            CreatePic26.Panel1.BorderStyle = BorderStyle.Fixed3D
            CreatePic26.Panel2.BorderStyle = BorderStyle.Fixed3D
            CreatePic26.Panel3.BorderStyle = BorderStyle.Fixed3D
            CreatePic26.Panel4.BorderStyle = BorderStyle.Fixed3D
            CreatePic24.Panel1.BorderStyle = BorderStyle.Fixed3D
            CreatePic24.Panel2.BorderStyle = BorderStyle.Fixed3D
            CreatePic24.Panel3.BorderStyle = BorderStyle.Fixed3D
            CreatePic24.Panel4.BorderStyle = BorderStyle.Fixed3D
            CreatePic23.Panel1.BorderStyle = BorderStyle.Fixed3D
            CreatePic23.Panel2.BorderStyle = BorderStyle.Fixed3D
            CreatePic23.Panel3.BorderStyle = BorderStyle.Fixed3D
            CreatePic23.Panel4.BorderStyle = BorderStyle.Fixed3D
            CreatePic22.Panel1.BorderStyle = BorderStyle.Fixed3D
            CreatePic22.Panel2.BorderStyle = BorderStyle.Fixed3D
            CreatePic22.Panel3.BorderStyle = BorderStyle.Fixed3D
            CreatePic22.Panel4.BorderStyle = BorderStyle.Fixed3D
            CreatePic21.Panel1.BorderStyle = BorderStyle.Fixed3D
            CreatePic21.Panel2.BorderStyle = BorderStyle.Fixed3D
            CreatePic21.Panel3.BorderStyle = BorderStyle.Fixed3D
            CreatePic21.Panel4.BorderStyle = BorderStyle.Fixed3D
            CreatePic20.Panel1.BorderStyle = BorderStyle.Fixed3D
            CreatePic20.Panel2.BorderStyle = BorderStyle.Fixed3D
            CreatePic20.Panel3.BorderStyle = BorderStyle.Fixed3D
            CreatePic20.Panel4.BorderStyle = BorderStyle.Fixed3D
            CreatePic19.Panel1.BorderStyle = BorderStyle.Fixed3D
            CreatePic19.Panel2.BorderStyle = BorderStyle.Fixed3D
            CreatePic19.Panel3.BorderStyle = BorderStyle.Fixed3D
            CreatePic19.Panel4.BorderStyle = BorderStyle.Fixed3D
            ' CreatePic18 is the final block, so its panels change only if every assignment above
            ' completed without an exception. After this, control leaves the Try normally and the
            ' handler ends.
            CreatePic18.Panel1.BorderStyle = BorderStyle.Fixed3D
            CreatePic18.Panel2.BorderStyle = BorderStyle.Fixed3D
            CreatePic18.Panel3.BorderStyle = BorderStyle.Fixed3D
            CreatePic18.Panel4.BorderStyle = BorderStyle.Fixed3D
        Catch ex As Exception
        End Try

    End Sub

End Class

' Shows the edge panels of a fixed set of on-screen components when a button is clicked. Each
' affected component exposes four panels named Panel1 through Panel4, and the single click handler
' walks a hard-coded list of components and sets all four panels visible. For a few of them it
' also repaints the four panels dark gray, while the rest keep whatever back color they already
' had. The whole sequence runs inside one Try block that discards exceptions, so the order of the
' list decides how far the change gets if any step fails.
Partial Public Class PelneliaSelect
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on each click of CPanelsOn and only ever turns panels on; nothing here hides them
    ''' again, so repeated clicks give the same result. Each referenced component must already exist
    ''' with its four Panel members, because the statements touch them directly rather than looping
    ''' over a collection. A component that should get borders from this button has to be added to
    ''' the list by hand.
    ''' </summary>
    Private Sub CPanelsOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CPanelsOn.Click
        ' The empty Catch swallows any exception without logging it. If one assignment throws,
        ' every statement after it is skipped. Components earlier in the list are then left
        ' showing their panels, later ones stay unchanged, and the user sees no error.
        Try
            ' Each component's four panels are set as one group, visibility first and then color
            ' where color is set. A component is left with only some of its panels changed only
            ' when an exception interrupts that group.
            CreatePic1.Panel1.Visible = True
            CreatePic1.Panel2.Visible = True
            CreatePic1.Panel3.Visible = True
            CreatePic1.Panel4.Visible = True
            ' DarkGray is applied only to CreatePic1 through CreatePic4 and to PLAYLISTCOLOR.
            ' These are the only components whose panel color this handler forces.
            CreatePic1.Panel1.BackColor = Color.DarkGray
            CreatePic1.Panel2.BackColor = Color.DarkGray
            CreatePic1.Panel3.BackColor = Color.DarkGray
            CreatePic1.Panel4.BackColor = Color.DarkGray
            CreatePic2.Panel1.Visible = True
            CreatePic2.Panel2.Visible = True
            CreatePic2.Panel3.Visible = True
            CreatePic2.Panel4.Visible = True
            CreatePic2.Panel1.BackColor = Color.DarkGray
            CreatePic2.Panel2.BackColor = Color.DarkGray
            CreatePic2.Panel3.BackColor = Color.DarkGray
            CreatePic2.Panel4.BackColor = Color.DarkGray
            CreatePic3.Panel1.Visible = True
            CreatePic3.Panel2.Visible = True
            CreatePic3.Panel3.Visible = True
            CreatePic3.Panel4.Visible = True
            CreatePic3.Panel1.BackColor = Color.DarkGray
            CreatePic3.Panel2.BackColor = Color.DarkGray
            CreatePic3.Panel3.BackColor = Color.DarkGray
            CreatePic3.Panel4.BackColor = Color.DarkGray
            CreatePic4.Panel1.Visible = True
            CreatePic4.Panel2.Visible = True
            CreatePic4.Panel3.Visible = True
            CreatePic4.Panel4.Visible = True
            CreatePic4.Panel1.BackColor = Color.DarkGray
            CreatePic4.Panel2.BackColor = Color.DarkGray
            CreatePic4.Panel3.BackColor = Color.DarkGray
            CreatePic4.Panel4.BackColor = Color.DarkGray
            ' From CreatePic5 onward, apart from PLAYLISTCOLOR, only Visible is set. These panels
            ' therefore appear in whatever BackColor they were given elsewhere.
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
            ' PLAYLISTCOLOR sits between CreatePic9 and CreatePic11 in the sequence. It gets the
            ' same gray treatment as the first four pictures, so it is the fifth and last
            ' component recolored.
            PLAYLISTCOLOR.Panel1.Visible = True
            PLAYLISTCOLOR.Panel2.Visible = True
            PLAYLISTCOLOR.Panel3.Visible = True
            PLAYLISTCOLOR.Panel4.Visible = True
            PLAYLISTCOLOR.Panel1.BackColor = Color.DarkGray
            PLAYLISTCOLOR.Panel2.BackColor = Color.DarkGray
            PLAYLISTCOLOR.Panel3.BackColor = Color.DarkGray
            PLAYLISTCOLOR.Panel4.BackColor = Color.DarkGray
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
            ' The named widgets from Msg down to FaceCMLogo follow the same visibility-only
            ' pattern. Their order matters only when an earlier statement throws and stops the
            ' rest.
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
            ' The CreatePic components from here run in descending order: 26, then 24 down to 18.
            ' The handler does not depend on that order beyond where a thrown exception would cut
            ' the sequence short.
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
            ' CreatePic18 is the final component handled; once its four panels are visible, the
            ' handler returns. No explicit refresh or invalidation is requested here, so
            ' repainting is left to the normal Windows Forms handling of a Visible change.
            CreatePic18.Panel1.Visible = True
            CreatePic18.Panel2.Visible = True
            CreatePic18.Panel3.Visible = True
            CreatePic18.Panel4.Visible = True
        Catch ex As Exception
        End Try
    End Sub

End Class

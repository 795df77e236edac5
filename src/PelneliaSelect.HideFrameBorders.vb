' Hides four panels, Panel1 through Panel4, on each of many named objects when CPanelsOFF is
' clicked, after first unchecking the AutomfrmColor box on PictureFrameSizer. The handler reads
' nothing and keeps no state: it writes one CheckState and then only Visible = False, so running
' it twice gives the same result. Every write sits in one Try block with an empty Catch. The order
' of the lines is therefore both the order in which the hiding happens and the point where it can
' stop.
Imports System.Data.OleDb
Partial Public Class PelneliaSelect
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs through the Handles clause on the Click event of CPanelsOFF. Neither sender nor e is
    ''' read, so the effect is the same however the method is reached.
    ''' </summary>
    Private Sub CPanelsOFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CPanelsOFF.Click
        ' An exception from any assignment below jumps to the empty Catch, which shows no message
        ' and skips every later line. For example, if the access on CreatePic5 throws, the panels
        ' of CreatePic1 through CreatePic4 are already hidden. CreatePic5 and everything after it
        ' keep whatever visibility they had.
        Try

            ' This runs before any panel is touched, so the box ends up unchecked even if a later
            ' line throws. Changing CheckState raises the checkbox's CheckStateChanged event only
            ' when the state actually changes. Any handler attached to that event therefore runs
            ' here, ahead of the hiding, and only if the box was not already unchecked.
            PictureFrameSizer.AutomfrmColor.CheckState = CheckState.Unchecked

            ' Each object gets the same four writes in the order Panel1 to Panel4. Only Visible
            ' changes, so the size, position and contents of each panel are left as they were, and
            ' setting Visible back to True shows them unchanged.
            CreatePic1.Panel1.Visible = False
            CreatePic1.Panel2.Visible = False
            CreatePic1.Panel3.Visible = False
            CreatePic1.Panel4.Visible = False

            CreatePic2.Panel1.Visible = False
            CreatePic2.Panel2.Visible = False
            CreatePic2.Panel3.Visible = False
            CreatePic2.Panel4.Visible = False

            CreatePic3.Panel1.Visible = False
            CreatePic3.Panel2.Visible = False
            CreatePic3.Panel3.Visible = False
            CreatePic3.Panel4.Visible = False

            CreatePic4.Panel1.Visible = False
            CreatePic4.Panel2.Visible = False
            CreatePic4.Panel3.Visible = False
            CreatePic4.Panel4.Visible = False

            CreatePic5.Panel1.Visible = False
            CreatePic5.Panel2.Visible = False
            CreatePic5.Panel3.Visible = False
            CreatePic5.Panel4.Visible = False

            CreatePic6.Panel1.Visible = False
            CreatePic6.Panel2.Visible = False
            CreatePic6.Panel3.Visible = False
            CreatePic6.Panel4.Visible = False

            CreatePic7.Panel1.Visible = False
            CreatePic7.Panel2.Visible = False
            CreatePic7.Panel3.Visible = False
            CreatePic7.Panel4.Visible = False

            CreatePic8.Panel1.Visible = False
            CreatePic8.Panel2.Visible = False
            CreatePic8.Panel3.Visible = False
            CreatePic8.Panel4.Visible = False

            CreatePic9.Panel1.Visible = False
            CreatePic9.Panel2.Visible = False
            CreatePic9.Panel3.Visible = False
            CreatePic9.Panel4.Visible = False

            ' PLAYLISTCOLOR sits between CreatePic9 and CreatePic11 in the sequence and gets
            ' exactly the same four writes as the numbered objects.
            PLAYLISTCOLOR.Panel1.Visible = False
            PLAYLISTCOLOR.Panel2.Visible = False
            PLAYLISTCOLOR.Panel3.Visible = False
            PLAYLISTCOLOR.Panel4.Visible = False

            CreatePic11.Panel1.Visible = False
            CreatePic11.Panel2.Visible = False
            CreatePic11.Panel3.Visible = False
            CreatePic11.Panel4.Visible = False


            CreatePic12.Panel1.Visible = False
            CreatePic12.Panel2.Visible = False
            CreatePic12.Panel3.Visible = False
            CreatePic12.Panel4.Visible = False

            CreatePic13.Panel1.Visible = False
            CreatePic13.Panel2.Visible = False
            CreatePic13.Panel3.Visible = False
            CreatePic13.Panel4.Visible = False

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

            CreatePic17.Panel1.Visible = False
            CreatePic17.Panel2.Visible = False
            CreatePic17.Panel3.Visible = False
            CreatePic17.Panel4.Visible = False

            ' From Msg onward the objects are named rather than numbered. The handling stays
            ' identical: four panels per object, each set to not visible.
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

            ' The three player objects are written without blank lines between them, but each
            ' still gets its own four writes, one object after another.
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

            ' The logo objects follow the same pattern. Hiding only sets Visible; it neither
            ' disposes the panels nor changes what they contain.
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


            ' The numbered objects resume at CreatePic26 and then run downward from CreatePic24 to
            ' CreatePic18. Under the early exit described at the Try, the higher numbers are
            ' hidden before the lower ones.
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

            ' CreatePic18 is the last group. Once its Panel4 is hidden, control falls past the
            ' empty Catch and the handler returns with nothing else changed.
            CreatePic18.Panel1.Visible = False
            CreatePic18.Panel2.Visible = False
            CreatePic18.Panel3.Visible = False
            CreatePic18.Panel4.Visible = False


        Catch
        End Try
    End Sub

End Class

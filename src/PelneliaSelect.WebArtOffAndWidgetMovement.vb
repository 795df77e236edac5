' Turns off the web art mode and pauses or resumes moving widgets on a set of application forms
' reached through My.Forms. The deactivation handler fades the CreatePic13 window down and back
' up, hides its player, browser and panels, then makes every widget form visible in its normal
' state. It then puts each one at a fixed position and size and clears the three web art flags in
' My.Settings. The pause handler stops or restarts CreatePic18.Timer1 and, while paused, moves all
' widget forms to one shared corner point.
Imports System.Threading
Imports System.Security.AccessControl
Imports WMPLib
Partial Public Class PelneliaSelect
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Both Try blocks swallow every exception, so a failure in the fade or in the layout block
    ''' silently skips the rest of that block. The restore and show steps between the blocks still
    ''' run.
    ''' </summary>
    Private Sub WebArtDisactivation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebArtDisactivation.Click

        Try
            ' The fade-out runs only when CreatePic13 is maximized. Op goes 90, 80 … 10, which is
            ' nine steps of 50 ms, so about 450 ms before the window is set to zero opacity and
            ' minimized.
            If My.Forms.CreatePic13.WindowState = FormWindowState.Maximized Then

                For op = 90 To 10 Step -10
                    My.Forms.CreatePic13.Opacity = op / 100
                    ' Refresh forces each opacity step to paint, because Sleep holds this thread
                    ' and no paint messages are handled until the loop ends.
                    My.Forms.CreatePic13.Refresh()
                    Thread.Sleep(50)

                Next
                My.Forms.CreatePic13.Opacity = 0
                My.Forms.CreatePic13.WindowState = FormWindowState.Minimized
            End If

            ' Opacity is set to zero before the window returns to Normal so the restored window
            ' starts invisible and then fades in.
            My.Forms.CreatePic13.Opacity = 0
            My.Forms.CreatePic13.WindowState = FormWindowState.Normal


            ' With Black as the TransparencyKey, black pixels of CreatePic13 are drawn see-through
            ' during and after the fade.
            My.Forms.CreatePic13.AllowTransparency = True
            My.Forms.CreatePic13.TransparencyKey = Color.Black
            ' Op is a Double here, stepping in tenths with 100 ms pauses, so the fade-in takes
            ' roughly a second.
            For op = 0.0 To 1.1 Step 0.1
                My.Forms.CreatePic13.Opacity = op
                My.Forms.CreatePic13.Refresh()
                Thread.Sleep(100)

            Next

            ' WinForms treats an opacity above 1 as fully opaque, so this leaves the window solid.
            My.Forms.CreatePic13.Opacity = 100
            My.Forms.CreatePic13.WindowState = FormWindowState.Normal
            My.Forms.CreatePic13.TableLayoutPanel1.Dock = DockStyle.Fill
            My.Forms.CreatePic13.TableLayoutPanel1.Visible = True



            'hiding the webbrowser and the player

            My.Forms.CreatePic13.cmplayer1.Dock = DockStyle.None
            My.Forms.CreatePic13.cmplayer1.Visible = False


            My.Forms.CreatePic13.WebBrowser1.Dock = DockStyle.None
            My.Forms.CreatePic13.WebBrowser1.Visible = False
            ' Clearing Url drops the page the browser was showing, not just its visibility.
            My.Forms.CreatePic13.WebBrowser1.Url = Nothing
            My.Forms.CreatePic13.Panel1.Visible = False
            My.Forms.CreatePic13.Panel2.Visible = False
            My.Forms.CreatePic13.Panel3.Visible = False
            My.Forms.CreatePic13.Panel4.Visible = False


        Catch ex As Exception

        End Try
        ' Both link buttons on CreatePic15 are shown, unlike the pause handler, which shows only
        ' one of them.
        My.Forms.CreatePic15.LinksPause.Visible = True
        My.Forms.CreatePic15.LinksStart.Visible = True
        ' Top-most is turned off for the three small forms CreatePic6, 7 and 8, so the restored
        ' forms can overlap them normally.
        PicsTopMode.CheckState = CheckState.Unchecked
        My.Forms.CreatePic6.TopMost = False
        My.Forms.CreatePic7.TopMost = False
        My.Forms.CreatePic8.TopMost = False
        ' Every form gets Normal before Visible so a hidden minimized or maximized form reappears
        ' at its ordinary size. CreatePic11 is not restored here, though it is repositioned below.
        My.Forms.CreatePic18.WindowState = FormWindowState.Normal
        My.Forms.CreatePic3.WindowState = FormWindowState.Normal
        My.Forms.CreatePic17.WindowState = FormWindowState.Normal
        My.Forms.PLAYLISTCOLOR.WindowState = FormWindowState.Normal
        My.Forms.CreatePic5.WindowState = FormWindowState.Normal
        My.Forms.CreatePic12.WindowState = FormWindowState.Normal
        My.Forms.CreatePic8.WindowState = FormWindowState.Normal
        My.Forms.CreatePic16.WindowState = FormWindowState.Normal
        My.Forms.CreatePic15.WindowState = FormWindowState.Normal
        My.Forms.CreatePic14.WindowState = FormWindowState.Normal
        My.Forms.CreatePic13.WindowState = FormWindowState.Normal
        My.Forms.CreatePic4.WindowState = FormWindowState.Normal
        My.Forms.CreatePic1.WindowState = FormWindowState.Normal
        My.Forms.CPlayer.WindowState = FormWindowState.Normal
        My.Forms.CreatePic6.WindowState = FormWindowState.Normal
        My.Forms.CreatePic7.WindowState = FormWindowState.Normal
        My.Forms.CreateText16.WindowState = FormWindowState.Normal
        My.Forms.CreatePic9.WindowState = FormWindowState.Normal
        My.Forms.CreatePic2.WindowState = FormWindowState.Normal
        My.Forms.CreatePic18.Visible = True
        My.Forms.CreatePic8.Visible = True
        My.Forms.CreatePic16.Visible = True
        My.Forms.CreatePic15.Visible = True
        My.Forms.CreatePic14.Visible = True
        My.Forms.CreatePic13.Visible = True
        My.Forms.CreatePic4.Visible = True
        My.Forms.CreatePic1.Visible = True
        My.Forms.CPlayer.Visible = True
        My.Forms.CreatePic6.Visible = True
        My.Forms.CreatePic7.Visible = True
        My.Forms.CreateText16.Visible = True
        My.Forms.CreatePic9.Visible = True
        My.Forms.CreatePic3.Visible = True
        My.Forms.CreatePic17.Visible = True
        My.Forms.PLAYLISTCOLOR.Visible = True
        My.Forms.CreatePic5.Visible = True
        My.Forms.CreatePic12.Visible = True
        My.Forms.CreatePic2.Visible = True

        Try
            ' The fixed layout tiles the forms in one block. CPlayer spans x 322 to 639 and
            ' CreatePic5 spans 691 to 1358. The full-width bars CreatePic14, 13 and 9 start at x
            ' 15 with width 1343, so they also end at 1358. The bars stack at y 559, 604 and 648,
            ' each 40 high, leaving gaps of 5 and 4 pixels.
            My.Forms.CPlayer.Location = New Point(322, 20)
            My.Forms.CPlayer.Size = New Size(317, 772)
            My.Forms.CPlayer.PlayerGroup1.Location = New Point(0, 291)
            My.Forms.CPlayer.ChordsDJList1.Location = New Point(0, 0)
            My.Forms.CPlayer.ChordsDJList1.Size = New Size(363, 287)
            My.Forms.CreatePic2.Location = New Point(660, 319)
            My.Forms.CreatePic2.Size = New Size(23, 23)
            My.Forms.CreatePic3.Location = New Point(633, 319)
            My.Forms.CreatePic3.Size = New Size(23, 23)
            My.Forms.CreatePic4.Location = New Point(15, 15)
            My.Forms.CreatePic4.Size = New Size(300, 500)
            My.Forms.CreatePic5.Location = New Point(691, 19)
            My.Forms.CreatePic5.Size = New Size(667, 487)
            ' CreatePic12 gets exactly the same bounds as CreatePic5, so the two occupy the same
            ' rectangle and only one shows on top.
            My.Forms.CreatePic12.Location = New Point(691, 19)
            My.Forms.CreatePic12.Size = New Size(667, 487)
            ' Only the location of CreateText16 is set, so it keeps whatever size it already has.
            My.Forms.CreateText16.Location = New Point(605, 323)
            My.Forms.CreatePic16.Location = New Point(691, 514)
            My.Forms.CreatePic16.Size = New Size(667, 40)
            My.Forms.CreatePic14.Location = New Point(15, 559)
            My.Forms.CreatePic14.Size = New Size(1343, 40)
            My.Forms.CreatePic15.Location = New Point(15, 514)
            My.Forms.CreatePic15.Size = New Size(669, 40)
            My.Forms.CreatePic13.Location = New Point(15, 604)
            My.Forms.CreatePic13.Size = New Size(1343, 40)
            My.Forms.CreatePic9.Location = New Point(15, 648)
            My.Forms.CreatePic9.Size = New Size(1343, 40)
            My.Forms.CreatePic11.Location = New Point(159, 459)
            My.Forms.CreatePic11.Size = New Size(23, 23)
            My.Forms.PLAYLISTCOLOR.Location = New Point(661, 351)
            My.Forms.PLAYLISTCOLOR.Size = New Size(23, 23)
            My.Forms.CreatePic17.Location = New Point(633, 351)
            My.Forms.CreatePic17.Size = New Size(23, 23)
            My.Forms.CreatePic6.Location = New Point(549, 386)
            My.Forms.CreatePic6.Size = New Size(136, 68)
            My.Forms.CreatePic7.Location = New Point(549, 457)
            My.Forms.CreatePic7.Size = New Size(67, 49)
            My.Forms.CreatePic8.Location = New Point(618, 457)
            My.Forms.CreatePic8.Size = New Size(66, 49)

            My.Forms.CreatePic13.AllowTransparency = True
            My.Forms.CreatePic13.TransparencyKey = Color.Black


            ' All three web art flags are reset together, marking picture, web and video modes as
            ' off. Nothing in this handler saves the settings explicitly.
            My.Settings.PelneliaWebArtPic = False
            My.Settings.PelneliaWebArtWeb = False
            My.Settings.PelneliaWebArtVid = False

        Catch
        End Try

    End Sub


#Region "PelneliaSetup and Versions Selections"
    ''' <summary>
    ''' Only Checked counts as paused. Unchecked and Indeterminate both take the Else branch and
    ''' restart the timer.
    ''' </summary>
    Private Sub PauseWebWidgets_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PauseWebWidgets.CheckedChanged


        Try

            If PauseWebWidgets.CheckState = CheckState.Checked Then

                ' While paused, only the start link is visible, so the visible link shows the
                ' action that is available.
                My.Forms.CreatePic15.LinksPause.Visible = False
                My.Forms.CreatePic15.LinksStart.Visible = True
                ' The timer is stopped before the forms are moved, so it cannot reposition
                ' CreatePic18 again during the stacking below.
                My.Forms.CreatePic18.Timer1.Stop()

                ' Every widget form is moved to the same point (5, 15), so they all pile up in the
                ' top-left corner and overlap. The form list here differs from the one the
                ' deactivation handler lays out.
                My.Forms.CreatePic18.Location = New Point(5, 15)
                My.Forms.CreatePic19.Location = New Point(5, 15)
                My.Forms.CreatePic20.Location = New Point(5, 15)
                My.Forms.CreatePic21.Location = New Point(5, 15)
                My.Forms.CreatePic22.Location = New Point(5, 15)
                My.Forms.CreatePic23.Location = New Point(5, 15)
                My.Forms.CreatePic24.Location = New Point(5, 15)
                My.Forms.CreatePic26.Location = New Point(5, 15)
                My.Forms.CreatePic2.Location = New Point(5, 15)
                My.Forms.CreatePic3.Location = New Point(5, 15)
                My.Forms.CreatePic6.Location = New Point(5, 15)
                My.Forms.CreatePic7.Location = New Point(5, 15)
                My.Forms.CreatePic8.Location = New Point(5, 15)
                My.Forms.PLAYLISTCOLOR.Location = New Point(5, 15)
                My.Forms.CreatePic17.Location = New Point(5, 15)
                My.Forms.FaceCMLogo.Location = New Point(5, 15)
                My.Forms.LornerixLogo.Location = New Point(5, 15)
                My.Forms.AlronexLogo.Location = New Point(5, 15)
                My.Forms.MediaLinksLogo.Location = New Point(5, 15)
                My.Forms.VoiceWidget.Location = New Point(5, 15)
                My.Forms.SocialMedias.Location = New Point(5, 15)
                My.Forms.PelneliaRunner.Location = New Point(5, 15)
                My.Forms.PLAY.Location = New Point(5, 15)
                My.Forms.STOPLAYER.Location = New Point(5, 15)
                My.Forms.FOWARDPLAYER.Location = New Point(5, 15)
                My.Forms.REVERSEPLAYER.Location = New Point(5, 15)
                My.Forms.ANIMALS.Location = New Point(5, 15)
                My.Forms.NEWS.Location = New Point(5, 15)
                My.Forms.SPORTS.Location = New Point(5, 15)
                My.Forms.EDUCATION.Location = New Point(5, 15)
                My.Forms.TimeConfig.Location = New Point(5, 15)
                My.Forms.FOOD.Location = New Point(5, 15)
                My.Forms.BIBLE.Location = New Point(5, 15)
                My.Forms.ViewSelector.Location = New Point(5, 15)
                My.Forms.Msg.Location = New Point(5, 15)
            Else
                ' Resuming only restarts the timer and does not move any form back. Forms stay
                ' stacked at (5, 15) until other code repositions them.
                My.Forms.CreatePic18.Timer1.Start()

            End If

        Catch ex As Exception

        End Try

    End Sub

#End Region
End Class

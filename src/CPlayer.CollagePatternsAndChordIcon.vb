' Switches the CPlayer form into a collage layout and lets the user drag the form around by the
' MainPictureChordM picture. collpatterns shows the Screener form borderless and maximized with
' its picture showing, and minimizes this form and Menu. It then empties the eight picture lists
' and the background list, resets the selector checkboxes, and hides the toolbar icons, players
' and chord lists. Clicking MainPictureChordM can lay the icons out in one row and start update
' timers for the players that are playing. MouseMove uses the shared mPrevPos field to move the
' form and three CreatePic controls together.
Option Compare Text

Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.Threading
Imports System
Imports System.Runtime.InteropServices
Imports Microsoft.Win32
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Windows.Forms
Imports VB = Microsoft.VisualBasic
Imports System.IO.MemoryMappedFiles
Imports AxShockwaveFlashObjects
Imports AxWMPLib
Imports AxAcroPDFLib
Imports System.Media
Imports System.Media.SoundPlayer

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Last pointer position in MainPictureChordM coordinates, carried between MouseMove events; a
    ''' drag works out each step from it.
    ''' </summary>
    Public mPrevPos As Point

    Public Sub collpatterns()
        ' The panel is shrunk to zero size as well as hidden, so it takes no room in the layout
        ' that follows.
        GlobalfunctionsPanel.Size = New Size(0, 0)
        GlobalfunctionsPanel.Visible = False
        ' The Screener setup sits in its own Try, so a failure skips only the remaining Screener
        ' lines and the rest of collpatterns still runs.
        Try
            My.Forms.Screener.Show()
            My.Forms.Screener.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
            My.Forms.Screener.WindowState = FormWindowState.Maximized
            My.Forms.Screener.ScreenPic.Visible = True
            My.Forms.Screener.MainCmMediaPlayer.Dock = DockStyle.None
            My.Forms.Screener.ScreenPic.Dock = DockStyle.Fill
            My.Forms.Screener.MainCmMediaPlayer.Visible = False
        Catch
        End Try
        Try
            ' Both forms are minimized while the controls below are reset; the last line of this
            ' method restores this form to Normal, but Menu stays minimized.
            WindowState = FormWindowState.Minimized
            My.Forms.Menu.WindowState = FormWindowState.Minimized
        Catch
        End Try
        ' Each list is cleared before its label is set, so every count label reads "0".
        PictureListBox1.Items.Clear()
        PiclistboxLbQty1.Text = CStr(PictureListBox1.Items.Count)
        ' Each PicChngeSel box is unchecked here and checked again further down. Moving from
        ' Unchecked to Checked makes CheckStateChanged fire even if the box was already checked.
        PicChngeSel1.CheckState = CheckState.Unchecked
        PictureListBox2.Items.Clear()
        PiclistboxLbQty2.Text = CStr(PictureListBox2.Items.Count)
        PicChngeSel2.CheckState = CheckState.Unchecked
        PictureListBox3.Items.Clear()
        PiclistboxLbQty3.Text = CStr(PictureListBox3.Items.Count)
        PicChngeSel3.CheckState = CheckState.Unchecked
        PictureListBox4.Items.Clear()
        PiclistboxLbQty4.Text = CStr(PictureListBox4.Items.Count)
        PicChngeSel4.CheckState = CheckState.Unchecked
        PictureListBox5.Items.Clear()
        PiclistboxLbQty5.Text = CStr(PictureListBox5.Items.Count)
        PicChngeSel5.CheckState = CheckState.Unchecked
        PictureListBox6.Items.Clear()
        PiclistboxLbQty6.Text = CStr(PictureListBox6.Items.Count)
        PicChngeSel6.CheckState = CheckState.Unchecked
        PictureListBox7.Items.Clear()
        PiclistboxLbQty7.Text = CStr(PictureListBox7.Items.Count)
        PicChngeSel7.CheckState = CheckState.Unchecked
        PictureListBox8.Items.Clear()
        PiclistboxLbQty8.Text = CStr(PictureListBox8.Items.Count)
        PicChngeSel8.CheckState = CheckState.Unchecked
        MainPicTimmingSel.CheckState = CheckState.Unchecked
        MainPicRandomChk.CheckState = CheckState.Unchecked
        BackGPictureListbox.Items.Clear()
        BAckGMainPicLbQty.Text = CStr(BackGPictureListbox.Items.Count)
        ActivarSelectores1.CheckState = CheckState.Unchecked
        PicChngeSel1.CheckState = CheckState.Checked
        PicChngeSel2.CheckState = CheckState.Checked
        PicChngeSel3.CheckState = CheckState.Checked
        PicChngeSel4.CheckState = CheckState.Checked
        PicChngeSel5.CheckState = CheckState.Checked
        PicChngeSel6.CheckState = CheckState.Checked
        PicChngeSel7.CheckState = CheckState.Checked
        PicChngeSel8.CheckState = CheckState.Checked
        ExternalPicSyncChk.CheckState = CheckState.Checked
        FrontSelecAll1.CheckState = CheckState.Checked
        ExternalSelecAll1.CheckState = CheckState.Checked
        FrontPicTimAct1.CheckState = CheckState.Checked
        FrontPicTimActAll.CheckState = CheckState.Checked
        FrontSelecAll2.CheckState = CheckState.Checked
        ExternalSelecAll2.CheckState = CheckState.Checked
        FrontPicTimAct2.CheckState = CheckState.Checked
        FrontPicTimActAll2.CheckState = CheckState.Checked
        ' Every toolbar icon is hidden; the click handler below only moves these icons and does
        ' not show them again.
        PicContrlsIcon.Visible = False
        ViewAllFrontPictures.Visible = False
        PicWebPanel.Visible = False
        Functions.Visible = False
        tracksInf.Visible = False
        OpenMixingIcon.Visible = False
        SongFunctionAccessMnu.Visible = False
        AccessLocationSrc.Visible = False
        LoadAllWebPages.Visible = False
        ViewPlayNamesPnl.Visible = False
        MovingIcons.Visible = False
        PlayNamePanelAccess.Visible = False
        StopIconMoving.Visible = False
        CloseCollageM.Visible = False
        IconProfSelect.Visible = False
        IconSimpSelect.Visible = False
        cmChangeSz.Visible = False
        cmChangeSz2.Visible = False
        oneplayerview.Visible = False
        twoplayerview.Visible = False
        eightplayerview.Visible = False
        playbview1.Visible = False
        playbview2.Visible = False
        playbview3.Visible = False
        playbview4.Visible = False
        playbview5.Visible = False
        playbview6.Visible = False
        playbview7.Visible = False
        playbview8.Visible = False
        PicturesMainSel.Visible = False
        ConfigMainSel.Visible = False
        PlayersMainSel.Visible = False
        MiscMainSel.Visible = False
        HelpMainSel.Visible = False
        ' All eight players and their chord lists are hidden so that only the collage pictures
        ' stay visible.
        Me.cmplayer1.Visible = False
        cmplayer2.Visible = False
        cmplayer3.Visible = False
        cmplayer4.Visible = False
        cmplayer5.Visible = False
        cmplayer6.Visible = False
        cmplayer7.Visible = False
        cmplayer8.Visible = False
        Me.ChordsDJList1.Visible = False
        ChordsDJList2.Visible = False
        ChordsDJList3.Visible = False
        ChordsDJList4.Visible = False
        ChordsDJList5.Visible = False
        ChordsDJList6.Visible = False
        ChordsDJList7.Visible = False
        ChordsDJList8.Visible = False
        ' The player groups are collapsed to zero size instead of being hidden.
        PlayerGroup1.Size = New Size(0, 0)
        PlayerGroup2.Size = New Size(0, 0)
        PlayerGroup3.Size = New Size(0, 0)
        PlayerGroup4.Size = New Size(0, 0)
        PlayerGroup5.Size = New Size(0, 0)
        PlayerGroup6.Size = New Size(0, 0)
        PlayerGroup7.Size = New Size(0, 0)
        PlayerGroup8.Size = New Size(0, 0)
        ' Restores the form that was minimized at the start of this method.
        WindowState = FormWindowState.Normal
    End Sub

    ''' <summary>
    ''' Left as it is, every exception raised in this handler is swallowed by the outer Try.
    ''' </summary>
    Private Sub MainPictureChordM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainPictureChordM.Click
        Try

            ' The icons are placed in one row at y = 4, in rising x order from 4 to 849. Gaps such
            ' as 555 to 632 leave room between groups of icons.
            If HideMainContrls.CheckState = CheckState.Checked Then
                Try
                    PicContrlsIcon.Location = New Point(4, 4)
                    ViewAllFrontPictures.Location = New Point(28, 4)
                    PicWebPanel.Location = New Point(52, 4)
                    OpenMixingIcon.Location = New Point(182, 4)
                    Functions.Location = New Point(131, 4)
                    tracksInf.Location = New Point(158, 4)
                    SongFunctionAccessMnu.Location = New Point(208, 4)
                    oneplayerview.Location = New Point(283, 4)
                    twoplayerview.Location = New Point(307, 4)
                    eightplayerview.Location = New Point(331, 4)
                    playbview1.Location = New Point(358, 4)
                    playbview2.Location = New Point(386, 4)
                    playbview3.Location = New Point(412, 4)
                    playbview4.Location = New Point(442, 4)
                    playbview5.Location = New Point(469, 4)
                    playbview6.Location = New Point(498, 4)
                    playbview7.Location = New Point(527, 4)
                    playbview8.Location = New Point(555, 4)
                    AccessLocationSrc.Location = New Point(632, 4)
                    LoadAllWebPages.Location = New Point(658, 4)
                    MovingIcons.Location = New Point(686, 4)
                    StopIconMoving.Location = New Point(712, 4)
                    PlayNamePanelAccess.Location = New Point(800, 4)
                    ViewPlayNamesPnl.Location = New Point(823, 4)
                    CloseCollageM.Location = New Point(849, 4)
                    Timer367.Stop()

                Catch

                End Try
            End If


            ' Timers start only when this switcher is checked, the main list count passes the text
            ' comparison and the main player is playing.
            If SelectionSwitcher.CheckState = CheckState.Checked Then
                ''''''''''NEW BUTTONS TIMERS
                Try
                    ' Option Compare Text makes this a text comparison, not a numeric one: "2" and
                    ' "10" pass, while "1", "0" and an empty label do not. Nothing starts while the
                    ' main player is paused or stopped.
                    If MainListBoxQty.Text > "1" And MainMediaPlayer.playState = WMPLib.WMPPlayState.wmppsPlaying Then
                        ''''''This is timmer used for updating the modes
                        If MainTrackBar.Value < 100 Then
                            ' Timer25 starts only while MainTrackBar is below 100. The cmplayer2
                            ' block below can start the same timer, so either player can start it.
                            Timer25.Start()
                        End If
                        ' Timer368 is tied to the main player, while Timer34 below is tied to
                        ' cmplayer2.
                        If Me.MainMediaPlayer.playState = WMPLib.WMPPlayState.wmppsPlaying Then

                            Timer368.Start()

                        End If
                    End If
                Catch ex As Exception

                End Try
            End If
            ''''''''''''''''''''''''''''
            If SelectionSwitcher2.CheckState = CheckState.Checked Then
                ' Same checks as the main player block, applied to cmplayer2 with TCount2 and
                ' TrackBar2 in place of MainListBoxQty and MainTrackBar.
                Try
                    If TCount2.Text > "1" And cmplayer2.playState = WMPLib.WMPPlayState.wmppsPlaying Then
                        ''''''This is timmer used for updating the modes
                        If TrackBar2.Value < 100 Then
                            Timer25.Start()
                        End If
                        If Me.cmplayer2.playState = WMPLib.WMPPlayState.wmppsPlaying Then
                            Timer34.Start()
                        End If
                    End If
                Catch ex As Exception

                End Try
            End If
            ''''''''''''''End new timers
        Catch ex As Exception

        End Try


    End Sub

    Private Sub MainPictureChordM_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MainPictureChordM.MouseMove
        Try
            ' diff is how far the pointer has moved since the last event. For example, with
            ' mPrevPos (10,10) and the pointer now at (15,12), diff is (5,2).
            Dim diff As Size = New Size(e.X - mPrevPos.X, _
                               e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' The form and the three CreatePic controls all move by the same diff, so they
                ' stay lined up with each other on screen.
                Location += diff
                CreatePic1.Location += diff
                CreatePic2.Location += diff
                CreatePic3.Location += diff
                ' e.Location - diff gives back the old position, (10,10) in the example. The
                ' picture has moved with the pointer, so the anchor stays where the drag started.
                mPrevPos = e.Location - diff
            Else
                ' With no left button held, the position is just recorded, so the next drag starts
                ' from where the pointer actually is.
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try

    End Sub
    Private Sub MainPictureChordM_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles MainPictureChordM.DragEnter
    End Sub
    ''' <summary>
    ''' Draws a whole number from 1 to 6 with the VB Rnd generator. Pick lives only inside the Try
    ''' block.
    ''' </summary>
    Sub randomize()
        Dim Minimum As Integer
        Dim Maximum As Integer

        Try
            Minimum = 1
            Maximum = 6
            ' Generate random value between maximum and minimum values             
            Dim Pick As Integer
            ' Rnd returns a value in [0,1), so Maximum * Rnd() + Minimum falls in [1,7) and Int
            ' floors it to 1–6. For example, Rnd 0.99 gives 5.94 + 1 = 6.94, which becomes 6.
            Pick = CInt(Int((Maximum * Rnd()) + Minimum)) ' Main Variable

        Catch ex As Exception

        End Try
    End Sub
End Class

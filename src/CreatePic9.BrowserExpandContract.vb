' Rearranges a set of sibling forms between two screen layouts and opens a news address, with each
' change wrapped in an opacity fade. The expand handler fades out, hides most panels and widgets,
' and stretches CreatePic5 and CreatePic12 over one large shared area with four narrow side
' panels. The contract handler fades out and then rebuilds the tiled layout of fixed points and
' sizes. Two pieces of state carry over between the handlers: ChangeTheMPic.Visible, which expand
' sets to True and contract reads to pick a branch, and which child of CreatePic5 is docked Fill,
' which decides whether CreatePic5 or CreatePic12 is shown. Every fade calls Thread.Sleep on the
' UI thread, so the form takes no input until the handler returns.
Imports System.Threading
Imports AxWMPLib
Partial Public Class CreatePic9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Expands the browser area to nearly the full working surface: fade out, swap in the expanded
    ''' geometry and hidden widgets, then fade the two browser forms back in.
    ''' </summary>
    Private Sub ExpandBrowser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExpandBrowser.Click
        Try
            Dim fi As Integer
            ' Nine steps from 0.9 down to 0.1 at 100 ms each, about 0.9 s. Refresh forces each
            ' step to repaint immediately, because the Sleep stops the message loop from painting.
            For fi = 90 To 10 Step -10
                Me.Opacity = fi / 100
                Me.Refresh()
                CreatePic5.Opacity = fi / 100
                CreatePic5.Refresh()
                CreatePic12.Opacity = fi / 100
                CreatePic12.Refresh()

                Threading.Thread.Sleep(100)
            Next
            ' Setting ChangeTheMPic visible is the flag that later sends ContractBrowser into its
            ' first branch.
            CreateText16.Visible = False
            Me.ChangeTheMPic.Visible = True

            ' Form.Opacity clamps values above 1.0 to fully opaque, so 100 has the same effect as
            ' 1.
            Me.Opacity = 100
            ' CreatePic12 takes focus here, before it is moved, so keyboard input goes to that
            ' browser form.
            CreatePic12.Focus()

            ' CreatePic5 and CreatePic12 share one rectangle, 1341 by 625 at (16,19), so they
            ' stack and only the visible one shows. Side panels sit at x 31 and x 1254, and 1254 +
            ' 87 = 1341 ends them flush with the browser width. Rows at y 93 and 386, each 248
            ' high, end at 341 and 634.
            CreatePic5.Location = New Point(16, 19)
            CreatePic5.Size = New Size(1341, 625)
            CreatePic12.Location = New Point(16, 19)
            CreatePic12.Size = New Size(1341, 625)
            CreatePic1.Location = New Point(31, 93)
            CreatePic1.Size = New Size(87, 248)
            CreatePic6.Location = New Point(31, 386)
            CreatePic6.Size = New Size(87, 248)
            CreatePic7.Location = New Point(1254, 93)
            CreatePic7.Size = New Size(87, 248)
            CreatePic8.Location = New Point(1254, 386)
            CreatePic8.Size = New Size(87, 248)
            CreateText16.Location = New Point(31, 355)

            ' Hides the player, logos, category buttons and transport controls so that only the
            ' stretched browser and the four side panels stay on screen.
            CPlayer.Visible = False
            CreatePic11.Visible = False
            CreatePic18.Visible = False
            CreatePic19.Visible = False
            CreatePic20.Visible = False
            Msg.Visible = False
            CreatePic21.Visible = False
            CreatePic22.Visible = False
            CreatePic23.Visible = False
            CreatePic24.Visible = False
            CreatePic26.Visible = False
            FaceCMLogo.Visible = False
            LornerixLogo.Visible = False
            AlronexLogo.Visible = False
            MediaLinksLogo.Visible = False
            VoiceWidget.Visible = False
            SocialMedias.Visible = False
            PelneliaRunner.Visible = False
            PLAY.Visible = False
            STOPLAYER.Visible = False
            FOWARDPLAYER.Visible = False
            REVERSEPLAYER.Visible = False
            ANIMALS.Visible = False
            NEWS.Visible = False
            SPORTS.Visible = False
            EDUCATION.Visible = False
            FOOD.Visible = False
            BIBLE.Visible = False
            ViewSelector.Visible = False
            TimeConfig.Visible = False


            CPlayer.Visible = False
            CreatePic1.Visible = True
            CreatePic1.CreatePictureBox1.Visible = True
            CreatePic4.Visible = False

            CreatePic11.Visible = False

            CreatePic13.Visible = False
            CreatePic14.Visible = False
            CreatePic15.Visible = False
            CreatePic16.Visible = False


            ' A visible PelneliaSelect would cover the expanded area, so it is minimized rather
            ' than hidden.
            If PelneliaSelect.Visible = True Then
                PelneliaSelect.WindowState = FormWindowState.Minimized
            End If


            Dim i As Double

            ' The Double counter rises by 0.1 from 0 until it passes 1.1 and ends at full opacity.
            ' The 50 ms steps make this fade-in faster than the fade-out above.
            For i = 0 To 1.1 Step +0.1
                CreatePic5.Opacity = i
                CreatePic5.Refresh()
                CreatePic12.Opacity = i
                CreatePic12.Refresh()

                Threading.Thread.Sleep(50)
            Next     'Increase

            ' Pins both forms to fully opaque. The last loop value can fall just short of 1
            ' because of floating-point drift.
            CreatePic5.Opacity = 100
            CreatePic12.Opacity = 100

        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Restores the tiled layout. The branch taken depends on whether ChangeTheMPic is visible,
    ''' which ExpandBrowser always leaves True.
    ''' </summary>
    Private Sub ContractBrowser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContractBrowser.Click
        Try
            Dim fi As Integer
            ' Same nine-step fade as ExpandBrowser, but at 50 ms per step, about 0.45 s.
            For fi = 90 To 10 Step -10
                Me.Opacity = fi / 100
                Me.Refresh()
                CreatePic5.Opacity = fi / 100
                CreatePic5.Refresh()
                CreatePic12.Opacity = fi / 100
                CreatePic12.Refresh()

                Threading.Thread.Sleep(50)
            Next

            Me.Opacity = 100
            ' This branch follows an expand. The else branch covers a form on which ChangeTheMPic
            ' was never shown.
            If ChangeTheMPic.Visible = True Then

                CreateText16.Visible = True
                Me.ChangeTheMPic.Visible = True
                ' CreatePic5 stays on top when its web preview, player, PDF viewer or pictures
                ' display is docked Fill, that is, when it holds content. Otherwise CreatePic12
                ' takes the shared rectangle.
                If CreatePic5.WebPreviewDisplay.Dock = DockStyle.Fill Then
                    CreatePic12.Visible = False
                    CreatePic5.Visible = True
                ElseIf CreatePic5.cmplayer1.Dock = DockStyle.Fill Then
                    CreatePic12.Visible = False
                    CreatePic5.Visible = True
                ElseIf CreatePic5.PDFdocumentViewer.Dock = DockStyle.Fill Then
                    CreatePic12.Visible = False
                    CreatePic5.Visible = True
                ElseIf CreatePic5.MyPicturesDisplay.Dock = DockStyle.Fill Then
                    CreatePic12.Visible = False
                    CreatePic5.Visible = True
                Else
                    CreatePic5.Visible = False
                    CreatePic12.Visible = True
                End If
                If PelneliaSelect.Visible = True Then
                    PelneliaSelect.WindowState = FormWindowState.Minimized
                End If
                ' Under late binding, False converts to 0, which is CheckState.Unchecked.
                CreatePic16.WebPreview.CheckState = False

                CPlayer.Visible = True
                CreatePic1.Visible = True
                CreatePic1.CreatePictureBox1.Visible = True
                CreatePic2.Visible = True
                CreatePic3.Visible = True
                CreatePic4.Visible = True
                CreatePic6.Visible = True
                CreatePic7.Visible = True
                CreatePic8.Visible = True
                PLAYLISTCOLOR.Visible = True

                ' Keeps CreatePic12 and CreatePic5 mutually exclusive after the If chain, so the
                ' shown-content choice survives the block of Visible = True lines.
                CreatePic12.Visible = Not CreatePic5.Visible
                CreatePic13.Visible = True
                CreatePic14.Visible = True
                CreatePic15.Visible = True
                CreatePic16.Visible = True
                CreatePic17.Visible = True

                ' Each CreateText form exposes an inner Text1 control. The inner control is made
                ' visible, not the form itself.
                CreateText1.Text1.Visible = True
                CreateText2.Text1.Visible = True
                CreateText3.Text1.Visible = True
                CreateText4.Text1.Visible = True
                CreateText5.Text1.Visible = True
                CreateText6.Text1.Visible = True
                CreateText7.Text1.Visible = True
                CreateText8.Text1.Visible = True
                CreateText16.Text1.Visible = True

                ' Layout errors in this inner Try are swallowed, so a failure here still lets the
                ' fade-in below run.
                Try
                    CPlayer.Location = New Point(322, 20)
                    CPlayer.PlayerGroup1.Location = New Point(0, 291)
                    CPlayer.ChordsDJList1.Location = New Point(0, 0)
                    CPlayer.Size = New Size(317, 772)
                    ' CreatePic1 is placed by its own PicChanger method instead of fixed
                    ' coordinates, unlike the else branch.
                    CreatePic1.PicChanger()
                    CreatePic2.Location = New Point(660, 319)
                    CreatePic3.Location = New Point(633, 319)
                    CreatePic4.Location = New Point(15, 15)
                    CreatePic4.Size = New Size(300, 500)
                    ' CreatePic5 and CreatePic12 again share one rectangle, now 667 by 487 at
                    ' (691,19), half the expanded width.
                    CreatePic5.Location = New Point(691, 19)
                    CreatePic5.Size = New Size(667, 487)
                    CreatePic6.Location = New Point(549, 386)
                    CreatePic6.Size = New Size(136, 68)
                    CreatePic7.Location = New Point(549, 457)
                    CreatePic7.Size = New Size(67, 49)
                    CreatePic8.Location = New Point(618, 457)
                    CreatePic8.Size = New Size(66, 49)
                    CreatePic12.Location = New Point(691, 19)
                    CreatePic12.Size = New Size(667, 487)
                    CreateText16.Location = New Point(605, 323)
                    CreatePic16.Location = New Point(691, 514)
                    CreatePic16.Size = New Size(667, 40)
                    ' Bottom bars stack at 45 px pitch with 40 px height. CreatePic15 ends at 514
                    ' + 40 = 554 before CreatePic14 at 559, which ends at 599 before CreatePic13
                    ' at 604, which ends at 644 before this form at 648.
                    CreatePic14.Location = New Point(15, 559)
                    CreatePic14.Size = New Size(1343, 40)
                    CreatePic15.Location = New Point(15, 514)
                    CreatePic15.Size = New Size(669, 40)
                    CreatePic13.Location = New Point(15, 604)
                    CreatePic13.Size = New Size(1343, 40)
                    ' This form shrinks itself into the 1343 by 40 strip at the bottom of the
                    ' stack.
                    Me.Location = New Point(15, 648)
                    Me.Size = New Size(1343, 40)
                    CreatePic11.Location = New Point(159, 459)
                    CreatePic11.Size = New Size(23, 23)

                    PLAYLISTCOLOR.Location = New Point(661, 351)
                    PLAYLISTCOLOR.Size = New Size(23, 23)
                    CreatePic17.Location = New Point(633, 351)
                    CreatePic17.Size = New Size(23, 23)
                    CPlayer.ChordsDJList1.Size = New Size(363, 287)

                    ' Normal state is forced so that the sizes set above apply to forms that may
                    ' have been minimized or maximized.
                    CPlayer.WindowState = FormWindowState.Normal
                    CreatePic2.WindowState = FormWindowState.Normal
                    CreatePic3.WindowState = FormWindowState.Normal
                    CreatePic4.WindowState = FormWindowState.Normal
                    CreatePic5.WindowState = FormWindowState.Normal
                Catch
                End Try
                Dim i As Double

                ' Fade-in at 100 ms per step, slower than the fade-out. The values above 1 clamp
                ' to opaque.
                For i = 0 To 1.1 Step +0.1
                    CreatePic5.Opacity = i
                    CreatePic5.Refresh()
                    CreatePic12.Opacity = i
                    CreatePic12.Refresh()

                    Threading.Thread.Sleep(100)
                Next     'Increase

                CreatePic5.Opacity = 100
                CreatePic12.Opacity = 100
                Exit Sub
            Else

                Try
                    Try
                        Me.ChangeTheMPic.Visible = True
                        ' Unlike the first branch, CreatePic1 gets fixed coordinates here, and
                        ' both browser forms are shown together regardless of docked content.
                        CreatePic1.Location = New Point(43, 46)
                        CreatePic1.Size = New Size(242, 440)
                        CreatePic4.Location = New Point(15, 15)
                        CreatePic4.Size = New Size(300, 500)
                        ' Clearing TopMost lets CreatePic4 drop behind the other tiled forms at
                        ' the shared origin (15,15).
                        CreatePic4.TopMost = False
                        CreatePic5.Visible = True
                        CreatePic12.Visible = True
                        CreateText16.Visible = True
                        CPlayer.Visible = True
                        CreatePic1.Visible = True
                        CreatePic1.CreatePictureBox1.Visible = True
                        CreatePic2.Visible = True
                        CreatePic3.Visible = True
                        CreatePic4.Visible = True
                        CreatePic6.Visible = True
                        CreatePic7.Visible = True
                        CreatePic8.Visible = True
                        PLAYLISTCOLOR.Visible = True
                        CreatePic12.Visible = True
                        CreatePic13.Visible = True
                        CreatePic14.Visible = True
                        CreatePic15.Visible = True
                        CreatePic16.Visible = True
                        CreatePic17.Visible = True
                        CreateText1.Text1.Visible = True
                        CreateText2.Text1.Visible = True
                        CreateText3.Text1.Visible = True
                        CreateText4.Text1.Visible = True
                        CreateText5.Text1.Visible = True
                        CreateText6.Text1.Visible = True
                        CreateText7.Text1.Visible = True
                        CreateText8.Text1.Visible = True
                        CreateText16.Text1.Visible = True
                        ' Same fixed tiled geometry as the first branch, minus the CreatePic4 and
                        ' CreatePic1 placement already done above.
                        Try
                            CPlayer.Location = New Point(322, 20)
                            CPlayer.PlayerGroup1.Location = New Point(0, 291)
                            CPlayer.ChordsDJList1.Location = New Point(0, 0)
                            CPlayer.Size = New Size(317, 772)

                            CreatePic2.Location = New Point(660, 319)
                            CreatePic3.Location = New Point(633, 319)

                            CreatePic5.Location = New Point(691, 19)
                            CreatePic5.Size = New Size(667, 487)
                            CreatePic6.Location = New Point(549, 386)
                            CreatePic6.Size = New Size(136, 68)
                            CreatePic7.Location = New Point(549, 457)
                            CreatePic7.Size = New Size(67, 49)
                            CreatePic8.Location = New Point(618, 457)
                            CreatePic8.Size = New Size(66, 49)
                            CreatePic12.Location = New Point(691, 19)
                            CreatePic12.Size = New Size(667, 487)
                            CreateText16.Location = New Point(605, 323)
                            CreatePic16.Location = New Point(691, 514)
                            CreatePic16.Size = New Size(667, 40)
                            CreatePic14.Location = New Point(15, 559)
                            CreatePic14.Size = New Size(1343, 40)
                            CreatePic15.Location = New Point(15, 514)
                            CreatePic15.Size = New Size(669, 40)
                            CreatePic13.Location = New Point(15, 604)
                            CreatePic13.Size = New Size(1343, 40)
                            Me.Location = New Point(15, 648)
                            Me.Size = New Size(1343, 40)
                            CreatePic11.Location = New Point(159, 459)
                            CreatePic11.Size = New Size(23, 23)

                            PLAYLISTCOLOR.Location = New Point(661, 351)
                            PLAYLISTCOLOR.Size = New Size(23, 23)
                            CreatePic17.Location = New Point(633, 351)
                            CreatePic17.Size = New Size(23, 23)
                            CPlayer.ChordsDJList1.Size = New Size(363, 287)

                            CPlayer.WindowState = FormWindowState.Normal
                            CreatePic2.WindowState = FormWindowState.Normal
                            CreatePic3.WindowState = FormWindowState.Normal
                            CreatePic4.WindowState = FormWindowState.Normal
                            CreatePic5.WindowState = FormWindowState.Normal
                        Catch
                        End Try


                        ' Same 100 ms fade-in as the first branch.
                        Dim i As Double

                        For i = 0 To 1.1 Step +0.1
                            CreatePic5.Opacity = i
                            CreatePic5.Refresh()
                            CreatePic12.Opacity = i
                            CreatePic12.Refresh()

                            Threading.Thread.Sleep(100)
                        Next     'Increase

                        CreatePic5.Opacity = 100
                        CreatePic12.Opacity = 100

                    Catch ex As Exception
                    End Try

                Catch ex As Exception
                End Try
            End If
        Catch e1 As Exception


        End Try
    End Sub

    ''' <summary>
    ''' Clicking the news label fades this form, restores it, then opens the label text as a web
    ''' address.
    ''' </summary>
    Private Sub CurrentNewsDisp_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CurrentNewsDisp.MouseClick
        Try

            Dim i As Integer

            ' Only this form fades here, nine steps at 100 ms, while the browser forms keep their
            ' opacity.
            For i = 90 To 10 Step -10
                Me.Opacity = i / 100
                Me.Refresh()
                Threading.Thread.Sleep(100)
            Next

            Me.Opacity = 100

            Try
                Process.Start("www." & CurrentNewsDisp.Text)
            Catch ex As Exception
                ' If the shell cannot start the built address, a fixed news address is opened
                ' instead. An error from this fallback reaches the outer Catch and is discarded.
                Process.Start("http://www.newsportal.example")
            End Try

        Catch e1 As Exception

        End Try
    End Sub

End Class

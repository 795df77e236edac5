' Runs a wizard that turns one window, CreatePic13, into a full-screen backdrop showing a picture,
' a web page or a video, with the small art tool windows floating on top of it. The click handler
' first fades out and hides the main form and the other tool windows, and saves the three
' PelneliaWebArt flags as False. It then asks up to three Yes/No questions in turn. The first Yes
' docks one content control to fill CreatePic13, sets only its matching flag, and jumps to a
' shared finishing label. That label reads the flags: if any is set, the backdrop is maximized and
' the tool windows are stacked at the top left as topmost windows; if none is set, the previous
' windowed layout is rebuilt and the WebArt check is cleared.
Imports System.IO
Imports System.Drawing.Point
Imports System.Drawing.Size
Imports System.Security.Permissions
Imports System.Threading
Imports System.Threading.Thread
Imports WMPLib
Imports AxWMPLib
Imports System.Runtime.InteropServices
Partial Public Class PelneliaSelect
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Click handler for WebArt. The whole body sits in one Try whose Catch falls back to showing
    ''' CreatePic13's browser at its home page. Control reaches Transparency168 in one of two ways:
    ''' by a GoTo from a chosen branch, or by falling through after all three prompts are declined.
    ''' </summary>
    Private Sub WebArt_Click(sender As System.Object, e As System.EventArgs) Handles WebArt.Click

        Try
            Dim i As Integer
            ' Fades the main form out in nine steps, from 0.9 down to 0.1, pausing 50 ms each
            ' time, about 450 ms in all. Refresh repaints each step because Sleep blocks the UI
            ' thread and no other painting happens meanwhile.
            For i = 90 To 10 Step -10
                Me.Opacity = i / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
            Next i

            Me.WindowState = FormWindowState.Minimized
            ' The three flags are cleared and saved before any prompt. So if every prompt is
            ' declined, they are still False when tested at Transparency168, which selects the
            ' restore branch.
            My.Settings.PelneliaWebArtPic = False
            My.Settings.PelneliaWebArtVid = False
            My.Settings.PelneliaWebArtWeb = False
            My.Settings.Save()

            ' Hides and minimizes tool windows so they do not cover the wizard dialogs.
            ' CreatePic6, 7, 8, 2, 3, 17 and PLAYLISTCOLOR are instead minimized and made fully
            ' transparent, and the finishing branch later brings them back.
            CreatePic5.Visible = False
            CreatePic12.Visible = False
            CreatePic16.Visible = False
            CreatePic15.Visible = False
            CreatePic14.Visible = False
            CreatePic4.Visible = False
            CreatePic1.Visible = False
            CPlayer.Visible = False
            CreateText16.Visible = False
            CreatePic9.Visible = False
            CreatePic5.WindowState = FormWindowState.Minimized
            CreatePic16.WindowState = FormWindowState.Minimized
            CreatePic15.WindowState = FormWindowState.Minimized
            CreatePic14.WindowState = FormWindowState.Minimized
            CreatePic4.WindowState = FormWindowState.Minimized
            CreatePic1.WindowState = FormWindowState.Minimized
            CPlayer.WindowState = FormWindowState.Minimized
            CreateText16.WindowState = FormWindowState.Minimized
            CreatePic12.WindowState = FormWindowState.Minimized
            CreatePic9.WindowState = FormWindowState.Minimized
            CreatePic6.WindowState = FormWindowState.Minimized
            CreatePic7.WindowState = FormWindowState.Minimized
            CreatePic8.WindowState = FormWindowState.Minimized
            CreatePic2.WindowState = FormWindowState.Minimized
            CreatePic3.WindowState = FormWindowState.Minimized
            PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
            CreatePic17.WindowState = FormWindowState.Minimized
            CreatePic6.Opacity = 0
            CreatePic7.Opacity = 0
            CreatePic8.Opacity = 0
            CreatePic2.Opacity = 0
            CreatePic3.Opacity = 0
            PLAYLISTCOLOR.Opacity = 0
            CreatePic17.Opacity = 0
            ' Stops PlayerControl's Timer368 and switches the CreatePic15 link buttons to show
            ' Start instead of Pause.
            PlayerControl.Timer368.Stop()
            CreatePic15.LinksPause.Visible = False
            CreatePic15.LinksStart.Visible = True

            ' If the backdrop is already maximized from an earlier run, it stays on screen.
            ' Otherwise it is made transparent and hidden while the prompts are shown.
            If CreatePic13.WindowState = FormWindowState.Maximized Then
                CreatePic13.Visible = True
            Else
                CreatePic13.Opacity = 0
                Me.WindowState = FormWindowState.Minimized
                CreatePic13.Visible = False
            End If


            Try
                Dim Answer As DialogResult
                ' First bilingual prompt; Yes selects picture mode.
                Answer = MessageBox.Show("Would you like to create an Art on top of a Picture?" & vbCr & vbCr & vbCr _
            & "Desea crear un Arte encima de una Fotografía?" & vbCr, "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, Global.System.Windows.Forms.MessageBoxIcon.Question)
                If Answer = Windows.Forms.DialogResult.Yes Then

                    Try
                        ' Cancelling resets the dialog, and Exit Try leaves only this inner block.
                        ' The layout below therefore still switches to picture mode, showing
                        ' whatever image the picture box already holds.
                        If OpenFileDialog2.ShowDialog() = DialogResult.Cancel Then
                            OpenFileDialog2.Reset()
                            Exit Try
                        Else
                            OpenFileDialog2.Title = "Pelnelia"
                            OpenFileDialog2.Multiselect = False

                            ' Loads the chosen file, then replaces it with a copy scaled to 320 by
                            ' 240 pixels. SetResolution changes only the DPI metadata, not the
                            ' pixel size. A load or scaling failure is swallowed by the empty
                            ' Catch, and the mode switch continues.
                            CreatePic13.CreatePictureBox1.Load(OpenFileDialog2.FileName)
                            Dim Size1 As New Size(320, 240)
                            Dim Bitmap1 As New Bitmap(CreatePic13.CreatePictureBox1.Image, Size1)
                            Bitmap1.SetResolution(320, 240)
                            CreatePic13.CreatePictureBox1.Image = Bitmap1

                        End If
                    Catch
                    End Try


                    ' Picture mode hides and undocks the TableLayoutPanel, player and browser, and
                    ' docks only the picture box to fill. Panel1 to Panel4 are shown in every
                    ' content mode and hidden only in the restore branch.
                    CreatePic13.TableLayoutPanel1.Visible = False
                    CreatePic13.TableLayoutPanel1.Dock = DockStyle.None

                    CreatePic13.cmplayer1.Visible = False
                    CreatePic13.cmplayer1.Dock = DockStyle.None

                    CreatePic13.WebBrowser1.Visible = False
                    CreatePic13.WebBrowser1.Dock = DockStyle.None

                    CreatePic13.CreatePictureBox1.Dock = DockStyle.Fill
                    CreatePic13.CreatePictureBox1.Visible = True
                    CreatePic13.Panel1.Visible = True
                    CreatePic13.Panel2.Visible = True
                    CreatePic13.Panel3.Visible = True
                    CreatePic13.Panel4.Visible = True
                    ' Exactly one flag is set True and saved. The web and video branches do the
                    ' same for their own flag, so at most one flag is True when Transparency168 is
                    ' reached.
                    My.Settings.PelneliaWebArtPic = True
                    My.Settings.PelneliaWebArtVid = False
                    My.Settings.PelneliaWebArtWeb = False
                    My.Settings.Save()

                    ' Skips the remaining prompts. Visual Basic allows GoTo to leave a Try block,
                    ' so this jump out to the label is legal.
                    GoTo Transparency168


                End If

                Dim OpenVideoWebWebUrl As String
                Dim OpenVideoWeb As DialogResult

                ' Second prompt, reached only when the picture prompt was answered No.
                OpenVideoWeb = MessageBox.Show("Would you like to create an Art on top of a Web Page?" & vbCr & vbCr & vbCr _
            & "Desea hacer un Arte encima de una Página de Internet?" & vbCr, "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, Global.System.Windows.Forms.MessageBoxIcon.Question)
                If OpenVideoWeb = Windows.Forms.DialogResult.Yes Then


                    Dim AskUrl As DialogResult
                    AskUrl = MessageBox.Show("Would you like to enter a Web Url Page now?" & vbCr & vbCr & vbCr _
            & "Desea entrar una Dirección de la Página de Internet ahora?" & vbCr, "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, Global.System.Windows.Forms.MessageBoxIcon.Question)
                    ' With Yes, the typed address is passed to Navigate; with No, the browser
                    ' opens its home page instead.
                    If AskUrl = Windows.Forms.DialogResult.Yes Then

                        OpenVideoWebWebUrl = InputBox("Enter the Url Page" & vbCr & vbCr & "Entrar la Dirección de la Página de Internet", "Pelnelia")
                        CreatePic13.WebBrowser1.Navigate(OpenVideoWebWebUrl.ToString)
                    Else
                        CreatePic13.WebBrowser1.GoHome()
                    End If


                    CreatePic13.TableLayoutPanel1.Visible = False
                    CreatePic13.TableLayoutPanel1.Dock = DockStyle.None

                    CreatePic13.cmplayer1.Visible = False
                    CreatePic13.cmplayer1.Dock = DockStyle.None

                    CreatePic13.CreatePictureBox1.Visible = False
                    CreatePic13.CreatePictureBox1.Dock = DockStyle.None

                    ' Web mode docks the browser to fill, with the picture box and player hidden
                    ' and undocked.
                    CreatePic13.WebBrowser1.Dock = DockStyle.Fill
                    CreatePic13.WebBrowser1.Visible = True
                    CreatePic13.Panel1.Visible = True
                    CreatePic13.Panel2.Visible = True
                    CreatePic13.Panel3.Visible = True
                    CreatePic13.Panel4.Visible = True

                    My.Settings.PelneliaWebArtWeb = True
                    My.Settings.PelneliaWebArtVid = False
                    My.Settings.PelneliaWebArtPic = False
                    My.Settings.Save()


                    GoTo Transparency168


                End If

                Dim OpenVideoWebFileName As String
                Dim OpenVideoWebAnswer As DialogResult

                ' Third prompt, reached only when the first two were declined. A No here leaves
                ' all flags False and falls through to Transparency168.
                OpenVideoWebAnswer = MessageBox.Show("Would you like to create an Art on top of a Video?" & vbCr & vbCr & vbCr _
                & "Desea hacer un Arte encima de un Video?" & vbCr, "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, Global.System.Windows.Forms.MessageBoxIcon.Question)
                If OpenVideoWebAnswer = Windows.Forms.DialogResult.Yes Then
                    Try
                        OpenFileDialog1.Multiselect = False
                        OpenFileDialog1.Title = "Open a Music or Video File"

                        ' As in picture mode, cancelling skips only the file setup. The player is
                        ' still docked and shown below, holding whatever URL it had before.
                        If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                            OpenFileDialog1.Reset()
                            Exit Try
                        Else
                            OpenVideoWebFileName = OpenFileDialog1.FileName
                            ' Assigning URL loads the file into the player. Its volume is copied
                            ' once, at this moment, from the trackbar on CreatePic15.
                            CreatePic13.cmplayer1.URL = OpenVideoWebFileName
                            CreatePic13.cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
                            CreatePic13.cmplayer1.Refresh()
                            CreatePic13.cmplayer1.Focus()

                        End If
                    Catch ex As Exception


                    End Try

                    CreatePic13.TableLayoutPanel1.Visible = False
                    CreatePic13.TableLayoutPanel1.Dock = DockStyle.None

                    CreatePic13.CreatePictureBox1.Visible = False
                    CreatePic13.CreatePictureBox1.Dock = DockStyle.None

                    CreatePic13.WebBrowser1.Visible = False
                    CreatePic13.WebBrowser1.Dock = DockStyle.None

                    ' Video mode docks the player to fill. Refresh and Focus are called again
                    ' after the layout change, since the earlier calls ran while the player was
                    ' still undocked.
                    CreatePic13.cmplayer1.Dock = DockStyle.Fill
                    CreatePic13.cmplayer1.Visible = True
                    CreatePic13.Panel1.Visible = True
                    CreatePic13.Panel2.Visible = True
                    CreatePic13.Panel3.Visible = True
                    CreatePic13.Panel4.Visible = True

                    My.Settings.PelneliaWebArtVid = True
                    My.Settings.PelneliaWebArtWeb = False
                    My.Settings.PelneliaWebArtPic = False
                    My.Settings.Save()

                    CreatePic13.cmplayer1.Refresh()
                    CreatePic13.cmplayer1.Focus()


                    GoTo Transparency168


                End If

            Catch ex As Exception
                ' Any exception from the prompts or mode setup falls back to the browser at its
                ' home page in place of the TableLayoutPanel. The flags are not touched here, so
                ' the outcome at Transparency168 depends on which flag, if any, was saved before
                ' the error.
                CreatePic13.TableLayoutPanel1.Dock = DockStyle.None
                CreatePic13.TableLayoutPanel1.Visible = False
                CreatePic13.WebBrowser1.Dock = DockStyle.Fill
                CreatePic13.WebBrowser1.Visible = True
                CreatePic13.WebBrowser1.GoHome()
            End Try

' Shared finishing point. The 500 ms pause blocks the UI thread before the layout is chosen from
' the flags.
Transparency168:


            System.Threading.Thread.Sleep(500)

            ' A set flag means a content mode was chosen. Form.Opacity is a fraction from 0 to 1,
            ' and larger values are taken as fully opaque, so 100 here and below means full
            ' opacity.
            If My.Settings.PelneliaWebArtPic Or My.Settings.PelneliaWebArtVid Or My.Settings.PelneliaWebArtWeb Then
                CreatePic13.WindowState = FormWindowState.Maximized
                CreatePic13.Opacity = 100
                CreatePic13.Visible = True
                Me.Opacity = 100
                ' Stops CreatePic18's Timer1 while the backdrop is shown.
                CreatePic18.Timer1.Stop()
                ' Stacks the sixteen CreateText windows down the left edge, 45 pixels apart
                ' starting at y 15; for example, CreateText16 lands at 15 + 45 × 15 = 690. Every
                ' other window listed after them is placed at the same corner point (5, 15), so
                ' they overlap one another.
                CreateText1.Location = New Global.System.Drawing.Point(10, 15)
                CreateText2.Location = New Global.System.Drawing.Point(10, 60)
                CreateText3.Location = New Global.System.Drawing.Point(10, 105)
                CreateText4.Location = New Global.System.Drawing.Point(10, 150)
                CreateText5.Location = New Global.System.Drawing.Point(10, 195)
                CreateText6.Location = New Global.System.Drawing.Point(10, 240)
                CreateText7.Location = New Global.System.Drawing.Point(10, 285)
                CreateText8.Location = New Global.System.Drawing.Point(10, 330)
                CreateText9.Location = New Global.System.Drawing.Point(10, 375)
                CreateText10.Location = New Global.System.Drawing.Point(10, 420)
                CreateText11.Location = New Global.System.Drawing.Point(10, 465)
                CreateText12.Location = New Global.System.Drawing.Point(10, 510)
                CreateText13.Location = New Global.System.Drawing.Point(10, 555)
                CreateText14.Location = New Global.System.Drawing.Point(10, 600)
                CreateText15.Location = New Global.System.Drawing.Point(10, 645)
                CreateText16.Location = New Global.System.Drawing.Point(10, 690)
                CreatePic18.Location = New Global.System.Drawing.Point(5, 15)
                CreatePic19.Location = New Global.System.Drawing.Point(5, 15)
                CreatePic20.Location = New Global.System.Drawing.Point(5, 15)
                CreatePic21.Location = New Global.System.Drawing.Point(5, 15)
                CreatePic22.Location = New Global.System.Drawing.Point(5, 15)
                CreatePic23.Location = New Global.System.Drawing.Point(5, 15)
                CreatePic24.Location = New Global.System.Drawing.Point(5, 15)
                CreatePic26.Location = New Global.System.Drawing.Point(5, 15)
                CreatePic2.Location = New Global.System.Drawing.Point(5, 15)
                CreatePic3.Location = New Global.System.Drawing.Point(5, 15)
                PLAYLISTCOLOR.Location = New Global.System.Drawing.Point(5, 15)
                CreatePic17.Location = New Global.System.Drawing.Point(5, 15)
                FaceCMLogo.Location = New Global.System.Drawing.Point(5, 15)
                LornerixLogo.Location = New Global.System.Drawing.Point(5, 15)
                AlronexLogo.Location = New Global.System.Drawing.Point(5, 15)
                MediaLinksLogo.Location = New Global.System.Drawing.Point(5, 15)
                VoiceWidget.Location = New Global.System.Drawing.Point(5, 15)
                SocialMedias.Location = New Global.System.Drawing.Point(5, 15)
                PelneliaRunner.Location = New Global.System.Drawing.Point(5, 15)
                PLAY.Location = New Global.System.Drawing.Point(5, 15)
                STOPLAYER.Location = New Global.System.Drawing.Point(5, 15)
                FOWARDPLAYER.Location = New Global.System.Drawing.Point(5, 15)
                REVERSEPLAYER.Location = New Global.System.Drawing.Point(5, 15)
                ANIMALS.Location = New Global.System.Drawing.Point(5, 15)
                NEWS.Location = New Global.System.Drawing.Point(5, 15)
                SPORTS.Location = New Global.System.Drawing.Point(5, 15)
                EDUCATION.Location = New Global.System.Drawing.Point(5, 15)
                TimeConfig.Location = New Global.System.Drawing.Point(5, 15)
                FOOD.Location = New Global.System.Drawing.Point(5, 15)
                BIBLE.Location = New Global.System.Drawing.Point(5, 15)
                ViewSelector.Location = New Global.System.Drawing.Point(5, 15)
                Msg.Location = New Global.System.Drawing.Point(5, 15)
                CreatePic6.Location = New Global.System.Drawing.Point(5, 15)
                CreatePic7.Location = New Global.System.Drawing.Point(5, 15)
                CreatePic8.Location = New Global.System.Drawing.Point(5, 15)


                ' Brings back the seven windows that were made transparent and minimized at the
                ' start.
                CreatePic6.Opacity = 100
                CreatePic7.Opacity = 100
                CreatePic8.Opacity = 100
                CreatePic2.Opacity = 100
                CreatePic3.Opacity = 100
                PLAYLISTCOLOR.Opacity = 100
                CreatePic17.Opacity = 100

                CreatePic6.WindowState = FormWindowState.Normal
                CreatePic7.WindowState = FormWindowState.Normal
                CreatePic8.WindowState = FormWindowState.Normal
                CreatePic2.WindowState = FormWindowState.Normal
                CreatePic3.WindowState = FormWindowState.Normal
                PLAYLISTCOLOR.WindowState = FormWindowState.Normal
                CreatePic17.WindowState = FormWindowState.Normal

                CreatePic6.Visible = True
                CreatePic7.Visible = True
                CreatePic8.Visible = True
                CreatePic2.Visible = True
                CreatePic3.Visible = True
                PLAYLISTCOLOR.Visible = True
                CreatePic17.Visible = True

                ' Checks PicsTopMode and makes the same seven windows TopMost, so they stay above
                ' the maximized backdrop.
                PicsTopMode.CheckState = CheckState.Checked
                CreatePic2.TopMost = True
                CreatePic3.TopMost = True
                PLAYLISTCOLOR.TopMost = True
                CreatePic17.TopMost = True
                CreatePic6.TopMost = True
                CreatePic7.TopMost = True
                CreatePic8.TopMost = True
                ' Leaves the handler so the restore branch below does not run.
                Exit Sub
            Else

' Restore branch, run only when no flag is set, which after the reset above means every prompt was
' declined.
TransparencyDone395:

                Try
                    Dim i69 As Integer
                    ' Fades the main form out as at the start, then cycles it through minimized
                    ' and normal while fully transparent.
                    For i69 = 90 To 10 Step -10
                        Me.Opacity = i69 / 100
                        Me.Refresh()
                        System.Threading.Thread.Sleep(50)
                    Next i69

                    Opacity = 0
                    Me.WindowState = FormWindowState.Minimized

                    Opacity = 0
                    Me.WindowState = FormWindowState.Normal

                    ' AllowTransparency is set before TransparencyKey, so CreatePic13's black
                    ' pixels become see-through.
                    CreatePic13.AllowTransparency = True
                    CreatePic13.TransparencyKey = Color.Black
                    Dim TransparencyStep As Double
                    ' Fades the main form back in by 0.1 every 100 ms. Steps of the Double counter
                    ' past 1.0, up to the 1.1 bound, only keep it fully opaque.
                    For TransparencyStep = 0 To 1.1 Step +0.1
                        Me.Opacity = TransparencyStep
                        Me.Refresh()
                        System.Threading.Thread.Sleep(100)
                    Next TransparencyStep


                    Me.Opacity = 100
                    Me.WindowState = FormWindowState.Normal
                    CreatePic13.Opacity = 100
                    CreatePic13.WindowState = FormWindowState.Normal


                    ' Puts CreatePic13 back to its TableLayoutPanel content, hides the player and
                    ' browser, clears the browser URL, and hides Panel1 to Panel4. This undoes
                    ' whatever content mode an earlier run left behind.
                    CreatePic13.TableLayoutPanel1.Dock = DockStyle.Fill
                    CreatePic13.TableLayoutPanel1.Visible = True

                    CreatePic13.cmplayer1.Dock = DockStyle.None
                    CreatePic13.cmplayer1.Visible = False

                    CreatePic13.WebBrowser1.Dock = DockStyle.None
                    CreatePic13.WebBrowser1.Visible = False
                    CreatePic13.WebBrowser1.Url = Nothing

                    CreatePic13.Panel1.Visible = False
                    CreatePic13.Panel2.Visible = False
                    CreatePic13.Panel3.Visible = False
                    CreatePic13.Panel4.Visible = False

                Catch ex As Exception

                End Try

                ' Unchecks PicsTopMode and removes TopMost from CreatePic6, 7 and 8 only; the
                ' other four windows made topmost in backdrop mode keep that setting.
                PicsTopMode.CheckState = CheckState.Unchecked
                CreatePic6.TopMost = False
                CreatePic7.TopMost = False
                CreatePic8.TopMost = False

                ' Restores normal window state and visibility for the tool windows hidden or
                ' minimized at the start, together with CreatePic18 and CreatePic13.
                CreatePic18.WindowState = FormWindowState.Normal
                CreatePic3.WindowState = FormWindowState.Normal
                CreatePic17.WindowState = FormWindowState.Normal
                PLAYLISTCOLOR.WindowState = FormWindowState.Normal
                CreatePic5.WindowState = FormWindowState.Normal
                CreatePic12.WindowState = FormWindowState.Normal
                CreatePic8.WindowState = FormWindowState.Normal
                CreatePic16.WindowState = FormWindowState.Normal
                CreatePic15.WindowState = FormWindowState.Normal
                CreatePic14.WindowState = FormWindowState.Normal
                CreatePic13.WindowState = FormWindowState.Normal
                CreatePic4.WindowState = FormWindowState.Normal
                CreatePic1.WindowState = FormWindowState.Normal
                CPlayer.WindowState = FormWindowState.Normal
                CreatePic6.WindowState = FormWindowState.Normal
                CreatePic7.WindowState = FormWindowState.Normal
                CreateText16.WindowState = FormWindowState.Normal
                CreatePic9.WindowState = FormWindowState.Normal
                CreatePic2.WindowState = FormWindowState.Normal

                CreatePic18.Visible = True
                CreatePic8.Visible = True
                CreatePic16.Visible = True
                CreatePic15.Visible = True
                CreatePic14.Visible = True
                CreatePic13.Visible = True
                CreatePic4.Visible = True
                CreatePic1.Visible = True
                CPlayer.Visible = True
                CreatePic6.Visible = True
                CreatePic7.Visible = True
                CreateText16.Visible = True
                CreatePic9.Visible = True
                CreatePic3.Visible = True
                CreatePic17.Visible = True
                PLAYLISTCOLOR.Visible = True
                CreatePic5.Visible = True
                CreatePic12.Visible = True
                CreatePic2.Visible = True

                Try
                    ' Rebuilds the windowed layout at fixed pixel positions. The row at y 514
                    ' holds CreatePic15 and CreatePic16. Below it, the 1343-wide bars CreatePic14,
                    ' CreatePic13 and CreatePic9 sit at y 559, 604 and 648, each 40 high.
                    ' CreatePic13 thus becomes a 40-pixel strip rather than a backdrop. Errors in
                    ' this block are ignored by the empty Catch.
                    CPlayer.Location = New Global.System.Drawing.Point(322, 20)
                    CPlayer.Size = New Global.System.Drawing.Size(317, 772)
                    CPlayer.PlayerGroup1.Location = New Global.System.Drawing.Point(0, 291)
                    CPlayer.ChordsDJList1.Location = New Global.System.Drawing.Point(0, 0)
                    CPlayer.ChordsDJList1.Size = New Global.System.Drawing.Size(363, 287)
                    CreatePic2.Location = New Global.System.Drawing.Point(660, 319)
                    CreatePic2.Size = New Global.System.Drawing.Size(23, 23)
                    CreatePic3.Location = New Global.System.Drawing.Point(633, 319)
                    CreatePic3.Size = New Global.System.Drawing.Size(23, 23)
                    CreatePic4.Location = New Global.System.Drawing.Point(15, 15)
                    CreatePic4.Size = New Global.System.Drawing.Size(300, 500)
                    CreatePic5.Location = New Global.System.Drawing.Point(691, 19)
                    CreatePic5.Size = New Global.System.Drawing.Size(667, 487)
                    CreatePic12.Location = New Global.System.Drawing.Point(691, 19)
                    CreatePic12.Size = New Global.System.Drawing.Size(667, 487)
                    CreateText16.Location = New Global.System.Drawing.Point(605, 323)
                    CreatePic16.Location = New Global.System.Drawing.Point(691, 514)
                    CreatePic16.Size = New Global.System.Drawing.Size(667, 40)
                    CreatePic14.Location = New Global.System.Drawing.Point(15, 559)
                    CreatePic14.Size = New Global.System.Drawing.Size(1343, 40)
                    CreatePic15.Location = New Global.System.Drawing.Point(15, 514)
                    CreatePic15.Size = New Global.System.Drawing.Size(669, 40)
                    CreatePic13.Location = New Global.System.Drawing.Point(15, 604)
                    CreatePic13.Size = New Global.System.Drawing.Size(1343, 40)
                    CreatePic9.Location = New Global.System.Drawing.Point(15, 648)
                    CreatePic9.Size = New Global.System.Drawing.Size(1343, 40)
                    CreatePic11.Location = New Global.System.Drawing.Point(159, 459)
                    CreatePic11.Size = New Global.System.Drawing.Size(23, 23)
                    PLAYLISTCOLOR.Location = New Global.System.Drawing.Point(661, 351)
                    PLAYLISTCOLOR.Size = New Global.System.Drawing.Size(23, 23)
                    CreatePic17.Location = New Global.System.Drawing.Point(633, 351)
                    CreatePic17.Size = New Global.System.Drawing.Size(23, 23)
                    CreatePic6.Location = New Global.System.Drawing.Point(549, 386)
                    CreatePic6.Size = New Global.System.Drawing.Size(136, 68)
                    CreatePic7.Location = New Global.System.Drawing.Point(549, 457)
                    CreatePic7.Size = New Global.System.Drawing.Size(67, 49)
                    CreatePic8.Location = New Global.System.Drawing.Point(618, 457)
                    CreatePic8.Size = New Global.System.Drawing.Size(66, 49)
                    ' Keeps CreatePic13's black areas see-through in the strip layout as well.
                    CreatePic13.AllowTransparency = True
                    CreatePic13.TransparencyKey = Color.Black

                    ' The flags are set False only in memory, with no Save. Their saved values are
                    ' already False from the start of the handler, because this branch runs only
                    ' when none was set.
                    My.Settings.PelneliaWebArtPic = False
                    My.Settings.PelneliaWebArtWeb = False
                    My.Settings.PelneliaWebArtVid = False
                    Opacity = 100
                    ' Unchecks WebArt so its state matches the restored windowed layout.
                    WebArt.Checked = False
                Catch ex As Exception

                End Try

            End If

        Catch ex As Exception
            ' Outer fallback, matching the inner one: any exception anywhere in the handler leaves
            ' CreatePic13 showing the browser at its home page.
            CreatePic13.TableLayoutPanel1.Dock = DockStyle.None
            CreatePic13.TableLayoutPanel1.Visible = False
            CreatePic13.WebBrowser1.Dock = DockStyle.Fill
            CreatePic13.WebBrowser1.Visible = True
            CreatePic13.WebBrowser1.GoHome()
        End Try


    End Sub


End Class

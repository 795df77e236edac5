' Runs a small always-on-top picture widget that also works as a control hub for many other forms
' in the program. Its picture box takes a dropped image file, scales it to 320 by 240, and can be
' dragged to move the form, while its border panels resize this form or, through timers, every
' other picture frame, depending on options read from PictureFrameSizer. Key presses drive the
' player form cplayer: play, previous, next, stop, random and repeat. Timer1 scatters the widget
' forms across the screen, and Timer5 opens one promotional image or user-supplied address. The
' resize timers need sync or sync2 to capture the form edge and cursor position first. Option
' Compare Text applies text comparison rules to the string checks on counter text.
Option Compare Text

''' <summary>
''' Every other form is reached through its VB default instance, so this class reads and changes the
''' live state of those shared forms directly instead of holding references of its own.
''' </summary>
Public Class CreatePic18
    ''' <summary>
    ''' Anchor point of a mouse drag, in the client coordinates of whichever control last raised a
    ''' move event. The picture box, Panel3 and Panel4 handlers all share it, so a drag that passes
    ''' from one control to another starts from the other control's last point.
    ''' </summary>
    Public mPrevPos As New Point
    Private _mouseDown As Boolean = False
    ''' <summary>
    ''' Horizontal resize state: sync stores the form's left edge in alx and the cursor's screen X
    ''' in clx, and Timer2 turns their difference into a width.
    ''' </summary>
    Dim alx, clx As Integer
    ''' <summary>
    ''' Vertical counterparts of alx and clx, filled by sync2 and read by Timer3 to compute the
    ''' height.
    ''' </summary>
    Dim alxH, clxh As Integer
    Dim down As Boolean = False

    ''' <summary>
    ''' Writes a resource to disk and replaces any existing file, because append is False. The
    ''' object must be a byte array; anything else fails the cast. That failure, and any write
    ''' error, is swallowed, so a caller learns the outcome only by checking whether the file exists
    ''' afterwards, as the F1 handler does.
    ''' </summary>
    Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        Try
            Dim data As Byte() = CType(file, Byte())
            My.Computer.FileSystem.WriteAllBytes(filepath, data, False)
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' On each tick, moves every widget form to a new random spot and shows this form if it was
    ''' hidden. Each location is a sum and difference of a few random values, so coordinates can
    ''' fall off the screen, including below zero.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' The interval is reset to 7000 ms on every tick, so the interval the timer started
            ' with only governs the first tick; after that the layout changes every seven seconds.
            Timer1.Interval = 7000

            ' Each generator is seeded from a fresh GUID hash, because generators created in the
            ' same instant with default seeding can share a seed and produce identical values.
            Dim intcontrolx As New Random(Guid.NewGuid().GetHashCode())
            Dim intcontroly As New Random(Guid.NewGuid().GetHashCode())
            Dim intcontrolw As New Random(Guid.NewGuid().GetHashCode())
            Dim intcontrolz As New Random(Guid.NewGuid().GetHashCode())
            Dim intcontrolh As New Random(Guid.NewGuid().GetHashCode())
            Dim intcontrolj As New Random(Guid.NewGuid().GetHashCode())
            Dim intcontrolk As New Random(Guid.NewGuid().GetHashCode())
            Dim intcontroll As New Random(Guid.NewGuid().GetHashCode())
            Dim intcontrolm As New Random(Guid.NewGuid().GetHashCode())
            Dim intcontrolnx As New Random(Guid.NewGuid().GetHashCode())

            ' Next excludes its upper bound, so x is 0 to 899, m is 0 to 199, nx is 0 to 499 and w
            ' is 0 to 799.
            Dim x As Integer = intcontrolx.Next(0, 900)
            Dim y As Integer = intcontroly.Next(0, 900)
            Dim z As Integer = intcontrolx.Next(0, 900)
            Dim h As Integer = intcontroly.Next(0, 900)
            Dim j As Integer = intcontrolx.Next(0, 900)
            Dim k As Integer = intcontroly.Next(0, 900)
            Dim w As Integer = intcontroly.Next(0, 800)
            Dim l As Integer = intcontroly.Next(0, 700)
            Dim m As Integer = intcontroly.Next(0, 200)
            Dim ny As Integer = intcontroly.Next(0, 600)
            Dim nz As Integer = intcontroly.Next(0, 900)
            Dim nx As Integer = intcontroly.Next(0, 500)
            If Me.Visible = False Then Me.Show()

            ' With y = 100, z = 200, j = 50, x = 400, h = 300 and k = 20, this form moves to (250,
            ' 120). Each three-term formula mixes signs, so a coordinate built from values up to
            ' 899 ranges from -899 to 1798.
            Me.Location = New Point(y + z - j, x - h + k)
            CreatePic19.Location = New Point(z + x - h, y - j + k)
            Msg.Location = New Point(k + nz - j, y - h + x)
            CreatePic20.Location = New Point(m + j - y, z - h + k)
            CreatePic21.Location = New Point(y + z - h, k - x + j)
            CreatePic22.Location = New Point(x + z - j, m - k + nx)
            CreatePic23.Location = New Point(w + h - z, y - l + k)
            CreatePic24.Location = New Point(ny + k - j, y - x + z)
            PelneliaRunner.Location = New Point(nx + h - y, j - x + ny)
            CreatePic26.Location = New Point(l + y - j, z - w + h)
            FaceCMLogo.Location = New Point(w + l - j, z - k + h)
            LornerixLogo.Location = New Point(l + k - j, z - w + y)
            AlronexLogo.Location = New Point(j + k - l, z - w + x)
            MediaLinksLogo.Location = New Point(ny + j - l, z - x + k)
            VoiceWidget.Location = New Point(k + l - y, z - x + w)
            SocialMedias.Location = New Point(j + w - y, k - x + z)
            PLAY.Location = New Point(m + w - y, j - x + z)
            STOPLAYER.Location = New Point(nz + w - h, k - x + z)
            FOWARDPLAYER.Location = New Point(k + w - z, k - x + h)
            REVERSEPLAYER.Location = New Point(ny + w - y, k - x + z)
            ' The Y term x - x + l reduces to l, so ANIMALS always lands between 0 and 699
            ' vertically. The NEWS Y term and the SPORTS X term below likewise reduce to l and w.
            ANIMALS.Location = New Point(nx + w - y, x - x + l)
            NEWS.Location = New Point(ny + k - y, l - x + x)
            SPORTS.Location = New Point(y + w - y, l - x + nx)
            EDUCATION.Location = New Point(ny + w - y, l - x + h)
            FOOD.Location = New Point(k + w - y, k - h + ny)
            BIBLE.Location = New Point(nx + w - y, k - x + j)
            ViewSelector.Location = New Point(nz + l - y, k - nx + j)
            TimeConfig.Location = New Point(ny + nz - nx, m - l + w)

        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Accepts a drag only when it carries files. For any other data the effect stays at its
    ''' default and the drop is refused, so the picture box is a drop target only for files.
    ''' </summary>
    Private Sub CreatePictureBox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragEnter
        Try

            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Keyboard shortcuts for the widget: Ctrl+T, Ctrl+Q and Ctrl+C act on windows and the screen,
    ''' F1 opens help, and F5 to F10 drive the cplayer playlist. Each key is tested in its own If,
    ''' so one press can satisfy more than one block. An exception not caught by an inner Try ends
    ''' the handler, and the outer Catch discards it.
    ''' </summary>
    Private Sub CreatePic18_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Try
            ' My.Computer.Keyboard.CtrlKeyDown reads the live keyboard state instead of e.Control,
            ' so it reflects whether Ctrl is held at the moment the handler runs.
            If My.Computer.Keyboard.CtrlKeyDown AndAlso e.KeyCode = Keys.T Then
                Try
                    ' Shows PelneliaSelect and restores it from the minimized state that the
                    ' double-click handler leaves it in.
                    PelneliaSelect.Show()
                    PelneliaSelect.WindowState = FormWindowState.Normal
                Catch
                End Try
            End If
            ' The LoadScreen setting is cleared before the player and menu forms close. The two
            ' closes share one Try, so if closing cplayer throws, Menu is not closed.
            If My.Computer.Keyboard.CtrlKeyDown AndAlso e.KeyCode = Keys.Q Then
                Try
                    My.Settings.LoadScreen = Nothing
                    cplayer.Close()
                    My.Forms.Menu.Close()
                Catch
                End Try
            End If
            If My.Computer.Keyboard.CtrlKeyDown AndAlso e.KeyCode = Keys.C Then
                Try
                    ' Sends the Print Screen key through SendKeys and leaves the capture itself to
                    ' the system.
                    SendKeys.Send("{PRTSC}")
                Catch
                End Try
            End If


            If e.KeyCode = Keys.F1 Then
                Try
                    ' The guide is rewritten on every F1 press. If saving fails and no earlier copy
                    ' exists, the PDF is not opened and the product site still opens.
                    SaveResources("C:\CmFiles\PelneliaUserGuide.pdf", My.Resources.PelneliaUsersGuide)
                    If My.Computer.FileSystem.FileExists("C:\CmFiles\PelneliaUserGuide.pdf") Then System.Diagnostics.Process.Start("C:\CmFiles\PelneliaUserGuide.pdf")
                    ' The product site opens whether or not the PDF did, since this call does not
                    ' depend on the file check above.
                    System.Diagnostics.Process.Start("www.productsite.example")
                Catch
                End Try
            End If

            ' This is the only F7 block, and it plays only when ViewReprod1 is checked.
            If e.KeyCode = Keys.F7 Then

                ' Each F7 branch that plays runs the same sequence: it enables the reverse and
                ' forward widgets and the unpause controls, calls cplayer.player1, shows the
                ' player, hides Unpause1 while leaving it enabled, enables the back and forward
                ' selectors, and starts cplayer's Timer1 and Timer7.
                If cplayer.ViewReprod1.CheckState = CheckState.Checked Then


                    ' This Repeat block heads the If/ElseIf/Else below, so only one branch runs on
                    ' an F7 press and player1 is called once.
                    If cplayer.RepeatCB1.Checked = True Then
                        ' TCount is refreshed from the list count, formatted with no decimal
                        ' places, just before the check, so an empty playlist yields "0".
                        cplayer.TCount.Text = FormatNumber(CStr(cplayer.ChordsDJList1.Items.Count), 0)
                        ' This is a text comparison, not a numeric one. "0" is not greater than
                        ' "0", so an empty list stops here, while "3" or "12" pass because their
                        ' first character sorts after "0".
                        If cplayer.TCount.Text > "0" Then
                            REVERSEPLAYER.CreatePictureBox1.Enabled = True
                            FOWARDPLAYER.CreatePictureBox1.Enabled = True
                            cplayer.Unpause1.Enabled = True
                            cplayer.player1()
                            cplayer.cmplayer1.Visible = True
                            cplayer.Unpause1.Enabled = True
                            cplayer.Unpause1.Visible = False
                            cplayer.backselec1.Enabled = True
                            cplayer.fowardselec1.Enabled = True
                            My.Forms.Menu.Unpause.Enabled = True
                            cplayer.Timer1.Start()
                            cplayer.Timer7.Start()
                        End If


                    ElseIf cplayer.randomItems.CheckState = CheckState.Checked Then
                        ' Random play draws a new index over the whole list with no exclusion, so
                        ' the same item can be picked twice in a row.
                        Dim x As Integer = cplayer.ChordsDJList1.SelectedIndex
                        x = cplayer.ChordsDJList1.SelectedIndex


                        Dim intcontrol As New Random(Guid.NewGuid().GetHashCode())
                        Dim Max1 As Integer = cplayer.ChordsDJList1.Items.Count

                        ' Next(1, Max1 + 1) returns 1 up to Max1, so after the -1 below the index
                        ' is 0 to Max1 - 1. With 5 items the index is 0 to 4. With 1 item it is
                        ' always 0. With 0 items the index 0 throws, and the outer Catch swallows
                        ' it, so nothing plays.
                        cplayer.randomnum.Text = intcontrol.Next(1, Max1 + 1)

                        ' randomnum.Text holds the drawn number as text, and CInt turns it back
                        ' into a number before it becomes a 0-based index. With 5 items, a draw of
                        ' 5 selects index 4, the last item.
                        cplayer.ChordsDJList1.SelectedIndex = CInt(cplayer.randomnum.Text) - 1


                        REVERSEPLAYER.CreatePictureBox1.Enabled = True
                        FOWARDPLAYER.CreatePictureBox1.Enabled = True
                        cplayer.Unpause1.Enabled = True

                        cplayer.player1()
                        cplayer.cmplayer1.Visible = True
                        cplayer.Unpause1.Enabled = True
                        cplayer.Unpause1.Visible = False
                        cplayer.backselec1.Enabled = True
                        cplayer.fowardselec1.Enabled = True
                        My.Forms.Menu.Unpause.Enabled = True


                        ' Once playback has started, the labels show the selected item, its
                        ' 1-based position and the total count. With the third of 7 items
                        ' selected, they read that item, 3 and 7.
                        cplayer.SelectionRunning.Text = cplayer.ChordsDJList1.SelectedItem
                        cplayer.indexingNum1.Text = cplayer.ChordsDJList1.SelectedIndex + 1
                        cplayer.TCount.Text = cplayer.ChordsDJList1.Items.Count

                        ' The check on height 195 skips this when the group is already that tall.
                        ' Otherwise, with AutoOpenPlayers checked, Groupdown is hidden, GroupUp is
                        ' shown and Timer50 is enabled.
                        If cplayer.PlayerGroup1.Height <> 195 Then
                            If cplayer.AutoOpenPlayers.Checked = True Then
                                cplayer.Groupdown.Visible = False
                                cplayer.Timer50.Enabled = True
                                cplayer.GroupUp.Visible = True
                            End If
                        End If
                        cplayer.Timer1.Start()
                        cplayer.Timer7.Start()
                    Else
                        ' Plain play: the current selection is played as it is, with no change of
                        ' index.
                        REVERSEPLAYER.CreatePictureBox1.Enabled = True
                        FOWARDPLAYER.CreatePictureBox1.Enabled = True
                        cplayer.Unpause1.Enabled = True

                        cplayer.player1()
                        cplayer.cmplayer1.Visible = True
                        cplayer.Unpause1.Enabled = True
                        cplayer.Unpause1.Visible = False
                        cplayer.backselec1.Enabled = True
                        cplayer.fowardselec1.Enabled = True
                        My.Forms.Menu.Unpause.Enabled = True


                        cplayer.SelectionRunning.Text = cplayer.ChordsDJList1.SelectedItem
                        cplayer.indexingNum1.Text = cplayer.ChordsDJList1.SelectedIndex + 1
                        ' Unlike the random branch, this one formats TCount with no decimal places
                        ' and also copies the count into trackPlayer1Notplay.
                        cplayer.TCount.Text = FormatNumber(CStr(cplayer.ChordsDJList1.Items.Count), 0)
                        cplayer.trackPlayer1Notplay.Text = cplayer.ChordsDJList1.Items.Count

                        If cplayer.PlayerGroup1.Height <> 195 Then
                            If cplayer.AutoOpenPlayers.Checked = True Then
                                cplayer.Groupdown.Visible = False
                                cplayer.Timer50.Enabled = True
                                cplayer.GroupUp.Visible = True
                            End If
                        End If
                        cplayer.Timer1.Start()
                        cplayer.Timer7.Start()


                    End If

                End If
            End If
            ' F6 is handled again further down. This block plays while ViewReprod1 is unchecked;
            ' while it is checked only the second block runs, stopping the players and clearing
            ' their URLs.
            If e.KeyCode = Keys.F6 AndAlso cplayer.ViewReprod1.CheckState <> CheckState.Checked Then
                Try


                    ' Another text comparison. An empty TCount sorts before "0", so an empty or
                    ' "0" count skips playback, and this block does nothing until TCount has been
                    ' filled, for example by F7. Unlike F7, it neither changes the selection nor
                    ' starts cplayer's timers.
                    If cplayer.TCount.Text <= "0" Then
                    Else
                        REVERSEPLAYER.CreatePictureBox1.Enabled = True
                        FOWARDPLAYER.CreatePictureBox1.Enabled = True
                        cplayer.Unpause1.Enabled = True
                        cplayer.player1()
                        cplayer.cmplayer1.Visible = True
                        cplayer.Unpause1.Enabled = True
                        cplayer.Unpause1.Visible = False
                        cplayer.backselec1.Enabled = True
                        cplayer.fowardselec1.Enabled = True
                        My.Forms.Menu.Unpause.Enabled = True

                    End If

                Catch

                End Try
            End If
            If e.KeyCode = Keys.F9 Then
                ' F9 hides the player control, its list and its group box together, and F10 below
                ' shows the same three again, so the two keys act as a pair.
                cplayer.cmplayer1.Visible = False
                cplayer.ChordsDJList1.Visible = False
                cplayer.PlayerGroup1.Visible = False
            End If
            If e.KeyCode = Keys.F10 Then
                cplayer.cmplayer1.Visible = True
                cplayer.ChordsDJList1.Visible = True
                cplayer.PlayerGroup1.Visible = True
            End If

            If e.KeyCode = Keys.F5 Then

                ' Previous item, active only while ViewReprod1 is checked, like the F6 stop, F7
                ' and F8.
                If cplayer.ViewReprod1.CheckState = CheckState.Checked Then

                    Try


                        ' At the first item the index stays, and player1 plays that item again.
                        If cplayer.ChordsDJList1.SelectedIndex > 0 Then cplayer.ChordsDJList1.SelectedIndex = cplayer.ChordsDJList1.SelectedIndex - 1

                        REVERSEPLAYER.CreatePictureBox1.Enabled = True
                        FOWARDPLAYER.CreatePictureBox1.Enabled = True
                        cplayer.Unpause1.Enabled = True
                        cplayer.player1()
                        CPlayer.cmplayer1.Visible = True
                        cplayer.Unpause1.Enabled = True
                        cplayer.Unpause1.Visible = False
                        cplayer.backselec1.Enabled = True
                        cplayer.fowardselec1.Enabled = True
                        My.Forms.Menu.Unpause.Enabled = True


                        ' The labels are updated after player1, so they show the index that was
                        ' played. At index 2 the position label reads 3.
                        cplayer.SelectionRunning.Text = cplayer.ChordsDJList1.SelectedItem
                        cplayer.indexingNum1.Text = cplayer.ChordsDJList1.SelectedIndex + 1

                    Catch
                    End Try

                End If
            End If
            If e.KeyCode = Keys.F6 Then

                If cplayer.ViewReprod1.CheckState = CheckState.Checked Then

                    Try

                        ' Stop: the play, pause and unpause buttons are all shown with unpause
                        ' disabled, both cplayer timers stop, the progress bar returns to 0, and
                        ' the player controls on cplayer and CreatePic5 lose their URL.
                        cplayer.playselec1.Visible = True
                        cplayer.Pause1.Visible = True
                        cplayer.Unpause1.Visible = True
                        cplayer.Unpause1.Enabled = False
                        cplayer.Timer1.Stop()
                        cplayer.Timer7.Stop()
                        cplayer.ProgressBar1.Value = 0
                        cplayer.cmplayer1.URL = ""
                        CreatePic5.cmplayer1.URL = ""
                        My.Forms.Menu.Unpause.Enabled = True
                    Catch
                    End Try

                End If
            End If

            If e.KeyCode = Keys.F8 Then

                If cplayer.ViewReprod1.CheckState = CheckState.Checked Then

                    Try


                        ' Next item, which needs at least two items. When nothing is selected, the
                        ' index -1 becomes 0 and the first item plays. At the last item, the new
                        ' index equals the count, which the list rejects with an exception; the
                        ' inner Catch drops it, so nothing plays and the labels keep their values.
                        ' With 4 items and index 1 selected, index 2 plays and the position label
                        ' reads 3.
                        If cplayer.ChordsDJList1.Items.Count > 1 Then
                            Try
                                cplayer.ChordsDJList1.SelectedIndex = cplayer.ChordsDJList1.SelectedIndex + 1

                                REVERSEPLAYER.CreatePictureBox1.Enabled = True
                                FOWARDPLAYER.CreatePictureBox1.Enabled = True
                                cplayer.Unpause1.Enabled = True
                                cplayer.player1()
                                cplayer.cmplayer1.Visible = True
                                cplayer.Unpause1.Enabled = True
                                cplayer.Unpause1.Visible = False
                                cplayer.backselec1.Enabled = True
                                cplayer.fowardselec1.Enabled = True
                                My.Forms.Menu.Unpause.Enabled = True

                                cplayer.SelectionRunning.Text = cplayer.ChordsDJList1.SelectedItem
                                cplayer.indexingNum1.Text = cplayer.ChordsDJList1.SelectedIndex + 1
                            Catch

                            End Try


                        End If

                    Catch ex As Exception
                    End Try
                End If
            End If

        Catch ex As Exception
        End Try


    End Sub
    ''' <summary>
    ''' Shapes the widget at load: a 39 by 36 window kept above other windows, with transparency
    ''' allowed and the picture box accepting drops, which DragEnter and DragDrop depend on.
    ''' </summary>
    Private Sub CreatePic18_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            Me.AllowTransparency = True
            Me.CreatePictureBox1.AllowDrop = True
            Me.Size = New Size(39, 36)
            Me.TopMost = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens one randomly chosen address with the default handler, then disables Timer5 after the
    ''' Try, so one tick normally means one launch. Values 1 to 6 open fixed promotional images and
    ''' 20 opens the gallery site. The other values prefer the text typed into one of the CreateText
    ''' forms and fall back to a fixed image when that text is empty.
    ''' </summary>
    Private Sub Timer5_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        Try

            Dim sngMin As Integer
            Dim sngMax As Integer
            Dim intcontrol As New Random(Guid.NewGuid().GetHashCode())
            sngMin = Int(1)
            sngMax = Int(31)
            ' Next(1, 31) returns 1 to 30.
            Dim x As Integer = intcontrol.Next(sngMin, sngMax)
            If x = 1 Then
                System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo6.jpg")
            ElseIf x = 2 Then
                System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo5.jpg")
            ElseIf x = 3 Then
                System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo4.jpg")
            ElseIf x = 4 Then
                System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo3.jpg")
            ElseIf x = 5 Then
                System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo2.jpg")
            ElseIf x = 6 Then
                System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo1.jpg")
            ElseIf x = 7 Then
                ' For x = 7 the text of CreateText6 is used when it is not empty; with empty text
                ' the fixed image opens instead. The branches that follow repeat this pattern with
                ' other CreateText forms and images.
                If CreateText6.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo6.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText6.Text1.Text)
                End If
            ElseIf x = 8 Then
                If CreateText7.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo7.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText7.Text1.Text)
                End If
            ElseIf x = 9 Then
                If CreateText5.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo5.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText5.Text1.Text)
                End If
            ElseIf x = 10 Then
                If CreateText1.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo1.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText1.Text1.Text)
                End If
            ElseIf x = 11 Then
                If CreateText4.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo4.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText4.Text1.Text)
                End If
            ElseIf x = 12 Then
                If CreateText3.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo3.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText3.Text1.Text)
                End If
            ElseIf x = 13 Then
                If CreateText5.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo5.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText5.Text1.Text)
                End If
            ElseIf x = 14 Then
                If CreateText2.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo2.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText2.Text1.Text)
                End If
            ElseIf x = 15 Then
                If CreateText1.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo1.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText1.Text1.Text)
                End If
            ElseIf x = 16 Then
                If CreateText7.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo7.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText7.Text1.Text)
                End If
            ElseIf x = 17 Then
                If CreateText5.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo5.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText5.Text1.Text)
                End If
            ElseIf x = 18 Then
                If CreateText1.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo1.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText1.Text1.Text)
                End If
            ElseIf x = 19 Then
                If CreateText6.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo6.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText6.Text1.Text)
                End If
            ElseIf x = 20 Then
                System.Diagnostics.Process.Start("http://www.gallerysite.example")
            ElseIf x = 21 Then
                If CreateText5.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo5.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText5.Text1.Text)
                End If
            ElseIf x = 22 Then
                If CreateText4.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo4.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText4.Text1.Text)
                End If
            ElseIf x = 23 Then
                If CreateText3.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo3.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText3.Text1.Text)
                End If
            ElseIf x = 24 Then
                If CreateText2.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo1.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText2.Text1.Text)
                End If
            ElseIf x = 25 Then
                If CreateText4.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo4.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText4.Text1.Text)
                End If
            ElseIf x = 26 Then
                If CreateText5.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo5.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText5.Text1.Text)
                End If
            ElseIf x = 27 Then
                If CreateText6.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo6.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText6.Text1.Text)
                End If
            ElseIf x = 28 Then
                If CreateText7.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo7.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText7.Text1.Text)
                End If
            ElseIf x = 29 Then
                If CreateText1.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo1.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText1.Text1.Text)
                End If
            ElseIf x = 30 Then
                If CreateText3.Text1.Text = "" Then
                    System.Diagnostics.Process.Start("https://files.example/PromoPics/Promo3.jpg")
                Else
                    System.Diagnostics.Process.Start(CreateText3.Text1.Text)
                End If

            End If
        Catch ex As Exception
            ' Any failure in the Try, such as an address the system cannot open, falls back to the
            ' gallery site. If this call throws as well, the line that disables Timer5 is not
            ' reached and the timer stays on.
            System.Diagnostics.Process.Start("http://www.gallerysite.example")
        End Try
        Timer5.Enabled = False
    End Sub

    ''' <summary>
    ''' Replaces the picture with the first dropped file scaled to 320 by 240, then disposes the
    ''' images that are no longer shown. Any other dropped files are ignored. A file that cannot be
    ''' loaded throws inside the Try and the exception is discarded.
    ''' </summary>
    Private Sub CreatePictureBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim FileName() As String = e.Data.GetData(DataFormats.FileDrop)
                Dim strFram As String = FileName(0)
                ' The current image is held so it can be disposed once the new one is in place.
                Dim oldImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Load(strFram)

                ' The Bitmap constructor draws a scaled copy, so the full-size loaded image can be
                ' disposed right after. Disposing it before this line would leave nothing to copy.
                Dim img As New Bitmap(CreatePictureBox1.Image, New Size(320, 240))
                ' SetResolution only changes the DPI metadata, to 320 horizontally and 240
                ' vertically; the pixel size stays 320 by 240.
                img.SetResolution(320, 240)
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = img
                ' Safe to dispose here because the picture box now shows the scaled copy and no
                ' longer refers to the loaded image.
                loadedImage.Dispose()
                ' Its loading and error pictures are kept for later loads, so they are not disposed.
                If oldImage IsNot Nothing AndAlso oldImage IsNot CreatePictureBox1.InitialImage AndAlso oldImage IsNot CreatePictureBox1.ErrorImage Then
                    oldImage.Dispose()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Fades this form, then shows the widget forms and minimizes the picture and text forms. The
    ''' fade blocks the UI thread for about 0.9 seconds, because each step sleeps 100 ms on it.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick
        Try
            Dim i As Integer = 90
            Do
                Me.Opacity = i / 100
                Me.Refresh()
                Threading.Thread.Sleep(100)
                ' i runs 90, 80 and so on down to 10, giving nine opacity steps from 0.9 to 0.1.
                ' Once i reaches 0 the loop test fails, so opacity never reaches 0.
                i += -10
            Loop While i >= 10
            ' Form.Opacity is capped at 1.0, so 100 makes the form fully opaque again after the
            ' fade.
            Me.Opacity = 100
            Me.Visible = True
            CreatePic2.Visible = True
            CreatePic3.Visible = True
            CreatePic11.Visible = True
            CreatePic17.Visible = True
            CreatePic19.Visible = True
            CreatePic20.Visible = True
            CreatePic21.Visible = True
            CreatePic22.Visible = True
            CreatePic23.Visible = True
            CreatePic24.Visible = True
            CreatePic26.Visible = True
            FaceCMLogo.Visible = True
            LornerixLogo.Visible = True
            AlronexLogo.Visible = True
            MediaLinksLogo.Visible = True
            VoiceWidget.Visible = True
            SocialMedias.Visible = True
            PelneliaRunner.Visible = True
            PLAY.Visible = True
            STOPLAYER.Visible = True
            FOWARDPLAYER.Visible = True
            REVERSEPLAYER.Visible = True
            ANIMALS.Visible = True
            NEWS.Visible = True
            SPORTS.Visible = True
            EDUCATION.Visible = True
            TimeConfig.Visible = True
            FOOD.Visible = True
            BIBLE.Visible = True
            ViewSelector.Visible = True
            Msg.Visible = True
            TimeConfig.Visible = True
            PLAYLISTCOLOR.Visible = True

            ' From here on, the other forms are minimized so that only the widgets stay on screen;
            ' CreatePic4 is hidden instead of minimized.
            cplayer.WindowState = FormWindowState.Minimized

            CreatePic4.Visible = False
            CreatePic1.WindowState = FormWindowState.Minimized
            CreatePic5.WindowState = FormWindowState.Minimized
            CreatePic12.WindowState = FormWindowState.Minimized
            CreatePic6.WindowState = FormWindowState.Minimized
            CreatePic7.WindowState = FormWindowState.Minimized
            CreatePic8.WindowState = FormWindowState.Minimized
            CreatePic13.WindowState = FormWindowState.Minimized
            CreatePic14.WindowState = FormWindowState.Minimized
            CreatePic15.WindowState = FormWindowState.Minimized
            CreatePic16.WindowState = FormWindowState.Minimized
            CreateText1.WindowState = FormWindowState.Minimized
            CreateText2.WindowState = FormWindowState.Minimized
            CreateText3.WindowState = FormWindowState.Minimized
            CreateText4.WindowState = FormWindowState.Minimized
            CreateText5.WindowState = FormWindowState.Minimized
            CreateText6.WindowState = FormWindowState.Minimized
            CreateText7.WindowState = FormWindowState.Minimized
            CreateText8.WindowState = FormWindowState.Minimized
            CreateText16.WindowState = FormWindowState.Minimized
            PelneliaSelect.WindowState = FormWindowState.Minimized
            ' When voice is enabled, the message is spoken through the SAPI COM voice, late-bound
            ' through Object. Speak runs synchronously by default, so the handler returns only
            ' after speaking, and any COM failure is swallowed.
            If PelneliaSelect.VoiceActive.CheckState = CheckState.Checked Then
                Try
                    Dim Voice As Object
                    Dim Messege As String
                    Messege = "To return!, double pelnelia on the red x facelink"
                    Voice = CreateObject("SAPI.spvoice")
                    Voice.Speak(Messege)
                    Return
                Catch ex As Exception

                End Try
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Drags the form by the picture box. While the left button is held, the form moves by the
    ''' cursor's offset from mPrevPos, and mPrevPos is then set back by that offset. With mPrevPos
    ''' at (10, 10) and the cursor at (15, 12), the form moves by (5, 2) and mPrevPos stays (10,
    ''' 10), because the form has moved under the cursor. With no button held, mPrevPos follows the
    ''' cursor, so the next press starts from a fresh anchor.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Try
            Dim mouseOffset As Size = New Size(
                    e.X - mPrevPos.X,
                    e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' The cross cursor is set on the first drag move, and this handler does not
                ' restore it.
                Me.Cursor = Cursors.Cross
                ' Adding a Size to a Point shifts the form's screen location by that offset.
                Location += mouseOffset
                mPrevPos = CType(e.Location - mouseOffset, Point)
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Live width resize while Panel1 is held: the width becomes the cursor's screen X minus the
    ''' form's left X, both taken from the last sync. With the form at X = 300 and the cursor at
    ''' 520, the width is 220. sync runs after the width is set, so each tick uses positions read on
    ''' the previous tick or by MouseDown.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try
            Width = clx - alx
            sync()
            ' With ResizeIFramesAll checked, the same width is copied to each listed frame so that
            ' they all match this one.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True Then
                CreatePic1.Width = clx - alx
                CreatePic3.Width = clx - alx
                CreatePic4.Width = clx - alx
                CreatePic5.Width = clx - alx
                CreatePic6.Width = clx - alx
                CreatePic7.Width = clx - alx
                CreatePic8.Width = clx - alx
                CreatePic9.Width = clx - alx
                PLAYLISTCOLOR.Width = clx - alx
                CreatePic11.Width = clx - alx
                CreatePic12.Width = clx - alx
                CreatePic13.Width = clx - alx
                CreatePic14.Width = clx - alx
                CreatePic15.Width = clx - alx
                CreatePic16.Width = clx - alx
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Vertical counterpart of Timer2, driven from Panel2: the height is the cursor's Y minus the
    ''' form's top Y from the last sync2. A form top at 100 with the cursor at 380 gives a height of
    ''' 280.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Try
            Height = clxh - alxH
            sync2()
            If PictureFrameSizer.ResizeIFramesAll.Checked = True Then
                CreatePic1.Height = clxh - alxH
                CreatePic3.Height = clxh - alxH
                CreatePic4.Height = clxh - alxH
                CreatePic5.Height = clxh - alxH
                CreatePic6.Height = clxh - alxH
                CreatePic7.Height = clxh - alxH
                CreatePic8.Height = clxh - alxH
                CreatePic9.Height = clxh - alxH
                PLAYLISTCOLOR.Height = clxh - alxH
                CreatePic11.Height = clxh - alxH
                CreatePic12.Height = clxh - alxH
                CreatePic13.Height = clxh - alxH
                CreatePic14.Height = clxh - alxH
                CreatePic15.Height = clxh - alxH
                CreatePic16.Height = clxh - alxH
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Grows or shrinks the border panels by 2 pixels per tick while a border is held: Panel1 and
    ''' Panel3 in width, Panel2 and Panel4 in height. Without ResizeIFramesAll only this form's
    ''' panels change; with it, the same step goes to every listed frame and to this form. If the
    ''' increase and reduce options were both checked, their blocks would cancel within each tick.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Try
            ' Ten ticks with this option add 20 pixels to each of this form's four panels.
            If PictureFrameSizer.ResizeIFrameInc.Checked = True And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                With Panel1
                    .Width += 2
                End With
                With Panel2
                    .Height += 2
                End With
                With Panel3
                    .Width += 2
                End With
                With Panel4
                    .Height += 2
                End With
            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked = True And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                With Panel1
                    .Width -= 2
                End With
                With Panel2
                    .Height -= 2
                End With
                With Panel3
                    .Width -= 2
                End With
                With Panel4
                    .Height -= 2
                End With
            End If
            ' The frames adjusted here are the same ones Timer2 and Timer3 resize, with this
            ' form's own panels changed along with them.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                With CreatePic1.Panel1
                    .Width -= 2
                End With
                With CreatePic1.Panel2
                    .Height -= 2
                End With
                With CreatePic1.Panel3
                    .Width -= 2
                End With
                With CreatePic1.Panel4
                    .Height -= 2
                End With

                With Panel1
                    .Width -= 2
                End With
                With Panel2
                    .Height -= 2
                End With
                With Panel3
                    .Width -= 2
                End With
                With Panel4
                    .Height -= 2
                End With

                With CreatePic3.Panel1
                    .Width -= 2
                End With
                With CreatePic3.Panel2
                    .Height -= 2
                End With
                With CreatePic3.Panel3
                    .Width -= 2
                End With
                With CreatePic3.Panel4
                    .Height -= 2
                End With
                With CreatePic4.Panel1
                    .Width -= 2
                End With
                With CreatePic4.Panel2
                    .Height -= 2
                End With
                With CreatePic4.Panel3
                    .Width -= 2
                End With
                With CreatePic4.Panel4
                    .Height -= 2
                End With
                With CreatePic5.Panel1
                    .Width -= 2
                End With
                With CreatePic5.Panel2
                    .Height -= 2
                End With
                With CreatePic5.Panel3
                    .Width -= 2
                End With
                With CreatePic5.Panel4
                    .Height -= 2
                End With
                With CreatePic6.Panel1
                    .Width -= 2
                End With
                With CreatePic6.Panel2
                    .Height -= 2
                End With
                With CreatePic6.Panel3
                    .Width -= 2
                End With
                With CreatePic6.Panel4
                    .Height -= 2
                End With
                With CreatePic7.Panel1
                    .Width -= 2
                End With
                With CreatePic7.Panel2
                    .Height -= 2
                End With
                With CreatePic7.Panel3
                    .Width -= 2
                End With
                With CreatePic7.Panel4
                    .Height -= 2
                End With
                With CreatePic8.Panel1
                    .Width -= 2
                End With
                With CreatePic8.Panel2
                    .Height -= 2
                End With
                With CreatePic8.Panel3
                    .Width -= 2
                End With
                With CreatePic8.Panel4
                    .Height -= 2
                End With
                With CreatePic9.Panel1
                    .Width -= 2
                End With
                With CreatePic9.Panel2
                    .Height -= 2
                End With
                With CreatePic9.Panel3
                    .Width -= 2
                End With
                With CreatePic9.Panel4
                    .Height -= 2
                End With
                With PLAYLISTCOLOR.Panel1
                    .Width -= 2
                End With
                With PLAYLISTCOLOR.Panel2
                    .Height -= 2
                End With
                With PLAYLISTCOLOR.Panel3
                    .Width -= 2
                End With
                With PLAYLISTCOLOR.Panel4
                    .Height -= 2
                End With

                With CreatePic11.Panel1
                    .Width -= 2
                End With
                With CreatePic11.Panel2
                    .Height -= 2
                End With
                With CreatePic11.Panel3
                    .Width -= 2
                End With
                With CreatePic11.Panel4
                    .Height -= 2
                End With
                With CreatePic12.Panel1
                    .Width -= 2
                End With
                With CreatePic12.Panel2
                    .Height -= 2
                End With
                With CreatePic12.Panel3
                    .Width -= 2
                End With
                With CreatePic12.Panel4
                    .Height -= 2
                End With
                With CreatePic13.Panel1
                    .Width -= 2
                End With
                With CreatePic13.Panel2
                    .Height -= 2
                End With
                With CreatePic13.Panel3
                    .Width -= 2
                End With
                With CreatePic13.Panel4
                    .Height -= 2
                End With
                With CreatePic14.Panel1
                    .Width -= 2
                End With
                With CreatePic14.Panel2
                    .Height -= 2
                End With
                With CreatePic14.Panel3
                    .Width -= 2
                End With
                With CreatePic14.Panel4
                    .Height -= 2
                End With
                With CreatePic15.Panel1
                    .Width -= 2
                End With
                With CreatePic15.Panel2
                    .Height -= 2
                End With
                With CreatePic15.Panel3
                    .Width -= 2
                End With
                With CreatePic15.Panel4
                    .Height -= 2
                End With
                With CreatePic16.Panel1
                    .Width -= 2
                End With
                With CreatePic16.Panel2
                    .Height -= 2
                End With
                With CreatePic16.Panel3
                    .Width -= 2
                End With
                With CreatePic16.Panel4
                    .Height -= 2
                End With
            End If
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                With CreatePic1.Panel1
                    .Width += 2
                End With
                With CreatePic1.Panel2
                    .Height += 2
                End With
                With CreatePic1.Panel3
                    .Width += 2
                End With
                With CreatePic1.Panel4
                    .Height += 2
                End With

                With Panel1
                    .Width += 2
                End With
                With Panel2
                    .Height += 2
                End With
                With Panel3
                    .Width += 2
                End With
                With Panel4
                    .Height += 2
                End With

                With CreatePic3.Panel1
                    .Width += 2
                End With
                With CreatePic3.Panel2
                    .Height += 2
                End With
                With CreatePic3.Panel3
                    .Width += 2
                End With
                With CreatePic3.Panel4
                    .Height += 2
                End With
                With CreatePic4.Panel1
                    .Width += 2
                End With
                With CreatePic4.Panel2
                    .Height += 2
                End With
                With CreatePic4.Panel3
                    .Width += 2
                End With
                With CreatePic4.Panel4
                    .Height += 2
                End With
                With CreatePic5.Panel1
                    .Width += 2
                End With
                With CreatePic5.Panel2
                    .Height += 2
                End With
                With CreatePic5.Panel3
                    .Width += 2
                End With
                With CreatePic5.Panel4
                    .Height += 2
                End With
                With CreatePic6.Panel1
                    .Width += 2
                End With
                With CreatePic6.Panel2
                    .Height += 2
                End With
                With CreatePic6.Panel3
                    .Width += 2
                End With
                With CreatePic6.Panel4
                    .Height += 2
                End With
                With CreatePic7.Panel1
                    .Width += 2
                End With
                With CreatePic7.Panel2
                    .Height += 2
                End With
                With CreatePic7.Panel3
                    .Width += 2
                End With
                With CreatePic7.Panel4
                    .Height += 2
                End With
                With CreatePic8.Panel1
                    .Width += 2
                End With
                With CreatePic8.Panel2
                    .Height += 2
                End With
                With CreatePic8.Panel3
                    .Width += 2
                End With
                With CreatePic8.Panel4
                    .Height += 2
                End With
                With CreatePic9.Panel1
                    .Width += 2
                End With
                With CreatePic9.Panel2
                    .Height += 2
                End With
                With CreatePic9.Panel3
                    .Width += 2
                End With
                With CreatePic9.Panel4
                    .Height += 2
                End With
                With PLAYLISTCOLOR.Panel1
                    .Width += 2
                End With
                With PLAYLISTCOLOR.Panel2
                    .Height += 2
                End With
                With PLAYLISTCOLOR.Panel3
                    .Width += 2
                End With
                With PLAYLISTCOLOR.Panel4
                    .Height += 2
                End With

                With CreatePic11.Panel1
                    .Width += 2
                End With
                With CreatePic11.Panel2
                    .Height += 2
                End With
                With CreatePic11.Panel3
                    .Width += 2
                End With
                With CreatePic11.Panel4
                    .Height += 2
                End With
                With CreatePic12.Panel1
                    .Width += 2
                End With
                With CreatePic12.Panel2
                    .Height += 2
                End With
                With CreatePic12.Panel3
                    .Width += 2
                End With
                With CreatePic12.Panel4
                    .Height += 2
                End With
                With CreatePic13.Panel1
                    .Width += 2
                End With
                With CreatePic13.Panel2
                    .Height += 2
                End With
                With CreatePic13.Panel3
                    .Width += 2
                End With
                With CreatePic13.Panel4
                    .Height += 2
                End With
                With CreatePic14.Panel1
                    .Width += 2
                End With
                With CreatePic14.Panel2
                    .Height += 2
                End With
                With CreatePic14.Panel3
                    .Width += 2
                End With
                With CreatePic14.Panel4
                    .Height += 2
                End With
                With CreatePic15.Panel1
                    .Width += 2
                End With
                With CreatePic15.Panel2
                    .Height += 2
                End With
                With CreatePic15.Panel3
                    .Width += 2
                End With
                With CreatePic15.Panel4
                    .Height += 2
                End With
                With CreatePic16.Panel1
                    .Width += 2
                End With
                With CreatePic16.Panel2
                    .Height += 2
                End With
                With CreatePic16.Panel3
                    .Width += 2
                End With
                With CreatePic16.Panel4
                    .Height += 2
                End With
            End If
        Catch ex As Exception
        End Try

    End Sub

    
    ''' <summary>
    ''' Starts the height resize when PopOutPicRbtn is checked, and starts Timer4 when either
    ''' panel-size option is checked. Several options checked together start several timers.
    ''' </summary>
    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Timer3.Start()
                ' sync2 runs after Start, but a Windows Forms timer cannot tick until this handler
                ' returns on the UI thread, so the values are ready for the first tick.
                sync2()
            End If
            If PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                Timer4.Start()
            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                Timer4.Start()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Stops both timers on release. sync2 records the final positions only in pop-out mode,
    ''' whereas Panel1_MouseUp calls sync every time.
    ''' </summary>
    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        Try
            Timer3.Stop()
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                sync2()
            End If
            Timer4.Stop()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Horizontal counterpart of Panel2_MouseDown: it starts Timer2 and captures positions with
    ''' sync.
    ''' </summary>
    Private Sub Panel1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Timer2.Start()
                sync()
            End If
            If PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                Timer4.Start()

            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                Timer4.Start()

            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Stops the width resize and the panel growth. sync runs on every release, so alx and clx are
    ''' refreshed even when pop-out mode is off.
    ''' </summary>
    Private Sub Panel1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp
        Try
            Timer2.Stop()
            sync()
            Timer4.Stop()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Recolors all four border panels from the color dialog. Background images are cleared first
    ''' because they would otherwise be drawn over the new BackColor. Cancelling resets the dialog
    ''' to its defaults and leaves the panels unchanged.
    ''' </summary>
    Private Sub Panel4_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDoubleClick
        Try

            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
            Else
                Panel1.BackgroundImage = Nothing
                Panel2.BackgroundImage = Nothing
                Panel3.BackgroundImage = Nothing
                Panel4.BackgroundImage = Nothing
                Panel1.BackColor = ColorDialog1.Color
                Panel2.BackColor = ColorDialog1.Color
                Panel3.BackColor = ColorDialog1.Color
                Panel4.BackColor = ColorDialog1.Color

            End If
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Same drag logic as the picture box handler, so the form can also be moved by Panel3, but
    ''' without the cursor change.
    ''' </summary>
    Private Sub Panel3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove
        Try
            Dim mouseOffset As Size = New Size(
                    e.X - mPrevPos.X,
                    e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Location += mouseOffset
                mPrevPos = CType(e.Location - mouseOffset, Point)
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Same drag logic again, for Panel4, which also opens the color dialog on a double-click.
    ''' </summary>
    Private Sub Panel4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseMove
        Try
            Dim mouseOffset As Size = New Size(
                    e.X - mPrevPos.X,
                    e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Location += mouseOffset
                mPrevPos = CType(e.Location - mouseOffset, Point)
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Records the form's left edge and the cursor's X. Both are screen coordinates for this
    ''' top-level form, so their difference is the distance from the left edge to the cursor.
    ''' </summary>
    Private Sub sync()
        Try
            alx = Location.X
            clx = Cursor.Position.X
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Vertical counterpart of sync, but public; it feeds Timer3 through alxH and clxh.
    ''' </summary>
    Public Sub sync2()
        Try
            alxH = Location.Y
            clxh = Cursor.Position.Y

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' A double-click also raises Click first, so PelneliaSelect is restored here and then minimized
    ''' again by the double-click handler.
    ''' </summary>
    Private Sub CreatePictureBox1_Click(sender As Object, e As System.EventArgs) Handles CreatePictureBox1.Click
        Try
            PelneliaSelect.WindowState = FormWindowState.Normal
        Catch ex As Exception
        End Try
    End Sub
End Class

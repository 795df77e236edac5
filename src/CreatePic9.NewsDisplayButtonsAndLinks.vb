' Handles the buttons, links, timers and browser events of the CreatePic9 form. Most click
' handlers first fade this form down through nine opacity steps and then restore it at once. After
' the fade they show, close or restore other forms of the program, or hand a text box's contents
' to the shell as a web address. The handlers share state on other forms: CreateText16's timers
' and counts, PlayerControl's list and check boxes, and My.Settings. Nearly every handler wraps
' its body in Try with an empty Catch, so failures leave the form as it stood. Option Compare Text
' makes the string comparisons here case-insensitive.
Option Compare Text
Imports System.Net.NetworkInformation
Partial Public Class CreatePic9
    Inherits System.Windows.Forms.Form


#Region "StopCurrentPage"


    Private Sub DispPelnelia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DispPelnelia.Click
        Try
            If CurrentNewsDisp.Text = "" Then Exit Sub

            ' i runs 90, 80 … 10, so opacity steps from 0.9 down to 0.1 over nine 100 ms sleeps.
            ' The UI thread is blocked for about 0.9 s, and Refresh forces each step to paint
            ' because no messages are pumped. The same loop opens most handlers below.
            For i% = 90 To 10 Step -10
                Me.Opacity = i% / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(100)
            Next
            ' Opacity takes 0.0 to 1.0, and the Form clamps 100 to 1.0, so this line restores full
            ' opacity in one step.
            Me.Opacity = 100

            Try
                Process.Start("www." & CurrentNewsDisp.Text)
            Catch ex As Exception
                Process.Start("http://www.homepage.example")
            End Try
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Handles NavigNextPage. After the fade it shows PelneliaSelect if it is hidden, restores it
    ''' from minimized and keeps it above other windows.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NavigNextPage.Click
        Try
            For i% = 90 To 10 Step -10
                Me.Opacity = i% / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(100)
            Next
            Me.Opacity = 100
            If PelneliaSelect.Visible = False Then : PelneliaSelect.Show() : End If
            PelneliaSelect.WindowState = FormWindowState.Normal
            PelneliaSelect.TopMost = True
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows Scan if it is hidden, otherwise restores it from minimized. In both cases Scan is made
    ''' topmost.
    ''' </summary>
    Private Sub DelCurrntPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelCurrntPage.Click
        Try
            For i% = 90 To 10 Step -10
                Me.Opacity = i% / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(100)
            Next
            Me.Opacity = 100
            If Scan.Visible = False Then
                Scan.Show()
            Else
                Scan.WindowState = FormWindowState.Normal
            End If
            Scan.TopMost = True
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reverses StartOperations_Click. It makes the start button visible, clears the two options on
    ''' PlayerControl and CreatePic16, and stacks the eight text forms back into their home column.
    ''' </summary>
    Private Sub StopOperations_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopOperations.Click
        Try
            For i% = 90 To 10 Step -10
                Me.Opacity = i% / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(100)
            Next
            Me.Opacity = 100
            ' StopOperations itself is not hidden here. Only StartOperations_Click changes both
            ' buttons.
            StartOperations.Visible = True
            PlayerControl.AddMovToTxtPopOuts.CheckState = CheckState.Unchecked
            CreatePic16.WebPreview.CheckState = CheckState.Unchecked
            ' The forms sit at x = 10, 45 pixels apart, starting at y = 15. For example,
            ' CreateText5 lands at 15 + 4 × 45 = 195.
            CreateText1.Location = New Point(10, 15)
            CreateText2.Location = New Point(10, 60)
            CreateText3.Location = New Point(10, 105)
            CreateText4.Location = New Point(10, 150)
            CreateText5.Location = New Point(10, 195)
            CreateText6.Location = New Point(10, 240)
            CreateText7.Location = New Point(10, 285)
            CreateText8.Location = New Point(10, 330)
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Hides the start button, shows the stop button and checks the same two options that the stop
    ''' handler clears. Form positions are left unchanged.
    ''' </summary>
    Private Sub StartOperations_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartOperations.Click
        Try
            For i% = 90 To 10 Step -10
                Me.Opacity = i% / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(100)
            Next
            Me.Opacity = 100
            StartOperations.Visible = False
            StopOperations.Visible = True
            PlayerControl.AddMovToTxtPopOuts.CheckState = CheckState.Checked
            CreatePic16.WebPreview.CheckState = CheckState.Checked
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Handles LinksInvisible. After the fade it closes the link, player-button, category and
    ''' message forms. CreateText1–8 and their Text1 controls are only hidden, not closed, so those
    ''' eight forms keep their state.
    ''' </summary>
    Private Sub Links_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinksInvisible.Click
        Try
            For i% = 90 To 10 Step -10
                Me.Opacity = i% / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(100)
            Next
            Me.Opacity = 100
            CreatePic18.Close()
            CreatePic19.Close()
            CreatePic20.Close()
            CreatePic21.Close()
            CreatePic22.Close()
            CreatePic23.Close()
            CreatePic24.Close()
            CreatePic26.Close()
            FaceCMLogo.Close()
            LornerixLogo.Close()
            AlronexLogo.Close()
            MediaLinksLogo.Close()
            VoiceWidget.Close()
            SocialMedias.Close()
            PelneliaRunner.Close()
            PLAY.Close()
            STOPLAYER.Close()
            FOWARDPLAYER.Close()
            REVERSEPLAYER.Close()

            ANIMALS.Close()
            NEWS.Close()
            SPORTS.Close()
            EDUCATION.Close()
            TimeConfig.Close()
            FOOD.Close()
            BIBLE.Close()

            ViewSelector.Close()
            Msg.Close()

            CreateText1.Visible = False
            CreateText2.Visible = False
            CreateText3.Visible = False
            CreateText4.Visible = False
            CreateText5.Visible = False
            CreateText6.Visible = False
            CreateText7.Visible = False
            CreateText8.Visible = False

            CreateText1.Text1.Visible = False
            CreateText2.Text1.Visible = False
            CreateText3.Text1.Visible = False
            CreateText4.Text1.Visible = False
            CreateText5.Text1.Visible = False
            CreateText6.Text1.Visible = False
            CreateText7.Text1.Visible = False
            CreateText8.Text1.Visible = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors Links_Click. It shows the same forms in the same order and makes CreateText1–8 and
    ''' their Text1 controls visible again.
    ''' </summary>
    Private Sub LinksVisible_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinksVisible.Click
        Try
            For i% = 90 To 10 Step -10
                Me.Opacity = i% / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(100)
            Next
            Me.Opacity = 100
            CreatePic18.Show()
            CreatePic19.Show()
            CreatePic20.Show()
            CreatePic21.Show()
            CreatePic22.Show()
            CreatePic23.Show()
            CreatePic24.Show()
            CreatePic26.Show()
            FaceCMLogo.Show()
            LornerixLogo.Show()
            AlronexLogo.Show()
            MediaLinksLogo.Show()
            VoiceWidget.Show()
            SocialMedias.Show()
            PelneliaRunner.Show()
            PLAY.Show()
            STOPLAYER.Show()
            FOWARDPLAYER.Show()
            REVERSEPLAYER.Show()

            ANIMALS.Show()
            NEWS.Show()
            SPORTS.Show()
            EDUCATION.Show()
            TimeConfig.Show()
            FOOD.Show()
            BIBLE.Show()

            ViewSelector.Show()
            Msg.Show()

            CreateText1.Visible = True
            CreateText2.Visible = True
            CreateText3.Visible = True
            CreateText4.Visible = True
            CreateText5.Visible = True
            CreateText6.Visible = True
            CreateText7.Visible = True
            CreateText8.Visible = True

            CreateText1.Text1.Visible = True
            CreateText2.Text1.Visible = True
            CreateText3.Text1.Visible = True
            CreateText4.Text1.Visible = True
            CreateText5.Text1.Visible = True
            CreateText6.Text1.Visible = True
            CreateText7.Text1.Visible = True
            CreateText8.Text1.Visible = True

        Catch ex As Exception

        End Try
    End Sub

    Private Sub ToLookFor_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ToLookFor.KeyPress
        Try
            ' Only Enter starts the fade and launch: Asc gives 13 for Enter, which equals
            ' Keys.Enter. Every other key passes through untouched.
            If Asc(e.KeyChar) = System.Windows.Forms.Keys.Enter Then

                Try
                    For i% = 90 To 10 Step -10
                        Me.Opacity = i% / 100
                        Me.Refresh()
                        System.Threading.Thread.Sleep(100)
                    Next
                    Me.Opacity = 100
                    Process.Start("www." & ToLookFor.Text)
                Catch ex As Exception
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ExtWebTimming_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtWebTimming.Click
        Try
            ' With no network available, the box is only unchecked and no timer or setting is
            ' touched.
            If NetworkInterface.GetIsNetworkAvailable() Then
                'available

                If ExtWebTimming.CheckState = CheckState.Checked Then

                    ' A non-numeric interval leaves the box checked but changes nothing else.
                    If Not IsNumeric(PelneliaSelect.TimedWebInp.Text) Then Exit Sub

                    ' Timer3 and Timer4 are stopped before the count is reloaded. Only Timer3 is
                    ' started again, so Timer4 stays stopped after this handler.
                    CreateText16.Timer3.Stop()
                    CreateText16.Timer4.Stop()

                    ' The interval text is stored in the settings and saved, so it is kept for
                    ' later sessions.
                    My.Settings.PelneliaWeb = PelneliaSelect.TimedWebInp.Text
                    My.Settings.Save()
                    ' The saved text is converted to the count implicitly. Non-numeric input
                    ' was turned away above, before the timers stopped or the setting was saved.
                    CreateText16.timercount2 = My.Settings.PelneliaWeb

                    CreateText16.Timer3.Start()
                    If ExtWebTimming.CheckState = CheckState.Checked Then

                        ' Shows UserMessage with Msg1 and Label1 visible and Msg2 hidden.
                        UserMessage.Show()
                        UserMessage.Msg1.Visible = True
                        UserMessage.Label1.Visible = True
                        UserMessage.Msg2.Visible = False
                    Else
                        CreateText16.Timer5.Stop()

                    End If
                Else

                    ' Unchecking stops only CreateText16.Timer5. Timer3 and Timer4 are left as
                    ' they are.
                    CreateText16.Timer5.Stop()

                End If
            Else
                ExtWebTimming.CheckState = CheckState.Unchecked
                'not available
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "WebBrowser Layout"

    ''web browser created layout
    Private Sub TableLayoutPanel1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TableLayoutPanel1.MouseDoubleClick
        ' Switches from the table/player layout to the browser layout. Transparency is turned off,
        ' the table and player are undocked and hidden, the browser fills the form and the four
        ' panels appear.
        Try
            Me.AllowTransparency = False
            TableLayoutPanel1.Dock = DockStyle.None
            TableLayoutPanel1.Visible = False

            cmplayer1.Dock = DockStyle.None
            cmplayer1.Visible = False

            WebBrowser1.Dock = DockStyle.Fill
            WebBrowser1.Visible = True
            Panel1.Visible = True
            Panel2.Visible = True
            Panel3.Visible = True
            Panel4.Visible = True

            ' Display a message box asking the user to enter a url:
            Dim Response As MsgBoxResult = MessageBox.Show("Would you like to enter a Web Url Page now?" & vbCr & vbCr & vbCr & vbCr & "Desea entrar una Dirección de Página ahora?" & vbCr & vbCr, "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            ' Evaluate user's response and act accordingly:
            If Response = MsgBoxResult.Yes Then
                ' User choose Yes.


                Dim enterurl As String

                ' InputBox returns an empty string when the user cancels, and that string is
                ' passed to Navigate unchanged.
                enterurl = (InputBox("Enter the Url Page" & vbCr & vbCr & "Entrar la Dirección de la Página", "Pelnelia"))


                WebBrowser1.Navigate(enterurl.ToString)
                WebBrowser1.Update()

            Else
                ' User choose No.


            End If

        Catch ex As Exception
            ' If any step above throws, the browser layout is forced and the browser goes to its
            ' home page. On this path the player and the panels are not touched.
            TableLayoutPanel1.Dock = DockStyle.None
            TableLayoutPanel1.Visible = False
            WebBrowser1.Dock = DockStyle.Fill
            WebBrowser1.Visible = True
            WebBrowser1.GoHome()
        End Try
    End Sub

    Private Sub TableLayoutPanel1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TableLayoutPanel1.MouseMove
        Try
            ' Drags the window: deltaPos is the mouse offset from the grab point. Moving the form
            ' shifts client coordinates by the same amount, so subtracting deltaPos keeps mPrevPos
            ' at the grab point. For example, a grab at (10,10) with the mouse at (15,12) gives a
            ' delta of (5,2). The form moves 5 right and 2 down, and mPrevPos stays (10,10).
            Dim deltaPos As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If (e.Button = MouseButtons.Left) Then
                Me.Location = Me.Location + deltaPos
                mPrevPos = e.Location - deltaPos
            Else
                ' While the left button is up, the grab point follows the pointer, so a drag
                ' starts from wherever the button goes down.
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LinksOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinksOff.Click
        Try
            ' CreatePic12 starts transparent, then fades with this form from 0.9 to 0.1 in 50 ms
            ' steps, about 0.45 s in total. After that it fades in alone while this form stays at
            ' 0.1.
            CreatePic12.Opacity = 0
            For i% = 90 To 10 Step -10
                Me.Opacity = i% / 100
                Me.Refresh()
                CreatePic12.Opacity = i% / 100
                CreatePic12.Refresh()
                System.Threading.Thread.Sleep(50)
            Next

            ' Double steps of 0.1 gather rounding error, so the last values can land slightly off.
            ' Anything above 1.0 is clamped to opaque by the Form.
            For i As Double = 0 To 1.1 Step 0.1
                CreatePic12.Opacity = i
                CreatePic12.Refresh()
                System.Threading.Thread.Sleep(100)
            Next

            ' CreatePic12 ends non-topmost and opaque. This form is restored last, after a 25 ms
            ' pause.
            CreatePic12.Visible = True
            CreatePic12.WindowState = FormWindowState.Normal
            CreatePic12.TopMost = False
            System.Threading.Thread.Sleep(25)
            CreatePic12.Opacity = 100
            Me.Opacity = 100
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinksOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinksOn.Click
        Try
            ' Tests CreatePic5's views in a fixed order: web preview, player, speech module,
            ' category selection, pictures, then file explorer. It acts on the first visible view
            ' only. Each branch runs the same 0.45 s fade of this form, CreatePic5 and
            ' CreatePic12, then hides CreatePic12 and restores the other two.
            If CreatePic5.WebPreviewDisplay.Visible = True Then

                For i% = 90 To 10 Step -10
                    Me.Opacity = i% / 100
                    Me.Refresh()
                    CreatePic5.Opacity = i% / 100
                    CreatePic5.Refresh()
                    CreatePic12.Opacity = i% / 100
                    CreatePic12.Refresh()
                    System.Threading.Thread.Sleep(50)
                Next
                CreatePic12.Visible = False
                Me.Opacity = 100
                CreatePic5.Opacity = 100
            ElseIf CreatePic5.cmplayer1.Visible = True Then

                For i% = 90 To 10 Step -10
                    Me.Opacity = i% / 100
                    Me.Refresh()
                    CreatePic5.Opacity = i% / 100
                    CreatePic5.Refresh()
                    CreatePic12.Opacity = i% / 100
                    CreatePic12.Refresh()
                    System.Threading.Thread.Sleep(50)
                Next
                CreatePic12.Visible = False
                Me.Opacity = 100
                CreatePic5.Opacity = 100
            ElseIf CreatePic5.SpeechModule.Visible = True Then

                For i% = 90 To 10 Step -10
                    Me.Opacity = i% / 100
                    Me.Refresh()
                    CreatePic5.Opacity = i% / 100
                    CreatePic5.Refresh()
                    CreatePic12.Opacity = i% / 100
                    CreatePic12.Refresh()
                    System.Threading.Thread.Sleep(50)
                Next
                CreatePic12.Visible = False
                Me.Opacity = 100
                CreatePic5.Opacity = 100
            ElseIf CreatePic5.CategorySelection.Visible = True Then

                For i% = 90 To 10 Step -10
                    Me.Opacity = i% / 100
                    Me.Refresh()
                    CreatePic5.Opacity = i% / 100
                    CreatePic5.Refresh()
                    CreatePic12.Opacity = i% / 100
                    CreatePic12.Refresh()
                    System.Threading.Thread.Sleep(50)
                Next
                CreatePic12.Visible = False
                Me.Opacity = 100
                CreatePic5.Opacity = 100
            ElseIf CreatePic5.MyPicturesDisplay.Visible = True Then

                For i% = 90 To 10 Step -10
                    Me.Opacity = i% / 100
                    Me.Refresh()
                    CreatePic5.Opacity = i% / 100
                    CreatePic5.Refresh()
                    CreatePic12.Opacity = i% / 100
                    CreatePic12.Refresh()
                    System.Threading.Thread.Sleep(50)
                Next
                CreatePic12.Visible = False
                Me.Opacity = 100
                CreatePic5.Opacity = 100
            ElseIf CreatePic5.PelneliaFileExplorer.Visible = True Then

                For i% = 90 To 10 Step -10
                    Me.Opacity = i% / 100
                    Me.Refresh()
                    CreatePic5.Opacity = i% / 100
                    CreatePic5.Refresh()
                    CreatePic12.Opacity = i% / 100
                    CreatePic12.Refresh()
                    System.Threading.Thread.Sleep(50)
                Next
                CreatePic12.Visible = False
                Me.Opacity = 100
                CreatePic5.Opacity = 100
            Else
                ' When none of those views is visible, CreatePic12 is left as it is and only the
                ' two opacities are restored.
                Me.Opacity = 100
                CreatePic5.Opacity = 100
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DisplayTimming_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisplayTimming.TextChanged
        Try
            ' The text is converted implicitly to the count. Non-numeric text throws before
            ' TimeElapsed is updated, so that label keeps the last value that converted.
            CreateText16.timercount = DisplayTimming.Text
            TimeElapsed.Text = DisplayTimming.Text
        Catch ex As Exception

        End Try
    End Sub

    Private Sub WebBrowser1_NewWindow(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles WebBrowser1.NewWindow
        Try
            ' Cancel is set first and nothing below clears it, so every new-window request is
            ' refused whatever the browser's state. The later checks only return early.
            e.Cancel = True
            If WebBrowser1.ReadyState <> WebBrowserReadyState.Complete Then
                e.Cancel = True
                Exit Sub
            End If

            If WebBrowser1.IsBusy = True Then
                e.Cancel = True
                Exit Sub

            End If

        Catch ex As Exception
        End Try
    End Sub

#End Region

    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        Try
            ' Acts only once the player has stopped. It replays the saved fifth sound if repeat is
            ' checked, otherwise plays a random ListBox5 entry, otherwise shuts playback down.
            If cmplayer1.playState = WMPLib.WMPPlayState.wmppsStopped Then
                If PelneliaSelect.RepeatVid5.CheckState = CheckState.Checked Then
                    cmplayer1.URL = My.Settings.soundsel5
                    cmplayer1.Visible = True
                ElseIf PlayerControl.ListBox5.Items.Count > 0 Then

                    ' Seeding from a new GUID's hash keeps Random objects made in quick succession
                    ' from repeating the same sequence.
                    Dim rndm As New Random(Guid.NewGuid().GetHashCode())
                    Dim rndmnum As Integer

                    ' The upper bound is exclusive, so with 4 items rndmnum runs from 0 to 3,
                    ' always a valid index. Setting SelectedIndex also moves the list's highlight.
                    rndmnum = rndm.Next(0, PlayerControl.ListBox5.Items.Count)
                    PlayerControl.ListBox5.SelectedIndex = (rndmnum)
                    cmplayer1.URL = CType(PlayerControl.ListBox5.SelectedItem, String)
                    cmplayer1.Visible = True
                Else
                    ' With an empty list, this toggle turns the timer off (it is running, since it
                    ' ticked). The player is hidden and PelneliaSelect.Timer9 is disabled as well.
                    Timer5.Enabled = Not Timer5.Enabled
                    cmplayer1.Visible = False

                    PelneliaSelect.Timer9.Enabled = False
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' On a media error, a random ListBox5 entry is loaded in place of the failed one. The upper
    ''' bound is ListBLabel5's text, converted implicitly to an Integer.
    ''' </summary>
    Private Sub cmplayer1_MediaError(ByVal sender As System.Object, ByVal e As AxWMPLib._WMPOCXEvents_MediaErrorEvent) Handles cmplayer1.MediaError
        Try
            Dim rndm As New Random(Guid.NewGuid().GetHashCode())
            Dim rndmnum As Integer

            ' If the label text is not a number, or the index it yields is past the list's end,
            ' the exception is absorbed and the player keeps its current URL.
            rndmnum = rndm.Next(0, PlayerControl.ListBLabel5.Text)
            PlayerControl.ListBox5.SelectedIndex = (rndmnum)
            cmplayer1.URL = CType(PlayerControl.ListBox5.SelectedItem, String)
            cmplayer1.Visible = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DisplayTimming_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DisplayTimming.Click
        Try
            ' Only shows a fixed notice; the timing setting is not changed.
            MsgBox("This Setting is available in our Paid Version." & vbCr & vbCr & "Please purchase the [ PELNELIA PROFESSIONAL ]" & vbCr & "Paid Version at: [ www.shop.example ]")
        Catch ex As Exception

        End Try
    End Sub


End Class
